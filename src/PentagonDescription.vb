''' <summary>
''' Window that switches itself to maximized state during Load, before first being displayed.
''' </summary>
Public Class PentagonDescription

    Private Sub PentagonDescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
