' Each click handler here puts one fixed Roman numeral into TextBox1 and then reads the matching
' Arabic value aloud. The two steps always run in that order: the display text is set first, then
' a new SAPI voice object is created by late binding through CreateObject and given the number as
' a string. The handlers share no state beyond TextBox1, whose text each click overwrites. For the
' hundreds, the button names do not follow the values, so the Handles clause, not the name, ties a
' button to its numeral.
Partial Public Class RomanNumerals
    Inherits System.Windows.Forms.Form

    'ALL THE BUTTON CLICLK METHODS
    '98
    'Declares its screen text
    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        ' XC is 100 minus 10, and VIII adds 8, giving 98.
        TextBox1.Text = "XCVIII"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        ' The digits are passed as text for the voice to read as a number, so the spoken value and
        ' the displayed numeral must be kept in step by hand.
        Dim speech As String = "98"
        ' speechReader is typed Object, so Speak is bound at run time and needs Option Strict Off;
        ' a fresh voice is created on every click rather than kept in a field.
        speechReader.Speak(speech)
    End Sub
    '99
    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        ' XC (90) plus IX (one before ten, so 9) gives 99.
        TextBox1.Text = "XCIX"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "99"
        speechReader.Speak(speech)
    End Sub
    '100 (1)
    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        ' C alone is 100 and is the base unit for every handler below.
        TextBox1.Text = "C"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "100"
        speechReader.Speak(speech)
    End Sub
    '200 (2)
    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        ' Button117 handles 200; the button numbers fall as the hundreds rise, from 117 for 200
        ' down to 110 for 900.
        TextBox1.Text = "CC"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "200"
        speechReader.Speak(speech)
    End Sub
    '300 (3)
    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        ' Three C's is the most a numeral repeats, so 400 switches to subtraction.
        TextBox1.Text = "CCC"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "300"
        speechReader.Speak(speech)
    End Sub
    '400 (4)
    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        ' CD is 500 minus 100, because a smaller numeral placed before a larger one is subtracted.
        TextBox1.Text = "CD"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "400"
        speechReader.Speak(speech)
    End Sub
    '600 (6)
    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        ' DC is 500 plus 100, because a C after the D adds.
        TextBox1.Text = "DC"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "600"
        speechReader.Speak(speech)
    End Sub
    '700 (7)
    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        TextBox1.Text = "DCC"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "700"
        speechReader.Speak(speech)
    End Sub
    '800 (8)
    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        ' DCCC is 500 plus three hundreds, the longest numeral in this set.
        TextBox1.Text = "DCCC"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "800"
        speechReader.Speak(speech)
    End Sub
    '900 (9)
    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        ' CM is 1000 minus 100, by the same subtraction rule as CD.
        TextBox1.Text = "CM"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "900"
        speechReader.Speak(speech)
    End Sub
    '108
    'Declares its screen text
    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        ' C (100) followed by VIII (8) gives 108; each handler from 101 to 108 puts C before the
        ' units numeral.
        TextBox1.Text = "CVIII"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "108"
        speechReader.Speak(speech)
    End Sub
    '107
    'Declares its screen text
    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        TextBox1.Text = "CVII"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "107"
        speechReader.Speak(speech)
    End Sub
    '106
    'Declares its screen text
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        ' CVI is 100 plus V (5) plus I (1).
        TextBox1.Text = "CVI"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "106"
        speechReader.Speak(speech)
    End Sub
    '105
    'Declares its screen text
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        TextBox1.Text = "CV"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "105"
        speechReader.Speak(speech)
    End Sub
    '104
    'Declares its screen text
    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        ' IV is 5 minus 1, so CIV is 100 plus 4.
        TextBox1.Text = "CIV"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "104"
        speechReader.Speak(speech)
    End Sub
    '103
    'Declares its screen text
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        ' CIII stacks three I's after C, giving 100 plus 3.
        TextBox1.Text = "CIII"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "103"
        speechReader.Speak(speech)
    End Sub
    '102
    'Declares its screen text
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        TextBox1.Text = "CII"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "102"
        speechReader.Speak(speech)
    End Sub
    '101
    'Declares its screen text
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        TextBox1.Text = "CI"

        'Declares its speech text
        Dim speechReader = CreateObject("Sapi.Spvoice")
        Dim speech As String = "101"
        speechReader.Speak(speech)
    End Sub

End Class
