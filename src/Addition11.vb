' A timed addition drill form. On load it maximizes itself and hides the five miss labels and the
' other level forms. Start draws two operands and stores their sum. Each Next click grades the
' typed answer against that stored sum, then draws a new pair. Score, misses and remaining seconds
' are kept only as control text, so every tally depends on Visual Basic converting between strings
' and numbers implicitly. Twenty correct answers leads to Addition12, and five misses leads to
' PracticeMakesPerfect.
Imports System.Media
Public Class Addition11

    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, reduced by one and written back, so the countdown
        ' only ends when the text becomes exactly "0".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False


        End If
    End Sub

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' This compares strings, so an answer such as "07" or " 7" counts as wrong against "7".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim player As New SoundPlayer
            ' The sound file is looked up beside the executable, and nothing plays if it is
            ' absent.
            player.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            If IO.File.Exists(player.SoundLocation) Then
                player.Load()
                player.Play()
            End If

        End If
        ' Each miss count shows one more label. The fifth miss also stops the timer and switches
        ' to PracticeMakesPerfect.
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

        ' The score is checked after it has been updated, so it is the twentieth correct click
        ' that ends the level.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition12.Show()
            Me.Hide()
        End If
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' The upper bound of Next is exclusive, so operands range from 0 to 12 and sums from 0 to
        ' 24.
        Label1.Text = MyRand.Next(0, 13).ToString
        Label3.Text = MyRand.Next(0, 13).ToString
        ' For example, 7 and 5 store "12" as the expected answer for the next click.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        ' The Multiplication form is closed here so that only this drill stays open.
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()


        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 13).ToString
        Label3.Text = MyRand.Next(0, 13).ToString
        ' Next is enabled only after the first pair and its sum exist, so the first grading has an
        ' answer to compare against.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


    End Sub

    ''' <summary>
    ''' This resets the counters and the 90-second countdown and re-enables Start, but leaves the
    ''' timer stopped until Start is clicked.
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
