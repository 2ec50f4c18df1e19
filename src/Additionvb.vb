''' <summary>
''' An empty screen; Addition10's "I have had enough of addition" label hides it.
''' </summary>
Public Class Additionvb
    Inherits System.Windows.Forms.Form
End Class
