' A timed addition drill: Start draws two random addends and stores their sum in the answer
' textbox, and each Next click checks the user's entry, updates the score and draws a new pair.
' The correct and incorrect counts are kept as text in labels and parsed with CDbl on every
' update. Five wrong answers open PracticeMakesPerfect and twenty right answers open Addition2000.
' The timer counts down a textbox value and disables Next at zero, and Button1 resets the counters
' and re-enables Start.
Option Explicit On
Option Strict On
Public Class Addition1000
    Dim MyRand As New Random
    Dim Random As Integer
    ''' <summary>
    ''' Hides the five strike labels and the other drill forms so that only this level is visible
    ''' when it opens.
    ''' </summary>
    Private Sub Addition1000_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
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
        Addition40.Hide()
        Addition50.Hide()
        Addition60.Hide()
        Addition70.Hide()
        Addition80.Hide()
        Addition90.Hide()
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' The check is an exact string match, so an entry such as " 12" or "012" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CStr(CDbl(IAmScore.Text) + 1)
        Else
            IncorrectAnswers.Text = CStr(CDbl(IncorrectAnswers.Text) + 1)
            Dim Sound As New System.Media.SoundPlayer
            Sound.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            Sound.Load()
            Sound.Play()
        End If
        ' One strike label appears per wrong answer. Neither limit branch returns, so after hiding
        ' the form the handler still goes on to draw a new pair.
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
            MsgBox("Well Done,level complete please go to next level")
            Addition2000.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))

        ' Next(0, 1000) excludes its upper bound, so each addend is 0 to 999 and the sum is at
        ' most 1998. For example, 412 and 587 give "999".
        Label1.Text = MyRand.Next(0, 1000).ToString
        Label3.Text = MyRand.Next(0, 1000).ToString

        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' The countdown textbox is locked while the timer edits it.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 1000).ToString
        Label3.Text = MyRand.Next(0, 1000).ToString
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The stop test matches the exact text "0". Starting from 90 after a reset, it is reached
        ' on the ninetieth tick.
        TimerTextBox1.Text = CStr(CDbl(TimerTextBox1.Text) - 1)
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Resets only the counters, strike labels and timer. A new pair is not drawn until Start is
    ''' clicked.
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
