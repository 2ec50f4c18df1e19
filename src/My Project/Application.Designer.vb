Namespace My

    'The application framework's part of MyApplication: it starts the screen named on the command line.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            'The screens close the screen that opened them, so the program ends with its last form.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        'The first argument names the My.Forms default instance to open (Level1, Multiplication ...);
        'with none, the first addition level opens.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Dim formName As String = "Addition3"
            If Me.CommandLineArgs.Count > 0 Then formName = Me.CommandLineArgs(0)
            Me.MainForm = CallByName(Global.MathsTestForKids.My.MyProject.Forms, formName, CallType.Get)
        End Sub
    End Class
End Namespace
