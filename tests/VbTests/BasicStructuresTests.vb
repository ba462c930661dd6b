Imports System.Globalization
Imports System.Threading
Imports BasicStructures

Public Class BasicStructuresTests

    ''' <summary>
    ''' Each row names one button and the whole text TextBox1 must then hold, with Shown turning
    ''' line breaks into vbLf; some rows, such as Button7's, end without a line break, so trailing
    ''' breaks count too.
    ''' </summary>
    <Theory>
    <InlineData("Button1", "Common data types: " & vbLf & "Integer: 256" & vbLf & "Double: 1024.12" & vbLf & "String: Hello World!" & vbLf & "Char: c" & vbLf & "Boolean: True" & vbLf & "Byte: 255" & vbLf)>
    <InlineData("Button2", "Arithmetic operators: " & vbLf & "+           10+20=30" & vbLf & "-            10-20=-10" & vbLf & "*           10*20=200" & vbLf & "/           10/20=0.5" & vbLf & "Mod     10 Mod 4 = 2" & vbLf & "\           10 \ 3 = 3" & vbLf & vbLf & "Comparison operators " & vbLf & ">         10>20=False" & vbLf & ">=       10>=20=False" & vbLf & "<         10<20=True" & vbLf & "<=       10<=20=True" & vbLf & "=         10=20=False" & vbLf & "<>       10<>20=True" & vbLf & vbLf & "Logical operators: " & vbLf & "And " & vbLf & "Or ")>
    <InlineData("Button3", "Loops: " & vbLf & "For: " & vbLf & "1 2 3 4 5 6 7 8 9 10 " & vbLf & "Do Loop Until: " & vbLf & "1 2 3 4 5 6 7 8 9 10 " & vbLf & "Do While Loop: " & vbLf & "1 2 3 4 5 6 7 8 9 10 " & vbLf & "While End While: " & vbLf & "1 2 3 4 5 6 7 8 9 10 " & vbLf & "For Each: " & vbLf & "1 2 3 4 5 6 7 8 9 10 ")>
    <InlineData("Button4", "Structure type: " & vbLf & "First Name: First Name 1" & vbLf & "Last Name: Last Name 1" & vbLf & "Age: 35" & vbLf)>
    <InlineData("Button5", "Enum type, all values: " & vbLf & vbLf & "MyFirstValue" & vbLf & "MySecondValue" & vbLf & "MyThirdValue" & vbLf & "MyFourthValue" & vbLf & "MyFifthValue" & vbLf & vbLf & "Enum variable set to : " & vbLf & "MyFirstValue" & vbLf)>
    <InlineData("Button6", "Text cleared using a method." & vbLf & "Text updated using a method." & vbLf)>
    <InlineData("Button7", "Call to a function: Hello World")>
    <InlineData("Button8", "Call to a function with arguments (a+b)" & vbLf & "The result (512+256) is 768" & vbLf)>
    <InlineData("Button9", "Object c1 created." & vbLf & "Property c1.MyProperty value set." & vbLf & "Sub c1.MySub executed." & vbLf)>
    Sub EachGoClearsTheBoxAndWritesItsOwnLines(ByVal button As String, ByVal expected As String)
        ' Invariant culture fixes the decimal separator, so texts such as "1024.12" and
        ' "10/20=0.5" compare the same on any machine.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Using form As Form = OpenMainForm(GetType(Form1))
            ' Seeding the box with other text proves each button replaces the content rather than
            ' appending to it; the exact match fails if "earlier output" survives anywhere.
            Find(Of TextBox)(form, "TextBox1").Text = "earlier output"
            Find(Of Button)(form, button).PerformClick()
            Assert.Equal(expected, Shown(form, "TextBox1"))
        End Using
    End Sub
End Class
