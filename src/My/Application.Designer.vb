Option Strict On
Option Explicit On


Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            ' Under Mono the default text rendering leaves the bordered, auto-sized task labels
            ' blank. UseCompatibleTextRendering is Shared and cannot be overridden, so it is set here.
            Global.System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(True)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            ' Each page shows the next one and then closes itself, so the program runs while any
            ' page is open.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.QuadG.QuadG01
        End Sub
    End Class

End Namespace
