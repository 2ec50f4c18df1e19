''' <summary>
''' Runs a timed drill of adding two random whole numbers. Start draws the first pair and starts
''' Timer1. Each Next click scores the typed answer against the sum held in CorrectAnswerTextBox,
''' reveals another mistake label after a wrong answer, and draws a new pair. Score, mistakes and
''' countdown are stored only as control text and converted implicitly for arithmetic. A fifth
''' mistake hides this form and shows PracticeMakesPerfect; twenty correct answers, or the countdown
''' reaching zero, disables Next, and Button1 resets the run.
''' </summary>
Public Class Addition4000

    ''' <summary>
    ''' One generator serves both Start and Next, so every pair comes from the same sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    ''' <summary>
    ''' Label9 to Label13 start hidden so Next can reveal them one per mistake.
    ''' </summary>
    Private Sub Addition4000_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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
    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' The answers are compared as strings, so "0012" or a trailing space counts as wrong even
        ' when the number matches.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            ' Relies on implicit conversion: "3" plus 1 becomes 4 and is stored back as "4".
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
            Dim WrongAnswer As New System.Media.SoundPlayer
            ' The sound file is looked for next to the application; Load reads it before Play
            ' starts.
            WrongAnswer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            WrongAnswer.Load()
            WrongAnswer.Play()

        End If

        ' Labels stay shown until reset, so markers accumulate: three mistakes leave Label9 to
        ' Label11 visible.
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

        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Whizz you have beaten my system I would love it if you took a screen shot and emailed it to me" & vbCrLf & "so I could put it up on my site to show others it can be done.")
        End If

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


        ' The upper bound is exclusive, so each term is 0 to 3999 and a sum is 0 to 7998.
        Label1.Text = MyRand.Next(0, 4000).ToString
        Label3.Text = MyRand.Next(0, 4000).ToString
        ' For example, "1500" and "2750" give 4250, stored as the text "4250".
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click

        ' Locks the countdown box so it cannot be edited while Timer1 counts it down.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 4000).ToString
        Label3.Text = MyRand.Next(0, 4000).ToString


        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text -= 1
        ' The countdown text goes "1" then "0", and Next is disabled at that point.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Stops the timer and re-enables Start, which draws a fresh pair and restarts the
        ' countdown from 100.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "100"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        StartButton.Enabled = True
        Timer1.Stop()

    End Sub

End Class
