Public Class Level7
    ''' <summary>
    ''' Supplies both operands for every question, shared by StartButton_Click and ButtonNext_Click.
    ''' </summary>
    Private MyRand As New Random()
    Dim Random As Integer

    ''' <summary>
    ''' Maximizes the form and hides the five pictures, which are revealed one per wrong answer.
    ''' </summary>
    Private Sub Level7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' Compares the texts as strings, so the typed answer must match the stored answer
        ' character for character.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text is converted to a number, incremented and stored back as text.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            'sound error
            Dim mysound As New System.Media.SoundPlayer
            mysound.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav") 'this plays
            mysound.Load()
            mysound.Play()

        End If
        ' Each miss count shows its own picture; pictures from earlier misses stay visible.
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
        ' A fifth miss stops the clock and hands over to PracticeMakesPerfect, but the rest of
        ' this handler still runs on the hidden form.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Hide()
        End If


        ' Reaching a score of 20 ends the level by freezing both buttons and the clock.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If
        If IAmScore.Text = "20" Then
            Dim obj As Object
            obj = CreateObject("Sapi.Spvoice")

            Dim Text As String
            Text = "u have passed"

            obj.Speak(Text)
            MsgBox("Level complete please go to next level")

            Level8.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)

        ' The upper bound of Next is exclusive, so the first operand is 70 to 189 and the second
        ' is 1 to 68, keeping the difference positive (150 - 42 = 108).
        Label1.Text = MyRand.Next(70, 190).ToString
        Label3.Text = MyRand.Next(1, 69).ToString
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Locks the timer box and starts the countdown that Timer1_Tick decrements.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False


        Label1.Text = MyRand.Next(70, 190).ToString
        Label3.Text = MyRand.Next(1, 69).ToString
        CorrectAnswerTextBox.Text = (Label1.Text - Label3.Text)

        Level5.Close()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' At zero, answering is blocked until Button1 resets the round.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Restores the starting score, misses and 90 seconds, and re-enables Start.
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
