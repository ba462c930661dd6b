Option Strict On
Imports System.Drawing.Drawing2D

Public Class Form1
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This draws onto the control, not into its Image, so anything that repaints PictureBox2
        ' wipes the drawing.
        Dim g As Graphics = PictureBox2.CreateGraphics

        'Set the smoothing mode to have a cleaner image
        g.SmoothingMode = SmoothingMode.AntiAlias

        Dim backGroundBrush As New SolidBrush(Color.LightCoral)
        'Create a black pen
        Dim blackPen As New Pen(Color.Black)
        g.DrawLine(blackPen, 10, 10, 215, 10)
        'Fill in the rectagle with the background brush
        g.FillRectangle(backGroundBrush, 10, 20, 215, 50)
        ' A new colour affects only later fills, so one brush serves every shape.
        backGroundBrush.Color = Color.Moccasin
        'Fill a pie with the background brush
        g.FillPie(backGroundBrush, 220, 90, 50, 50, 0, 315)
        blackPen.Width = 3
        blackPen.Color = Color.LightGray
        g.DrawPie(blackPen, 220, 90, 50, 50, 0, 315)
        blackPen.Color = Color.Green
        g.DrawEllipse(blackPen, 30, 90, 70, 40)

        'Create a series of Point objects
        Dim points(5) As Point
        ' Dim points(5) gives six slots, 0 to 5, and all must be set.
        points(0) = New Point(155, 105)
        points(1) = New Point(175, 85)
        points(2) = New Point(195, 115)
        points(3) = New Point(185, 105)
        points(4) = New Point(155, 135)
        points(5) = New Point(115, 85)

        'Draw the polygon with the filled polygon method
        backGroundBrush.Color = Color.LightBlue
        g.FillPolygon(backGroundBrush, points)

        'Draw a string
        backGroundBrush.Color = Color.Brown
        g.DrawString("Sample graphics string", _
            DefaultFont, _
            backGroundBrush, _
            New PointF(10, 150))

        'Draw a rectangle with a linear gradiant
        Dim linearGradiant As LinearGradientBrush

        'Create a linear gradiant. The gradiant will come from
        'the top to the bottom
        linearGradiant = New LinearGradientBrush( _
            New Point(0, 180), _
            New Point(0, 235), _
            Color.LightGray, _
            Me.BackColor)

        'Fill the rectangle and then draw its outline over it
        ' The gradient runs from y 180 to 235 but the box ends at 230, so it never fully reaches
        ' BackColor.
        g.FillRectangle(linearGradiant, 10, 180, 100, 50)
        g.DrawRectangle(Pens.DarkGray, 10, 180, 100, 50)
        linearGradiant.Dispose()

        'Draw a rectangle with a different linear gradiant

        'Create a linear gradiant. The gradiant will come from
        'the left to the right
        linearGradiant = New LinearGradientBrush( _
            New Point(120, 180), _
            New Point(230, 180), _
            Me.BackColor, _
            Color.LightSalmon)

        'Fill the rectangle with the linear gradiant
        g.FillRectangle(linearGradiant, 125, 180, 100, 50)

        'clean up graphics resources.
        linearGradiant.Dispose()
        blackPen.Dispose()
        backGroundBrush.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Capture the screen with this button
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Check for what screens we have 
        'See http://www.codeproject.com/KB/vb/vb_screen_capture.aspx
        'and http://supportweb.mainconcept.com/doku.php/multi_monitor_support_in_visual_studio
        'Look at the primary monitor
        'First get the Bounds so we can create the right sized bitmap
        Dim primaryMonitor As Rectangle = Screen.PrimaryScreen.Bounds
        'Get the bitmap we want to copy to
        Dim bmp As New Bitmap(primaryMonitor.Width, Screen.PrimaryScreen.Bounds.Height)
        'Create a graphics object based that "graphics object"
        Dim gfx As Graphics
        ' The primary screen's bounds always start at 0,0, so copying from 0,0 at the bitmap's
        ' size grabs that monitor alone.
        gfx = Graphics.FromImage(bmp)

        'The CopyFromScreen method is a method on Graphics
        'It takes in the location to start capturing from and where to put that and the size
        'It must be repeated for each monitor 
        gfx.CopyFromScreen(0, 0, 0, 0, bmp.Size)

        'Set our picturebox to show the new bitmap, and release the one it showed before
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = bmp
        'Dispose graphics
        gfx.Dispose()
    End Sub


    ''' <summary>
    ''' Save button.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If IsNothing(PictureBox1.Image) = False Then
            If (SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                'The FilterIndex corresponds to bmp = 1 jpg = 2 gif = 3
                Select Case SaveFileDialog1.FilterIndex
                    ' FilterIndex is 1-based and follows the order of the Filter string on
                    ' SaveFileDialog1, so reordering that string means reordering these cases.
                    Case 1
                        'Save bitmap
                        PictureBox1.Image.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Bmp)
                    Case 2
                        'Save jpeg
                        PictureBox1.Image.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Jpeg)
                    Case 3
                        'Save gif
                        PictureBox1.Image.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Gif)
                End Select
            End If
        Else
            MessageBox.Show("Press 'Capture' and then save the image.")
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        'If we are to fit the image make it scale automatically
        If (CheckBox1.Checked) Then
            ' StretchImage ignores the aspect ratio; Normal shows full size from the top-left,
            ' cropped to the frame.
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        Else
            PictureBox1.SizeMode = PictureBoxSizeMode.Normal
        End If
    End Sub

End Class
