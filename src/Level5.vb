Public Class Level5
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Level5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click 'this bit is checking the answer , if the user has clicked her pc is checking to see if the numbers match
        StartButton.Enabled = False

        ' This compares text, so an answer typed as "05" or with spaces counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            'if the up amswer typed in matches the correct answer it will change the score one up
            IAmScore.Text = IAmScore.Text + 1
        Else
            ' The label text is turned into a number, increased and written back, so "2" becomes
            ' "3".
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' this bit is playing a sound
            Dim myFirstSoundPlayer As New System.Media.SoundPlayer()
            myFirstSoundPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            myFirstSoundPlayer.Load()
            myFirstSoundPlayer.Play()


        End If
        ' These checks run after right answers too, and a picture once shown stays shown until
        ' Reset.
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
        ' Hiding the form does not leave this method, so the score check and the next question
        ' below still run.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Hide()
        End If

        ' The score rises by one per click, so it always passes through exactly "20".
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

            StartButton.Enabled = False

        End If

        If IAmScore.Text = "20" Then
            Dim MyVoice As Object
            MyVoice = CreateObject("Sapi.Spvoice")
            Dim Hello As String
            Hello = "u have passed"

            MyVoice.Speak(Hello)


            MsgBox("Level complete please go to next level")
            Level6.Show()
            Me.Hide()

        End If
        'if is saying if the score of the correct questions reaches 20 then it stops the timer and it sets buton to not be used


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        'by pressig the next button the form will set the label sum questions to a new random question
        Label1.Text = MyRand.Next(35, 80).ToString
        ' Next excludes its upper bound, so the first number is 35 to 79 and the second is 1 to
        ' 33. The answer is always positive, from 2 (35 - 33) to 78 (79 - 1).
        Label3.Text = MyRand.Next(1, 34).ToString
        'this next bit is setting the correct answer on the second textbox by subtracting the two labels
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""
    End Sub
    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        'if start button if clicked then will start the timer, enable the next button and disable the start button
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(35, 80).ToString
        Label3.Text = MyRand.Next(1, 34).ToString
        'this makes the label 3 = to a random question
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text

        Level3.Close()

    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick 'this part of the code ON labels that was set the timer to tick every sec and -1 and when text = 0 stop 

        ' With the one-second interval, 90 ticks take the text from "90" to "0".
        TimerTextBox1.Text = (TimerTextBox1.Text) - 1

        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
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
