Partial Public Class RomanNumerals
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' every number button writes into this one text box, so each click replaces the numeral shown
    ''' by the one before.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'this subroutine is used to display I in the text box when the user clicks on the button
        TextBox1.Text = "I"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "1"
        voice.Speak(Stest)      'say I when the user clicks on the button 

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'this subroutine is used to display II in the text box when the user clicks on the button
        TextBox1.Text = "II"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "2"
        voice.Speak(Stest)      'say II when the user clicks on the button 

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'this subroutine is used to display III in the text box when the user clicks on the button
        TextBox1.Text = "III"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "3"
        voice.Speak(Stest)      'say III when the user clicks on the button 

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'this subroutine is used to display IV in the text box when the user clicks on the button
        TextBox1.Text = "IV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "4"
        voice.Speak(Stest)      'say IV when the user clicks on the button 

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'this subroutine is used to display V in the text box when the user clicks on the button
        TextBox1.Text = "V"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "5"
        voice.Speak(Stest)      'say V when the user clicks on the button 

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'this subroutine is used to display VI in the text box when the user clicks on the button
        TextBox1.Text = "VI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "6"
        voice.Speak(Stest)      'say VI when the user clicks on the button 

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'this subroutine is used to display VII in the text box when the user clicks on the button
        TextBox1.Text = "VII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "7"
        voice.Speak(Stest)      'say VII when the user clicks on the button 

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'this subroutine is used to display VIII in the text box when the user clicks on the button
        TextBox1.Text = "VIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "8"
        voice.Speak(Stest)      'say VIII when the user clicks on the button 

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'this subroutine is used to display IX in the text box when the user clicks on the button
        TextBox1.Text = "IX"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "9"
        voice.Speak(Stest)      'say IX when the user clicks on the button 

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'this subroutine is used to display X in the text box when the user clicks on the button
        TextBox1.Text = "X"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "10"
        voice.Speak(Stest)      'say X when the user clicks on the button 

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'this subroutine is used to display XI in the text box when the user clicks on the button
        TextBox1.Text = "XI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "11"
        voice.Speak(Stest)      'say XI when the user clicks on the button 

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        'this subroutine is used to display XII in the text box when the user clicks on the button
        TextBox1.Text = "XII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "12"
        voice.Speak(Stest)      'say XII when the user clicks on the button 

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        'this subroutine is used to display XIII in the text box when the user clicks on the button
        TextBox1.Text = "XIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "13"
        voice.Speak(Stest)      'say XIII when the user clicks on the button 

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        'this subroutine is used to display XIV in the text box when the user clicks on the button
        TextBox1.Text = "XIV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "14"
        voice.Speak(Stest)      'say XIV when the user clicks on the button 

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        'this subroutine is used to display XV in the text box when the user clicks on the button
        TextBox1.Text = "XV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "15"
        voice.Speak(Stest)      'say XV when the user clicks on the button 

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        'this subroutine is used to display XVI in the text box when the user clicks on the button
        TextBox1.Text = "XVI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "16"
        voice.Speak(Stest)      'say XVI when the user clicks on the button 

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        'this subroutine is used to display XVII in the text box when the user clicks on the button
        TextBox1.Text = "XVII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "17"
        voice.Speak(Stest)      'say XVII when the user clicks on the button 

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        'this subroutine is used to display XVIII in the text box when the user clicks on the button
        TextBox1.Text = "XVIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "18"
        voice.Speak(Stest)      'say XVIII when the user clicks on the button 

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        'this subroutine is used to display XIX in the text box when the user clicks on the button
        TextBox1.Text = "XIX"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "19"
        voice.Speak(Stest)      'say XIX when the user clicks on the button 

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        'this subroutine is used to display XX in the text box when the user clicks on the button
        TextBox1.Text = "XX"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "20"
        voice.Speak(Stest)      'say XX when the user clicks on the button 

    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        'this subroutine is used to display XXI in the text box when the user clicks on the button
        TextBox1.Text = "XXI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "21"
        voice.Speak(Stest)      'say XXI when the user clicks on the button 

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        'this subroutine is used to display XXII in the text box when the user clicks on the button
        TextBox1.Text = "XXII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "22"
        voice.Speak(Stest)      'say XXII when the user clicks on the button 

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        'this subroutine is used to display XXIII in the text box when the user clicks on the button
        TextBox1.Text = "XXIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "23"
        voice.Speak(Stest)      'say XXIII when the user clicks on the button 

    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        'this subroutine is used to display XXIV in the text box when the user clicks on the button
        TextBox1.Text = "XXIV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "24"
        voice.Speak(Stest)      'say XXIV when the user clicks on the button 

    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        'this subroutine is used to display XXV in the text box when the user clicks on the button
        TextBox1.Text = "XXV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "25"
        voice.Speak(Stest)      'say XXV when the user clicks on the button 

    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        'this subroutine is used to display XXVI in the text box when the user clicks on the button
        TextBox1.Text = "XXVI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "26"
        voice.Speak(Stest)      'say XXVI when the user clicks on the button 

    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        'this subroutine is used to display XXVII in the text box when the user clicks on the button
        TextBox1.Text = "XXVII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "27"
        voice.Speak(Stest)      'say XXVII when the user clicks on the button 

    End Sub

    ''' <summary>
    ''' each handler makes its own new voice object, so no rate or volume setting carries over from
    ''' one click to the next. Handles Button28.Click needs Button28 declared WithEvents in this
    ''' partial class.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        'this subroutine is used to display XXVIII in the text box when the user clicks on the button
        TextBox1.Text = "XXVIII"
        ' voice is typed As Object, so the Speak call below is bound late, at run time. This only
        ' compiles with Option Strict Off, and a misspelt member name only fails when the button
        ' is clicked.
        Dim voice As Object
        Dim Stest As String
        ' CreateObject looks up the SAPI voice by its COM name at run time, so this line throws if
        ' no speech voice is registered on the machine. The text box is set above it, so the
        ' numeral still shows when that happens.
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        ' the Arabic digits are passed, not the Roman letters, so the child hears the number's
        ' name. This string and the text box above must always name the same value, 28 here.
        Stest = "28"
        ' with no flags Speak is synchronous, so the form does not respond to other clicks until
        ' the voice has finished saying the number.
        voice.Speak(Stest)      'say XXVIII when the user clicks on the button 

    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        'this subroutine is used to display XXIX in the text box when the user clicks on the button
        TextBox1.Text = "XXIX"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "29"
        voice.Speak(Stest)      'say XXIX when the user clicks on the button 

    End Sub

    ''' <summary>
    ''' 30 is XXX, 10 + 10 + 10. X is not written a fourth time, so 40 needs a different form.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        'this subroutine is used to display XXX in the text box when the user clicks on the button
        TextBox1.Text = "XXX"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "30"
        voice.Speak(Stest)      'say XXX when the user clicks on the button 

    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        'this subroutine is used to display XXXI in the text box when the user clicks on the button
        TextBox1.Text = "XXXI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "31"
        voice.Speak(Stest)      'say XXXI when the user clicks on the button 

    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        'this subroutine is used to display XXXII in the text box when the user clicks on the button
        TextBox1.Text = "XXXII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "32"
        voice.Speak(Stest)      'say XXXII when the user clicks on the button 
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        'this subroutine is used to display XXXIII in the text box when the user clicks on the button
        TextBox1.Text = "XXXIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "33"
        voice.Speak(Stest)      'say XXXIII when the user clicks on the button 
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        'this subroutine is used to display XXXIV in the text box when the user clicks on the button
        TextBox1.Text = "XXXIV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "34"
        voice.Speak(Stest)      'say XXXIV when the user clicks on the button 
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        'this subroutine is used to display XXXV in the text box when the user clicks on the button
        TextBox1.Text = "XXXV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "35"
        voice.Speak(Stest)      'say XXXV when the user clicks on the button 
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        'this subroutine is used to display XXXVI in the text box when the user clicks on the button
        TextBox1.Text = "XXXVI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "36"
        voice.Speak(Stest)      'say XXXVI when the user clicks on the button 
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        'this subroutine is used to display XXXVII in the text box when the user clicks on the button
        TextBox1.Text = "XXXVII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "37"
        voice.Speak(Stest)      'say XXXVII when the user clicks on the button 
    End Sub

    ''' <summary>
    ''' 38 is XXXVIII, 10 + 10 + 10 + 5 + 1 + 1 + 1. At seven letters it is the longest numeral from
    ''' 28 to 63.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        'this subroutine is used to display XXXVIII in the text box when the user clicks on the button
        TextBox1.Text = "XXXVIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "38"
        voice.Speak(Stest)      'say XXXVIII when the user clicks on the button 
    End Sub

    ''' <summary>
    ''' 39 is XXXIX, 30 + (10 - 1).
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        'this subroutine is used to display XXXIX in the text box when the user clicks on the button
        TextBox1.Text = "XXXIX"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "39"
        voice.Speak(Stest)      'say XXXIX when the user clicks on the button 
    End Sub

    ''' <summary>
    ''' 40 is XL, 50 - 10, because an X written before an L is subtracted. From here to 49 every
    ''' numeral starts with XL.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        'this subroutine is used to display XL in the text box when the user clicks on the button
        TextBox1.Text = "XL"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "40"
        voice.Speak(Stest)      'say XL when the user clicks on the button 
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        'this subroutine is used to display XLI in the text box when the user clicks on the button
        TextBox1.Text = "XLI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "41"
        voice.Speak(Stest)      'say XLI when the user clicks on the button 

    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        'this subroutine is used to display XLII in the text box when the user clicks on the button
        TextBox1.Text = "XLII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "42"
        voice.Speak(Stest)      'say XLII when the user clicks on the button 
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        'this subroutine is used to display XLIII in the text box when the user clicks on the button
        TextBox1.Text = "XLIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "43"
        voice.Speak(Stest)      'say XLIII when the user clicks on the button 
    End Sub

    ''' <summary>
    ''' 44 is XLIV, (50 - 10) + (5 - 1), with two subtractions in one numeral.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        'this subroutine is used to display XLIV in the text box when the user clicks on the button
        TextBox1.Text = "XLIV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "44"
        voice.Speak(Stest)      'say XLIV when the user clicks on the button 
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        'this subroutine is used to display XLV in the text box when the user clicks on the button
        TextBox1.Text = "XLV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "45"
        voice.Speak(Stest)      'say XLV when the user clicks on the button 
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        'this subroutine is used to display XLVI in the text box when the user clicks on the button
        TextBox1.Text = "XLVI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "46"
        voice.Speak(Stest)      'say XLVI when the user clicks on the button 
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        'this subroutine is used to display XLVII in the text box when the user clicks on the button
        TextBox1.Text = "XLVII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "47"
        voice.Speak(Stest)      'say XLVII when the user clicks on the button 
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        'this subroutine is used to display XLVIII in the text box when the user clicks on the button
        TextBox1.Text = "XLVIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "48"
        voice.Speak(Stest)      'say XLVIII when the user clicks on the button 
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        'this subroutine is used to display XLIX in the text box when the user clicks on the button
        TextBox1.Text = "XLIX"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "49"
        voice.Speak(Stest)      'say XLIX when the user clicks on the button 
    End Sub

    ''' <summary>
    ''' 50 is the single letter L. From here to 63 every numeral starts with L and adds to it.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        'this subroutine is used to display L in the text box when the user clicks on the button
        TextBox1.Text = "L"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "50"
        voice.Speak(Stest)      'say L when the user clicks on the button 
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        'this subroutine is used to display LI in the text box when the user clicks on the button
        TextBox1.Text = "LI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "51"
        voice.Speak(Stest)      'say LI when the user clicks on the button 
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        'this subroutine is used to display LII in the text box when the user clicks on the button
        TextBox1.Text = "LII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "52"
        voice.Speak(Stest)      'say LII when the user clicks on the button 
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        'this subroutine is used to display LIII in the text box when the user clicks on the button
        TextBox1.Text = "LIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "53"
        voice.Speak(Stest)      'say LIII when the user clicks on the button 
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        'this subroutine is used to display LIV in the text box when the user clicks on the button
        TextBox1.Text = "LIV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "54"
        voice.Speak(Stest)      'say LIV when the user clicks on the button 
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        'this subroutine is used to display LV in the text box when the user clicks on the button
        TextBox1.Text = "LV"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "55"
        voice.Speak(Stest)      'say LV when the user clicks on the button 
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        'this subroutine is used to display LVI in the text box when the user clicks on the button
        TextBox1.Text = "LVI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "56"
        voice.Speak(Stest)      'say LVI when the user clicks on the button 
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        'this subroutine is used to display LVII in the text box when the user clicks on the button
        TextBox1.Text = "LVII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "57"
        voice.Speak(Stest)      'say LVII when the user clicks on the button 
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        'this subroutine is used to display LVIII in the text box when the user clicks on the button
        TextBox1.Text = "LVIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "58"
        voice.Speak(Stest)      'say LVIII when the user clicks on the button 
    End Sub

    ''' <summary>
    ''' 59 is LIX, 50 + (10 - 1).
    ''' </summary>
    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        'this subroutine is used to display LIX in the text box when the user clicks on the button
        TextBox1.Text = "LIX"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "59"
        voice.Speak(Stest)      'say LIX when the user clicks on the button 
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        'this subroutine is used to display LX in the text box when the user clicks on the button
        TextBox1.Text = "LX"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "60"
        voice.Speak(Stest)      'say LX when the user clicks on the button 
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        'this subroutine is used to display LXI in the text box when the user clicks on the button
        TextBox1.Text = "LXI"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "61"
        voice.Speak(Stest)      'say LXI when the user clicks on the button 
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        'this subroutine is used to display LXII in the text box when the user clicks on the button
        TextBox1.Text = "LXII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "62"
        voice.Speak(Stest)      'say LXII when the user clicks on the button 
    End Sub

    ''' <summary>
    ''' 63 is LXIII, 50 + 10 + 1 + 1 + 1, the last number handled on this part of the screen.
    ''' </summary>
    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        'this subroutine is used to display LXIII in the text box when the user clicks on the button
        TextBox1.Text = "LXIII"
        Dim voice As Object
        Dim Stest As String
        voice = CreateObject("Sapi.Spvoice")           'refer to SAPI voice

        Stest = "63"
        voice.Speak(Stest)      'say LXIII when the user clicks on the button 
    End Sub

End Class
