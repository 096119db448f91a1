Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly _form As MainForm

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets a fresh window.
    ''' OnCreateMainForm builds the form the way application start does, but without running the
    ''' message loop. Show plus DoEvents lets the form's load and first layout run before any
    ''' Visible check.
    ''' </summary>
    Public Sub New()
        ' The program's start: the application framework creates the main window.
        Dim app As New My.MyApplication()
        CallMember(app, "OnCreateMainForm")
        _form = CType(GetMember(app, "MainForm"), MainForm)
        _form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' StopKeyPress lives outside the form, so it is reset here to keep the Delete-key test
        ' from affecting later tests.
        AppSettings.StopKeyPress = False
        _form.Dispose()
    End Sub

    Private Function Button(ByVal name As String) As Button
        Return CType(GetMember(_form, name), Button)
    End Function

    Private Function Rows() As String()
        ' Each row becomes "name|path", the item text and the second column, so a single equality
        ' check covers both columns and their order.
        Return _form.ItemListView.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(1).Text).ToArray()
    End Function

    ''' <summary>
    ''' This skips the dialogs: the paths go into the form's pending list, and RefreshFileList then
    ''' runs the form's own filtering on them.
    ''' </summary>
    Private Sub AddFiles(ByVal ParamArray paths As String())
        SetMember(_form, "_pendingFiles", paths)
        CallMember(_form, "RefreshFileList")
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithFileListButtonsAndStatusStrip()
        Assert.True(_form.Visible)
        Assert.True(_form.ItemListView.Visible)
        Assert.True(Button("AddFilesButton").Visible)
        Assert.True(Button("AddFolderButton").Visible)
        Assert.True(_form.StatusStrip.Visible)
    End Sub

    <Fact>
    Public Sub AddFilesButtonAddsTheChosenWordFiles()
        Dim root As String = MakeFolder("a.docx", "b.DOC")
        _form.OpenFileDialog.InitialDirectory = root
        Using answer As New DialogAnswer(
            Sub(dialog)
                ' The dialog's name box is the combo whose exact type is ComboBox with DropDown
                ' style. Typing two quoted names selects both files in one go.
                dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = """a.docx"" ""b.DOC"""
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
            End Sub)
            Button("AddFilesButton").PerformClick()
        End Using
        Assert.Equal({"a.docx|" & IO.Path.Combine(root, "a.docx"), "b.DOC|" & IO.Path.Combine(root, "b.DOC")}, Rows())
        Assert.Equal("GetText71" & "1" & "GetText72" & "2" & "GetText73", _form.StatusLabel.Text)
    End Sub

    <Fact>
    Public Sub AddingSkipsLockFilesOtherExtensionsAndPathsAlreadyListed()
        ' The first AddFiles call should keep only a.docx, rejecting the "~$" lock file, notes.txt
        ' and x.d. The second call repeats a.docx, which must not appear twice, and adds t.dotx.
        ' Rows stay in the order they were added.
        Dim root As String = MakeFolder("a.docx", "~$a.docx", "notes.txt", "x.d", "t.dotx")
        Dim a As String = IO.Path.Combine(root, "a.docx")
        AddFiles(a, IO.Path.Combine(root, "~$a.docx"), IO.Path.Combine(root, "notes.txt"), IO.Path.Combine(root, "x.d"))
        AddFiles(a, IO.Path.Combine(root, "t.dotx"))
        Assert.Equal({"a.docx|" & a, "t.dotx|" & IO.Path.Combine(root, "t.dotx")}, Rows())
    End Sub

    <Fact>
    Public Sub AddFolderButtonAddsWordFilesFromTheFolderAndAllItsSubfolders()
        ' c.DOCX sits two folder levels down and uses an upper-case extension, so it checks both
        ' the recursive search and extension matching regardless of case.
        Dim root As String = MakeFolder("a.docx", "notes.txt", "sub/b.doc", "sub/~$b.doc", "sub/deeper/c.DOCX")
        _form.FolderDialog.SelectedPath = root
        Using answer As New DialogAnswer(DialogResult.OK)
            Button("AddFolderButton").PerformClick()
        End Using
        ' The names are sorted before comparing because the order in which folders are enumerated
        ' is not fixed.
        Assert.Equal({"a.docx", "b.doc", "c.DOCX"}, _form.ItemListView.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).OrderBy(Function(t) t).ToArray())
    End Sub

    <Fact>
    Public Sub ClearButtonEmptiesTheListOnYes()
        Dim root As String = MakeFolder("a.docx")
        AddFiles(IO.Path.Combine(root, "a.docx"))
        Using answer As New DialogAnswer(DialogResult.Yes)
            Button("ClearFilesButton").PerformClick()
            ' A captured dialog shows the clear went through a question that the Yes answer
            ' confirmed.
            Assert.NotNull(answer.Dialog)
        End Using
        Assert.Empty(_form.ItemListView.Items)
        Assert.Equal("GetText91" & "0", _form.FilesStatusLabel.Text)
    End Sub

    <Fact>
    Public Sub ClearButtonKeepsTheListOnNoAndOnlyTellsWhenItIsEmpty()
        Dim root As String = MakeFolder("a.docx")
        AddFiles(IO.Path.Combine(root, "a.docx"))
        Using answer As New DialogAnswer(DialogResult.No)
            Button("ClearFilesButton").PerformClick()
        End Using
        Assert.Equal(1, _form.ItemListView.Items.Count)
        Assert.Equal("GetText91" & "1", _form.FilesStatusLabel.Text)

        ' The list is emptied directly, so clicking Clear now gets a message answered with OK, and
        ' the count stays 0.
        _form.ItemListView.Items.Clear()
        Using answer As New DialogAnswer(DialogResult.OK)
            Button("ClearFilesButton").PerformClick()
            Assert.NotNull(answer.Dialog)
        End Using
        Assert.Equal("GetText91" & "0", _form.FilesStatusLabel.Text)
    End Sub

    <Fact>
    Public Sub DeleteKeyInTheListRemovesTheSelectedRows()
        Dim root As String = MakeFolder("a.docx", "b.docx", "c.docx")
        AddFiles(IO.Path.Combine(root, "a.docx"), IO.Path.Combine(root, "b.docx"), IO.Path.Combine(root, "c.docx"))
        ' Rows 0 and 2 are selected, so only b.docx should remain and the count should drop from 3
        ' to 1.
        _form.ItemListView.Items(0).Selected = True
        _form.ItemListView.Items(2).Selected = True
        RaiseInput(_form.ItemListView, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal({"b.docx"}, _form.ItemListView.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
        Assert.Equal("GetText91" & "1", _form.FilesStatusLabel.Text)
    End Sub

    <Fact>
    Public Sub DeleteKeyIsIgnoredWhileStopKeyPressIsSet()
        Dim root As String = MakeFolder("a.docx")
        AddFiles(IO.Path.Combine(root, "a.docx"))
        _form.ItemListView.Items(0).Selected = True
        AppSettings.StopKeyPress = True
        RaiseInput(_form.ItemListView, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal(1, _form.ItemListView.Items.Count)
    End Sub

    ''' <summary>
    ''' Worked example: the form is at (10,10), the press is at (250,30) and the cursor moves to
    ''' (600,400). A drag puts the window at the cursor minus the press point, (350,370). A press
    ''' outside the drag band leaves the window at (10,10). Setting Cursor.Position moves the real
    ''' cursor.
    ''' </summary>
    Private Function DragFrom(ByVal x As Integer, ByVal y As Integer) As Point
        _form.Location = New Point(10, 10)
        RaiseInput(_form, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
        Cursor.Position = New Point(600, 400)
        RaiseInput(_form, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, x, y, 0))
        Return _form.Location
    End Function

    <Fact>
    Public Sub PressInTheTopBandThenMoveDragsTheWindowUntilRelease()
        Assert.Equal(New Point(600 - 250, 400 - 30), DragFrom(250, 30))
        ' After the button is released, the same move must leave the window where it is.
        RaiseInput(_form, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 250, 30, 0))
        _form.Location = New Point(10, 10)
        RaiseInput(_form, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 250, 30, 0))
        Assert.Equal(New Point(10, 10), _form.Location)
    End Sub

    <Fact>
    Public Sub LeftOfX200OnlyTheTop24PixelsDrag()
        ' At x=150, y=30 does not drag while y=20 does. At x=250, y=30 drags (as in the test
        ' above) while y=60 does not.
        Assert.Equal(New Point(10, 10), DragFrom(150, 30))
        Assert.Equal(New Point(600 - 150, 400 - 20), DragFrom(150, 20))
        Assert.Equal(New Point(10, 10), DragFrom(250, 60))
    End Sub

    <Fact>
    Public Sub SettingsButtonOpensTheOptionsDialogOnItsFirstPage()
        Dim page As String = Nothing
        Using answer As New DialogAnswer(
            Sub(dialog)
                ' The selected tab is read while the modal dialog is open, and the dialog is then
                ' closed so that PerformClick can return.
                page = CType(dialog, OptionsForm).GetTabControl02().SelectedTab.Name
                dialog.Close()
            End Sub)
            Button("SettingsButton").PerformClick()
            Assert.IsType(Of OptionsForm)(answer.Dialog)
        End Using
        Assert.Equal("GetText118", page)
    End Sub

    <Fact>
    Public Sub LoadFontFamiliesListsTheInstalledFamiliesAndSelectsTheFirst()
        Dim combo As New ToolStripComboBox()
        _form.LoadFontFamilies(combo)
        ' The items must match FontFamily.Families names in the same order.
        Assert.Equal(FontFamily.Families.Select(Function(f) f.Name).ToArray(), combo.Items.Cast(Of String)().ToArray())
        Assert.Equal(0, combo.SelectedIndex)
    End Sub
End Class
