' Writes a Decimal, an Integer, a string and a Char to a binary file with one button and reads
' them back with another, showing them in the text box. Reading assumes the file was already
' written with these same types in this order.
Imports System.IO

Public Partial Class Form1
    Sub New()
        InitializeComponent()
    End Sub

    Private Sub button1_Click(sender As Object, _
    ByVal e As EventArgs) Handles button1.Click

        textBox1.Clear()

        ' FileMode.Create replaces any existing file, so each click starts with fresh data.
        Using fstr As New FileStream("MyBinaryFile.bin", FileMode.Create)

            Using fwriter As New BinaryWriter(fstr)

                fwriter.Write(1024.256D)
                fwriter.Write(256)
                ' BinaryWriter puts a length prefix before the string, which lets ReadString know
                ' where it ends.
                fwriter.Write("Sample string.")
                fwriter.Write("c"c)

                textBox1.AppendText("Wrote: " + Environment.NewLine + _
                    "a Decimal 1024.256")
                textBox1.AppendText(Environment.NewLine + _
                    "an Integer 256 ")
                textBox1.AppendText(Environment.NewLine + _
                    "a string ""Sample string.""")
                textBox1.AppendText(Environment.NewLine + _
                    "and a Char c ")
                textBox1.AppendText(Environment.NewLine + _
                    "to a file MyBinaryFile.bin.")
            End Using

        End Using

    End Sub

    Private Sub button3_Click(sender As Object, _
    ByVal e As EventArgs) Handles button3.Click

        ' FileMode.Open throws FileNotFoundException if the file has not been written yet.
        Using fstr As New FileStream("MyBinaryFile.bin", _
                                     FileMode.Open)
            fstr.Position = 0

            textBox1.Clear()
            ' Reads must follow the write order exactly (Decimal, Int32, String, Char), or the
            ' bytes are decoded as the wrong types.
            Using freader As New BinaryReader(fstr)
                textBox1.AppendText("Formatted binary data:" + _
                                    Environment.NewLine)
                textBox1.AppendText(freader.ReadDecimal().ToString() _
                                    + Environment.NewLine)
                textBox1.AppendText(freader.ReadInt32().ToString() _
                                    + Environment.NewLine)
                textBox1.AppendText(freader.ReadString() _
                                    + Environment.NewLine)
                textBox1.AppendText(freader.ReadChar().ToString())
            End Using

        End Using

    End Sub
End Class
