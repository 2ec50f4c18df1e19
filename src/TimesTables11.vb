' A timed multiplication quiz: Start deals two random factors and stores their product in a hidden
' answer box, and each Next click scores the typed answer, deals a new question and checks the end
' conditions. Wrong answers play a sound and reveal one picture each, and the fifth wrong answer
' switches to PracticeMakesPerfect. Twenty right answers move on to TimesTables12. Button1 resets
' the counters, the 90-tick countdown and the pictures, and it is the only handler that re-enables
' Start.
Option Explicit On
Public Class TimesTables11
    Dim MyRand As Random = New Random()
    Dim Random As Integer
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        'SCORE CHECK STARTS HERE
        If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then

            ' The label text is converted to a number implicitly, so "3" + 1 gives 4.
            IAmScore.Text = IAmScore.Text + 1
        Else
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1


            Dim letsplayawavefile As New System.Media.SoundPlayer

            letsplayawavefile.SoundLocation = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TimesTablesSound1.wav")
            letsplayawavefile.Load()
            letsplayawavefile.Play()



        End If
        ' Only the picture matching the current count is shown, and earlier ones stay visible, so
        ' after three misses boxes 1 to 3 are on screen.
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
        If IncorrectAnswers.Text = "5" Then
            PictureBox5.Show()
            Timer1.Stop()
            PracticeMakesPerfect.Show()

            Me.Hide()
        End If

        ' The score is checked for exactly "20" right after it is incremented.
        If IAmScore.Text = "20" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
            StartButton.Enabled = False
            MsgBox("Level complete please go to next level")
            TimesTables12.Show()
            Me.Hide()
        End If

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        ' The upper bound of Next is exclusive, so each factor runs from 0 to 10.
        Label1.Text = MyRand.Next(0, 11).ToString()
        Label3.Text = MyRand.Next(0, 11).ToString()

        ' Both label strings are converted to numbers, so "7" and "6" store "42".
        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
        UserAnswerTextBox.Text = ""

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Multiplication.Close()

        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        Label1.Text = MyRand.Next(0, 11).ToString()
        Label3.Text = MyRand.Next(0, 11).ToString()

        CorrectAnswerTextBox.Text = Label1.Text * Label3.Text
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The text is decremented numerically, so starting from "90" the timer stops after 90
        ' ticks and Next is disabled.
        TimerTextBox1.Text = TimerTextBox1.Text - 1
        If TimerTextBox1.Text = "0" Then
            Timer1.Stop()
            ButtonNext.Enabled = False
        End If



    End Sub

    Private Sub TimesTables11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        TimesTables3.Hide()
        TimesTable4.Hide()
        TimesTables5.Hide()
        TimesTables6.Hide()
        TimesTables7.Hide()
        TimesTables8.Hide()
        TimesTables9.Hide()
        TimesTables10.Hide()

        TimesTables12.Hide()
        TimesTables13.Hide()
        TimesTables14.Hide()
        TimesTables16.Hide()
        TimesTables17.Hide()
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        IAmScore.Text = "0"
        IncorrectAnswers.Text = "0"
        TimerTextBox1.Text = "90"
        StartButton.Enabled = True
        PictureBox1.Hide()
        PictureBox2.Hide()
        PictureBox3.Hide()
        PictureBox4.Hide()
        PictureBox5.Hide()
    End Sub
End Class
