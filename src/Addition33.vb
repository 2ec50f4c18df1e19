''' <summary>
''' A timed addition drill that sums two random numbers and checks the typed answer. StartButton
''' draws the first pair and stores its sum in CorrectAnswerTextBox, and Timer1 counts TimerTextBox1
''' down, disabling ButtonNext when it reaches 0. Each ButtonNext click grades the answer against
''' that stored sum, updates the score or miss count, and then draws the next pair. Five misses
''' switch to PracticeMakesPerfect, and twenty correct answers switch to Addition34. Button1 resets
''' the counters and the clock so the drill can be started again.
''' </summary>
Public Class Addition33


    ''' <summary>
    ''' Shared by StartButton and ButtonNext; Next(0, 33) excludes 33, so each operand is 0 to 32.
    ''' </summary>
    Dim MyRand As New System.Random
    Dim Random As Integer

    Private Sub Addition33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        Addition30.Hide()
        Addition31.Hide()
        Addition32.Hide()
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
        StartButton.Enabled = False

        ' This is a plain text comparison, so "07" or a blank box counts as a miss when the sum is
        ' 7.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The counter's text is converted to a number, incremented and written back, for
            ' example "3" becomes "4".
            IAmScore.Text += 1

        Else
            IncorrectAnswers.Text += 1
            Dim Sound As New System.Media.SoundPlayer
            ' The sound is loaded from the application folder on every miss; Load fails if the
            ' file is absent.
            Sound.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            Sound.Load()
            Sound.Play()
        End If
        ' One marker label appears per miss, and the fifth miss ends the drill.
        If IncorrectAnswers.Text = "1" Then Label9.Show()
        If IncorrectAnswers.Text = "2" Then Label10.Show()
        If IncorrectAnswers.Text = "3" Then Label11.Show()
        If IncorrectAnswers.Text = "4" Then Label12.Show()
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition34.Show()
            Me.Hide()

        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' The next pair is drawn only after grading, so the box always holds the sum for the pair
        ' on screen, for example 12 and 30 give 42.
        Label1.Text = MyRand.Next(0, 33).ToString()
        Label3.Text = MyRand.Next(0, 33).ToString()
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The clock's text is converted to a number and decremented on each tick.
        TimerTextBox1.Text -= 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' Start is disabled after one press, and only Button1 enables it again.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 33).ToString()
        Label3.Text = MyRand.Next(0, 33).ToString()

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The operands and the stored answer are left as they are; Start replaces them.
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
