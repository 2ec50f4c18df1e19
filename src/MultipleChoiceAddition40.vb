''' <summary>
''' An empty screen; Addition10's "I have had enough of addition" label hides it.
''' </summary>
Public Class MultipleChoiceAddition40
    Inherits System.Windows.Forms.Form
End Class
