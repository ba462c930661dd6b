Imports BackgroundWorkerExample

Public Class BackgroundWorkerExampleTests

    ''' <summary>
    ''' Button1 starts the run reported in Label1. The test waits up to WaitFor's ten-second default
    ''' for the text to end in " Done.", then requires the label and the bar to read exactly 100.
    ''' </summary>
    <Fact>
    Sub StartCountsToHundredAndEndsDone()
        Using form As Form = OpenMainForm(GetType(Form1))
            Find(Of Button)(form, "Button1").PerformClick()
            ' A second click while the worker runs is ignored.
            Find(Of Button)(form, "Button1").PerformClick()
            Dim label As Label = Find(Of Label)(form, "Label1")
            ' Passing label.Text as the message shows the last text seen if the wait runs out.
            Assert.True(WaitFor(Function() label.Text.EndsWith(" Done.")), label.Text)
            Assert.Equal("Progress 100% Done.", label.Text)
            Assert.Equal(100, Find(Of ProgressBar)(form, "ProgressBar1").Value)
        End Using
    End Sub

    <Fact>
    Sub StopCancelsTheRun()
        Using form As Form = OpenMainForm(GetType(Form1))
            Dim bar As ProgressBar = Find(Of ProgressBar)(form, "ProgressBar1")
            Dim label As Label = Find(Of Label)(form, "Label1")
            Find(Of Button)(form, "Button1").PerformClick()
            ' Waiting until the bar reaches 5 makes sure the run is under way before Button2 stops
            ' it, which is why the range check below can demand at least 5.
            Assert.True(WaitFor(Function() bar.Value >= 5))
            Find(Of Button)(form, "Button2").PerformClick()
            Assert.True(WaitFor(Function() label.Text.EndsWith(" Canceled.")), label.Text)
            Assert.Matches("^Progress \d+% Canceled\.$", label.Text)
            ' The upper bound of 99 proves the stop came before completion; a bar at 100 would
            ' mean the run finished instead of being canceled.
            Assert.InRange(bar.Value, 5, 99)
        End Using
    End Sub

    ''' <summary>
    ''' The second set of controls drives its own run, with Button4 starting it and Button3 toggling
    ''' pause, reported on ProgressBar2 and Label2.
    ''' </summary>
    <Fact>
    Sub PauseHoldsTheRunUntilResume()
        Using form As Form = OpenMainForm(GetType(Form1))
            Dim bar As ProgressBar = Find(Of ProgressBar)(form, "ProgressBar2")
            Dim label As Label = Find(Of Label)(form, "Label2")
            Dim pause As Button = Find(Of Button)(form, "Button3")
            Find(Of Button)(form, "Button4").PerformClick()
            Assert.True(WaitFor(Function() bar.Value >= 5))
            pause.PerformClick()
            Assert.Equal("Resume", pause.Text)
            ' The step under way may still report; after that the bar stands still.
            WaitFor(Function() False, 200)
            Dim held As Integer = bar.Value
            ' WaitFor with a condition that is never true serves as a delay that still pumps
            ' messages, so late progress reports would arrive; two readings taken 500 ms apart
            ' must then match.
            WaitFor(Function() False, 500)
            Assert.Equal(held, bar.Value)
            Assert.InRange(held, 5, 99)

            ' The same button resumes the run, its caption flips back to Pause, and the run must
            ' then finish normally.
            pause.PerformClick()
            Assert.Equal("Pause", pause.Text)
            Assert.True(WaitFor(Function() label.Text.EndsWith(" Done.")), label.Text)
            Assert.Equal("Progress 100% Done.", label.Text)
        End Using
    End Sub
End Class
