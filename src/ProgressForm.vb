''' <summary>
''' Progress form whose only handler, Load, is empty.
''' </summary>
Public Class ProgressForm

    Private Sub ProgressForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
