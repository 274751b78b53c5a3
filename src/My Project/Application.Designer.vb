Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The Visual Basic application framework starts the program with frmMain and ends it when
    ''' frmMain closes. My.Settings are saved to the user's config by frmMain when Generate / Edit
    ''' Slips returns OK, not on exit: Mono writes settings still at their defaults as empty.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Request_Slip_Generator.frmMain
        End Sub
    End Class
End Namespace
