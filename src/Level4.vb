''' <summary>
''' A timed subtraction drill on one form. Start picks two random numbers, shows them in Label1 and
''' Label3, stores their difference in CorrectAnswerTextBox and starts Timer1, which lowers
''' TimerTextBox1 by one on each tick. Each Next click compares the typed answer with the stored one
''' as text, adds one to the score or to the mistake count, then draws a new question. Five mistakes
''' open PracticeMakesPerfect, and a score of 20 opens Level5. Button1 resets the counters, the
''' timer text and the pictures so that Start can be pressed again.
''' </summary>
Public Class Level4
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Level4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        ' The pictures start hidden, and each one is shown when the mistake count reaches its
        ' number.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub


    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        Dim sp As New System.Media.SoundPlayer

        'check whether answer is correct and calculte score

        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The count is kept only as text: it is parsed, incremented and written back, so "3"
            ' becomes "4", which the exact string checks below rely on.
            IAmScore.Text = CDbl(IAmScore.Text) + 1
        Else
            IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1
        End If

        'if answer is incorrect show pictures and play sound

        If IncorrectAnswers.Text = "1" Then
            PictureBox1.Show()
            sp.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sp.Load()
            sp.Play()
        End If

        If IncorrectAnswers.Text = "2" Then
            PictureBox2.Show()
            sp.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sp.Load()
            sp.Play()
        End If

        If IncorrectAnswers.Text = "3" Then
            PictureBox3.Show()
            sp.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sp.Load()
            sp.Play()
        End If

        If IncorrectAnswers.Text = "4" Then
            PictureBox4.Show()
            sp.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sp.Load()
            sp.Play()
        End If

        ' The fifth mistake also stops the countdown and hands over to PracticeMakesPerfect,
        ' hiding this form.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            sp.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sp.Load()
            sp.Play()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If


        If IAmScore.Text = "20" Then
            Dim voice As Object, instruction As String
            ' The SAPI voice is created late-bound through COM, and Speak returns after speaking
            ' by default, so the message box follows the speech.
            voice = CreateObject("Sapi.Spvoice")
            instruction = "u have passed"
            voice.Speak(instruction)

            MsgBox("Level complete please go to next level")
            Level5.Show()
            Me.Hide()
        End If
        'calculate next question


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(25, 65) gives 25 to 64 and Next(1, 24) gives 1 to 23, so the difference is always
        ' between 2 and 63, never negative; for example, 40 and 7 store 33.
        Label1.Text = MyRand.Next(25, 65).ToString
        Label3.Text = MyRand.Next(1, 24).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

        'delete  answer from last question
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        'start count down
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        'calculate quesion 

        Label1.Text = MyRand.Next(25, 65).ToString
        Label3.Text = MyRand.Next(1, 24).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        'destroy previous form
        Level2.Close()
    End Sub

    ''' <summary>
    ''' Each tick lowers the remaining count by one.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'timer counts down from 90
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1

        'if timer gets to 0, stop timer and disable next button

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ' Answers can't be scored again until Button1 re-enables Start and Start re-enables
            ' this button.
            ButtonNext.Enabled = False

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' The countdown begins again from 90 on the next Start.
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub
End Class
