''' <summary>
''' The example classes below are nested in Form1, so outside code reaches them as Form1.MyClass1
''' and so on.
''' </summary>
Public Class Form1

    Private Sub button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button1.Click
        'create an object
        Dim myObject1 As MyClass1 = New MyClass1()

        'call sub procedure
        myObject1.MySub()

        'set a field value
        myObject1.myField = "Hello World"

        'update form
        Me.textBox1.Clear()
        ' The box was cleared just above, so each click shows only its own steps.
        Me.textBox1.AppendText("Object created." + Environment.NewLine)
        Me.textBox1.AppendText("Sub procedure executed." + Environment.NewLine)
        Me.textBox1.AppendText("Field value set." + Environment.NewLine)

    End Sub

    Private Sub button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button2.Click
        'create an object and set a field value in the same line
        Dim myObject2 As MyClass2 = New MyClass2("Hello World")

        'update form
        Me.textBox1.Clear()
        Me.textBox1.AppendText("Object created using a custom constructor" + Environment.NewLine)
        Me.textBox1.AppendText("Field value set via constructor." + Environment.NewLine)

    End Sub

    Private Sub button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button3.Click
        'create an object
        Dim myObject3 As MyClass3 = New MyClass3()

        'set a field value
        myObject3.myField = "Hello World"

        'call a function and get a return value
        Dim functionValue As String = myObject3.MyFunc()

        'call a sub procedure
        myObject3.MySub()

        'update form
        Me.textBox1.Clear()
        Me.textBox1.AppendText("Object created." + Environment.NewLine)
        Me.textBox1.AppendText("Field value set." + Environment.NewLine)
        Me.textBox1.AppendText("Sub procedure executed." + Environment.NewLine)
        ' If the field were not set before MyFunc, functionValue would be Nothing, and VB's +
        ' still gives just "Function value: ".
        Me.textBox1.AppendText("Function value: " + functionValue + Environment.NewLine)

    End Sub

    Private Sub button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button4.Click

        'call a shared (or static) sub procedure
        'note that an object is NOT created
        MyClass4.MySub()

        'update form
        Me.textBox1.Clear()
        Me.textBox1.AppendText("Shared / static class method executed." + Environment.NewLine)

    End Sub

    Private Sub button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button5.Click
        'create an object
        Dim myObject5 As New MyClass5()

        'set a property value
        myObject5.MyProperty = "Hello World"

        'update form
        Me.textBox1.Clear()
        Me.textBox1.AppendText("Object created." + Environment.NewLine)
        Me.textBox1.AppendText("Property value set." + Environment.NewLine)

    End Sub

    Private Sub button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button6.Click
        'create an instance of the inherited class
        Dim myObject6 As New MyClass6()

        'set a property value
        myObject6.MyProperty = "Hello World"

        'update form
        Me.textBox1.Clear()
        Me.textBox1.AppendText("Object from an inherited Class created." + Environment.NewLine)
        Me.textBox1.AppendText("Property value set." + Environment.NewLine)

    End Sub

''' <summary>
''' With no constructor written, VB supplies a public parameterless one, which is what New
''' MyClass1() calls.
''' </summary>
Public Class MyClass1                           'This class has NO constructor
    Public myField As String

    Public Sub MySub()
    End Sub

End Class

    ''' <summary>
    ''' Declaring only a constructor that takes a String stops VB adding a parameterless one, so New
    ''' MyClass2() would not compile.
    ''' </summary>
    Public Class MyClass2
        Public myField As String                        'This class has a custom constructor

        'custom constructor
        Public Sub New(ByVal myParam As String)
            myField = myParam
        End Sub
    End Class

    Public Class MyClass3                               'This class has NO constructor
        Public myField As String

        Public Sub MySub()
        End Sub

        Public Function MyFunc() As String
            Return Me.myField
        End Function
    End Class

    Public Class MyClass4                               'This class has NO constructor
        ''' <summary>
        ''' Shared, so it is called through the class name and has no Me to reach instance fields.
        ''' </summary>
        Public Shared Sub MySub()
        End Sub
    End Class

    Public Class MyClass5
        ''' <summary>
        ''' Holds Nothing until MyProperty is set.
        ''' </summary>
        Private newPropertyValue As String

        'a public property with getter and setter
        Public Property MyProperty() As String
            Get
                Return newPropertyValue
            End Get
            Set(ByVal value As String)
                newPropertyValue = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' MyClass6 declares nothing itself, so MyProperty and its backing field come from MyClass5,
    ''' and its implicit constructor calls MyClass5's.
    ''' </summary>
    Public Class MyClass6
        Inherits MyClass5
        'This class (MyClass6) inherits all 
        '  properties, methods, and fields of MyClass5
    End Class

End Class
