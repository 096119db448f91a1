Imports App.Resources

Partial Public Class OptionsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tab selected when the form loads decides three things: the window size, which page
    ''' survives, and which AppConfig values are loaded. Every other page is removed.
    ''' </summary>
    Private Sub OptionsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index-to-size map: 0, 4 and 5 give 375×185; 3 gives 375×220; 1 gives 375×370; 2 gives
        ' 625×475; 6 gives 408×275. Any other index keeps the designer size.
        If GetTabControl02().SelectedIndex = 0 Or GetTabControl02().SelectedIndex = 5 Or GetTabControl02().SelectedIndex = 4 Then
            Width = 375
            Height = 185
        ElseIf GetTabControl02().SelectedIndex = 3 Then
            Width = 375
            Height = 220
        ElseIf GetTabControl02().SelectedIndex = 1 Then
            Width = 375
            Height = 370
        ElseIf GetTabControl02().SelectedIndex = 2 Then
            Width = 625
            Height = 475
        ElseIf GetTabControl02().SelectedIndex = 6 Then
            Width = 408
            Height = 275
        End If

        StartPosition = FormStartPosition.CenterParent

        ' Each branch keeps the selected page and removes the rest. The selected page's name is
        ' therefore unchanged for the later checks, so only one branch runs. Page names must equal
        ' these string table entries or no page is removed and nothing loads.
        If GetTabControl02().SelectedTab.Name = StringTable.GetText559 Then
            GetTabControl02().TabPages.Remove(GetTabPage03())
            GetTabControl02().TabPages.Remove(GetTabPage04())
            GetTabControl02().TabPages.Remove(GetTabPage06())
            GetTabControl02().TabPages.Remove(GetTabPage11())
            GetTabControl02().TabPages.Remove(GetHeaderFooterTabPage())
            GetTabControl02().TabPages.Remove(GetTabPage13())

            GetTargetFolderCheck().Checked = AppConfig.ExtraOptionA
            GetOverwriteCheck().Checked = AppConfig.ExtraOptionB
            GetSameFolderCheck().Checked = AppConfig.ExtraOptionC
            GetTargetFolderTextBox().Text = AppConfig.ExtraText
        End If


        If GetTabControl02().SelectedTab.Name = StringTable.GetText118 Then
            GetTabControl02().TabPages.Remove(GetTabPage04())
            GetTabControl02().TabPages.Remove(GetTabPage06())
            GetTabControl02().TabPages.Remove(GetTabPage11())
            GetTabControl02().TabPages.Remove(GetHeaderFooterTabPage())
            GetTabControl02().TabPages.Remove(GetTabPage13())
            GetTabControl02().TabPages.Remove(GetOutputFolderTabPage())

            ' If neither mode is saved, both radio buttons stay unchecked, and OK will reject the
            ' page.
            If AppConfig.ProcessModeOne = True Then
                GetAcceptChangesRadio().Checked = True
            ElseIf AppConfig.ProcessModeTwo = True Then
                GetRejectChangesRadio().Checked = True
            End If
        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText119 Then
            GetTabControl02().TabPages.Remove(GetTabPage03())
            GetTabControl02().TabPages.Remove(GetTabPage06())
            GetTabControl02().TabPages.Remove(GetTabPage11())
            GetTabControl02().TabPages.Remove(GetHeaderFooterTabPage())
            GetTabControl02().TabPages.Remove(GetTabPage13())
            GetTabControl02().TabPages.Remove(GetOutputFolderTabPage())



            ' A category that is off also clears its header/footer flags and hides their boxes.
            ' The master flags are handled first so the sub-flag checks below never tick a hidden
            ' box.
            If AppConfig.RemoveImages = True Then
                GetCheckBox1().Checked = True
            Else
                AppConfig.RemoveHeaderImages = False
                AppConfig.RemoveFooterImages = False
                GetChkRmvHeaderImg().Visible = False
                GetChkRmvFooterImg().Visible = False
            End If

            If AppConfig.RemoveOther = True Then
                GetCheckBox05().Checked = True
            Else
                AppConfig.RemoveHeaderOther = False
                AppConfig.RemoveFooterOther = False
                GetCheckBox28().Visible = False
                GetCheckBox29().Visible = False
            End If


            If AppConfig.RemoveText = True Then
                GetCheckBox2().Checked = True
            Else
                AppConfig.RemoveHeaderText = False
                AppConfig.RemoveFooterText = False
                GetChkRmvHeaderTxt().Visible = False
                GetChkRmvFooterTxt().Visible = False
            End If


            If AppConfig.RemoveDrawingObjects = True Then
                GetCheckBox3().Checked = True
            Else
                AppConfig.RemoveHeaderDrawingObjects = False
                AppConfig.RemoveFooterDrawingObjects = False
                GetChkRmvHeaderDrObj().Visible = False
                GetChkRmvFooterDrObj().Visible = False
            End If

            If AppConfig.RemoveHeaderImages = True Then
                GetChkRmvHeaderImg().Checked = True
            End If

            If AppConfig.RemoveFooterImages = True Then
                GetChkRmvFooterImg().Checked = True
            End If

            If AppConfig.RemoveHeaderText = True Then
                GetChkRmvHeaderTxt().Checked = True
            End If

            If AppConfig.RemoveFooterText = True Then
                GetChkRmvFooterTxt().Checked = True
            End If

            If AppConfig.RemoveHeaderDrawingObjects = True Then
                GetChkRmvHeaderDrObj().Checked = True
            End If

            If AppConfig.RemoveFooterDrawingObjects = True Then
                GetChkRmvFooterDrObj().Checked = True
            End If


            If AppConfig.RemoveHeaderOther = True Then
                GetCheckBox28().Checked = True
            End If


            If AppConfig.RemoveFooterOther = True Then
                GetCheckBox29().Checked = True
            End If
        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText120 Then
            GetTabControl02().TabPages.Remove(GetTabPage03())
            GetTabControl02().TabPages.Remove(GetTabPage04())
            GetTabControl02().TabPages.Remove(GetTabPage11())
            GetTabControl02().TabPages.Remove(GetHeaderFooterTabPage())
            GetTabControl02().TabPages.Remove(GetTabPage13())
            GetTabControl02().TabPages.Remove(GetOutputFolderTabPage())

            GetTopNumeric().Text = AppConfig.PageValue1.ToString
            GetBottomNumeric().Text = AppConfig.PageValue2.ToString
            GetLeftNumeric().Text = AppConfig.PageValue3.ToString
            GetRightNumeric().Text = AppConfig.PageValue4.ToString
            GetGutterNumeric().Text = AppConfig.PageValue5.ToString
            If AppConfig.UseSecondUnit = True Then
                GetComboBox45().SelectedIndex = 1
            Else
                GetComboBox45().SelectedIndex = 0
            End If
            ' Setting SelectedIndex outside -1 to Items.Count - 1 throws
            ' ArgumentOutOfRangeException, so a saved index must fit the combo's items.
            GetPaperSizeComboBox().SelectedIndex = AppConfig.PaperSizeIndex
            ' The saved dimensions are applied after the paper size, so they overwrite any size
            ' defaults. A PageHeight of 0 means no saved dimensions, and the shown values stay.
            If AppConfig.PageHeight <> 0 Then
                GetHeightNumeric().Text = AppConfig.PageHeight.ToString
                GetWidthNumeric().Text = AppConfig.PageWidth.ToString
            End If


            ' Neither flag set falls back to portrait, which is RadioButton38. RadioButton39 is
            ' landscape.
            If AppConfig.Portrait = True Then
                GetRadioButton38().Checked = True
            ElseIf AppConfig.Landscape = True Then
                GetRadioButton39().Checked = True
            Else
                GetRadioButton38().Checked = True
            End If

            GetComboBox35().SelectedIndex = AppConfig.Selection1
            GetComboBox37().SelectedIndex = AppConfig.Selection2
            GetComboBox21().SelectedIndex = AppConfig.Selection3
            GetComboBox23().SelectedIndex = AppConfig.Selection4
            GetComboBox49().SelectedIndex = AppConfig.Selection5
            GetVerticalComboBox().SelectedIndex = AppConfig.Selection6

            If AppConfig.OptionFlag1 = True Then
                GetFirstFlagCheck().Checked = True
            End If


            If AppConfig.OptionFlag2 = True Then
                GetSecondFlagCheck().Checked = True
            End If
            If AppConfig.OptionFlag3 = True Then
                GetSuppressCheck().Checked = True
            End If
            GetHeaderNumeric().Text = AppConfig.ExtraValue1.ToString
            GetFooterNumeric().Text = AppConfig.ExtraValue2.ToString

        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText121 Then
            GetTabControl02().TabPages.Remove(GetTabPage03())
            GetTabControl02().TabPages.Remove(GetTabPage04())
            GetTabControl02().TabPages.Remove(GetTabPage06())
            GetTabControl02().TabPages.Remove(GetHeaderFooterTabPage())
            GetTabControl02().TabPages.Remove(GetTabPage13())
            GetTabControl02().TabPages.Remove(GetOutputFolderTabPage())

            If AppConfig.SeparateByPage = True Then
                GetRbSapByPage().Checked = True
            ElseIf AppConfig.SeparateBySection = True Then
                GetRbSepBySection().Checked = True
            End If

            GetTxtSuffix().Text = AppConfig.SeparatorText

        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText122 Then
            GetTabControl02().TabPages.Remove(GetTabPage03())
            GetTabControl02().TabPages.Remove(GetTabPage04())
            GetTabControl02().TabPages.Remove(GetTabPage06())
            GetTabControl02().TabPages.Remove(GetTabPage11())
            GetTabControl02().TabPages.Remove(GetTabPage13())
            GetTabControl02().TabPages.Remove(GetOutputFolderTabPage())

            If AppConfig.RemoveHeaders = True Then
                GetRbRmvHeader().Checked = True
            ElseIf AppConfig.RemoveFooters = True Then
                GetRbRmvFooter().Checked = True
            ElseIf AppConfig.RemoveHeadersAndFooters = True Then
                ' The header-and-footer choice is loaded by checking both buttons.
                GetRbRmvHeader().Checked = True
                GetRbRmvFooter().Checked = True
            End If
        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText123 Then
            GetTabControl02().TabPages.Remove(GetTabPage03())
            GetTabControl02().TabPages.Remove(GetTabPage04())
            GetTabControl02().TabPages.Remove(GetTabPage06())
            GetTabControl02().TabPages.Remove(GetTabPage11())
            GetTabControl02().TabPages.Remove(GetHeaderFooterTabPage())
            GetTabControl02().TabPages.Remove(GetOutputFolderTabPage())

            GetTxtMerge().Text = AppConfig.MergeText
            GetChkMergeWithBreak().Checked = AppConfig.MergeWithBreak
        End If

        ' Applies to every page, whichever one was kept.
        If AppConfig.StartConversion = True Then
            GetChkStartConversion().Checked = True
        Else
            GetChkStartConversion().Checked = False
        End If
        _isLoaded = True
    End Sub

    ''' <summary>
    ''' Only the cancel flag is written here. AppConfig changes already made by the CheckedChanged
    ''' handlers stay in place.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cancelButton.Click
        AppConfig.Cancelled = True
        Close()
    End Sub

    ''' <summary>
    ''' Cancelled is cleared before validation. An early Return leaves the dialog open with
    ''' Cancelled already False and any earlier page values already written.
    ''' </summary>
    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _okButton.Click
        AppConfig.Cancelled = False

        ' If neither radio is checked, the saved mode flags are left as they were. The check below
        ' then reports only when both saved flags are False.
        If GetTabControl02().SelectedTab.Name = StringTable.GetText118 Then
            If GetAcceptChangesRadio().Checked = True Then
                AppConfig.ProcessModeOne = True
                AppConfig.ProcessModeTwo = False
            ElseIf GetRejectChangesRadio().Checked = True Then
                AppConfig.ProcessModeTwo = True
                AppConfig.ProcessModeOne = False
            End If

            If AppConfig.ProcessModeOne = False And AppConfig.ProcessModeTwo = False Then
                MessageBox.Show(StringTable.GetText599, StringTable.GetText600, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        End If


        If GetTabControl02().SelectedTab.Name = StringTable.GetText119 Then
            ' Sub-flags are written only while their category is on. When it is off, they keep
            ' their values here. Clearing them is done in Load and in the CheckedChanged handlers.
            If GetCheckBox1().Checked = True Then
                If GetChkRmvHeaderImg().Checked = True Then
                    AppConfig.RemoveHeaderImages = True
                Else
                    AppConfig.RemoveHeaderImages = False
                End If
                If GetChkRmvFooterImg().Checked = True Then
                    AppConfig.RemoveFooterImages = True
                Else
                    AppConfig.RemoveFooterImages = False
                End If
                AppConfig.RemoveImages = True

            Else
                AppConfig.RemoveImages = False
            End If


            If GetCheckBox2().Checked = True Then
                If GetChkRmvHeaderTxt().Checked = True Then
                    AppConfig.RemoveHeaderText = True
                Else
                    AppConfig.RemoveHeaderText = False
                End If
                If GetChkRmvFooterTxt().Checked = True Then
                    AppConfig.RemoveFooterText = True
                Else
                    AppConfig.RemoveFooterText = False
                End If
                AppConfig.RemoveText = True

            Else
                AppConfig.RemoveText = False
            End If
            If GetCheckBox3().Checked = True Then
                If GetChkRmvHeaderDrObj().Checked = True Then
                    AppConfig.RemoveHeaderDrawingObjects = True
                Else
                    AppConfig.RemoveHeaderDrawingObjects = False
                End If
                If GetChkRmvFooterDrObj().Checked = True Then
                    AppConfig.RemoveFooterDrawingObjects = True
                Else
                    AppConfig.RemoveFooterDrawingObjects = False
                End If
                AppConfig.RemoveDrawingObjects = True
            Else
                AppConfig.RemoveDrawingObjects = False
            End If

            If GetCheckBox05().Checked = True Then
                If GetCheckBox28().Checked = True Then
                    AppConfig.RemoveHeaderOther = True
                Else
                    AppConfig.RemoveHeaderOther = False
                End If
                If GetCheckBox29().Checked = True Then
                    AppConfig.RemoveFooterOther = True
                Else
                    AppConfig.RemoveFooterOther = False
                End If
                AppConfig.RemoveOther = True
            Else
                AppConfig.RemoveOther = False

            End If

            ' At least one category must be on. The flags above are already stored in AppConfig
            ' when this rejects.
            If AppConfig.RemoveText = False And AppConfig.RemoveDrawingObjects = False And AppConfig.RemoveImages = False And AppConfig.RemoveOther = False Then
                MessageBox.Show(StringTable.GetText601, StringTable.GetText602, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText120 Then
            AppConfig.PageValue1 = Convert.ToDouble(GetTopNumeric().Text)
            AppConfig.PageValue2 = Convert.ToDouble(GetBottomNumeric().Text)

            AppConfig.PageValue3 = Convert.ToDouble(GetLeftNumeric().Text)
            AppConfig.PageValue4 = Convert.ToDouble(GetRightNumeric().Text)
            AppConfig.PageValue5 = Convert.ToDouble(GetGutterNumeric().Text)
            ' Index 1 selects the second unit. Any other index, including -1, selects the first.
            If GetComboBox45().SelectedIndex = 1 Then
                AppConfig.UseSecondUnit = True
                AppConfig.UseFirstUnit = False
            Else
                AppConfig.UseFirstUnit = True
                AppConfig.UseSecondUnit = False
            End If


            AppConfig.PageHeight = Convert.ToDouble(GetHeightNumeric().Text)
            AppConfig.PageWidth = Convert.ToDouble(GetWidthNumeric().Text)
            AppConfig.PaperSizeIndex = GetPaperSizeComboBox().SelectedIndex

            AppConfig.Selection1 = GetComboBox35().SelectedIndex
            AppConfig.Selection2 = GetComboBox37().SelectedIndex
            AppConfig.Selection3 = GetComboBox21().SelectedIndex
            AppConfig.Selection4 = GetComboBox23().SelectedIndex
            AppConfig.Selection5 = GetComboBox49().SelectedIndex
            AppConfig.Selection6 = GetVerticalComboBox().SelectedIndex


            If GetFirstFlagCheck().Checked = True Then
                AppConfig.OptionFlag1 = True
            Else
                AppConfig.OptionFlag1 = False
            End If


            If GetSecondFlagCheck().Checked = True Then
                AppConfig.OptionFlag2 = True
            Else
                AppConfig.OptionFlag2 = False
            End If

            If GetSuppressCheck().Checked = True Then
                AppConfig.OptionFlag3 = True
            Else
                AppConfig.OptionFlag3 = False
            End If

            AppConfig.ExtraValue1 = Convert.ToDouble(GetHeaderNumeric().Text)
            AppConfig.ExtraValue2 = Convert.ToDouble(GetFooterNumeric().Text)

            ' Anything other than RadioButton38 checked is stored as landscape.
            If GetRadioButton38().Checked = True Then
                AppConfig.Portrait = True
                AppConfig.Landscape = False

            Else
                AppConfig.Portrait = False
                AppConfig.Landscape = True
            End If
        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText121 Then
            If GetRbSapByPage().Checked = True Then
                AppConfig.SeparateByPage = True
                AppConfig.SeparateBySection = False
            ElseIf GetRbSepBySection().Checked = True Then
                AppConfig.SeparateByPage = False
                AppConfig.SeparateBySection = True
            End If

            AppConfig.SeparatorText = GetTxtSuffix().Text

        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText122 Then
            ' Both buttons checked is tested first. Otherwise the footer-only or header-only
            ' branch would catch that combination.
            If GetRbRmvHeader().Checked = True And GetRbRmvFooter().Checked = True Then
                AppConfig.RemoveHeadersAndFooters = True
                AppConfig.RemoveHeaders = False
                AppConfig.RemoveFooters = False
            ElseIf GetRbRmvFooter().Checked = True Then
                AppConfig.RemoveFooters = True
                AppConfig.RemoveHeaders = False
                AppConfig.RemoveHeadersAndFooters = False
            ElseIf GetRbRmvHeader().Checked = True Then
                AppConfig.RemoveHeaders = True
                AppConfig.RemoveFooters = False
                AppConfig.RemoveHeadersAndFooters = False
            Else
                AppConfig.RemoveHeadersAndFooters = False
                AppConfig.RemoveHeaders = False
                AppConfig.RemoveFooters = False
                MessageBox.Show(StringTable.GetText603, StringTable.GetText604, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText123 Then
            ' Text equal to string table entry 36 is rejected and the dialog stays open. Merge
            ' settings are stored only when the text differs.
            If GetTxtMerge().Text = StringTable.GetText36 Then
                MessageBox.Show(StringTable.GetText605, StringTable.GetText606, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            Else
                AppConfig.MergeText = GetTxtMerge().Text
                AppConfig.MergeWithBreak = GetChkMergeWithBreak().Checked
            End If
        End If

        If GetTabControl02().SelectedTab.Name = StringTable.GetText559 Then
            AppConfig.ExtraOptionA = GetTargetFolderCheck().Checked
            AppConfig.ExtraOptionB = GetOverwriteCheck().Checked
            AppConfig.ExtraOptionC = GetSameFolderCheck().Checked
            AppConfig.ExtraText = GetTargetFolderTextBox().Text
        End If

        ' Stored on every page, after all page validation has passed.
        If GetChkStartConversion().Checked = True Then
            AppConfig.StartConversion = True
        Else
            AppConfig.StartConversion = False
        End If

        Close()

    End Sub

    ''' <summary>
    ''' Fills portrait width and height for the chosen paper size, in inches for the named
    ''' sizes, e.g. Letter gives 8.5 × 11 and A4 gives 8.27 × 11.69. An index above 17 or -1 leaves
    ''' both boxes unchanged.
    ''' </summary>
    Private Sub PaperSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _paperSizeComboBox.SelectedIndexChanged

        Select Case GetPaperSizeComboBox().SelectedIndex
            Case 0 'Letter

                ' Double values are assigned to Text by implicit conversion in the current
                ' culture, e.g. 8.5 shows as "8,5" where the decimal separator is a comma.
                GetWidthNumeric().Text = 8.5

                GetHeightNumeric().Text = 11

            Case 1 'Tabloid

                GetWidthNumeric().Text = 11
                GetHeightNumeric().Text = 17

            Case 2 'Ledger

                ' Ledger is already written wide: width 17 and height 11.
                GetWidthNumeric().Text = 17
                GetHeightNumeric().Text = 11

            Case 3 'Legal

                GetWidthNumeric().Text = 8.5
                GetHeightNumeric().Text = 14

            Case 4 'Statement

                GetWidthNumeric().Text = 7.25
                GetHeightNumeric().Text = 10.5

            Case 5 'A3

                GetWidthNumeric().Text = 11.69
                GetHeightNumeric().Text = 16.54

            Case 6 'A4

                GetWidthNumeric().Text = 8.27
                GetHeightNumeric().Text = 11.69

            Case 7

                GetWidthNumeric().Text = 11
                GetHeightNumeric().Text = 17

            Case 8

                GetWidthNumeric().Text = 6.5
                GetHeightNumeric().Text = 5.18

            Case 9

                GetWidthNumeric().Text = 9
                GetHeightNumeric().Text = 12

            Case 10

                GetWidthNumeric().Text = 12
                GetHeightNumeric().Text = 18

            Case 11

                GetWidthNumeric().Text = 6.93
                GetHeightNumeric().Text = 9.85

            Case 12

                GetWidthNumeric().Text = 9.85
                GetHeightNumeric().Text = 13.9

            Case 13

                GetWidthNumeric().Text = 6.38
                GetHeightNumeric().Text = 9.01

            Case 14

                GetWidthNumeric().Text = 10.12
                GetHeightNumeric().Text = 14.33

            Case 15

                GetWidthNumeric().Text = 14.33
                GetHeightNumeric().Text = 20.28

            Case 16 'Executive

                GetWidthNumeric().Text = 7.5
                GetHeightNumeric().Text = 10

            Case 17 'Folio

                GetWidthNumeric().Text = 8.5
                GetHeightNumeric().Text = 13

        End Select


        ' Runs after the portrait values are written, so ApplyForwardSwap sees the new size when
        ' landscape is selected.
        If GetRadioButton39().Checked = True Then
            ApplyForwardSwap()
        End If
    End Sub

    Private Sub OnOptionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OptionsForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    ''' <summary>
    ''' Unchecking a category hides and unticks its header/footer boxes and clears their AppConfig
    ''' flags at once. Cancel does not restore those flags.
    ''' </summary>
    Private Sub ImagesCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _checkBox1.CheckedChanged
        If GetCheckBox1().Checked = True Then
            GetChkRmvHeaderImg().Visible = True
            GetChkRmvFooterImg().Visible = True
        Else
            GetChkRmvHeaderImg().Visible = False
            GetChkRmvFooterImg().Visible = False
            GetChkRmvHeaderImg().Checked = False
            GetChkRmvFooterImg().Checked = False
            AppConfig.RemoveHeaderImages = False
            AppConfig.RemoveFooterImages = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as for images, applied to the text boxes and flags.
    ''' </summary>
    Private Sub TextCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _checkBox2.CheckedChanged
        If GetCheckBox2().Checked = True Then
            GetChkRmvHeaderTxt().Visible = True
            GetChkRmvFooterTxt().Visible = True
        Else
            GetChkRmvHeaderTxt().Visible = False
            GetChkRmvFooterTxt().Visible = False
            GetChkRmvHeaderTxt().Checked = False
            GetChkRmvFooterTxt().Checked = False
            AppConfig.RemoveHeaderText = False
            AppConfig.RemoveFooterText = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as for images, applied to the drawing-object boxes and flags.
    ''' </summary>
    Private Sub DrawingObjectsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _checkBox3.CheckedChanged
        If GetCheckBox3().Checked = True Then
            GetChkRmvHeaderDrObj().Visible = True
            GetChkRmvFooterDrObj().Visible = True
        Else
            GetChkRmvHeaderDrObj().Visible = False
            GetChkRmvFooterDrObj().Visible = False
            GetChkRmvHeaderDrObj().Checked = False
            GetChkRmvFooterDrObj().Checked = False
            AppConfig.RemoveHeaderDrawingObjects = False
            AppConfig.RemoveFooterDrawingObjects = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as for images, applied to CheckBox28/CheckBox29 and the header/footer "other"
    ''' flags.
    ''' </summary>
    Private Sub OtherCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _checkBox05.CheckedChanged
        If GetCheckBox05().Checked = True Then
            GetCheckBox28().Visible = True
            GetCheckBox29().Visible = True
        Else
            GetCheckBox28().Visible = False
            GetCheckBox29().Visible = False
            GetCheckBox28().Checked = False
            GetCheckBox29().Checked = False
            AppConfig.RemoveHeaderOther = False
            AppConfig.RemoveFooterOther = False
        End If
    End Sub

    Private Sub Panel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
End Class
