' A timed addition quiz form. Start picks two random operands, stores their sum as text and starts
' a countdown. Each Next click scores the typed answer against that text, then draws a new
' question. Five mistakes send the user to PracticeMakesPerfect, and twenty correct answers open
' Addition20. Button1 resets the counters so Start can be used again.
Imports System.Media
Public Class Addition19
    ''' <summary>
    ''' One generator is shared by Start and Next, so every question's operands come from the same
    ''' sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Addition19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        ' The five mistake labels start hidden and are revealed one per wrong answer in
        ' ButtonNext_Click.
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

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, decremented and written back, so "90" becomes "89".
        ' At "0" the timer stops and Next is disabled, so no more answers can be sent.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        If TimerTextBox1.Text = ("0") Then

            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub


    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This compares text, not numbers, so an entry such as "019" or " 19" counts as wrong
        ' against "19".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim MyPlayer As New SoundPlayer
            MyPlayer.SoundLocation = (IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav"))
            MyPlayer.Load()
            MyPlayer.Play()
        End If

        ' Each mistake count reveals one more label. The fifth mistake also stops the timer and
        ' switches to PracticeMakesPerfect.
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

        ' Only exactly 20 correct answers end the level. Start stays disabled so the level cannot
        ' be restarted from here.
        If IAmScore.Text = "20" Then

            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition20.Show()
            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' Next(0, 19) excludes 19, so operands run from 0 to 18 and sums from 0 to 36. For
        ' example, 7 and 12 store "19".
        Label1.Text = (MyRand.Next(0, 19).ToString)
        Label3.Text = (MyRand.Next(0, 19).ToString)

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' The countdown box is locked so the user cannot edit the remaining time.
        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = (MyRand.Next(0, 19).ToString)
        Label3.Text = (MyRand.Next(0, 19).ToString)

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The counters reset and the countdown returns to 90. Start must be pressed again to draw
        ' a question and restart the timer.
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
