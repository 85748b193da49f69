<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinanceiroSeguroParcelasCliente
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinanceiroSeguroParcelasCliente))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraReplicar = New DevExpress.XtraEditors.GroupControl()
        Me.spinReplicar = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.spinNparcela = New DevExpress.XtraEditors.SpinEdit()
        Me.fraPrimeira = New DevExpress.XtraEditors.GroupControl()
        Me.fraBuscaPrimeira = New DevExpress.XtraEditors.PanelControl()
        Me.cmdBuscar1 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraCartaoPrimeira = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObs1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.txtValidade1 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNCartao1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbBandeira1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.AbandeiracartaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsApoio = New SyteLio.dsApoio()
        Me.fraContaPrimeira = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.fraCNPJ1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCNPJ1 = New DevExpress.XtraEditors.TextEdit()
        Me.fraCPF1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbPessoa1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.ApessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        Me.cmdCPFCliente1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtConta1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAgencia1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbBanco1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.AbancoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbForma1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.SegformapagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceiroSeguro = New SyteLio.dsFinanceiroSeguro()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.calValor1 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.dtVence1 = New DevExpress.XtraEditors.DateEdit()
        Me.ComrateioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.ComparcelasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraReplicar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraReplicar.SuspendLayout()
        CType(Me.spinReplicar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.spinNparcela.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrimeira.SuspendLayout()
        CType(Me.fraBuscaPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBuscaPrimeira.SuspendLayout()
        CType(Me.fraCartaoPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCartaoPrimeira.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.txtObs1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.txtValidade1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.txtNCartao1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.cmbBandeira1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbandeiracartaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraContaPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraContaPrimeira.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.fraCNPJ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ1.SuspendLayout()
        CType(Me.txtCNPJ1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCPF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF1.SuspendLayout()
        CType(Me.txtCPF1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.cmbPessoa1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtConta1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.txtAgencia1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.cmbBanco1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.cmbForma1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegformapagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.calValor1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComrateioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComparcelasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSalvar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 514)
        Me.NavBarControl1.TabIndex = 27
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navSalvar.Appearance.Options.UseFont = True
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Location = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.GroupControl1.Controls.Add(Me.PanelControl1)
        Me.GroupControl1.Controls.Add(Me.fraPrimeira)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(125, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(411, 514)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Parcela do Cliente"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraReplicar)
        Me.PanelControl1.Controls.Add(Me.GroupControl39)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(2, 443)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(407, 69)
        Me.PanelControl1.TabIndex = 9
        '
        'fraReplicar
        '
        Me.fraReplicar.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraReplicar.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraReplicar.AppearanceCaption.Options.UseFont = True
        Me.fraReplicar.AppearanceCaption.Options.UseForeColor = True
        Me.fraReplicar.Controls.Add(Me.spinReplicar)
        Me.fraReplicar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraReplicar.Location = New System.Drawing.Point(196, 2)
        Me.fraReplicar.Name = "fraReplicar"
        Me.fraReplicar.Size = New System.Drawing.Size(209, 65)
        Me.fraReplicar.TabIndex = 8
        Me.fraReplicar.Text = "Quantidade de Parcelas"
        '
        'spinReplicar
        '
        Me.spinReplicar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spinReplicar.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinReplicar.EnterMoveNextControl = True
        Me.spinReplicar.Location = New System.Drawing.Point(2, 22)
        Me.spinReplicar.Name = "spinReplicar"
        Me.spinReplicar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinReplicar.Properties.Appearance.Options.UseFont = True
        Me.spinReplicar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinReplicar.Properties.DisplayFormat.FormatString = "n0"
        Me.spinReplicar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinReplicar.Properties.EditFormat.FormatString = "n0"
        Me.spinReplicar.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinReplicar.Properties.Mask.EditMask = "n0"
        Me.spinReplicar.Properties.MaxLength = 3
        Me.spinReplicar.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spinReplicar.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinReplicar.Size = New System.Drawing.Size(205, 42)
        Me.spinReplicar.TabIndex = 14
        '
        'GroupControl39
        '
        Me.GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl39.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl39.AppearanceCaption.Options.UseFont = True
        Me.GroupControl39.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl39.Controls.Add(Me.spinNparcela)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(194, 65)
        Me.GroupControl39.TabIndex = 13
        Me.GroupControl39.Text = "N° da Primeira Parcela"
        '
        'spinNparcela
        '
        Me.spinNparcela.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spinNparcela.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinNparcela.EnterMoveNextControl = True
        Me.spinNparcela.Location = New System.Drawing.Point(2, 22)
        Me.spinNparcela.Name = "spinNparcela"
        Me.spinNparcela.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinNparcela.Properties.Appearance.Options.UseFont = True
        Me.spinNparcela.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinNparcela.Properties.DisplayFormat.FormatString = "n0"
        Me.spinNparcela.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinNparcela.Properties.EditFormat.FormatString = "n0"
        Me.spinNparcela.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinNparcela.Properties.Mask.EditMask = "n0"
        Me.spinNparcela.Properties.MaxLength = 4
        Me.spinNparcela.Properties.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.spinNparcela.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinNparcela.Size = New System.Drawing.Size(190, 42)
        Me.spinNparcela.TabIndex = 13
        '
        'fraPrimeira
        '
        Me.fraPrimeira.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrimeira.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraPrimeira.AppearanceCaption.Options.UseFont = True
        Me.fraPrimeira.AppearanceCaption.Options.UseForeColor = True
        Me.fraPrimeira.Controls.Add(Me.fraBuscaPrimeira)
        Me.fraPrimeira.Controls.Add(Me.fraCartaoPrimeira)
        Me.fraPrimeira.Controls.Add(Me.fraContaPrimeira)
        Me.fraPrimeira.Controls.Add(Me.PanelControl2)
        Me.fraPrimeira.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPrimeira.Location = New System.Drawing.Point(2, 22)
        Me.fraPrimeira.Name = "fraPrimeira"
        Me.fraPrimeira.Size = New System.Drawing.Size(407, 74)
        Me.fraPrimeira.TabIndex = 2
        '
        'fraBuscaPrimeira
        '
        Me.fraBuscaPrimeira.Controls.Add(Me.cmdBuscar1)
        Me.fraBuscaPrimeira.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraBuscaPrimeira.Location = New System.Drawing.Point(2, 322)
        Me.fraBuscaPrimeira.Name = "fraBuscaPrimeira"
        Me.fraBuscaPrimeira.Size = New System.Drawing.Size(403, 44)
        Me.fraBuscaPrimeira.TabIndex = 8
        '
        'cmdBuscar1
        '
        Me.cmdBuscar1.Appearance.Options.UseTextOptions = True
        Me.cmdBuscar1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdBuscar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdBuscar1.ImageOptions.Image = My.Resources.Resources.lupa24
        Me.cmdBuscar1.Location = New System.Drawing.Point(2, 2)
        Me.cmdBuscar1.Name = "cmdBuscar1"
        Me.cmdBuscar1.Size = New System.Drawing.Size(96, 40)
        Me.cmdBuscar1.TabIndex = 1
        Me.cmdBuscar1.Text = "Buscar Conta"
        '
        'fraCartaoPrimeira
        '
        Me.fraCartaoPrimeira.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCartaoPrimeira.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCartaoPrimeira.AppearanceCaption.Options.UseFont = True
        Me.fraCartaoPrimeira.AppearanceCaption.Options.UseForeColor = True
        Me.fraCartaoPrimeira.Controls.Add(Me.PanelControl7)
        Me.fraCartaoPrimeira.Controls.Add(Me.PanelControl6)
        Me.fraCartaoPrimeira.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCartaoPrimeira.Location = New System.Drawing.Point(2, 197)
        Me.fraCartaoPrimeira.Name = "fraCartaoPrimeira"
        Me.fraCartaoPrimeira.Size = New System.Drawing.Size(403, 125)
        Me.fraCartaoPrimeira.TabIndex = 7
        Me.fraCartaoPrimeira.Text = "Dados do Cartão"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl16)
        Me.PanelControl7.Controls.Add(Me.GroupControl18)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 72)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(399, 50)
        Me.PanelControl7.TabIndex = 7
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl16.Controls.Add(Me.txtObs1)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(96, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(301, 46)
        Me.GroupControl16.TabIndex = 4
        Me.GroupControl16.Text = "Observações"
        '
        'txtObs1
        '
        Me.txtObs1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs1.EnterMoveNextControl = True
        Me.txtObs1.Location = New System.Drawing.Point(2, 22)
        Me.txtObs1.Name = "txtObs1"
        Me.txtObs1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs1.Properties.Appearance.Options.UseFont = True
        Me.txtObs1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs1.Properties.MaxLength = 25
        Me.txtObs1.Size = New System.Drawing.Size(297, 24)
        Me.txtObs1.TabIndex = 9
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl18.Controls.Add(Me.txtValidade1)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(94, 46)
        Me.GroupControl18.TabIndex = 2
        Me.GroupControl18.Text = "Validade"
        '
        'txtValidade1
        '
        Me.txtValidade1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtValidade1.EditValue = ""
        Me.txtValidade1.EnterMoveNextControl = True
        Me.txtValidade1.Location = New System.Drawing.Point(2, 22)
        Me.txtValidade1.Name = "txtValidade1"
        Me.txtValidade1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValidade1.Properties.Appearance.Options.UseFont = True
        Me.txtValidade1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtValidade1.Properties.MaxLength = 10
        Me.txtValidade1.Size = New System.Drawing.Size(90, 24)
        Me.txtValidade1.TabIndex = 7
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl15)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(399, 50)
        Me.PanelControl6.TabIndex = 6
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.txtNCartao1)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl15.Location = New System.Drawing.Point(192, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(205, 46)
        Me.GroupControl15.TabIndex = 4
        Me.GroupControl15.Text = "Nº do Cartão"
        '
        'txtNCartao1
        '
        Me.txtNCartao1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNCartao1.EditValue = ""
        Me.txtNCartao1.EnterMoveNextControl = True
        Me.txtNCartao1.Location = New System.Drawing.Point(2, 22)
        Me.txtNCartao1.Name = "txtNCartao1"
        Me.txtNCartao1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNCartao1.Properties.Appearance.Options.UseFont = True
        Me.txtNCartao1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNCartao1.Properties.MaxLength = 20
        Me.txtNCartao1.Size = New System.Drawing.Size(201, 24)
        Me.txtNCartao1.TabIndex = 5
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl17.Controls.Add(Me.cmbBandeira1)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(190, 46)
        Me.GroupControl17.TabIndex = 2
        Me.GroupControl17.Text = "Bandeira"
        '
        'cmbBandeira1
        '
        Me.cmbBandeira1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbBandeira1.EnterMoveNextControl = True
        Me.cmbBandeira1.Location = New System.Drawing.Point(2, 22)
        Me.cmbBandeira1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBandeira1.Name = "cmbBandeira1"
        Me.cmbBandeira1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBandeira1.Properties.Appearance.Options.UseFont = True
        Me.cmbBandeira1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Bandeira", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbBandeira1.Properties.DataSource = Me.AbandeiracartaoBindingSource
        Me.cmbBandeira1.Properties.DisplayMember = "descricao"
        Me.cmbBandeira1.Properties.ValueMember = "codigo"
        Me.cmbBandeira1.Size = New System.Drawing.Size(186, 24)
        Me.cmbBandeira1.TabIndex = 3
        '
        'AbandeiracartaoBindingSource
        '
        Me.AbandeiracartaoBindingSource.DataMember = "a_bandeiracartao"
        Me.AbandeiracartaoBindingSource.DataSource = Me.DsApoio
        '
        'DsApoio
        '
        Me.DsApoio.DataSetName = "dsApoio"
        Me.DsApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraContaPrimeira
        '
        Me.fraContaPrimeira.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraContaPrimeira.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraContaPrimeira.AppearanceCaption.Options.UseFont = True
        Me.fraContaPrimeira.AppearanceCaption.Options.UseForeColor = True
        Me.fraContaPrimeira.Controls.Add(Me.PanelControl4)
        Me.fraContaPrimeira.Controls.Add(Me.PanelControl3)
        Me.fraContaPrimeira.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraContaPrimeira.Location = New System.Drawing.Point(2, 72)
        Me.fraContaPrimeira.Name = "fraContaPrimeira"
        Me.fraContaPrimeira.Size = New System.Drawing.Size(403, 125)
        Me.fraContaPrimeira.TabIndex = 6
        Me.fraContaPrimeira.Text = "Dados da Conta"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.fraCNPJ1)
        Me.PanelControl4.Controls.Add(Me.fraCPF1)
        Me.PanelControl4.Controls.Add(Me.GroupControl14)
        Me.PanelControl4.Controls.Add(Me.cmdCPFCliente1)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 72)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(399, 50)
        Me.PanelControl4.TabIndex = 6
        '
        'fraCNPJ1
        '
        Me.fraCNPJ1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCNPJ1.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ1.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ1.Controls.Add(Me.txtCNPJ1)
        Me.fraCNPJ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCNPJ1.Location = New System.Drawing.Point(96, 2)
        Me.fraCNPJ1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ1.Name = "fraCNPJ1"
        Me.fraCNPJ1.Size = New System.Drawing.Size(196, 46)
        Me.fraCNPJ1.TabIndex = 14
        Me.fraCNPJ1.Text = "CNPJ"
        '
        'txtCNPJ1
        '
        Me.txtCNPJ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCNPJ1.EnterMoveNextControl = True
        Me.txtCNPJ1.Location = New System.Drawing.Point(2, 22)
        Me.txtCNPJ1.Name = "txtCNPJ1"
        Me.txtCNPJ1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ1.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ1.Properties.Mask.EditMask = "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}"
        Me.txtCNPJ1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCNPJ1.Properties.MaxLength = 18
        Me.txtCNPJ1.Size = New System.Drawing.Size(192, 24)
        Me.txtCNPJ1.TabIndex = 14
        '
        'fraCPF1
        '
        Me.fraCPF1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPF1.AppearanceCaption.Options.UseFont = True
        Me.fraCPF1.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF1.Controls.Add(Me.txtCPF1)
        Me.fraCPF1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCPF1.Location = New System.Drawing.Point(96, 2)
        Me.fraCPF1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCPF1.Name = "fraCPF1"
        Me.fraCPF1.Size = New System.Drawing.Size(196, 46)
        Me.fraCPF1.TabIndex = 12
        Me.fraCPF1.Text = "CPF"
        '
        'txtCPF1
        '
        Me.txtCPF1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCPF1.EnterMoveNextControl = True
        Me.txtCPF1.Location = New System.Drawing.Point(2, 22)
        Me.txtCPF1.Name = "txtCPF1"
        Me.txtCPF1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF1.Properties.Appearance.Options.UseFont = True
        Me.txtCPF1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF1.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPF1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCPF1.Properties.MaxLength = 14
        Me.txtCPF1.Size = New System.Drawing.Size(192, 24)
        Me.txtCPF1.TabIndex = 12
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.cmbPessoa1)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(94, 46)
        Me.GroupControl14.TabIndex = 2
        Me.GroupControl14.Text = "Pessoa"
        '
        'cmbPessoa1
        '
        Me.cmbPessoa1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbPessoa1.EnterMoveNextControl = True
        Me.cmbPessoa1.Location = New System.Drawing.Point(2, 22)
        Me.cmbPessoa1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbPessoa1.Name = "cmbPessoa1"
        Me.cmbPessoa1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPessoa1.Properties.Appearance.Options.UseFont = True
        Me.cmbPessoa1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Pessoa", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbPessoa1.Properties.DataSource = Me.ApessoaBindingSource
        Me.cmbPessoa1.Properties.DisplayMember = "descricao"
        Me.cmbPessoa1.Properties.ValueMember = "codigo"
        Me.cmbPessoa1.Size = New System.Drawing.Size(90, 24)
        Me.cmbPessoa1.TabIndex = 11
        '
        'ApessoaBindingSource
        '
        Me.ApessoaBindingSource.DataMember = "a_pessoa"
        Me.ApessoaBindingSource.DataSource = Me.DsCliente
        '
        'DsCliente
        '
        Me.DsCliente.DataSetName = "dsCliente"
        Me.DsCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdCPFCliente1
        '
        Me.cmdCPFCliente1.Appearance.Options.UseTextOptions = True
        Me.cmdCPFCliente1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdCPFCliente1.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCPFCliente1.ImageOptions.SvgImage = CType(resources.GetObject("cmdCPFCliente1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCPFCliente1.Location = New System.Drawing.Point(292, 2)
        Me.cmdCPFCliente1.Name = "cmdCPFCliente1"
        Me.cmdCPFCliente1.Size = New System.Drawing.Size(105, 46)
        Me.cmdCPFCliente1.TabIndex = 13
        Me.cmdCPFCliente1.Text = "CPF do Cliente"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl9)
        Me.PanelControl3.Controls.Add(Me.GroupControl10)
        Me.PanelControl3.Controls.Add(Me.GroupControl11)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(399, 50)
        Me.PanelControl3.TabIndex = 5
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.txtConta1)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(290, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(107, 46)
        Me.GroupControl9.TabIndex = 4
        Me.GroupControl9.Text = "Conta"
        '
        'txtConta1
        '
        Me.txtConta1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtConta1.EditValue = ""
        Me.txtConta1.EnterMoveNextControl = True
        Me.txtConta1.Location = New System.Drawing.Point(2, 22)
        Me.txtConta1.Name = "txtConta1"
        Me.txtConta1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConta1.Properties.Appearance.Options.UseFont = True
        Me.txtConta1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConta1.Properties.MaxLength = 15
        Me.txtConta1.Size = New System.Drawing.Size(103, 24)
        Me.txtConta1.TabIndex = 7
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.txtAgencia1)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(192, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(98, 46)
        Me.GroupControl10.TabIndex = 3
        Me.GroupControl10.Text = "Agência"
        '
        'txtAgencia1
        '
        Me.txtAgencia1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAgencia1.EditValue = ""
        Me.txtAgencia1.EnterMoveNextControl = True
        Me.txtAgencia1.Location = New System.Drawing.Point(2, 22)
        Me.txtAgencia1.Name = "txtAgencia1"
        Me.txtAgencia1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgencia1.Properties.Appearance.Options.UseFont = True
        Me.txtAgencia1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAgencia1.Properties.MaxLength = 10
        Me.txtAgencia1.Size = New System.Drawing.Size(94, 24)
        Me.txtAgencia1.TabIndex = 5
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.cmbBanco1)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(190, 46)
        Me.GroupControl11.TabIndex = 2
        Me.GroupControl11.Text = "Banco"
        '
        'cmbBanco1
        '
        Me.cmbBanco1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbBanco1.EnterMoveNextControl = True
        Me.cmbBanco1.Location = New System.Drawing.Point(2, 22)
        Me.cmbBanco1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBanco1.Name = "cmbBanco1"
        Me.cmbBanco1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBanco1.Properties.Appearance.Options.UseFont = True
        Me.cmbBanco1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Nº", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Center, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbBanco1.Properties.DataSource = Me.AbancoBindingSource
        Me.cmbBanco1.Properties.DisplayMember = "descricao"
        Me.cmbBanco1.Properties.ValueMember = "codigo"
        Me.cmbBanco1.Size = New System.Drawing.Size(186, 24)
        Me.cmbBanco1.TabIndex = 3
        '
        'AbancoBindingSource
        '
        Me.AbancoBindingSource.DataMember = "a_banco"
        Me.AbancoBindingSource.DataSource = Me.DsApoio
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl7)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.GroupControl5)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(403, 50)
        Me.PanelControl2.TabIndex = 5
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.cmbForma1)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(194, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(207, 46)
        Me.GroupControl7.TabIndex = 4
        Me.GroupControl7.Text = "Forma de Pagamento"
        '
        'cmbForma1
        '
        Me.cmbForma1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbForma1.EnterMoveNextControl = True
        Me.cmbForma1.Location = New System.Drawing.Point(2, 22)
        Me.cmbForma1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbForma1.Name = "cmbForma1"
        Me.cmbForma1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbForma1.Properties.Appearance.Options.UseFont = True
        Me.cmbForma1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbForma1.Properties.DataSource = Me.SegformapagBindingSource
        Me.cmbForma1.Properties.DisplayMember = "descricao"
        Me.cmbForma1.Properties.DropDownRows = 10
        Me.cmbForma1.Properties.ValueMember = "codigo"
        Me.cmbForma1.Size = New System.Drawing.Size(203, 24)
        Me.cmbForma1.TabIndex = 4
        '
        'SegformapagBindingSource
        '
        Me.SegformapagBindingSource.DataMember = "seg_formapag"
        Me.SegformapagBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'DsFinanceiroSeguro
        '
        Me.DsFinanceiroSeguro.DataSetName = "dsFinanceiroSeguro"
        Me.DsFinanceiroSeguro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.calValor1)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(98, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(96, 46)
        Me.GroupControl6.TabIndex = 3
        Me.GroupControl6.Text = "Valor"
        '
        'calValor1
        '
        Me.calValor1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calValor1.EnterMoveNextControl = True
        Me.calValor1.Location = New System.Drawing.Point(2, 22)
        Me.calValor1.Name = "calValor1"
        Me.calValor1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor1.Properties.Appearance.Options.UseFont = True
        Me.calValor1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor1.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor1.Properties.EditFormat.FormatString = "n2"
        Me.calValor1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor1.Properties.Mask.EditMask = "n2"
        Me.calValor1.Properties.MaxLength = 11
        Me.calValor1.Size = New System.Drawing.Size(92, 24)
        Me.calValor1.TabIndex = 46
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.dtVence1)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(96, 46)
        Me.GroupControl5.TabIndex = 2
        Me.GroupControl5.Text = "Vencimento"
        '
        'dtVence1
        '
        Me.dtVence1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtVence1.EditValue = Nothing
        Me.dtVence1.EnterMoveNextControl = True
        Me.dtVence1.Location = New System.Drawing.Point(2, 22)
        Me.dtVence1.Name = "dtVence1"
        Me.dtVence1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtVence1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence1.Properties.Appearance.Options.UseFont = True
        Me.dtVence1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtVence1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtVence1.Size = New System.Drawing.Size(92, 24)
        Me.dtVence1.TabIndex = 41
        '
        'ComrateioBindingSource
        '
        Me.ComrateioBindingSource.DataMember = "com_rateio"
        Me.ComrateioBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'ProdutoresBindingSource
        '
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComparcelasBindingSource
        '
        Me.ComparcelasBindingSource.DataMember = "com_parcelas"
        Me.ComparcelasBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'frmFinanceiroSeguroParcelasCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 514)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmFinanceiroSeguroParcelasCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lançamento de Parcelas do Cliente (Comissão Zero)"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraReplicar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraReplicar.ResumeLayout(False)
        CType(Me.spinReplicar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.spinNparcela.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrimeira.ResumeLayout(False)
        CType(Me.fraBuscaPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBuscaPrimeira.ResumeLayout(False)
        CType(Me.fraCartaoPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCartaoPrimeira.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.txtObs1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.txtValidade1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.txtNCartao1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.cmbBandeira1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbandeiracartaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraContaPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraContaPrimeira.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.fraCNPJ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ1.ResumeLayout(False)
        CType(Me.txtCNPJ1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCPF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF1.ResumeLayout(False)
        CType(Me.txtCPF1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.cmbPessoa1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtConta1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.txtAgencia1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.cmbBanco1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.cmbForma1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegformapagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.calValor1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComrateioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComparcelasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSalvar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraPrimeira As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraBuscaPrimeira As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdBuscar1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraCartaoPrimeira As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtObs1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtValidade1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNCartao1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbBandeira1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents fraContaPrimeira As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraCNPJ1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCNPJ1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCPF1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbPessoa1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmdCPFCliente1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtConta1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAgencia1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbBanco1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbForma1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calValor1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtVence1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DsFinanceiroSeguro As SyteLio.dsFinanceiroSeguro
    Friend WithEvents SegformapagBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsApoio As SyteLio.dsApoio
    Friend WithEvents AbancoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCliente As SyteLio.dsCliente
    Friend WithEvents ApessoaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AbandeiracartaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As SyteLio.dsCadastros
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComparcelasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComrateioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fraReplicar As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spinReplicar As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl39 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spinNparcela As DevExpress.XtraEditors.SpinEdit
End Class
