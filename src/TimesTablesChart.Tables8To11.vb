Partial Public Class TimesTablesChart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each chart button has its own handler that speaks one fixed fact. The sentence is not read
    ''' from the button, so changing a button's caption leaves the spoken text as it was, and both
    ''' must be edited together.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Both locals are declared on one line, and speak holds only the phrase. Because objVoice
        ' is typed As Object, the call objVoice.Speak is looked up by name on the voice object
        ' when it runs, so VB ignoring case does not make it refer to this local.
        Dim objVoice As Object, speak As String
        ' A new voice is created on every click, so it always starts with the system's default
        ' voice, rate and volume. No voice settings carry over from one click to the next.
        objVoice = CreateObject("Sapi.Spvoice")
        ' The answer is typed by hand, not computed, so it must equal the product of the two
        ' factors. For example, 8 times 5 must read 40. The digits and the equals sign go to the
        ' voice as written, and the installed voice decides how to pronounce them.
        speak = "8 times 5 = 40"
        ' With no flags, Speak is synchronous, so the UI thread waits until the whole sentence has
        ' been spoken. Meanwhile the form does not repaint or respond, and clicks made during
        ' speech run only after Speak returns, one sentence after another.
        objVoice.Speak(speak)
    End Sub

    ''' <summary>
    ''' This follows the same pattern as the handler above, and only the spoken string differs. Any
    ''' change to how speech is made must be repeated in every handler.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        ' Button11 to Button17 carry the 8 times table from 6 to 12 in order, while 8 times 5 sits
        ' on Button3, so the run of button numbers breaks near the start of the row.
        Dim objVoice As Object, speak As String
        ' Nothing in the handler catches a failure here, so if the voice cannot be made no phrase
        ' is set or spoken.
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "8 times 6 = 48"
        objVoice.Speak(speak)
    End Sub

    ''' <summary>
    ''' The Handles clause is the only link between this cell and its method. There is no shared
    ''' handler or lookup table, so a new cell needs a new method like this one.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "8 times 7 = 56"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "8 times 8 = 64"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        ' 8 times 9 = 72 is also spoken by Button6 as 9 times 8, in a handler of its own. Editing
        ' one answer leaves the other alone, so the two must be kept equal by hand.
        speak = "8 times 9 = 72"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "8 times 10 = 80"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "8 times 11 = 88"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "8 times 12 = 96"
        objVoice.Speak(speak)
    End Sub

    ''' <summary>
    ''' The 9 times table starts on Button124, then Button119, Button105 and Button123, before
    ''' running from Button4 to Button10 for 6 to 12.
    ''' </summary>
    Private Sub Button124_Click(sender As System.Object, e As System.EventArgs) Handles Button124.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 2 = 18"
        objVoice.Speak(speak)
    End Sub

    ''' <summary>
    ''' For 9 times 2 up to 9 times 10, the digits of each answer add to 9, for example 2 and 7
    ''' here, which gives a quick check when editing these strings.
    ''' </summary>
    Private Sub Button119_Click(sender As System.Object, e As System.EventArgs) Handles Button119.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 3 = 27"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button105_Click(sender As System.Object, e As System.EventArgs) Handles Button105.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 4 = 36"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button123_Click(sender As System.Object, e As System.EventArgs) Handles Button123.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 5 = 45"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 6 = 54"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 7 = 63"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 8 = 72"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 9 = 81"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 10 = 90"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "9 times 11 = 99"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        ' 108 is the first three-digit answer in this part. The phrase has no fixed width, so a
        ' longer result needs no other change.
        speak = "9 times 12 = 108"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button122_Click(sender As System.Object, e As System.EventArgs) Handles Button122.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        ' The 10 times table uses Button122, Button118, Button106 and Button73 for 2 to 5, then
        ' Button81 to Button87 for 6 to 12.
        speak = "10 times 2 = 20"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button118_Click(sender As System.Object, e As System.EventArgs) Handles Button118.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "10 times 3 = 30"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button106_Click(sender As System.Object, e As System.EventArgs) Handles Button106.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "10 times 4 = 40"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button73_Click(sender As System.Object, e As System.EventArgs) Handles Button73.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "10 times 5 = 50"
        objVoice.Speak(speak)
    End Sub

    ''' <summary>
    ''' The method name Button81_Click plays no part in the wiring. Only the Handles clause decides
    ''' which button runs it, so renaming the method alone changes nothing.
    ''' </summary>
    Private Sub Button81_Click(sender As System.Object, e As System.EventArgs) Handles Button81.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "10 times 6 = 60"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button82_Click(sender As System.Object, e As System.EventArgs) Handles Button82.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "10 times 7 = 70"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button83_Click(sender As System.Object, e As System.EventArgs) Handles Button83.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        ' The object is created before the phrase is assigned, so if creation fails the handler
        ' stops before any text is set.
        speak = "10 times 8 = 80"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button84_Click(sender As System.Object, e As System.EventArgs) Handles Button84.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "10 times 9 = 90"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button85_Click(sender As System.Object, e As System.EventArgs) Handles Button85.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        ' Each answer in the 10 row is the second factor with a zero added, for example 7 gives 70
        ' and 10 gives 100, which makes the row easy to check by eye.
        speak = "10 times 10 = 100"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button86_Click(sender As System.Object, e As System.EventArgs) Handles Button86.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "10 times 11 = 110"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button87_Click(sender As System.Object, e As System.EventArgs) Handles Button87.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        ' 10 times 12 = 120 ends the 10 row. Like the 8 and 9 rows, it covers factors 2 to 12,
        ' with no times-1 fact.
        speak = "10 times 12 = 120"
        objVoice.Speak(speak)
    End Sub

    ''' <summary>
    ''' The 11 times table in this part runs only from 2 to 7, on Button121, Button117, Button108,
    ''' Button93, Button74 and Button75.
    ''' </summary>
    Private Sub Button121_Click(sender As System.Object, e As System.EventArgs) Handles Button121.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "11 times 2 = 22"
        objVoice.Speak(speak)
    End Sub

    ''' <summary>
    ''' Button117, Button118 and Button119 each read a times-3 fact, for 11, 10 and 9 in that order,
    ''' so consecutive button numbers can run backwards down a column.
    ''' </summary>
    Private Sub Button117_Click(sender As System.Object, e As System.EventArgs) Handles Button117.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "11 times 3 = 33"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button108_Click(sender As System.Object, e As System.EventArgs) Handles Button108.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "11 times 4 = 44"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button93_Click(sender As System.Object, e As System.EventArgs) Handles Button93.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "11 times 5 = 55"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button74_Click(sender As System.Object, e As System.EventArgs) Handles Button74.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        ' Each answer shown in the 11 row is the second factor written twice, for example 6 gives
        ' 66. The row stops at 7 here, so every answer in it has that shape.
        speak = "11 times 6 = 66"
        objVoice.Speak(speak)
    End Sub

    Private Sub Button75_Click(sender As System.Object, e As System.EventArgs) Handles Button75.Click
        Dim objVoice As Object, speak As String
        objVoice = CreateObject("Sapi.Spvoice")
        speak = "11 times 7 = 77"
        ' objVoice is a local, so nothing here keeps hold of the voice after the method returns.
        objVoice.Speak(speak)
    End Sub

End Class
