Public Class Addition3
    ''' <summary>
    ''' One shared generator supplies every operand, both on Start and after each answer.
    ''' </summary>
    Dim MyRand As Random = New Random
    Dim Random As Integer
    ''' <summary>
    ''' On load the five mistake markers (Label9 to Label13) and the other level forms are hidden,
    ''' so only this level is on screen.
    ''' </summary>
    Private Sub Addition3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()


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
        Addition50.Hide()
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
    ''' <summary>
    ''' Grades the current question, updates the tallies, checks for the end of the level, then
    ''' deals the next question. The answer is compared as text, so "03" does not match "3".
    ''' </summary>
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = (CDbl(IAmScore.Text)) + 1
        Else
            IncorrectAnswers.Text = (CDbl(IncorrectAnswers.Text)) + 1

            'sound for a wrong answer
            Dim game_sound As New System.Media.SoundPlayer()
            ' The sound file is looked for beside the executable and played only if it exists.
            game_sound.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            If System.IO.File.Exists(game_sound.SoundLocation) Then
                game_sound.Load()
                game_sound.Play()
            End If
        End If

        ' Each count shows exactly one marker, and earlier markers stay visible. For example, a
        ' third mistake shows Label11 while Label9 and Label10 remain shown.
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
        ' A fifth mistake ends the round, stops the clock and switches to the PracticeMakesPerfect
        ' form.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        ' Twenty correct answers end this level and open Addition4.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition4.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = (CDbl(Label1.Text)) * (CDbl(Label3.Text))
        ' Next(0, 3) returns 0, 1 or 2, so each sum is between 0 and 4. For example, operands 2
        ' and 1 give the expected text "3".
        Label1.Text = MyRand.Next(0, 3).ToString()
        Label3.Text = MyRand.Next(0, 3).ToString()
        CorrectAnswerTextBox.Text = (CDbl(Label1.Text)) + (CDbl(Label3.Text))
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Counts down one per tick. From the reset value of 90, the clock reaches "0" after 90
        ' ticks and then blocks further answers.
        TimerTextBox1.Text = (CDbl(TimerTextBox1.Text)) - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Start must come before Next, because it sets the first operands and expected answer that
    ''' Next grades against.
    ''' </summary>
    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimesTablesChart.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 3).ToString
        Label3.Text = MyRand.Next(0, 3).ToString
        CorrectAnswerTextBox.Text = (CDbl(Label1.Text)) + (CDbl(Label3.Text))
    End Sub

    ''' <summary>
    ''' Opens the addition reference table.
    ''' </summary>
    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        AdditionTable.Show()

    End Sub

    ''' <summary>
    ''' Resets the level: zero tallies, a 90-tick clock, hidden markers and Start enabled again. The
    ''' operands on screen are left unchanged.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        IAmScore.Text = "0"

        IncorrectAnswers.Text = "0"

        TimerTextBox1.Text = "90"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        StartButton.Enabled = True
        Timer1.Stop()

    End Sub
End Class
