Imports ListExample

Public Class ListExampleTests

    ''' <summary>Clicks one Go button and returns the lines that TextBox1 then shows.</summary>
    Private Shared Function Run(ByVal button As String) As String()
        Using form As Form = OpenMainForm(GetType(Form1))
            Find(Of TextBox)(form, "TextBox1").Text = "earlier output"
            Find(Of Button)(form, button).PerformClick()
            ' Shown turns CRLF into vbLf, so splitting on vbLf gives one entry per displayed line,
            ' plus an empty last entry when the text ends with a break.
            Return Shown(form, "TextBox1").Split(CChar(vbLf))
        End Using
    End Function

    ''' <summary>The numbers listed from line first on, up to the next line that is no number.</summary>
    Private Shared Function Numbers(ByVal lines() As String, ByVal first As Integer) As List(Of Double)
        Dim value As Double
        ' TryParse stops the sequence at the first heading or blank entry; Parse then converts the
        ' entries that were accepted.
        Return lines.Skip(first).TakeWhile(Function(s) Double.TryParse(s, value)).Select(Function(s) Double.Parse(s)).ToList()
    End Function

    ''' <summary>Every random job first lists ten values under "Original list:".</summary>
    Private Shared Function Original(ByVal lines() As String) As List(Of Double)
        ' Entries 1 to 10 hold the random values, so each job's own heading sits at index 11 and
        ' its results start at index 12.
        Assert.Equal("Original list:", lines(0))
        Dim values As List(Of Double) = Numbers(lines, 1)
        Assert.Equal(10, values.Count)
        Return values
    End Function

    <Fact>
    Sub ListOfIntegersShowsSixteenValues()
        Dim lines() As String = Run("Button1")
        Assert.Equal("List of integers:", lines(0))
        ' The integer list is fixed, so its values are checked exactly; the count line follows the
        ' sixteen values directly, at index 17.
        Assert.Equal({342, 43, 56, -94, 12, -78, 789, 22, 105, 557, 10, 100, -40, 99, 79, 20}, Numbers(lines, 1).Select(Function(d) CInt(d)))
        Assert.Equal("Number of list elements: 16", lines(17))
    End Sub

    <Fact>
    Sub ReverseMaxMinAverage()
        Dim lines() As String = Run("button2")
        Dim values As List(Of Double) = Original(lines)
        Assert.Equal("Reversed list: ", lines(11))
        ' Max, Min and Average are recomputed from the parsed originals; the three lines follow
        ' the ten reversed values, at indexes 22 to 24.
        Assert.Equal(Enumerable.Reverse(values), Numbers(lines, 12))
        Assert.Equal("Max value: " & values.Max().ToString(), lines(22))
        Assert.Equal("Min value: " & values.Min().ToString(), lines(23))
        Assert.Equal("Average value: " & values.Average().ToString(), lines(24))
    End Sub

    <Fact>
    Sub AddPutsTwoValuesLast()
        Dim lines() As String = Run("Button3")
        Dim values As List(Of Double) = Original(lines)
        Assert.Equal("Added 256 and 512 to the list: ", lines(11))
        ' The two added values must come last, in the order 256 then 512.
        Assert.Equal(values.Concat({256, 512}), Numbers(lines, 12))
    End Sub

    <Fact>
    Sub RemoveTakesOutTheSecondElement()
        Dim lines() As String = Run("button4")
        Dim values As List(Of Double) = Original(lines)
        ' The heading embeds the removed value itself, as concatenation formats the parsed Double.
        Assert.Equal("Removed second element (" & values(1) & ") and the list is now: ", lines(11))
        values.RemoveAt(1)
        Assert.Equal(values, Numbers(lines, 12))
    End Sub

    <Fact>
    Sub InsertPuts256SecondOnly()
        Dim lines() As String = Run("button5")
        Dim values As List(Of Double) = Original(lines)
        Assert.Equal("Inserted 256 in the second place and the list is now: ", lines(11))
        values.Insert(1, 256)
        Assert.Equal(values, Numbers(lines, 12))
    End Sub

    <Fact>
    Sub SelectKeepsValuesStrictlyBetween200And500()
        Dim lines() As String = Run("button6")
        Dim values As List(Of Double) = Original(lines)
        Assert.Equal("New list with search criteria (200 < x < 500):", lines(11))
        ' The bounds are strict, so a value of exactly 200 or 500 must not appear.
        Assert.Equal(values.Where(Function(v) v > 200 AndAlso v < 500), Numbers(lines, 12))
    End Sub

    <Fact>
    Sub ListOfObjectsThenOneAdded()
        ' Builds each person's three-line block followed by an empty line.
        Dim person As Func(Of String, String, Integer, String) =
            Function(first, last, age) "First name: " & first & vbLf & "Last name: " & last & vbLf & "Age: " & age & vbLf & vbLf
        ' The two first people appear twice: once in the opening listing and again before the
        ' added one. The whole text is compared after the split entries are joined again.
        Dim two As String = person("Lara", "Dorsey", 30) & person("Calvin", "Goodwin", 40)
        Dim expected As String = "List of objects:" & vbLf & two & "Added 'Walter Zimmerman', aged 50 to the list:" & vbLf & vbLf &
            two & person("Walter", "Zimmerman", 50)
        Assert.Equal(expected, String.Join(vbLf, Run("button7")))
    End Sub

    <Theory>
    <InlineData("button8", "Sorted ascending list: ", False)>
    <InlineData("button9", "Sorted descdending list: ", True)>
    Sub SortOrdersTheTenValues(ByVal button As String, ByVal heading As String, ByVal descending As Boolean)
        Dim lines() As String = Run(button)
        Dim values As List(Of Double) = Original(lines)
        Assert.Equal(heading, lines(11))
        ' Both orderings are computed from the same ten originals, and the heading must match the
        ' form's text exactly as given in the row.
        Dim sorted = If(descending, values.OrderByDescending(Function(v) v), values.OrderBy(Function(v) v))
        Assert.Equal(sorted, Numbers(lines, 12))
    End Sub
End Class
