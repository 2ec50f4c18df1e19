''' <summary>
''' Runs a timed subtraction drill: each round shows two random numbers in Label1 and Label3 and
''' stores their difference in CorrectAnswerTextBox for comparison. StartButton starts Timer1 and
''' the first round, ButtonNext scores each answer and deals the next pair, and Timer1 counts
''' TimerTextBox1 down until it reaches zero and blocks further answers. Score, miss count and timer
''' all live as text in controls, converted implicitly when used as numbers. Five misses hand over
''' to PracticeMakesPerfect, twenty correct answers end the level, and Button1 restores the starting
''' state.
''' </summary>
Public Class Master2
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Master2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' Compared as strings, so an answer with spaces or leading zeros counts as a miss.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text is converted to a number, incremented and stored back as text, so "4"
            ' becomes "5".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim player As New System.Media.SoundPlayer
            player.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            player.Load()
            player.Play()
        End If
        ' Each test sees the count after the increment, and pictures shown earlier stay visible
        ' until Button1 hides them.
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

        End If
        If IAmScore.Text = "20" Then
            Dim x, Msg As String, Sapi
            Sapi = CreateObject("Sapi.Spvoice")
            Msg = "u have passed"
            x = "5"
            Sapi.Speak(Msg)
            MsgBox("Level complete you have beaten the system please take a screen shot and email my master he will make it harder :)")

        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next excludes its upper bound, so the first number is 385 to 6999 and the second 1 to
        ' 382, which keeps the difference at least 3.
        Label1.Text = MyRand.Next(+385, +7000).ToString
        Label3.Text = MyRand.Next(+1, +383).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(+385, +7000).ToString
        Label3.Text = MyRand.Next(+1, +383).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        Level9.Close()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' Stops only at exactly "0". After that, StartButton stays disabled until Button1
        ' re-enables it.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        Label1.Text = MyRand.Next(+385, +7000).ToString
        Label3.Text = MyRand.Next(+1, +383).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
    End Sub
End Class
