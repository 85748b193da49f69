Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
            ' No window synchronization context: Mono's HTTP client can post the end of a web service call to the
            ' window's thread, which is waiting for that call, so the call waited its whole time-out.
            Global.System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SyteLio.frmInicial
        End Sub

    End Class

End Namespace
