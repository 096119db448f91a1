Imports System.Text.RegularExpressions
Imports System.Management
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "PPT Properties"


    ''' <summary>
    ''' Declared with Dim, not Const, so this is a writable field that holds 0 until assigned.
    ''' </summary>
    Dim MAX_COls_CONST As Integer
    Dim myVersion As String
    Dim newVersion As String
    Dim reg As Match
    Dim myCopyrightStr As String
    Dim expression As Regex

    Dim url As String

    Private _timestamp As String

    Private _outputFolder As String
    ''' <summary>
    ''' Class-level counters are shared by every method that uses them. A method called inside such
    ''' a loop that also changes them alters the caller's position.
    ''' </summary>
    Dim i As Integer
    Dim max_index As Integer
    Private _selectedIndex As Integer


    Dim mypath As String

    Private _processedCount As Integer
    Private _stepCounter As Integer
    ''' <summary>
    ''' Unassigned, both hold DateTime.MinValue, so a difference taken before both are set is not a
    ''' real run time.
    ''' </summary>
    Private _startTime As DateTime
    Private _endTime As DateTime
    Private _elapsed As TimeSpan
    Private _elapsedText As String

    Private _optionsForm As OptionsForm
    ''' <summary>
    ''' Nothing until assigned, so code must check for Nothing before reading Length or looping over
    ''' it.
    ''' </summary>
    Private _pendingFiles() As String

    Dim idx As Integer
    Private _currentItem As ListViewItem
    Private _previousItem As ListViewItem
    ''' <summary>
    ''' Member calls on this and the other Object fields below are resolved at run time, so a
    ''' misspelled member or a wrong argument count fails only when that line runs.
    ''' </summary>
    Private _comObject As Object
    Private _fileName As String
    Private _totalItems As Integer

    Dim cellObj As Object
    Dim currentFile As Object
    Dim arrowObject As Object
    Dim imgObject As Object
    Private _slideObject As Object
    Private _shapeObject As Object

    Dim backImage As String
    Private _folderPath As String


    Dim folder_id As Integer


#End Region


#Region "PRoperty creator"

    Private target As String

#End Region

    Dim emails As String
    Dim find_replace_name As String

    Private emailsWithoutFilters As String
    Private _lastFilePath As String
#Region "Hide Columns"
    Private hidden_col_count As Integer
#End Region
    Private _progressForm As ProgressForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields carry the Handles clauses. Assigning a new control to one of these fields
    ''' moves its handlers to the new instance, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ctxReplace As ContextMenuStrip
    Friend WithEvents ctxReplacePM As ToolStripMenuItem
    Friend WithEvents ctxReplaceTC As ToolStripMenuItem
    Friend WithEvents ctxReplaceMLB As ToolStripMenuItem
    Friend WithEvents ctxFind As ContextMenuStrip
    Friend WithEvents ctxFindMenuPM As ToolStripMenuItem
    Friend WithEvents ctxFindMenuTC As ToolStripMenuItem
    Friend WithEvents ctxFindMenuAD As ToolStripMenuItem
    Friend WithEvents ctxFindMenuAL As ToolStripMenuItem
    Friend WithEvents ctxFindMenuMLB As ToolStripMenuItem
    Friend WithEvents ctxFindMenuAC As ToolStripMenuItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' DoWork of a BackgroundWorker runs on a pool thread, so controls on this form must not be
    ''' touched there. Calling RunWorkerAsync while IsBusy is True throws InvalidOperationException,
    ''' so each worker runs one job at a time.
    ''' </summary>
    Friend WithEvents My_BgWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents panelMain As Panel
    Friend WithEvents tableMain As TableLayoutPanel
    Friend WithEvents menuMain As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mnuAddFiles As ToolStripMenuItem
    Friend WithEvents mnuAddFolder As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StartFindReplaceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents mnuActivate As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents cmdProcess As Button
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents panelFiles1 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents lstFiles As ListView
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents prgressbgworker As BackgroundWorker
    Friend WithEvents Panel4 As Panel
    Friend WithEvents lstProperties As ListView
    Friend WithEvents ColumnHeader1_FileName As ColumnHeader
    Friend WithEvents ColumnHeader2_Title As ColumnHeader
    Friend WithEvents ColumnHeader3_Author As ColumnHeader
    Friend WithEvents ColumnHeader1_Manage As ColumnHeader
    Friend WithEvents ColumnHeader1_Subject As ColumnHeader
    Friend WithEvents ColumnHeader1_Category As ColumnHeader
    Friend WithEvents ColumnHeader1_Company As ColumnHeader
    Friend WithEvents ColumnHeader1_Keywords As ColumnHeader

End Class
