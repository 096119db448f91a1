''' <summary>
''' Shows a new ProgressForm and checks that its progress bar, status label and stop button are all
''' visible.
''' </summary>
Public Class ProgressFormTests
    <Fact>
    Public Sub ProgressWindowShowsItsBarStatusLineAndStopButton()
        Using progress As New ProgressForm()
            progress.Show()
            Assert.True(progress.ProgressBar.Visible AndAlso progress.StatusLabel.Visible AndAlso progress.StopButton.Visible)
        End Using
    End Sub
End Class
