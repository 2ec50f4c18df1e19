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
        CType(Find(form, name), IButtonControl).PerformClick()
        Application.DoEvents()
    End Sub

    Protected Shared Function Read(form As Form, name As String) As String
        Return Find(form, name).Text
    End Function

    ' Closes every screen, so the next test gets new default instances.
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Application.DoEvents()
    End Sub
End Class
