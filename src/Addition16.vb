Public Class Addition16
    Dim MyRand As Random = New Random
    Dim Random As Integer
    ''' <summary>
    ''' Maximizes the form and hides the five wrong-answer markers along with every other level form
    ''' listed, so only this level shows when it opens.
    ''' </summary>
    Private Sub Addition16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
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
        ' The box holds the seconds left as text and is converted to a number, decremented and
        ' written back each tick; at "0" the countdown stops and Next is disabled, ending the
        ' round.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Scores the current answer, updates the miss markers, checks whether the round has ended,
    ''' then deals the next question.
    ''' </summary>
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This compares the two texts as strings, so "07" typed against a correct "7" counts as
        ' wrong.
        If UserAnswerTextBox.text = CorrectAnswerTextBox.text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim soundPlayer = New Media.SoundPlayer
            soundPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            soundPlayer.Load()
            soundPlayer.Play()
        End If
        ' Each miss count shows one more marker, and none is hidden again until Button1 resets, so
        ' after three misses Label9 to Label11 are all visible.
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
        ' The fifth miss stops the countdown and switches to the PracticeMakesPerfect form.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        ' Twenty correct answers end the level and open Addition17; the statements below still run
        ' after the hide.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition17.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.text = Label1.Text * Label3.Text

        ' Next(0, 16) returns 0 through 15, so a question like 7 and 9 gives the sum 16 and the
        ' largest possible sum is 30.
        Label1.Text = MyRand.Next(0, 16).ToString
        Label3.Text = MyRand.Next(0, 16).ToString
        CorrectAnswerTextBox.text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    ''' <summary>
    ''' Locks the time box so it can't be edited during the countdown, starts the timer and deals
    ''' the first question.
    ''' </summary>
    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 16).ToString
        Label3.Text = MyRand.Next(0, 16).ToString
        CorrectAnswerTextBox.text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    ''' <summary>
    ''' Restores 90 seconds and zero counts and re-enables Start, but leaves the current question as
    ''' it is.
    ''' </summary>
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
