''' <summary>
''' Runs a timed subtraction drill. Start draws two random numbers and stores their difference as
''' the expected answer. Each Next click scores the typed answer against it and draws a new pair,
''' while a timer counts the seconds box down to zero. Five wrong answers show the fifth picture and
''' switch to PracticeMakesPerfect, and twenty right ones speak a pass message and open Level4.
''' Button1 resets the counts, the seconds and the pictures.
''' </summary>
Public Class Level3
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Level3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This compares text, not numbers, so an answer typed as "07" against "7" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim tempPlayer As New System.Media.SoundPlayer

            tempPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            tempPlayer.Load()
            tempPlayer.Play()
        End If

        ' Each wrong answer reveals one more picture, so after three misses pictures 1 to 3 are
        ' all visible.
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
        ' The score is checked as exact text, so only a score of exactly 20 ends the level.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If

        If IAmScore.Text = "20" Then
            Dim voice As Object
            Dim PassText As String

            voice = CreateObject("Sapi.Spvoice")
            PassText = "u have passed"
            voice.Speak(PassText)
            MsgBox("Level complete please go to next level")
            Level4.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The upper bound of Next is exclusive, so the first number is 10 to 34 and the second is
        ' 1 to 8. Their difference is therefore 2 to 33 and never negative.
        Label1.Text = MyRand.Next(10, 35).ToString
        Label3.Text = MyRand.Next(1, 9).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(10, 35).ToString
        Label3.Text = MyRand.Next(1, 9).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        Level1.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The text is converted to a number and decremented, so a reset value of "90" stops the
        ' timer after ninety ticks.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        ' Re-enabling Start lets a fresh round draw a new pair and restart the timer.
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
End Class
