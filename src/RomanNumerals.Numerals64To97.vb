' Every click handler here pairs one button with one value: it writes that value's Roman numeral
' into TextBox1, then speaks the same value aloud in Arabic digits through the Windows speech
' engine. The handlers keep no state of their own. The only thing they share is TextBox1, whose
' text each click replaces. A new SAPI voice object is created on every click, so nothing has to
' be set up beforehand and no call order matters. Where a handler sits in the file makes no
' difference, because its Handles clause, not its position, wires it to its button.
Imports System.Media
Partial Public Class RomanNumerals
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles binds this method to Button64's Click event. The numeral written is 50 + 10 + (5 -
    ''' 1), that is L, X and the subtractive pair IV, giving 64.
    ''' </summary>
    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.Click
        TextBox1.Text = "LXIV"
        Dim sapi As Object
        ' CreateObject looks up the SAPI voice by its COM ProgID and late-binds it as Object. If
        ' the class cannot be created it raises an exception, which leaves the numeral already
        ' shown in TextBox1 but skips the speech.
        sapi = CreateObject("Sapi.Spvoice")
        ' The spoken text is the Arabic value rather than the numeral, so the listener hears the
        ' number that the displayed letters stand for.
        Dim text As String = "64"
        ' Calling Speak on a variable typed Object is a late-bound call, which compiles only with
        ' Option Strict Off. With SAPI's default flags Speak is synchronous, so the UI thread
        ' waits here until the voice has finished.
        sapi.Speak(text)
    End Sub

    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click
        TextBox1.Text = "LXV"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "65"
        sapi.Speak(text)
    End Sub

    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click
        TextBox1.Text = "LXVI"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "66"
        sapi.Speak(text)
    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click
        TextBox1.Text = "LXVII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "67"
        sapi.Speak(text)
    End Sub

    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
        TextBox1.Text = "LXVIII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "68"
        sapi.Speak(text)
    End Sub

    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.Click
        TextBox1.Text = "LXIX"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "69"
        sapi.Speak(text)
    End Sub

    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click
        TextBox1.Text = "LXX"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "70"
        sapi.Speak(text)
    End Sub
    ''' <summary>
    ''' Button71's handler sits further down the file. The gap here has no effect, because each
    ''' handler is matched to its button by Handles.
    ''' </summary>
    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click
        TextBox1.Text = "LXXII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "72"
        sapi.Speak(text)
    End Sub

    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click
        TextBox1.Text = "LXXIII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "73"
        sapi.Speak(text)
    End Sub

    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
        TextBox1.Text = "LXXIV"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "74"
        sapi.Speak(text)
    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        TextBox1.Text = "LXXV"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "75"
        sapi.Speak(text)
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
        TextBox1.Text = "LXXVI"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "76"
        sapi.Speak(text)
    End Sub

    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
        TextBox1.Text = "LXXVII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "77"
        sapi.Speak(text)
    End Sub

    Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.Click
        TextBox1.Text = "LXXVIII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "78"
        sapi.Speak(text)
    End Sub

    Private Sub Button79_Click(sender As Object, e As EventArgs) Handles Button79.Click
        ' 79 is written as 50 + 10 + 10 + (10 - 1). Two X in a row are allowed, but the final 9 is
        ' still the subtractive IX rather than VIIII.
        TextBox1.Text = "LXXIX"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "79"
        sapi.Speak(text)
    End Sub

    Private Sub Button114_Click(sender As Object, e As EventArgs) Handles Button114.Click
        ' Unlike its neighbours, Button114 writes the single letter D and speaks 500, so the
        ' displayed numeral and the spoken value still agree.
        TextBox1.Text = "D"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "500"
        sapi.Speak(text)
    End Sub

    Private Sub Button109_Click(sender As Object, e As EventArgs) Handles Button109.Click
        ' Button109 likewise maps to the single letter M and the spoken value 1000.
        TextBox1.Text = "M"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "1000"
        sapi.Speak(text)
    End Sub

    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
        ' LXXI is 50 + 10 + 10 + 1. Placing this handler after the D and M handlers changes
        ' nothing about when it runs.
        TextBox1.Text = "LXXI"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "71"
        sapi.Speak(text)
    End Sub

    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click
        TextBox1.Text = "LXXX"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "80"
        sapi.Speak(text)
    End Sub

    Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.Click
        TextBox1.Text = "LXXXI"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "81"
        sapi.Speak(text)
    End Sub
    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click
        TextBox1.Text = "LXXXII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "82"
        sapi.Speak(text)
    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click
        TextBox1.Text = "LXXXIII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "83"
        sapi.Speak(text)
    End Sub

    Private Sub Button84_Click(sender As Object, e As EventArgs) Handles Button84.Click
        TextBox1.Text = "LXXXIV"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "84"
        sapi.Speak(text)
    End Sub

    Private Sub Button85_Click(sender As Object, e As EventArgs) Handles Button85.Click
        TextBox1.Text = "LXXXV"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "85"
        sapi.Speak(text)
    End Sub


    Private Sub Button86_Click(sender As Object, e As EventArgs) Handles Button86.Click
        TextBox1.Text = "LXXXVI"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "86"
        sapi.Speak(text)
    End Sub

    Private Sub Button87_Click(sender As Object, e As EventArgs) Handles Button87.Click
        TextBox1.Text = "LXXXVII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "87"
        sapi.Speak(text)
    End Sub

    Private Sub Button88_Click(sender As Object, e As EventArgs) Handles Button88.Click
        ' LXXXVIII is the longest numeral in this set at eight letters: 50 + 10 + 10 + 10 + 5 + 1
        ' + 1 + 1 = 88.
        TextBox1.Text = "LXXXVIII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "88"
        sapi.Speak(text)
    End Sub

    Private Sub Button89_Click(sender As Object, e As EventArgs) Handles Button89.Click
        TextBox1.Text = "LXXXIX"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "89"
        sapi.Speak(text)
    End Sub

    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.Click
        ' From 90 on, the tens switch to the subtractive XC (100 - 10), so 90 takes two letters
        ' instead of the five of LXXXX.
        TextBox1.Text = "XC"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "90"
        sapi.Speak(text)
    End Sub

    Private Sub Button91_Click(sender As Object, e As EventArgs) Handles Button91.Click
        TextBox1.Text = "XCI"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "91"
        sapi.Speak(text)
    End Sub

    Private Sub Button92_Click(sender As Object, e As EventArgs) Handles Button92.Click
        TextBox1.Text = "XCII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "92"
        sapi.Speak(text)
    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.Click
        TextBox1.Text = "XCIII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "93"
        sapi.Speak(text)
    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click
        ' Two subtractive pairs combine here: XC for 90 plus IV for 4 gives 94.
        TextBox1.Text = "XCIV"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "94"
        sapi.Speak(text)
    End Sub

    Private Sub Button95_Click(sender As Object, e As EventArgs) Handles Button95.Click
        TextBox1.Text = "XCV"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "95"
        sapi.Speak(text)
    End Sub

    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.Click
        TextBox1.Text = "XCVI"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "96"
        sapi.Speak(text)
    End Sub

    Private Sub Button97_Click(sender As Object, e As EventArgs) Handles Button97.Click
        TextBox1.Text = "XCVII"
        Dim sapi As Object
        sapi = CreateObject("Sapi.Spvoice")
        Dim text As String = "97"
        ' As in every handler, the voice object is a local that goes out of scope when the method
        ' returns, so nothing keeps it between clicks.
        sapi.Speak(text)
    End Sub

End Class
