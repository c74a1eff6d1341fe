Option Strict On
Option Explicit On


Namespace My
    
    ''' <summary>
    ''' The application framework's start: the window FormTestWebService is the main form, and the
    ''' program ends when it closes.
    ''' </summary>
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
            ' The window calls the services synchronously on its own thread. Under Mono, a Windows Forms
            ' synchronization context on that thread now and then keeps a call waiting until it times out,
            ' so none is installed; the window's code does not use one.
            Global.System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TestWebService.FormTestWebService
        End Sub
    End Class
End Namespace
