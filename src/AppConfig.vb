''' <summary>
''' The settings that the forms read and write, kept in memory for the run of the program.
''' </summary>
Public Module AppConfig
    ''' <summary>
    ''' Module fields are shared by the whole process, so a value written here by one form is what
    ''' every later reader sees until some code writes it again.
    ''' </summary>
    Public Cancelled As Boolean
    Public StartConversion As Boolean
    ''' <summary>
    ''' OnFormLoad in MainForm sets this to the Desktop special folder when the main form loads.
    ''' Before that, it holds Nothing, like any unset String field.
    ''' </summary>
    Public DesktopPath As String

    ' Track changes page
    Public ProcessModeOne As Boolean
    ''' <summary>
    ''' ProcessModeOne and ProcessModeTwo are two independent flags. Nothing in this module keeps
    ''' exactly one of them set, so both may be True or both False.
    ''' </summary>
    Public ProcessModeTwo As Boolean

    ' Remove objects page
    Public RemoveImages As Boolean
    Public RemoveHeaderImages As Boolean
    Public RemoveFooterImages As Boolean
    Public RemoveText As Boolean
    Public RemoveHeaderText As Boolean
    Public RemoveFooterText As Boolean
    Public RemoveDrawingObjects As Boolean
    Public RemoveHeaderDrawingObjects As Boolean
    Public RemoveFooterDrawingObjects As Boolean
    Public RemoveOther As Boolean
    Public RemoveHeaderOther As Boolean
    Public RemoveFooterOther As Boolean

    ' Page setup page
    Public PageValue1 As Double
    ''' <summary>
    ''' No unit is tied to these Doubles here. UseFirstUnit and UseSecondUnit are separate flags
    ''' that this module does not keep exclusive.
    ''' </summary>
    Public PageValue2 As Double
    Public PageValue3 As Double
    Public PageValue4 As Double
    Public PageValue5 As Double
    Public UseFirstUnit As Boolean
    Public UseSecondUnit As Boolean
    Public PaperSizeIndex As Integer
    Public PageHeight As Double
    Public PageWidth As Double
    Public Portrait As Boolean
    ''' <summary>
    ''' Portrait and Landscape are separate Booleans, so only the code that writes them decides
    ''' whether one excludes the other.
    ''' </summary>
    Public Landscape As Boolean
    Public Selection1 As Integer
    Public Selection2 As Integer
    Public Selection3 As Integer
    Public Selection4 As Integer
    Public Selection5 As Integer
    Public Selection6 As Integer
    Public OptionFlag1 As Boolean
    Public OptionFlag2 As Boolean
    Public OptionFlag3 As Boolean
    Public ExtraValue1 As Double
    Public ExtraValue2 As Double

    ' Split page
    Public SeparateByPage As Boolean
    ''' <summary>
    ''' SeparateByPage and SeparateBySection are also independent here; a writer can leave both set
    ''' or both clear.
    ''' </summary>
    Public SeparateBySection As Boolean
    Public SeparatorText As String

    ' Headers and footers page
    Public RemoveHeaders As Boolean
    Public RemoveFooters As Boolean
    Public RemoveHeadersAndFooters As Boolean

    ' Merge page
    Public MergeText As String
    Public MergeWithBreak As Boolean

    ' Output folder page
    Public ExtraOptionA As Boolean
    Public ExtraOptionB As Boolean
    Public ExtraOptionC As Boolean
    Public ExtraText As String
End Module
