''' <summary>
''' Runs a timed addition drill. Start draws two numbers from 0 to 99 and stores their sum as the
''' expected answer. Each press of Next scores the typed answer, reveals one more strike label per
''' wrong answer and deals a new pair. The timer counts the text box down and locks Next at zero.
''' Five misses open PracticeMakesPerfect, twenty correct answers open Addition110, and Button1
''' resets the counters so Start can be pressed again.
''' </summary>
Public Class Addition100
    Dim MyRand As New System.Random
    Dim Random As Integer

    Private Sub Addition100_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Hides the five strike labels and the other level forms, so that only this form shows at
        ' start.
        WindowState = FormWindowState.Maximized
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Addition10.Hide()
        Addition11.Hide()

        Addition12.Hide()
        Addition13.Hide()
        Addition14.Hide()
        Addition15.Hide()
        Addition16.Hide()
        Addition17.Hide()
        Addition18.Hide()
        Addition19.Hide()
        Addition20.Hide()
        Addition21.Hide()
        Addition22.Hide()
        Addition23.Hide()
        Addition24.Hide()
        Addition25.Hide()
        Addition26.Hide()
        Addition27.Hide()
        Addition28.Hide()
        Addition29.Hide()
        Addition30.Hide()
        Addition31.Hide()
        Addition32.Hide()
        Addition33.Hide()
        Addition40.Hide()
        Addition50.Hide()
        Addition60.Hide()
        Addition70.Hide()
        Addition80.Hide()
        Addition90.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This compares text, so a sum stored as "57" matches "57" but not "057" or "57.0".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Late binding turns the label text into a number, adds one and stores the result back
            ' as text, so "3" becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else : IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim myPlayer As New System.Media.SoundPlayer()
            myPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            myPlayer.Load()
            myPlayer.Play()
        End If

        ' Exactly one branch matches each count, so each wrong answer reveals one more label. The
        ' labels stay visible until Button1 hides them.
        If IncorrectAnswers.Text = "1" Then
            Label9.Show()
        End If

        If IncorrectAnswers.Text = "2" Then
            Label10.Show()
        End If
        If IncorrectAnswers.Text = "3" Then
            Label11.Show()
        End If
        If IncorrectAnswers.Text = "4" Then
            Label12.Show()
        End If
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Both end checks run after scoring, and a new pair is still dealt below even when the
        ' form has just been hidden.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition110.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        ' Next(0, 100) returns 0 to 99, so sums range from 0 to 198. For example, 37 and 58 give
        ' "95".
        Label1.Text = MyRand.Next(0, 100).ToString
        Label3.Text = MyRand.Next(0, 100).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ("")

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        ' Locks the timer box, so the countdown starts from whatever value it shows now.
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 100).ToString
        Label3.Text = MyRand.Next(0, 100).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = (TimerTextBox1.Text) - 1

        ' The test is for exactly "0", so the countdown stops after 90 ticks when it starts from
        ' Button1's value of 90.
        If TimerTextBox1.Text = "0" Then

            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        Timer1.Stop()
    End Sub
End Class
