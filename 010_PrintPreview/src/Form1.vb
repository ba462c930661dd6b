Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Drawing2D

Public Class Form1

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Show the PageSetupDialog and save the MarginBounds of page
        If Me.PageSetupDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Redraw pageview using the new MarginBounds, note the only
            ' time we have to do this is when the MarginBounds changed
            Me.PrintPreviewControl1.InvalidatePreview()
        End If
    End Sub


    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' Binding the document lets the printer chosen in the dialog apply to Print().
        Me.PrintDialog1.Document = Me.PrintDocument1
        If Me.PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The preview leaves its own controller on the document, with which Print() would draw
            ' into the preview again; a standard controller sends the page to the printer.
            Me.PrintDocument1.PrintController = New StandardPrintController()
            Me.PrintDocument1.Print()
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Replaces the designer's fixed Zoom so the page fits the control as it resizes.
        Me.PrintPreviewControl1.AutoZoom = True
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' This runs for both preview and printing.
        Using fnt As New Font("Arial", 26, FontStyle.Bold)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            e.Graphics.DrawString("Hello World Print Preview VB.NET", fnt, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
            ' Only x follows the margins: with Letter paper and 1-inch margins, Right is 750, so
            ' 750 \ 2 - 100 = 275 hundredths of an inch. The y values are fixed.
            e.Graphics.FillEllipse(Brushes.Green, e.MarginBounds.Right \ 2 - 100, 200, 250, 250)
            e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Right \ 2 - 200, 550, e.MarginBounds.Right - 100, 450)
            e.Graphics.DrawRectangle(Pens.Black, e.MarginBounds.Right \ 2 - 100, 600, 250, 250)
        End Using
    End Sub

End Class
