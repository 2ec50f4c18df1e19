' Runs a timed addition drill of two random digits. StartButton starts the countdown and sets the
' first sum, and the next button then scores each answer and poses a new one. The expected answer
' sits in CorrectAnswerTextBox, and the score, miss count and time left are kept as text in their
' controls. Five misses move to PracticeMakesPerfect and twenty correct answers move to
' Addition70, while Button1 resets everything.
Option Strict On
Imports System.Media
Public Class Addition60
    ''' <summary>
    ''' One generator is kept for the whole form and shared by StartButton and the next button.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    ''' <summary>
    ''' Shows the form maximized with all five miss labels hidden, and hides the other level forms.
    ''' </summary>
    Private Sub Addition60_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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
        Addition33.Hide()

        Addition40.Hide()
        Addition50.Hide()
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

    ''' <summary>
    ''' Scores the current answer first, then checks the finishing conditions, then poses the next
    ''' problem.
    ''' </summary>
    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' The answers are compared as exact text, so for 3 + 4 the entry "7" counts but " 7" or
        ' "07" counts as a miss.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CStr(CDbl(IAmScore.Text) + 1)

        Else
            IncorrectAnswers.Text = CStr(CDbl(IncorrectAnswers.Text) + 1)

            ' A new player is loaded from the application folder on each miss.
            Dim SoundPlayer As New System.Media.SoundPlayer
            SoundPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            SoundPlayer.Load()
            SoundPlayer.Play()

        End If
        ' Misses one to five each reveal one more label, so the labels build up as a running
        ' tally.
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
        ' The fifth miss is checked before the score, so it takes precedence if both happen on one
        ' click.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()

            PracticeMakesPerfect.Show()
            Me.Hide()

        End If
        ' The score rises by one from "0", so it reaches exactly "20" after twenty correct
        ' answers.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition70.Show()
            Me.Hide()

        End If
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))

        ' Both operands fall in 0 to 9, because Next excludes its upper bound, so sums range from
        ' 0 to 18.
        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(0, 10).ToString

        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))

        UserAnswerTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Locks the time box so the countdown start can't be edited, and swaps which button is usable.
    ''' </summary>
    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 10).ToString
        Label3.Text = MyRand.Next(0, 10).ToString
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))
    End Sub

    ''' <summary>
    ''' Each tick takes one from the displayed time, so 90 reaches "0" after ninety ticks.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = CStr(CDbl(TimerTextBox1.Text) - 1)
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Restores the starting state for a new attempt with the score, misses and time at their
    ''' initial values.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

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
