Imports System.Media

Public Class Addition120
   
    ' declear variables required.
    ' construct an object of class random.
    Dim MyRand As New Random
    Dim Random As Integer

    Private Sub Addition120_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' set the load state of the form
        Me.WindowState = FormWindowState.Maximized

        'hide the labels
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        'hide other forms in project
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
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()
    End Sub

    ''' <summary>
    ''' Also fires on Enter, as this button is the form's AcceptButton. Answers match only on exact
    ''' text, so "012" or a trailing space counts as wrong.
    ''' </summary>
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        ' disable/enable buttons
        StartButton.Enabled = False


        'Calculation for correct/incorrect answers.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            ' The label text is converted to a number before adding, so "7" + 1 stores "8".
            IAmScore.Text = IAmScore.Text + 1

        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            ' tone generator
            Dim Player As New SoundPlayer
            Player.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            Player.Load()
            Player.Play()


        End If

        ' Labels to be shown accordingly depending on the values in the incorrectanswers label
        If IncorrectAnswers.Text = "1" Then
            ' Each cross appears at its exact miss count and stays shown until Reset hides it.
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
        'Calculate if incorrectanswers = 5 then show label 13 stop the timer and show form
        If IncorrectAnswers.Text = "5" Then

            Label13.Show()
            ' Stopping the timer first keeps it from ticking while this form is hidden.
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If
        'calculate this if correct answers = 20
        'Level complete please move on.
        If IAmScore.Text = "20" Then
            'stop timer disable buttons
            Timer1.Stop()
            ' Disabling Next keeps the score from going past 20.
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            'show message screen
            MsgBox("Level complete please go to next level")
            'show next form
            Addition1000.Show()

        End If
        ' multiply the two result and place in correct answer text box.
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' place two random numbers into each label.
        Label1.Text = MyRand.Next(0, 120)
        ' Next(0, 120) returns 0 to 119, so 120 itself never appears.
        Label3.Text = MyRand.Next(0, 120)
        ' add the two results and place in the correct answer box.
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
        'clear my answer text box.
        UserAnswerTextBox.Text = ""


    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        ' Timer1 ticks every 1000 ms, so the starting value of 90 runs out in 90 seconds.
        Timer1.Start()
        ' enable/disable buttons
        ButtonNext.Enabled = True
        ' Start stays disabled until Reset enables it again.
        StartButton.Enabled = False

        ' asign first random numbers into each label
        Label1.Text = MyRand.Next(0, 120).ToString
        Label3.Text = MyRand.Next(0, 120).ToString

        ' add the random numbers asigned to each label
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text is read as a number, so "90" becomes "89".
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' Reaching "0" disables Next; only Reset and then Start bring the drill back.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clear the score to 0
        IAmScore.Text = "0"
        ' Clear the incorrect answers
        IncorrectAnswers.Text = "0"
        ' This must match the designer's starting value of 90 for a full-length drill.
        TimerTextBox1.Text = "90"
        ' Re-hide the labels.
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        'set start button
        StartButton.Enabled = True

        'timer stop
        Timer1.Stop()

    End Sub

End Class
