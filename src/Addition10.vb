''' <summary>
''' Runs one timed addition quiz level. StartButton starts the countdown and poses a first question:
''' two random digits whose sum goes into CorrectAnswerTextBox. Each ButtonNext click marks the
''' typed answer against that stored sum, updates the right and wrong counters, checks whether the
''' level is won or lost, and then poses a new question. Timer1 counts TimerTextBox1 down and stops
''' answering at zero. Button1 resets the counters and timer so the level can be replayed.
''' </summary>
Public Class Addition10

    ''' <summary>
    ''' This one generator supplies the digits for both StartButton and ButtonNext questions.
    ''' </summary>
    Dim MyRand As New Random ' This creates an instance of the random class

    Dim Random As Integer

    Private Sub Addition10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The warning labels and every other level form start hidden, so only this form is
        ' visible.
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

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        ' Start stays disabled once answering begins; only Button1 turns it back on.
        StartButton.Enabled = False

        ' The texts are compared as strings, so the answer must match the stored sum exactly (7
        ' matches 7, but 07 does not). The stored sum belongs to the question on screen, because a
        ' new question is made only further down.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then ' checks answer

            ' The string counter is converted to a number, raised by one and written back as text,
            ' for example "3" becomes "4".
            IAmScore.Text += 1

        Else

            IncorrectAnswers.Text += 1

            Dim Sound As New System.Media.SoundPlayer

            Sound.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")

            Sound.Load()
            Sound.Play()

        End If

        ' One warning label appears for each wrong answer. On the third miss the count reads "3"
        ' and Label11 appears; Label9 and Label10 are still showing from earlier misses.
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

        ' A fifth miss ends the level and sends the player to PracticeMakesPerfect.
        If IncorrectAnswers.Text = "5" Then

            Label13.Show()


            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        ' The score rises by one per correct answer, so it reaches exactly "20". This form then
        ' closes and Addition11, the next level, is shown.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete " & vbCrLf & "please go to next level")
            Addition11.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) * CDbl(Label3.Text))

        ' Next(0, 10) gives 0 to 9, so sums run from 0 to 18. For example 4 and 7 store "11".
        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(0, 10).ToString

        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) + CDbl(Label3.Text))

        ' Clearing the box gets it ready for the new question.
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The box text is read as a number and lowered by one each tick, for example "90" becomes
        ' "89".
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1


        ' At zero the countdown stops and further answers are blocked until Button1 resets the
        ' level.
        If TimerTextBox1.Text = "0" Then

            Timer1.Stop()


            ButtonNext.Enabled = False


        End If

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()

        ' The countdown box is disabled so the player cannot edit the remaining time.
        TimerTextBox1.Enabled = False

        Timer1.Start()

        ButtonNext.Enabled = True

        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(0, 10).ToString


        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) + CDbl(Label3.Text))

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        AdditionTable.Show()

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        HangManAdding_Game.Show()
    End Sub

    ''' <summary>
    ''' Hides this form, the other level forms and the multiple-choice form, and closes the hangman
    ''' game.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click


        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Me.Hide()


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

        HangManAdding_Game.Close()

        MultipleChoiceAddition40.Hide()

        Additionvb.Hide()

    End Sub

    ''' <summary>
    ''' Resets the score, wrong count and warnings, and sets the timer back to 90. The timer then
    ''' waits for Start.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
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
