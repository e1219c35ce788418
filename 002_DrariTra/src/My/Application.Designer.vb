Option Strict On
Option Explicit On

Namespace My
    Partial Friend Class MyApplication
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            ' Under Mono a synchronous SOAP call made on the UI thread may never return
            ' while the WinForms synchronization context is installed there.
            Global.System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
            Me.MainForm = Global.DrariTra.frmLicencas
        End Sub
    End Class
End Namespace
