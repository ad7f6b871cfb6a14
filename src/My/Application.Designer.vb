Option Strict On
Option Explicit On


Namespace My

    'The application framework's settings: the Trial screen starts the program, and the program
    'runs on until its last form closes (Main_Load closes Trial, Main_Disposed ends the program).
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Password_Form_Builder.Trial
        End Sub
    End Class
End Namespace
