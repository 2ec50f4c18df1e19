''' <summary>
''' Opens the description form maximised by setting its window state as it loads.
''' </summary>
Public Class SeptagonDescription

    Private Sub SeptagonDescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
