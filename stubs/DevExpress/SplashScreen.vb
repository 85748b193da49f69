' Stand-in for the DevExpress XtraSplashScreen and XtraWaitForm controls used by SyteLio (see README).
Namespace DevExpress.XtraSplashScreen

    ''' <summary>A splash form; shown by SplashScreenManager.</summary>
    Partial Public Class SplashScreen
        Inherits DevExpress.XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
        End Sub
    End Class

    ''' <summary>Shows one wait or splash form at a time as a plain modeless window.</summary>
    Partial Public Class SplashScreenManager
        Inherits System.ComponentModel.Component
        Private Shared _form As Form
        Public Sub New()
        End Sub
        Public Shared Sub ShowForm(type As Type)
            ShowForm(Nothing, type)
        End Sub
        Public Shared Sub ShowForm(parentForm As Form, type As Type)
            CloseForm()
            Dim f = TryCast(Activator.CreateInstance(type), Form)
            If f Is Nothing Then Return
            f.ShowInTaskbar = False
            f.TopMost = True
            If f.StartPosition = FormStartPosition.WindowsDefaultLocation Then f.StartPosition = FormStartPosition.CenterScreen
            _form = f
            f.Show()
            f.Refresh()
        End Sub
        Public Shared Sub CloseForm()
            Dim f = _form
            _form = Nothing
            If f IsNot Nothing AndAlso Not f.IsDisposed Then
                f.Close()
                f.Dispose()
            End If
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraWaitForm

    ''' <summary>A wait form: a small borderless window with a caption and a description.</summary>
    Partial Public Class WaitForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
        End Sub
    End Class

End Namespace
