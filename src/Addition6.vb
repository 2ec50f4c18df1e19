''' <summary>
''' Runs a timed addition drill. Start draws two numbers and stores their sum in
''' CorrectAnswerTextBox, and each Next click scores the typed answer against that sum before
''' drawing a fresh pair. Scores are kept as control text and incremented through implicit number
''' conversion. Five misses reveal Label9 to Label13 one at a time and then open
''' PracticeMakesPerfect, while twenty correct answers open Addition7.
''' </summary>
Public Class Addition6
    ''' <summary>
    ''' A single generator is shared by Start and Next. Next(0, 7) yields 0 through 6, so each sum
    ''' lies between 0 and 12.
    ''' </summary>
    Dim MyRand As New Random()
    Dim Random As Integer
    Private Sub Addition6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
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

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' The comparison is exact text, so "7" matches but "07" does not. The answer being checked
        ' is the one generated on the previous click or by Start.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text is converted to a number, has 1 added, and is written back, so "3" becomes
            ' "4".
            IAmScore.Text = IAmScore.Text + 1
        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim sndPlayer As New System.Media.SoundPlayer()
            sndPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            ' The sound only plays when the file sits in the application's base directory, but the
            ' miss is counted either way.
            If System.IO.File.Exists(sndPlayer.SoundLocation) Then
                sndPlayer.Load()
                sndPlayer.Play()
            End If

        End If

        ' Each miss count reveals one more marker, so after three misses Label9 to Label11 are
        ' showing.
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

        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition7.Show()
            Me.Hide()

        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' The new pair is drawn only after scoring. For example, 4 and 5 give "9" as the answer
        ' for the next click.
        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub



    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' At "0" the timer stops and Next is disabled, so no more answers are scored.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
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
        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Start must be clicked again to restart the timer and draw a question.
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
