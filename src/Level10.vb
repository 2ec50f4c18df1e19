''' <summary>
''' Runs a timed subtraction drill. StartButton starts Timer1 and deals the first problem, and each
''' ButtonNext click grades the typed answer against CorrectAnswerTextBox and then deals the next
''' problem. The score and error counts are kept as text and converted implicitly for arithmetic.
''' Each wrong answer shows one more picture, and the fifth hands off to PracticeMakesPerfect, while
''' twenty correct answers open Master1.
''' </summary>
Public Class Level10
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Level10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' The comparison is on text, so an answer with extra spaces or leading zeros counts as
        ' wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            'correct increment score 
            IAmScore.Text = IAmScore.Text + 1

        Else
            'incorrect increment IncorrectAnswers
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            'Add sound for incorrect answer
            Dim SP = New System.Media.SoundPlayer
            SP.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            SP.Load()
            SP.Play()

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

        ' On the fifth error this form is hidden, not closed, so its state stays until Button1
        ' resets it.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()

            Timer1.Stop()

            PracticeMakesPerfect.Show()

            Me.Hide()
        End If

        If IAmScore.Text = "20" Then

            'Next level
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False

            MsgBox("Level complete please go to next level")
            Master1.Show()
        End If

        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        'Puts numbers in label1 and label3 randomly 
        Label1.Text = (MyRand.Next(125, 800)).ToString
        Label3.Text = (MyRand.Next(1, 123)).ToString
        CorrectAnswerTextBox.Text = (Label1.Text) - (Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        'Puts numbers in label1 and label3 randomly 
        Label1.Text = (MyRand.Next(125, 800)).ToString
        Label3.Text = (MyRand.Next(1, 123)).ToString

        CorrectAnswerTextBox.Text = (Label1.Text) - (Label3.Text)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' Ends only on exactly "0". Each tick converts the displayed text to a number and
        ' subtracts one.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Button1 does not stop Timer1, so a running countdown keeps ticking from 90.
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()


    End Sub
End Class
