''' <summary>
''' Runs a timed subtraction drill on a maximized form. Start deals a question and starts a
''' countdown; each Next click grades the typed answer, bumps the right or wrong tally and deals the
''' next question. All state lives in control text, which VB converts implicitly for arithmetic.
''' Five wrong answers switch to PracticeMakesPerfect, twenty right ones announce a pass and open
''' Level3, and Button1 resets tallies, timer and images.
''' </summary>
Public Class Level2
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Level2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        WindowState = FormWindowState.Maximized

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click

        ' Locks the countdown box so the user cannot edit the remaining time.
        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' Next excludes its upper bound, so the first number is 10 to 19 and the second 1 to 8,
        ' giving differences from 2 to 18.
        Label1.Text = MyRand.Next(10, 20).ToString

        Label3.Text = MyRand.Next(1, 9).ToString


        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' Counts down once per tick; at "0" answering is disabled, so a 90-second reset allows 90
        ' ticks.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' Compares as strings, so "07" or a trailing space counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1 ' adds 1 each go when correct !
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1  ' adds 1 each go when incorrect !


            ' sounds required here
            Dim soundplayer As New System.Media.SoundPlayer
            ' The sound file is expected beside the executable.
            soundplayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            soundplayer.Load()
            soundplayer.Play()

        End If

        ' One picture appears per wrong answer, up to five.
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

            ' Late-bound COM speech call, which needs Option Strict Off.
            Dim SpeakThis = CreateObject("Sapi.Spvoice")
            Dim StrToSpeak = "u have passed"

            SpeakThis.Speak(StrToSpeak)
            MsgBox("Level complete please go to next level")

            Level3.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text


        Label1.Text = MyRand.Next(10, 20).ToString


        Label3.Text = MyRand.Next(1, 9).ToString


        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

        ' Clears the entry for the next question.
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the countdown start; Start must be clicked again.
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

End Class
