Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly _form As MainForm

    Public Sub New()
        ' The program's start: the application framework creates the main window.
        Dim app As New My.MyApplication()
        CallMember(app, "OnCreateMainForm")
        _form = CType(GetMember(app, "MainForm"), MainForm)
        _form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppSettings.StopKeyPress = False
        _form.Dispose()
    End Sub

    Private Function Button(ByVal name As String) As Button
        Return CType(GetMember(_form, name), Button)
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindowWithFileListButtonsAndStatusStrip()
        Assert.True(_form.Visible)
        Assert.True(_form.ItemListView.Visible)
        Assert.True(Button("AddFilesButton").Visible)
        Assert.True(Button("AddFolderButton").Visible)
        Assert.True(_form.StatusStrip.Visible)
    End Sub
End Class
