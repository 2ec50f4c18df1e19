Public Class Addition12
    ''' <summary>
    ''' One generator serves both the Start and Next handlers, so successive questions come from a
    ''' single sequence and are not reseeded on each click.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer


    'Test if loaded is ok and remove (hide) other forms until they have been completed 
    Private Sub Addition12_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Forms named by their class name here are the project's default instances, so hiding them
        ' affects the same windows that other handlers later Show.
        Me.WindowState = FormWindowState.Maximized
        Me.Label9.Hide()
        Me.Label10.Hide()
        Me.Label11.Hide()
        Me.Label12.Hide()
        Me.Label13.Hide()
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
        Addition8.Hide()
        Addition9.Hide()
        Addition10.Hide()
        Addition11.Hide()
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

    'Time to complete
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The countdown lives only in the text box: each tick parses it as a number, subtracts one
        ' and writes it back, so "90" becomes "89" on the first tick.
        Dim TimerCountDown As Double
        TimerCountDown = TimerTextBox1.Text
        TimerCountDown = TimerCountDown - 1
        TimerTextBox1.Text = TimerCountDown
        ' The check compares text, so it fires only when the written value is exactly "0";
        ' disabling Next then stops any further answers from being scored.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    'Button "next" click event
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' The answer check is an exact string match against the stored sum, so "07" counts as
        ' wrong when the sum is 7.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The label text is converted to a number, incremented and written back, so the label
            ' itself holds the running score, e.g. "19" becomes "20".
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim sp As New System.Media.SoundPlayer
            ' The sound file is looked up in the program's base directory, not the current working
            ' folder.
            sp.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sp.Load()
            sp.Play()
        End If
        'Each incorrect answer shows a cross on screen, 5 incorrect answers go to the practice form
        If IncorrectAnswers.Text = "1" Then
            ' Only the cross for the current count is shown; earlier crosses stay visible until
            ' Reset hides them.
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
            ' The fifth miss ends the run by stopping the clock and replacing this form with the
            ' practice form.
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        'if the score to reach is reached, hide this form and open the next
        If IAmScore.Text = "20" Then
            ' Twenty correct answers finish the level; both buttons are disabled before switching
            ' so this form cannot be answered again from its hidden state.
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition13.Show()
            Me.Hide()
        End If

        'Generate random numbers
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 12) excludes its upper bound, so each operand is 0 to 11 and the stored sum
        ' ranges from 0 to 22, e.g. 7 and 5 give "12".
        Label1.Text = MyRand.Next(0, 12).ToString
        Label3.Text = MyRand.Next(0, 12).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    'Start timer, close previous forms
    Private Sub StartButton_Click(sender As Object, e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()

        'Start clock
        TimerTextBox1.Enabled = False
        ' The countdown box was locked just above so it cannot be edited while running, and Next
        ' becomes usable only once Start is pressed.
        Timer1.Start()
        ButtonNext.Enabled = True
        'Disable start button
        StartButton.Enabled = False
        'Generate random numbers for start
        Label1.Text = MyRand.Next(0, 12).ToString
        Label3.Text = MyRand.Next(0, 12).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    'Reset button
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Reset zeroes both counts, restores 90 seconds, hides the crosses and re-enables Start,
        ' but no new question appears until Start is pressed again.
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
