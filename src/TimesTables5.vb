''' <summary>
''' Runs a timed multiplication quiz with random factors from 0 to 4. StartButton draws the first
''' pair and starts the countdown. Each ButtonNext click checks the typed answer against the product
''' kept in CorrectAnswerTextBox, updates the counters and draws a new pair. Counts are kept as
''' label text and changed through implicit string-number conversion. Five misses lead to
''' PracticeMakesPerfect, and twenty correct answers lead to TimesTables6.
''' </summary>
Public Class TimesTables5
    Private MyRand As New Random
    Private Random As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Converts the text to a number, subtracts one and writes it back; only an exact "0" ends
        ' the round.
        TimerTextBox1.Text -= 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        Me.WindowState = FormWindowState.Maximized
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' Next(0, 5) excludes 5, so factors run 0 to 4; for example, 3 and 4 give an expected
        ' answer of 12.
        Label1.Text = MyRand.Next(0, 5).ToString
        Label3.Text = MyRand.Next(0, 5).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' Exact string match: "12" scores, but " 12" counts as a miss.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
            Dim wrongsound As New System.Media.SoundPlayer()
            wrongsound.SoundLocation = (IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav"))
            wrongsound.Load()
            wrongsound.Play()

        End If
        ' Runs after either branch, so each miss count from 1 to 5 reveals one more picture.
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
        ' Hiding the form does not end this handler, so a new question is still drawn.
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
            MsgBox("Level complete please go to next level")
            TimesTables6.Show()
            Me.Hide()

        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        Label1.Text = MyRand.Next(0, 5).ToString
        Label3.Text = MyRand.Next(0, 5).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub TimesTables5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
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

    ''' <summary>
    ''' Resets the counters, the pictures and a 90 countdown; the timer is started again by
    ''' StartButton.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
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
