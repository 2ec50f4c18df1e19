' Runs a timed addition quiz level: Start draws two random operands from 0 to 25 and stores their
' sum, then each Next click scores the typed answer and draws a new pair. Timer1 counts the
' seconds in TimerTextBox1 down and disables Next at zero. Five wrong answers send the player to
' PracticeMakesPerfect, and twenty right ones open Addition27. Button1 resets the counters so the
' level can be replayed.
Imports System.Media
Public Class Addition26
    Dim MyRand As New Random()
    Dim Random As Integer


    ''' <summary>
    ''' Labels 9 to 13 are the markers for wrong answers one through five, and they start hidden.
    ''' </summary>
    Private Sub Addition26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()


        ' Hides the other Addition forms by their default instances so that only this level is
        ' shown.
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
        ' The displayed text is the countdown's only store, so each tick parses it and writes it
        ' back one lower, for example from 90 to 89.
        TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1

        ' Assigning the number 0 to Text yields "0", so this match stops the timer exactly when
        ' the countdown runs out.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub


    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' The check is an exact text match, so an answer of "25" fits a stored 25, but " 25" or
        ' "025" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            IAmScore.Text = CDbl(IAmScore.Text) + 1

        Else
            IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1

            Dim mySoundValue As New SoundPlayer()

            ' The sound is looked up beside the executable and skipped quietly if the file is
            ' absent.
            mySoundValue.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")

            If IO.File.Exists(mySoundValue.SoundLocation) Then

                mySoundValue.Load()

                mySoundValue.Play()

            End If

        End If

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

        ' On the fifth miss, the player leaves for the practice form, and the timer is halted
        ' first.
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

            Addition27.Show()

            Me.Hide()

        End If

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)
        ' Next(0, 26) excludes 26, so each operand is between 0 and 25. For example, 7 and 18 give
        ' the stored answer "25".
        Label1.Text = MyRand.Next(0, 26).ToString
        Label3.Text = MyRand.Next(0, 26).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""

    End Sub


    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click


        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 26).ToString
        Label3.Text = MyRand.Next(0, 26).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Restores the starting state of zero right, zero wrong and 90 seconds, so Start can begin
        ' a fresh round.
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
