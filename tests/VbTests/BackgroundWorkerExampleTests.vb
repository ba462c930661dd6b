Imports BackgroundWorkerExample

Public Class BackgroundWorkerExampleTests

    <Fact>
    Sub StartCountsToHundredAndEndsDone()
        Using form As Form = OpenMainForm(GetType(Form1))
            Find(Of Button)(form, "Button1").PerformClick()
            Dim label As Label = Find(Of Label)(form, "Label1")
            Assert.True(WaitFor(Function() label.Text.EndsWith(" Done.")), label.Text)
            Assert.Equal("Progress 100% Done.", label.Text)
            Assert.Equal(100, Find(Of ProgressBar)(form, "ProgressBar1").Value)
        End Using
    End Sub
End Class
