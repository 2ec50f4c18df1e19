' A timed addition drill form. On load it maximizes itself and hides the five miss labels and a
' set of other level forms. Start begins a countdown and deals two random operands. Each Next
' click checks the typed answer, updates the score or miss tally, and deals a new pair. Five
' misses switch to PracticeMakesPerfect, and twenty correct answers switch to Addition26.
Imports System.Media

Public Class Addition25
    ''' <summary>
    ''' One generator serves every deal. Next(0, 25) excludes its upper bound, so each operand is 0
    ''' to 24.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Addition25_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        ' This is a plain string comparison against the answer stored for the pair currently
        ' shown, so " 19" or "019" counts as wrong for 19.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The counter lives only in the label text, which is converted to a number,
            ' incremented and written back.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim sndplayer = New SoundPlayer
            ' The sound file is looked up in the application's base directory.
            sndplayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sndplayer.Load()
            sndplayer.Play()
        End If
        ' One extra label is revealed per miss, keyed on the exact tally text "1" through "5".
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
        ' The exact text "20" is required, so this triggers once, on the twentieth correct answer.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition26.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' A new pair is dealt even when this click has just switched forms.
        Label1.Text = MyRand.Next(0, 25).ToString
        Label3.Text = MyRand.Next(0, 25).ToString
        ' For example, operands 7 and 12 store "19" as the expected answer.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' At "0" the countdown halts and Next is disabled, ending the round until Button1 resets
        ' it.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If (TimerTextBox1.Text = "0") Then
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
        Label1.Text = MyRand.Next(0, 25).ToString
        Label3.Text = MyRand.Next(0, 25).ToString
        ' The first expected answer is set here, and each Next click replaces it.
        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) + CDbl(Label3.Text))
    End Sub
    ''' <summary>
    ''' This resets the tallies, the miss labels and the 90-tick timer without dealing operands, so
    ''' Start must be clicked again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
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
