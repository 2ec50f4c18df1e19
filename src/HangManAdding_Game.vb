' Runs a timed addition quiz in which a hangman picture loses a piece for each wrong answer. Start
' draws two operands and stores their sum as text. Each Next click grades the typed answer by
' string match, updates the score or the miss count, and draws a new pair. Timer1 counts down and
' disables Next at zero. Five misses open PracticeMakesPerfect, twenty correct answers open
' Addition21, and Button1 resets the form.
Imports System.Media
Public Class HangManAdding_Game

    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click


        StartButton.Enabled = False
        ' This is a plain string comparison, so "019" or " 19" is graded wrong even when its
        ' number is right.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text is converted to a number before the addition, so "3" + 1 gives 4.
            IAmScore.Text = IAmScore.Text + 1
        Else


            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            Dim PlayMySound As New SoundPlayer
            PlayMySound.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            PlayMySound.Load()
            PlayMySound.Play()

        End If
        ' Misses one to four each hide one more picture, and the fifth miss hides the last one and
        ' ends play.
        If IncorrectAnswers.Text = "1" Then
            PictureBox2.Hide()
        End If
        If IncorrectAnswers.Text = "2" Then
            PictureBox3.Hide()
        End If
        If IncorrectAnswers.Text = "3" Then
            PictureBox4.Hide()
        End If
        If IncorrectAnswers.Text = "4" Then
            PictureBox5.Hide()
        End If
        If IncorrectAnswers.Text = "5" Then
            Timer1.Stop()
            PictureBox6.Hide()
            ButtonNext.Enabled = "False"
            Dim v, text
            v = CreateObject("Sapi.Spvoice")
            text = "u loose"
            v.Speak(text)
            PracticeMakesPerfect.Show()
        End If

        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition21.Show()
            Me.Hide()

        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 20) never returns 20, so each operand is 0 to 19. For example, 7 and 12 store
        ' "19".
        Label1.Text = MyRand.Next(0, 20).ToString
        Label3.Text = MyRand.Next(0, 20).ToString


        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub HangManAdding_Game_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click

        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 20).ToString
        Label3.Text = MyRand.Next(0, 20).ToString


        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' This takes one off per tick, and play stops only when the text equals "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        PictureBox3.Hide()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Start must be clicked again after this, because it enables Start but does not restart
        ' Timer1.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        ButtonNext.Enabled = True
        StartButton.Enabled = True
        PictureBox2.Show()
        PictureBox3.Show()
        PictureBox4.Show()
        PictureBox5.Show()
        PictureBox6.Show()
    End Sub
End Class
