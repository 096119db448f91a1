''' <summary>
''' Program-wide switches.
''' </summary>
Public Module AppSettings
    ''' <summary>
    ''' When set, the Delete key in the file list is ignored.
    ''' </summary>
    Public StopKeyPress As Boolean
End Module
