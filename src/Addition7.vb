''' <summary>
''' Level form for sums of two numbers from 0 to 6. The score and mistake counts live in label text
''' and are checked as strings.
''' </summary>
Public Class Addition7
    '/ Load function to hide forms /
    Private Sub Addition7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Makes form full screen
        Me.WindowState = FormWindowState.Maximized
        ' Hides the incorrect answer marks
        Me.Label9.Hide()
        Me.Label10.Hide()
        Me.Label11.Hide()
        Me.Label12.Hide()
        Me.Label13.Hide()

        '/Next Move On Forms/
        Addition3.Hide()
        Addition4.Hide()
        Addition5.Hide()
        Addition6.Hide()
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

    ''' <summary>
    ''' One shared Random keeps draws from repeating. New instances made in quick succession can
    ''' share a time-based seed.
    ''' </summary>
    Dim MyRand As New Random

    Dim Random As Integer

    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False

        ' The match is on text, so an answer typed as "07", with spaces, or left empty counts as a
        ' mistake.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            ' Label text is turned into a number, raised by one and written back, so "3" becomes
            ' "4". The checks below rely on it staying plain digits.
            IAmScore.Text += 1
        Else

            IncorrectAnswers.Text += 1

            Dim sound8 As New System.Media.SoundPlayer

            sound8.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sound8.Load()

            sound8.Play()

        End If

        '/ Incorrect answer marks /
        If IncorrectAnswers.Text = "1" Then
            Me.Label9.Show()
        End If


        If IncorrectAnswers.Text = "2" Then
            Me.Label10.Show()
        End If


        If IncorrectAnswers.Text = "3" Then
            Me.Label11.Show()
        End If


        If IncorrectAnswers.Text = "4" Then
            Me.Label12.Show()
        End If


        ' Execution carries on after Hide, so a fresh pair is still drawn for the hidden form.
        If IncorrectAnswers.Text = "5" Then
            Me.Label13.Show()
            Me.Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()
        End If

        ' Only an exact "20" ends the level. Each click raises the score by at most one, so it
        ' cannot skip past 20.
        If IAmScore.Text = "20" Then

            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition8.Show()
            Me.Hide()
        End If

        '/ These lines of code create the next set of numbers on the screen /
        CorrectAnswerTextBox.Text = (Label1.Text * Label3.Text)

        ' The upper bound of Next is exclusive, so each number is 0 to 6 and sums run 0 to 12.
        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString
        ' The expected sum for the new pair is checked on the next click; 3 and 4 give "7".
        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) + CDbl(Label3.Text))


        '/ This line of code clears whatever the user inputs after they click next /
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Counts down from the designer's "90" once a second, since the Interval is 1000.
        TimerTextBox1.Text -= 1

        ' At zero only answering is blocked. The score and crosses stay until Reset.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If

    End Sub

    '/ Start Button /

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click

        'Closes old form
        Multiplication.Close()

        '/ Switches off Timer Text box /
        TimerTextBox1.Enabled = False

        '/ Starts Timer /
        Timer1.Start()

        '/ Enabled buttons and text boxes /
        ButtonNext.Enabled = True

        '/ Disables buttons and text boxes /
        StartButton.Enabled = False

        '/Code to convey random numbers /
        Label1.Text = MyRand.Next(0, 7).ToString
        Label3.Text = MyRand.Next(0, 7).ToString

        '/ Baseline code /
        CorrectAnswerTextBox.Text = (CDbl(Label1.Text) + CDbl(Label3.Text))
    End Sub

    '/ Button one resets the board /
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        '/ This sets the scores back to zero /
        IAmScore.Text = "0"

        '/ This sets the incorrect answers back to zero /
        IncorrectAnswers.Text = "0"

        ' /This sets the timer back to 90 seconds/
        TimerTextBox1.Text = "90"
        ' /Hide x powers/
        Me.Label9.Hide()
        Me.Label10.Hide()
        Me.Label11.Hide()
        Me.Label12.Hide()
        Me.Label13.Hide()

        ' /Re-enables the start button/
        StartButton.Enabled = True

        ' /Stops Timer/
        Timer1.Stop()

    End Sub

End Class
