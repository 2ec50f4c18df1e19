''' <summary>
''' A timed quiz that shows two random numbers below 3000 and asks for their sum. Start begins a
''' countdown and deals the first pair. Each Next click grades the typed answer against the hidden
''' correct answer, updates the score or mistake count, then deals a new pair. Counts and time live
''' as control text and are converted implicitly for arithmetic. Five mistakes switch to
''' PracticeMakesPerfect, twenty correct answers switch to Addition4000, and Button1 resets the
''' counters so Start can be used again.
''' </summary>
Public Class Addition3000
    Dim MyRand As New Random
    Dim Random As Integer

    ''' <summary>
    ''' Opens maximized and hides the five mistake markers (Label9 to Label13) along with every
    ''' Addition object listed, so only this level is visible.
    ''' </summary>
    Private Sub Addition3000_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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
        Addition4000.Hide()
    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False
        ' This is a plain text comparison, so an answer with spaces or a leading zero counts as
        ' wrong even if its value matches.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            ' VB converts the text to a number and back, so "7" becomes "8".
            IAmScore.Text = IAmScore.Text + 1
        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            Dim wrong As System.Media.SoundPlayer
            wrong = New System.Media.SoundPlayer()
            ' The sound file is expected beside the running program; SoundPlayer.Load throws if it
            ' cannot be found.
            wrong.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            wrong.Load()
            wrong.Play()

        End If

        ' The mistake count rises by one at a time, so each marker appears once and in order.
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


        ' The fifth mistake ends the round by stopping the countdown and handing over to the
        ' practice form.
        If IncorrectAnswers.Text = "5" Then

            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        ' The score rises in steps of one, so it reaches exactly "20".
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("You have just passed one of the hardest levels, just one more to go and you can call yourself a master")
            Addition4000.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 3000) returns 0 to 2999, so sums range from 0 to 5998; for example, 1200 and 845
        ' give 2045.
        Label1.Text = MyRand.Next(0, 3000).ToString()
        Label3.Text = MyRand.Next(0, 3000).ToString()
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text) 'Correct Answer is being filled and is the total value after the addition.

        UserAnswerTextBox.Text = ""


    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click  'Start button will start the timer which will initialise the start of the test

        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 3000).ToString()
        Label3.Text = MyRand.Next(0, 3000).ToString()
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text) 'Correct Answer is being filled and is the total value after the addition.


    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one from the displayed time, for example "100" becomes "99".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' Once time runs out, Next is disabled and Start stays disabled, so only Button1 can begin
        ' a new round.
        If TimerTextBox1.Text = "0" Then

            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Resets the score, mistakes and time to their starting text and hides the markers again so
    ''' Start can run a fresh round.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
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
