' Runs a timed addition drill: Start draws two numbers from 0 to 4 and stores their sum, and each
' Next press scores the typed answer against that sum before drawing a new pair. Score, mistake
' count and remaining seconds are kept as text in controls and converted implicitly for
' arithmetic. Twenty correct answers open Addition6, a fifth mistake opens PracticeMakesPerfect,
' and the reset button restores the counters and the 90-second clock.
Imports System.Media


Public Class Addition5
    Private MyRand As New Random
    Private Random As Integer
    Private Sub Addition5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' The five mistake markers start hidden so that each wrong answer can reveal one more of
        ' them.
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        Addition3.Hide()
        Addition4.Hide()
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
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()



    End Sub

    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This compares text, so an answer typed as "04" or " 4" counts as wrong against a stored
        ' "4".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            'sound for incorrect answer
            Dim sp As New System.Media.SoundPlayer
            sp.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sp.Load()
            sp.Play()

        End If

        ' Exactly one marker is shown per count, so after three mistakes Label9 to Label11 are
        ' visible.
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
        ' The new pair below is still drawn after this check, even once the form is hidden.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")

            Addition6.Show()
            Me.Hide()

        End If

        ' Next(0, 5) excludes its upper bound, so each number is 0 to 4 and the sum is 0 to 8.
        Label1.Text = MyRand.Next(0, 5).ToString()
        Label3.Text = MyRand.Next(0, 5).ToString()
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        UserAnswerTextBox.Text = ""

    End Sub


    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, reduced by one and written back, so "90" becomes
        ' "89".
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' Only Next is disabled here; Start stays disabled until the reset button enables it
        ' again.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If



    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click


        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()

        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 5).ToString()
        Label3.Text = MyRand.Next(0, 5).ToString()
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)



    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' No pair is drawn here, so Start must be pressed to begin a new round.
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
