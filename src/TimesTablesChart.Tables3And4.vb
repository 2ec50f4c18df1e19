' Speaks multiplication facts aloud through the Windows speech engine when the chart form's
' buttons are clicked. Every handler here does the same three steps: create a fresh SAPI voice
' object by its COM ProgID, put a fixed phrase in a string, and pass the string to Speak. The
' phrases cover the lone numbers 8 through 12, the times-1 facts for 3 through 12, and the 3 and 4
' rows from times 2 to times 12. Handlers share no state, since each click builds and drops its
' own voice object, so they can be added, edited or removed independently.
Partial Public Class TimesTablesChart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Speaks the bare number 8. Together with Button166 through Button163 below it, this forms a
    ''' run where the button number falls by one as the spoken value rises by one, from 8 up to 12.
    ''' </summary>
    Private Sub Button167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button167.Click
        ' Declared As Object, so Speak is resolved at run time through COM late binding. This
        ' compiles only while Option Strict is Off for this file.
        Dim kVoice As Object
        Dim kWords As String

        ' CreateObject looks up the SAPI voice class by its ProgID and creates it with the
        ' system's default voice. If the class cannot be created, the exception is not caught in
        ' this handler and propagates out of the click event.
        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "8"
        ' When called with only the text, Speak uses SAPI's default flags, which are synchronous.
        ' The handler does not return, and the form does not respond to input, until the whole
        ' phrase has been spoken.
        kVoice.Speak(kWords)
    End Sub

    Private Sub Button166_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button166.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "9"
        kVoice.Speak(kWords)
    End Sub

    Private Sub Button165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button165.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        ' The literal holds the digits "10" rather than a word, and the speech engine reads the
        ' digit string as a spoken number.
        kWords = "10"
        kVoice.Speak(kWords)
    End Sub

    Private Sub Button164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button164.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "11"
        kVoice.Speak(kWords)
    End Sub

    Private Sub Button163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button163.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "12"
        kVoice.Speak(kWords)
    End Sub
    ''' <summary>
    ''' Starts the times-1 facts, from Button135 for 3 through Button144 for 12. Here the button
    ''' number and the first factor both rise by one, so ButtonN with N = 135 + (A - 3) speaks "A
    ''' times 1 = A". For example, A = 7 gives Button139.
    ''' </summary>
    Private Sub Button135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button135.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        ' The product is typed into the literal, not computed. If a factor is changed, its result
        ' must be edited by hand to keep the spoken fact true; here 3 × 1 gives 3.
        kWords = "3 times 1 = 3"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 1 = 4"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button137.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "5 times 1 = 5"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button138.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "6 times 1 = 6"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button139.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "7 times 1 = 7"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button140.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "8 times 1 = 8"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "9 times 1 = 9"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "10 times 1 = 10"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "11 times 1 = 11"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "12 times 1 = 12"
        kVoice.Speak(kWords)
    End Sub
    ''' <summary>
    ''' Starts the 3 row, from times 2 to times 12. Unlike the times-1 run, the button numbers here
    ''' do not follow the second factor in a steady step (130, 110, 102, 71, then 52 down to 46).
    ''' Only the phrase, not the name, shows which fact a handler speaks.
    ''' </summary>
    Private Sub Button130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button130.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "3 times 2 = 6"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "3 times 3 = 9"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "3 times 4 = 12"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "3 times 5 = 15"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "3 times 6 = 18"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        ' Checking the literal, 3 × 7 = 21 matches the spoken result. Every row fact uses the same
        ' "A times B = C" form, so the voice reads them all alike.
        kWords = "3 times 7 = 21"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "3 times 8 = 24"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "3 times 9 = 27"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "3 times 10 = 30"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        ' Past ten the products have two digits, as in 3 × 11 = 33. They are still passed as
        ' digits for the engine to read out.
        kWords = "3 times 11 = 33"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "3 times 12 = 36"
        kVoice.Speak(kWords)
    End Sub
    ''' <summary>
    ''' Starts the 4 row, from times 2 to times 12, on buttons 129, 109, 101, 70, 45, 41, 37, 33,
    ''' 32, 31 and 27. As in the 3 row, there is no arithmetic link between a button's number and
    ''' its fact.
    ''' </summary>
    Private Sub Button129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button129.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 2 = 8"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        ' "4 times 3 = 12" speaks the same product as Button102's "3 times 4 = 12". The two orders
        ' are separate handlers with separate literals, so editing one leaves the other unchanged.
        kWords = "4 times 3 = 12"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 4 = 16"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Dim kVoice As Object
        Dim kWords As String

        ' Each handler builds its own voice object instead of sharing a form field. This local is
        ' the only reference the handler holds, so nothing carries over from one click to the
        ' next.
        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 5 = 20"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 6 = 24"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 7 = 28"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 8 = 32"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 9 = 36"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 10 = 40"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        kWords = "4 times 11 = 44"
        kVoice.Speak(kWords)
    End Sub
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim kVoice As Object
        Dim kWords As String

        kVoice = CreateObject("Sapi.Spvoice")
        ' 4 × 12 = 48 is the largest value spoken in this file. The times-1 run and the lone
        ' numbers both stop at 12.
        kWords = "4 times 12 = 48"
        kVoice.Speak(kWords)
    End Sub
End Class
