Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses attach to them, and assigning a new
    ''' control to a field moves those handlers to the new one.
    ''' </summary>
    Friend WithEvents CommentColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MainTableLayout As TableLayoutPanel
    Friend WithEvents EmailsPanel As Panel
    Friend WithEvents NavigationTableLayout As TableLayoutPanel
    ''' <summary>
    ''' Private controls cannot be reached from other classes in the assembly, unlike the Friend
    ''' ones.
    ''' </summary>
    Private WithEvents ClearEmailsButton As Button
    Private WithEvents SaveButton As Button
    ''' <summary>
    ''' Its Click handler builds a new OptionsForm on every click and shows it modally with this
    ''' form as owner, so each opening starts from a fresh form instance.
    ''' </summary>
    Private WithEvents SettingsButton As Button
    Friend WithEvents SavePanel As Panel
    Private WithEvents HideSaveButton As Button
    Friend WithEvents CancelSaveButton As Button
    Friend WithEvents SaveEmailsButton As Button
    Friend WithEvents Label9 As Label
    Private WithEvents TdvRadio As RadioButton
    Friend WithEvents Panel14 As Panel
    Private WithEvents CsvRadio As RadioButton
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents SecondTableLayout As TableLayoutPanel
    ''' <summary>
    ''' Its Click handler asks for confirmation only when the list has at least one row, and shows a
    ''' plain message when it is empty. On every path, including a No reply, it rewrites
    ''' FilesStatusLabel.
    ''' </summary>
    Private WithEvents ClearFilesButton As Button
    ''' <summary>
    ''' Its Click handler runs ScanFolders only when FolderDialog returns OK, so a cancelled dialog
    ''' leaves the list and _pendingFiles untouched.
    ''' </summary>
    Private WithEvents AddFolderButton As Button
    ''' <summary>
    ''' The files picked in OpenFileDialog become _pendingFiles and pass through RefreshFileList.
    ''' They go through the same name and extension tests as a folder scan, so a picked file that
    ''' fails them is not listed.
    ''' </summary>
    Private WithEvents AddFilesButton As Button
    ''' <summary>
    ''' The list's KeyDown handler also clicks this button in code for one key, unless
    ''' AppSettings.StopKeyPress is set. Both paths therefore share one removal loop and one count
    ''' refresh.
    ''' </summary>
    Private WithEvents ClearSelectedFilesButton As Button
    Friend WithEvents FilesPanel As Panel
    Friend WithEvents ProcessingPanel As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents Panel68 As Panel
    Friend WithEvents Panel69 As Panel
    Friend WithEvents Panel70 As Panel
    Friend WithEvents Panel71 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents ProcessStatusLabel As Label
    Private WithEvents FilterButton As Button
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' The clear and remove handlers rewrite this as a fixed string-table prefix followed by the
    ''' current row count; with three rows left, the text ends in 3.
    ''' </summary>
    Friend WithEvents FilesStatusLabel As ToolStripStatusLabel
    Friend WithEvents StatusLabel6 As ToolStripStatusLabel
    Friend WithEvents FilteredEmailsLabel As ToolStripStatusLabel
    Friend WithEvents EmailsTextBox As RichTextBox
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' After an OK reply, its SelectedPath becomes the only entry in ScanFolders' queue before the
    ''' walk starts, so every folder read descends from it.
    ''' </summary>
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ListContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreeContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' DoWork runs AddMatchingFiles off the form's thread. That method reads _pendingFiles, which
    ''' ScanFolders keeps set and pumps messages over until IsBusy turns False.
    ''' </summary>
    Friend WithEvents WorkerOne As System.ComponentModel.BackgroundWorker
    Friend WithEvents WorkerTwo As System.ComponentModel.BackgroundWorker
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents LayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents ButtonLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' This label is written directly on the form's thread when a scan or refresh starts. During
    ''' AddMatchingFiles it is written through SetItemText with a progress line that counts rows
    ''' against _pendingFiles.Length.
    ''' </summary>
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' AddMatchingFiles passes this list to SetRowValues, which reaches it only through CallByName,
    ''' so its members are resolved by name at run time. Changing this field's type still compiles
    ''' but can fail when rows are added.
    ''' </summary>
    Friend WithEvents ItemListView As System.Windows.Forms.ListView
    Friend WithEvents NameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents SizeColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents DateColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ScanWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ListPanel As System.Windows.Forms.Panel
    Friend WithEvents PreviewListView As System.Windows.Forms.ListView
    Friend WithEvents TypeColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents PathColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents OwnerColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents AttributeColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ModifiedColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents AccessColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents SecurityColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents FlagColumn As System.Windows.Forms.ColumnHeader

    ''' <summary>
    ''' Callback shape of SetRowValues: the list, the image index, the file name and the full path;
    ''' a matching method must take these four parameters in this order.
    ''' </summary>
    Public Delegate Sub SetRowValuesHandler(ByVal sender As Object, imageIndex As Integer, fileName As String, path As String)
    ''' <summary>
    ''' Every detail field is a String, so no numeric conversion happens at this boundary.
    ''' </summary>
    Public Delegate Sub SetRowValuesFullHandler(ByVal sender As Object, imageIndex As Integer, file As String,
                                           status As String, description As String,
                                           explanation As String, revision As String,
                                           [date] As String, purpose As String,
                                           reason As String, section As String)
    ''' <summary>
    ''' SetItemText wraps itself in this delegate and hands it to Me.Invoke with its own three
    ''' arguments, so the text write lands on the form's thread. The parameter list must match
    ''' SetItemText or creating the delegate does not compile.
    ''' </summary>
    Public Delegate Sub SetItemTextHandler(ByVal sender As Object, target As Object, text As String)
End Class
