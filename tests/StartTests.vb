''' <summary>
''' Checks that every screen property of My.Forms opens visible, one theory case each, and that
''' Addition3 counts a right answer.
''' </summary>
Public Class StartTests
    Inherits Screens

    Public Shared Iterator Function ScreenNames() As IEnumerable(Of Object())
        For Each screen In GetType(My.MyProject.MyForms).GetProperties()
            Yield New Object() {screen.Name}
        Next
    End Function

    <Theory, MemberData(NameOf(ScreenNames))>
    Public Sub EveryScreenOpens(name As String)
        Assert.True(Open(name).Visible)
    End Sub

    <Fact>
    Public Sub Addition3ScoresARightAnswer()
        Dim form = Open("Addition3")
        Click(form, "StartButton")
        ' The right answer is copied from the screen's hidden correct-answer box.
        AnswerRight(form)
        Assert.Equal("1", Read(form, "IAmScore"))
        Assert.Equal("0", Read(form, "IncorrectAnswers"))
    End Sub
End Class
