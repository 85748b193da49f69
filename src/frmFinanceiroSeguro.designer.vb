Partial Class frmFinanceiroSeguro
    Inherits DevExpress.XtraEditors.XtraForm

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinanceiroSeguro))
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ComstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceiroSeguro = New SyteLio.dsFinanceiroSeguro()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtprevista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlprevisto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtrecebe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlrecebe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ComcabecBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_tipolanca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ComtipolancaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colqtd_comissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtproducao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpremioliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colparcelacalculo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomissaotrab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcustoapolice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coladicional = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coliof = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colimpostoretido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcoddc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ComdcBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colqtd_parcelas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_produtor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrateio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlprevisto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlrecebido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_status1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.coldtpagamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PARCELASRATEIOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CABECPARCELASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraParcelas = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SegparcelasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnparcela1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.fraComissao = New DevExpress.XtraEditors.GroupControl()
        Me.splitFinanceiro = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.fraSemMovimento = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdPremioLiquido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdGrade = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEditarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTEF = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVendaSemPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdHistorico = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSalvarCopia = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExtra = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTroco = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdCopiaPedidoLoja = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProcedimento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAvisosLoja = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdImprimirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirPedidoFotos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirListagem = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProdutosEtiquetas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdAlterarLocal = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarContaPrevista = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCanelar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSomatoria = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceber = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdStatusRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAbrirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.navLayout = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiLayout2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRestituir = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdVerCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdMotivo = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarValor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdConferidoRetaguarda = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNovo5 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPedidoCompra = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVerPedidos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdFornecedor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNCM = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdZerarDiferenca = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdOutroAno = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdClonar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdFatura = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdLancaParcelasCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReciboParcela = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdStatusMovimento = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdAlteraLancamento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteraParcelaCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteraDataProducao = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteraParcelaComissao = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteraParcelaMultipla = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDuplicarLancamento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdConfirmarLancamento = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribIncluir = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribAlterar = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribExcluir = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribOutros = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribG3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComcabecBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComtipolancaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComdcBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PARCELASRATEIOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CABECPARCELASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraParcelas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraParcelas.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegparcelasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraComissao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraComissao.SuspendLayout()
        CType(Me.splitFinanceiro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitFinanceiro.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitFinanceiro.Panel1.SuspendLayout()
        CType(Me.splitFinanceiro.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitFinanceiro.Panel2.SuspendLayout()
        Me.splitFinanceiro.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraSemMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSemMovimento.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceCell.Options.UseFont = True
        Me.colcod_status.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_status.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_status.AppearanceHeader.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.AllowAutoFilter = False
        Me.colcod_status.OptionsFilter.AllowFilter = False
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 1
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ComstatusBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'ComstatusBindingSource
        '
        Me.ComstatusBindingSource.DataMember = "com_status"
        Me.ComstatusBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'DsFinanceiroSeguro
        '
        Me.DsFinanceiroSeguro.DataSetName = "dsFinanceiroSeguro"
        Me.DsFinanceiroSeguro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnparcela, Me.colcod_status, Me.coldtprevista, Me.colvlprevisto, Me.coldtrecebe, Me.colvlrecebe})
        GridFormatRule1.Column = Me.colcod_status
        GridFormatRule1.ColumnApplyTo = Me.colcod_status
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 2
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.Column = Me.colcod_status
        GridFormatRule2.ColumnApplyTo = Me.colcod_status
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = 3
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.FormatRules.Add(GridFormatRule2)
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsDetail.ShowDetailTabs = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 25
        '
        'colnparcela
        '
        Me.colnparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnparcela.AppearanceCell.Options.UseFont = True
        Me.colnparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colnparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnparcela.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colnparcela.AppearanceHeader.Options.UseFont = True
        Me.colnparcela.AppearanceHeader.Options.UseForeColor = True
        Me.colnparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colnparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnparcela.Caption = "Parcela"
        Me.colnparcela.DisplayFormat.FormatString = "n0"
        Me.colnparcela.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colnparcela.FieldName = "nparcela"
        Me.colnparcela.Name = "colnparcela"
        Me.colnparcela.OptionsColumn.AllowEdit = False
        Me.colnparcela.OptionsColumn.AllowFocus = False
        Me.colnparcela.OptionsFilter.AllowAutoFilter = False
        Me.colnparcela.OptionsFilter.AllowFilter = False
        Me.colnparcela.Visible = True
        Me.colnparcela.VisibleIndex = 0
        '
        'coldtprevista
        '
        Me.coldtprevista.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtprevista.AppearanceCell.Options.UseFont = True
        Me.coldtprevista.AppearanceCell.Options.UseTextOptions = True
        Me.coldtprevista.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtprevista.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtprevista.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtprevista.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtprevista.AppearanceHeader.Options.UseFont = True
        Me.coldtprevista.AppearanceHeader.Options.UseForeColor = True
        Me.coldtprevista.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtprevista.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtprevista.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtprevista.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtprevista.Caption = "Previsão"
        Me.coldtprevista.DisplayFormat.FormatString = "d"
        Me.coldtprevista.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtprevista.FieldName = "dtprevista"
        Me.coldtprevista.Name = "coldtprevista"
        Me.coldtprevista.OptionsColumn.AllowEdit = False
        Me.coldtprevista.OptionsColumn.AllowFocus = False
        Me.coldtprevista.OptionsFilter.AllowAutoFilter = False
        Me.coldtprevista.OptionsFilter.AllowFilter = False
        Me.coldtprevista.Visible = True
        Me.coldtprevista.VisibleIndex = 2
        '
        'colvlprevisto
        '
        Me.colvlprevisto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto.AppearanceCell.Options.UseFont = True
        Me.colvlprevisto.AppearanceCell.Options.UseTextOptions = True
        Me.colvlprevisto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlprevisto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlprevisto.AppearanceHeader.Options.UseFont = True
        Me.colvlprevisto.AppearanceHeader.Options.UseForeColor = True
        Me.colvlprevisto.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlprevisto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlprevisto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlprevisto.Caption = "Valor Previsto"
        Me.colvlprevisto.DisplayFormat.FormatString = "n2"
        Me.colvlprevisto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlprevisto.FieldName = "vlprevisto"
        Me.colvlprevisto.Name = "colvlprevisto"
        Me.colvlprevisto.OptionsColumn.AllowEdit = False
        Me.colvlprevisto.OptionsColumn.AllowFocus = False
        Me.colvlprevisto.OptionsFilter.AllowAutoFilter = False
        Me.colvlprevisto.OptionsFilter.AllowFilter = False
        Me.colvlprevisto.Visible = True
        Me.colvlprevisto.VisibleIndex = 3
        '
        'coldtrecebe
        '
        Me.coldtrecebe.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtrecebe.AppearanceCell.Options.UseFont = True
        Me.coldtrecebe.AppearanceCell.Options.UseTextOptions = True
        Me.coldtrecebe.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtrecebe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtrecebe.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtrecebe.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtrecebe.AppearanceHeader.Options.UseFont = True
        Me.coldtrecebe.AppearanceHeader.Options.UseForeColor = True
        Me.coldtrecebe.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtrecebe.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtrecebe.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtrecebe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtrecebe.Caption = "Recebimento"
        Me.coldtrecebe.DisplayFormat.FormatString = "d"
        Me.coldtrecebe.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtrecebe.FieldName = "dtrecebe"
        Me.coldtrecebe.Name = "coldtrecebe"
        Me.coldtrecebe.OptionsColumn.AllowEdit = False
        Me.coldtrecebe.OptionsColumn.AllowFocus = False
        Me.coldtrecebe.OptionsFilter.AllowAutoFilter = False
        Me.coldtrecebe.OptionsFilter.AllowFilter = False
        Me.coldtrecebe.Visible = True
        Me.coldtrecebe.VisibleIndex = 4
        '
        'colvlrecebe
        '
        Me.colvlrecebe.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebe.AppearanceCell.Options.UseFont = True
        Me.colvlrecebe.AppearanceCell.Options.UseTextOptions = True
        Me.colvlrecebe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlrecebe.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebe.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlrecebe.AppearanceHeader.Options.UseFont = True
        Me.colvlrecebe.AppearanceHeader.Options.UseForeColor = True
        Me.colvlrecebe.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlrecebe.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlrecebe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlrecebe.Caption = "Valor Recebido"
        Me.colvlrecebe.DisplayFormat.FormatString = "n2"
        Me.colvlrecebe.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlrecebe.FieldName = "vlrecebe"
        Me.colvlrecebe.Name = "colvlrecebe"
        Me.colvlrecebe.OptionsColumn.AllowEdit = False
        Me.colvlrecebe.OptionsColumn.AllowFocus = False
        Me.colvlrecebe.OptionsFilter.AllowAutoFilter = False
        Me.colvlrecebe.OptionsFilter.AllowFilter = False
        Me.colvlrecebe.Visible = True
        Me.colvlrecebe.VisibleIndex = 5
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ComcabecBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.GridView2
        GridLevelNode2.LevelTemplate = Me.GridView4
        GridLevelNode2.RelationName = "Rateio"
        GridLevelNode1.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2})
        GridLevelNode1.RelationName = "Parcelas"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(2, 33)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemMemoEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(482, 394)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView4, Me.GridView2})
        '
        'ComcabecBindingSource
        '
        Me.ComcabecBindingSource.DataMember = "com_cabec"
        Me.ComcabecBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_tipolanca, Me.colqtd_comissao, Me.GridColumn3, Me.coldtproducao, Me.colpremioliquido, Me.colparcelacalculo, Me.colcomissaotrab, Me.GridColumn1, Me.colcustoapolice, Me.coladicional, Me.coliof, Me.colimpostoretido, Me.colcoddc, Me.colqtd_parcelas, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5})
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Column = Me.colcoddc
        GridFormatRule3.Name = "Format0"
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue3.Appearance.Options.HighPriority = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = 2
        GridFormatRule3.Rule = FormatConditionRuleValue3
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsDetail.ShowDetailTabs = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'colcod_tipolanca
        '
        Me.colcod_tipolanca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipolanca.AppearanceCell.ForeColor = System.Drawing.Color.Navy
        Me.colcod_tipolanca.AppearanceCell.Options.UseFont = True
        Me.colcod_tipolanca.AppearanceCell.Options.UseForeColor = True
        Me.colcod_tipolanca.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_tipolanca.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_tipolanca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipolanca.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_tipolanca.AppearanceHeader.Options.UseFont = True
        Me.colcod_tipolanca.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_tipolanca.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_tipolanca.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_tipolanca.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_tipolanca.Caption = "Tipo"
        Me.colcod_tipolanca.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcod_tipolanca.FieldName = "cod_tipolanca"
        Me.colcod_tipolanca.Name = "colcod_tipolanca"
        Me.colcod_tipolanca.OptionsColumn.AllowEdit = False
        Me.colcod_tipolanca.OptionsColumn.AllowFocus = False
        Me.colcod_tipolanca.OptionsFilter.AllowAutoFilter = False
        Me.colcod_tipolanca.OptionsFilter.AllowFilter = False
        Me.colcod_tipolanca.Visible = True
        Me.colcod_tipolanca.VisibleIndex = 0
        Me.colcod_tipolanca.Width = 90
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.ComtipolancaBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'ComtipolancaBindingSource
        '
        Me.ComtipolancaBindingSource.DataMember = "com_tipolanca"
        Me.ComtipolancaBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'colqtd_comissao
        '
        Me.colqtd_comissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_comissao.AppearanceCell.Options.UseFont = True
        Me.colqtd_comissao.AppearanceCell.Options.UseTextOptions = True
        Me.colqtd_comissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_comissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_comissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_comissao.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colqtd_comissao.AppearanceHeader.Options.UseFont = True
        Me.colqtd_comissao.AppearanceHeader.Options.UseForeColor = True
        Me.colqtd_comissao.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtd_comissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_comissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_comissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_comissao.Caption = "Parcelas Comissão"
        Me.colqtd_comissao.DisplayFormat.FormatString = "n0"
        Me.colqtd_comissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtd_comissao.FieldName = "qtd_comissao"
        Me.colqtd_comissao.Name = "colqtd_comissao"
        Me.colqtd_comissao.OptionsColumn.AllowEdit = False
        Me.colqtd_comissao.OptionsColumn.AllowFocus = False
        Me.colqtd_comissao.OptionsFilter.AllowAutoFilter = False
        Me.colqtd_comissao.OptionsFilter.AllowFilter = False
        Me.colqtd_comissao.Width = 71
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn3.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Nº Parcela Comissão"
        Me.GridColumn3.FieldName = "parcelamento"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'coldtproducao
        '
        Me.coldtproducao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtproducao.AppearanceCell.Options.UseFont = True
        Me.coldtproducao.AppearanceCell.Options.UseTextOptions = True
        Me.coldtproducao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtproducao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtproducao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtproducao.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtproducao.AppearanceHeader.Options.UseFont = True
        Me.coldtproducao.AppearanceHeader.Options.UseForeColor = True
        Me.coldtproducao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtproducao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtproducao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtproducao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtproducao.Caption = "Data da Produção"
        Me.coldtproducao.DisplayFormat.FormatString = "d"
        Me.coldtproducao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtproducao.FieldName = "dtproducao"
        Me.coldtproducao.Name = "coldtproducao"
        Me.coldtproducao.OptionsColumn.AllowEdit = False
        Me.coldtproducao.OptionsColumn.AllowFocus = False
        Me.coldtproducao.OptionsFilter.AllowAutoFilter = False
        Me.coldtproducao.OptionsFilter.AllowFilter = False
        Me.coldtproducao.Visible = True
        Me.coldtproducao.VisibleIndex = 2
        Me.coldtproducao.Width = 96
        '
        'colpremioliquido
        '
        Me.colpremioliquido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpremioliquido.AppearanceCell.Options.UseFont = True
        Me.colpremioliquido.AppearanceCell.Options.UseTextOptions = True
        Me.colpremioliquido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpremioliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpremioliquido.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colpremioliquido.AppearanceHeader.Options.UseFont = True
        Me.colpremioliquido.AppearanceHeader.Options.UseForeColor = True
        Me.colpremioliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colpremioliquido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpremioliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpremioliquido.Caption = "Prêmio Líquido"
        Me.colpremioliquido.DisplayFormat.FormatString = "n2"
        Me.colpremioliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpremioliquido.FieldName = "premioliquido"
        Me.colpremioliquido.Name = "colpremioliquido"
        Me.colpremioliquido.OptionsColumn.AllowEdit = False
        Me.colpremioliquido.OptionsColumn.AllowFocus = False
        Me.colpremioliquido.OptionsFilter.AllowAutoFilter = False
        Me.colpremioliquido.OptionsFilter.AllowFilter = False
        Me.colpremioliquido.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "premioliquido", "{0:n2}")})
        Me.colpremioliquido.Visible = True
        Me.colpremioliquido.VisibleIndex = 3
        Me.colpremioliquido.Width = 88
        '
        'colparcelacalculo
        '
        Me.colparcelacalculo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparcelacalculo.AppearanceCell.Options.UseFont = True
        Me.colparcelacalculo.AppearanceCell.Options.UseTextOptions = True
        Me.colparcelacalculo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colparcelacalculo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparcelacalculo.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colparcelacalculo.AppearanceHeader.Options.UseFont = True
        Me.colparcelacalculo.AppearanceHeader.Options.UseForeColor = True
        Me.colparcelacalculo.AppearanceHeader.Options.UseTextOptions = True
        Me.colparcelacalculo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colparcelacalculo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colparcelacalculo.Caption = "Parcela Cálculo"
        Me.colparcelacalculo.DisplayFormat.FormatString = "n2"
        Me.colparcelacalculo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colparcelacalculo.FieldName = "parcelacalculo"
        Me.colparcelacalculo.Name = "colparcelacalculo"
        Me.colparcelacalculo.OptionsColumn.AllowEdit = False
        Me.colparcelacalculo.OptionsColumn.AllowFocus = False
        Me.colparcelacalculo.OptionsFilter.AllowAutoFilter = False
        Me.colparcelacalculo.OptionsFilter.AllowFilter = False
        Me.colparcelacalculo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "parcelacalculo", "{0:n2}")})
        Me.colparcelacalculo.Visible = True
        Me.colparcelacalculo.VisibleIndex = 4
        Me.colparcelacalculo.Width = 90
        '
        'colcomissaotrab
        '
        Me.colcomissaotrab.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissaotrab.AppearanceCell.Options.UseFont = True
        Me.colcomissaotrab.AppearanceCell.Options.UseTextOptions = True
        Me.colcomissaotrab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcomissaotrab.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissaotrab.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissaotrab.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcomissaotrab.AppearanceHeader.Options.UseFont = True
        Me.colcomissaotrab.AppearanceHeader.Options.UseForeColor = True
        Me.colcomissaotrab.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomissaotrab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcomissaotrab.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissaotrab.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissaotrab.Caption = "% Comissão Trabalhada"
        Me.colcomissaotrab.DisplayFormat.FormatString = "n2"
        Me.colcomissaotrab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcomissaotrab.FieldName = "comissaotrab"
        Me.colcomissaotrab.Name = "colcomissaotrab"
        Me.colcomissaotrab.OptionsColumn.AllowEdit = False
        Me.colcomissaotrab.OptionsColumn.AllowFocus = False
        Me.colcomissaotrab.OptionsFilter.AllowAutoFilter = False
        Me.colcomissaotrab.OptionsFilter.AllowFilter = False
        Me.colcomissaotrab.Visible = True
        Me.colcomissaotrab.VisibleIndex = 5
        Me.colcomissaotrab.Width = 97
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn1.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Comissão Prevista"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "valorcomissao"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorcomissao", "{0:n2}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        '
        'colcustoapolice
        '
        Me.colcustoapolice.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustoapolice.AppearanceCell.Options.UseFont = True
        Me.colcustoapolice.AppearanceCell.Options.UseTextOptions = True
        Me.colcustoapolice.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoapolice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustoapolice.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcustoapolice.AppearanceHeader.Options.UseFont = True
        Me.colcustoapolice.AppearanceHeader.Options.UseForeColor = True
        Me.colcustoapolice.AppearanceHeader.Options.UseTextOptions = True
        Me.colcustoapolice.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoapolice.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoapolice.Caption = "Custo de Apólice"
        Me.colcustoapolice.DisplayFormat.FormatString = "n2"
        Me.colcustoapolice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcustoapolice.FieldName = "custoapolice"
        Me.colcustoapolice.Name = "colcustoapolice"
        Me.colcustoapolice.OptionsColumn.AllowEdit = False
        Me.colcustoapolice.OptionsColumn.AllowFocus = False
        Me.colcustoapolice.OptionsFilter.AllowAutoFilter = False
        Me.colcustoapolice.OptionsFilter.AllowFilter = False
        '
        'coladicional
        '
        Me.coladicional.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coladicional.AppearanceCell.Options.UseFont = True
        Me.coladicional.AppearanceCell.Options.UseTextOptions = True
        Me.coladicional.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coladicional.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coladicional.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coladicional.AppearanceHeader.Options.UseFont = True
        Me.coladicional.AppearanceHeader.Options.UseForeColor = True
        Me.coladicional.AppearanceHeader.Options.UseTextOptions = True
        Me.coladicional.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coladicional.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coladicional.Caption = "Adicional Fracionamento"
        Me.coladicional.DisplayFormat.FormatString = "n2"
        Me.coladicional.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coladicional.FieldName = "adicional"
        Me.coladicional.Name = "coladicional"
        Me.coladicional.OptionsColumn.AllowEdit = False
        Me.coladicional.OptionsColumn.AllowFocus = False
        Me.coladicional.OptionsFilter.AllowAutoFilter = False
        Me.coladicional.OptionsFilter.AllowFilter = False
        '
        'coliof
        '
        Me.coliof.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coliof.AppearanceCell.Options.UseFont = True
        Me.coliof.AppearanceCell.Options.UseTextOptions = True
        Me.coliof.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coliof.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coliof.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coliof.AppearanceHeader.Options.UseFont = True
        Me.coliof.AppearanceHeader.Options.UseForeColor = True
        Me.coliof.AppearanceHeader.Options.UseTextOptions = True
        Me.coliof.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coliof.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coliof.Caption = "IOF"
        Me.coliof.DisplayFormat.FormatString = "n2"
        Me.coliof.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coliof.FieldName = "iof"
        Me.coliof.Name = "coliof"
        Me.coliof.OptionsColumn.AllowEdit = False
        Me.coliof.OptionsColumn.AllowFocus = False
        Me.coliof.OptionsFilter.AllowAutoFilter = False
        Me.coliof.OptionsFilter.AllowFilter = False
        '
        'colimpostoretido
        '
        Me.colimpostoretido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colimpostoretido.AppearanceCell.Options.UseFont = True
        Me.colimpostoretido.AppearanceCell.Options.UseTextOptions = True
        Me.colimpostoretido.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colimpostoretido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colimpostoretido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colimpostoretido.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colimpostoretido.AppearanceHeader.Options.UseFont = True
        Me.colimpostoretido.AppearanceHeader.Options.UseForeColor = True
        Me.colimpostoretido.AppearanceHeader.Options.UseTextOptions = True
        Me.colimpostoretido.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colimpostoretido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colimpostoretido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colimpostoretido.Caption = "% Imposto Retido"
        Me.colimpostoretido.DisplayFormat.FormatString = "n2"
        Me.colimpostoretido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colimpostoretido.FieldName = "impostoretido"
        Me.colimpostoretido.Name = "colimpostoretido"
        Me.colimpostoretido.OptionsColumn.AllowEdit = False
        Me.colimpostoretido.OptionsColumn.AllowFocus = False
        Me.colimpostoretido.OptionsFilter.AllowAutoFilter = False
        Me.colimpostoretido.OptionsFilter.AllowFilter = False
        '
        'colcoddc
        '
        Me.colcoddc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcoddc.AppearanceCell.Options.UseFont = True
        Me.colcoddc.AppearanceCell.Options.UseTextOptions = True
        Me.colcoddc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcoddc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcoddc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcoddc.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcoddc.AppearanceHeader.Options.UseFont = True
        Me.colcoddc.AppearanceHeader.Options.UseForeColor = True
        Me.colcoddc.AppearanceHeader.Options.UseTextOptions = True
        Me.colcoddc.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcoddc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcoddc.Caption = "Tipo de Movimento"
        Me.colcoddc.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.colcoddc.FieldName = "cod_dc"
        Me.colcoddc.Name = "colcoddc"
        Me.colcoddc.OptionsColumn.AllowEdit = False
        Me.colcoddc.OptionsColumn.AllowFocus = False
        Me.colcoddc.OptionsFilter.AllowAutoFilter = False
        Me.colcoddc.OptionsFilter.AllowFilter = False
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Movimento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.ComdcBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'ComdcBindingSource
        '
        Me.ComdcBindingSource.DataMember = "com_dc"
        Me.ComdcBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'colqtd_parcelas
        '
        Me.colqtd_parcelas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_parcelas.AppearanceCell.Options.UseFont = True
        Me.colqtd_parcelas.AppearanceCell.Options.UseTextOptions = True
        Me.colqtd_parcelas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_parcelas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_parcelas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_parcelas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_parcelas.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colqtd_parcelas.AppearanceHeader.Options.UseFont = True
        Me.colqtd_parcelas.AppearanceHeader.Options.UseForeColor = True
        Me.colqtd_parcelas.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtd_parcelas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_parcelas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_parcelas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_parcelas.Caption = "Parcelas Cliente"
        Me.colqtd_parcelas.DisplayFormat.FormatString = "n0"
        Me.colqtd_parcelas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtd_parcelas.FieldName = "qtd_parcelas"
        Me.colqtd_parcelas.Name = "colqtd_parcelas"
        Me.colqtd_parcelas.OptionsColumn.AllowEdit = False
        Me.colqtd_parcelas.OptionsColumn.AllowFocus = False
        Me.colqtd_parcelas.OptionsFilter.AllowAutoFilter = False
        Me.colqtd_parcelas.OptionsFilter.AllowFilter = False
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Observações"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn2.FieldName = "obs"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn4.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Lançamento Confirmado"
        Me.GridColumn4.FieldName = "lancamentoconfirmado"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "% Desconto"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "desconto"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.ProdutoresBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "nome"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codprod"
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
        'GridView4
        '
        Me.GridView4.ColumnPanelRowHeight = 40
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_produtor, Me.colrateio, Me.colvlprevisto1, Me.colvlrecebido})
        Me.GridView4.GridControl = Me.GridControl1
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsDetail.ShowDetailTabs = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 25
        '
        'colcod_produtor
        '
        Me.colcod_produtor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produtor.AppearanceCell.Options.UseFont = True
        Me.colcod_produtor.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produtor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produtor.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_produtor.AppearanceHeader.Options.UseFont = True
        Me.colcod_produtor.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_produtor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produtor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produtor.Caption = "Produtor"
        Me.colcod_produtor.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_produtor.FieldName = "cod_produtor"
        Me.colcod_produtor.Name = "colcod_produtor"
        Me.colcod_produtor.OptionsColumn.AllowEdit = False
        Me.colcod_produtor.OptionsColumn.AllowFocus = False
        Me.colcod_produtor.OptionsFilter.AllowAutoFilter = False
        Me.colcod_produtor.OptionsFilter.AllowFilter = False
        Me.colcod_produtor.Visible = True
        Me.colcod_produtor.VisibleIndex = 0
        '
        'colrateio
        '
        Me.colrateio.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrateio.AppearanceCell.Options.UseFont = True
        Me.colrateio.AppearanceCell.Options.UseTextOptions = True
        Me.colrateio.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrateio.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrateio.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrateio.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colrateio.AppearanceHeader.Options.UseFont = True
        Me.colrateio.AppearanceHeader.Options.UseForeColor = True
        Me.colrateio.AppearanceHeader.Options.UseTextOptions = True
        Me.colrateio.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrateio.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrateio.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrateio.Caption = "% de Rateio"
        Me.colrateio.DisplayFormat.FormatString = "n2"
        Me.colrateio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colrateio.FieldName = "rateio"
        Me.colrateio.Name = "colrateio"
        Me.colrateio.OptionsColumn.AllowEdit = False
        Me.colrateio.OptionsColumn.AllowFocus = False
        Me.colrateio.OptionsFilter.AllowAutoFilter = False
        Me.colrateio.OptionsFilter.AllowFilter = False
        Me.colrateio.Visible = True
        Me.colrateio.VisibleIndex = 1
        '
        'colvlprevisto1
        '
        Me.colvlprevisto1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto1.AppearanceCell.Options.UseFont = True
        Me.colvlprevisto1.AppearanceCell.Options.UseTextOptions = True
        Me.colvlprevisto1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlprevisto1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlprevisto1.AppearanceHeader.Options.UseFont = True
        Me.colvlprevisto1.AppearanceHeader.Options.UseForeColor = True
        Me.colvlprevisto1.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlprevisto1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlprevisto1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlprevisto1.Caption = "Valor Previsto"
        Me.colvlprevisto1.DisplayFormat.FormatString = "n2"
        Me.colvlprevisto1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlprevisto1.FieldName = "vlprevisto"
        Me.colvlprevisto1.Name = "colvlprevisto1"
        Me.colvlprevisto1.OptionsColumn.AllowEdit = False
        Me.colvlprevisto1.OptionsColumn.AllowFocus = False
        Me.colvlprevisto1.OptionsFilter.AllowAutoFilter = False
        Me.colvlprevisto1.OptionsFilter.AllowFilter = False
        Me.colvlprevisto1.Visible = True
        Me.colvlprevisto1.VisibleIndex = 2
        '
        'colvlrecebido
        '
        Me.colvlrecebido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebido.AppearanceCell.Options.UseFont = True
        Me.colvlrecebido.AppearanceCell.Options.UseTextOptions = True
        Me.colvlrecebido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlrecebido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebido.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlrecebido.AppearanceHeader.Options.UseFont = True
        Me.colvlrecebido.AppearanceHeader.Options.UseForeColor = True
        Me.colvlrecebido.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlrecebido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlrecebido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlrecebido.Caption = "Valor Recebido"
        Me.colvlrecebido.DisplayFormat.FormatString = "n2"
        Me.colvlrecebido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlrecebido.FieldName = "vlrecebido"
        Me.colvlrecebido.Name = "colvlrecebido"
        Me.colvlrecebido.OptionsColumn.AllowEdit = False
        Me.colvlrecebido.OptionsColumn.AllowFocus = False
        Me.colvlrecebido.OptionsFilter.AllowAutoFilter = False
        Me.colvlrecebido.OptionsFilter.AllowFilter = False
        Me.colvlrecebido.Visible = True
        Me.colvlrecebido.VisibleIndex = 3
        '
        'colcod_status1
        '
        Me.colcod_status1.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_status1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_status1.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_status1.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status1.Caption = "Status"
        Me.colcod_status1.ColumnEdit = Me.RepositoryItemLookUpEdit5
        Me.colcod_status1.FieldName = "cod_status"
        Me.colcod_status1.Name = "colcod_status1"
        Me.colcod_status1.OptionsColumn.AllowEdit = False
        Me.colcod_status1.OptionsColumn.AllowFocus = False
        Me.colcod_status1.OptionsColumn.FixedWidth = True
        Me.colcod_status1.OptionsFilter.AllowAutoFilter = False
        Me.colcod_status1.OptionsFilter.AllowFilter = False
        Me.colcod_status1.Width = 74
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit5.DataSource = Me.ComstatusBindingSource
        Me.RepositoryItemLookUpEdit5.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.ValueMember = "codigo"
        '
        'coldtpagamento
        '
        Me.coldtpagamento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtpagamento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtpagamento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtpagamento.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtpagamento.AppearanceHeader.Options.UseForeColor = True
        Me.coldtpagamento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtpagamento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtpagamento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtpagamento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtpagamento.Caption = "Data Pagamento"
        Me.coldtpagamento.FieldName = "dtpagamento"
        Me.coldtpagamento.Name = "coldtpagamento"
        Me.coldtpagamento.OptionsColumn.AllowEdit = False
        Me.coldtpagamento.OptionsColumn.AllowFocus = False
        Me.coldtpagamento.OptionsColumn.FixedWidth = True
        Me.coldtpagamento.OptionsFilter.AllowAutoFilter = False
        Me.coldtpagamento.OptionsFilter.AllowFilter = False
        Me.coldtpagamento.Width = 64
        '
        'PARCELASRATEIOBindingSource
        '
        Me.PARCELASRATEIOBindingSource.DataMember = "Rateio"
        Me.PARCELASRATEIOBindingSource.DataSource = Me.CABECPARCELASBindingSource
        '
        'CABECPARCELASBindingSource
        '
        Me.CABECPARCELASBindingSource.DataMember = "Parcelas"
        Me.CABECPARCELASBindingSource.DataSource = Me.ComcabecBindingSource
        '
        'fraParcelas
        '
        Me.fraParcelas.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraParcelas.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraParcelas.AppearanceCaption.Options.UseFont = True
        Me.fraParcelas.AppearanceCaption.Options.UseForeColor = True
        Me.fraParcelas.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.fraParcelas.CaptionImageOptions.Location = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraParcelas.Controls.Add(Me.GridControl2)
        Me.fraParcelas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraParcelas.Location = New System.Drawing.Point(0, 0)
        Me.fraParcelas.Name = "fraParcelas"
        Me.fraParcelas.Size = New System.Drawing.Size(488, 429)
        Me.fraParcelas.TabIndex = 1
        Me.fraParcelas.Text = "  Parcelas do Cliente"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.SegparcelasBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 33)
        Me.GridControl2.MainView = Me.GridView3
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit5, Me.RepositoryItemMemoEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(484, 394)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'SegparcelasBindingSource
        '
        Me.SegparcelasBindingSource.DataMember = "ParcelasCliente"
        Me.SegparcelasBindingSource.DataSource = Me.ComcabecBindingSource
        '
        'GridView3
        '
        Me.GridView3.ColumnPanelRowHeight = 40
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnparcela1, Me.coldtvencimento, Me.colvalor, Me.coldescricao, Me.colcod_status1, Me.coldtpagamento})
        GridFormatRule4.ApplyToRow = True
        GridFormatRule4.Column = Me.colcod_status1
        GridFormatRule4.Name = "Format0"
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleValue4.Appearance.Options.HighPriority = True
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue4.Value1 = 2
        GridFormatRule4.Rule = FormatConditionRuleValue4
        GridFormatRule5.ApplyToRow = True
        GridFormatRule5.Column = Me.colcod_status1
        GridFormatRule5.Name = "Format1"
        FormatConditionRuleValue5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue5.Appearance.Options.HighPriority = True
        FormatConditionRuleValue5.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue5.Value1 = 3
        GridFormatRule5.Rule = FormatConditionRuleValue5
        Me.GridView3.FormatRules.Add(GridFormatRule4)
        Me.GridView3.FormatRules.Add(GridFormatRule5)
        Me.GridView3.GridControl = Me.GridControl2
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsCustomization.AllowRowSizing = True
        Me.GridView3.OptionsView.RowAutoHeight = True
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 28
        '
        'colnparcela1
        '
        Me.colnparcela1.AppearanceCell.Options.UseTextOptions = True
        Me.colnparcela1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnparcela1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colnparcela1.AppearanceHeader.Options.UseForeColor = True
        Me.colnparcela1.AppearanceHeader.Options.UseTextOptions = True
        Me.colnparcela1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnparcela1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnparcela1.Caption = "N°"
        Me.colnparcela1.DisplayFormat.FormatString = "n0"
        Me.colnparcela1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colnparcela1.FieldName = "nparcela"
        Me.colnparcela1.Name = "colnparcela1"
        Me.colnparcela1.OptionsColumn.AllowEdit = False
        Me.colnparcela1.OptionsColumn.AllowFocus = False
        Me.colnparcela1.OptionsColumn.FixedWidth = True
        Me.colnparcela1.OptionsFilter.AllowAutoFilter = False
        Me.colnparcela1.OptionsFilter.AllowFilter = False
        Me.colnparcela1.Visible = True
        Me.colnparcela1.VisibleIndex = 0
        Me.colnparcela1.Width = 29
        '
        'coldtvencimento
        '
        Me.coldtvencimento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvencimento.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtvencimento.AppearanceHeader.Options.UseForeColor = True
        Me.coldtvencimento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvencimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvencimento.Caption = "Vencimento"
        Me.coldtvencimento.DisplayFormat.FormatString = "d"
        Me.coldtvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvencimento.FieldName = "dtvencimento"
        Me.coldtvencimento.Name = "coldtvencimento"
        Me.coldtvencimento.OptionsColumn.AllowEdit = False
        Me.coldtvencimento.OptionsColumn.AllowFocus = False
        Me.coldtvencimento.OptionsColumn.FixedWidth = True
        Me.coldtvencimento.OptionsFilter.AllowAutoFilter = False
        Me.coldtvencimento.OptionsFilter.AllowFilter = False
        Me.coldtvencimento.Visible = True
        Me.coldtvencimento.VisibleIndex = 1
        Me.coldtvencimento.Width = 69
        '
        'colvalor
        '
        Me.colvalor.AppearanceCell.Options.UseTextOptions = True
        Me.colvalor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvalor.AppearanceHeader.Options.UseForeColor = True
        Me.colvalor.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor.Caption = "Valor"
        Me.colvalor.DisplayFormat.FormatString = "n2"
        Me.colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.OptionsColumn.AllowFocus = False
        Me.colvalor.OptionsColumn.FixedWidth = True
        Me.colvalor.OptionsFilter.AllowAutoFilter = False
        Me.colvalor.OptionsFilter.AllowFilter = False
        Me.colvalor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 2
        Me.colvalor.Width = 66
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldescricao.AppearanceHeader.Options.UseForeColor = True
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Forma de Pagamento"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao.OptionsFilter.AllowFilter = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 3
        Me.coldescricao.Width = 34
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'fraComissao
        '
        Me.fraComissao.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComissao.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraComissao.AppearanceCaption.Options.UseFont = True
        Me.fraComissao.AppearanceCaption.Options.UseForeColor = True
        Me.fraComissao.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.fraComissao.CaptionImageOptions.Location = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.fraComissao.Controls.Add(Me.GridControl1)
        Me.fraComissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraComissao.Location = New System.Drawing.Point(0, 0)
        Me.fraComissao.Name = "fraComissao"
        Me.fraComissao.Size = New System.Drawing.Size(486, 429)
        Me.fraComissao.TabIndex = 6
        Me.fraComissao.Text = "  Comissões"
        '
        'splitFinanceiro
        '
        Me.splitFinanceiro.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.splitFinanceiro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitFinanceiro.Location = New System.Drawing.Point(0, 233)
        Me.splitFinanceiro.Name = "splitFinanceiro"
        '
        'splitFinanceiro.Panel1
        '
        Me.splitFinanceiro.Panel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.splitFinanceiro.Panel1.Controls.Add(Me.fraComissao)
        Me.splitFinanceiro.Panel1.Text = "Panel1"
        '
        'splitFinanceiro.Panel2
        '
        Me.splitFinanceiro.Panel2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.splitFinanceiro.Panel2.Controls.Add(Me.fraParcelas)
        Me.splitFinanceiro.Panel2.Text = "Panel2"
        Me.splitFinanceiro.Size = New System.Drawing.Size(998, 437)
        Me.splitFinanceiro.SplitterPosition = 490
        Me.splitFinanceiro.TabIndex = 7
        Me.splitFinanceiro.Text = "SplitContainerControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 127)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(998, 60)
        Me.PanelControl1.TabIndex = 8
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(994, 56)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "LabelControl1"
        '
        'fraSemMovimento
        '
        Me.fraSemMovimento.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.fraSemMovimento.Appearance.Options.UseBackColor = True
        Me.fraSemMovimento.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraSemMovimento.Controls.Add(Me.LabelControl2)
        Me.fraSemMovimento.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraSemMovimento.Location = New System.Drawing.Point(0, 187)
        Me.fraSemMovimento.Name = "fraSemMovimento"
        Me.fraSemMovimento.Size = New System.Drawing.Size(998, 46)
        Me.fraSemMovimento.TabIndex = 9
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(998, 46)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "SEM MOVIMENTO"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdPremioLiquido, Me.cmdGrade, Me.cmdEditarPedido, Me.BarButtonItem4, Me.cmdTEF, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdVendaSemPedido, Me.cmdHistorico, Me.cmdSalvarCopia, Me.cmdExtra, Me.cmdTroco, Me.BarSubItem2, Me.cmdCopiaPedidoLoja, Me.cmdProcedimento, Me.cmdAvisosLoja, Me.BarSubItem3, Me.cmdImprimirPedido, Me.BarButtonItem12, Me.cmdImprimirPedidoFotos, Me.cmdImprimirListagem, Me.cmdProdutosEtiquetas, Me.BarButtonItem16, Me.BarSubItem4, Me.cmdAlterarLocal, Me.cmdAlterarContaPrevista, Me.cmdCancelarPedido, Me.cmdExcluirPedido, Me.cmdReceber, Me.cmdStatusRecebido, Me.cmdAbrirPedido, Me.navLayout, Me.cmdSalvaLayout1, Me.cmdExcluiLayout2, Me.cmdSair1, Me.cmdRestituir, Me.BarSubItem5, Me.cmdVerCliente, Me.cmdMotivo, Me.cmdAlterarStatus, Me.cmdAlterarValor, Me.cmdConferidoRetaguarda, Me.cmdCanelar, Me.cmdNovo5, Me.cmdSomatoria, Me.cmdPedidoCompra, Me.cmdVerPedidos, Me.cmdFornecedor, Me.cmdNCM, Me.cmdZerarDiferenca, Me.cmdOutroAno, Me.cmdClonar, Me.cmdSair2, Me.cmdFatura, Me.cmdLancaParcelasCliente, Me.BarSubItem6, Me.BarButtonItem1, Me.BarButtonItem2, Me.cmdReciboParcela, Me.cmdStatusMovimento, Me.BarSubItem7, Me.BarSubItem8, Me.cmdAlteraLancamento, Me.cmdAlteraParcelaCliente, Me.cmdAlteraDataProducao, Me.cmdAlteraParcelaMultipla, Me.cmdDuplicarLancamento, Me.cmdConfirmarLancamento, Me.BarButtonItem20, Me.BarButtonItem21, Me.cmdAlteraParcelaComissao, Me.BarButtonItem3})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 82
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(998, 127)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Vendedor"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Cliente"
        Me.BarEditItem2.CaptionAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.Id = 2
        Me.BarEditItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'cmdPremioLiquido
        '
        Me.cmdPremioLiquido.Caption = "Prêmio Líquido"
        Me.cmdPremioLiquido.Id = 3
        Me.cmdPremioLiquido.ImageOptions.SvgImage = CType(resources.GetObject("cmdPremioLiquido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPremioLiquido.Name = "cmdPremioLiquido"
        Me.cmdPremioLiquido.Tag = "4010"
        '
        'cmdGrade
        '
        Me.cmdGrade.Caption = "Grade"
        Me.cmdGrade.Id = 4
        Me.cmdGrade.ImageOptions.SvgImage = CType(resources.GetObject("cmdGrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdGrade.Name = "cmdGrade"
        Me.cmdGrade.Tag = "4025"
        '
        'cmdEditarPedido
        '
        Me.cmdEditarPedido.Caption = "Visualizar e Imprimir"
        Me.cmdEditarPedido.Id = 5
        Me.cmdEditarPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdEditarPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEditarPedido.Name = "cmdEditarPedido"
        Me.cmdEditarPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdEditarPedido.Tag = "100100020"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'cmdTEF
        '
        Me.cmdTEF.Caption = "TEF"
        Me.cmdTEF.Id = 7
        Me.cmdTEF.ImageOptions.SvgImage = CType(resources.GetObject("cmdTEF.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTEF.Name = "cmdTEF"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Correções"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Limpar Desconto"
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Alterar Valor"
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Zerar Valor"
        Me.BarButtonItem8.Id = 11
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Trocar Vendedor"
        Me.BarButtonItem9.Id = 12
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Fotos"
        Me.BarButtonItem10.Id = 13
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Brinde"
        Me.BarButtonItem11.Id = 14
        Me.BarButtonItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'cmdSair
        '
        Me.cmdSair.Caption = "Cancelar"
        Me.cmdSair.Id = 15
        Me.cmdSair.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdVendaSemPedido
        '
        Me.cmdVendaSemPedido.Caption = "Venda sem Pedido"
        Me.cmdVendaSemPedido.Id = 17
        Me.cmdVendaSemPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdVendaSemPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVendaSemPedido.Name = "cmdVendaSemPedido"
        Me.cmdVendaSemPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Caption = "Enviado -> Finalizado"
        Me.cmdHistorico.Id = 18
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdHistorico.Tag = "100100040"
        '
        'cmdSalvarCopia
        '
        Me.cmdSalvarCopia.Caption = "Salvar Cópia"
        Me.cmdSalvarCopia.Id = 19
        Me.cmdSalvarCopia.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarCopia.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarCopia.Name = "cmdSalvarCopia"
        Me.cmdSalvarCopia.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdSalvarCopia.Tag = "100100070"
        '
        'cmdExtra
        '
        Me.cmdExtra.Caption = "Extra"
        Me.cmdExtra.Id = 20
        Me.cmdExtra.ImageOptions.SvgImage = CType(resources.GetObject("cmdExtra.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExtra.Name = "cmdExtra"
        Me.cmdExtra.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdExtra.Tag = "4030"
        '
        'cmdTroco
        '
        Me.cmdTroco.Caption = "Troco"
        Me.cmdTroco.Id = 21
        Me.cmdTroco.ImageOptions.SvgImage = CType(resources.GetObject("cmdTroco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTroco.Name = "cmdTroco"
        Me.cmdTroco.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Opções Loja"
        Me.BarSubItem2.Id = 22
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCopiaPedidoLoja), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProcedimento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAvisosLoja)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdCopiaPedidoLoja
        '
        Me.cmdCopiaPedidoLoja.Caption = "Cópia Pedido para Loja"
        Me.cmdCopiaPedidoLoja.Id = 23
        Me.cmdCopiaPedidoLoja.Name = "cmdCopiaPedidoLoja"
        Me.cmdCopiaPedidoLoja.Tag = "100100025"
        '
        'cmdProcedimento
        '
        Me.cmdProcedimento.Caption = "Procedimento Loja"
        Me.cmdProcedimento.Id = 24
        Me.cmdProcedimento.Name = "cmdProcedimento"
        Me.cmdProcedimento.Tag = "100100030"
        '
        'cmdAvisosLoja
        '
        Me.cmdAvisosLoja.Caption = "Avisos para Loja"
        Me.cmdAvisosLoja.Id = 25
        Me.cmdAvisosLoja.Name = "cmdAvisosLoja"
        Me.cmdAvisosLoja.Tag = "100100065"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Impressão"
        Me.BarSubItem3.Id = 26
        Me.BarSubItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirPedidoFotos), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirListagem), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProdutosEtiquetas)})
        Me.BarSubItem3.Name = "BarSubItem3"
        Me.BarSubItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdImprimirPedido
        '
        Me.cmdImprimirPedido.Caption = "Imprimir Pedido"
        Me.cmdImprimirPedido.Id = 27
        Me.cmdImprimirPedido.Name = "cmdImprimirPedido"
        Me.cmdImprimirPedido.Tag = "100100050"
        '
        'cmdImprimirPedidoFotos
        '
        Me.cmdImprimirPedidoFotos.Caption = "Imprimir Pedido/Fotos"
        Me.cmdImprimirPedidoFotos.Id = 29
        Me.cmdImprimirPedidoFotos.Name = "cmdImprimirPedidoFotos"
        Me.cmdImprimirPedidoFotos.Tag = "100100140"
        '
        'cmdImprimirListagem
        '
        Me.cmdImprimirListagem.Caption = "Imprimir Listagem"
        Me.cmdImprimirListagem.Id = 30
        Me.cmdImprimirListagem.Name = "cmdImprimirListagem"
        '
        'cmdProdutosEtiquetas
        '
        Me.cmdProdutosEtiquetas.Caption = "Listagem para Fornecedor"
        Me.cmdProdutosEtiquetas.Id = 31
        Me.cmdProdutosEtiquetas.Name = "cmdProdutosEtiquetas"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem12.Id = 28
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Atualizar Recebido/Receber"
        Me.BarButtonItem16.Id = 32
        Me.BarButtonItem16.Name = "BarButtonItem16"
        Me.BarButtonItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Outras Opções"
        Me.BarSubItem4.Id = 33
        Me.BarSubItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarLocal), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarContaPrevista), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCanelar), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSomatoria)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdAlterarLocal
        '
        Me.cmdAlterarLocal.Caption = "Alterar Local"
        Me.cmdAlterarLocal.Id = 34
        Me.cmdAlterarLocal.Name = "cmdAlterarLocal"
        Me.cmdAlterarLocal.Tag = "400100010"
        '
        'cmdAlterarContaPrevista
        '
        Me.cmdAlterarContaPrevista.Caption = "Alterar Conta Prevista"
        Me.cmdAlterarContaPrevista.Id = 35
        Me.cmdAlterarContaPrevista.Name = "cmdAlterarContaPrevista"
        Me.cmdAlterarContaPrevista.Tag = "400100010"
        '
        'cmdCanelar
        '
        Me.cmdCanelar.Caption = "Cancelar Título"
        Me.cmdCanelar.Id = 52
        Me.cmdCanelar.Name = "cmdCanelar"
        Me.cmdCanelar.Tag = "400110030"
        '
        'cmdSomatoria
        '
        Me.cmdSomatoria.Caption = "Somatória dos Marcados"
        Me.cmdSomatoria.Id = 54
        Me.cmdSomatoria.Name = "cmdSomatoria"
        Me.cmdSomatoria.Tag = "400100010"
        '
        'cmdCancelarPedido
        '
        Me.cmdCancelarPedido.Caption = "Cancelar Pedido"
        Me.cmdCancelarPedido.Id = 36
        Me.cmdCancelarPedido.Name = "cmdCancelarPedido"
        Me.cmdCancelarPedido.Tag = "100100080"
        '
        'cmdExcluirPedido
        '
        Me.cmdExcluirPedido.Caption = "Excluir Pedido"
        Me.cmdExcluirPedido.Id = 37
        Me.cmdExcluirPedido.Name = "cmdExcluirPedido"
        Me.cmdExcluirPedido.Tag = "100100110"
        '
        'cmdReceber
        '
        Me.cmdReceber.Caption = "Receber Mercadoria"
        Me.cmdReceber.Id = 38
        Me.cmdReceber.Name = "cmdReceber"
        Me.cmdReceber.Tag = "100100120"
        '
        'cmdStatusRecebido
        '
        Me.cmdStatusRecebido.Caption = "Alterar Status para RECEBIDO"
        Me.cmdStatusRecebido.Id = 39
        Me.cmdStatusRecebido.Name = "cmdStatusRecebido"
        Me.cmdStatusRecebido.Tag = "100100130"
        '
        'cmdAbrirPedido
        '
        Me.cmdAbrirPedido.Caption = "Alterar Status para EM ABERTO"
        Me.cmdAbrirPedido.Id = 40
        Me.cmdAbrirPedido.Name = "cmdAbrirPedido"
        Me.cmdAbrirPedido.Tag = "100100150"
        '
        'navLayout
        '
        Me.navLayout.Caption = "Layout"
        Me.navLayout.Id = 41
        Me.navLayout.ImageOptions.SvgImage = CType(resources.GetObject("navLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaLayout1), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiLayout2)})
        Me.navLayout.Name = "navLayout"
        Me.navLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSalvaLayout1
        '
        Me.cmdSalvaLayout1.Caption = "Salvar"
        Me.cmdSalvaLayout1.Id = 42
        Me.cmdSalvaLayout1.Name = "cmdSalvaLayout1"
        '
        'cmdExcluiLayout2
        '
        Me.cmdExcluiLayout2.Caption = "Excluir"
        Me.cmdExcluiLayout2.Id = 43
        Me.cmdExcluiLayout2.Name = "cmdExcluiLayout2"
        '
        'cmdSair1
        '
        Me.cmdSair1.Caption = "Sair"
        Me.cmdSair1.Id = 44
        Me.cmdSair1.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair1.Name = "cmdSair1"
        Me.cmdSair1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdRestituir
        '
        Me.cmdRestituir.Caption = "Restituir"
        Me.cmdRestituir.Id = 45
        Me.cmdRestituir.ImageOptions.SvgImage = CType(resources.GetObject("cmdRestituir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRestituir.Name = "cmdRestituir"
        Me.cmdRestituir.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdRestituir.Tag = "4015"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Opções do Cliente"
        Me.BarSubItem5.Id = 46
        Me.BarSubItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdVerCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdMotivo), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarStatus), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarValor)})
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdVerCliente
        '
        Me.cmdVerCliente.Caption = "Ver Cliente"
        Me.cmdVerCliente.Id = 47
        Me.cmdVerCliente.Name = "cmdVerCliente"
        Me.cmdVerCliente.Tag = "100130070"
        '
        'cmdMotivo
        '
        Me.cmdMotivo.Caption = "Ver Motivo"
        Me.cmdMotivo.Id = 48
        Me.cmdMotivo.Name = "cmdMotivo"
        Me.cmdMotivo.Tag = "100130080"
        '
        'cmdAlterarStatus
        '
        Me.cmdAlterarStatus.Caption = "Alterar Status"
        Me.cmdAlterarStatus.Id = 49
        Me.cmdAlterarStatus.Name = "cmdAlterarStatus"
        Me.cmdAlterarStatus.Tag = "100130090"
        '
        'cmdAlterarValor
        '
        Me.cmdAlterarValor.Caption = "Alterar Valor"
        Me.cmdAlterarValor.Id = 50
        Me.cmdAlterarValor.Name = "cmdAlterarValor"
        Me.cmdAlterarValor.Tag = "100130100"
        '
        'cmdConferidoRetaguarda
        '
        Me.cmdConferidoRetaguarda.Caption = "Conferido Retaguarda"
        Me.cmdConferidoRetaguarda.Id = 51
        Me.cmdConferidoRetaguarda.ImageOptions.SvgImage = CType(resources.GetObject("cmdConferidoRetaguarda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConferidoRetaguarda.Name = "cmdConferidoRetaguarda"
        Me.cmdConferidoRetaguarda.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdConferidoRetaguarda.Tag = "400110050"
        '
        'cmdNovo5
        '
        Me.cmdNovo5.Caption = "Repositório NF-e"
        Me.cmdNovo5.Id = 53
        Me.cmdNovo5.Name = "cmdNovo5"
        Me.cmdNovo5.Tag = "400100010"
        '
        'cmdPedidoCompra
        '
        Me.cmdPedidoCompra.Caption = "Buscar Pedido de Compra"
        Me.cmdPedidoCompra.Id = 55
        Me.cmdPedidoCompra.ImageOptions.SvgImage = CType(resources.GetObject("cmdPedidoCompra.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPedidoCompra.Name = "cmdPedidoCompra"
        Me.cmdPedidoCompra.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdPedidoCompra.Tag = "400100040"
        '
        'cmdVerPedidos
        '
        Me.cmdVerPedidos.Caption = "Ver Pedidos de Compra"
        Me.cmdVerPedidos.Id = 56
        Me.cmdVerPedidos.ImageOptions.SvgImage = CType(resources.GetObject("cmdVerPedidos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVerPedidos.Name = "cmdVerPedidos"
        Me.cmdVerPedidos.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdVerPedidos.Tag = "400100050"
        '
        'cmdFornecedor
        '
        Me.cmdFornecedor.Caption = "Cadastro do Fornecedor"
        Me.cmdFornecedor.Id = 57
        Me.cmdFornecedor.ImageOptions.SvgImage = CType(resources.GetObject("cmdFornecedor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFornecedor.Name = "cmdFornecedor"
        Me.cmdFornecedor.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdFornecedor.Tag = "400100080"
        '
        'cmdNCM
        '
        Me.cmdNCM.Caption = "Acertar NCM"
        Me.cmdNCM.Id = 58
        Me.cmdNCM.ImageOptions.SvgImage = CType(resources.GetObject("cmdNCM.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdNCM.Name = "cmdNCM"
        Me.cmdNCM.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdNCM.Tag = "400100090"
        '
        'cmdZerarDiferenca
        '
        Me.cmdZerarDiferenca.Caption = "Zerar Diferença"
        Me.cmdZerarDiferenca.Id = 59
        Me.cmdZerarDiferenca.ImageOptions.SvgImage = CType(resources.GetObject("cmdZerarDiferenca.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdZerarDiferenca.Name = "cmdZerarDiferenca"
        Me.cmdZerarDiferenca.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdZerarDiferenca.Tag = "400100110"
        '
        'cmdOutroAno
        '
        Me.cmdOutroAno.Caption = "Duplicar para Outro Ano"
        Me.cmdOutroAno.Id = 60
        Me.cmdOutroAno.ImageOptions.SvgImage = CType(resources.GetObject("cmdOutroAno.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdOutroAno.Name = "cmdOutroAno"
        Me.cmdOutroAno.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdOutroAno.Tag = "400100120"
        '
        'cmdClonar
        '
        Me.cmdClonar.Caption = "Clonar para Outras Lojas"
        Me.cmdClonar.Id = 61
        Me.cmdClonar.ImageOptions.SvgImage = CType(resources.GetObject("cmdClonar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdClonar.Name = "cmdClonar"
        Me.cmdClonar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSair2
        '
        Me.cmdSair2.Caption = "Sair"
        Me.cmdSair2.Id = 62
        Me.cmdSair2.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair2.Name = "cmdSair2"
        Me.cmdSair2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdFatura
        '
        Me.cmdFatura.Caption = "Fatura Mensal"
        Me.cmdFatura.Id = 63
        Me.cmdFatura.ImageOptions.SvgImage = CType(resources.GetObject("cmdFatura.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFatura.Name = "cmdFatura"
        Me.cmdFatura.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdFatura.Tag = "4020"
        '
        'cmdLancaParcelasCliente
        '
        Me.cmdLancaParcelasCliente.Caption = "Parcelas Cliente"
        Me.cmdLancaParcelasCliente.Id = 64
        Me.cmdLancaParcelasCliente.ImageOptions.SvgImage = CType(resources.GetObject("cmdLancaParcelasCliente.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdLancaParcelasCliente.Name = "cmdLancaParcelasCliente"
        Me.cmdLancaParcelasCliente.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdLancaParcelasCliente.Tag = "4035"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Prêmio Líquido"
        Me.BarSubItem6.Id = 65
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2)})
        Me.BarSubItem6.Name = "BarSubItem6"
        Me.BarSubItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Receber"
        Me.BarButtonItem1.Id = 66
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Restituir"
        Me.BarButtonItem2.Id = 67
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'cmdReciboParcela
        '
        Me.cmdReciboParcela.Caption = "Recibo da Parcela"
        Me.cmdReciboParcela.Id = 68
        Me.cmdReciboParcela.ImageOptions.SvgImage = CType(resources.GetObject("cmdReciboParcela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdReciboParcela.Name = "cmdReciboParcela"
        Me.cmdReciboParcela.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdReciboParcela.Tag = "4083"
        '
        'cmdStatusMovimento
        '
        Me.cmdStatusMovimento.Caption = "Status do Movimento"
        Me.cmdStatusMovimento.Id = 69
        Me.cmdStatusMovimento.ImageOptions.SvgImage = CType(resources.GetObject("cmdStatusMovimento.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdStatusMovimento.Name = "cmdStatusMovimento"
        Me.cmdStatusMovimento.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdStatusMovimento.Tag = "4085"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Alterações"
        Me.BarSubItem7.Id = 70
        Me.BarSubItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraLancamento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraParcelaCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraDataProducao), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraParcelaComissao), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlteraParcelaMultipla), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdDuplicarLancamento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdConfirmarLancamento)})
        Me.BarSubItem7.Name = "BarSubItem7"
        Me.BarSubItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdAlteraLancamento
        '
        Me.cmdAlteraLancamento.Caption = "Lançamento"
        Me.cmdAlteraLancamento.Id = 72
        Me.cmdAlteraLancamento.Name = "cmdAlteraLancamento"
        Me.cmdAlteraLancamento.Tag = "4040"
        '
        'cmdAlteraParcelaCliente
        '
        Me.cmdAlteraParcelaCliente.Caption = "Parcela do Cliente"
        Me.cmdAlteraParcelaCliente.Id = 73
        Me.cmdAlteraParcelaCliente.Name = "cmdAlteraParcelaCliente"
        Me.cmdAlteraParcelaCliente.Tag = "4045"
        '
        'cmdAlteraDataProducao
        '
        Me.cmdAlteraDataProducao.Caption = "Data de Produção"
        Me.cmdAlteraDataProducao.Id = 74
        Me.cmdAlteraDataProducao.Name = "cmdAlteraDataProducao"
        Me.cmdAlteraDataProducao.Tag = "4050"
        '
        'cmdAlteraParcelaComissao
        '
        Me.cmdAlteraParcelaComissao.Caption = "Parcela de Comissão"
        Me.cmdAlteraParcelaComissao.Id = 80
        Me.cmdAlteraParcelaComissao.Name = "cmdAlteraParcelaComissao"
        Me.cmdAlteraParcelaComissao.Tag = "4055"
        '
        'cmdAlteraParcelaMultipla
        '
        Me.cmdAlteraParcelaMultipla.Caption = "Parcela do Cliente Múltipla"
        Me.cmdAlteraParcelaMultipla.Id = 75
        Me.cmdAlteraParcelaMultipla.Name = "cmdAlteraParcelaMultipla"
        Me.cmdAlteraParcelaMultipla.Tag = "4060"
        '
        'cmdDuplicarLancamento
        '
        Me.cmdDuplicarLancamento.Caption = "Duplicar Lançamento"
        Me.cmdDuplicarLancamento.Id = 76
        Me.cmdDuplicarLancamento.Name = "cmdDuplicarLancamento"
        Me.cmdDuplicarLancamento.Tag = "4065"
        '
        'cmdConfirmarLancamento
        '
        Me.cmdConfirmarLancamento.Caption = "Confirmar Lançamento"
        Me.cmdConfirmarLancamento.Id = 77
        Me.cmdConfirmarLancamento.Name = "cmdConfirmarLancamento"
        Me.cmdConfirmarLancamento.Tag = "4070"
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Caption = "Exclusões"
        Me.BarSubItem8.Id = 71
        Me.BarSubItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem8.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem20), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem21)})
        Me.BarSubItem8.Name = "BarSubItem8"
        Me.BarSubItem8.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Selecionado"
        Me.BarButtonItem20.Id = 78
        Me.BarButtonItem20.Name = "BarButtonItem20"
        Me.BarButtonItem20.Tag = "4075"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Todos"
        Me.BarButtonItem21.Id = 79
        Me.BarButtonItem21.Name = "BarButtonItem21"
        Me.BarButtonItem21.Tag = "4080"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribIncluir, Me.ribAlterar, Me.ribExcluir, Me.ribOutros, Me.ribG3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'ribIncluir
        '
        Me.ribIncluir.ItemLinks.Add(Me.cmdPremioLiquido)
        Me.ribIncluir.ItemLinks.Add(Me.cmdFatura)
        Me.ribIncluir.ItemLinks.Add(Me.cmdGrade)
        Me.ribIncluir.ItemLinks.Add(Me.cmdExtra)
        Me.ribIncluir.ItemLinks.Add(Me.cmdLancaParcelasCliente)
        Me.ribIncluir.ItemLinks.Add(Me.cmdRestituir)
        Me.ribIncluir.Name = "ribIncluir"
        Me.ribIncluir.Text = "Lançamentos"
        '
        'ribAlterar
        '
        Me.ribAlterar.ItemLinks.Add(Me.BarSubItem7)
        Me.ribAlterar.ItemLinks.Add(Me.BarButtonItem3)
        Me.ribAlterar.Name = "ribAlterar"
        '
        'ribExcluir
        '
        Me.ribExcluir.ItemLinks.Add(Me.BarSubItem8)
        Me.ribExcluir.Name = "ribExcluir"
        '
        'ribOutros
        '
        Me.ribOutros.ItemLinks.Add(Me.cmdReciboParcela)
        Me.ribOutros.ItemLinks.Add(Me.cmdStatusMovimento)
        Me.ribOutros.Name = "ribOutros"
        '
        'ribG3
        '
        Me.ribG3.ItemLinks.Add(Me.navLayout)
        Me.ribG3.ItemLinks.Add(Me.cmdSair1)
        Me.ribG3.Name = "ribG3"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Histórico Financeiro"
        Me.BarButtonItem3.Id = 81
        Me.BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarButtonItem3.Tag = "4090"
        '
        'frmFinanceiroSeguro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.splitFinanceiro)
        Me.Controls.Add(Me.fraSemMovimento)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmFinanceiroSeguro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Financeiro da Proposta"
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComcabecBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComtipolancaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComdcBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PARCELASRATEIOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CABECPARCELASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraParcelas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraParcelas.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegparcelasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraComissao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraComissao.ResumeLayout(False)
        CType(Me.splitFinanceiro.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitFinanceiro.Panel1.ResumeLayout(False)
        CType(Me.splitFinanceiro.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitFinanceiro.Panel2.ResumeLayout(False)
        CType(Me.splitFinanceiro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitFinanceiro.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraSemMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSemMovimento.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
