''' <summary>
''' Form that maximizes its window as soon as it loads.
''' </summary>
Public Class TriangleDescription

    Private Sub TriangleDescription_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
