''' <summary>
''' Runs a higher-or-lower round on two random digits. Start draws the first pair and flags which
''' side is higher in CheckBox1 (left) and CheckBox2 (right). Higher and Lower record the player's
''' pick in CheckBox3 or CheckBox4 and lock the other button. Next scores that pick against the
''' flagged pair, clears it and draws a new pair, so the check boxes carry state between the
''' handlers.
''' </summary>
Public Class HigherThan
    Private MyRand As New Random

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        TimerTextBox1.Enabled = False
        Timer1.Start()
        ButtonNext.Enabled = True
        StartButton.Enabled = False
        ' Next(0, 8) gives 0 to 7, one character each, so comparing the label strings orders them
        ' as numbers.
        Label1.Text = MyRand.Next(0, 8).ToString()
        Label3.Text = MyRand.Next(0, 8).ToString()

        If Label1.Text > Label3.Text Then
            'This question
            CheckBox1.CheckState = "1"
        Else
            CheckBox1.CheckState = "0"
            ' A tie leaves both flags unchecked, so neither pick scores on the following Next.
            If Label3.Text > Label1.Text Then
                CheckBox2.CheckState = "1"
            Else
                CheckBox2.CheckState = "0"
            End If
        End If
    End Sub

    Private Sub HigherThan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
        Label9.Hide()
        Label10.Hide()
        Label11.Hide()
        Label12.Hide()
        Label13.Hide()
        CheckBox3.CheckState = CheckState.Unchecked

        CheckBox4.CheckState = CheckState.Unchecked
    End Sub

    Dim Random As Integer
    Private Sub ButtonNext_Click(sender As Object, e As EventArgs) Handles ButtonNext.Click
        StartButton.Enabled = False
        HigherButton.Enabled = True
        LowerButton.Enabled = True
        ' The choice is judged against the pair on screen, before the next pair is drawn: Higher
        ' is right when the left digit is higher, Lower when the right one is.
        If (CheckBox1.CheckState = 1 And CheckBox3.CheckState = 1) Or (CheckBox2.CheckState = 1 And CheckBox4.CheckState = 1) Then
            ' The label text is converted to a number, so "3" becomes 4.
            IAmScore.Text = IAmScore.Text + 1
        Else
            ' A round with no pick also lands here, since neither choice box is checked.
            IncorrectAnswers.Text = IncorrectAnswers.Text + 1
        End If
        CheckBox3.CheckState = CheckState.Unchecked
        CheckBox4.CheckState = CheckState.Unchecked
        ' Next(0, 9) gives 0 to 8.
        Label1.Text = MyRand.Next(0, 9).ToString()
        Label3.Text = MyRand.Next(0, 9).ToString()
        If Label1.Text > Label3.Text Then
            'This question
            CheckBox1.CheckState = "1"
        Else
            CheckBox1.CheckState = "0"
        End If
        ' A separate test, so a tie clears both flags.
        If Label3.Text > Label1.Text Then
            CheckBox2.CheckState = "1"
        Else
            CheckBox2.CheckState = "0"
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles HigherButton.Click
        CheckBox3.CheckState = CheckState.Checked
        CheckBox4.CheckState = CheckState.Unchecked
        ' One pick per round; Next re-enables both buttons.
        LowerButton.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles LowerButton.Click
        CheckBox4.CheckState = CheckState.Checked
        CheckBox3.CheckState = CheckState.Unchecked
        HigherButton.Enabled = False

    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged

    End Sub
End Class
