' Runs a timed subtraction drill. Start draws two random operands and stores their difference as
' the expected answer; each Next click checks the typed answer against it, updates the correct or
' wrong counter, then draws a new pair. Counters are kept as label text, converted implicitly for
' arithmetic and compared as strings. Each wrong answer reveals one more picture, and the fifth
' opens PracticeMakesPerfect. Twenty correct answers open Level2, the timer reaching zero disables
' Next, and Button1 resets everything for another attempt.
Imports System.Media
Public Class Level1

    ''' <summary>
    ''' One generator is reused for every draw, so successive operands come from the same sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        Dim Sapi As Object
        Dim saywhat As String
        StartButton.Enabled = False
        ' The answers are compared as text, so "07" counts as wrong when 7 is expected.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            Dim myObject As New SoundPlayer

            'Open your sound file
            myObject.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")

            ' This is a bonus. .Load Will force the file to be loaded
            myObject.Load()

            ' Now to play the soundfile
            myObject.Play()
        End If

        ' The miss count is compared as text, so each picture appears when the counter reaches
        ' that exact value.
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
            Hide()
        End If

        ' Reaching exactly 20 stops the timer and locks both buttons before the completion step
        ' below.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If

        If IAmScore.Text = "20" Then
            Sapi = CreateObject("Sapi.Spvoice")

            saywhat = "u have passed"

            Sapi.Speak(saywhat)
            MsgBox("Level complete please go to next level")
            Level2.Show()
            Hide()

        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The upper bound of Next is exclusive, so the first operand is 10 to 14 and the second is
        ' 1 to 7, giving answers from 3 to 13; for example, 12 and 5 give 7.
        Label1.Text = MyRand.Next(10, 15).ToString
        Label3.Text = MyRand.Next(1, 8).ToString

        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Level1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(10, 15).ToString
        Label3.Text = MyRand.Next(1, 8).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted implicitly, decremented and written back, and Next is disabled
        ' once it reads 0.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If

    End Sub

    Private Sub IncorrectAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncorrectAnswers.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the 90-tick countdown; StartButton must be clicked again to restart the timer.
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
End Class
