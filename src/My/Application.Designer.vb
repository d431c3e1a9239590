Option Strict On
Option Explicit On

Namespace My
    
    'The project's part of My.MyApplication: the options the application runs with, and its main form.
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            'Under Mono, a synchronous WCF call made on the window's thread stalls at times until its time-out
            'while that thread has a WindowsFormsSynchronizationContext: install none, before the first control.
            Global.System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = false
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SVNControlIWebCF.MainForm
        End Sub
    End Class
End Namespace
