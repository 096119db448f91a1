Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    ' The accessor pair that InitializeComponent builds each control through, over the field that
    ' holds it.
    Friend Function GetTableLayoutPanel01() As TableLayoutPanel
        ' The getter hands back the live control held in _mainLayout, so anything changed through
        ' it changes the form itself rather than a copy.
        Return _mainLayout
    End Function
    ''' <summary>
    ''' The setter only swaps the reference stored in _mainLayout. A control already placed in a
    ''' container stays there and is not disposed by this assignment.
    ''' </summary>
    Friend Sub SetTableLayoutPanel01(ByVal value As TableLayoutPanel)
        _mainLayout = value
    End Sub

    ''' <summary>
    ''' This pair reads and writes _fourthLayout. The accessor name shares nothing with the field
    ''' name, so trace uses by the field when changing it.
    ''' </summary>
    Friend Function GetUdTableLayoutPanel() As TableLayoutPanel
        Return _fourthLayout
    End Function
    Friend Sub SetUdTableLayoutPanel(ByVal value As TableLayoutPanel)
        _fourthLayout = value
    End Sub

    ''' <summary>
    ''' Here the field and accessor names agree. The setter stores whatever it receives, Nothing
    ''' included, with no check.
    ''' </summary>
    Friend Function GetOkButton() As Button
        Return _okButton
    End Function
    Friend Sub SetOkButton(ByVal value As Button)
        _okButton = value
    End Sub

    ''' <summary>
    ''' This pair follows the same plain pattern over _cancelButton: the getter returns whatever the
    ''' field currently holds.
    ''' </summary>
    Friend Function GetCancelButton() As Button
        Return _cancelButton
    End Function
    Friend Sub SetCancelButton(ByVal value As Button)
        _cancelButton = value
    End Sub

    ''' <summary>
    ''' This pair reads and writes _mainTabs. The number in the accessor name is part of the name
    ''' only and matches nothing in the field.
    ''' </summary>
    Friend Function GetTabControl02() As TabControl
        Return _mainTabs
    End Function
    Friend Sub SetTabControl02(ByVal value As TabControl)
        _mainTabs = value
    End Sub

    ''' <summary>
    ''' This pair reaches _trackChangesTabPage.
    ''' </summary>
    Friend Function GetTabPage03() As TabPage
        Return _trackChangesTabPage
    End Function
    Friend Sub SetTabPage03(ByVal value As TabPage)
        _trackChangesTabPage = value
    End Sub

    ''' <summary>
    ''' Panel2 maps to _secondPanel; here the number in the name and the ordinal in the field agree.
    ''' </summary>
    Friend Function GetPanel2() As Panel
        Return _secondPanel
    End Function
    Friend Sub SetPanel2(ByVal value As Panel)
        _secondPanel = value
    End Sub

    ''' <summary>
    ''' This pair reaches _tenthGroup, whose name has nothing in common with the accessor's.
    ''' </summary>
    Friend Function GetUxGroupBox() As GroupBox
        Return _tenthGroup
    End Function
    Friend Sub SetUxGroupBox(ByVal value As GroupBox)
        _tenthGroup = value
    End Sub

    ''' <summary>
    ''' _rejectChangesRadio and _acceptChangesRadio sit behind separate pairs, and neither setter
    ''' touches the other field, so these accessors do nothing to keep their checked states
    ''' consistent.
    ''' </summary>
    Friend Function GetRejectChangesRadio() As RadioButton
        Return _rejectChangesRadio
    End Function
    Friend Sub SetRejectChangesRadio(ByVal value As RadioButton)
        _rejectChangesRadio = value
    End Sub

    Friend Function GetAcceptChangesRadio() As RadioButton
        Return _acceptChangesRadio
    End Function
    Friend Sub SetAcceptChangesRadio(ByVal value As RadioButton)
        _acceptChangesRadio = value
    End Sub

    ''' <summary>
    ''' TabPage04 maps to _removeObjectsTabPage.
    ''' </summary>
    Friend Function GetTabPage04() As TabPage
        Return _removeObjectsTabPage
    End Function
    Friend Sub SetTabPage04(ByVal value As TabPage)
        _removeObjectsTabPage = value
    End Sub

    Friend Function GetPanel3() As Panel
        Return _panel3
    End Function
    Friend Sub SetPanel3(ByVal value As Panel)
        _panel3 = value
    End Sub

    ''' <summary>
    ''' The field and accessor names agree for this CheckBox, as they do for the header and footer
    ''' checks that follow.
    ''' </summary>
    Friend Function GetChkRmvObjInside() As CheckBox
        Return _chkRmvObjInside
    End Function
    Friend Sub SetChkRmvObjInside(ByVal value As CheckBox)
        _chkRmvObjInside = value
    End Sub

    Friend Function GetGroupBox17() As GroupBox
        Return _groupBox17
    End Function
    Friend Sub SetGroupBox17(ByVal value As GroupBox)
        _groupBox17 = value
    End Sub

    Friend Function GetChkRmvFooterDrObj() As CheckBox
        Return _chkRmvFooterDrObj
    End Function
    Friend Sub SetChkRmvFooterDrObj(ByVal value As CheckBox)
        _chkRmvFooterDrObj = value
    End Sub

    Friend Function GetChkRmvHeaderDrObj() As CheckBox
        Return _chkRmvHeaderDrObj
    End Function
    Friend Sub SetChkRmvHeaderDrObj(ByVal value As CheckBox)
        _chkRmvHeaderDrObj = value
    End Sub

    Friend Function GetCheckBox3() As CheckBox
        Return _checkBox3
    End Function
    Friend Sub SetCheckBox3(ByVal value As CheckBox)
        _checkBox3 = value
    End Sub

    ''' <summary>
    ''' GroupBox30 maps to _eighteenthGroup; the number 30 and the ordinal eighteenth do not
    ''' correspond.
    ''' </summary>
    Friend Function GetGroupBox30() As GroupBox
        Return _eighteenthGroup
    End Function
    Friend Sub SetGroupBox30(ByVal value As GroupBox)
        _eighteenthGroup = value
    End Sub

    ''' <summary>
    ''' CheckBox29 reaches _removeFooterHyperlinksCheck, while CheckBox28 below reaches
    ''' _removeHyperlinksCheck, so the higher number is the footer one.
    ''' </summary>
    Friend Function GetCheckBox29() As CheckBox
        Return _removeFooterHyperlinksCheck
    End Function
    Friend Sub SetCheckBox29(ByVal value As CheckBox)
        _removeFooterHyperlinksCheck = value
    End Sub

    Friend Function GetCheckBox28() As CheckBox
        Return _removeHyperlinksCheck
    End Function
    Friend Sub SetCheckBox28(ByVal value As CheckBox)
        _removeHyperlinksCheck = value
    End Sub

    Friend Function GetCheckBox05() As CheckBox
        Return _checkBox05
    End Function
    Friend Sub SetCheckBox05(ByVal value As CheckBox)
        _checkBox05 = value
    End Sub

    Friend Function GetGroupBox16() As GroupBox
        Return _groupBox16
    End Function
    Friend Sub SetGroupBox16(ByVal value As GroupBox)
        _groupBox16 = value
    End Sub

    Friend Function GetChkRmvFooterTxt() As CheckBox
        Return _chkRmvFooterTxt
    End Function
    Friend Sub SetChkRmvFooterTxt(ByVal value As CheckBox)
        _chkRmvFooterTxt = value
    End Sub

    Friend Function GetChkRmvHeaderTxt() As CheckBox
        Return _chkRmvHeaderTxt
    End Function
    Friend Sub SetChkRmvHeaderTxt(ByVal value As CheckBox)
        _chkRmvHeaderTxt = value
    End Sub

    Friend Function GetCheckBox2() As CheckBox
        Return _checkBox2
    End Function
    Friend Sub SetCheckBox2(ByVal value As CheckBox)
        _checkBox2 = value
    End Sub

    ''' <summary>
    ''' GroupBox15 maps to _fifteenthGroup, one of the few pairs where the number and the ordinal
    ''' agree.
    ''' </summary>
    Friend Function GetGroupBox15() As GroupBox
        Return _fifteenthGroup
    End Function
    Friend Sub SetGroupBox15(ByVal value As GroupBox)
        _fifteenthGroup = value
    End Sub

    Friend Function GetChkRmvFooterImg() As CheckBox
        Return _chkRmvFooterImg
    End Function
    Friend Sub SetChkRmvFooterImg(ByVal value As CheckBox)
        _chkRmvFooterImg = value
    End Sub

    Friend Function GetChkRmvHeaderImg() As CheckBox
        Return _chkRmvHeaderImg
    End Function
    Friend Sub SetChkRmvHeaderImg(ByVal value As CheckBox)
        _chkRmvHeaderImg = value
    End Sub

    Friend Function GetCheckBox1() As CheckBox
        Return _checkBox1
    End Function
    Friend Sub SetCheckBox1(ByVal value As CheckBox)
        _checkBox1 = value
    End Sub

    ''' <summary>
    ''' TabPage06 maps to _pageSetupTabPage.
    ''' </summary>
    Friend Function GetTabPage06() As TabPage
        Return _pageSetupTabPage
    End Function
    Friend Sub SetTabPage06(ByVal value As TabPage)
        _pageSetupTabPage = value
    End Sub

    ''' <summary>
    ''' TabControl07 maps to _secondTabs, a TabControl field distinct from _mainTabs, so the two
    ''' setters never overwrite each other.
    ''' </summary>
    Friend Function GetTabControl07() As TabControl
        Return _secondTabs
    End Function
    Friend Sub SetTabControl07(ByVal value As TabControl)
        _secondTabs = value
    End Sub

    ''' <summary>
    ''' TabPage08 maps to _seventhTab.
    ''' </summary>
    Friend Function GetTabPage08() As TabPage
        Return _seventhTab
    End Function
    Friend Sub SetTabPage08(ByVal value As TabPage)
        _seventhTab = value
    End Sub

    ''' <summary>
    ''' GroupBox31 maps to _firstGroup.
    ''' </summary>
    Friend Function GetGroupBox31() As GroupBox
        Return _firstGroup
    End Function
    Friend Sub SetGroupBox31(ByVal value As GroupBox)
        _firstGroup = value
    End Sub

    ''' <summary>
    ''' The gutter, left, right, bottom and top NumericUpDown pairs that start here each keep field
    ''' and accessor names in step. The getter returns the control itself, so read its Value for the
    ''' number.
    ''' </summary>
    Friend Function GetGutterNumeric() As NumericUpDown
        Return _gutterNumeric
    End Function
    Friend Sub SetGutterNumeric(ByVal value As NumericUpDown)
        _gutterNumeric = value
    End Sub

    Friend Function GetLeftNumeric() As NumericUpDown
        Return _leftNumeric
    End Function
    Friend Sub SetLeftNumeric(ByVal value As NumericUpDown)
        _leftNumeric = value
    End Sub

    Friend Function GetRightNumeric() As NumericUpDown
        Return _rightNumeric
    End Function
    Friend Sub SetRightNumeric(ByVal value As NumericUpDown)
        _rightNumeric = value
    End Sub

    Friend Function GetBottomNumeric() As NumericUpDown
        Return _bottomNumeric
    End Function
    Friend Sub SetBottomNumeric(ByVal value As NumericUpDown)
        _bottomNumeric = value
    End Sub

    Friend Function GetTopNumeric() As NumericUpDown
        Return _topNumeric
    End Function
    Friend Sub SetTopNumeric(ByVal value As NumericUpDown)
        _topNumeric = value
    End Sub

    ''' <summary>
    ''' ComboBox45 maps to _gutterPositionComboBox.
    ''' </summary>
    Friend Function GetComboBox45() As ComboBox
        Return _gutterPositionComboBox
    End Function
    Friend Sub SetComboBox45(ByVal value As ComboBox)
        _gutterPositionComboBox = value
    End Sub

    ''' <summary>
    ''' Label44 maps to _sixthLabel. Labels 40 to 46 map to fields out of order: 40 to the fifth, 41
    ''' to the fourth, 42 to the third, 43 to the first and 46 to the second.
    ''' </summary>
    Friend Function GetLabel44() As Label
        Return _sixthLabel
    End Function
    Friend Sub SetLabel44(ByVal value As Label)
        _sixthLabel = value
    End Sub

    Friend Function GetLabel40() As Label
        Return _fifthLabel
    End Function
    Friend Sub SetLabel40(ByVal value As Label)
        _fifthLabel = value
    End Sub

    Friend Function GetLabel41() As Label
        Return _fourthLabel
    End Function
    Friend Sub SetLabel41(ByVal value As Label)
        _fourthLabel = value
    End Sub

    Friend Function GetLabel42() As Label
        Return _thirdLabel
    End Function
    Friend Sub SetLabel42(ByVal value As Label)
        _thirdLabel = value
    End Sub

    Friend Function GetLabel43() As Label
        Return _firstLabel
    End Function
    Friend Sub SetLabel43(ByVal value As Label)
        _firstLabel = value
    End Sub

    Friend Function GetLabel46() As Label
        Return _secondLabel
    End Function
    Friend Sub SetLabel46(ByVal value As Label)
        _secondLabel = value
    End Sub

    Friend Function GetGroupBox32() As GroupBox
        Return _secondGroup
    End Function
    Friend Sub SetGroupBox32(ByVal value As GroupBox)
        _secondGroup = value
    End Sub

    ''' <summary>
    ''' RadioButton38 maps to _portraitRadio, and RadioButton39 below maps to _landscapeRadio.
    ''' </summary>
    Friend Function GetRadioButton38() As RadioButton
        Return _portraitRadio
    End Function
    Friend Sub SetRadioButton38(ByVal value As RadioButton)
        _portraitRadio = value
    End Sub

    Friend Function GetRadioButton39() As RadioButton
        Return _landscapeRadio
    End Function
    Friend Sub SetRadioButton39(ByVal value As RadioButton)
        _landscapeRadio = value
    End Sub

    ''' <summary>
    ''' GroupBox33 maps to _fourthGroup.
    ''' </summary>
    Friend Function GetGroupBox33() As GroupBox
        Return _fourthGroup
    End Function
    Friend Sub SetGroupBox33(ByVal value As GroupBox)
        _fourthGroup = value
    End Sub

    ''' <summary>
    ''' ComboBox37 maps to _perBookletComboBox, while ComboBox35 below maps to
    ''' _multiplePagesComboBox.
    ''' </summary>
    Friend Function GetComboBox37() As ComboBox
        Return _perBookletComboBox
    End Function
    Friend Sub SetComboBox37(ByVal value As ComboBox)
        _perBookletComboBox = value
    End Sub

    ''' <summary>
    ''' Label36 maps to _ninthLabel, and Label34 below maps to _eighthLabel.
    ''' </summary>
    Friend Function GetLabel36() As Label
        Return _ninthLabel
    End Function
    Friend Sub SetLabel36(ByVal value As Label)
        _ninthLabel = value
    End Sub

    Friend Function GetComboBox35() As ComboBox
        Return _multiplePagesComboBox
    End Function
    Friend Sub SetComboBox35(ByVal value As ComboBox)
        _multiplePagesComboBox = value
    End Sub

    Friend Function GetLabel34() As Label
        Return _eighthLabel
    End Function
    Friend Sub SetLabel34(ByVal value As Label)
        _eighthLabel = value
    End Sub

    ''' <summary>
    ''' TabPage09 maps to _eighthTab, one ordinal below the number in its name.
    ''' </summary>
    Friend Function GetTabPage09() As TabPage
        Return _eighthTab
    End Function
    Friend Sub SetTabPage09(ByVal value As TabPage)
        _eighthTab = value
    End Sub

    ''' <summary>
    ''' GroupBox19 maps to _sixthGroup, while GroupBox18 further down maps to _fifthGroup.
    ''' </summary>
    Friend Function GetGroupBox19() As GroupBox
        Return _sixthGroup
    End Function
    Friend Sub SetGroupBox19(ByVal value As GroupBox)
        _sixthGroup = value
    End Sub

    ''' <summary>
    ''' Label20 maps to _tenthLabel, and Label22 below maps to _eleventhLabel.
    ''' </summary>
    Friend Function GetLabel20() As Label
        Return _tenthLabel
    End Function
    Friend Sub SetLabel20(ByVal value As Label)
        _tenthLabel = value
    End Sub

    ''' <summary>
    ''' ComboBox21 maps to _firstPageComboBox, and ComboBox23 below maps to _otherPageComboBox.
    ''' </summary>
    Friend Function GetComboBox21() As ComboBox
        Return _firstPageComboBox
    End Function
    Friend Sub SetComboBox21(ByVal value As ComboBox)
        _firstPageComboBox = value
    End Sub

    Friend Function GetLabel22() As Label
        Return _eleventhLabel
    End Function
    Friend Sub SetLabel22(ByVal value As Label)
        _eleventhLabel = value
    End Sub

    Friend Function GetComboBox23() As ComboBox
        Return _otherPageComboBox
    End Function
    Friend Sub SetComboBox23(ByVal value As ComboBox)
        _otherPageComboBox = value
    End Sub

    Friend Function GetGroupBox18() As GroupBox
        Return _fifthGroup
    End Function
    Friend Sub SetGroupBox18(ByVal value As GroupBox)
        _fifthGroup = value
    End Sub

    ''' <summary>
    ''' The height and width NumericUpDown pairs keep matching names; each setter replaces only its
    ''' own field.
    ''' </summary>
    Friend Function GetHeightNumeric() As NumericUpDown
        Return _heightNumeric
    End Function
    Friend Sub SetHeightNumeric(ByVal value As NumericUpDown)
        _heightNumeric = value
    End Sub

    Friend Function GetWidthNumeric() As NumericUpDown
        Return _widthNumeric
    End Function
    Friend Sub SetWidthNumeric(ByVal value As NumericUpDown)
        _widthNumeric = value
    End Sub

    ''' <summary>
    ''' _label27 and _label26 keep the accessor numbers in their field names, unlike most labels
    ''' here.
    ''' </summary>
    Friend Function GetLabel27() As Label
        Return _label27
    End Function
    Friend Sub SetLabel27(ByVal value As Label)
        _label27 = value
    End Sub

    Friend Function GetLabel26() As Label
        Return _label26
    End Function
    Friend Sub SetLabel26(ByVal value As Label)
        _label26 = value
    End Sub

    ''' <summary>
    ''' The paper size ComboBox pair keeps matching names; its getter returns the box, not a
    ''' selected index.
    ''' </summary>
    Friend Function GetPaperSizeComboBox() As ComboBox
        Return _paperSizeComboBox
    End Function
    Friend Sub SetPaperSizeComboBox(ByVal value As ComboBox)
        _paperSizeComboBox = value
    End Sub

    ''' <summary>
    ''' Label24 maps to _twelfthLabel.
    ''' </summary>
    Friend Function GetLabel24() As Label
        Return _twelfthLabel
    End Function
    Friend Sub SetLabel24(ByVal value As Label)
        _twelfthLabel = value
    End Sub

    ''' <summary>
    ''' TabPage10 maps to _ninthTab.
    ''' </summary>
    Friend Function GetTabPage10() As TabPage
        Return _ninthTab
    End Function
    Friend Sub SetTabPage10(ByVal value As TabPage)
        _ninthTab = value
    End Sub

    ''' <summary>
    ''' GroupBox47 maps to _twentiethGroup.
    ''' </summary>
    Friend Function GetGroupBox47() As GroupBox
        Return _twentiethGroup
    End Function
    Friend Sub SetGroupBox47(ByVal value As GroupBox)
        _twentiethGroup = value
    End Sub

    Friend Function GetSuppressCheck() As CheckBox
        Return _suppressCheck
    End Function
    Friend Sub SetSuppressCheck(ByVal value As CheckBox)
        _suppressCheck = value
    End Sub

    ''' <summary>
    ''' Label48 maps to _twentiethLabel, the same ordinal as the group above but a separate field of
    ''' another type.
    ''' </summary>
    Friend Function GetLabel48() As Label
        Return _twentiethLabel
    End Function
    Friend Sub SetLabel48(ByVal value As Label)
        _twentiethLabel = value
    End Sub

    ''' <summary>
    ''' ComboBox49 maps to _startupComboBox.
    ''' </summary>
    Friend Function GetComboBox49() As ComboBox
        Return _startupComboBox
    End Function
    Friend Sub SetComboBox49(ByVal value As ComboBox)
        _startupComboBox = value
    End Sub

    ''' <summary>
    ''' GroupBox50 maps to _twentyFirstGroup.
    ''' </summary>
    Friend Function GetGroupBox50() As GroupBox
        Return _twentyFirstGroup
    End Function
    Friend Sub SetGroupBox50(ByVal value As GroupBox)
        _twentyFirstGroup = value
    End Sub

    ''' <summary>
    ''' The footer and header NumericUpDown pairs keep matching names; the getter returns the
    ''' control, so read its Value for the number.
    ''' </summary>
    Friend Function GetFooterNumeric() As NumericUpDown
        Return _footerNumeric
    End Function
    Friend Sub SetFooterNumeric(ByVal value As NumericUpDown)
        _footerNumeric = value
    End Sub

    Friend Function GetHeaderNumeric() As NumericUpDown
        Return _headerNumeric
    End Function
    Friend Sub SetHeaderNumeric(ByVal value As NumericUpDown)
        _headerNumeric = value
    End Sub

    ''' <summary>
    ''' TsPanel maps to _firstPanel.
    ''' </summary>
    Friend Function GetTsPanel() As Panel
        Return _firstPanel
    End Function
    Friend Sub SetTsPanel(ByVal value As Panel)
        _firstPanel = value
    End Sub

    ''' <summary>
    ''' Label52 maps to _twentySecondLabel, SzLabel below to _twentyThirdLabel and Label51 to
    ''' _twentyFirstLabel.
    ''' </summary>
    Friend Function GetLabel52() As Label
        Return _twentySecondLabel
    End Function
    Friend Sub SetLabel52(ByVal value As Label)
        _twentySecondLabel = value
    End Sub

    Friend Function GetSzLabel() As Label
        Return _twentyThirdLabel
    End Function
    Friend Sub SetSzLabel(ByVal value As Label)
        _twentyThirdLabel = value
    End Sub

    Friend Function GetLabel51() As Label
        Return _twentyFirstLabel
    End Function
    Friend Sub SetLabel51(ByVal value As Label)
        _twentyFirstLabel = value
    End Sub

    ''' <summary>
    ''' The two flag CheckBox pairs keep matching names and store into separate fields.
    ''' </summary>
    Friend Function GetFirstFlagCheck() As CheckBox
        Return _firstFlagCheck
    End Function
    Friend Sub SetFirstFlagCheck(ByVal value As CheckBox)
        _firstFlagCheck = value
    End Sub

    Friend Function GetSecondFlagCheck() As CheckBox
        Return _secondFlagCheck
    End Function
    Friend Sub SetSecondFlagCheck(ByVal value As CheckBox)
        _secondFlagCheck = value
    End Sub

    ''' <summary>
    ''' TcGroupBox maps to _twentySecondGroup.
    ''' </summary>
    Friend Function GetTcGroupBox() As GroupBox
        Return _twentySecondGroup
    End Function
    Friend Sub SetTcGroupBox(ByVal value As GroupBox)
        _twentySecondGroup = value
    End Sub

    ''' <summary>
    ''' TdLabel maps to _twentyFourthLabel.
    ''' </summary>
    Friend Function GetTdLabel() As Label
        Return _twentyFourthLabel
    End Function
    Friend Sub SetTdLabel(ByVal value As Label)
        _twentyFourthLabel = value
    End Sub

    Friend Function GetVerticalComboBox() As ComboBox
        Return _verticalComboBox
    End Function
    Friend Sub SetVerticalComboBox(ByVal value As ComboBox)
        _verticalComboBox = value
    End Sub

    ''' <summary>
    ''' TabPage11 maps to _splitTabPage.
    ''' </summary>
    Friend Function GetTabPage11() As TabPage
        Return _splitTabPage
    End Function
    Friend Sub SetTabPage11(ByVal value As TabPage)
        _splitTabPage = value
    End Sub

    ''' <summary>
    ''' Panel5 maps to _fifthPanel.
    ''' </summary>
    Friend Function GetPanel5() As Panel
        Return _fifthPanel
    End Function
    Friend Sub SetPanel5(ByVal value As Panel)
        _fifthPanel = value
    End Sub

    ''' <summary>
    ''' Label262 maps to _thirteenthLabel.
    ''' </summary>
    Friend Function GetLabel262() As Label
        Return _thirteenthLabel
    End Function
    Friend Sub SetLabel262(ByVal value As Label)
        _thirteenthLabel = value
    End Sub

    ''' <summary>
    ''' TxtSuffix maps to _suffixTextBox. The getter gives the TextBox itself, so read its Text for
    ''' the entered value.
    ''' </summary>
    Friend Function GetTxtSuffix() As TextBox
        Return _suffixTextBox
    End Function
    Friend Sub SetTxtSuffix(ByVal value As TextBox)
        _suffixTextBox = value
    End Sub

    Friend Function GetGroupBox23() As GroupBox
        Return _groupBox23
    End Function
    Friend Sub SetGroupBox23(ByVal value As GroupBox)
        _groupBox23 = value
    End Sub

    ''' <summary>
    ''' The field names read _rbSapByPage and _rbSepBySection, spelled as they stand, which matters
    ''' when searching for either.
    ''' </summary>
    Friend Function GetRbSapByPage() As RadioButton
        Return _rbSapByPage
    End Function
    Friend Sub SetRbSapByPage(ByVal value As RadioButton)
        _rbSapByPage = value
    End Sub

    Friend Function GetRbSepBySection() As RadioButton
        Return _rbSepBySection
    End Function
    Friend Sub SetRbSepBySection(ByVal value As RadioButton)
        _rbSepBySection = value
    End Sub

    ''' <summary>
    ''' The header and footer TabPage pair keeps matching names.
    ''' </summary>
    Friend Function GetHeaderFooterTabPage() As TabPage
        Return _headerFooterTabPage
    End Function
    Friend Sub SetHeaderFooterTabPage(ByVal value As TabPage)
        _headerFooterTabPage = value
    End Sub

    Friend Function GetPanel6() As Panel
        Return _panel6
    End Function
    Friend Sub SetPanel6(ByVal value As Panel)
        _panel6 = value
    End Sub

    Friend Function GetGroupBox25() As GroupBox
        Return _groupBox25
    End Function
    Friend Sub SetGroupBox25(ByVal value As GroupBox)
        _groupBox25 = value
    End Sub

    ''' <summary>
    ''' GetRbRmvFooter and GetRbRmvHeader return CheckBox fields, so unlike radio buttons, both can
    ''' be checked at once.
    ''' </summary>
    Friend Function GetRbRmvFooter() As CheckBox
        Return _rbRmvFooter
    End Function
    Friend Sub SetRbRmvFooter(ByVal value As CheckBox)
        _rbRmvFooter = value
    End Sub

    Friend Function GetRbRmvHeader() As CheckBox
        Return _rbRmvHeader
    End Function
    Friend Sub SetRbRmvHeader(ByVal value As CheckBox)
        _rbRmvHeader = value
    End Sub

    ''' <summary>
    ''' TabPage13 maps to _mergeTabPage.
    ''' </summary>
    Friend Function GetTabPage13() As TabPage
        Return _mergeTabPage
    End Function
    Friend Sub SetTabPage13(ByVal value As TabPage)
        _mergeTabPage = value
    End Sub

    Friend Function GetPanel7() As Panel
        Return _panel7
    End Function
    Friend Sub SetPanel7(ByVal value As Panel)
        _panel7 = value
    End Sub

    Friend Function GetChkMergeWithBreak() As CheckBox
        Return _chkMergeWithBreak
    End Function
    Friend Sub SetChkMergeWithBreak(ByVal value As CheckBox)
        _chkMergeWithBreak = value
    End Sub

    Friend Function GetGroupBox28() As GroupBox
        Return _groupBox28
    End Function
    Friend Sub SetGroupBox28(ByVal value As GroupBox)
        _groupBox28 = value
    End Sub

    ''' <summary>
    ''' Label272 maps to _fourteenthLabel.
    ''' </summary>
    Friend Function GetLabel272() As Label
        Return _fourteenthLabel
    End Function
    Friend Sub SetLabel272(ByVal value As Label)
        _fourteenthLabel = value
    End Sub

    ''' <summary>
    ''' TxtMerge maps to _mergeTextBox; the getter gives the TextBox, so read its Text for the
    ''' value.
    ''' </summary>
    Friend Function GetTxtMerge() As TextBox
        Return _mergeTextBox
    End Function
    Friend Sub SetTxtMerge(ByVal value As TextBox)
        _mergeTextBox = value
    End Sub

    Friend Function GetOutputFolderTabPage() As TabPage
        Return _outputFolderTabPage
    End Function
    Friend Sub SetOutputFolderTabPage(ByVal value As TabPage)
        _outputFolderTabPage = value
    End Sub

    ''' <summary>
    ''' UhPanel maps to _processPanel.
    ''' </summary>
    Friend Function GetUhPanel() As Panel
        Return _processPanel
    End Function
    Friend Sub SetUhPanel(ByVal value As Panel)
        _processPanel = value
    End Sub

    ''' <summary>
    ''' UiPanel maps to _fourthPanel.
    ''' </summary>
    Friend Function GetUiPanel() As Panel
        Return _fourthPanel
    End Function
    Friend Sub SetUiPanel(ByVal value As Panel)
        _fourthPanel = value
    End Sub

    ''' <summary>
    ''' UjPanel maps to _panel66Holder. Through UkPanel, UlPanel and UmPanel the holder numbers fall
    ''' to 65, 64 and 63 while the letters rise.
    ''' </summary>
    Friend Function GetUjPanel() As Panel
        Return _panel66Holder
    End Function
    Friend Sub SetUjPanel(ByVal value As Panel)
        _panel66Holder = value
    End Sub

    Friend Function GetUkPanel() As Panel
        Return _panel65Holder
    End Function
    Friend Sub SetUkPanel(ByVal value As Panel)
        _panel65Holder = value
    End Sub

    Friend Function GetUlPanel() As Panel
        Return _panel64Holder
    End Function
    Friend Sub SetUlPanel(ByVal value As Panel)
        _panel64Holder = value
    End Sub

    Friend Function GetUmPanel() As Panel
        Return _panel63Holder
    End Function
    Friend Sub SetUmPanel(ByVal value As Panel)
        _panel63Holder = value
    End Sub

    ''' <summary>
    ''' UnPanel maps to _panel13Holder, breaking the descending run above.
    ''' </summary>
    Friend Function GetUnPanel() As Panel
        Return _panel13Holder
    End Function
    Friend Sub SetUnPanel(ByVal value As Panel)
        _panel13Holder = value
    End Sub

    ''' <summary>
    ''' UoLabel maps to _twentyFifthLabel.
    ''' </summary>
    Friend Function GetUoLabel() As Label
        Return _twentyFifthLabel
    End Function
    Friend Sub SetUoLabel(ByVal value As Label)
        _twentyFifthLabel = value
    End Sub

    ''' <summary>
    ''' UpPanel maps to _eighthPanel.
    ''' </summary>
    Friend Function GetUpPanel() As Panel
        Return _eighthPanel
    End Function
    Friend Sub SetUpPanel(ByVal value As Panel)
        _eighthPanel = value
    End Sub

    ''' <summary>
    ''' The overwrite and same-folder CheckBox pairs keep matching names and separate fields.
    ''' </summary>
    Friend Function GetOverwriteCheck() As CheckBox
        Return _overwriteCheck
    End Function
    Friend Sub SetOverwriteCheck(ByVal value As CheckBox)
        _overwriteCheck = value
    End Sub

    Friend Function GetSameFolderCheck() As CheckBox
        Return _sameFolderCheck
    End Function
    Friend Sub SetSameFolderCheck(ByVal value As CheckBox)
        _sameFolderCheck = value
    End Sub

    ''' <summary>
    ''' The target folder button, text box and check box pairs that start here each keep matching
    ''' names.
    ''' </summary>
    Friend Function GetTargetFolderButton() As Button
        Return _targetFolderButton
    End Function
    Friend Sub SetTargetFolderButton(ByVal value As Button)
        _targetFolderButton = value
    End Sub

    Friend Function GetTargetFolderTextBox() As TextBox
        Return _targetFolderTextBox
    End Function
    Friend Sub SetTargetFolderTextBox(ByVal value As TextBox)
        _targetFolderTextBox = value
    End Sub

    Friend Function GetTargetFolderCheck() As CheckBox
        Return _targetFolderCheck
    End Function
    Friend Sub SetTargetFolderCheck(ByVal value As CheckBox)
        _targetFolderCheck = value
    End Sub

    ''' <summary>
    ''' PnlChk maps to _checkPanel.
    ''' </summary>
    Friend Function GetPnlChk() As Panel
        Return _checkPanel
    End Function
    Friend Sub SetPnlChk(ByVal value As Panel)
        _checkPanel = value
    End Sub

    Friend Function GetChkStartConversion() As CheckBox
        Return _chkStartConversion
    End Function
    Friend Sub SetChkStartConversion(ByVal value As CheckBox)
        _chkStartConversion = value
    End Sub

    ''' <summary>
    ''' GroupBox14 maps to _thirdGroup.
    ''' </summary>
    Friend Function GetGroupBox14() As GroupBox
        Return _thirdGroup
    End Function
    Friend Sub SetGroupBox14(ByVal value As GroupBox)
        _thirdGroup = value
    End Sub

    ''' <summary>
    ''' TableLayoutPanel15 maps to _ninthLayout.
    ''' </summary>
    Friend Function GetTableLayoutPanel15() As TableLayoutPanel
        Return _ninthLayout
    End Function
    Friend Sub SetTableLayoutPanel15(ByVal value As TableLayoutPanel)
        _ninthLayout = value
    End Sub

    ''' <summary>
    ''' Label16 maps to _seventhLabel.
    ''' </summary>
    Friend Function GetLabel16() As Label
        Return _seventhLabel
    End Function
    Friend Sub SetLabel16(ByVal value As Label)
        _seventhLabel = value
    End Sub

    ''' <summary>
    ''' ComboBox17 maps to _secondComboBox.
    ''' </summary>
    Friend Function GetComboBox17() As ComboBox
        Return _secondComboBox
    End Function
    Friend Sub SetComboBox17(ByVal value As ComboBox)
        _secondComboBox = value
    End Sub

    ''' <summary>
    ''' TfGroupBox maps to _seventhGroup; TiGroupBox and TpGroupBox below map to _eighthGroup and
    ''' _ninthGroup.
    ''' </summary>
    Friend Function GetTfGroupBox() As GroupBox
        Return _seventhGroup
    End Function
    Friend Sub SetTfGroupBox(ByVal value As GroupBox)
        _seventhGroup = value
    End Sub

    ''' <summary>
    ''' TgTableLayoutPanel maps to _seventeenthLayout. Tj, Tk, To and Tq below continue with the
    ''' eighteenth, nineteenth, twentieth and twenty-first layouts.
    ''' </summary>
    Friend Function GetTgTableLayoutPanel() As TableLayoutPanel
        Return _seventeenthLayout
    End Function
    Friend Sub SetTgTableLayoutPanel(ByVal value As TableLayoutPanel)
        _seventeenthLayout = value
    End Sub

    ''' <summary>
    ''' ThLabel maps to _fifteenthLabel. Tl, Tm, Tn and Tr below continue with the sixteenth to
    ''' nineteenth labels.
    ''' </summary>
    Friend Function GetThLabel() As Label
        Return _fifteenthLabel
    End Function
    Friend Sub SetThLabel(ByVal value As Label)
        _fifteenthLabel = value
    End Sub

    Friend Function GetTiGroupBox() As GroupBox
        Return _eighthGroup
    End Function
    Friend Sub SetTiGroupBox(ByVal value As GroupBox)
        _eighthGroup = value
    End Sub

    Friend Function GetTjTableLayoutPanel() As TableLayoutPanel
        Return _eighteenthLayout
    End Function
    Friend Sub SetTjTableLayoutPanel(ByVal value As TableLayoutPanel)
        _eighteenthLayout = value
    End Sub

    Friend Function GetTkTableLayoutPanel() As TableLayoutPanel
        Return _nineteenthLayout
    End Function
    Friend Sub SetTkTableLayoutPanel(ByVal value As TableLayoutPanel)
        _nineteenthLayout = value
    End Sub

    Friend Function GetTlLabel() As Label
        Return _sixteenthLabel
    End Function
    Friend Sub SetTlLabel(ByVal value As Label)
        _sixteenthLabel = value
    End Sub

    Friend Function GetTmLabel() As Label
        Return _seventeenthLabel
    End Function
    Friend Sub SetTmLabel(ByVal value As Label)
        _seventeenthLabel = value
    End Sub

    Friend Function GetTnLabel() As Label
        Return _eighteenthLabel
    End Function
    Friend Sub SetTnLabel(ByVal value As Label)
        _eighteenthLabel = value
    End Sub

    Friend Function GetToTableLayoutPanel() As TableLayoutPanel
        Return _twentiethLayout
    End Function
    Friend Sub SetToTableLayoutPanel(ByVal value As TableLayoutPanel)
        _twentiethLayout = value
    End Sub

    Friend Function GetTpGroupBox() As GroupBox
        Return _ninthGroup
    End Function
    Friend Sub SetTpGroupBox(ByVal value As GroupBox)
        _ninthGroup = value
    End Sub

    Friend Function GetTqTableLayoutPanel() As TableLayoutPanel
        Return _twentyFirstLayout
    End Function
    Friend Sub SetTqTableLayoutPanel(ByVal value As TableLayoutPanel)
        _twentyFirstLayout = value
    End Sub

    Friend Function GetTrLabel() As Label
        Return _nineteenthLabel
    End Function
    Friend Sub SetTrLabel(ByVal value As Label)
        _nineteenthLabel = value
    End Sub

    ''' <summary>
    ''' Unlike the other pairs, this one holds a FolderBrowserDialog, which is a component rather
    ''' than a control, so it belongs to no container.
    ''' </summary>
    Friend Function GetFolderBrowser() As FolderBrowserDialog
        Return _folderBrowser
    End Function
    Friend Sub SetFolderBrowser(ByVal value As FolderBrowserDialog)
        _folderBrowser = value
    End Sub

End Class
