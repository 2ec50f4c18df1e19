' An addition drill: Start draws two random operands and stores their sum in CorrectAnswerTextBox,
' and each Next click checks the typed answer against it, updates the right or wrong counts, then
' draws a new pair. Each timer tick counts down the displayed seconds and disables Next at zero.
' Five wrong answers hand control to PracticeMakesPerfect and twenty right answers to Addition100,
' hiding this form either way. Button1 resets counts, miss labels and the countdown for a new
' round.
Option Strict On
Option Explicit On
Imports System.Media

Public Class Addition90
    ''' <summary>
    ''' One generator shared by Start and Next, so every pair comes from the same sequence.
    ''' </summary>
    Dim MyRand As New Random
    Dim Random As Integer

    ''' <summary>
    ''' Only this form stays visible, and the miss labels start hidden until wrong answers reveal
    ''' them.
    ''' </summary>
    Private Sub Addition90_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        Addition100.Hide()
        Addition110.Hide()
        Addition120.Hide()
        Addition1000.Hide()
        Addition2000.Hide()
        Addition3000.Hide()
        Addition4000.Hide()


    End Sub
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        ' Start stays off once answering begins, and only Button1 turns it back on.
        StartButton.Enabled = False

        ' A plain text comparison, so an answer such as "075" or one with a trailing space counts
        ' as wrong.
        If (UserAnswerTextBox.Text = CorrectAnswerTextBox.Text) Then
            ' The score is kept as text and parsed each time, so "3" becomes "4".
            IAmScore.Text = CStr(CDbl(IAmScore.Text) + 1)

        Else
            IncorrectAnswers.Text = CStr(CDbl(IncorrectAnswers.Text) + 1)
            Dim sndPlayer As System.Media.SoundPlayer
            sndPlayer = New SoundPlayer()
            sndPlayer.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
            sndPlayer.Load()
            sndPlayer.Play()


        End If
        ' The labels build up: the nth miss shows the nth label, so after three misses Label9 to
        ' Label11 are all showing.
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
        ' The fifth miss stops the countdown and ends this level.
        If IncorrectAnswers.Text = "5" Then

            Label13.Show()

            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()

        End If

        ' The score is checked before a new pair is drawn, and only an exact "20" moves on.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            Addition100.Show()
            Me.Hide()

        End If


        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) * CDbl(Label3.Text))
        ' Next returns 0 to 89 because its upper bound is excluded, so 45 and 30 give the answer
        ' "75".
        Label1.Text = MyRand.Next(0, 90).ToString
        Label3.Text = MyRand.Next(0, 90).ToString

        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))

        UserAnswerTextBox.Text = ""

    End Sub

    ''' <summary>
    ''' The countdown box is locked so the time left can't be typed over during play.
    ''' </summary>
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False


        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False

        Label1.Text = MyRand.Next(0, 90).ToString
        Label3.Text = MyRand.Next(0, 90).ToString
        CorrectAnswerTextBox.Text = CStr(CDbl(Label1.Text) + CDbl(Label3.Text))

    End Sub

    ''' <summary>
    ''' When the count reaches "0", no more answers can be submitted until Button1 resets the round.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimerTextBox1.Text = CStr(CDbl(TimerTextBox1.Text) - 1)
        If (TimerTextBox1.Text = "0") Then
            Timer1.Stop()
            ButtonNext.Enabled = False


        End If

    End Sub

    ''' <summary>
    ''' The countdown goes back to 90 and the timer stops, so Start must be pressed again.
    ''' </summary>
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
