''' <summary>
''' Runs one timed times-table level. Start draws two factors from 0 to 15 and stores their product
''' in CorrectAnswerTextBox, and each Next click checks the typed answer against it before drawing a
''' new pair. Timer1 counts TimerTextBox1 down and disables Next at zero. The fifth wrong answer
''' opens PracticeMakesPerfect, and a score of 20 opens TimesTables17. Button1 resets the counters,
''' the countdown and the pictures.
''' </summary>
Public Class TimesTables16

    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub TimesTables16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Next stays disabled until Start has drawn a first question, so there is no answer to
        ' check before then.
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        Me.WindowState = FormWindowState.Maximized

        'Earlier level no longer visible
        TimesTables3.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables15.Hide()
        TimesTables17.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' Disabling the countdown box stops the user from editing the text that Timer1_Tick parses
        ' and decrements.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' The upper bound of Random.Next is exclusive, so each factor falls between 0 and 15.
        Label1.Text = MyRand.Next(0, 16).ToString
        Label3.Text = MyRand.Next(0, 16).ToString
        ' The answer is kept as text and later compared as text, so for 7 times 8 only exactly
        ' "56" scores.
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        Dim IncorrectAnswerTimesTables As System.Media.SoundPlayer


        'update score or play sound for incorrect answer
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' VB converts the label text to a number before adding, so "3" becomes 4 and is
            ' written back as text.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            IncorrectAnswerTimesTables = New System.Media.SoundPlayer
            IncorrectAnswerTimesTables.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav")
            IncorrectAnswerTimesTables.Load()
            IncorrectAnswerTimesTables.Play()


        End If

        ' Each picture appears when the wrong count reaches its own number, one more per mistake.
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
        ' The method carries on after hiding the form, so a new question is still drawn.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        'If score = 20 then next level 
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            TimesTables17.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))
        ' The new pair and its product are set before the user's box is cleared, so the next check
        ' uses this pair.
        Label1.Text = MyRand.Next(0, 16).ToString
        Label3.Text = MyRand.Next(0, 16).ToString
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The text is parsed, decreased by one and written back, so "90" becomes "89" on each
        ' tick.
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' The countdown goes back to 90, but Timer1 only runs again once Start is clicked.
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub
End Class
