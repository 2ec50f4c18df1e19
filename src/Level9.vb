Public Class Level9
    Dim MyRand As New Random
    Dim Random As Integer
 
    Private Sub Level9_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized

        Me.PictureBox1.Hide()
        Me.PictureBox2.Hide()
        Me.PictureBox3.Hide()
        Me.PictureBox4.Hide()
        Me.PictureBox5.Hide()


    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click

        ' Start stays disabled once answering has begun, so the countdown cannot be restarted
        ' mid-run.
        StartButton.Enabled = False

        ' The match is on exact text, so an answer like " 420" or "420.0" counts as wrong even
        ' when the number is right.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Both counters live only in their label text and are read back through CDbl for each
            ' update.
            IAmScore.Text = CDbl(IAmScore.Text) + 1
        Else
            IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1

            ' adds sound to incorrect answer
            Dim mysound45 As New Media.SoundPlayer()
            mysound45.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            mysound45.Load()
            mysound45.Play()

        End If

        ' incorrect answers 
        If IncorrectAnswers.Text = "1" Then

            Me.PictureBox1.Show()

        End If

        If IncorrectAnswers.Text = "2" Then

            Me.PictureBox2.Show()

        End If

        If IncorrectAnswers.Text = "3" Then

            Me.PictureBox3.Show()

        End If

        If IncorrectAnswers.Text = "4" Then

            Me.PictureBox4.Show()

        End If

        If IncorrectAnswers.Text = "5" Then

            Me.PictureBox5.Show()
            Me.Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If


        ' Twenty correct answers end the level: the timer and both buttons are disabled before the
        ' spoken message and the move to Level10.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If

        If IAmScore.Text = "20" Then

            Dim SpVoice As Object
            Dim strText, strPitch As String
            ' Late-bound COM call to the Windows speech voice, resolved at run time.
            SpVoice = CreateObject("Sapi.Spvoice")
            strText = "u have passed"
            strPitch = "5"
            SpVoice.Speak(strText)

            MsgBox("Level complete please go to next level")
            Level10.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)

        ' makes the question have bigger numbers depending on the level

        Label1.Text = MyRand.Next(120, 600).ToString
        Label3.Text = MyRand.Next(1, 118).ToString
        ' The expected answer is the difference, so 450 and 30 give 420.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) - CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(120, 600).ToString
        Label3.Text = MyRand.Next(1, 118).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) - CDbl(Label3.Text)

        Level7.Close()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' One is subtracted per tick, and reaching exactly 0 stops answering.
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' resets scores to zero and hides pictures
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the 90-tick countdown so Start can begin a fresh run.
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()


    End Sub
End Class
