''' <summary>
''' A timed addition quiz: Start draws two random operands, shows them and stores their sum as the
''' expected answer, then starts the countdown. Next grades the typed answer against that sum,
''' updates the correct and incorrect tallies, and draws a new pair. Five wrong answers hand over to
''' PracticeMakesPerfect and twenty right ones advance to Addition23, hiding this form either way.
''' Button1 restores the tallies and time so Start can be pressed again.
''' </summary>
Public Class Addition22
    'Use randomise class
    Dim MyRand As New Random
    Dim Random As Integer
    ''' <summary>
    ''' Only the five wrong-answer markers and the other level forms are hidden here, so this form
    ''' is the only level left on screen.
    ''' </summary>
    Private Sub Addition22_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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
        Addition16.Hide()
        Addition17.Hide()
        Addition18.Hide()
        Addition19.Hide()
        Addition20.Hide()
        Addition21.Hide()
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

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, decremented and stored back, so "90" becomes "89";
        ' the stop check then compares text, so it fires only on exactly "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' Answers are compared as text, so a typed "07" does not match an expected "7".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            'sound effect
            Dim effect As New System.Media.SoundPlayer
            effect.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            effect.Load()
            effect.Play()
        End If
        ' Each wrong answer from one to five reveals one more marker label, so the markers show
        ' how many mistakes remain.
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
        ' Scoring is checked after the mistake branch, so reaching twenty moves on only if the
        ' fifth mistake has not already left the form.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition23.Show()
            Me.Hide()
        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The upper bound of Next is exclusive, so each operand is 0 to 21 and the sum is 0 to 42,
        ' e.g. 7 and 15 give "22".
        Label1.Text = MyRand.Next(0, 22).ToString
        Label3.Text = MyRand.Next(0, 22).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()

        ' Disabling the countdown box keeps the user from editing the remaining time while it
        ' runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 22).ToString
        Label3.Text = MyRand.Next(0, 22).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Resetting stops the timer and sets the time back to 90 seconds' worth of ticks, and Start is
    ''' re-enabled so the next round redraws its operands.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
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
