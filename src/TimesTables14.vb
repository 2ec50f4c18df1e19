' Runs one timed multiplication round. Start picks two random factors and stores their product as
' the expected answer. Each Next click grades the typed answer against it and draws new factors,
' while the timer counts a text box down until Next is locked. Score and mistake counts are kept
' as label text and converted to numbers implicitly when incremented. Five mistakes hide this form
' and show PracticeMakesPerfect, twenty correct answers move on to TimesTables15, and Button1
' resets the counters for another try.
Option Explicit On

Public Class TimesTables14


    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The box text is converted to a number, decremented and written back, so it must hold a
        ' whole number. The countdown ends only when the text is exactly "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()
        TimesTables13.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' Random.Next excludes its upper bound, so each factor is 0 to 13; for example, 7 and 12
        ' give an expected answer of 84.
        Label1.Text = MyRand.Next(0, 14).ToString
        Label3.Text = MyRand.Next(0, 14).ToString

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This compares text, not numbers, so "084" or "84 " typed against "84" is graded wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim sndPlayer As System.Media.SoundPlayer
            sndPlayer = New System.Media.SoundPlayer
            sndPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav")
            sndPlayer.Load()
            sndPlayer.Play()

        End If

        ' Each mistake count from 1 to 5 reveals one more picture, and the pictures stay visible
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

        ' On the fifth mistake the countdown stops and the round ends.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()

            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' The score must equal exactly "20" to finish the level.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            TimesTables15.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        Label1.Text = MyRand.Next(0, 14).ToString
        Label3.Text = MyRand.Next(0, 14).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub TimesTables14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StartButton.Enabled = True
        ButtonNext.Enabled = False

        WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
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

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Resets the countdown to 90 ticks; Start must be clicked again to draw a new question and
        ' restart the timer.
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub
End Class
