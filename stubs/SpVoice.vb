' Stand-in for the SAPI voice ("Sapi.Spvoice"), which is a Windows COM server not on this machine.
' CreateObject("Sapi.Spvoice") finds this class by its ProgId; Speak writes the text it is given as
' one line to standard output instead of saying it, and returns when that is done.
<System.Runtime.InteropServices.ProgId("Sapi.Spvoice")>
Public Class SpVoice
    Public Sub Speak(text As String)
        Console.WriteLine(text)
    End Sub
End Class
