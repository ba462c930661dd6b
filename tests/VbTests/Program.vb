Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens a part's main window the way the part starts: its own My.Application creates the main
''' form, which the test then shows and drives on the test's thread.
''' </summary>
Module Program

    Function OpenMainForm(ByVal formType As Type) As Form
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim app As Object = Activator.CreateInstance(formType.Assembly.GetType(formType.Namespace & ".My.MyApplication"))
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Form = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), Form)
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Function Find(Of T As Control)(ByVal owner As Control, ByVal name As String) As T
        Return CType(owner.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>The text a text box shows, its line breaks as vbLf.</summary>
    Function Shown(ByVal owner As Control, ByVal name As String) As String
        Return Find(Of TextBox)(owner, name).Text.Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>Pumps messages until the condition holds, for ten seconds at the most.</summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 10000) As Boolean
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        While Not condition()
            If DateTime.Now > until Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return True
    End Function

    ''' <summary>
    ''' Runs action and answers each modal window that it opens as a person would: answer reads the
    ''' window and presses its buttons. One still open ten seconds on is closed, so that no test
    ''' waits for ever.
    ''' </summary>
    Sub AnsweringModals(ByVal answer As Action(Of Form), ByVal action As Action)
        Dim answered As New HashSet(Of Form)
        Dim since As DateTime = DateTime.Now
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If dialog Is Nothing Then Return
                    If answered.Add(dialog) Then
                        since = DateTime.Now
                        answer(dialog)
                    ElseIf DateTime.Now > since.AddSeconds(10) Then
                        dialog.Close()
                    End If
                End Sub
            timer.Start()
            action()
        End Using
    End Sub

    Sub Press(ByVal dialog As Form, ByVal text As String)
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    ''' <summary>The text of a message box, which Mono draws itself and keeps in msgbox_text.</summary>
    Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
    End Function
End Module
