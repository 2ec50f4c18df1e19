''' <summary>
''' One quiz level. All counters live in label and text box text, and arithmetic on them relies on
''' implicit string-to-number conversion.
''' </summary>
Public Class Addition18

    'Need instance of the random generator'
    Dim MyRand As New Random()
    Dim Random As Integer


    ''' <summary>
    ''' Every other level form is hidden on load, so only this level stays visible, including levels
    ''' the child has not yet unlocked.
    ''' </summary>
    Private Sub Addition18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Want form to be full scrreen not minimised'
        Me.WindowState = FormWindowState.Maximized
        'Set all labels to be invisible at start'
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        'Close Previous Form'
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

        'Close Forwards so user unable to go ahead if they cheat'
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

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The string is converted to a number and the result is written back as text. With
        ' Interval 1000, the count falls from "90" to "0" in about 90 seconds.
        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' This is an exact text match, so the timer stops only when the text reads exactly "0".
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()

            'After timer is finished, user will not be able to click next button to cheat'
            ButtonNext.Enabled = False

        End If

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        'Disable the start button so it is not pressed after the first question appears'
        StartButton.Enabled = False

        ' This is a string comparison. For 9 + 7 the stored answer is "16", so input such as "016"
        ' or " 16" counts as wrong.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' The label text is converted to a number, incremented, and stored back as text.
            IAmScore.Text = IAmScore.Text + 1
        Else

            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            Dim sound As New System.Media.SoundPlayer
            sound.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sound.Load()
            sound.Play()


        End If

        ' Only the cross matching the current mistake count is shown. Earlier crosses stay
        ' visible, so they build up one per mistake.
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
        ' After the fifth mistake the form is hidden, but the rest of this handler still runs and
        ' sets up a new question.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            'Show the Practice Makes Perfect Form'
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' This matches only the exact text "20". It is checked after the mistake branch, so both
        ' branches can run on one click.
        If IAmScore.Text = "20" Then
            Timer1.Stop()

            'Disable the next button so no more answers can be entered'
            ButtonNext.Enabled = False

            'Disable the start button so it is not pressed after the first question appears'
            StartButton.Enabled = False

            MsgBox("Level complete please go to next level")
            'Show Next Form'
            Addition19.Show()
            Me.Hide()

        End If

        'Find the strings which have been randomly inputed in the 2 labels and multiply them together'
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

        'Generate random numbers in 2 labels'

        Label1.Text = MyRand.Next(0, 18).ToString

        ' The upper bound is exclusive, so each number is 0 to 17 and the sum is 0 to 34.
        Label3.Text = MyRand.Next(0, 18).ToString


        'Find the strings which have been randomly inputed in the 2 labels and add them together - this will be the correct answer'
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        'The user answer textbox will be clear to enable the user to add their answer'
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        'A couple of things wil occur after start button has been clicked'
        'Timer starts, User input is visible, start button dissappear'

        'Ensure time text box is disabled so the user cannot change it'
        TimerTextBox1.Enabled = False
        'Start the timer'
        Timer1.Start()
        'Enable the next button - it was disabled during the previous form - after the time ran out'
        ButtonNext.Enabled = True
        'Disable start button so the user does not press it again'
        StartButton.Enabled = False


        'Generate random numbers in 2 labels'
        Label1.Text = MyRand.Next(0, 18).ToString

        Label3.Text = MyRand.Next(0, 18).ToString


        'Find the strings which have been randomly inputed in the 2 labels and add them together - 
        'it has to be calculated initially, before the first answer is entered, hence is in this method'

        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)


    End Sub

    ''' <summary>
    ''' This resets the counters, crosses and timer text but does not pick new numbers. Start must
    ''' be pressed again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'Set time to original state:
        'Set scores to 0:
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        'Set time back to 90 seconds:
        TimerTextBox1.Text = "90"
        'Set all labels to be invisible at start'
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()

        'If the user wants to play the same level again, the start button should be pressable'
        StartButton.Enabled = True
        'Timer stops'
        Timer1.Stop()
    End Sub
End Class
