Imports System.Media
Public Class Addition70
   
   ''' <summary>
   ''' Shared by StartButton_Click and ButtonNext_Click; Next(0, 70) excludes its upper bound, so
   ''' each operand falls between 0 and 69.
   ''' </summary>
   Dim MyRand As New Random()
   Dim Random As Integer

   ''' <summary>
   ''' Label9 to Label13 start hidden because ButtonNext_Click reveals one of them for each wrong
   ''' answer.
   ''' </summary>
   Private Sub Addition70_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

   Private Sub ButtonNext_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles ButtonNext.Click
      StartButton.Enabled = False
      ' The answer is checked by comparing text, so typing "07" when the sum is 7 counts as
      ' incorrect.
      If UserAnswerTextBox.Text = CorrectAnswerTextBox.Text Then
         ' The score is kept only as label text, so CDbl is needed to add to it and throws if that
         ' text is not numeric.
         IAmScore.Text = CDbl(IAmScore.Text) + 1
      Else
         IncorrectAnswers.Text = CDbl(IncorrectAnswers.Text) + 1
         ' The sound file is looked up beside the running program, not in the current working
         ' directory.
         Dim filename As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Randomize24.wav")
         Dim player As New SoundPlayer
         player.SoundLocation = filename
         player.Load()
         player.Play()

      End If
      ' Only the label that matches the current count is shown, but earlier labels stay visible,
      ' so the shown labels build up until Button1 hides them.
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
      ' A fifth wrong answer stops the countdown and hides this form, yet the method keeps running
      ' and still sets up a new question.
      If IncorrectAnswers.Text = "5" Then
         Label13.Show()
         Timer1.Stop()
         PracticeMakesPerfect.Show()
         Me.Hide()

      End If
      ' Twenty correct answers close the level and open Addition80.
      If IAmScore.Text = "20" Then
         Timer1.Stop()
         ButtonNext.Enabled = False
         StartButton.Enabled = False
         MsgBox("Level complete please go to next level")
         Addition80.Show()
         Me.Hide()
      End If
      CorrectAnswerTextBox.Text = CDbl(Label1.Text) * CDbl(Label3.Text)
      Label1.Text = MyRand.Next(0, 70).ToString
      Label3.Text = MyRand.Next(0, 70).ToString

      ' Sets the expected sum for the new pair; for example, operands 12 and 45 give 57.
      CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)
      UserAnswerTextBox.Text = ""
   End Sub

   ''' <summary>
   ''' ButtonNext only becomes usable after this runs, so a question always exists before the first
   ''' check.
   ''' </summary>
   Private Sub StartButton_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles StartButton.Click
      TimerTextBox1.Enabled = False
      Timer1.Start()
      ButtonNext.Enabled = True
      StartButton.Enabled = False
      Label1.Text = MyRand.Next(0, 70).ToString
      Label3.Text = MyRand.Next(0, 70).ToString
      CorrectAnswerTextBox.Text = CDbl(Label1.Text) + CDbl(Label3.Text)

   End Sub



   Private Sub Timer1_Tick(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) _
                           Handles Timer1.Tick
      ' The countdown loses one per tick; it reaches "0" because the Double 0 converts to that
      ' exact text.
      TimerTextBox1.Text = CDbl(TimerTextBox1.Text) - 1
      If TimerTextBox1.Text = "0" Then
         Timer1.Stop()
         ButtonNext.Enabled = False

      End If
   End Sub

 
   ''' <summary>
   ''' Resets the score, the miss count and the 90-second countdown, but keeps the current question
   ''' and leaves the timer box locked.
   ''' </summary>
   Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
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
