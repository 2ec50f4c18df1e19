''' <summary>
''' A timed multiplication drill form. Start picks two random factors into Label1 and Label3 and
''' stores their product in CorrectAnswerTextBox. Next compares the typed answer with that product
''' and keeps the right and wrong counts as label text. Each wrong answer shows one more picture;
''' five wrong answers open PracticeMakesPerfect, and twenty right ones open TimesTables16. Timer1
''' counts down TimerTextBox1, and Button1 puts the counters and timer back to their starting
''' values.
''' </summary>
Public Class TimesTables15

    ''' <summary>
    ''' One generator is kept for the form's lifetime and supplies every factor picked by Start and
    ''' Next.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer




    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is a text comparison, so an answer with extra spaces or a leading zero counts as
        ' wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Late binding turns the label text into a number, adds one and stores it back as
            ' text, for example "3" becomes "4".
            IAmScore.Text = IAmScore.Text + 1
        Else
            'Since it is not correct add a point to the incorect answers label.
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim sp As New System.Media.SoundPlayer

            ' The sound file is looked up in the application's base directory.
            Dim location As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav")
            sp.SoundLocation = location
            sp.Load()
            sp.Play()

        End If

        ' The checks need exact counts, so each miss reveals only the picture for that count.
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
        ' The fifth miss stops the countdown and moves to the practice form.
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

            TimesTables16.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text


        ' The upper bound of Next is exclusive, so each factor is 0 to 14, giving products up to
        ' 196.
        Label1.Text = MyRand.Next(0, 15).ToString

        Label3.Text = MyRand.Next(0, 15).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        UserAnswerTextBox.Text = ""


    End Sub

    Private Sub TimesTables15_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StartButton.Enabled = True
        ButtonNext.Enabled = False
        WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
        TimesTable4.Hide()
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
        TimesTables16.Hide()
        TimesTables17.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' The countdown box is locked while the timer runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        'To give the labels a random number
        Label1.Text = MyRand.Next(0, 15).ToString
        Label3.Text = MyRand.Next(0, 15).ToString


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is treated as a number, so "90" becomes "89" on each tick.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' At zero, Next is disabled, so no further answers are scored until Button1 and Start are
        ' used.
        If TimerTextBox1.Text = "0" Then

            Timer1.Stop()
            ButtonNext.Enabled = False


        End If
    End Sub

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
