Imports System.Drawing
Imports System.IO
Imports GraphicsExample

Public Class GraphicsExampleTests

    ''' <summary>
    ''' Reads one pixel from the screen at a point relative to the control, so the check sees what
    ''' was actually painted rather than a stored image.
    ''' </summary>
    Private Shared Function ScreenPixel(ByVal control As Control, ByVal x As Integer, ByVal y As Integer) As Color
        Dim at As Point = control.PointToScreen(New Point(x, y))
        Using pixel As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(pixel)
            g.CopyFromScreen(at, Point.Empty, New Size(1, 1))
            Return pixel.GetPixel(0, 0)
        End Using
    End Function

    <Fact>
    Sub CaptureCopiesThePrimaryScreen()
        Using form As Form = OpenMainForm(GetType(Form1))
            Find(Of Button)(form, "Button1").PerformClick()
            Dim picture As Bitmap = CType(Find(Of PictureBox)(form, "PictureBox1").Image, Bitmap)
            Assert.Equal(Screen.PrimaryScreen.Bounds.Size, picture.Size)
            ' The capture has the full screen's size, so a screen coordinate indexes it directly;
            ' a point two pixels inside the form's client area must show the form's background
            ' colour.
            Dim corner As Point = form.PointToScreen(New Point(2, 2))
            Assert.Equal(form.BackColor.ToArgb(), picture.GetPixel(corner.X, corner.Y).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub FitImageStretchesOrShowsFullSize()
        Using form As Form = OpenMainForm(GetType(Form1))
            Dim fit As CheckBox = Find(Of CheckBox)(form, "CheckBox1")
            ' Setting the check box both ways shows that SizeMode follows the checked state rather
            ' than being set only once.
            fit.Checked = True
            Assert.Equal(PictureBoxSizeMode.StretchImage, Find(Of PictureBox)(form, "PictureBox1").SizeMode)
            fit.Checked = False
            Assert.Equal(PictureBoxSizeMode.Normal, Find(Of PictureBox)(form, "PictureBox1").SizeMode)
        End Using
    End Sub

    <Fact>
    Sub SaveWithoutPictureAsksForCapture()
        ' Without a prior capture, Button3 must show a message box instead of a save dialog; its
        ' text is read before OK closes it.
        Using form As Form = OpenMainForm(GetType(Form1))
            Dim message As String = Nothing
            AnsweringModals(Sub(box)
                                message = MessageText(box)
                                Press(box, "OK")
                            End Sub,
                            Sub() Find(Of Button)(form, "Button3").PerformClick())
            Assert.Equal("Press 'Capture' and then save the image.", message)
        End Using
    End Sub

    ''' <summary>
    ''' Each row gives a save type counted from 1 and the bytes the saved file must start with; the
    ''' bytes are compared as characters, one per byte.
    ''' </summary>
    <Theory>
    <InlineData(1, "BM")>
    <InlineData(2, ChrW(&HFF) & ChrW(&HD8))>
    <InlineData(3, "GIF8")>
    Sub SaveWritesTheChosenType(ByVal type As Integer, ByVal magic As String)
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".img")
        Using form As Form = OpenMainForm(GetType(Form1))
            ' A capture comes first, so Button3 has an image to save and opens the save dialog.
            Find(Of Button)(form, "Button1").PerformClick()
            AnsweringModals(Sub(dialog)
                                ' Only instances of exactly ComboBox are kept; of these, the one
                                ' with three items is the file-type list, and the first other one
                                ' receives the file name.
                                Dim boxes = dialog.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox))
                                Dim types As ComboBox = boxes.First(Function(c) c.Items.Count = 3)
                                boxes.First(Function(c) c IsNot types).Text = file
                                ' The InlineData type counts from 1, hence the minus one for
                                ' SelectedIndex.
                                types.SelectedIndex = type - 1
                                Press(dialog, "Save")
                            End Sub,
                            Sub() Find(Of Button)(form, "Button3").PerformClick())
        End Using
        ' The file is read once the form is disposed, and only as many bytes as the expected
        ' signature holds; the file is removed before the assertion, so a failure leaves nothing
        ' behind.
        Dim head() As Byte = IO.File.ReadAllBytes(file).Take(magic.Length).ToArray()
        IO.File.Delete(file)
        Assert.Equal(magic, New String(head.Select(Function(b) ChrW(b)).ToArray()))
    End Sub

    <Fact>
    Sub DrawPaintsTheShapesOnTheSecondPicture()
        Using form As Form = OpenMainForm(GetType(Form1))
            Dim canvas As PictureBox = Find(Of PictureBox)(form, "PictureBox2")
            ' Draw paints PictureBox2; each of the three sample points must show one exact fill
            ' colour, so any shift in a shape's position or colour fails the test.
            Find(Of Button)(form, "Button2").PerformClick()
            Assert.Equal(Color.LightCoral.ToArgb(), ScreenPixel(canvas, 100, 45).ToArgb())
            Assert.Equal(Color.Moccasin.ToArgb(), ScreenPixel(canvas, 250, 125).ToArgb())
            Assert.Equal(Color.LightBlue.ToArgb(), ScreenPixel(canvas, 160, 115).ToArgb())
        End Using
    End Sub
End Class
