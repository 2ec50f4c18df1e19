''' <summary>
''' Runs a timed division quiz: Start begins the countdown and draws two random numbers, keeping
''' their quotient rounded to two places as text. Each Next click scores the typed answer against
''' that text, counts it right or wrong, and draws a new pair. Twenty correct answers show
''' Addition11 and hide this form, and the countdown reaching zero disables Next.
''' </summary>
Public Class DivisionLevel1

    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' Compares strings, so the answer must match the rounded text exactly: 7 / 3 is stored as
        ' 2.33, and 2.330 counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CDbl(IAmScore.Text) + 1
        Else
            IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1

        End If
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete " & vbCrLf & "please go to next level")

            Addition11.Show()
            Me.Hide()
        End If


     
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)
        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(1, 10).ToString
        CorrectAnswerTextBox.Text = Math.Round(CDbl(Label1.Text) / CDbl(Label3.Text), 2)

        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 10).ToString
        ' The divisor starts at 1, so the division never hits zero.
        Label3.Text = MyRand.Next(1, 10).ToString
        CorrectAnswerTextBox.Text = Math.Round(CDbl(Label1.Text) / CDbl(Label3.Text), 2)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub


    Private Sub DivisionLevel1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
