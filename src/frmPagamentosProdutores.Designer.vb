Partial Class frmPagamentosProdutores
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPagamentosProdutores))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AtruefalseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSeguros = New SyteLio.dsSeguros()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PagamentoprodutorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceiroSeguro = New SyteLio.dsFinanceiroSeguro()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colvalorc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.dtVence2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtVence1 = New DevExpress.XtraEditors.DateEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.navPedidosdeCompra = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navPagar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEditar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancelar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDigital = New DevExpress.XtraNavBar.NavBarItem()
        Me.navRecibo = New DevExpress.XtraNavBar.NavBarItem()
        Me.navReciboGeral = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirExportar = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdEditar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluir = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdDigital = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdNovo1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNovo2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNovo3 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNovo4 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNovo5 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceber = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdStatusRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAbrirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.navLayout = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair3 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdVerCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdMotivo = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarValor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdConferidoRetaguarda = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPedidoCompra = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVerPedidos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdFornecedor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNCM = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdZerarDiferenca = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdOutroAno = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdClonar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPagar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdAlterarData = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirExtra = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimir2 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribAlterarTipo = New DevExpress.XtraBars.BarButtonItem()
        Me.ribQuebraLinhas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdMarcaTodas = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDesmarcaTodos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRecibo = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirExportar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReciboGeral = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tilPrincipal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribG3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup4 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lookProdutor = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtruefalseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PagamentoprodutorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.lookProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Ativo"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn1.FieldName = "ativo"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 71
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Ativo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.AtruefalseBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'AtruefalseBindingSource
        '
        Me.AtruefalseBindingSource.DataMember = "a_truefalse"
        Me.AtruefalseBindingSource.DataSource = Me.DsSeguros
        '
        'DsSeguros
        '
        Me.DsSeguros.DataSetName = "dsSeguros"
        Me.DsSeguros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PagamentoprodutorBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(208, 127)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2, Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(776, 535)
        Me.GridControl1.TabIndex = 26
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PagamentoprodutorBindingSource
        '
        Me.PagamentoprodutorBindingSource.DataMember = "pagamento_produtor"
        Me.PagamentoprodutorBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'DsFinanceiroSeguro
        '
        Me.DsFinanceiroSeguro.DataSetName = "dsFinanceiroSeguro"
        Me.DsFinanceiroSeguro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.coldata, Me.coldescricao, Me.colvalorc, Me.GridColumn1, Me.GridColumn4, Me.GridColumn3})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.GridColumn1
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = False
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vloriginal", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vloriginal", Nothing, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 25
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "N° do Recibo"
        Me.GridColumn2.FieldName = "codigo"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 86
        '
        'coldata
        '
        Me.coldata.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldata.AppearanceCell.Options.UseFont = True
        Me.coldata.AppearanceCell.Options.UseTextOptions = True
        Me.coldata.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldata.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldata.AppearanceHeader.Options.UseFont = True
        Me.coldata.AppearanceHeader.Options.UseTextOptions = True
        Me.coldata.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldata.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldata.Caption = "Data"
        Me.coldata.DisplayFormat.FormatString = "d"
        Me.coldata.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowEdit = False
        Me.coldata.OptionsColumn.AllowFocus = False
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 1
        Me.coldata.Width = 90
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.coldescricao.DisplayFormat.FormatString = "d"
        Me.coldescricao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 2
        Me.coldescricao.Width = 452
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'colvalorc
        '
        Me.colvalorc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorc.AppearanceCell.Options.UseFont = True
        Me.colvalorc.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorc.AppearanceHeader.Options.UseFont = True
        Me.colvalorc.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorc.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorc.Caption = "Valor"
        Me.colvalorc.DisplayFormat.FormatString = "n2"
        Me.colvalorc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorc.FieldName = "valor"
        Me.colvalorc.Name = "colvalorc"
        Me.colvalorc.OptionsColumn.AllowEdit = False
        Me.colvalorc.OptionsColumn.AllowFocus = False
        Me.colvalorc.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.colvalorc.Visible = True
        Me.colvalorc.VisibleIndex = 3
        Me.colvalorc.Width = 102
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Hora"
        Me.GridColumn4.DisplayFormat.FormatString = "d"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "hora"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn4.Width = 120
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Usuário"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "nome"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton5.TabIndex = 18
        Me.SimpleButton5.Text = "Filtrar"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(138, 67)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(60, 25)
        Me.SimpleButton3.TabIndex = 15
        Me.SimpleButton3.Text = "30 DIAS"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(72, 67)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(60, 25)
        Me.SimpleButton2.TabIndex = 14
        Me.SimpleButton2.Text = "15 DIAS"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(5, 67)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(60, 25)
        Me.SimpleButton1.TabIndex = 13
        Me.SimpleButton1.Text = "7 DIAS"
        '
        'dtVence2
        '
        Me.dtVence2.EditValue = Nothing
        Me.dtVence2.Location = New System.Drawing.Point(104, 37)
        Me.dtVence2.Name = "dtVence2"
        Me.dtVence2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtVence2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence2.Properties.Appearance.Options.UseFont = True
        Me.dtVence2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtVence2.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtVence2.Size = New System.Drawing.Size(95, 24)
        Me.dtVence2.TabIndex = 12
        '
        'dtVence1
        '
        Me.dtVence1.EditValue = Nothing
        Me.dtVence1.Location = New System.Drawing.Point(5, 37)
        Me.dtVence1.Name = "dtVence1"
        Me.dtVence1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtVence1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence1.Properties.Appearance.Options.UseFont = True
        Me.dtVence1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtVence1.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtVence1.Size = New System.Drawing.Size(95, 24)
        Me.dtVence1.TabIndex = 11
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
        'navPedidosdeCompra
        '
        Me.navPedidosdeCompra.Appearance.Options.UseTextOptions = True
        Me.navPedidosdeCompra.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPedidosdeCompra.Caption = "Home"
        Me.navPedidosdeCompra.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navPagar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEditar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancelar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDigital), New DevExpress.XtraNavBar.NavBarItemLink(Me.navRecibo), New DevExpress.XtraNavBar.NavBarItemLink(Me.navReciboGeral), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirExportar)})
        Me.navPedidosdeCompra.Name = "navPedidosdeCompra"
        '
        'navPagar
        '
        Me.navPagar.Appearance.Options.UseTextOptions = True
        Me.navPagar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPagar.Caption = "Pagar Produtor"
        Me.navPagar.ImageOptions.SmallImage = My.Resources.Resources._07_29variacao2
        Me.navPagar.Name = "navPagar"
        Me.navPagar.Tag = "200130010"
        '
        'navEditar
        '
        Me.navEditar.Appearance.Options.UseTextOptions = True
        Me.navEditar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEditar.Caption = "Editar Lançamento"
        Me.navEditar.ImageOptions.SmallImage = My.Resources.Resources.alterar
        Me.navEditar.Name = "navEditar"
        Me.navEditar.Tag = "200130015"
        '
        'navCancelar
        '
        Me.navCancelar.Appearance.Options.UseTextOptions = True
        Me.navCancelar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancelar.Caption = "Cancelar Pagamento"
        Me.navCancelar.ImageOptions.SmallImage = My.Resources.Resources.cancela
        Me.navCancelar.Name = "navCancelar"
        Me.navCancelar.Tag = "200130020"
        '
        'navExcluir
        '
        Me.navExcluir.Appearance.Options.UseTextOptions = True
        Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluir.Caption = "Excluir Lançamento"
        Me.navExcluir.ImageOptions.SmallImage = My.Resources.Resources.excluir
        Me.navExcluir.Name = "navExcluir"
        Me.navExcluir.Tag = "200130025"
        '
        'navDigital
        '
        Me.navDigital.Appearance.Options.UseTextOptions = True
        Me.navDigital.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDigital.Caption = "Arquivo Digital"
        Me.navDigital.ImageOptions.SmallImage = My.Resources.Resources._07_17
        Me.navDigital.Name = "navDigital"
        Me.navDigital.Tag = "200130030"
        '
        'navRecibo
        '
        Me.navRecibo.Appearance.Options.UseTextOptions = True
        Me.navRecibo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navRecibo.Caption = "Recibo Individual"
        Me.navRecibo.ImageOptions.SmallImage = My.Resources.Resources._07_71
        Me.navRecibo.Name = "navRecibo"
        Me.navRecibo.Tag = "200130040"
        '
        'navReciboGeral
        '
        Me.navReciboGeral.Caption = "Recibo Geral"
        Me.navReciboGeral.ImageOptions.SmallImage = My.Resources.Resources._11_69
        Me.navReciboGeral.Name = "navReciboGeral"
        Me.navReciboGeral.Tag = "200130045"
        '
        'navImprimirExportar
        '
        Me.navImprimirExportar.Appearance.Options.UseTextOptions = True
        Me.navImprimirExportar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimirExportar.Caption = "Imprimir Exportar"
        Me.navImprimirExportar.ImageOptions.SmallImage = My.Resources.Resources._01_29
        Me.navImprimirExportar.Name = "navImprimirExportar"
        Me.navImprimirExportar.Tag = "200130050"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.lblSaldo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl1.Location = New System.Drawing.Point(2, 553)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 74)
        Me.GroupControl1.TabIndex = 33
        Me.GroupControl1.Text = "Saldo do Produtor"
        '
        'lblSaldo
        '
        Me.lblSaldo.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldo.Appearance.Options.UseFont = True
        Me.lblSaldo.Appearance.Options.UseTextOptions = True
        Me.lblSaldo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSaldo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSaldo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSaldo.Location = New System.Drawing.Point(2, 22)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(200, 50)
        Me.lblSaldo.TabIndex = 0
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdEditar, Me.cmdExcluir, Me.cmdEditarPedido, Me.BarButtonItem4, Me.cmdTEF, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdVendaSemPedido, Me.cmdHistorico, Me.cmdSalvarCopia, Me.cmdDigital, Me.cmdTroco, Me.BarSubItem2, Me.cmdCopiaPedidoLoja, Me.cmdProcedimento, Me.cmdAvisosLoja, Me.BarSubItem3, Me.cmdImprimirPedido, Me.BarButtonItem12, Me.cmdImprimirPedidoFotos, Me.cmdImprimirListagem, Me.cmdProdutosEtiquetas, Me.BarButtonItem16, Me.BarSubItem4, Me.cmdNovo1, Me.cmdNovo2, Me.cmdCancelarPedido, Me.cmdExcluirPedido, Me.cmdReceber, Me.cmdStatusRecebido, Me.cmdAbrirPedido, Me.navLayout, Me.cmdSalvaLayout1, Me.cmdExcluiLayout1, Me.cmdSair3, Me.cmdImprimir, Me.BarSubItem5, Me.cmdVerCliente, Me.cmdMotivo, Me.cmdAlterarStatus, Me.cmdAlterarValor, Me.cmdConferidoRetaguarda, Me.cmdNovo3, Me.cmdNovo5, Me.cmdNovo4, Me.cmdPedidoCompra, Me.cmdVerPedidos, Me.cmdFornecedor, Me.cmdNCM, Me.cmdZerarDiferenca, Me.cmdOutroAno, Me.cmdClonar, Me.cmdSair2, Me.cmdPagar, Me.BarButtonItem2, Me.BarSubItem6, Me.cmdAlterarData, Me.ribAlterarTipo, Me.cmdImprimir2, Me.ribQuebraLinhas, Me.cmdExcluirExtra, Me.BarSubItem7, Me.cmdMarcaTodas, Me.cmdDesmarcaTodos, Me.cmdRecibo, Me.cmdImprimirExportar, Me.cmdReciboGeral, Me.cmdCancelar})
        Me.RibbonControl1.Location = New System.Drawing.Point(208, 0)
        Me.RibbonControl1.MaxItemId = 78
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(776, 127)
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
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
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
        'cmdEditar
        '
        Me.cmdEditar.Caption = "Editar Lançamento"
        Me.cmdEditar.Id = 3
        Me.cmdEditar.ImageOptions.SvgImage = CType(resources.GetObject("cmdEditar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEditar.Name = "cmdEditar"
        Me.cmdEditar.Tag = "200130015"
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Caption = "Excluir Lançamento"
        Me.cmdExcluir.Id = 4
        Me.cmdExcluir.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Tag = "200130025"
        '
        'cmdEditarPedido
        '
        Me.cmdEditarPedido.Caption = "Visualizar e Imprimir"
        Me.cmdEditarPedido.Id = 5
        Me.cmdEditarPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdEditarPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEditarPedido.Name = "cmdEditarPedido"
        Me.cmdEditarPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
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
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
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
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdVendaSemPedido
        '
        Me.cmdVendaSemPedido.Caption = "Venda sem Pedido"
        Me.cmdVendaSemPedido.Id = 17
        Me.cmdVendaSemPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdVendaSemPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVendaSemPedido.Name = "cmdVendaSemPedido"
        Me.cmdVendaSemPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Caption = "Enviado -> Finalizado"
        Me.cmdHistorico.Id = 18
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdHistorico.Tag = "100100040"
        '
        'cmdSalvarCopia
        '
        Me.cmdSalvarCopia.Caption = "Salvar Cópia"
        Me.cmdSalvarCopia.Id = 19
        Me.cmdSalvarCopia.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarCopia.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarCopia.Name = "cmdSalvarCopia"
        Me.cmdSalvarCopia.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdSalvarCopia.Tag = "100100070"
        '
        'cmdDigital
        '
        Me.cmdDigital.Caption = "Arquivo Digital"
        Me.cmdDigital.Id = 20
        Me.cmdDigital.ImageOptions.SvgImage = CType(resources.GetObject("cmdDigital.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDigital.Name = "cmdDigital"
        Me.cmdDigital.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdDigital.Tag = "200130030"
        '
        'cmdTroco
        '
        Me.cmdTroco.Caption = "Troco"
        Me.cmdTroco.Id = 21
        Me.cmdTroco.ImageOptions.SvgImage = CType(resources.GetObject("cmdTroco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTroco.Name = "cmdTroco"
        Me.cmdTroco.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Opções Loja"
        Me.BarSubItem2.Id = 22
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCopiaPedidoLoja), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProcedimento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAvisosLoja)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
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
        Me.BarSubItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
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
        Me.BarButtonItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Novo & Lançamento"
        Me.BarSubItem4.Id = 33
        Me.BarSubItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdNovo1), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdNovo2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdNovo3), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdNovo4), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdNovo5)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdNovo1
        '
        Me.cmdNovo1.Caption = "Parcelamento"
        Me.cmdNovo1.Id = 34
        Me.cmdNovo1.Name = "cmdNovo1"
        Me.cmdNovo1.Tag = "400100010"
        '
        'cmdNovo2
        '
        Me.cmdNovo2.Caption = "Parcela Única em Aberto"
        Me.cmdNovo2.Id = 35
        Me.cmdNovo2.Name = "cmdNovo2"
        Me.cmdNovo2.Tag = "400100010"
        '
        'cmdNovo3
        '
        Me.cmdNovo3.Caption = "Parcela Única Paga"
        Me.cmdNovo3.Id = 52
        Me.cmdNovo3.Name = "cmdNovo3"
        Me.cmdNovo3.Tag = "400100010"
        '
        'cmdNovo4
        '
        Me.cmdNovo4.Caption = "Lançamento por XML"
        Me.cmdNovo4.Id = 54
        Me.cmdNovo4.Name = "cmdNovo4"
        Me.cmdNovo4.Tag = "400100010"
        '
        'cmdNovo5
        '
        Me.cmdNovo5.Caption = "Repositório NF-e"
        Me.cmdNovo5.Id = 53
        Me.cmdNovo5.Name = "cmdNovo5"
        Me.cmdNovo5.Tag = "400100010"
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
        Me.navLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaLayout1), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiLayout1)})
        Me.navLayout.Name = "navLayout"
        Me.navLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdSalvaLayout1
        '
        Me.cmdSalvaLayout1.Caption = "Salvar"
        Me.cmdSalvaLayout1.Id = 42
        Me.cmdSalvaLayout1.Name = "cmdSalvaLayout1"
        '
        'cmdExcluiLayout1
        '
        Me.cmdExcluiLayout1.Caption = "Excluir"
        Me.cmdExcluiLayout1.Id = 43
        Me.cmdExcluiLayout1.Name = "cmdExcluiLayout1"
        '
        'cmdSair3
        '
        Me.cmdSair3.Caption = "Sair"
        Me.cmdSair3.Id = 44
        Me.cmdSair3.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair3.Name = "cmdSair3"
        Me.cmdSair3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Caption = "Imprimir"
        Me.cmdImprimir.Id = 45
        Me.cmdImprimir.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdImprimir.Tag = "400100070"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Opções do Cliente"
        Me.BarSubItem5.Id = 46
        Me.BarSubItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdVerCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdMotivo), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarStatus), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarValor)})
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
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
        Me.cmdConferidoRetaguarda.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdConferidoRetaguarda.Tag = "400100100"
        '
        'cmdPedidoCompra
        '
        Me.cmdPedidoCompra.Caption = "Buscar Pedido de Compra"
        Me.cmdPedidoCompra.Id = 55
        Me.cmdPedidoCompra.ImageOptions.SvgImage = CType(resources.GetObject("cmdPedidoCompra.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPedidoCompra.Name = "cmdPedidoCompra"
        Me.cmdPedidoCompra.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdPedidoCompra.Tag = "400100040"
        '
        'cmdVerPedidos
        '
        Me.cmdVerPedidos.Caption = "Ver Pedidos de Compra"
        Me.cmdVerPedidos.Id = 56
        Me.cmdVerPedidos.ImageOptions.SvgImage = CType(resources.GetObject("cmdVerPedidos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVerPedidos.Name = "cmdVerPedidos"
        Me.cmdVerPedidos.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdVerPedidos.Tag = "400100050"
        '
        'cmdFornecedor
        '
        Me.cmdFornecedor.Caption = "Cadastro do Fornecedor"
        Me.cmdFornecedor.Id = 57
        Me.cmdFornecedor.ImageOptions.SvgImage = CType(resources.GetObject("cmdFornecedor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFornecedor.Name = "cmdFornecedor"
        Me.cmdFornecedor.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdFornecedor.Tag = "400100080"
        '
        'cmdNCM
        '
        Me.cmdNCM.Caption = "Acertar NCM"
        Me.cmdNCM.Id = 58
        Me.cmdNCM.ImageOptions.SvgImage = CType(resources.GetObject("cmdNCM.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdNCM.Name = "cmdNCM"
        Me.cmdNCM.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdNCM.Tag = "400100090"
        '
        'cmdZerarDiferenca
        '
        Me.cmdZerarDiferenca.Caption = "Zerar Diferença"
        Me.cmdZerarDiferenca.Id = 59
        Me.cmdZerarDiferenca.ImageOptions.SvgImage = CType(resources.GetObject("cmdZerarDiferenca.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdZerarDiferenca.Name = "cmdZerarDiferenca"
        Me.cmdZerarDiferenca.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdZerarDiferenca.Tag = "400100110"
        '
        'cmdOutroAno
        '
        Me.cmdOutroAno.Caption = "Duplicar para Outro Ano"
        Me.cmdOutroAno.Id = 60
        Me.cmdOutroAno.ImageOptions.SvgImage = CType(resources.GetObject("cmdOutroAno.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdOutroAno.Name = "cmdOutroAno"
        Me.cmdOutroAno.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdOutroAno.Tag = "400100120"
        '
        'cmdClonar
        '
        Me.cmdClonar.Caption = "Clonar para Outras Lojas"
        Me.cmdClonar.Id = 61
        Me.cmdClonar.ImageOptions.SvgImage = CType(resources.GetObject("cmdClonar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdClonar.Name = "cmdClonar"
        Me.cmdClonar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdSair2
        '
        Me.cmdSair2.Caption = "Sair"
        Me.cmdSair2.Id = 62
        Me.cmdSair2.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair2.Name = "cmdSair2"
        Me.cmdSair2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdPagar
        '
        Me.cmdPagar.Caption = "Pagar Produtor"
        Me.cmdPagar.Id = 63
        Me.cmdPagar.ImageOptions.SvgImage = CType(resources.GetObject("cmdPagar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPagar.Name = "cmdPagar"
        Me.cmdPagar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdPagar.Tag = "200130010"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Visualizar Descrição"
        Me.BarButtonItem2.Id = 64
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Outras Opções"
        Me.BarSubItem6.Id = 65
        Me.BarSubItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarData), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluirExtra), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimir2)})
        Me.BarSubItem6.Name = "BarSubItem6"
        Me.BarSubItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdAlterarData
        '
        Me.cmdAlterarData.Caption = "Alterar Data Prevista"
        Me.cmdAlterarData.Id = 66
        Me.cmdAlterarData.Name = "cmdAlterarData"
        Me.cmdAlterarData.Tag = "200100050"
        '
        'cmdExcluirExtra
        '
        Me.cmdExcluirExtra.Caption = "Excluir Comissão Extra"
        Me.cmdExcluirExtra.Id = 70
        Me.cmdExcluirExtra.Name = "cmdExcluirExtra"
        Me.cmdExcluirExtra.Tag = "200100080"
        '
        'cmdImprimir2
        '
        Me.cmdImprimir2.Caption = "Imprimir"
        Me.cmdImprimir2.Id = 68
        Me.cmdImprimir2.Name = "cmdImprimir2"
        Me.cmdImprimir2.Tag = "200100060"
        '
        'ribAlterarTipo
        '
        Me.ribAlterarTipo.Caption = "Alterar Sub-Tipo"
        Me.ribAlterarTipo.Id = 67
        Me.ribAlterarTipo.Name = "ribAlterarTipo"
        Me.ribAlterarTipo.Tag = "2045"
        '
        'ribQuebraLinhas
        '
        Me.ribQuebraLinhas.Caption = "Quebra de Linhas"
        Me.ribQuebraLinhas.Id = 69
        Me.ribQuebraLinhas.Name = "ribQuebraLinhas"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Marcar"
        Me.BarSubItem7.Id = 71
        Me.BarSubItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdMarcaTodas), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdDesmarcaTodos)})
        Me.BarSubItem7.Name = "BarSubItem7"
        Me.BarSubItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'cmdMarcaTodas
        '
        Me.cmdMarcaTodas.Caption = "Marcar Todas"
        Me.cmdMarcaTodas.Id = 72
        Me.cmdMarcaTodas.Name = "cmdMarcaTodas"
        Me.cmdMarcaTodas.Tag = "2060"
        '
        'cmdDesmarcaTodos
        '
        Me.cmdDesmarcaTodos.Caption = "Desmarcar Todas"
        Me.cmdDesmarcaTodos.Id = 73
        Me.cmdDesmarcaTodos.Name = "cmdDesmarcaTodos"
        Me.cmdDesmarcaTodos.Tag = "2070"
        '
        'cmdRecibo
        '
        Me.cmdRecibo.Caption = "Recibo Individual"
        Me.cmdRecibo.Id = 74
        Me.cmdRecibo.ImageOptions.SvgImage = CType(resources.GetObject("cmdRecibo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRecibo.Name = "cmdRecibo"
        Me.cmdRecibo.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdRecibo.Tag = "200130040"
        '
        'cmdImprimirExportar
        '
        Me.cmdImprimirExportar.Caption = "Imprimir & Exportar"
        Me.cmdImprimirExportar.Id = 75
        Me.cmdImprimirExportar.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimirExportar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimirExportar.Name = "cmdImprimirExportar"
        Me.cmdImprimirExportar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdImprimirExportar.Tag = "200130050"
        '
        'cmdReciboGeral
        '
        Me.cmdReciboGeral.Caption = "Recibo Geral"
        Me.cmdReciboGeral.Id = 76
        Me.cmdReciboGeral.ImageOptions.SvgImage = CType(resources.GetObject("cmdReciboGeral.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdReciboGeral.Name = "cmdReciboGeral"
        Me.cmdReciboGeral.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdReciboGeral.Tag = "200130045"
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Caption = "Cancelar Lançamento"
        Me.cmdCancelar.Id = 77
        Me.cmdCancelar.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancelar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.cmdCancelar.Tag = "200130020"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tilPrincipal, Me.ribG3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Principal"
        '
        'tilPrincipal
        '
        Me.tilPrincipal.ItemLinks.Add(Me.cmdPagar)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdEditar)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdCancelar)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdExcluir)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdDigital)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdRecibo)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdReciboGeral)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdImprimirExportar)
        Me.tilPrincipal.Name = "tilPrincipal"
        '
        'ribG3
        '
        Me.ribG3.ItemLinks.Add(Me.navLayout)
        Me.ribG3.ItemLinks.Add(Me.cmdSair3)
        Me.ribG3.Name = "ribG3"
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup4
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup4})
        Me.NavBarControl2.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 662)
        Me.NavBarControl2.TabIndex = 93
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup4.Appearance.Options.UseFont = True
        Me.NavBarGroup4.Caption = "Filtros"
        Me.NavBarGroup4.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup4.Expanded = True
        Me.NavBarGroup4.GroupClientHeight = 583
        Me.NavBarGroup4.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl17)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 629)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.PanelControl18)
        Me.PanelControl17.Controls.Add(Me.GroupControl5)
        Me.PanelControl17.Controls.Add(Me.GroupControl1)
        Me.PanelControl17.Controls.Add(Me.GroupControl4)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl17.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(208, 629)
        Me.PanelControl17.TabIndex = 0
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.SimpleButton5)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(2, 158)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl18.TabIndex = 31
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.SimpleButton3)
        Me.GroupControl5.Controls.Add(Me.LabelControl3)
        Me.GroupControl5.Controls.Add(Me.SimpleButton2)
        Me.GroupControl5.Controls.Add(Me.SimpleButton1)
        Me.GroupControl5.Controls.Add(Me.dtVence2)
        Me.GroupControl5.Controls.Add(Me.LabelControl4)
        Me.GroupControl5.Controls.Add(Me.dtVence1)
        Me.GroupControl5.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl5.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(2, 57)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(204, 101)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Previsão"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(104, 23)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "ATÉ:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "DE:"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.lookProdutor)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 55)
        Me.GroupControl4.TabIndex = 19
        Me.GroupControl4.Text = "Produtor"
        '
        'lookProdutor
        '
        Me.lookProdutor.Location = New System.Drawing.Point(5, 25)
        Me.lookProdutor.Name = "lookProdutor"
        Me.lookProdutor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookProdutor.Properties.Appearance.Options.UseFont = True
        Me.lookProdutor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookProdutor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.lookProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.lookProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.lookProdutor.Properties.DisplayMember = "nome"
        Me.lookProdutor.Properties.DropDownRows = 15
        Me.lookProdutor.Properties.ValueMember = "codprod"
        Me.lookProdutor.Size = New System.Drawing.Size(194, 24)
        Me.lookProdutor.TabIndex = 20
        '
        'frmPagamentosProdutores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmPagamentosProdutores"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pagamentos a Produtores"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtruefalseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PagamentoprodutorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.lookProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
