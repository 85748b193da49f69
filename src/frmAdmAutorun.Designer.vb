<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmAutorun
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMensagem = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdFechar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 85)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(336, 69)
        Me.PanelControl2.TabIndex = 1
        '
        'cmdFechar
        '
        Me.cmdFechar.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdFechar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFechar.Location = New System.Drawing.Point(269, 2)
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(65, 65)
        Me.cmdFechar.TabIndex = 0
        Me.cmdFechar.Text = "Fechar"
        '
        'lblMensagem
        '
        Me.lblMensagem.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensagem.Appearance.Options.UseFont = True
        Me.lblMensagem.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMensagem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMensagem.Location = New System.Drawing.Point(0, 0)
        Me.lblMensagem.Name = "lblMensagem"
        Me.lblMensagem.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblMensagem.Size = New System.Drawing.Size(336, 85)
        Me.lblMensagem.TabIndex = 2
        '
        'frmAdmAutorun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 154)
        Me.Controls.Add(Me.lblMensagem)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAdmAutorun"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Senha do Suporte"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblMensagem As DevExpress.XtraEditors.LabelControl
End Class
