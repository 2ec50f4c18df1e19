''' <summary>
''' Runs a timed addition drill whose two operands range from 0 to 29, keeping the score, the
''' mistake count and the countdown as text in controls. Start closes the Multiplication form,
''' starts Timer1 and poses the first question. Each Next click grades the typed answer and poses
''' another question. Five mistakes lead to PracticeMakesPerfect, twenty correct answers lead to
''' Addition31, and the countdown reaching zero disables Next. Button1 resets the counters and sets
''' the clock to 90 so Start can be pressed again.
''' </summary>
Public Class Addition30
    Private MyRand As New System.Random
    Private Random As Integer

    ''' <summary>
    ''' Maximizes the window and hides the five mistake labels along with every other level form, so
    ''' only this level stays visible.
    ''' </summary>
    Private Sub Addition30_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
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
    ''' Disables Start so a running round can't be restarted partway through. Answers are compared
    ''' as strings, so typing "07" for a correct answer of 7 counts as wrong.
    ''' </summary>
    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text += 1
        Else
            IncorrectAnswers.Text += 1
            Dim Player As System.Media.SoundPlayer = New System.Media.SoundPlayer()
            Player.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")

            Player.Load()
            Player.Play()

        End If

        ' The mistake count has already been updated above, so the label matching the new count is
        ' revealed. Earlier labels stay visible until Button1 hides them.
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
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()


        End If

        ' Reaching exactly 20 correct answers moves on to Addition31. The steps below still pose a
        ' new question on this now hidden form.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition31.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 30) excludes 30, so each operand is 0 to 29. For example, operands of 12 and 7
        ' store an answer of 19.
        Label1.Text = MyRand.Next(0, 30).ToString
        Label3.Text = MyRand.Next(0, 30).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick lowers the shown count by one through implicit numeric conversion. The round
        ' stops only when the text becomes exactly "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()

        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        'Display the updated random numbers 
        Label1.Text = MyRand.Next(0, 30).ToString
        Label3.Text = MyRand.Next(0, 30).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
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
