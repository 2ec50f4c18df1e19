Option Explicit On
Public Class Addition32
    ''' <summary>
    ''' One shared generator gives each question fresh values.
    ''' </summary>
    Dim MyRand As New Random()
    Dim Random As Integer


    Private Sub Addition32_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        'Hides all the x's that indicate incorrect answers 
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        'hides all the other forms 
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

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        'Sets the start button to be disabled 

        StartButton.Enabled = False


        ' The answer is compared as text, so it must match exactly; an entry like "05" or " 5"
        ' counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            ' The label text is the score counter: VB converts it to a number, adds 1 and writes
            ' it back, so it must always hold a plain number.
            IAmScore.Text = IAmScore.Text + 1
        Else 'increases the amount of incorrect answers 
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            Dim player As New System.Media.SoundPlayer()
            player.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            player.Load()
            player.Play()
        End If

        'shows an x for each incorrect answer 
        If IncorrectAnswers.Text = "1" Then
            ' Each X stays shown until Reset hides it, so the visible X's track the wrong-answer
            ' count.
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
            ' Stopping the timer before hiding keeps the countdown from running on behind the
            ' practice form.
            Timer1.Stop()
            PracticeMakesPerfect.Show()  'Goes to the practice form after five incorrect answers
            Me.Hide()

        End If
        ' Only an exact text of "20" ends the level; the score is checked on every click.
        If IAmScore.Text = "20" Then 'When score reaches 20 goes to next level 
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level") 'Vbmessage
            Addition33.Show() 'goes to Addition33
            Me.Hide()
        End If
        'Creates two random numbers and adds them together to make the correct answer 
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next's upper bound is exclusive, so each number is 0 to 31.
        Label1.Text = MyRand.Next(0, 32).ToString
        Label3.Text = MyRand.Next(0, 32).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = "" 'Clears the answerbox each time the next button is pressed 
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick


        ' The box text is the countdown; with a 1000 ms interval it reaches 0 after 90 ticks from
        ' "90".
        TimerTextBox1.Text = TimerTextBox1.Text - 1 'deduces 1 off the timer 

        If TimerTextBox1.Text = "0" Then  'If the timer reaches 0 time out 
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 32).ToString
        Label3.Text = MyRand.Next(0, 32).ToString
        'add the two random numbers together to obtain the correct answer 
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Resets back to start positions 
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        ' Start must be pressed again to restart the timer after a reset.
        StartButton.Enabled = True
        Timer1.Stop()

    End Sub
End Class
