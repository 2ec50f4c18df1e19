Public Class Addition17

    ''' <summary>
    ''' One generator for the whole form, so each question draws the next value from the same
    ''' sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Int32
    ''' <summary>
    ''' Hide every other level form so only this level is on screen while it runs.
    ''' </summary>
    Private Sub Addition17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

    'The timer 
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Counts down
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        'When the counter hits 0
        If TimerTextBox1.Text = "0" Then
            'The timer stop
            Timer1.Stop()
            'Button disabled
            ButtonNext.Enabled = False
        End If


    End Sub

    'Next button
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        'The Start button disabled
        StartButton.Enabled = False

        'Checks both the answers to make sure they are correct
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            'if it is correct the score increases
            IAmScore.Text = IAmScore.Text + 1
            'If it is incorrect the incorrect answer count increases and a sound is played
        Else
            ' The label text is converted to a number, added to and stored back as text, so "3"
            ' becomes 4.
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim Player As New System.Media.SoundPlayer
            Player.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            ' Load reads the file before Play, which then plays without blocking the answer
            ' checks.
            Player.Load()
            Player.Play()
        End If

        ' Each mistake count shows one more cross; earlier crosses stay visible until Reset hides
        ' them.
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

        ' The fifth mistake stops the countdown and moves the child to the practice screen.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        'if the score reaches the set amount level will be complete and hide current form
        If IAmScore.Text = "20" Then

            'Counter will stop
            Timer1.Stop()
            'Next will be disabled
            ButtonNext.Enabled = False
            'Start button will be disabled
            StartButton.Enabled = False
            'Message box will apear
            MsgBox("Level complete please go to next level")
            'load next form and hide current form showing that level is complete
            Addition18.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)
        'Random number generator will generate numbers from 0 to 16
        Label1.Text = MyRand.Next(0, 17).ToString
        Label3.Text = MyRand.Next(0, 17).ToString

        CorrectAnswerTextBox.Text = (CDbl(Label1.Text)) + (CDbl(Label3.Text))
        'when next is clicked the previous answer that was stored will be deleted
        UserAnswerTextBox.Text = ""


    End Sub

    'Start button
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()

        'Timer textbox disabled
        TimerTextBox1.Enabled = False

        'Timer will start counting down
        Timer1.Start()

        'Button next enabled
        ButtonNext.Enabled = True

        'Start button disabled
        StartButton.Enabled = False
        'Random number from 0 to 16 
        Label1.Text = MyRand.Next(0, 17).ToString
        Label3.Text = MyRand.Next(0, 17).ToString

        'Correct answer stored on the form
        CorrectAnswerTextBox.Text = (CDbl(Label1.Text)) + (CDbl(Label3.Text))

    End Sub

    ''' <summary>
    ''' Reset puts the score, mistakes, countdown and crosses back to their starting values and lets
    ''' Start be pressed again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        IAmScore.Text = "0"

        IncorrectAnswers.Text = "0"

        ' This must match the countdown's starting text on the form, or a reset round gets a
        ' different time.
        TimerTextBox1.Text = "90"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        StartButton.Enabled = True


        ' Stop the timer so the restored countdown does not start ticking before Start is pressed.
        Timer1.Stop()

    End Sub

End Class
