''' <summary>
''' Drives OptionsForm through its accessor methods and checks what it reads from and writes back to
''' the shared AppConfig values. Each test first sets AppConfig and then opens the dialog on one tab
''' page through Open, so the first asserts check what the form loaded. It then changes controls and
''' presses OK or Cancel through PerformClick, after which AppConfig holds the stored result. The
''' helpers share the _dialog field, which each Open replaces, so a test that reopens disposes the
''' old form first. Message boxes and the folder browser are answered by a DialogAnswer created
''' before the click that shows them.
''' </summary>
Public Class OptionsFormTests
    Implements IDisposable

    ''' <summary>
    ''' The form under test. Open overwrites it without disposing, so a test that opens a second
    ''' dialog disposes the first itself, and Dispose releases whichever one is left.
    ''' </summary>
    Private _dialog As OptionsForm

    ''' <summary>
    ''' Opens the dialog as its caller does: the page is selected first, then the dialog is shown.
    ''' </summary>
    Private Sub Open(ByVal page As Integer)
        _dialog = New OptionsForm()
        _dialog.GetTabControl02().SelectedIndex = page
        _dialog.Show()
        ' Pumps pending window messages so that work triggered by Show has finished before the
        ' test reads or sets controls.
        Application.DoEvents()
    End Sub

    Private Sub ClickOk()
        ' PerformClick runs the button's Click handler synchronously, so by the next statement
        ' AppConfig already holds whatever the form stored.
        _dialog.GetOkButton().PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _dialog IsNot Nothing Then _dialog.Dispose()
    End Sub

    ''' <summary>
    ''' Puts every page-setup value into a known start: the four margins as given, the fifth value
    ''' at 0.5, paper index 0 with height 0, portrait on, landscape off, first unit, and Selection1
    ''' at 0. The page-setup test expects 0.5 to come back unchanged after OK.
    ''' </summary>
    Private Sub SetMargins(ByVal top As Double, ByVal bottom As Double, ByVal left As Double, ByVal right As Double)
        AppConfig.PageValue1 = top
        AppConfig.PageValue2 = bottom
        AppConfig.PageValue3 = left
        AppConfig.PageValue4 = right
        AppConfig.PageValue5 = 0.5
        AppConfig.PaperSizeIndex = 0
        AppConfig.PageHeight = 0
        AppConfig.Portrait = True
        AppConfig.Landscape = False
        AppConfig.UseSecondUnit = False
        AppConfig.Selection1 = 0
    End Sub

    ''' <summary>
    ''' Returns the margin boxes in the same top, bottom, left, right order that SetMargins takes,
    ''' so SetMargins(1, 2, 3, 4) compares directly with {1D, 2D, 3D, 4D}.
    ''' </summary>
    Private Function Margins() As Decimal()
        Return {_dialog.GetTopNumeric().Value, _dialog.GetBottomNumeric().Value, _dialog.GetLeftNumeric().Value, _dialog.GetRightNumeric().Value}
    End Function

    ''' <summary>
    ''' With ProcessModeTwo saved, the tab control must hold a single page and the reject radio must
    ''' be checked. Choosing accept and pressing OK must flip both flags, leave Cancelled false and
    ''' hide the dialog.
    ''' </summary>
    <Fact>
    Public Sub TrackChangesPageLoadsTheSavedModeAloneAndStoresTheChosenOne()
        AppConfig.ProcessModeOne = False
        AppConfig.ProcessModeTwo = True
        Open(0)
        Assert.Equal({"GetText118"}, _dialog.GetTabControl02().TabPages.Cast(Of TabPage)().Select(Function(p) p.Name).ToArray())
        Assert.True(_dialog.GetRejectChangesRadio().Checked)
        _dialog.GetAcceptChangesRadio().Checked = True
        ClickOk()
        Assert.True(AppConfig.ProcessModeOne)
        Assert.False(AppConfig.ProcessModeTwo)
        Assert.False(AppConfig.Cancelled)
        Assert.False(_dialog.Visible)
    End Sub

    ''' <summary>
    ''' Every mode flag, removal category and the merge text are cleared, so whichever of these
    ''' pages is open has nothing chosen. OK must then show a modal message, which DialogAnswer
    ''' answers, and the options dialog must still be visible afterwards.
    ''' </summary>
    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    <InlineData(4)>
    <InlineData(5)>
    Public Sub OkRefusesAnEmptyChoiceWithAMessageAndStaysOpen(ByVal page As Integer)
        AppConfig.ProcessModeOne = False
        AppConfig.ProcessModeTwo = False
        AppConfig.RemoveImages = False
        AppConfig.RemoveText = False
        AppConfig.RemoveDrawingObjects = False
        AppConfig.RemoveOther = False
        AppConfig.RemoveHeaders = False
        AppConfig.RemoveFooters = False
        AppConfig.RemoveHeadersAndFooters = False
        AppConfig.MergeText = Nothing
        Open(page)
        _dialog.GetAcceptChangesRadio().Checked = False
        ' The answerer is created before the click because the message box blocks inside
        ' PerformClick. Its timer ticks run within that modal loop, close the box and record it in
        ' Dialog.
        Using answer As New DialogAnswer(DialogResult.OK)
            ClickOk()
            Assert.NotNull(answer.Dialog)
        End Using
        Assert.True(_dialog.Visible)
    End Sub

    ''' <summary>
    ''' The header text box stays hidden while the text category is unchecked and appears once
    ''' CheckBox2 checks it. The expected array reads images, header images, footer images, text,
    ''' header text, footer text, drawing objects, other, so only the boxes loaded or set as true
    ''' come back true.
    ''' </summary>
    <Fact>
    Public Sub RemoveObjectsPageLoadsAndStoresTheCategoriesAndTheirHeaderFooterBoxes()
        AppConfig.RemoveImages = True
        AppConfig.RemoveHeaderImages = True
        AppConfig.RemoveFooterImages = False
        AppConfig.RemoveText = False
        AppConfig.RemoveDrawingObjects = False
        AppConfig.RemoveOther = False
        Open(1)
        Assert.True(_dialog.GetCheckBox1().Checked)
        Assert.True(_dialog.GetChkRmvHeaderImg().Checked)
        Assert.False(_dialog.GetChkRmvHeaderTxt().Visible)
        _dialog.GetCheckBox2().Checked = True
        Assert.True(_dialog.GetChkRmvFooterTxt().Visible)
        _dialog.GetChkRmvFooterTxt().Checked = True
        ClickOk()
        Assert.Equal({True, True, False, True, False, True, False, False},
                     {AppConfig.RemoveImages, AppConfig.RemoveHeaderImages, AppConfig.RemoveFooterImages,
                      AppConfig.RemoveText, AppConfig.RemoveHeaderText, AppConfig.RemoveFooterText,
                      AppConfig.RemoveDrawingObjects, AppConfig.RemoveOther})
    End Sub

    ''' <summary>
    ''' No OK is pressed here. Unchecking the four category boxes must by itself hide and uncheck
    ''' all eight header and footer boxes and clear their AppConfig flags at once.
    ''' </summary>
    <Fact>
    Public Sub UncheckingACategoryHidesAndClearsItsHeaderFooterBoxesAndFlags()
        AppConfig.RemoveImages = True
        AppConfig.RemoveText = True
        AppConfig.RemoveDrawingObjects = True
        AppConfig.RemoveOther = True
        AppConfig.RemoveHeaderImages = True
        AppConfig.RemoveFooterImages = True
        AppConfig.RemoveHeaderText = True
        AppConfig.RemoveFooterText = True
        AppConfig.RemoveHeaderDrawingObjects = True
        AppConfig.RemoveFooterDrawingObjects = True
        AppConfig.RemoveHeaderOther = True
        AppConfig.RemoveFooterOther = True
        Open(1)
        Dim boxes As CheckBox() = {_dialog.GetChkRmvHeaderImg(), _dialog.GetChkRmvFooterImg(), _dialog.GetChkRmvHeaderTxt(), _dialog.GetChkRmvFooterTxt(),
                                   _dialog.GetChkRmvHeaderDrObj(), _dialog.GetChkRmvFooterDrObj(), _dialog.GetCheckBox28(), _dialog.GetCheckBox29()}
        Assert.All(boxes, Sub(box) Assert.True(box.Visible AndAlso box.Checked))
        For Each category As CheckBox In {_dialog.GetCheckBox1(), _dialog.GetCheckBox2(), _dialog.GetCheckBox3(), _dialog.GetCheckBox05()}
            category.Checked = False
        Next
        Assert.All(boxes, Sub(box) Assert.False(box.Visible OrElse box.Checked))
        Assert.Equal({False, False, False, False, False, False, False, False},
                     {AppConfig.RemoveHeaderImages, AppConfig.RemoveFooterImages, AppConfig.RemoveHeaderText, AppConfig.RemoveFooterText,
                      AppConfig.RemoveHeaderDrawingObjects, AppConfig.RemoveFooterDrawingObjects, AppConfig.RemoveHeaderOther, AppConfig.RemoveFooterOther})
    End Sub

    ''' <summary>
    ''' With paper index 0 and a saved height of 0, the size boxes must show 8.5 by 11. After
    ''' picking paper item 17, a left margin of 1.5 and two combo selections, OK must store the
    ''' margins with the 0.5 value untouched and a size of 8.5 by 13. It must also store the three
    ''' indexes in PaperSizeIndex, Selection3 and Selection5, and set OptionFlag1 while keeping
    ''' OptionFlag3.
    ''' </summary>
    <Fact>
    Public Sub PageSetupPageLoadsTheMarginsFillsThePaperSizeAndStoresThem()
        SetMargins(1, 2, 3, 4)
        AppConfig.OptionFlag3 = True
        Open(2)
        Assert.Equal({1D, 2D, 3D, 4D}, Margins())
        Assert.Equal({8.5D, 11D}, {_dialog.GetWidthNumeric().Value, _dialog.GetHeightNumeric().Value})
        _dialog.GetPaperSizeComboBox().SelectedIndex = 17
        _dialog.GetLeftNumeric().Value = 1.5D
        _dialog.GetComboBox21().SelectedIndex = 2
        _dialog.GetComboBox49().SelectedIndex = 1
        _dialog.GetFirstFlagCheck().Checked = True
        ClickOk()
        Assert.Equal({1.0, 2.0, 1.5, 4.0, 0.5}, {AppConfig.PageValue1, AppConfig.PageValue2, AppConfig.PageValue3, AppConfig.PageValue4, AppConfig.PageValue5})
        Assert.Equal({8.5, 13.0}, {AppConfig.PageWidth, AppConfig.PageHeight})
        Assert.Equal({17, 2, 1}, {AppConfig.PaperSizeIndex, AppConfig.Selection3, AppConfig.Selection5})
        Assert.True(AppConfig.Portrait AndAlso AppConfig.OptionFlag1 AndAlso AppConfig.OptionFlag3)
    End Sub

    ''' <summary>
    ''' RadioButton39 switches to landscape and RadioButton38 back to portrait. The page size must
    ''' swap from 8.5 by 11 to 11 by 8.5 and back, and margins 1, 2, 3, 4 must come back exactly
    ''' after the return turn.
    ''' </summary>
    <Fact>
    Public Sub LandscapeTurnsTheMarginsAQuarterAndSwapsThePageAndPortraitTurnsThemBack()
        SetMargins(1, 2, 3, 4)
        Open(2)
        _dialog.GetRadioButton39().Checked = True
        ' Top takes left, left takes bottom, bottom takes right, right takes top.
        Assert.Equal({3D, 4D, 2D, 1D}, Margins())
        Assert.Equal({11D, 8.5D}, {_dialog.GetWidthNumeric().Value, _dialog.GetHeightNumeric().Value})
        _dialog.GetRadioButton38().Checked = True
        Assert.Equal({1D, 2D, 3D, 4D}, Margins())
        Assert.Equal({8.5D, 11D}, {_dialog.GetWidthNumeric().Value, _dialog.GetHeightNumeric().Value})
    End Sub

    ''' <summary>
    ''' Paper item 1 turned to landscape must show 17 wide by 11 high. The second half starts from a
    ''' saved landscape page 14 wide by 8.5 high; switching to portrait must show 8.5 by 14, and OK
    ''' stores that turned size.
    ''' </summary>
    <Fact>
    Public Sub LandscapeAndPortraitTurnThePageSizeTheBoxesShow()
        SetMargins(1, 2, 3, 4)
        AppConfig.PageHeight = 11
        AppConfig.PageWidth = 8.5
        Open(2)
        _dialog.GetPaperSizeComboBox().SelectedIndex = 1
        _dialog.GetRadioButton39().Checked = True
        Assert.Equal({17D, 11D}, {_dialog.GetWidthNumeric().Value, _dialog.GetHeightNumeric().Value})
        ' Disposes the first form before Open replaces the field, since the class's Dispose only
        ' reaches the last one.
        _dialog.Dispose()
        AppConfig.PaperSizeIndex = 3
        AppConfig.PageHeight = 8.5
        AppConfig.PageWidth = 14
        AppConfig.Portrait = False
        AppConfig.Landscape = True
        Open(2)
        _dialog.GetRadioButton38().Checked = True
        Assert.Equal({8.5D, 14D}, {_dialog.GetWidthNumeric().Value, _dialog.GetHeightNumeric().Value})
        ClickOk()
        Assert.Equal({8.5, 14.0}, {AppConfig.PageWidth, AppConfig.PageHeight})
    End Sub

    ''' <summary>
    ''' ComboBox35 picks the multiple-pages mode. Mode 1 must relabel the two margin labels and
    ''' disable ComboBox45. Mode 3 must give ComboBox45 three items, switch to landscape and show
    ''' ComboBox37. Going back to mode 0 must leave two items, restore the labels and hide
    ''' ComboBox37.
    ''' </summary>
    <Fact>
    Public Sub MultiplePagesModesRelabelTheMarginsAndModeZeroAfterModeThreeLeavesTwoGutterPositions()
        SetMargins(1, 2, 3, 4)
        Open(2)
        _dialog.GetComboBox35().SelectedIndex = 1
        Assert.Equal({"GetText607", "GetText608"}, {_dialog.GetLabel42().Text, _dialog.GetLabel41().Text})
        Assert.False(_dialog.GetComboBox45().Enabled)
        _dialog.GetComboBox35().SelectedIndex = 3
        Assert.Equal(3, _dialog.GetComboBox45().Items.Count)
        Assert.True(_dialog.GetRadioButton39().Checked)
        Assert.True(_dialog.GetComboBox37().Visible)
        _dialog.GetComboBox35().SelectedIndex = 0
        Assert.Equal(2, _dialog.GetComboBox45().Items.Count)
        Assert.Equal({"GetText419", "GetText426"}, {_dialog.GetLabel42().Text, _dialog.GetLabel41().Text})
        Assert.False(_dialog.GetComboBox37().Visible)
    End Sub

    ''' <summary>
    ''' Choosing the second item in ComboBox45 and pressing OK must set UseSecondUnit, and a freshly
    ''' opened dialog must select index 1 again from that flag.
    ''' </summary>
    <Fact>
    Public Sub GutterPositionSavedAsTheSecondItemComesBackSelected()
        SetMargins(1, 2, 3, 4)
        Open(2)
        _dialog.GetComboBox45().SelectedIndex = 1
        ClickOk()
        Assert.True(AppConfig.UseSecondUnit)
        _dialog.Dispose()
        Open(2)
        Assert.Equal(1, _dialog.GetComboBox45().SelectedIndex)
    End Sub

    ''' <summary>
    ''' Selecting by section must uncheck by page. OK then stores both radio states, the start box
    ''' and the new separator text.
    ''' </summary>
    <Fact>
    Public Sub SplitPageLoadsAndStoresTheSplitChoiceTheSeparatorAndTheStartBox()
        AppConfig.SeparateByPage = True
        AppConfig.SeparateBySection = False
        AppConfig.SeparatorText = "-"
        AppConfig.StartConversion = False
        Open(3)
        Assert.True(_dialog.GetRbSapByPage().Checked)
        Assert.Equal("-", _dialog.GetTxtSuffix().Text)
        Assert.False(_dialog.GetChkStartConversion().Checked)
        _dialog.GetRbSepBySection().Checked = True
        Assert.False(_dialog.GetRbSapByPage().Checked)
        _dialog.GetTxtSuffix().Text = "_part"
        _dialog.GetChkStartConversion().Checked = True
        ClickOk()
        Assert.Equal({False, True, True}, {AppConfig.SeparateByPage, AppConfig.SeparateBySection, AppConfig.StartConversion})
        Assert.Equal("_part", AppConfig.SeparatorText)
    End Sub

    ''' <summary>
    ''' The expected values show that the header radio stays checked after the footer one is
    ''' checked. OK then stores only the combined flag and clears the single header and footer
    ''' flags.
    ''' </summary>
    <Fact>
    Public Sub HeadersAndFootersPageStoresBothWhenBothAreChecked()
        AppConfig.RemoveHeaders = True
        AppConfig.RemoveFooters = False
        AppConfig.RemoveHeadersAndFooters = False
        Open(4)
        Assert.True(_dialog.GetRbRmvHeader().Checked)
        Assert.False(_dialog.GetRbRmvFooter().Checked)
        _dialog.GetRbRmvFooter().Checked = True
        ClickOk()
        Assert.Equal({True, False, False}, {AppConfig.RemoveHeadersAndFooters, AppConfig.RemoveHeaders, AppConfig.RemoveFooters})
    End Sub

    ''' <summary>
    ''' The text box and the break box must show "a" and checked on open. After the edits, OK must
    ''' store "b" and False.
    ''' </summary>
    <Fact>
    Public Sub MergePageLoadsAndStoresTheTextAndTheBreakOption()
        AppConfig.MergeText = "a"
        AppConfig.MergeWithBreak = True
        Open(5)
        Assert.Equal("a", _dialog.GetTxtMerge().Text)
        Assert.True(_dialog.GetChkMergeWithBreak().Checked)
        _dialog.GetTxtMerge().Text = "b"
        _dialog.GetChkMergeWithBreak().Checked = False
        ClickOk()
        Assert.Equal("b", AppConfig.MergeText)
        Assert.False(AppConfig.MergeWithBreak)
    End Sub

    ''' <summary>
    ''' MakeFolder supplies a real temporary folder. Setting SelectedPath before the browse click
    ''' and answering OK puts the chosen path in the text box. Unchecking the target-folder box must
    ''' check the same-folder box and disable the text box, the browse button and the overwrite box,
    ''' yet OK still stores the browsed path along with the three flipped flags.
    ''' </summary>
    <Fact>
    Public Sub OutputFolderPageBrowsesForTheTargetAndSameFolderIsItsInverse()
        AppConfig.ExtraOptionA = True
        AppConfig.ExtraOptionB = True
        AppConfig.ExtraOptionC = False
        AppConfig.ExtraText = "old"
        Open(6)
        Assert.Equal("old", _dialog.GetTargetFolderTextBox().Text)
        Dim root As String = MakeFolder("a.docx")
        _dialog.GetFolderBrowser().SelectedPath = root
        Using answer As New DialogAnswer(DialogResult.OK)
            _dialog.GetTargetFolderButton().PerformClick()
        End Using
        Assert.Equal(root, _dialog.GetTargetFolderTextBox().Text)
        _dialog.GetTargetFolderCheck().Checked = False
        Assert.True(_dialog.GetSameFolderCheck().Checked)
        Assert.False(_dialog.GetTargetFolderTextBox().Enabled OrElse _dialog.GetTargetFolderButton().Enabled OrElse _dialog.GetOverwriteCheck().Enabled)
        ClickOk()
        Assert.Equal({False, False, True}, {AppConfig.ExtraOptionA, AppConfig.ExtraOptionB, AppConfig.ExtraOptionC})
        Assert.Equal(root, AppConfig.ExtraText)
    End Sub

    ''' <summary>
    ''' Cancel must set Cancelled and hide the dialog; the track-changes test checks that the flag
    ''' stays false after OK.
    ''' </summary>
    <Fact>
    Public Sub CancelStoresCancelledAndCloses()
        AppConfig.Cancelled = False
        Open(3)
        _dialog.GetCancelButton().PerformClick()
        Assert.True(AppConfig.Cancelled)
        Assert.False(_dialog.Visible)
    End Sub
End Class
