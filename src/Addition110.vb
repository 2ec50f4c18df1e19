''' <summary>
''' A timed addition drill. Start picks two random operands into Label1 and Label3, stores their sum
''' in CorrectAnswerTextBox and starts Timer1. Each Next click compares the typed answer with that
''' stored sum, adds to either the score or the miss count, and reveals one more miss label per
''' mistake before dealing a fresh pair. Timer1 counts TimerTextBox1 down and disables Next at zero.
''' Five misses switch to PracticeMakesPerfect, a score of 20 stops play and shows Addition120, and
''' Button1 restores the starting counters.
''' </summary>
Public Class Addition110

    Private MyRand As New Random()
    Private Random As Integer


    ''' <summary>
    ''' Maximizes the form and hides the five miss labels along with the level forms listed here.
    ''' </summary>
    Private Sub Addition110_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        Addition120.Hide()


        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()

    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        StartButton.Enabled = False
        ' The check compares text, so an answer typed as "012" counts as a miss even though its
        ' value is 12.
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
            Dim Player As New System.Media.SoundPlayer
            Player.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            Player.Load()
            Player.Play()
        End If

        ' IncorrectAnswers has just been updated, so the counts 1 to 4 each reveal the next label
        ' in turn.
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

        ' The fifth miss also stops the countdown and hands play to PracticeMakesPerfect.
        If IncorrectAnswers.Text = "5" Then
            Label13.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Hide()
        End If

        If IAmScore.Text = "20" Then


            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition120.Show()



        End If


        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text


        ' Next(0, 110) excludes 110, so each operand runs from 0 to 109 and the sum from 0 to 218.
        Label1.Text = (MyRand.Next(0, 110)).ToString
        Label3.Text = (MyRand.Next(0, 110)).ToString

     
        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

        UserAnswerTextBox.Text = ""


    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click


        ' Locks the countdown box so its value can't be edited while the clock runs.
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False


        Label1.Text = (MyRand.Next(0, 110)).ToString
        Label3.Text = (MyRand.Next(0, 110)).ToString


        CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        TimerTextBox1.Text = TimerTextBox1.Text - 1

        ' The test is on text, so the timer stops only when the count reaches exactly "0", which
        ' is the 90th tick after a reset.
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False

        End If
            
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'resets score

        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        ' Restores the 90-tick countdown, but TimerTextBox1 stays disabled from the last Start.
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
