Imports System.Media
Public Class Addition8
    ''' <summary>
    ''' One Random is kept for the whole form, so questions asked in quick succession don't repeat
    ''' the same numbers.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer
    Private Sub Addition8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' below maximizes the form in order to cope with different screen resolutions
        Me.WindowState = FormWindowState.Maximized

        'hides error X marks
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        'hide the other forms
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
        Addition7.Hide()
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

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' looks at the user answer and determines if correct
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The text is converted to a number, incremented and stored back, so "19" becomes "20"
            ' and matches the check below.
            IAmScore.Text = IAmScore.Text + 1           'Adds 1 for correct answers
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1      'Adds 1 for incorrect answers
            Dim MyWavPlayer As New SoundPlayer            ' plays soundplayer only when answer is incorrect
            MyWavPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            MyWavPlayer.Load()
            MyWavPlayer.Play()
        End If

        ' shows an X mark for each incorrect answer using label text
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
            ' The timer is stopped before the form is hidden so the countdown does not keep
            ' running unseen.
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' If score = "20" than goes to Next level
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition9.Show()
            Me.Hide()
        End If

        ' this carries out the random calculation
        CorrectAnswerTextBox.Text = (Label1.Text) * (Label3.Text)    'times sum
        ' Next(0, 8) excludes 8, so each number is 0 to 7 and the sum is 0 to 14.
        Label1.Text = MyRand.Next(0, 8).ToString    ' sets main range
        Label3.Text = MyRand.Next(0, 8).ToString    ' sets main range
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)   'Addition Sum
        UserAnswerTextBox.Text = ""     'ready for input
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'This counts the timer down
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then    ' stops timer at zero
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False

        Timer1.Start()
        ButtonNext.Enabled = True
        ' Start stays disabled until Reset enables it again, so a second click cannot restart the
        ' timer mid-round.
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 8).ToString      'calls random function  for start button
        Label3.Text = MyRand.Next(0, 8).ToString       'calls random function  for start button
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)    'sum code
    End Sub

    ' code to reset the program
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
