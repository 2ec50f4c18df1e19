''' <summary>
''' Runs a timed subtraction drill: Start begins a countdown and poses the first pair, each Next
''' click scores the typed answer against the hidden correct-answer box and poses a new pair, and
''' Button1 resets everything. Scores and seconds are kept as text and converted implicitly for
''' arithmetic. Five wrong answers switch to PracticeMakesPerfect, and twenty right ones switch to
''' Master2.
''' </summary>
Public Class Master1

    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Master1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        ' One picture is revealed per wrong answer, so all start hidden.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is an exact text comparison, so extra spaces or leading zeros in the typed answer
        ' count as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1

            Dim music As New System.Media.SoundPlayer
            music.SoundLocation() = (IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav"))
            music.Load()
            music.Play()

        End If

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

        ' Twenty correct answers end the level, stopping the timer and both buttons before the
        ' spoken message and the move to Master2.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If

        If IAmScore.Text = "20" Then

            Dim voice As Object

            Dim other As String
            voice = CreateObject("Sapi.Spvoice")

            other = "u have passed"

            voice.Speak(other)

            MsgBox("Level complete please go to next level")

            Master2.Show()

            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)

        ' The upper bound of Next is exclusive, so the first number is 130 to 3999 and the second
        ' 1 to 128, and the difference is always positive: 500 and 20 give 480, and the smallest
        ' is 130 - 128 = 2.
        Label1.Text = MyRand.Next(130, 4000).ToString
        Label3.Text = MyRand.Next(1, 129).ToString

        CorrectAnswerTextBox.Text = (Label1.Text) - (Label3.Text)

        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()

        ButtonNext.Enabled = True

        StartButton.Enabled = False

        Label1.Text = MyRand.Next(130, 4000).ToString
        Label3.Text = MyRand.Next(1, 129).ToString

        CorrectAnswerTextBox.Text = (Label1.Text) - (Label3.Text)

        Level8.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Once the countdown reaches 0, Next is disabled, so no further answers are scored.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If (TimerTextBox1.Text = "0") Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This resets to 90 seconds and re-enables Start, which a Next click disables.
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

        TimerTextBox1.Text = "90"
        StartButton.Enabled = True

        Label1.Text = MyRand.Next(130, 4000).ToString
        Label3.Text = MyRand.Next(1, 129).ToString

        CorrectAnswerTextBox.Text = (Label1.Text) - (Label3.Text)
    End Sub

End Class
