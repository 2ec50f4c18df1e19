''' <summary>
''' Runs Module1.Main and checks that its output is seventeen lines which, once sorted, spell A to Q
''' once each.
''' </summary>
Public Class LettersTests
    Inherits Screens

    <Fact>
    Public Sub PrintsEachLetterFromAToQOnce()
        Dim lines = Spoken(AddressOf Module1.Main).Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(17, lines.Length)
        Assert.Equal("ABCDEFGHIJKLMNOPQ", String.Concat(lines.OrderBy(Function(letter) letter)))
    End Sub
End Class
