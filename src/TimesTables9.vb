''' <summary>
''' Runs one timed multiplication quiz level. Start draws two random factors and stores their
''' product in CorrectAnswerTextBox, and each Next click grades the typed answer against it, updates
''' the score or miss count, and draws a new pair. Scores and misses are kept as label text and
''' incremented through Visual Basic's implicit string-to-number conversion. The Timer1 countdown
''' disables Next when it reaches zero, five misses switch to PracticeMakesPerfect, and twenty
''' correct answers switch to TimesTables10. Button1 resets the counters, the 90-second clock and
''' the miss pictures so Start can be pressed again.
''' </summary>
Public Class TimesTables9
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub TimesTables9_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The countdown text is converted to a number, lowered by one and written back, so it must
        ' hold a whole number; the stop check then matches the text "0" exactly.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' Disabling the box keeps the player from editing the countdown while it runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' The upper bound of Next is exclusive, so each factor is 0 to 8; for example, 7 and 8
        ' give a stored answer of 56.
        Label1.Text = MyRand.Next(0, 9).ToString
        Label3.Text = MyRand.Next(0, 9).ToString

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' The comparison is on raw text, so "56" matches but " 56" or "056" counts as a miss.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim MyPlayer As New Media.SoundPlayer
            MyPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav")
            MyPlayer.Load()
            MyPlayer.Play()
        End If

        ' One picture appears per miss and the earlier ones stay visible, so the row grows until
        ' Button1 hides them.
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

        ' After the form hides, the method keeps running and still prepares a new question below.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If


        ' Twenty correct answers end the level even if time remains on the countdown.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            TimesTables10.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Draw the next pair, store its product, then clear the answer box for the next attempt.
        Label1.Text = MyRand.Next(0, 9).ToString
        Label3.Text = MyRand.Next(0, 9).ToString

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        UserAnswerTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Only the counters, countdown text and pictures are reset; Start draws a fresh pair when
    ''' pressed again.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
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
