' Presents a clickable times-table chart that reads facts aloud through the Windows speech engine
' and links to other forms. Loading maximizes the window. After that each handler stands alone,
' with no shared state and no required call order. Each button handler creates a new SAPI voice
' through late-bound COM and has it speak one fixed sentence: either a fact from the 1 or 2 table,
' or a bare number from 2 to 7. Three label handlers open other forms through their default
' instances without closing this one.
Partial Public Class TimesTablesChart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are declared WithEvents so that Handles clauses can bind to them, because a control
    ''' named in a Handles clause must be a WithEvents field of the class.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

    Private Sub TimesTablesChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs in Load, before the form is first shown, so the chart opens at full screen
        ' size. The user can still restore or resize it afterwards.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Every handler in this form follows the same three steps: create a voice, set the text, and
    ''' speak it. The text is a literal and is not computed, so any product is spoken exactly as
    ''' written. For example, this handler always says 1 times 1 = 1.
    ''' </summary>
    Private Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click

        ' The variable has no type, so sp is an Object and every member access on it, such as
        ' Speak, is resolved at run time. This requires Option Strict to be off, and a misspelt
        ' member fails only when the button is clicked.
        Dim sp
        Dim a As String
        ' CreateObject looks up the SAPI voice's COM ProgID on every click. If the speech
        ' component is not registered, the call throws, and with no handler here the exception
        ' escapes the click event. Nothing is reused between clicks, so each press pays the
        ' creation cost.
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 1 = 1")
        ' Speak is called with text only, so SAPI's default flags apply and the call is
        ' synchronous. The handler, and with it the UI thread, waits until the sentence has been
        ' spoken, and further clicks are processed only afterwards.
        sp.Speak(a)

    End Sub

    Private Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 2 = 2")
        sp.Speak(a)
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 3 = 3")
        sp.Speak(a)
    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 4 = 4")
        sp.Speak(a)
    End Sub

    ''' <summary>
    ''' The button that triggers a handler is set only by its Handles clause, not by the number in
    ''' its name. Here Button1 speaks the 1 times 5 fact, and Button72 speaks 2 times 5. Check the
    ''' Handles clause before editing a spoken sentence.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 5 = 5")
        sp.Speak(a)
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 6 = 6")
        sp.Speak(a)
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 7 = 7")
        sp.Speak(a)
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 8 = 8")
        sp.Speak(a)
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 9 = 9")
        sp.Speak(a)
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 10 = 10")
        sp.Speak(a)
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 11 = 11")
        sp.Speak(a)
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("1 times 12 = 12")
        sp.Speak(a)
    End Sub

    ''' <summary>
    ''' The handlers from here through Button168 speak a single number, from 2 through 7, instead of
    ''' a product.
    ''' </summary>
    Private Sub Button173_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button173.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2")
        sp.Speak(a)
    End Sub

    Private Sub Button134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button134.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2  times 1 = 2")
        sp.Speak(a)
    End Sub

    Private Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 2 = 4")
        sp.Speak(a)
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 3 = 6")
        sp.Speak(a)
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 4 = 8")
        sp.Speak(a)
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 5 = 10")
        sp.Speak(a)
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 6 = 12")
        sp.Speak(a)
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 7 = 14")
        sp.Speak(a)
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 8 = 16")
        sp.Speak(a)
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 9 = 18")
        sp.Speak(a)
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 10 = 20")
        sp.Speak(a)
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 11 = 22")
        sp.Speak(a)
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("2 times 12 = 24")
        sp.Speak(a)
    End Sub

    Private Sub Button172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button172.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("3")
        sp.Speak(a)
    End Sub

    Private Sub Button171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button171.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("4")
        sp.Speak(a)
    End Sub

    Private Sub Button170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button170.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("5")
        sp.Speak(a)
    End Sub

    Private Sub Button169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button169.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("6")
        sp.Speak(a)
    End Sub

    Private Sub Button168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button168.Click
        Dim sp
        Dim a As String
        sp = CreateObject("Sapi.Spvoice")
        a = ("7")
        sp.Speak(a)
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Addition3 is used as a default form instance. Show opens it modelessly, so this chart
        ' stays open and usable. Repeated clicks reuse the same instance while it exists, and a
        ' closed default instance is recreated on its next access.
        Addition3.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' The Multiplication form is opened with the same default-instance pattern.
        Multiplication.Show()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' Level1 is opened the same way, and none of the three label handlers hides or closes this
        ' chart.
        Level1.Show()
    End Sub
End Class
