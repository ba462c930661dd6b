Imports System.Drawing
Imports System.IO
Imports PrintPreview

Public Class PrintPreviewTests

    ''' <summary>Whether the control shows on screen any of the green of the page's circle.</summary>
    Private Shared Function ShowsGreen(ByVal control As Control) As Boolean
        ' Samples every second pixel in each direction, which still finds any green area wider
        ' than one pixel while making a quarter as many GetPixel calls; only an exact Color.Green
        ' match counts.
        Using shot As New Bitmap(control.Width, control.Height), g As Graphics = Graphics.FromImage(shot)
            g.CopyFromScreen(control.PointToScreen(Point.Empty), Point.Empty, control.Size)
            For x As Integer = 0 To shot.Width - 1 Step 2
                For y As Integer = 0 To shot.Height - 1 Step 2
                    If shot.GetPixel(x, y).ToArgb() = Color.Green.ToArgb() Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    <Fact>
    Sub PreviewShowsThePageOfTheDefaultPrinter()
        Using form As Form = OpenMainForm(GetType(Form1))
            Dim preview As PrintPreviewControl = Find(Of PrintPreviewControl)(form, "PrintPreviewControl1")
            ' The preview's document must target the default printer with valid settings before
            ' its rendering is checked.
            Assert.True(preview.Document.PrinterSettings.IsDefaultPrinter)
            Assert.True(preview.Document.PrinterSettings.IsValid)
            ' The page may appear only after some delay, so the screen is polled until green shows
            ' or WaitFor's timeout runs out.
            Assert.True(WaitFor(Function() ShowsGreen(preview)))
        End Using
    End Sub

    <Fact>
    Sub SetupOkRedrawsThePreviewWithTheNewPageSettings()
        Using form As Form = OpenMainForm(GetType(Form1))
            Dim preview As PrintPreviewControl = Find(Of PrintPreviewControl)(form, "PrintPreviewControl1")
            Dim landscape As Boolean = False
            ' The handler is attached before the setup dialog opens, so the redraw that follows
            ' reports its page settings; once any page is landscape, the flag stays set.
            AddHandler preview.Document.PrintPage, Sub(sender, e) landscape = landscape OrElse e.PageSettings.Landscape
            AnsweringModals(Sub(dialog)
                                ' The landscape radio button is found by name inside the page
                                ' setup dialog, and OK then accepts the change.
                                Find(Of RadioButton)(dialog, "radio_landscape").Checked = True
                                Press(dialog, "OK")
                            End Sub,
                            Sub() Find(Of Button)(form, "Button1").PerformClick())
            Assert.True(WaitFor(Function() landscape))
        End Using
    End Sub

    <Fact>
    Sub PrintOkSendsThePageToThePrinter()
        ' Success is judged by a new PDF appearing in the PDF folder under the user profile. Files
        ' present beforehand are excluded, and only the new ones are deleted.
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim printed As Func(Of String()) = Function() If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf"), {})
        Dim before() As String = printed()
        Using form As Form = OpenMainForm(GetType(Form1))
            AnsweringModals(Sub(dialog) Press(dialog, "OK"), Sub() Find(Of Button)(form, "Button2").PerformClick())
        End Using
        ' Printing can take a while, so the wait is extended to thirty seconds.
        Assert.True(WaitFor(Function() printed().Except(before).Any(), 30000))
        For Each pdf As String In printed().Except(before)
            File.Delete(pdf)
        Next
    End Sub
End Class
