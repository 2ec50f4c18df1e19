''' <summary>
''' Runs a timed addition quiz on a maximized form. Start draws two operands, stores their sum as
''' the expected answer, starts the countdown timer and enables Next. Each Next click compares the
''' typed answer with that sum as text, counts a right or wrong answer, reveals one more label per
''' wrong answer, then draws a new pair and clears the input. A fifth wrong answer opens
''' PracticeMakesPerfect, a score of 20 opens Addition60, and the timer disables Next when it
''' reaches 0. Score, wrong answers and countdown are all kept in control Text and converted
''' implicitly when used as numbers.
''' </summary>
Public Class Addition50

    ''' <summary>
    ''' One generator serves both Start and Next; Next(0, 50) excludes its upper bound.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer


    Private Sub Addition50_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        WindowState = FormWindowState.Maximized
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Addition10.Hide()
        Addition11.Hide()
        Addition12.Hide()
        Addition13.Hide()
        Addition14.Hide()
        Addition15.Hide()
        Addition16.Hide()
        Addition17.Hide()
        Addition18.Hide()
        Addition19.Hide()
        Addition20.Hide()
        Addition21.Hide()
        Addition22.Hide()
        Addition23.Hide()
        Addition24.Hide()
        Addition25.Hide()
        Addition26.Hide()
        Addition27.Hide()
        Addition28.Hide()
        Addition29.Hide()
        Addition30.Hide()
        Addition31.Hide()
        Addition32.Hide()
        Addition33.Hide()
        Addition40.Hide()
        Addition60.Hide()
        Addition70.Hide()
        Addition80.Hide()
        Addition90.Hide()
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()

    End Sub


    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        'Stops User From Restarting The Test
        StartButton.Enabled = False


        'If user inputs correct answer program checks this and adds 1 to score
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The score text is converted to a number, incremented and written back, so "3"
            ' becomes "4"; the box must already hold a number.
            IAmScore.Text += 1

            'If User inputs wrong answer program adds 1 to incorrect answers and plays computer phrase

        Else
            IncorrectAnswers.Text += 1
            ' A new player is made for each wrong answer, and the sound is skipped when the file
            ' is absent from the application folder.
            Dim Randomize24 As New System.Media.SoundPlayer
            Randomize24.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")

            If System.IO.File.Exists(Randomize24.SoundLocation) Then
                Randomize24.Load()
                Randomize24.Play()
            End If
        End If

        'reveals lables one by one as user gets questions wrong
        If IncorrectAnswers.Text = "1" Then
            Label9.Show()
        End If

        If IncorrectAnswers.Text = "2" Then
            Label10.Show()
        End If

        If IncorrectAnswers.Text = "3" Then
            Label11.Show()
        End If

        If IncorrectAnswers.Text = "4" Then
            Label12.Show()
        End If

        If IncorrectAnswers.Text = "5" Then
            ' Only the exact text "5" triggers this, which stops the countdown before leaving the
            ' form.
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Hide()
        End If

        'if user gets to score of 20 they can move on
        If IAmScore.Text = "20" Then
            ' The score is tested as the text "20", so it triggers only on reaching exactly that
            ' value.
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition60.Show()
            Hide()
        End If
        'Creates Answer
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        'Creates random addition sum
        Label1.Text = MyRand.Next(0, 50).ToString
        ' With operands 17 and 25 the stored answer becomes "42", and the answer box must hold
        ' exactly "42" to score.
        Label3.Text = MyRand.Next(0, 50).ToString
        'Creates Answer
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        'Clears UserAnswerTextBox
        UserAnswerTextBox.Text = ""


    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Disabling the countdown box keeps its value from being edited while the timer runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False


        'pick random number between 0 and 49
        Label1.Text = MyRand.Next(0, 50).ToString
        Label3.Text = MyRand.Next(0, 50).ToString
        'Creates Answer
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick converts the text, subtracts 1 and stores it again, so "60" becomes "59".
        TimerTextBox1.Text -= 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub

End Class
