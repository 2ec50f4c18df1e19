''' <summary>
''' A timed addition drill in which each question adds two random whole numbers from 0 to 14.
''' StartButton starts Timer1 and draws the first pair, and ButtonNext marks the typed answer, shows
''' another miss marker after each wrong answer and draws a fresh pair. Timer1 counts the time box
''' down and locks ButtonNext at zero. Twenty correct answers move on to Addition16, while five
''' misses open PracticeMakesPerfect. Button1 resets the score, the misses and the timer to 90 so
''' the level can be played again.
''' </summary>
Public Class Addition15


    ''' <summary>
    ''' One generator serves every draw, so consecutive pairs come from a single random sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' Label9 to Label13 are the miss markers, shown one by one in ButtonNext_Click and hidden
        ' again by Button1.
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        ' Hides the other level forms so only this level stays on screen.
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
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, decremented and written back, so it must hold a whole
        ' number.
        TimerTextBox1.Text = (TimerTextBox1.Text - 1)
        ' The timer stops only when the text is exactly "0", so a start value of 90 reaches it
        ' after 90 ticks.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If

    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        Dim MyAud As Media.SoundPlayer
        StartButton.Enabled = False
        ' The answers are compared as exact strings, so "16" matches but " 16" or "016" does not.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = (IAmScore.Text + 1)

        Else
            IncorrectAnswers.Text = (IncorrectAnswers.Text + 1)
            MyAud = New Media.SoundPlayer
            MyAud.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            MyAud.Load()
            MyAud.Play()
        End If
        ' These checks run after the counter has changed, so each marker appears the first time
        ' the miss count reaches its number.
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
            ' The rest of this handler still runs after the form is hidden, including drawing the
            ' next pair.
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition16.Show()
            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 15) excludes 15, so each operand is from 0 to 14.
        Label1.Text = MyRand.Next(0, 15).ToString
        Label3.Text = MyRand.Next(0, 15).ToString


        ' For example, a draw of 7 and 9 stores "16" as the expected answer.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' Locking the time box keeps the player from changing the countdown during play.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 15).ToString
        Label3.Text = MyRand.Next(0, 15).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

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
