''' <summary>
''' A timed addition quiz. StartButton starts Timer1 and draws two numbers from 0 to 3 into Label1
''' and Label3, and stores their sum in CorrectAnswerTextBox. Each ButtonNext click compares the
''' typed answer with that stored sum, adds to the score or to the wrong count (playing a sound on a
''' miss), reveals one warning label per miss, and then draws a new pair. Five misses switch to
''' PracticeMakesPerfect, and twenty correct answers switch to Addition5. Timer1 counts
''' TimerTextBox1 down, and Button1 resets everything so Start can be pressed again.
''' </summary>
Public Class Addition4
    ''' <summary>
    ''' One generator is shared by every draw on the form.
    ''' </summary>
    Dim MyRand As New System.Random
    Dim Random As Integer
    ''' <summary>
    ''' Hides the warning labels and the other level forms, so only this level is visible.
    ''' </summary>
    Private Sub Addition4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        Me.WindowState = FormWindowState.Maximized

        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        Addition3.Hide()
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

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is a plain string comparison, so "4" matches but " 4" or "04" counts as a miss.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Counters live in label text, and the implicit conversion turns "3" + 1 into 4.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim MySound As New System.Media.SoundPlayer
            MySound.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            MySound.Load()
            MySound.Play()

        End If
        ' Labels accumulate: after the third miss, Label9 through Label11 are all showing.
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

        ' Hiding the form does not end this handler, so the checks and the new draw below still
        ' run.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        ' The score must equal exactly "20", which is reached one step at a time.
        If IAmScore.Text = "20" Then

            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition5.Show()
            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 4) excludes 4, so each number is 0 to 3 and sums range from 0 to 6. For example,
        ' 2 and 3 store "5".
        Label1.Text = MyRand.Next(0, 4).ToString
        Label3.Text = MyRand.Next(0, 4).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick subtracts one, so "90" becomes 89.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' At zero, answers can no longer be submitted until Button1 resets the quiz.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        MathsTestForKids.Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 4).ToString
        Label3.Text = MyRand.Next(0, 4).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    ''' <summary>
    ''' Resets the counters, the countdown and the warning labels, but leaves the current pair in
    ''' place until Start draws a new one.
    ''' </summary>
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
