''' <summary>
''' Checks how two quiz screens score, by reading the numbers shown in Label1 and Label3 and then
''' answering or choosing from them. The addition test answers each question with the true sum and
''' checks after every answer that IAmScore equals the number of answers given. The higher-or-lower
''' test reopens its screen until the first number is larger, then checks that only the Higher
''' choice earns the point.
''' </summary>
Public Class ScoringTests
    Inherits Screens

    <Fact>
    Public Sub AdditionScoresTheSumOfTwoDigitNumbers()
        Dim form = Open("Addition120")
        Click(form, "StartButton")
        Dim answered = 0
        Do
            Dim left = CInt(Read(form, "Label1")), right = CInt(Read(form, "Label3"))
            Answer(form, CStr(left + right))
            answered += 1
            Assert.Equal(CStr(answered), Read(form, "IAmScore"))
            ' Stop once both numbers have two digits; otherwise the loop ends after 19 answers.
            If left >= 10 AndAlso right >= 10 Then Exit Do
        Loop While answered < 19
    End Sub

    <Theory>
    <InlineData("HigherButton", "1", "0")>
    <InlineData("LowerButton", "0", "1")>
    Public Sub HigherOrLowerJudgesTheChoiceForThePairShown(choice As String, score As String, incorrect As String)
        Dim form As Form
        Do
            form = Open("HigherThan")
            Click(form, "StartButton")
            ' With Label1 larger, Higher is right, so Higher expects score 1 and Lower expects one
            ' incorrect answer.
            If CInt(Read(form, "Label1")) > CInt(Read(form, "Label3")) Then Exit Do
            form.Close()
        Loop
        Click(form, choice)
        Click(form, "ButtonNext")
        Assert.Equal(score, Read(form, "IAmScore"))
        Assert.Equal(incorrect, Read(form, "IncorrectAnswers"))
    End Sub
End Class
