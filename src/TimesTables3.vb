Imports System.Media
Public Class TimesTables3
    Dim MyRand As New Random()
    Dim Random As Integer

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Multiplication.Close()
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' Next(0, 3) excludes its upper bound, so each factor is 0, 1 or 2 and every product falls
        ' between 0 and 4.
        Label1.Text = MyRand.Next(0, 3).ToString
        Label3.Text = MyRand.Next(0, 3).ToString
        ' VB converts both label strings to numbers, multiplies, then stores the result back as
        ' text; for example "2" and "1" give "2".
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The countdown relies on implicit string-to-number conversion, so the box must hold a
        ' whole number before Start is pressed.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        ' Exact text match: ticking stops and answering is disabled only when the count reaches
        ' exactly "0".
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If
    End Sub

    Private Sub TimesTables3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()
        TimesTables11.Hide()
        TimesTables12.Hide()

        ' The five pictures start hidden and are revealed one per wrong answer by
        ' ButtonNext_Click.
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub


    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        ' Comparison is on raw text, so an answer such as " 4" or "04" counts as wrong against
        ' "4".
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1

            Dim CorrectAnswerBeep As System.Media.SoundPlayer = New System.Media.SoundPlayer()
            CorrectAnswerBeep.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav")
            CorrectAnswerBeep.Load()
            CorrectAnswerBeep.Play()


        End If

        ' Each miss count reveals one more picture; the checks match exact text, so counts beyond
        ' "5" show nothing new.
        If IncorrectAnswers.Text = "1" Then
            PictureBox1.Show()

        End If
        If IncorrectAnswers.Text = "2" Then
            PictureBox2.Show()
        End If
        If IncorrectAnswers.Text = "3" Then
            PictureBox3.Show()
        End If
        If IncorrectAnswers.Text = "4" Then
            PictureBox4.Show()
        End If
        ' The fifth miss stops the timer and swaps this form for PracticeMakesPerfect.
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()
            Me.Hide()


        End If
        ' Twenty correct answers end the level and open TimesTable4.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            TimesTable4.Show()

        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' A new pair of factors replaces the old, the expected answer is recomputed from them, and
        ' the answer box is cleared for the next try.
        Label1.Text = MyRand.Next(0, 3).ToString
        Label3.Text = MyRand.Next(0, 3).ToString
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""


    End Sub
End Class
