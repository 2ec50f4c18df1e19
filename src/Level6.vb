''' <summary>
''' A timed subtraction quiz form: each question shows two random numbers in Label1 and Label3, and
''' their difference is kept in CorrectAnswerTextBox as the expected answer. ButtonNext compares the
''' user's entry with it, adds to the score or the miss count, reveals one picture per miss and
''' draws the next question. Timer1 counts TimerTextBox1 down and disables ButtonNext at zero. Five
''' misses open PracticeMakesPerfect, and a score of 20 opens Level7.
''' </summary>
Public Class Level6

    Private Sub Level6_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text converts implicitly, so "3" + 1 stores "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim Play1 As New System.Media.SoundPlayer
            Play1.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            Play1.Load()
            Play1.Play()
        End If

        ' Each picture shows only when the miss count equals its number exactly, so pictures build
        ' up one per miss.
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

        ' The fifth miss ends the level here and hands over to the practice form.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Me.Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' The score is compared as text, so it must read exactly "20".
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If

        If IAmScore.Text = "20" Then
            Dim obj, str, num
            obj = CreateObject("Sapi.Spvoice")
            str = "u have passed"
            num = "5"
            obj.Speak(str)
            MsgBox("Level complete please go to next level")
            Level7.Show()
            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Random.Next excludes its upper bound, so Label1 is 50–134 and Label3 is 1–48, and the
        ' difference is at least 2.
        Label1.Text = MyRand.Next(50, 135).ToString
        Label3.Text = MyRand.Next(1, 49).ToString


        ' For example, 100 and 30 give an expected answer of "70".
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()

        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(50, 135).ToString
        Label3.Text = MyRand.Next(1, 49).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

        Level4.Close()
    End Sub
    Private MyRand As New Random
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' Each tick takes one from the displayed count, so "90" reaches "0" after 90 ticks.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then

            Timer1.Stop()
            ButtonNext.Enabled = False

        End If

    End Sub
    Private Random As Integer
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Resets the score, the misses, the countdown and the pictures, and re-enables Start for a
        ' new attempt.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
End Class
