<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpcoesImpressaoSinistro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpcoesImpressaoSinistro))
        Me.fraTipo = New DevExpress.XtraEditors.GroupControl()
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl()
        Me.fraParcelasComissao = New DevExpress.XtraEditors.GroupControl()
        Me.optHistoricoTerceiro = New DevExpress.XtraEditors.RadioGroup()
        Me.fraComissao = New DevExpress.XtraEditors.GroupControl()
        Me.optHistoricoSegurado = New DevExpress.XtraEditors.RadioGroup()
        Me.fraTerceiros = New DevExpress.XtraEditors.GroupControl()
        Me.optTerceiros = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.optCoberturas = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optClasseBonus = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTipo.SuspendLayout()
        CType(Me.fraParcelasComissao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraParcelasComissao.SuspendLayout()
        CType(Me.optHistoricoTerceiro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraComissao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraComissao.SuspendLayout()
        CType(Me.optHistoricoSegurado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTerceiros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTerceiros.SuspendLayout()
        CType(Me.optTerceiros.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.optCoberturas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optClasseBonus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraTipo
        '
        Me.fraTipo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTipo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraTipo.AppearanceCaption.Options.UseFont = True
        Me.fraTipo.AppearanceCaption.Options.UseForeColor = True
        Me.fraTipo.Controls.Add(Me.lblCliente)
        Me.fraTipo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTipo.Location = New System.Drawing.Point(0, 0)
        Me.fraTipo.Name = "fraTipo"
        Me.fraTipo.Size = New System.Drawing.Size(704, 60)
        Me.fraTipo.TabIndex = 1
        Me.fraTipo.Text = "Cliente"
        '
        'lblCliente
        '
        Me.lblCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Appearance.Options.UseFont = True
        Me.lblCliente.Appearance.Options.UseTextOptions = True
        Me.lblCliente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente.Location = New System.Drawing.Point(2, 22)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblCliente.Size = New System.Drawing.Size(700, 36)
        Me.lblCliente.TabIndex = 1
        Me.lblCliente.Text = "LabelControl1"
        '
        'fraParcelasComissao
        '
        Me.fraParcelasComissao.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraParcelasComissao.AppearanceCaption.Options.UseFont = True
        Me.fraParcelasComissao.Controls.Add(Me.optHistoricoTerceiro)
        Me.fraParcelasComissao.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraParcelasComissao.Location = New System.Drawing.Point(422, 22)
        Me.fraParcelasComissao.Name = "fraParcelasComissao"
        Me.fraParcelasComissao.Size = New System.Drawing.Size(140, 55)
        Me.fraParcelasComissao.TabIndex = 15
        Me.fraParcelasComissao.Text = "Histórico Terceiro"
        '
        'optHistoricoTerceiro
        '
        Me.optHistoricoTerceiro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optHistoricoTerceiro.Location = New System.Drawing.Point(2, 22)
        Me.optHistoricoTerceiro.Name = "optHistoricoTerceiro"
        Me.optHistoricoTerceiro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optHistoricoTerceiro.Size = New System.Drawing.Size(136, 31)
        Me.optHistoricoTerceiro.TabIndex = 15
        '
        'fraComissao
        '
        Me.fraComissao.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComissao.AppearanceCaption.Options.UseFont = True
        Me.fraComissao.Controls.Add(Me.optHistoricoSegurado)
        Me.fraComissao.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraComissao.Location = New System.Drawing.Point(282, 22)
        Me.fraComissao.Name = "fraComissao"
        Me.fraComissao.Size = New System.Drawing.Size(140, 55)
        Me.fraComissao.TabIndex = 14
        Me.fraComissao.Text = "Histórico Segurado"
        '
        'optHistoricoSegurado
        '
        Me.optHistoricoSegurado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optHistoricoSegurado.Location = New System.Drawing.Point(2, 22)
        Me.optHistoricoSegurado.Name = "optHistoricoSegurado"
        Me.optHistoricoSegurado.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optHistoricoSegurado.Size = New System.Drawing.Size(136, 31)
        Me.optHistoricoSegurado.TabIndex = 15
        '
        'fraTerceiros
        '
        Me.fraTerceiros.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTerceiros.AppearanceCaption.Options.UseFont = True
        Me.fraTerceiros.Controls.Add(Me.optTerceiros)
        Me.fraTerceiros.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraTerceiros.Location = New System.Drawing.Point(142, 22)
        Me.fraTerceiros.Name = "fraTerceiros"
        Me.fraTerceiros.Size = New System.Drawing.Size(140, 55)
        Me.fraTerceiros.TabIndex = 12
        Me.fraTerceiros.Text = "Terceiros"
        '
        'optTerceiros
        '
        Me.optTerceiros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTerceiros.Location = New System.Drawing.Point(2, 22)
        Me.optTerceiros.Name = "optTerceiros"
        Me.optTerceiros.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optTerceiros.Size = New System.Drawing.Size(136, 31)
        Me.optTerceiros.TabIndex = 13
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.Controls.Add(Me.optCoberturas)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(140, 55)
        Me.GroupControl13.TabIndex = 10
        Me.GroupControl13.Text = "Coberturas Afetadas"
        '
        'optCoberturas
        '
        Me.optCoberturas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCoberturas.Location = New System.Drawing.Point(2, 22)
        Me.optCoberturas.Name = "optCoberturas"
        Me.optCoberturas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optCoberturas.Size = New System.Drawing.Size(136, 31)
        Me.optCoberturas.TabIndex = 11
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 140)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(704, 69)
        Me.PanelControl2.TabIndex = 0
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(637, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 2
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 1
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.fraParcelasComissao)
        Me.GroupControl1.Controls.Add(Me.fraComissao)
        Me.GroupControl1.Controls.Add(Me.fraTerceiros)
        Me.GroupControl1.Controls.Add(Me.GroupControl13)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 60)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(704, 79)
        Me.GroupControl1.TabIndex = 21
        Me.GroupControl1.Text = "Opções de Impressão"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.optClasseBonus)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(562, 22)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(140, 55)
        Me.GroupControl2.TabIndex = 16
        Me.GroupControl2.Text = "Classe de Bônus"
        '
        'optClasseBonus
        '
        Me.optClasseBonus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optClasseBonus.Location = New System.Drawing.Point(2, 22)
        Me.optClasseBonus.Name = "optClasseBonus"
        Me.optClasseBonus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optClasseBonus.Size = New System.Drawing.Size(136, 31)
        Me.optClasseBonus.TabIndex = 15
        '
        'frmOpcoesImpressaoSinistro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 209)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraTipo)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOpcoesImpressaoSinistro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opções de Impressão do Aviso"
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTipo.ResumeLayout(False)
        CType(Me.fraParcelasComissao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraParcelasComissao.ResumeLayout(False)
        CType(Me.optHistoricoTerceiro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraComissao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraComissao.ResumeLayout(False)
        CType(Me.optHistoricoSegurado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTerceiros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTerceiros.ResumeLayout(False)
        CType(Me.optTerceiros.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.optCoberturas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optClasseBonus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraTipo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraParcelasComissao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optHistoricoTerceiro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraComissao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optHistoricoSegurado As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraTerceiros As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optTerceiros As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optCoberturas As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optClasseBonus As DevExpress.XtraEditors.RadioGroup
End Class
