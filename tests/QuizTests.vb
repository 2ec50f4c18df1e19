''' <summary>
''' Plays the quiz forms through the Screens helpers, always pressing StartButton before answering.
''' The tests then check scores, mistake counts and which form is shown next. Five mistakes hide the
''' quiz form and show PracticeMakesPerfect, and twenty right answers on Level1 open Level2.
''' </summary>
Public Class QuizTests
    Inherits Screens

    <Fact>
    Public Sub AdditionCountsMistakesAndSendsTheFifthToPractice()
        Dim form = Open("Addition4")
        Click(form, "StartButton")
        AnswerWrong(form)
        Assert.Equal("1", Read(form, "IncorrectAnswers"))
        Assert.True(Find(form, "Label9").Visible)
        ' The expected answer is rebuilt from the two operand labels, so 3 and 4 give "7". After a
        ' wrong answer, the correct sum must be shown and the user's box emptied.
        Assert.Equal(CStr(CDbl(Read(form, "Label1")) + CDbl(Read(form, "Label3"))), Read(form, "CorrectAnswerTextBox"))
        Assert.Equal("", Read(form, "UserAnswerTextBox"))
        ' The first mistake was already made above, so 2 To 5 brings the total to five.
        For mistake = 2 To 5
            AnswerWrong(form)
        Next
        Assert.True(My.MyProject.Forms.PracticeMakesPerfect.Visible)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub LastSubtractionLevelSendsTheFifthMistakeToPracticeAndKeepsRunning()
        Dim form = Open("Level10")
        Click(form, "StartButton")
        For mistake = 1 To 5
            AnswerWrong(form)
        Next
        Assert.True(My.MyProject.Forms.PracticeMakesPerfect.Visible)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub SubtractionPassesOnTheTwentiethRightAnswer()
        Dim form = Open("Level1")
        Click(form, "StartButton")
        For question = 1 To 19
            AnswerRight(form)
        Next
        CloseTheNextMessage()
        Dim heard = Spoken(Sub() AnswerRight(form))
        Assert.Equal("u have passed", heard.Trim())
        Assert.True(My.MyProject.Forms.Level2.Visible)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub TimesTablePickerOpensLevelFourWhichScores()
        Dim picker = Open("Multiplication")
        Click(picker.Controls.Cast(Of Control)().Single(Function(c) c.Text = "No more than 4"))
        Dim form As Form = My.MyProject.Forms.TimesTable4
        Assert.True(form.Visible)
        Click(form, "StartButton")
        Assert.Equal(CStr(CDbl(Read(form, "Label1")) * CDbl(Read(form, "Label3"))), Read(form, "CorrectAnswerTextBox"))
        AnswerRight(form)
        Assert.Equal("1", Read(form, "IAmScore"))
    End Sub

    <Fact>
    Public Sub DivisionScoresTheQuotientRoundedToTwoPlaces()
        Dim form = Open("DivisionLevel1")
        Click(form, "StartButton")
        For question = 1 To 19
            ' Math.Round to 2 places turns 7 / 3 into 2.33, so each of the 19 answers given
            ' matches the quotient at two places.
            Answer(form, CStr(Math.Round(CDbl(Read(form, "Label1")) / CDbl(Read(form, "Label3")), 2)))
        Next
        Assert.Equal("19", Read(form, "IAmScore"))
    End Sub

    <Fact>
    Public Sub ResetPutsTheCountersBack()
        Dim form = Open("Level3")
        Click(form, "StartButton")
        AnswerRight(form)
        AnswerWrong(form)
        ' Setting the timer box to 42 makes the reset visibly restore 90, rather than leave an
        ' untouched value.
        Find(form, "TimerTextBox1").Text = "42"
        Click(form, "Button1")
        Assert.Equal("0", Read(form, "IAmScore"))
        Assert.Equal("0", Read(form, "IncorrectAnswers"))
        Assert.Equal("90", Read(form, "TimerTextBox1"))
        Assert.True(Find(form, "StartButton").Enabled)
    End Sub
End Class
