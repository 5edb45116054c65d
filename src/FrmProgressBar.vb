''' <summary>
''' Displays background progress on a bar whose maximum is copied from max at load, so max must be
''' set before the form is shown; the form closes once progress reaches that maximum or the work
''' completes.
''' </summary>
Public Class FrmProgressBar

    Public max As Integer

    Public WithEvents backgroundworker As New System.ComponentModel.BackgroundWorker

    Private Sub FrmProgressBar_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ProgressBar1.Maximum = max
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' With max 50, a report of 49 moves the bar, while a report of 50 or more closes the form.
        If e.ProgressPercentage < ProgressBar1.Maximum Then
            ProgressBar1.Value = e.ProgressPercentage
        Else
            Me.Close()
        End If
    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The work can end short of the maximum, as when it fails.
        Me.Close()
    End Sub

    Private Sub RectangleShape1_Click(sender As Object, e As System.EventArgs) Handles RectangleShape1.Click

    End Sub
End Class
