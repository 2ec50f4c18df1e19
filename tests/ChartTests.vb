''' <summary>
''' Opens the Roman numeral and times-table chart forms through the Screens helpers and clicks their
''' controls. The tests check the text each click shows, the phrase it speaks, and that Label5 opens
''' Multiplication.
''' </summary>
Public Class ChartTests
    Inherits Screens

    <Fact>
    Public Sub RomanNumeralButtonsShowTheNumeralAndSpeakTheNumber()
        Dim form = Open("RomanNumerals")
        For Each shown In {(Number:="4", Numeral:="IV"), (Number:="9", Numeral:="IX"), (Number:="27", Numeral:="XXVII")}
            Dim button = form.Controls.OfType(Of Button)().Single(Function(b) b.Text = shown.Number)
            Assert.Equal(shown.Number, Spoken(Sub() Click(button)).Trim())
            Assert.Equal(shown.Numeral, Read(form, "TextBox1"))
        Next
    End Sub

    <Fact>
    Public Sub TimesTablesChartCellsSpeakTheirFacts()
        Dim form = Open("TimesTablesChart")
        ' Button133 and Button2 read facts from different tables, so each is checked by its exact
        ' phrase rather than by its number.
        Assert.Equal("1 times 1 = 1", Spoken(Sub() Click(form, "Button133")).Trim())
        Assert.Equal("7 times 2 = 14", Spoken(Sub() Click(form, "Button2")).Trim())
    End Sub

    <Fact>
    Public Sub TimesTablesChartOpensMultiplication()
        Dim form = Open("TimesTablesChart")
        Click(form, "Label5")
        Assert.True(My.MyProject.Forms.Multiplication.Visible)
    End Sub
End Class
