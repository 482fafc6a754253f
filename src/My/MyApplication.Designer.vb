
Namespace My
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
            ' Mono's WCF client completes its calls on this context, which would be the blocked UI thread.
            Global.System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ALTAFEN.FrmPrincipal
        End Sub
    End Class
End Namespace
