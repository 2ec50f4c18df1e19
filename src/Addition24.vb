''' <summary>
''' Runs a timed addition drill in which Start puts two random operands into Label1 and Label3 and
''' stores their sum in CorrectAnswerTextBox. Each Next click checks the typed answer against that
''' sum and then draws a new pair. The score and miss counts are kept as text in IAmScore and
''' IncorrectAnswers and converted with CDbl on each update. Five misses open PracticeMakesPerfect
''' and twenty correct answers open Addition25. Timer1 counts TimerTextBox1 down, and Button1 resets
''' the counters so Start can be used again.
''' </summary>
Public Class Addition24
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized

        ' The five miss markers start hidden and are revealed one per wrong answer.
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
        StartButton.Enabled = False

        ' Plain text comparison, so the answer must match exactly: with operands 5 and 9 the
        ' stored sum is "14", and "14 " or "014" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CDbl(IAmScore.Text) + 1

        Else
            IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1


            ' The clip is read from the application's base directory, and Load reads it
            ' synchronously before Play.
            Dim randomize24 As New System.Media.SoundPlayer
            randomize24.SoundLocation = (IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav"))
            randomize24.Load()
            randomize24.Play()

        End If

        ' Each miss total shows one more marker, from Label9 at one miss to Label13 at five.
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
            Hide()
        End If

        ' The handler keeps running after Hide, so a new operand pair is still drawn below.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")

            Addition25.Show()
            Hide()
        End If

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)

        ' Next excludes its upper bound, so each operand is 0 to 23 and the sum is 0 to 46.
        Label1.Text = MyRand.Next(0, 24).ToString
        Label3.Text = MyRand.Next(0, 24).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1

        ' The timer stops only when the text is exactly "0", then Next is disabled until a reset
        ' and a fresh Start.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Multiplication.Close()

        ' Disabling the box stops the user from editing the countdown while Timer1 changes it.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 24).ToString
        Label3.Text = MyRand.Next(0, 24).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The reset restores the 90-tick countdown and re-enables Start, and Start is what enables
        ' Next again.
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
