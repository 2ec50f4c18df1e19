''' <summary>
''' A timed multiplication quiz level using factors 0 to 5. Start draws the first pair and starts
''' the countdown. Each Next press grades the typed answer against the correct-answer box, updates
''' the score or miss count, and draws a new pair. Five misses show the fifth picture and switch to
''' PracticeMakesPerfect, while twenty correct answers move on to TimesTables7. Button1 resets the
''' counters, the timer text and the pictures for another try.
''' </summary>
Public Class TimesTables6
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub TimesTables6_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        StartButton.Enabled = True : ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False : Timer1.Start() : ButtonNext.Enabled = True : StartButton.Enabled = False

        ' Next(0, 6) excludes its upper bound, so each factor is 0 to 5.
        Label1.Text = MyRand.Next(0, 6).ToString
        Label3.Text = MyRand.Next(0, 6).ToString

        ' The label texts are converted to numbers implicitly, so "3" and "4" give 12, which is
        ' stored as text for grading.
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' The check compares text, so an answer like "07" counts as wrong against "7".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim sound As New System.Media.SoundPlayer
            sound.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav")
            sound.Load()
            sound.Play()
        End If

        ' Each miss shows one more picture, and only the exact counts 1 to 5 match.
        If IncorrectAnswers.Text = "1" Then
            PictureBox1.Show()
        End If
        If IncorrectAnswers.Text = "2" Then
            PictureBox2.Show()
        End If
        If IncorrectAnswers.Text = "3" Then
            PictureBox3.Show()
        End If
        If IncorrectAnswers.Text = "4" Then
            PictureBox4.Show()
        End If
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            TimesTables7.Show()
            Me.Hide()

        End If
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)
        Label1.Text = MyRand.Next(0, 6).ToString
        Label3.Text = MyRand.Next(0, 6).ToString
        ' The answer is recomputed after the new factors are drawn, so the next grading matches
        ' the pair on screen.
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' Disabling Next ends answering when the countdown reaches zero, and Start stays disabled
        ' until Button1 resets it.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' This restores the countdown to 90 ticks, but the timer itself only restarts when Start
        ' is pressed.
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
End Class
