Imports System.IO
Imports StreamsExample

Public Class StreamsExampleTests

    <Fact>
    Sub SaveWritesTheFileAndOpenReadsBackTheSameValues()
        ' A fresh temporary working directory keeps MyBinaryFile.bin, which the form writes
        ' relative to it, apart from other runs; the directory is restored and deleted at the end.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim before As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Using form As Form = OpenMainForm(GetType(Form1))
            Find(Of Button)(form, "button1").PerformClick()
            Assert.Equal("Wrote: " & vbLf & "a Decimal 1024.256" & vbLf & "an Integer 256 " & vbLf & "a string ""Sample string.""" & vbLf &
                         "and a Char c " & vbLf & "to a file MyBinaryFile.bin.", Shown(form, "textBox1"))
            ' A Decimal is 16 bytes, an Integer 4, the string a length byte and 14 characters, the Char 1.
            Assert.Equal(36, New FileInfo(Path.Combine(folder, "MyBinaryFile.bin")).Length)

            Find(Of Button)(form, "button3").PerformClick()
            ' Reading must return the four values in the order they were written. The Decimal's
            ' expected text uses the current culture's ToString, so the separator matches what the
            ' form shows.
            Assert.Equal("Formatted binary data:" & vbLf & 1024.256D.ToString() & vbLf & "256" & vbLf & "Sample string." & vbLf & "c",
                         Shown(form, "textBox1"))
        End Using
        Environment.CurrentDirectory = before
        Directory.Delete(folder, True)
    End Sub
End Class
