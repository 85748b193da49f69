''' <summary>
''' The wait window that exibir_aguardando shows through the SplashScreenManager while the program works.
''' </summary>
Public Class frmAguardando
    Inherits DevExpress.XtraWaitForm.WaitForm

    Public Sub New()
        Me.Size = New System.Drawing.Size(246, 73)
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Aguarde...", .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.MiddleCenter, .Font = New System.Drawing.Font("Tahoma", 12.0!)})
    End Sub

End Class
