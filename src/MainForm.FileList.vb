' Fills the form's list view with files the user picks directly or finds by walking a chosen
' folder tree, and handles clearing the list, the settings dialog and dragging the window. Picked
' files go through RefreshFileList into AddMatchingFiles on the form's thread. A folder scan goes
' through ScanFolders, which loads each folder's files into _pendingFiles and hands them to
' AddMatchingFiles on WorkerOne while it keeps pumping messages. AddMatchingFiles filters each
' path and passes the ones it keeps to SetRowValues, which, like the other Set helpers, sends
' itself back through Invoke when a property it looks up on its control is true. _pendingFiles and
' _cancelRequested are the state these steps share.
Imports App.Resources

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private _hasError As Boolean = False
    Private _pathTable(,) As String = New String(0, 0) {}
    ''' <summary>
    ''' Mouse position within the form at the last left-button press, or (0,0) when no drag is in
    ''' progress; OnMouseMove uses it both as the drag anchor and to decide whether the press landed
    ''' in the movable band.
    ''' </summary>
    Public _dragOffset As System.Drawing.Point = New Point
    Private _isScanning As Boolean = False
    ''' <summary>
    ''' Polled before each file in AddMatchingFiles and after each folder step in ScanFolders.
    ''' RefreshFileList and ScanFolders both reset it to False on entry, so setting it only stops a
    ''' run that has already started.
    ''' </summary>
    Public _cancelRequested As Boolean = False
    Public _isFilterEnabled As Boolean = False
    Public _isSortEnabled As Boolean = False
    Public _isAutoScroll As Boolean = False
    Public _isResizable As Boolean = False
    Private _firstRun As Boolean = False
    Private _isDone As Boolean = False
    Private _captionText As String = StringTable.GetText36()
    Private _currentExtension As String = StringTable.GetText36()
    Private _fileCounter As Integer = 0
    Private _responseText As String = StringTable.GetText36()

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds the files in _pendingFiles directly on the form's thread, inside BeginUpdate/EndUpdate
    ''' so the list redraws once at the end. _pendingFiles is cleared afterwards so a later run does
    ''' not add the same paths again.
    ''' </summary>
    Private Sub RefreshFileList()
        StatusLabel.Text = StringTable.GetText70()
        Application.DoEvents()
        ItemListView.BeginUpdate()
        _cancelRequested = False
        If _pendingFiles.Length > 0 Then
            AddMatchingFiles()
            _pendingFiles = Nothing
        End If
        ItemListView.EndUpdate()
    End Sub

    ''' <summary>
    ''' Walks _pendingFiles in order and adds each path that passes both name checks. It runs on the
    ''' form's thread from RefreshFileList or on WorkerOne from a folder scan, so control changes go
    ''' through Invoke or the Set helpers. With On Error Resume Next, a failure on one statement
    ''' moves on to the next one instead of ending the loop.
    ''' </summary>
    Private Sub AddMatchingFiles()
        On Error Resume Next
        Dim i As Integer
        For i = 0 To _pendingFiles.Length - 1
            If _cancelRequested = True Then
                Exit Sub
            End If
            Application.DoEvents()
            ' Runs on the scan worker too, so the list is updated on the form's thread.
            Me.Invoke(New MethodInvoker(AddressOf ItemListView.Update))
            ' Status shows how many items the list holds so far against the number of paths in
            ' this batch, so during a folder scan the first number also counts items from earlier
            ' folders.
            SetItemText(StatusLabel, _
                StatusLabel, _
            StringTable.GetText71() & _
                ItemListView.Items.Count & _
            StringTable.GetText72() & _
                _pendingFiles.Length & _
            StringTable.GetText73())
            ' Split up file name
            Dim strPath As String = _pendingFiles(i)
            Dim strFileName As String = System.IO.Path.GetFileName(strPath)
            ' The first two characters of the file name are compared with a string-table value,
            ' and names that start with it are skipped.
            Dim strValue As String = Mid(strFileName, 1, 2)
            If Not strValue = StringTable.GetText74() Then
                ' Only the first three characters of the extension, dot included, are compared
                ' after lowercasing: for report.TXTX, GetExtension gives .TXTX and Mid cuts it to
                ' .TX, which becomes .tx.
                Dim strExtension As String = Mid(System.IO.Path.GetExtension(strPath), 1, 3).ToLower
                If strExtension = StringTable.GetText75() Then
                    SetRowValues(ItemListView, 0, strFileName, strPath)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' When the property read through CallByName on objControl is true, the call is re-sent to the
    ''' form's thread with the same arguments and returns. Otherwise it adds the row directly. Every
    ''' member access goes through CallByName, so the member names come from the string table at run
    ''' time.
    ''' </summary>
    Private Sub SetRowValues(ByVal objControl As Object, ByVal intImageIndex As Integer, ByVal strFileName As String, ByVal strPath As String)
        If CallByName(objControl, StringTable.GetText76(), CallType.Get) Then
            Me.Invoke(New SetRowValuesHandler(AddressOf SetRowValues), objControl, intImageIndex, strFileName, strPath)

        Else
            ' The full path is the item's key; the add and the three follow-up calls run only when no
            ' item has that key yet.
            If CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText78(), CallType.Get, strPath) = False Then
                CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText79(), CallType.Method, strPath, strFileName, intImageIndex)
                ' Each follow-up call finds the last item by index Count - 1 and appends a column
                ' to it, which relies on the add just above placing the new item at the end. The
                ' first column holds the full path, and the next three get the same string-table
                ' value.
                CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                    CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                    StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, strPath)
                CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                    CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                    StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, StringTable.GetText36())
                CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                    CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                    StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, StringTable.GetText36())
                CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                    CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                    StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, StringTable.GetText36())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Makes the same thread hop as SetRowValues, but adds one row with eight extra columns in
    ''' argument order, from strStatus to strSection. It does not check for an existing key first.
    ''' </summary>
    Private Sub SetRowValuesFull(ByVal objControl As Object, ByVal intImageIndex As Integer, ByVal strFile As String, ByVal strStatus As String, ByVal strDescription As String, ByVal strExplanation As String, ByVal strRevision As String, ByVal strDate As String, ByVal strPurpose As String, ByVal strReason As String, ByVal strSection As String)
        If CallByName(objControl, StringTable.GetText76(), CallType.Get) Then
            Me.Invoke(New SetRowValuesFullHandler(AddressOf SetRowValuesFull), objControl, intImageIndex, strFile, strStatus, strDescription, strExplanation, strRevision, strDate, strPurpose, strReason, strSection)

        Else

            ' Add Output to List View
            strFile = strFile.Remove(0, 1)
            CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText79(), CallType.Method, strFile, strFile, intImageIndex)

            CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, strStatus)

            CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, strDescription)

            CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, strExplanation)

            CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, strRevision)

            CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, strDate)

            CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, strPurpose)

            CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, strReason)

            CallByName(CallByName(CallByName(objControl, StringTable.GetText80(), CallType.Get, _
                CallByName(CallByName(objControl, StringTable.GetText77(), CallType.Get), StringTable.GetText81(), CallType.Get) - 1), _
                StringTable.GetText82(), CallType.Get), StringTable.GetText83(), CallType.Method, strSection)

        End If
    End Sub

    ''' <summary>
    ''' objControl is used only for the thread check. objTarget receives the text through a property
    ''' set made with CallByName. AddMatchingFiles passes StatusLabel for both.
    ''' </summary>
    Private Sub SetItemText(ByVal objControl As Object, ByVal objTarget As Object, ByVal strText As String)
        If CallByName(objControl, StringTable.GetText76(), CallType.Get) Then
            Me.Invoke(New SetItemTextHandler(AddressOf SetItemText), objControl, objTarget, strText)

        Else
            CallByName(objTarget, StringTable.GetText84(), CallType.Let, strText)
        End If
    End Sub

    ''' <summary>
    ''' Scans FolderDialog.SelectedPath and every subfolder it can list. Each folder's own files
    ''' (TopDirectoryOnly) are fetched into _pendingFiles and handed to WorkerOne. The loop then
    ''' waits with DoEvents until the worker finishes, so only one batch is in _pendingFiles at a
    ''' time and the window keeps responding.
    ''' </summary>
    Private Sub ScanFolders()
        _cancelRequested = False
        StatusLabel.Text = StringTable.GetText70()
        Application.DoEvents()
        Dim strSearch As String = StringTable.GetText85()
        Dim intSearchType As Integer = System.IO.SearchOption.TopDirectoryOnly
        Dim folders As New List(Of String)
        Dim intLast As Integer = 0
        Dim intTotal As Integer = 0
        ' Example: a root with two subfolders starts with intTotal 1. After the root is read,
        ' intLast is 1 and intTotal is 3, and the loop ends once both subfolders are read and
        ' queue nothing more.
        folders.Add(FolderDialog.SelectedPath)
        intTotal = 1
        ' Breadth-first walk: folders is a queue that grows as subfolders are found, intLast is the
        ' next folder to read and intTotal is the count queued so far.
        Do Until intLast >= intTotal
            Application.DoEvents()
            ItemListView.Update()
            Dim strDirectory As String = folders(intLast)
            Try
                ' The Finally advances intLast whether or not this step throws. There is no Catch,
                ' so an exception from GetFiles still leaves ScanFolders.
                _pendingFiles = GetAllFiles.CustomDirectory.GetFiles(strDirectory, strSearch.Replace(StringTable.GetText86(), StringTable.GetText87()), intSearchType)
                If _pendingFiles.Length > 0 Then
                    ' RunWorkerAsync requires the worker to be idle, and the busy-wait just below
                    ' ensures that before the next folder starts.
                    WorkerOne.RunWorkerAsync()
                    Do While WorkerOne.IsBusy
                        Application.DoEvents()
                    Loop
                    _pendingFiles = Nothing
                End If
            Finally
                intLast += 1
            End Try
            If _cancelRequested = True Then
                Exit Sub
            End If
            Try
                ' Subfolders are appended to the queue. If listing fails, the empty Catch drops
                ' this folder's children and the walk continues with the next queued folder.
                _pendingFiles = System.IO.Directory.GetDirectories(strDirectory)
                If _pendingFiles.Length > 0 Then
                    intTotal += _pendingFiles.Length
                    folders.AddRange(_pendingFiles)
                End If
                _pendingFiles = Nothing
            Catch ex As Exception
            End Try
            If _cancelRequested = True Then
                Exit Sub
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Processes the batch the scan loop placed in _pendingFiles; the loop clears that batch only
    ''' after IsBusy turns false.
    ''' </summary>
    Private Sub OnScanWork(ByVal objControl As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles WorkerOne.DoWork
        ' On Background Thread
        AddMatchingFiles()
    End Sub

    Private Sub OnScanCompleted(ByVal objControl As Object, ByVal e As System.EventArgs)
        ScanFolders()
    End Sub

    Private Sub OnIdle(ByVal objControl As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The confirmation prompt appears only when the list has items. The count label is refreshed
    ''' on every path, including a No answer and the empty-list message.
    ''' </summary>
    Private Sub OnClearClicked(ByVal objControl As Object, ByVal e As System.EventArgs) Handles ClearFilesButton.Click
        If ItemListView.Items.Count >= 1 Then
            Dim intReply As MsgBoxResult = MsgBox(StringTable.GetText88(), MsgBoxStyle.YesNo, StringTable.GetText89())
            If intReply = MsgBoxResult.Yes Then
                ItemListView.Items.Clear()
            End If
        Else
            MsgBox(StringTable.GetText90(), MsgBoxStyle.OkOnly, Nothing)
        End If
        FilesStatusLabel().Text = StringTable.GetText91() & CStr(ItemListView.Items.Count)
    End Sub

    ''' <summary>
    ''' The key name from KeyCode.ToString is matched against a string-table value. When
    ''' AppSettings.StopKeyPress is False, a match acts like clicking ClearSelectedFilesButton, so
    ''' both go through the same removal code.
    ''' </summary>
    Private Sub OnKeyDown(ByVal objControl As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ItemListView.KeyDown
        Dim strKey As String = e.KeyCode.ToString
        If strKey = StringTable.GetText92() Then
            If AppSettings.StopKeyPress Then
            Else
                ClearSelectedFilesButton().PerformClick()
            End If
        End If
    End Sub

    Private Sub OnAddFilesClicked(ByVal objControl As Object, ByVal e As System.EventArgs) Handles AddFilesButton.Click
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            _pendingFiles = OpenFileDialog.FileNames
            RefreshFileList()
        End If
    End Sub

    Private Sub OnAddFolderClicked(ByVal objControl As Object, ByVal e As System.EventArgs) Handles AddFolderButton.Click
        If FolderDialog.ShowDialog() = DialogResult.OK Then
            ScanFolders()
        End If
    End Sub

    Private Sub OnClearSelectedClicked(ByVal objControl As Object, ByVal e As System.EventArgs) Handles ClearSelectedFilesButton.Click
        ' Always removes index 0 because each Remove shrinks SelectedItems. Looping until the
        ' collection is empty avoids changing it while enumerating it.
        Do While ItemListView.SelectedItems.Count > 0
            ItemListView.SelectedItems(0).Remove()
        Loop
        FilesStatusLabel().Text = StringTable.GetText91() & CStr(ItemListView.Items.Count)
    End Sub

    Private Sub OnSettingsClicked(ByVal objControl As Object, ByVal e As System.EventArgs) Handles SettingsButton.Click
        ' A new OptionsForm is built each time and shown modally with this form as owner, so the
        ' handler returns only after that dialog closes.
        _optionsForm = New OptionsForm()
        _optionsForm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Adds every font family name in the order FontFamily.Families returns them, then selects the
    ''' first one.
    ''' </summary>
    Public Sub LoadFontFamilies(ByVal objMenu As System.Windows.Forms.ToolStripComboBox)
        Dim ff As System.Drawing.FontFamily
        For Each ff In System.Drawing.FontFamily.Families
            objMenu.Items.Add(ff.Name)
        Next ff
        objMenu.SelectedIndex = 0
    End Sub

    Private Sub OnFormLoad(ByVal objForm As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs At Start Of Program And Set Default Folder
        AppConfig.DesktopPath = Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)
    End Sub

    Private Sub OnMouseDown(ByVal objForm As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            _dragOffset.X = e.X
            _dragOffset.Y = e.Y
        End If
    End Sub

    Private Sub OnMouseMove(ByVal objForm As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' A drag moves the form only when the press had Y from 1 to 49 and was either right of X
        ' 200 or in the top 24 pixels. For example, a press at (150, 30) does nothing, while a
        ' press at (250, 30) or (150, 10) drags. The new corner is the cursor's screen position
        ' minus the press offset, so the grabbed point stays under the cursor.
        If e.Button = System.Windows.Forms.MouseButtons.Left And _dragOffset.X > 0 And _dragOffset.Y > 0 And _dragOffset.Y < 50 Then
            If _dragOffset.X > 200 Or (_dragOffset.X <= 200 And _dragOffset.Y <= 24) Then
                Me.Left = Control.MousePosition.X - _dragOffset.X
                Me.Top = Control.MousePosition.Y - _dragOffset.Y
            End If
        End If
    End Sub

    Private Sub OnMouseUp(ByVal objForm As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Resetting to (0,0) ends the drag because OnMouseMove requires both coordinates to be
            ' above zero.
            _dragOffset.X = 0
            _dragOffset.Y = 0
        End If
    End Sub

    Private Sub OnMinimize(ByVal objForm As Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

End Class
