Imports System.Threading
Public Class Form1

    Dim MyResetEvent As New ManualResetEvent(False)


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Start the BackgroundWorker.
        If Not BackgroundWorker1.IsBusy Then
            ' RunWorkerAsync throws InvalidOperationException while the worker is still running,
            ' so extra clicks during a run are ignored.
            BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Cancel the BackgroundWorker.
        BackgroundWorker1.CancelAsync()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If Not BackgroundWorker2.IsBusy Then
            ' The event starts unsignaled, so it must be set before starting, or the first WaitOne
            ' would block the worker forever.
            MyResetEvent.Set()
            BackgroundWorker2.RunWorkerAsync()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Button3.Text = "Pause" Then
            ' The worker stops at its next WaitOne, after finishing the current sleep and report.
            ' While blocked it never reaches the CancellationPending check.
            MyResetEvent.Reset()
            Button3.Text = "Resume"
        Else
            MyResetEvent.Set()
            Button3.Text = "Pause"

        End If
    End Sub

    ' This event handler is where the time-consuming work is done.
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Dim i As Integer
        For i = 1 To 100
            ' Check for a cancelation request before starting a new iteration
            If (BackgroundWorker1.CancellationPending) Then
                ' Setting e.Cancel makes e.Cancelled true in RunWorkerCompleted, which then shows
                ' "Canceled." instead of "Done."
                e.Cancel = True
                Exit For
            End If

            ' 100 iterations of 50 ms each take about 5 seconds in all.
            Thread.Sleep(50)
            ' Values 1 to 100 fit the progress bar's default 0–100 range. ProgressChanged runs on
            ' the UI thread, so its handler may update controls.
            BackgroundWorker1.ReportProgress(i)
        Next
    End Sub

    ' This event handler updates the progress.
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        Label1.Text = "Progress " & e.ProgressPercentage.ToString & "%"
        ProgressBar1.Value() = e.ProgressPercentage

    End Sub

    ' This event handler deals with the results of the background operation.
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' Cancelled is tested first because a cancelled run also has no error.
        If e.Cancelled Then
            Label1.Text = Label1.Text & " Canceled."
        ElseIf e.Error IsNot Nothing Then
            Label1.Text = "Error: " & e.Error.Message
        Else
            Label1.Text = Label1.Text & " Done."
        End If
    End Sub


    ' This event handler is where the time-consuming work is done.
    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork

        Dim i As Integer
        For i = 1 To 100
            ' Check for a cancelation request before starting a new iteration
            If (BackgroundWorker2.CancellationPending) Then
                e.Cancel = True
                Exit For
            End If

            ' If the resetEvent is reset, the thread will block
            ' same as calling MyResetEvent.WaitOne()
            MyResetEvent.WaitOne()

            Thread.Sleep(50)
            BackgroundWorker2.ReportProgress(i)
        Next
    End Sub

    ' This event handler updates the progress.
    Private Sub BackgroundWorker2_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker2.ProgressChanged

        Label2.Text = "Progress " & e.ProgressPercentage.ToString & "%"
        ProgressBar2.Value() = e.ProgressPercentage

    End Sub

    ' This event handler deals with the results of the background operation.
    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted

        If e.Error IsNot Nothing Then
            Label2.Text = "Error: " & e.Error.Message
        Else
            Label2.Text = Label2.Text & " Done."
        End If

    End Sub
End Class
