' The forms share one display and AppConfig, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the next modal dialog from a timer on the test's thread, as a person at the screen
''' would, and keeps the dialog it answered.
''' </summary>
Friend NotInheritable Class DialogAnswer
    Implements IDisposable

    Private ReadOnly _timer As New Timer With {.Interval = 100}
    Public Dialog As Form

    Public Sub New(ByVal result As DialogResult)
        Me.New(Sub(dialog) dialog.DialogResult = result)
    End Sub

    Public Sub New(ByVal answer As Action(Of Form))
        AddHandler _timer.Tick,
            Sub()
                Dim found As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If found Is Nothing OrElse Dialog IsNot Nothing Then Return
                Dialog = found
                answer(found)
            End Sub
        _timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class

''' <summary>
''' Reaches the private members and protected event raisers that the tests run through.
''' </summary>
Friend Module TestSupport
    Private Const AnyInstance As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public Function GetMember(ByVal target As Object, ByVal name As String) As Object
        Dim field As FieldInfo = target.GetType().GetField(name, AnyInstance)
        If field IsNot Nothing Then Return field.GetValue(target)
        Return target.GetType().GetProperty(name, AnyInstance).GetValue(target)
    End Function

    Public Sub SetMember(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, AnyInstance).SetValue(target, value)
    End Sub

    Public Function CallMember(ByVal target As Object, ByVal name As String, ByVal ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, AnyInstance).Invoke(target, args)
    End Function

    ''' <summary>
    ''' Raises an input event the way the control itself does, through its protected OnX method.
    ''' </summary>
    Public Sub RaiseInput(ByVal target As Control, ByVal raiser As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(raiser, AnyInstance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' A new folder under the temporary folder holding empty files at the given relative paths.
    ''' </summary>
    Public Function MakeFolder(ByVal ParamArray files As String()) As String
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        For Each file As String In files
            Dim path As String = IO.Path.Combine(root, file)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
            IO.File.WriteAllText(path, "")
        Next
        Return root
    End Function
End Module
