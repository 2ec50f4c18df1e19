''' <summary>
''' Makes the form fill the screen by maximizing its window when it loads.
''' </summary>
Public Class MultiplyingFractions

    Private Sub MultiplyingFractions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
