<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTesteLogo
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pctLogoImp = New System.Windows.Forms.PictureBox()
        CType(Me.pctLogoImp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctLogoImp
        '
        Me.pctLogoImp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pctLogoImp.Location = New System.Drawing.Point(12, 12)
        Me.pctLogoImp.Name = "pctLogoImp"
        Me.pctLogoImp.Size = New System.Drawing.Size(828, 629)
        Me.pctLogoImp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctLogoImp.TabIndex = 30
        Me.pctLogoImp.TabStop = False
        '
        'frmTesteLogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(852, 653)
        Me.Controls.Add(Me.pctLogoImp)
        Me.Name = "frmTesteLogo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTesteLogo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pctLogoImp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pctLogoImp As Windows.Forms.PictureBox
End Class
