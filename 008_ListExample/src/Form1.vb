' Demonstrates List(Of T) operations in a Windows Forms window, with one button handler per
' operation. Each handler builds its own local list, so no list survives between clicks. Most
' handlers fill a list with random numbers, print it, apply one operation (add, insert, remove,
' filter, reverse, sort) and print the result. The only state the handlers share is TextBox1, and
' each handler clears it before writing. The list of MyClass1 objects shows that the same Add and
' For Each pattern works for reference types as well as numbers.
Partial Public Class Form1
    Inherits Form
    ''' <summary>
    ''' InitializeComponent creates the controls that every handler writes to, so it must run before
    ''' any click can be handled.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' A plain record of three public fields with no validation; only button7_Click uses it.
    ''' </summary>
    Public Class MyClass1
        Public FirstName As String
        Public LastName As String
        Public TheAge As Integer

        ''' <summary>
        ''' Copies each argument into its field unchanged, so any age, including a negative one, is
        ''' accepted.
        ''' </summary>
        Public Sub New(ByVal FName As String, ByVal LName As String, ByVal Age As Integer)
            FirstName = FName
            LastName = LName
            TheAge = Age
        End Sub
    End Class

    ''' <summary>
    ''' Fills a fixed list of sixteen values, ten through separate Add calls and six through the
    ''' With block, and prints them in insertion order.
    ''' </summary>
    Private Sub button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim mylist As New List(Of Integer)
        mylist.Add(342)
        mylist.Add(43)
        mylist.Add(56)
        mylist.Add(-94)
        mylist.Add(12)
        mylist.Add(-78)
        mylist.Add(789)
        mylist.Add(22)
        mylist.Add(105)
        mylist.Add(557)

        ' The With block only shortens the calls on the same list, so these six values are
        ' appended after 557.
        With mylist
            .Add(10)
            .Add(100)
            .Add(-40)
            .Add(99)
            .Add(79)
            .Add(20)
        End With

        TextBox1.Clear()
        Me.TextBox1.AppendText("List of integers:" + System.Environment.NewLine)
        For Each k As Integer In mylist
            Me.TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

        ' Always reports 16, because the list is rebuilt from the same literals on every click.
        TextBox1.AppendText("Number of list elements: " & mylist.Count.ToString & System.Environment.NewLine)
    End Sub

    ''' <summary>
    ''' Appends two fixed values to ten random ones, so twelve lines follow the second header,
    ''' ending with 256 and 512.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim l As New List(Of Integer)
        Dim RandomNum As New Random()

        ' The bounds are inclusive, so this loop runs ten times.
        For i As Integer = 0 To 9
            ' Next(1000) excludes its upper bound, so each value is between 0 and 999.
            l.Add(RandomNum.Next(1000))
        Next

        TextBox1.Clear()
        TextBox1.AppendText("Original list:" & System.Environment.NewLine)
        For Each k As Integer In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

        l.Add(256)
        l.Add(512)

        TextBox1.AppendText("Added 256 and 512 to the list: " & System.Environment.NewLine)
        For Each k As Integer In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

    End Sub

    Private Sub button5_Click(sender As Object, e As EventArgs) Handles button5.Click
        Dim l As New List(Of Integer)
        Dim RandomNum As New Random()

        For i As Integer = 0 To 9
            l.Add(RandomNum.Next(1000))
        Next

        TextBox1.Clear()
        TextBox1.AppendText("Original list:" & System.Environment.NewLine)
        For Each k As Integer In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

        ' Insert shifts the element at index 1 and everything after it one place right, so [5, 7,
        ' 9] becomes [5, 256, 7, 9] and the list grows to eleven.
        l.Insert(1, 256)
        TextBox1.AppendText("Inserted 256 in the second place and the list is now: " & System.Environment.NewLine)
        For Each k As Integer In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next
    End Sub

    Private Sub button4_Click(sender As Object, e As EventArgs) Handles button4.Click
        Dim l As New List(Of Integer)
        Dim RandomNum As New Random()

        For i As Integer = 0 To 9
            l.Add(RandomNum.Next(1000))
        Next

        TextBox1.Clear()
        TextBox1.AppendText("Original list:" & System.Environment.NewLine)
        For Each k As Integer In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

        ' The removed value is read before RemoveAt runs, because afterwards index 1 holds the
        ' element that used to be third.
        TextBox1.AppendText("Removed second element (" & l(1).ToString & ") and the list is now: " & System.Environment.NewLine)
        l.RemoveAt(1)
        For Each k As Integer In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next
    End Sub

    Private Sub button6_Click(sender As Object, e As EventArgs) Handles button6.Click
        Dim l As New List(Of Integer)
        Dim RandomNum As New Random()
        Dim RList As List(Of Integer)

        For i As Integer = 0 To 9
            l.Add(RandomNum.Next(1000))
        Next

        TextBox1.Clear()
        TextBox1.AppendText("Original list:" & System.Environment.NewLine)
        For Each k As Integer In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

        ' FindAll returns a new list and leaves l unchanged. Both bounds are strict, so 200 and
        ' 500 are left out. When no value falls in range, only the header is printed.
        RList = l.FindAll(Function(s) (s > 200 And s < 500))
        TextBox1.AppendText("New list with search criteria (200 < x < 500):" & System.Environment.NewLine)
        For Each k As Integer In RList
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next
    End Sub

    Private Sub button2_Click(sender As Object, e As EventArgs) Handles button2.Click
        Dim l As New List(Of Integer)
        Dim RandomNum As New Random()

        For i As Integer = 0 To 9
            l.Add(RandomNum.Next(1000))
        Next

        TextBox1.Clear()
        TextBox1.AppendText("Original list:" & System.Environment.NewLine)
        For Each k As Integer In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

        ' Reverse works in place. It does not change the Max, Min or Average printed below.
        l.Reverse()
        TextBox1.AppendText("Reversed list: " & System.Environment.NewLine)
        For Each k As Integer In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

        ' Max, Min and Average are LINQ extensions that would throw on an empty list. Here the
        ' list always holds ten items, so they do not throw.
        TextBox1.AppendText("Max value: " & l.Max.ToString & System.Environment.NewLine)
        TextBox1.AppendText("Min value: " & l.Min.ToString & System.Environment.NewLine)
        ' Average returns a Double even for integers. For example, 3 and 4 give 3.5.
        TextBox1.AppendText("Average value: " & l.Average.ToString & System.Environment.NewLine)
    End Sub

    Private Sub button7_Click(sender As Object, e As EventArgs) Handles button7.Click
        Dim l As New List(Of MyClass1)

        l.Add(New MyClass1("Lara", "Dorsey", 30))
        l.Add(New MyClass1("Calvin", "Goodwin", 40))


        TextBox1.Clear()
        TextBox1.AppendText("List of objects:" & System.Environment.NewLine)
        ' The & operator converts TheAge to text, so no explicit ToString is needed.
        For Each k As MyClass1 In l
            TextBox1.AppendText("First name: " & k.FirstName & System.Environment.NewLine)
            TextBox1.AppendText("Last name: " & k.LastName & System.Environment.NewLine)
            TextBox1.AppendText("Age: " & k.TheAge & System.Environment.NewLine)
            TextBox1.AppendText(System.Environment.NewLine)
        Next

        TextBox1.AppendText("Added 'Walter Zimmerman', aged 50 to the list:" & System.Environment.NewLine & System.Environment.NewLine)

        ' The third person is added only after the first listing, so the second loop prints three
        ' entries.
        l.Add(New MyClass1("Walter", "Zimmerman", 50))

        For Each k As MyClass1 In l
            TextBox1.AppendText("First name: " & k.FirstName & System.Environment.NewLine)
            TextBox1.AppendText("Last name: " & k.LastName & System.Environment.NewLine)
            TextBox1.AppendText("Age: " & k.TheAge & System.Environment.NewLine)
            TextBox1.AppendText(System.Environment.NewLine)
        Next
    End Sub

    Private Sub button8_Click(sender As Object, e As EventArgs) Handles button8.Click
        Dim l As New List(Of Double)
        Dim RandomNum As New Random()

        For i As Integer = 0 To 9
            ' NextDouble lies in [0, 1). Scaling and rounding to two decimals gives 0.00 to
            ' 100.00. For example, 0.123456 becomes 12.35.
            l.Add(Math.Round(RandomNum.NextDouble * 100, 2))
        Next

        TextBox1.Clear()
        TextBox1.AppendText("Original list:" & System.Environment.NewLine)
        For Each k As Double In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

        ' The comparison returns a1.CompareTo(a2), which is the natural order, so the smallest
        ' value comes first.
        l.Sort(Function(a1, a2) a1.CompareTo(a2))
        TextBox1.AppendText("Sorted ascending list: " & System.Environment.NewLine)
        For Each k As Double In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next
    End Sub

    Private Sub button9_Click(sender As Object, e As EventArgs) Handles button9.Click
        Dim l As New List(Of Double)
        Dim RandomNum As New Random()

        For i As Integer = 0 To 9
            l.Add(Math.Round(RandomNum.NextDouble * 100, 2))
        Next

        TextBox1.Clear()
        TextBox1.AppendText("Original list:" & System.Environment.NewLine)
        For Each k As Double In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next

        ' Swapping the arguments inverts each comparison. For 3.5 and 1.2, 1.2.CompareTo(3.5) is
        ' negative, so 3.5 is placed before 1.2 and the list sorts largest first.
        l.Sort(Function(a1, a2) a2.CompareTo(a1))
        TextBox1.AppendText("Sorted descdending list: " & System.Environment.NewLine)
        For Each k As Double In l
            TextBox1.AppendText(k.ToString & System.Environment.NewLine)
        Next
    End Sub

End Class
