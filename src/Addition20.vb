' A timed quiz that asks addition questions with two operands from 0 to 19. Start draws the first
' pair and stores its sum in CorrectAnswerTextBox. Each Next click grades the typed answer against
' that sum and then draws a new pair. The score, miss count and countdown are kept only as text in
' controls. Five misses lead to PracticeMakesPerfect, twenty correct answers lead to Addition21,
' and Button1 resets a round.
Imports System.Media

Public Class Addition20
    ''' <summary>
    ''' Shared by Start and Next. Next(0, 20) excludes 20, so each operand is 0 to 19 and each sum
    ''' is 0 to 38.
    ''' </summary>
    Private MyRand As New Random()
    Private Random As Integer

    Private Sub Addition20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' Label9 to Label13 mark misses one by one and stay hidden until the miss count reaches
        ' them.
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

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The text is converted to a number, decremented and written back, so "90" becomes "89" on
        ' one tick.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' Once the count reaches "0", disabling ButtonNext stops any further grading.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This is a plain string comparison, so for 3 + 4 the stored "7" matches "7" but not "07"
        ' or " 7".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim MyWavPlayer As SoundPlayer = New SoundPlayer()
            ' The file is looked up beside the application. Load reads it first, and Play then
            ' plays it.
            MyWavPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            MyWavPlayer.Load()
            MyWavPlayer.Play()
        End If

        ' Each added miss reveals one more label, and the fifth miss ends the round.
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

        ' The level ends at exactly twenty correct answers.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition21.Show()
            Me.Hide()
        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' The new pair is drawn after grading, so each answer is judged against the pair shown
        ' when it was typed.
        Label1.Text = MyRand.Next(0, 20).ToString
        Label3.Text = MyRand.Next(0, 20).ToString
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' Start draws only the first pair, and ButtonNext draws each later one.
        Label1.Text = MyRand.Next(0, 20).ToString
        Label3.Text = MyRand.Next(0, 20).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub


    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Multiplication.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' These restore the starting counters and the 90-tick countdown, and re-enable Start for a
        ' new round.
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
