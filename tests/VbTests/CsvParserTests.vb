Imports System.IO
Imports CsvParser

Public Class CsvParserTests

    ''' <summary>Clicks Go in the given working folder, answering any message box, and returns the form.</summary>
    Private Shared Function Go(ByVal folder As String, ByVal messages As List(Of String)) As Form
        ' The working directory is swapped because the form finds sample.csv relative to it;
        ' restoring it afterwards leaves later tests in the original folder.
        Dim before As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Dim form As Form = OpenMainForm(GetType(Form1))
        ' Each message box is recorded in the order it appears and dismissed with OK, so the click
        ' returns even when the parser reports invalid lines.
        AnsweringModals(Sub(box)
                            messages.Add(MessageText(box))
                            Press(box, "OK")
                        End Sub,
                        Sub() Find(Of Button)(form, "Button1").PerformClick())
        Environment.CurrentDirectory = before
        Return form
    End Function

    <Fact>
    Sub GoLoadsTheShippedSampleTyped()
        Dim messages As New List(Of String)
        ' The build output folder holds the shipped sample, which must load without raising any
        ' message.
        Using form As Form = Go(AppDomain.CurrentDomain.BaseDirectory, messages)
            Assert.Empty(messages)
            Dim table As DataTable = CType(Find(Of DataGridView)(form, "DataGridView1").DataSource, DataTable)
            Assert.Equal({"Date", "Open", "High", "Low", "Close", "Volume"}, table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
            Assert.Equal(5, table.Rows.Count)
            Assert.Equal(New DateTime(2013, 8, 19), table.Rows(0)("Date"))
            Assert.Equal(37.43, table.Rows(0)("Open"))
            ' The typed columns are checked: Date compares as a DateTime, Open as a Double, and
            ' Volume equals a boxed Integer only if its column holds Int32 values.
            Assert.Equal(28170900, table.Rows(0)("Volume"))

            Dim list As ListView = Find(Of ListView)(form, "ListView1")
            Assert.Equal(5, list.Items.Count)
            Assert.True(list.Items(0).Selected)
            ' Expected texts are built with CStr, so the check holds under whatever culture is
            ' current.
            Assert.Equal(CStr(New DateTime(2013, 8, 19)), list.Items(0).Text)
            Assert.Equal({CStr(37.43), CStr(37.65), CStr(36.88), CStr(36.97), "28170900"}, list.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Skip(1).Select(Function(s) s.Text))
        End Using
    End Sub

    <Fact>
    Sub GoSkipsInvalidLinesAndLoadsTheOthers()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "sample.csv"),
            "Date,Open,High,Low,Close,Volume" & vbLf &
            "2013-08-19,1.5,2,1,1.75,100" & vbLf &
            "2013-08-20,""1.5""x,2,1,1.75,200" & vbLf &
            "2013-08-21,1.5,2,1,1.75" & vbLf &
            "2013-08-21,1.5,2,1,1.75,300" & vbLf &
            "2013-08-22,n/a,2,1,1.75,400" & vbLf)
        Dim messages As New List(Of String)
        Using form As Form = Go(folder, messages)
            Assert.Equal({"Line 3 is not valid. Skipped.", "Line 4 is not valid. Skipped.", "Line 6 is not valid. Skipped."}, messages)
            Dim list As ListView = Find(Of ListView)(form, "ListView1")
            ' SubItems(5) is the Volume column, so "100" and "300" identify the two rows that
            ' loaded.
            Assert.Equal({"100", "300"}, list.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(5).Text))
            Assert.Equal(2, CType(Find(Of DataGridView)(form, "DataGridView1").DataSource, DataTable).Rows.Count)
        End Using
        Directory.Delete(folder, True)
    End Sub
End Class
