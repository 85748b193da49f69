''' <summary>
''' The splash window that exibir_splash shows through the SplashScreenManager.
''' </summary>
Public Class SplashScreen1
    Inherits DevExpress.XtraWaitForm.WaitForm

    Public Sub New()
        Me.Size = New System.Drawing.Size(400, 150)
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "SyteLio", .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.MiddleCenter, .Font = New System.Drawing.Font("Tahoma", 20.0!)})
    End Sub

End Class
