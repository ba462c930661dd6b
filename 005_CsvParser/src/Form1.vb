Imports Microsoft.VisualBasic.FileIO

Public Class Form1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim myDt As DataTable
        Dim myDc As DataColumn
        Dim myDr As DataRow
        Dim myLineFields() As String
        Dim myLVItem As ListViewItem
        Dim MyReader As TextFieldParser
        Dim myLineNumber As Long

        myDt = New DataTable("MyTable")
        ' The path depends on the current working directory.
        MyReader = New TextFieldParser(Environment.CurrentDirectory & "\sample.csv")
        MyReader.TextFieldType = FieldType.Delimited
        MyReader.Delimiters = New String() {","}
        ' Quoted fields may hold commas without being split.
        MyReader.HasFieldsEnclosedInQuotes = True

        myDt.Reset() ' reset existing datatable
        ListView1.Items.Clear() ' clear existing items from listview

        myDc = New DataColumn()
        myDc.DataType = Type.GetType("System.DateTime")
        myDc.ColumnName = "Date"
        myDc.Caption = "Date"
        myDt.Columns.Add(myDc)

        myDc = New DataColumn()
        myDc.DataType = Type.GetType("System.Double")
        myDc.ColumnName = "Open"
        myDc.Caption = "Open"
        myDt.Columns.Add(myDc)

        myDc = New DataColumn()
        myDc.DataType = Type.GetType("System.Double")
        myDc.ColumnName = "High"
        myDc.Caption = "High"
        myDt.Columns.Add(myDc)

        myDc = New DataColumn()
        myDc.DataType = Type.GetType("System.Double")
        myDc.ColumnName = "Low"
        myDc.Caption = "Low"
        myDt.Columns.Add(myDc)

        myDc = New DataColumn()
        myDc.DataType = Type.GetType("System.Double")
        myDc.ColumnName = "Close"
        myDc.Caption = "Close"
        myDt.Columns.Add(myDc)

        myDc = New DataColumn()
        myDc.DataType = Type.GetType("System.Int32")
        myDc.ColumnName = "Volume"
        myDc.Caption = "Volume"
        myDt.Columns.Add(myDc)

        Try
            ' The header is read as a raw line so its titles never reach the typed columns.
            MyReader.ReadLine() ' skip header

            While Not MyReader.EndOfData
                Try
                    myLineNumber = MyReader.LineNumber
                    ' ReadFields throws MalformedLineException before a row exists, so a skipped line
                    ' adds nothing to the table or the list.
                    myLineFields = MyReader.ReadFields()
                    myDr = myDt.NewRow
                    ' The typed column converts each string here, for example "12.5" becomes the
                    ' Double 12.5.
                    myDr("Date") = myLineFields(0)
                    myDr("Open") = myLineFields(1)
                    myDr("High") = myLineFields(2)
                    myDr("Low") = myLineFields(3)
                    myDr("Close") = myLineFields(4)
                    myDr("Volume") = myLineFields(5)
                    myDt.Rows.Add(myDr)

                    myLVItem = New ListViewItem
                    ' Reading back from the row shows the converted values, not the raw file text.
                    myLVItem.Text = myDr("Date")
                    myLVItem.SubItems.Add(myDr("Open"))
                    myLVItem.SubItems.Add(myDr("High"))
                    myLVItem.SubItems.Add(myDr("Low"))
                    myLVItem.SubItems.Add(myDr("Close"))
                    myLVItem.SubItems.Add(myDr("Volume"))
                    ListView1.Items.Add(myLVItem)
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.LineNumber & " is not valid. Skipped.")
                Catch ex As Exception When TypeOf ex Is IndexOutOfRangeException OrElse TypeOf ex Is ArgumentException
                    ' A missing field, or a value that its typed column cannot take, skips the line
                    ' the same way.
                    MsgBox("Line " & myLineNumber & " is not valid. Skipped.")
                End Try
            End While
        Finally
            MyReader.Dispose()
        End Try

        ListView1.Focus()
        If ListView1.Items.Count > 0 Then
            ListView1.Items(0).Selected = True ' select first item
        End If
        ' The grid is bound only after all rows are added.
        DataGridView1.DataSource = myDt
    End Sub
End Class
