Partial Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImprimeFichaAuto))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtTitulo = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.optRodape = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optAssinatura = New DevExpress.XtraEditors.RadioGroup()
        Me.fraSalvar = New DevExpress.XtraEditors.GroupControl()
        Me.optSalvarPadrao = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraOpcoesItens = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SegitensBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImp = New SyteLio.dsImp()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colnitem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricaoseguro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraOpcoes = New DevExpress.XtraEditors.GroupControl()
        Me.fraAluguel = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.optImobiliaria = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.optLocatario = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.optLocador = New DevExpress.XtraEditors.RadioGroup()
        Me.fraPessoas = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.optAlteracoes = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.optBeneficiarios = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.optDependentes = New DevExpress.XtraEditors.RadioGroup()
        Me.fraPerfil = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.optCondutores = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.optAcessorios = New DevExpress.XtraEditors.RadioGroup()
        Me.fraPerfilPq = New DevExpress.XtraEditors.GroupControl()
        Me.optPerfil = New DevExpress.XtraEditors.RadioGroup()
        Me.fraCoberturas = New DevExpress.XtraEditors.PanelControl()
        Me.fraAcompanhante = New DevExpress.XtraEditors.GroupControl()
        Me.optAcompanhante = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.optClausulas = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.optCoberturas = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.optObsItem = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.optObsCapa = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.optExtraItem = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.optExtraCapa = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.fraParcelasComissao = New DevExpress.XtraEditors.GroupControl()
        Me.optParcelasComissao = New DevExpress.XtraEditors.RadioGroup()
        Me.fraComissao = New DevExpress.XtraEditors.GroupControl()
        Me.optComissao = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.optPremios = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.optParcelas = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.optDetalhes = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.optEmails = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.optFones = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.optEnderecos = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.fraTipo = New DevExpress.XtraEditors.GroupControl()
        Me.lblSeguro = New DevExpress.XtraEditors.LabelControl()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtTitulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.optRodape.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.optAssinatura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraSalvar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSalvar.SuspendLayout()
        CType(Me.optSalvarPadrao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraOpcoesItens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraOpcoesItens.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitensBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.fraOpcoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraOpcoes.SuspendLayout()
        CType(Me.fraAluguel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAluguel.SuspendLayout()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.optImobiliaria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.optLocatario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.optLocador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPessoas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPessoas.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.optAlteracoes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.optBeneficiarios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.optDependentes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPerfil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPerfil.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.optCondutores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.optAcessorios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPerfilPq, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPerfilPq.SuspendLayout()
        CType(Me.optPerfil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCoberturas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCoberturas.SuspendLayout()
        CType(Me.fraAcompanhante, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAcompanhante.SuspendLayout()
        CType(Me.optAcompanhante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.optClausulas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.optCoberturas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.optObsItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.optObsCapa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.optExtraItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.optExtraCapa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.fraParcelasComissao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraParcelasComissao.SuspendLayout()
        CType(Me.optParcelasComissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraComissao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraComissao.SuspendLayout()
        CType(Me.optComissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.optPremios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.optParcelas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.optDetalhes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.optEmails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.optFones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.optEnderecos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTipo.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.PanelControl3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 62)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(980, 82)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Geral"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Controls.Add(Me.fraSalvar)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(976, 58)
        Me.PanelControl3.TabIndex = 17
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.txtTitulo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(463, 54)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Título do Relatório"
        '
        'txtTitulo
        '
        Me.txtTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTitulo.EditValue = ""
        Me.txtTitulo.Location = New System.Drawing.Point(2, 22)
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitulo.Properties.Appearance.Options.UseFont = True
        Me.txtTitulo.Properties.MaxLength = 80
        Me.txtTitulo.Size = New System.Drawing.Size(459, 28)
        Me.txtTitulo.TabIndex = 4
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.optRodape)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl3.Location = New System.Drawing.Point(465, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(126, 54)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "Imprimir Rodapé"
        '
        'optRodape
        '
        Me.optRodape.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optRodape.Location = New System.Drawing.Point(2, 22)
        Me.optRodape.Name = "optRodape"
        Me.optRodape.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optRodape.Size = New System.Drawing.Size(122, 30)
        Me.optRodape.TabIndex = 6
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.optAssinatura)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl4.Location = New System.Drawing.Point(591, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(252, 54)
        Me.GroupControl4.TabIndex = 7
        Me.GroupControl4.Text = "Assinatura"
        '
        'optAssinatura
        '
        Me.optAssinatura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAssinatura.Location = New System.Drawing.Point(2, 22)
        Me.optAssinatura.Name = "optAssinatura"
        Me.optAssinatura.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SEGURADO"), New DevExpress.XtraEditors.Controls.RadioGroupItem("R", "REPRESENTANTE")})
        Me.optAssinatura.Size = New System.Drawing.Size(248, 30)
        Me.optAssinatura.TabIndex = 8
        '
        'fraSalvar
        '
        Me.fraSalvar.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSalvar.AppearanceCaption.Options.UseFont = True
        Me.fraSalvar.Controls.Add(Me.optSalvarPadrao)
        Me.fraSalvar.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraSalvar.Location = New System.Drawing.Point(843, 2)
        Me.fraSalvar.Name = "fraSalvar"
        Me.fraSalvar.Size = New System.Drawing.Size(131, 54)
        Me.fraSalvar.TabIndex = 19
        Me.fraSalvar.Text = "Salvar Padrão"
        '
        'optSalvarPadrao
        '
        Me.optSalvarPadrao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optSalvarPadrao.Location = New System.Drawing.Point(2, 22)
        Me.optSalvarPadrao.Name = "optSalvarPadrao"
        Me.optSalvarPadrao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "NÃO")})
        Me.optSalvarPadrao.Size = New System.Drawing.Size(127, 30)
        Me.optSalvarPadrao.TabIndex = 15
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraOpcoesItens)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.fraTipo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 670)
        Me.PanelControl1.TabIndex = 7
        '
        'fraOpcoesItens
        '
        Me.fraOpcoesItens.Controls.Add(Me.GroupControl5)
        Me.fraOpcoesItens.Controls.Add(Me.fraOpcoes)
        Me.fraOpcoesItens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraOpcoesItens.Location = New System.Drawing.Point(2, 144)
        Me.fraOpcoesItens.Name = "fraOpcoesItens"
        Me.fraOpcoesItens.Size = New System.Drawing.Size(980, 455)
        Me.fraOpcoesItens.TabIndex = 18
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.GridControl1)
        Me.GroupControl5.Controls.Add(Me.PanelControl4)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(467, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(511, 451)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Itens"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SegitensBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemCheckEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(507, 350)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SegitensBindingSource
        '
        Me.SegitensBindingSource.DataMember = "seg_itens"
        Me.SegitensBindingSource.DataSource = Me.DsImp
        '
        'DsImp
        '
        Me.DsImp.DataSetName = "dsImp"
        Me.DsImp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.FooterPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.colnitem, Me.coldescricaoseguro})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colnitem, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Imprimir"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn2.FieldName = "ok"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 62
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colnitem
        '
        Me.colnitem.AppearanceCell.Options.UseTextOptions = True
        Me.colnitem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnitem.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnitem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnitem.AppearanceHeader.Options.UseFont = True
        Me.colnitem.AppearanceHeader.Options.UseTextOptions = True
        Me.colnitem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnitem.Caption = "Nº"
        Me.colnitem.FieldName = "nitem"
        Me.colnitem.Name = "colnitem"
        Me.colnitem.OptionsColumn.AllowEdit = False
        Me.colnitem.OptionsColumn.AllowFocus = False
        Me.colnitem.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "nitem", "{0:n0}")})
        Me.colnitem.Visible = True
        Me.colnitem.VisibleIndex = 1
        Me.colnitem.Width = 72
        '
        'coldescricaoseguro
        '
        Me.coldescricaoseguro.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricaoseguro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricaoseguro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricaoseguro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricaoseguro.AppearanceHeader.Options.UseFont = True
        Me.coldescricaoseguro.Caption = "Descrição"
        Me.coldescricaoseguro.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricaoseguro.FieldName = "descricaoseguro"
        Me.coldescricaoseguro.Name = "coldescricaoseguro"
        Me.coldescricaoseguro.OptionsColumn.AllowEdit = False
        Me.coldescricaoseguro.OptionsColumn.AllowFocus = False
        Me.coldescricaoseguro.Visible = True
        Me.coldescricaoseguro.VisibleIndex = 2
        Me.coldescricaoseguro.Width = 392
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.SimpleButton3)
        Me.PanelControl4.Controls.Add(Me.SimpleButton2)
        Me.PanelControl4.Controls.Add(Me.SimpleButton1)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(2, 372)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(507, 77)
        Me.PanelControl4.TabIndex = 2
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(444, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(61, 73)
        Me.SimpleButton3.TabIndex = 20
        Me.SimpleButton3.Text = "Marcar Último"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(67, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(65, 73)
        Me.SimpleButton2.TabIndex = 19
        Me.SimpleButton2.Text = "Desmarcar Todos"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(65, 73)
        Me.SimpleButton1.TabIndex = 18
        Me.SimpleButton1.Text = "Marcar Todos"
        '
        'fraOpcoes
        '
        Me.fraOpcoes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOpcoes.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraOpcoes.AppearanceCaption.Options.UseFont = True
        Me.fraOpcoes.AppearanceCaption.Options.UseForeColor = True
        Me.fraOpcoes.Controls.Add(Me.fraAluguel)
        Me.fraOpcoes.Controls.Add(Me.fraPessoas)
        Me.fraOpcoes.Controls.Add(Me.fraPerfil)
        Me.fraOpcoes.Controls.Add(Me.fraCoberturas)
        Me.fraOpcoes.Controls.Add(Me.PanelControl9)
        Me.fraOpcoes.Controls.Add(Me.PanelControl5)
        Me.fraOpcoes.Controls.Add(Me.PanelControl6)
        Me.fraOpcoes.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraOpcoes.Location = New System.Drawing.Point(2, 2)
        Me.fraOpcoes.Name = "fraOpcoes"
        Me.fraOpcoes.Size = New System.Drawing.Size(465, 451)
        Me.fraOpcoes.TabIndex = 9
        Me.fraOpcoes.Text = "Opções de Impressão"
        '
        'fraAluguel
        '
        Me.fraAluguel.Controls.Add(Me.GroupControl19)
        Me.fraAluguel.Controls.Add(Me.GroupControl20)
        Me.fraAluguel.Controls.Add(Me.GroupControl21)
        Me.fraAluguel.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraAluguel.Location = New System.Drawing.Point(2, 397)
        Me.fraAluguel.Name = "fraAluguel"
        Me.fraAluguel.Size = New System.Drawing.Size(461, 52)
        Me.fraAluguel.TabIndex = 24
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.Controls.Add(Me.optImobiliaria)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(226, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl19.TabIndex = 17
        Me.GroupControl19.Text = "Imobiliária"
        '
        'optImobiliaria
        '
        Me.optImobiliaria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optImobiliaria.Location = New System.Drawing.Point(2, 22)
        Me.optImobiliaria.Name = "optImobiliaria"
        Me.optImobiliaria.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optImobiliaria.Properties.Appearance.Options.UseFont = True
        Me.optImobiliaria.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optImobiliaria.Size = New System.Drawing.Size(108, 24)
        Me.optImobiliaria.TabIndex = 15
        '
        'GroupControl20
        '
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.Controls.Add(Me.optLocatario)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl20.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl20.TabIndex = 16
        Me.GroupControl20.Text = "Locatário"
        '
        'optLocatario
        '
        Me.optLocatario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optLocatario.Location = New System.Drawing.Point(2, 22)
        Me.optLocatario.Name = "optLocatario"
        Me.optLocatario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLocatario.Properties.Appearance.Options.UseFont = True
        Me.optLocatario.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optLocatario.Size = New System.Drawing.Size(108, 24)
        Me.optLocatario.TabIndex = 15
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.Controls.Add(Me.optLocador)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl21.TabIndex = 17
        Me.GroupControl21.Text = "Locador"
        '
        'optLocador
        '
        Me.optLocador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optLocador.Location = New System.Drawing.Point(2, 22)
        Me.optLocador.Name = "optLocador"
        Me.optLocador.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLocador.Properties.Appearance.Options.UseFont = True
        Me.optLocador.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optLocador.Size = New System.Drawing.Size(108, 24)
        Me.optLocador.TabIndex = 15
        '
        'fraPessoas
        '
        Me.fraPessoas.Controls.Add(Me.GroupControl15)
        Me.fraPessoas.Controls.Add(Me.GroupControl16)
        Me.fraPessoas.Controls.Add(Me.GroupControl18)
        Me.fraPessoas.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPessoas.Location = New System.Drawing.Point(2, 345)
        Me.fraPessoas.Name = "fraPessoas"
        Me.fraPessoas.Size = New System.Drawing.Size(461, 52)
        Me.fraPessoas.TabIndex = 23
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.Controls.Add(Me.optAlteracoes)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(226, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl15.TabIndex = 17
        Me.GroupControl15.Text = "Movimentação"
        '
        'optAlteracoes
        '
        Me.optAlteracoes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAlteracoes.Location = New System.Drawing.Point(2, 22)
        Me.optAlteracoes.Name = "optAlteracoes"
        Me.optAlteracoes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlteracoes.Properties.Appearance.Options.UseFont = True
        Me.optAlteracoes.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optAlteracoes.Size = New System.Drawing.Size(108, 24)
        Me.optAlteracoes.TabIndex = 15
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.Controls.Add(Me.optBeneficiarios)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl16.TabIndex = 16
        Me.GroupControl16.Text = "Beneficiários"
        '
        'optBeneficiarios
        '
        Me.optBeneficiarios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optBeneficiarios.Location = New System.Drawing.Point(2, 22)
        Me.optBeneficiarios.Name = "optBeneficiarios"
        Me.optBeneficiarios.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBeneficiarios.Properties.Appearance.Options.UseFont = True
        Me.optBeneficiarios.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optBeneficiarios.Size = New System.Drawing.Size(108, 24)
        Me.optBeneficiarios.TabIndex = 15
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.Controls.Add(Me.optDependentes)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl18.TabIndex = 17
        Me.GroupControl18.Text = "Dependentes"
        '
        'optDependentes
        '
        Me.optDependentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optDependentes.Location = New System.Drawing.Point(2, 22)
        Me.optDependentes.Name = "optDependentes"
        Me.optDependentes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDependentes.Properties.Appearance.Options.UseFont = True
        Me.optDependentes.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optDependentes.Size = New System.Drawing.Size(108, 24)
        Me.optDependentes.TabIndex = 15
        '
        'fraPerfil
        '
        Me.fraPerfil.Controls.Add(Me.GroupControl17)
        Me.fraPerfil.Controls.Add(Me.GroupControl11)
        Me.fraPerfil.Controls.Add(Me.fraPerfilPq)
        Me.fraPerfil.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPerfil.Location = New System.Drawing.Point(2, 293)
        Me.fraPerfil.Name = "fraPerfil"
        Me.fraPerfil.Size = New System.Drawing.Size(461, 52)
        Me.fraPerfil.TabIndex = 21
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.Controls.Add(Me.optCondutores)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(226, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl17.TabIndex = 17
        Me.GroupControl17.Text = "Condutores"
        '
        'optCondutores
        '
        Me.optCondutores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCondutores.Location = New System.Drawing.Point(2, 22)
        Me.optCondutores.Name = "optCondutores"
        Me.optCondutores.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCondutores.Properties.Appearance.Options.UseFont = True
        Me.optCondutores.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optCondutores.Size = New System.Drawing.Size(108, 24)
        Me.optCondutores.TabIndex = 15
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.Controls.Add(Me.optAcessorios)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl11.TabIndex = 16
        Me.GroupControl11.Text = "Acessórios"
        '
        'optAcessorios
        '
        Me.optAcessorios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAcessorios.Location = New System.Drawing.Point(2, 22)
        Me.optAcessorios.Name = "optAcessorios"
        Me.optAcessorios.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAcessorios.Properties.Appearance.Options.UseFont = True
        Me.optAcessorios.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optAcessorios.Size = New System.Drawing.Size(108, 24)
        Me.optAcessorios.TabIndex = 15
        '
        'fraPerfilPq
        '
        Me.fraPerfilPq.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPerfilPq.AppearanceCaption.Options.UseFont = True
        Me.fraPerfilPq.Controls.Add(Me.optPerfil)
        Me.fraPerfilPq.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraPerfilPq.Location = New System.Drawing.Point(2, 2)
        Me.fraPerfilPq.Name = "fraPerfilPq"
        Me.fraPerfilPq.Size = New System.Drawing.Size(112, 48)
        Me.fraPerfilPq.TabIndex = 17
        Me.fraPerfilPq.Text = "Perfil"
        '
        'optPerfil
        '
        Me.optPerfil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optPerfil.Location = New System.Drawing.Point(2, 22)
        Me.optPerfil.Name = "optPerfil"
        Me.optPerfil.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPerfil.Properties.Appearance.Options.UseFont = True
        Me.optPerfil.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optPerfil.Size = New System.Drawing.Size(108, 24)
        Me.optPerfil.TabIndex = 15
        '
        'fraCoberturas
        '
        Me.fraCoberturas.Controls.Add(Me.fraAcompanhante)
        Me.fraCoberturas.Controls.Add(Me.GroupControl9)
        Me.fraCoberturas.Controls.Add(Me.GroupControl8)
        Me.fraCoberturas.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCoberturas.Location = New System.Drawing.Point(2, 241)
        Me.fraCoberturas.Name = "fraCoberturas"
        Me.fraCoberturas.Size = New System.Drawing.Size(461, 52)
        Me.fraCoberturas.TabIndex = 20
        '
        'fraAcompanhante
        '
        Me.fraAcompanhante.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAcompanhante.AppearanceCaption.Options.UseFont = True
        Me.fraAcompanhante.Controls.Add(Me.optAcompanhante)
        Me.fraAcompanhante.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAcompanhante.Location = New System.Drawing.Point(226, 2)
        Me.fraAcompanhante.Name = "fraAcompanhante"
        Me.fraAcompanhante.Size = New System.Drawing.Size(112, 48)
        Me.fraAcompanhante.TabIndex = 18
        Me.fraAcompanhante.Text = "Acompanhante"
        '
        'optAcompanhante
        '
        Me.optAcompanhante.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAcompanhante.Location = New System.Drawing.Point(2, 22)
        Me.optAcompanhante.Name = "optAcompanhante"
        Me.optAcompanhante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAcompanhante.Properties.Appearance.Options.UseFont = True
        Me.optAcompanhante.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optAcompanhante.Size = New System.Drawing.Size(108, 24)
        Me.optAcompanhante.TabIndex = 15
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.Controls.Add(Me.optClausulas)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl9.TabIndex = 16
        Me.GroupControl9.Text = "Cláusulas"
        '
        'optClausulas
        '
        Me.optClausulas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optClausulas.Location = New System.Drawing.Point(2, 22)
        Me.optClausulas.Name = "optClausulas"
        Me.optClausulas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optClausulas.Properties.Appearance.Options.UseFont = True
        Me.optClausulas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optClausulas.Size = New System.Drawing.Size(108, 24)
        Me.optClausulas.TabIndex = 15
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.optCoberturas)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl8.TabIndex = 15
        Me.GroupControl8.Text = "Coberturas"
        '
        'optCoberturas
        '
        Me.optCoberturas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCoberturas.Location = New System.Drawing.Point(2, 22)
        Me.optCoberturas.Name = "optCoberturas"
        Me.optCoberturas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCoberturas.Properties.Appearance.Options.UseFont = True
        Me.optCoberturas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optCoberturas.Size = New System.Drawing.Size(108, 24)
        Me.optCoberturas.TabIndex = 15
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.GroupControl7)
        Me.PanelControl9.Controls.Add(Me.GroupControl6)
        Me.PanelControl9.Controls.Add(Me.GroupControl10)
        Me.PanelControl9.Controls.Add(Me.GroupControl14)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(2, 189)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(461, 52)
        Me.PanelControl9.TabIndex = 22
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.optObsItem)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(338, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(121, 48)
        Me.GroupControl7.TabIndex = 16
        Me.GroupControl7.Text = "Obs. Item"
        '
        'optObsItem
        '
        Me.optObsItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optObsItem.Location = New System.Drawing.Point(2, 22)
        Me.optObsItem.Name = "optObsItem"
        Me.optObsItem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optObsItem.Properties.Appearance.Options.UseFont = True
        Me.optObsItem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optObsItem.Size = New System.Drawing.Size(117, 24)
        Me.optObsItem.TabIndex = 15
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.optObsCapa)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(226, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl6.TabIndex = 15
        Me.GroupControl6.Text = "Obs. Capa"
        '
        'optObsCapa
        '
        Me.optObsCapa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optObsCapa.Location = New System.Drawing.Point(2, 22)
        Me.optObsCapa.Name = "optObsCapa"
        Me.optObsCapa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optObsCapa.Properties.Appearance.Options.UseFont = True
        Me.optObsCapa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optObsCapa.Size = New System.Drawing.Size(108, 24)
        Me.optObsCapa.TabIndex = 15
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.Controls.Add(Me.optExtraItem)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl10.TabIndex = 16
        Me.GroupControl10.Text = "Extra Item"
        '
        'optExtraItem
        '
        Me.optExtraItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optExtraItem.Location = New System.Drawing.Point(2, 22)
        Me.optExtraItem.Name = "optExtraItem"
        Me.optExtraItem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optExtraItem.Properties.Appearance.Options.UseFont = True
        Me.optExtraItem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optExtraItem.Size = New System.Drawing.Size(108, 24)
        Me.optExtraItem.TabIndex = 15
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.Controls.Add(Me.optExtraCapa)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl14.TabIndex = 17
        Me.GroupControl14.Text = "Extra Capa"
        '
        'optExtraCapa
        '
        Me.optExtraCapa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optExtraCapa.Location = New System.Drawing.Point(2, 22)
        Me.optExtraCapa.Name = "optExtraCapa"
        Me.optExtraCapa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optExtraCapa.Properties.Appearance.Options.UseFont = True
        Me.optExtraCapa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optExtraCapa.Size = New System.Drawing.Size(108, 24)
        Me.optExtraCapa.TabIndex = 15
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.fraParcelasComissao)
        Me.PanelControl5.Controls.Add(Me.fraComissao)
        Me.PanelControl5.Controls.Add(Me.GroupControl12)
        Me.PanelControl5.Controls.Add(Me.GroupControl13)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 137)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(461, 52)
        Me.PanelControl5.TabIndex = 18
        '
        'fraParcelasComissao
        '
        Me.fraParcelasComissao.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraParcelasComissao.AppearanceCaption.Options.UseFont = True
        Me.fraParcelasComissao.Controls.Add(Me.optParcelasComissao)
        Me.fraParcelasComissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraParcelasComissao.Location = New System.Drawing.Point(338, 2)
        Me.fraParcelasComissao.Name = "fraParcelasComissao"
        Me.fraParcelasComissao.Size = New System.Drawing.Size(121, 48)
        Me.fraParcelasComissao.TabIndex = 15
        Me.fraParcelasComissao.Text = "Parcelas Comissão"
        '
        'optParcelasComissao
        '
        Me.optParcelasComissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optParcelasComissao.Location = New System.Drawing.Point(2, 22)
        Me.optParcelasComissao.Name = "optParcelasComissao"
        Me.optParcelasComissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optParcelasComissao.Properties.Appearance.Options.UseFont = True
        Me.optParcelasComissao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optParcelasComissao.Size = New System.Drawing.Size(117, 24)
        Me.optParcelasComissao.TabIndex = 15
        '
        'fraComissao
        '
        Me.fraComissao.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComissao.AppearanceCaption.Options.UseFont = True
        Me.fraComissao.Controls.Add(Me.optComissao)
        Me.fraComissao.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraComissao.Location = New System.Drawing.Point(226, 2)
        Me.fraComissao.Name = "fraComissao"
        Me.fraComissao.Size = New System.Drawing.Size(112, 48)
        Me.fraComissao.TabIndex = 14
        Me.fraComissao.Text = "Comissão"
        '
        'optComissao
        '
        Me.optComissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optComissao.Location = New System.Drawing.Point(2, 22)
        Me.optComissao.Name = "optComissao"
        Me.optComissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optComissao.Properties.Appearance.Options.UseFont = True
        Me.optComissao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optComissao.Size = New System.Drawing.Size(108, 24)
        Me.optComissao.TabIndex = 15
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.Controls.Add(Me.optPremios)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl12.TabIndex = 12
        Me.GroupControl12.Text = "Premios"
        '
        'optPremios
        '
        Me.optPremios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optPremios.Location = New System.Drawing.Point(2, 22)
        Me.optPremios.Name = "optPremios"
        Me.optPremios.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPremios.Properties.Appearance.Options.UseFont = True
        Me.optPremios.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optPremios.Size = New System.Drawing.Size(108, 24)
        Me.optPremios.TabIndex = 13
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.Controls.Add(Me.optParcelas)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(112, 48)
        Me.GroupControl13.TabIndex = 10
        Me.GroupControl13.Text = "Parcelas"
        '
        'optParcelas
        '
        Me.optParcelas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optParcelas.Location = New System.Drawing.Point(2, 22)
        Me.optParcelas.Name = "optParcelas"
        Me.optParcelas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optParcelas.Properties.Appearance.Options.UseFont = True
        Me.optParcelas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optParcelas.Size = New System.Drawing.Size(108, 24)
        Me.optParcelas.TabIndex = 11
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl25)
        Me.PanelControl6.Controls.Add(Me.GroupControl23)
        Me.PanelControl6.Controls.Add(Me.GroupControl22)
        Me.PanelControl6.Controls.Add(Me.GroupControl24)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(461, 115)
        Me.PanelControl6.TabIndex = 25
        '
        'GroupControl25
        '
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.Controls.Add(Me.optDetalhes)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl25.Location = New System.Drawing.Point(338, 2)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(121, 111)
        Me.GroupControl25.TabIndex = 18
        Me.GroupControl25.Text = "Detalhes Cliente"
        '
        'optDetalhes
        '
        Me.optDetalhes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optDetalhes.Location = New System.Drawing.Point(2, 22)
        Me.optDetalhes.Name = "optDetalhes"
        Me.optDetalhes.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optDetalhes.Size = New System.Drawing.Size(117, 87)
        Me.optDetalhes.TabIndex = 15
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.Controls.Add(Me.optEmails)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl23.Location = New System.Drawing.Point(259, 2)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(79, 111)
        Me.GroupControl23.TabIndex = 16
        Me.GroupControl23.Text = "E-mail"
        '
        'optEmails
        '
        Me.optEmails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optEmails.Location = New System.Drawing.Point(2, 22)
        Me.optEmails.Name = "optEmails"
        Me.optEmails.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optEmails.Size = New System.Drawing.Size(75, 87)
        Me.optEmails.TabIndex = 16
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.Controls.Add(Me.optFones)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(170, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(89, 111)
        Me.GroupControl22.TabIndex = 17
        Me.GroupControl22.Text = "Telefones"
        '
        'optFones
        '
        Me.optFones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optFones.Location = New System.Drawing.Point(2, 22)
        Me.optFones.Name = "optFones"
        Me.optFones.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optFones.Size = New System.Drawing.Size(85, 87)
        Me.optFones.TabIndex = 15
        '
        'GroupControl24
        '
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.Controls.Add(Me.optEnderecos)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl24.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(168, 111)
        Me.GroupControl24.TabIndex = 17
        Me.GroupControl24.Text = "Endereço"
        '
        'optEnderecos
        '
        Me.optEnderecos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optEnderecos.Location = New System.Drawing.Point(2, 22)
        Me.optEnderecos.Name = "optEnderecos"
        Me.optEnderecos.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "PADRÃO"), New DevExpress.XtraEditors.Controls.RadioGroupItem("T", "TODOS"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optEnderecos.Size = New System.Drawing.Size(164, 87)
        Me.optEnderecos.TabIndex = 15
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 599)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(980, 69)
        Me.PanelControl2.TabIndex = 16
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(913, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 18
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 17
        Me.cmdConfirma.Text = "Confirma"
        '
        'fraTipo
        '
        Me.fraTipo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTipo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraTipo.AppearanceCaption.Options.UseFont = True
        Me.fraTipo.AppearanceCaption.Options.UseForeColor = True
        Me.fraTipo.Controls.Add(Me.lblSeguro)
        Me.fraTipo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTipo.Location = New System.Drawing.Point(2, 2)
        Me.fraTipo.Name = "fraTipo"
        Me.fraTipo.Size = New System.Drawing.Size(980, 60)
        Me.fraTipo.TabIndex = 0
        Me.fraTipo.Text = "Seguro"
        '
        'lblSeguro
        '
        Me.lblSeguro.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguro.Appearance.Options.UseFont = True
        Me.lblSeguro.Appearance.Options.UseTextOptions = True
        Me.lblSeguro.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSeguro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSeguro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSeguro.Location = New System.Drawing.Point(2, 22)
        Me.lblSeguro.Name = "lblSeguro"
        Me.lblSeguro.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblSeguro.Size = New System.Drawing.Size(976, 36)
        Me.lblSeguro.TabIndex = 1
        Me.lblSeguro.Text = "LabelControl1"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'frmImprimeFichaAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 670)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImprimeFichaAuto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ficha de Seguro"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtTitulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.optRodape.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.optAssinatura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraSalvar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSalvar.ResumeLayout(False)
        CType(Me.optSalvarPadrao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraOpcoesItens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraOpcoesItens.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegitensBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.fraOpcoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraOpcoes.ResumeLayout(False)
        CType(Me.fraAluguel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAluguel.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.optImobiliaria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.optLocatario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.optLocador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPessoas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPessoas.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.optAlteracoes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.optBeneficiarios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.optDependentes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPerfil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPerfil.ResumeLayout(False)
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.optCondutores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.optAcessorios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPerfilPq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPerfilPq.ResumeLayout(False)
        CType(Me.optPerfil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCoberturas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCoberturas.ResumeLayout(False)
        CType(Me.fraAcompanhante, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAcompanhante.ResumeLayout(False)
        CType(Me.optAcompanhante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.optClausulas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.optCoberturas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.optObsItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.optObsCapa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.optExtraItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.optExtraCapa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.fraParcelasComissao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraParcelasComissao.ResumeLayout(False)
        CType(Me.optParcelasComissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraComissao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraComissao.ResumeLayout(False)
        CType(Me.optComissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.optPremios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.optParcelas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.optDetalhes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.optEmails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.optFones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.optEnderecos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTipo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
