''' <summary>
''' A timed multiplication quiz with factors from 0 to 16. Start draws two factors into Label1 and
''' Label3 and keeps their product in CorrectAnswerTextBox, while the timer counts TimerTextBox1
''' down. Each Next press scores the typed answer against that product, then draws a new pair.
''' Scores live as text in IAmScore and IncorrectAnswers. Five misses reveal five pictures and
''' switch to the PracticeMakesPerfect form, and Button1 resets everything for another Start.
''' </summary>
Public Class TimesTables17
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Implicit conversion turns the text into a number and back, so "90" becomes "89".
        TimerTextBox1.Text -= 1
        ' At zero, Next is disabled so no more answers count.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        My.Forms.Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' The upper bound of Next is exclusive, so factors run 0 to 16; 7 and 12 store "84".
        Label1.Text = MyRand.Next(0, 17).ToString
        Label3.Text = MyRand.Next(0, 17).ToString
        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This is a text comparison, so " 84" or "084" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
            Dim Play As New System.Media.SoundPlayer
            Play.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav")
            Play.Load()
            Play.Play()
        End If
        ' The checks run after the increment, so the second miss shows PictureBox2.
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
            My.Forms.PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        If IAmScore.Text = "20" Then
            MsgBox("You have destroyed my system you are the greatest please email me with a screen-shot and I will make it harder :) My website link is on the startup page")
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        ' A fresh pair is drawn even after the fifth miss or the twentieth correct answer.
        Label1.Text = MyRand.Next(0, 17).ToString
        Label3.Text = MyRand.Next(0, 17).ToString
        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Hides the other times-table forms and the miss pictures so that only this quiz is visible.
    ''' </summary>
    Private Sub TimesTables17_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        My.Forms.TimesTables3.Hide()
        My.Forms.TimesTable4.Hide()
        My.Forms.TimesTables5.Hide()
        My.Forms.TimesTables6.Hide()
        My.Forms.TimesTables7.Hide()
        My.Forms.TimesTables8.Hide()
        My.Forms.TimesTables9.Hide()
        My.Forms.TimesTables10.Hide()
        My.Forms.TimesTables11.Hide()
        My.Forms.TimesTables12.Hide()
        My.Forms.TimesTables16.Hide()
        My.Forms.TimesTables15.Hide()
        My.Forms.TimesTables14.Hide()
        My.Forms.TimesTables13.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clears the counts and restores 90 seconds, but the quiz does not run again until Start
        ' is pressed.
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
