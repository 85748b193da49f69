<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProdutoresAssinatura
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProdutoresAssinatura))
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl
        Me.txtLogoEmail = New DevExpress.XtraEditors.TextEdit
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton
        Me.pctLogoEmail = New System.Windows.Forms.PictureBox
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.lblProdutor = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.txtLogoEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLogoEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl19.Controls.Add(Me.txtLogoEmail)
        Me.GroupControl19.Controls.Add(Me.SimpleButton5)
        Me.GroupControl19.Controls.Add(Me.pctLogoEmail)
        Me.GroupControl19.Controls.Add(Me.SimpleButton4)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl19.Location = New System.Drawing.Point(0, 65)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(490, 133)
        Me.GroupControl19.TabIndex = 34
        Me.GroupControl19.Text = "Assinatura"
        '
        'txtLogoEmail
        '
        Me.txtLogoEmail.Location = New System.Drawing.Point(209, 105)
        Me.txtLogoEmail.Name = "txtLogoEmail"
        Me.txtLogoEmail.Size = New System.Drawing.Size(269, 22)
        Me.txtLogoEmail.TabIndex = 34
        Me.txtLogoEmail.Visible = False
        '
        'SimpleButton5
        '
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(270, 29)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(55, 56)
        Me.SimpleButton5.TabIndex = 33
        Me.SimpleButton5.Text = "Limpar"
        '
        'pctLogoEmail
        '
        Me.pctLogoEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctLogoEmail.Location = New System.Drawing.Point(3, 28)
        Me.pctLogoEmail.Name = "pctLogoEmail"
        Me.pctLogoEmail.Size = New System.Drawing.Size(200, 100)
        Me.pctLogoEmail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctLogoEmail.TabIndex = 29
        Me.pctLogoEmail.TabStop = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(209, 29)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(55, 56)
        Me.SimpleButton4.TabIndex = 30
        Me.SimpleButton4.Text = "Buscar"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.lblProdutor)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(490, 65)
        Me.GroupControl1.TabIndex = 35
        Me.GroupControl1.Text = "Produtor"
        '
        'lblProdutor
        '
        Me.lblProdutor.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProdutor.Appearance.Options.UseFont = True
        Me.lblProdutor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProdutor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProdutor.Location = New System.Drawing.Point(2, 22)
        Me.lblProdutor.Name = "lblProdutor"
        Me.lblProdutor.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblProdutor.Size = New System.Drawing.Size(486, 41)
        Me.lblProdutor.TabIndex = 0
        Me.lblProdutor.Text = "LabelControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdSalvar)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 200)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(490, 74)
        Me.PanelControl1.TabIndex = 36
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSalvar.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvar.Location = New System.Drawing.Point(2, 2)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(70, 70)
        Me.cmdSalvar.TabIndex = 26
        Me.cmdSalvar.Text = "Salvar"
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(418, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(70, 70)
        Me.cmdCancela.TabIndex = 27
        Me.cmdCancela.Text = "Sair"
        '
        'frmProdutoresAssinatura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 274)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl19)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProdutoresAssinatura"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Assinatura do Produtor"
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.txtLogoEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLogoEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLogoEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctLogoEmail As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblProdutor As DevExpress.XtraEditors.LabelControl
End Class
