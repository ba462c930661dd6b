Imports ClassesExample

Public Class ClassesExampleTests

    ''' <summary>
    ''' Each row pairs a button with the exact steps it reports; because the box is pre-filled, the
    ''' match also proves that only that button's lines remain.
    ''' </summary>
    <Theory>
    <InlineData("button1", "Object created." & vbLf & "Sub procedure executed." & vbLf & "Field value set." & vbLf)>
    <InlineData("button2", "Object created using a custom constructor" & vbLf & "Field value set via constructor." & vbLf)>
    <InlineData("button3", "Object created." & vbLf & "Field value set." & vbLf & "Sub procedure executed." & vbLf & "Function value: Hello World" & vbLf)>
    <InlineData("button4", "Shared / static class method executed." & vbLf)>
    <InlineData("button5", "Object created." & vbLf & "Property value set." & vbLf)>
    <InlineData("button6", "Object from an inherited Class created." & vbLf & "Property value set." & vbLf)>
    Sub EachGoShowsOnlyItsOwnSteps(ByVal button As String, ByVal expected As String)
        Using form As Form = OpenMainForm(GetType(Form1))
            Find(Of TextBox)(form, "textBox1").Text = "earlier output"
            Find(Of Button)(form, button).PerformClick()
            Assert.Equal(expected, Shown(form, "textBox1"))
        End Using
    End Sub

    <Fact>
    Sub CustomConstructorSetsTheField()
        ' MyClass2 is nested in Form1 and exposes myField, where the constructor argument must
        ' arrive unchanged.
        Assert.Equal("Hello World", New Form1.MyClass2("Hello World").myField)
    End Sub
End Class
