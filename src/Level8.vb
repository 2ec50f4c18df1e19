''' <summary>
''' A timed subtraction quiz: Start draws two random operands and keeps their difference in
''' CorrectAnswerTextBox, while Timer1 counts TimerTextBox1 down once per tick. Each Next click
''' scores the typed answer, reveals one picture per miss and draws a new pair. Five misses open
''' PracticeMakesPerfect and 20 correct answers open Level9. Scores and the countdown live only in
''' control text, converted to numbers implicitly, and Button1 resets them.
''' </summary>
Public Class Level8

    ''' <summary>
    ''' One generator shared by Start and Next, so every operand pair comes from the same sequence.
    ''' </summary>
    Private MyRand As New Random
    Private Sub Level8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Me.PictureBox1.Hide()
        Me.PictureBox2.Hide()
        Me.PictureBox3.Hide()
        Me.PictureBox4.Hide()
        Me.PictureBox5.Hide()

    End Sub

    Dim Random As Integer
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False


        ' Exact text comparison, so an answer such as "05" or " 5" counts as a miss.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text is converted to a number, incremented and written back, so "3" becomes "4".
            Me.IAmScore.Text = Me.IAmScore.Text + 1
        Else
            Me.IncorrectAnswers.Text = Me.IncorrectAnswers.Text + 1
            Dim sp As System.Media.SoundPlayer = New System.Media.SoundPlayer
            sp.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sp.Load()
            sp.Play()

        End If

        ' The pictures accumulate: this handler never hides one, so after three misses pictures 1
        ' to 3 are all visible.
        If Me.IncorrectAnswers.Text = "1" Then
            PictureBox1.Show()
        End If

        If Me.IncorrectAnswers.Text = "2" Then
            PictureBox2.Show()
        End If

        If Me.IncorrectAnswers.Text = "3" Then
            PictureBox3.Show()
        End If

        If Me.IncorrectAnswers.Text = "4" Then
            PictureBox4.Show()
        End If

        If Me.IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Me.Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Checked after the increment, so play stops on exactly the twentieth correct answer.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
        End If

        If IAmScore.Text = "20" Then
            Dim Voice As Object, Says, Speed As String
            Voice = CreateObject("Sapi.Spvoice")
            Says = "u have passed"
            Speed = "5"
            Voice.Speak(Says)
            MsgBox("Level complete please go to next level")
            Level9.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next's upper bound is exclusive, giving 80 to 299 and 1 to 78, so the difference is
        ' always between 2 and 298; for example 150 and 40 give 110.
        Label1.Text = MyRand.Next(80, 300).ToString
        Label3.Text = MyRand.Next(1, 79).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(80, 300).ToString
        Label3.Text = MyRand.Next(1, 79).ToString
        CorrectAnswerTextBox.Text = Label1.Text - Label3.Text
        Level6.Close()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = Me.TimerTextBox1.Text - 1
        ' At zero only Next is disabled; Start stays off until Button1 resets the form.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.IAmScore.Text = "0"
        Me.IncorrectAnswers.Text = "0"
        Me.TimerTextBox1.Text = "90"
        Me.StartButton.Enabled = True
        Me.PictureBox1.Hide()
        Me.PictureBox2.Hide()
        Me.PictureBox3.Hide()
        Me.PictureBox4.Hide()
        Me.PictureBox5.Hide()

    End Sub
End Class
