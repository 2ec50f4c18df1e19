' Drives the screens as a child does: shows a form, types into its boxes and clicks its buttons.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class Screens
    Implements IDisposable

    ' The My.Forms default instance with this name, as the program's start picks it.
    Protected Shared Function Open(name As String) As Form
        Dim form As Form = CallByName(My.MyProject.Forms, name, CallType.Get)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Protected Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    Protected Shared Sub Click(form As Form, name As String)
        Click(Find(form, name))
    End Sub

    ' A button is clicked as the mouse does; a label, which has no PerformClick, raises its Click.
    Protected Shared Sub Click(control As Control)
        If TypeOf control Is IButtonControl Then
            CType(control, IButtonControl).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub

    Protected Shared Function Read(form As Form, name As String) As String
        Return Find(form, name).Text
    End Function

    ' Types an answer and clicks Next.
    Protected Shared Sub Answer(form As Form, typed As String)
        Find(form, "UserAnswerTextBox").Text = typed
        Click(form, "ButtonNext")
    End Sub

    ' Types the hidden correct answer.
    Protected Shared Sub AnswerRight(form As Form)
        Answer(form, Read(form, "CorrectAnswerTextBox"))
    End Sub

    Protected Shared Sub AnswerWrong(form As Form)
        Answer(form, "wrong")
    End Sub

    ' A MsgBox waits for its OK: this closes it from a timer that ticks inside its loop.
    Protected Shared Sub CloseTheNextMessage()
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    Dim message = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                    If message IsNot Nothing Then
                                        closer.Stop()
                                        message.Close()
                                    End If
                                End Sub
        closer.Start()
    End Sub

    ' What the screens speak through the voice stand-in, which writes to standard output.
    Protected Shared Function Spoken(action As Action) As String
        Dim heard As New IO.StringWriter()
        Dim before = Console.Out
        Console.SetOut(heard)
        Try
            action()
        Finally
            Console.SetOut(before)
        End Try
        Return heard.ToString()
    End Function

    ' Closes every screen, so the next test gets new default instances.
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Application.DoEvents()
    End Sub
End Class
