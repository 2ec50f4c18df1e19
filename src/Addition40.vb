''' <summary>
''' Runs a timed addition drill on a maximized form: Start draws two operands and stores their sum
''' in CorrectAnswerTextBox, and each Next press checks the typed answer, counts it as right or
''' wrong, then draws a new pair. Timer1 counts TimerTextBox1 down and disables Next at zero, while
''' Button1 resets the counters, miss labels and timer. Twenty correct answers hand over to
''' Addition50 and five misses to PracticeMakesPerfect. All state lives in control text, converted
''' to numbers for arithmetic.
''' </summary>
Public Class Addition40
    ''' <summary>
    ''' One Random shared by Start and Next, so every draw comes from a single sequence.
    ''' </summary>
    Dim MyRand As New System.Random
    Dim Random As Integer
    Private Sub Addition40_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' Hides the five miss labels and every other level form, so only this form shows.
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
        ' Exact text comparison: for 39, an answer of "039", " 39" or blank counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim AudioPlayer As New System.Media.SoundPlayer
            ' The sound file is looked up beside the executable and reloaded on each miss.
            AudioPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            AudioPlayer.Load()
            AudioPlayer.Play()
        End If
        ' Each miss reveals one more label, so Label9 to Label13 mark misses one to five.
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
        ' Neither this exit nor the 20-point one leaves the method, so a new pair is still drawn
        ' on the hidden form.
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
            Addition50.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' Next(0, 40) excludes 40, so operands run 0 to 39 and sums 0 to 78; for example, 12 and
        ' 27 give "39".
        Label1.Text = MyRand.Next(0, 40).ToString
        Label3.Text = MyRand.Next(0, 40).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        ' Locks the countdown box so it can't be edited during a run.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 40).ToString
        Label3.Text = MyRand.Next(0, 40).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The text is used as a number and written back one lower, so "90" becomes "89".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' Stopping relies on the text being exactly "0".
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Start stays usable afterwards, and the next run counts down from 90 again.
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
