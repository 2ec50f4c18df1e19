''' <summary>
''' Runs one level of a timed addition drill on a form: two random numbers from 0 to 12 are shown,
''' their sum is kept as text in CorrectAnswerTextBox, and each Next click checks the typed answer
''' against that text. The correct and wrong counts live in IAmScore and IncorrectAnswers and steer
''' the flow. Each miss reveals one more marker label, five misses send the player to
''' PracticeMakesPerfect, and twenty correct answers move them on to Addition14. A timer counts
''' TimerTextBox1 down and locks Next at zero. Start is what starts the timer and draws the first
''' question, and Button1 puts the counts back to their starting values and enables Start again.
''' </summary>
Public Class Addition13

    ''' <summary>
    ''' One Random instance is reused for every draw, so all questions come from a single sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        'Moving From Addition12
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        ' Hides every other level form so only this level stays on screen.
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
        'Moving To Addition14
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
        'Moving to Addition40
        Addition40.Hide()
        'Moving To Addtion50
        Addition50.Hide()
        'Moving To Addtion60
        Addition60.Hide()
        'Moving To Addtion70
        Addition70.Hide()
        'Moving To Addtion80
        Addition80.Hide()
        'Moving To Addtion90
        Addition90.Hide()
        'Moving To Addtion100
        Addition100.Hide()
        'Moving To Addtion110
        Addition110.Hide()
        'Moving To Addtion120
        Addition120.Hide()
        'Moving To Addtion1000
        Addition1000.Hide()
        'Moving To Addtion2000
        Addition2000.Hide()
        'Moving To Addtion3000
        Addition3000.Hide()
        'Moving To Addtion4000
        Addition4000.Hide()
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        'ends the Multiplication game!
        Multiplication.Close()

        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        ' Next(0, 13) excludes its upper bound, so each operand is between 0 and 12.
        Label1.Text = MyRand.Next(0, 13).ToString
        Label3.Text = MyRand.Next(0, 13).ToString

        ' The sum is stored as text so ButtonNext_Click can compare it directly with the typed
        ' answer; for example, 7 and 5 give "12".
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False

        ' The comparison is on exact text, so " 12" or "012" count as wrong even though the value
        ' is right.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = CStr(CDbl(IAmScore.Text) + 1)

        Else

            IncorrectAnswers.Text = CStr(CDbl(IncorrectAnswers.Text) + 1)

            Dim myPlayer As New System.Media.SoundPlayer
            myPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            myPlayer.Load()
            myPlayer.Play()

        End If

        ' Each miss count from 1 to 5 shows its own marker, so the markers build up one per miss.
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
        ' The fifth miss ends the level. Execution still continues below, so a new question is
        ' drawn on the hidden form.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Twenty correct answers finish the level and lock both buttons before handing over to
        ' Addition14.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition14.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))
        ' Draws the next question, and the line after it stores the new sum as the answer to
        ' check.
        Label1.Text = MyRand.Next(0, 13).ToString
        Label3.Text = MyRand.Next(0, 13).ToString
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))

        ' Clears the input so the next answer starts empty.
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The time box holds a whole-number count, and each tick subtracts one; for example, "90"
        ' becomes "89".
        TimerTextBox1.Text = CStr(CDbl(TimerTextBox1.Text) - 1)
        ' At "0" the timer stops and Next is disabled, so no more answers are scored until a
        ' reset.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Restores the score, the misses and the 90 count, and hides the markers; Start is enabled
        ' again to draw a fresh question.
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
