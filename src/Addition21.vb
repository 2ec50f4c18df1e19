''' <summary>
''' Runs a timed addition drill: Start draws two numbers into Label1 and Label3 and stores their sum
''' in CorrectAnswerTextBox, and each Next click checks the typed answer against that sum, updates
''' the counters and draws a new pair. Timer1 counts TimerTextBox1 down from its value, and Next is
''' disabled when it reaches zero. Twenty correct answers open Addition22, and five wrong ones open
''' PracticeMakesPerfect. Scores are held as label and text box text, which is converted implicitly
''' whenever it is used in arithmetic.
''' </summary>
Public Class Addition21
    Dim MyRand As New Random
    Dim Random As Integer


    ''' <summary>
    ''' Hides the five mistake markers and the other level forms, so only this level is visible.
    ''' </summary>
    Private Sub Addition21_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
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

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The text is converted to a number, decremented and written back; starting from "90" it
        ' reads "0" after 90 ticks.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub


    Private Sub ButtonNext_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' This is a string comparison, so an answer of "07" or " 7" counts as wrong even when the
        ' sum is 7.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim sndplayer As System.Media.SoundPlayer
            sndplayer = New System.Media.SoundPlayer
            ' The sound file is looked up next to the executable, and Load throws if it is
            ' missing.
            sndplayer.SoundLocation = (IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav"))
            sndplayer.Load()
            sndplayer.Play()

        End If
        ' Each mistake count shows one more marker, and the markers stay visible until Button1
        ' hides them.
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
        ' The fifth mistake stops the clock and hands over to the practice form.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        ' This is checked after the increment, so the twentieth correct answer triggers it.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition22.Show()
            Me.Hide()
        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        ' The upper bound of Next is exclusive, so each operand is 0 to 20 and each sum is 0 to
        ' 40; for example, 13 and 20 give 33.
        Label1.Text = MyRand.Next(0, 21)
        Label3.Text = MyRand.Next(0, 21)
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""


    End Sub

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        ' Disabling the box keeps the user from editing the remaining time.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False


        Label1.Text = MyRand.Next(0, 21).ToString
        Label3.Text = MyRand.Next(0, 21).ToString

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
    End Sub

    ''' <summary>
    ''' Resets the counters and the clock but draws no question; the next Start click does that.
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
