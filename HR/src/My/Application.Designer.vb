Namespace My

    'The VB application framework starts HR: it opens g_mainform, whose Load shows the sign-in
    'window Admin first and closes again when nobody signed in, which ends the program.
    'My.Settings are not saved on exit: cls_general keeps conn.txt's text in My.Settings.contodb
    'for the run, and a saved copy would outlive a new conn.txt.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.HR.g_mainform
        End Sub
    End Class
End Namespace
