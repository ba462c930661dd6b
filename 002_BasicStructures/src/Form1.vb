Public Class Form1

    'declare enum type
    Public Enum MyEnum
        MyFirstValue = 0
        MySecondValue = 1
        MyThirdValue = 2
        MyFourthValue = 3
        MyFifthValue = 4
    End Enum

    'declare structure type
    Public Structure myStructure
        Dim firstName As String
        Dim lastName As String
        Dim age As Integer
    End Structure

    'declare class
    Public Class MyClass1
        Private newPropertyValue As String
        Property MyProperty() As String

            ' The Get part of the Property provides a string representation of the property,  
            Get
                ' This returns Nothing until the property has been set.
                Return newPropertyValue
            End Get

            ' The Set part of the Property lets the property take a value.
            Set(ByVal myPropertyValue As String)
                newPropertyValue = myPropertyValue
            End Set
        End Property

        Sub MySub()
            ' The representation of what the sub does would go here.
        End Sub
    End Class

    'declare sub
    Sub MySub2()
        ' MySub2 clears the box itself, so it gives the same output whether or not the caller
        ' cleared it first.
        TextBox1.Clear()
        ' AppendText adds no line break, so every line ends with Environment.NewLine.
        TextBox1.AppendText("Text cleared using a method." & Environment.NewLine)

        TextBox1.AppendText("Text updated using a method." & Environment.NewLine)
    End Sub

    'declare function with arguments
    Function MyFunction(ByVal a As Integer, ByVal b As Integer) As Integer
        Return a + b
    End Function

    'declare functions (another one)
    Function MyFunction2() As String
        Return "Hello World"
    End Function

    'Data types
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'declare variables (data types)
        Dim ExampleIntegerVariable As Integer = 256
        Dim ExampleDoubleVariable As Double = 1024.12
        Dim ExampleStringVariable As String = "Hello World!"
        ' The c suffix makes this a Char literal; without it the literal is a String.
        Dim ExampleCharVariable As Char = "c"c
        Dim ExampleBooleanVariable As Boolean = True
        ' Byte holds 0 to 255; 256 here would not compile.
        Dim ExampleByteVariable As Byte = 255

        'print the values of the simple data types on screen
        TextBox1.Clear()
        TextBox1.AppendText("Common data types: " & Environment.NewLine)

        TextBox1.AppendText("Integer: " & ExampleIntegerVariable & Environment.NewLine)
        ' Concatenating a Double uses the current culture, so 1024.12 may show a comma as its
        ' separator.
        TextBox1.AppendText("Double: " & ExampleDoubleVariable & Environment.NewLine)
        TextBox1.AppendText("String: " & ExampleStringVariable & Environment.NewLine)
        TextBox1.AppendText("Char: " & ExampleCharVariable & Environment.NewLine)
        TextBox1.AppendText("Boolean: " & ExampleBooleanVariable & Environment.NewLine)
        TextBox1.AppendText("Byte: " & ExampleByteVariable & Environment.NewLine)
    End Sub

    'Operators
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        'Operator type - Common operators
        TextBox1.Clear()
        TextBox1.AppendText("Arithmetic operators: " & Environment.NewLine)
        ' Arithmetic binds tighter than &, so the sum is computed before concatenation and 30 is
        ' appended. No parentheses are needed here.
        TextBox1.AppendText("+           10+20=" & 10 + 20 & Environment.NewLine)
        TextBox1.AppendText("-            10-20=" & 10 - 20 & Environment.NewLine)
        TextBox1.AppendText("*           10*20=" & 10 * 20 & Environment.NewLine)
        ' The / operator always returns a Double, so 10/20 prints 0.5, not 0. The decimal
        ' separator follows the current culture.
        TextBox1.AppendText("/           10/20=" & 10 / 20 & Environment.NewLine)
        ' Mod returns the remainder, so 10 Mod 4 prints 2.
        TextBox1.AppendText("Mod     10 Mod 4 = " & 10 Mod 4 & Environment.NewLine)
        ' The \ operator is integer division and drops the remainder, so 10 \ 3 prints 3.
        TextBox1.AppendText("\           10 \ 3 = " & 10 \ 3 & Environment.NewLine & Environment.NewLine)

        TextBox1.AppendText("Comparison operators " & Environment.NewLine)
        ' The parentheses are required because & binds tighter than the comparison operators.
        ' Without them the string would be compared with 20 instead of printing True or False.
        TextBox1.AppendText(">         10>20=" & (10 > 20) & Environment.NewLine)
        TextBox1.AppendText(">=       10>=20=" & (10 >= 20) & Environment.NewLine)
        TextBox1.AppendText("<         10<20=" & (10 < 20) & Environment.NewLine)
        TextBox1.AppendText("<=       10<=20=" & (10 <= 20) & Environment.NewLine)
        TextBox1.AppendText("=         10=20=" & (10 = 20) & Environment.NewLine)
        TextBox1.AppendText("<>       10<>20=" & (10 <> 20) & Environment.NewLine & Environment.NewLine)

        TextBox1.AppendText("Logical operators: " & Environment.NewLine)
        TextBox1.AppendText("And " & Environment.NewLine)
        TextBox1.AppendText("Or ")

    End Sub

    'Loops
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        TextBox1.Clear()
        TextBox1.AppendText("Loops: " & Environment.NewLine)

        'Example of a "for" loop
        Dim ExampleIterator As Integer
        TextBox1.AppendText("For: " & Environment.NewLine)
        ' Both bounds are inclusive, so ten numbers are printed.
        For ExampleIterator = 1 To 10
            TextBox1.AppendText(ExampleIterator & " ")
        Next ExampleIterator

        'Example of a "do loop" - printing out numbers from 1 to 10
        Dim ExampleIterator2 As Integer
        TextBox1.AppendText(Environment.NewLine & "Do Loop Until: " & Environment.NewLine)

        ExampleIterator2 = 0 'lower bound, meaning the first element in this loop, starts AT this number
        ' The condition is tested only after the body, so the body runs at least once. If the
        ' start value were 10 or more, the counter would pass 10 without ever equalling it and the
        ' loop would not stop.
        Do
            ExampleIterator2 = ExampleIterator2 + 1 'iteration method 
            TextBox1.AppendText(ExampleIterator2 & " ")
        Loop Until ExampleIterator2 = 10

        'Example of a "do while loop" << while is "true" >> - printing out numbers from 1 to 10
        Dim ExampleIterator3 As Integer
        TextBox1.AppendText(Environment.NewLine & "Do While Loop: " & Environment.NewLine)

        ExampleIterator3 = 0 'lower bound, meaning the first element in this loop, starts AT this number
        ' The condition is tested before each pass, so a start value of 10 or more runs the body
        ' zero times. Incrementing before printing gives 1 to 10, not 0 to 9.
        Do While ExampleIterator3 < 10

            ExampleIterator3 = ExampleIterator3 + 1 'iteration method, in this case it is ITERATOR + 1
            TextBox1.AppendText(ExampleIterator3 & " ") 'upper bound, meaning you will only get up to this number

        Loop

        'another loop
        Dim ExampleIterator4 As Integer
        TextBox1.AppendText(Environment.NewLine & "While End While: " & Environment.NewLine)

        ExampleIterator4 = 0 'lower bound, meaning the first element in this loop, starts AT this number
        While ExampleIterator4 < 10
            ExampleIterator4 = ExampleIterator4 + 1 'iteration method, in this case it is ITERATOR + 1
            TextBox1.AppendText(ExampleIterator4 & " ") 'upper bound, meaning you will only get up to this number
        End While

        '
        ' ARRAY 
        '
        'Example of a "for each" loop
        Dim ExampleArray(9) As Integer
        Dim ExampleArrayIterator As Integer
        TextBox1.AppendText(Environment.NewLine & "For Each: " & Environment.NewLine)

        ' ExampleArray(9) declares an upper bound of 9, giving ten slots, 0 through 9. An index of
        ' 10 would throw IndexOutOfRangeException.
        ExampleArray(0) = 1
        ExampleArray(1) = 2
        ExampleArray(2) = 3
        ExampleArray(3) = 4
        ExampleArray(4) = 5
        ExampleArray(5) = 6
        ExampleArray(6) = 7
        ExampleArray(7) = 8
        ExampleArray(8) = 9
        ExampleArray(9) = 10
        'less important - is used here to show how a loop works
        For Each ExampleArrayIterator In ExampleArray
            TextBox1.AppendText(ExampleArrayIterator & " ")
        Next ExampleArrayIterator

    End Sub

    'Structures
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        'declare a new variable of the structure type
        Dim StructureVariable As myStructure
        'sets its values
        StructureVariable.firstName = "First Name 1"
        ' A structure is a value type, so the variable is usable without New; unset fields start
        ' as Nothing or 0.
        StructureVariable.lastName = "Last Name 1"
        StructureVariable.age = 35

        'prints its values
        TextBox1.Clear()
        TextBox1.AppendText("Structure type: " & Environment.NewLine)
        TextBox1.AppendText("First Name: " & StructureVariable.firstName & Environment.NewLine)
        TextBox1.AppendText("Last Name: " & StructureVariable.lastName & Environment.NewLine)
        TextBox1.AppendText("Age: " & StructureVariable.age & Environment.NewLine)

    End Sub

    'Enums
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'create the enum variable
        Dim EnumVariable As MyEnum

        'assign a value to it
        EnumVariable = MyEnum.MyFirstValue

        TextBox1.Clear()
        'Display all values of the enum type, enums start with a 0 in general
        TextBox1.AppendText("Enum type, all values: " & Environment.NewLine & Environment.NewLine)
        ' GetNames returns the names sorted by their underlying values, so this order follows the
        ' numbers assigned in MyEnum.
        For Each enumValuesIterator As String In [Enum].GetNames(GetType(MyEnum))
            TextBox1.AppendText(enumValuesIterator & Environment.NewLine)
        Next

        ' ToString on an enum value gives its name, MyFirstValue, not the number 0.
        TextBox1.AppendText(Environment.NewLine & "Enum variable set to : " & Environment.NewLine & EnumVariable.ToString & Environment.NewLine)
    End Sub

    'Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        'sub
        TextBox1.Clear()
        MySub2()
    End Sub

    'Functions
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Functions - function without arguments
        TextBox1.Clear()
        TextBox1.AppendText("Call to a function: " & MyFunction2())
    End Sub

    'Functions 2
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'Functions - function with arguments, display result of a function
        TextBox1.Clear()
        TextBox1.AppendText("Call to a function with arguments (a+b)" & Environment.NewLine)
        ' 512 + 256 gives 768.
        TextBox1.AppendText("The result (512+256) is " & MyFunction(512, 256) & Environment.NewLine)
    End Sub

    'Classes
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        'Classes
        Dim class1 As MyClass1 = New MyClass1

        ' Setting the class member MyProperty, calls Set.
        class1.MyProperty = "Hello World"

        ' Executing the sub from the class.
        class1.MySub()

        TextBox1.Clear()
        TextBox1.AppendText("Object c1 created." & Environment.NewLine)
        TextBox1.AppendText("Property c1.MyProperty value set." & Environment.NewLine)
        TextBox1.AppendText("Sub c1.MySub executed." & Environment.NewLine)
    End Sub
End Class
