''' <summary>
''' Runs a timed quiz on products of two operands from 0 to 7, keeping its operands, answer, tallies
''' and countdown as control text. Load disables Next until StartButton starts Timer1 and draws a
''' question, and each Next click then scores the typed answer and draws the next one. Five wrong
''' answers lead to PracticeMakesPerfect, twenty right ones to TimesTables9, and Button1 resets the
''' tallies and the countdown to 90.
''' </summary>
Public Class TimesTables8
    Dim MyRand As New Random
    Dim Random As Integer
   

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The box's text is converted to a number, decremented, and written back, so "90" becomes
        ' "89".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This is a string comparison, so a typed "07" fails against an expected "7".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim PlaySoundforme As New System.Media.SoundPlayer
            PlaySoundforme.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav")
            PlaySoundforme.Load()
            PlaySoundforme.Play()

        End If

        ' Each exact wrong count reveals its own picture, and earlier pictures stay shown, so they
        ' read as a running tally.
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
        ' At twenty right answers the quiz stops, and after OK on the message TimesTables9 appears
        ' while this form is hidden.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")

            TimesTables9.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Each operand is 0 to 7, because the upper bound of Random.Next is exclusive.
        Label1.Text = MyRand.Next(0, 8).ToString
        Label3.Text = MyRand.Next(0, 8).ToString

        ' For example, "6" and "7" multiply to 42, stored as "42"; products here reach at most 49.
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub


    Private Sub TimesTables8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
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
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 8).ToString
        Label3.Text = MyRand.Next(0, 8).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
       
    End Sub

  
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Timer1 is not stopped or started here, so a running countdown continues from 90.
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
End Class
