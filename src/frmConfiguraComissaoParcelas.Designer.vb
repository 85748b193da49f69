<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfiguraComissaoParcelas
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguraComissaoParcelas))
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpercentual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.ComcalculoitemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfiguraComissao = New SyteLio.dsConfiguraComissao()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colqtdpcliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ComcalculotipofluxoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colpagaadicional = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SimnaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colqtdpcomissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.QtdparcelasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldivisaosimples = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colparcelaliquida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDivisao = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DivisaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComcalculoitemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfiguraComissao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComcalculotipofluxoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimnaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QtdparcelasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DivisaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colparcela, Me.colpercentual})
        Me.GridView1.GridControl = Me.GridControl3
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colparcela
        '
        Me.colparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcela.Caption = "Parcela"
        Me.colparcela.DisplayFormat.FormatString = "n0"
        Me.colparcela.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colparcela.FieldName = "parcela"
        Me.colparcela.Name = "colparcela"
        Me.colparcela.OptionsColumn.AllowEdit = False
        Me.colparcela.OptionsColumn.AllowFocus = False
        Me.colparcela.OptionsColumn.AllowMove = False
        Me.colparcela.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colparcela.OptionsFilter.AllowAutoFilter = False
        Me.colparcela.OptionsFilter.AllowFilter = False
        Me.colparcela.Visible = True
        Me.colparcela.VisibleIndex = 0
        '
        'colpercentual
        '
        Me.colpercentual.AppearanceCell.Options.UseTextOptions = True
        Me.colpercentual.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpercentual.AppearanceHeader.Options.UseTextOptions = True
        Me.colpercentual.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpercentual.Caption = "% de Comissão"
        Me.colpercentual.DisplayFormat.FormatString = "n2"
        Me.colpercentual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpercentual.FieldName = "percentual"
        Me.colpercentual.Name = "colpercentual"
        Me.colpercentual.OptionsColumn.AllowEdit = False
        Me.colpercentual.OptionsColumn.AllowFocus = False
        Me.colpercentual.OptionsColumn.AllowMove = False
        Me.colpercentual.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpercentual.OptionsFilter.AllowAutoFilter = False
        Me.colpercentual.OptionsFilter.AllowFilter = False
        Me.colpercentual.Visible = True
        Me.colpercentual.VisibleIndex = 1
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ComcalculoitemBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.GridView1
        GridLevelNode1.RelationName = "Divisao"
        Me.GridControl3.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl3.Location = New System.Drawing.Point(121, 68)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemCalcEdit1, Me.RepositoryItemLookUpEdit3})
        Me.GridControl3.Size = New System.Drawing.Size(663, 543)
        Me.GridControl3.TabIndex = 30
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3, Me.GridView1})
        '
        'ComcalculoitemBindingSource
        '
        Me.ComcalculoitemBindingSource.DataMember = "com_calculoitem"
        Me.ComcalculoitemBindingSource.DataSource = Me.DsConfiguraComissao
        '
        'DsConfiguraComissao
        '
        Me.DsConfiguraComissao.DataSetName = "dsConfiguraComissao"
        Me.DsConfiguraComissao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView3
        '
        Me.GridView3.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.GroupRow.Options.UseFont = True
        Me.GridView3.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView3.ColumnPanelRowHeight = 35
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colqtdpcliente, Me.GridColumn1, Me.colpagaadicional, Me.colqtdpcomissao, Me.coldivisaosimples, Me.colparcelaliquida})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.GroupRowHeight = 28
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 28
        '
        'colqtdpcliente
        '
        Me.colqtdpcliente.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdpcliente.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdpcliente.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdpcliente.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdpcliente.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colqtdpcliente.Caption = "Qtd. Parcelas do Cliente"
        Me.colqtdpcliente.FieldName = "qtdpcliente"
        Me.colqtdpcliente.Name = "colqtdpcliente"
        Me.colqtdpcliente.OptionsColumn.AllowEdit = False
        Me.colqtdpcliente.OptionsColumn.AllowFocus = False
        Me.colqtdpcliente.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqtdpcliente.OptionsFilter.AllowAutoFilter = False
        Me.colqtdpcliente.OptionsFilter.AllowFilter = False
        Me.colqtdpcliente.Visible = True
        Me.colqtdpcliente.VisibleIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn1.Caption = "Tipo de Parcelamento"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.GridColumn1.FieldName = "tipofluxo"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Parcelamento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.ComcalculotipofluxoBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'ComcalculotipofluxoBindingSource
        '
        Me.ComcalculotipofluxoBindingSource.DataMember = "com_calculotipofluxo"
        Me.ComcalculotipofluxoBindingSource.DataSource = Me.DsConfiguraComissao
        '
        'colpagaadicional
        '
        Me.colpagaadicional.AppearanceCell.Options.UseTextOptions = True
        Me.colpagaadicional.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpagaadicional.AppearanceHeader.Options.UseTextOptions = True
        Me.colpagaadicional.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpagaadicional.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colpagaadicional.Caption = "Paga Comissão Sobre Adicional"
        Me.colpagaadicional.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colpagaadicional.FieldName = "pagaadicional"
        Me.colpagaadicional.Name = "colpagaadicional"
        Me.colpagaadicional.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpagaadicional.OptionsFilter.AllowAutoFilter = False
        Me.colpagaadicional.OptionsFilter.AllowFilter = False
        Me.colpagaadicional.Visible = True
        Me.colpagaadicional.VisibleIndex = 2
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Sim/Não", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.SimnaoBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.DropDownRows = 4
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.PopupFormMinSize = New System.Drawing.Size(75, 0)
        Me.RepositoryItemLookUpEdit2.PopupSizeable = False
        Me.RepositoryItemLookUpEdit2.PopupWidth = 75
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'SimnaoBindingSource
        '
        Me.SimnaoBindingSource.DataMember = "sim_nao"
        Me.SimnaoBindingSource.DataSource = Me.DsConfiguraComissao
        '
        'colqtdpcomissao
        '
        Me.colqtdpcomissao.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdpcomissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdpcomissao.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdpcomissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdpcomissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colqtdpcomissao.Caption = "Qtd. Parcelas de Comissão"
        Me.colqtdpcomissao.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colqtdpcomissao.FieldName = "qtdpcomissao"
        Me.colqtdpcomissao.Name = "colqtdpcomissao"
        Me.colqtdpcomissao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqtdpcomissao.OptionsFilter.AllowAutoFilter = False
        Me.colqtdpcomissao.OptionsFilter.AllowFilter = False
        Me.colqtdpcomissao.Visible = True
        Me.colqtdpcomissao.VisibleIndex = 3
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("qtd", "Qtd. Parcelas", 39, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.QtdparcelasBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "qtd"
        Me.RepositoryItemLookUpEdit1.DropDownRows = 12
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "0"
        Me.RepositoryItemLookUpEdit1.PopupFormMinSize = New System.Drawing.Size(75, 0)
        Me.RepositoryItemLookUpEdit1.PopupSizeable = False
        Me.RepositoryItemLookUpEdit1.PopupWidth = 75
        Me.RepositoryItemLookUpEdit1.ValueMember = "qtd"
        '
        'QtdparcelasBindingSource
        '
        Me.QtdparcelasBindingSource.DataMember = "qtd_parcelas"
        Me.QtdparcelasBindingSource.DataSource = Me.DsConfiguraComissao
        '
        'coldivisaosimples
        '
        Me.coldivisaosimples.AppearanceCell.Options.UseTextOptions = True
        Me.coldivisaosimples.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldivisaosimples.AppearanceHeader.Options.UseTextOptions = True
        Me.coldivisaosimples.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldivisaosimples.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldivisaosimples.Caption = "Divisão Simples"
        Me.coldivisaosimples.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.coldivisaosimples.FieldName = "divisaosimples"
        Me.coldivisaosimples.Name = "coldivisaosimples"
        Me.coldivisaosimples.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldivisaosimples.OptionsFilter.AllowAutoFilter = False
        Me.coldivisaosimples.OptionsFilter.AllowFilter = False
        Me.coldivisaosimples.Visible = True
        Me.coldivisaosimples.VisibleIndex = 4
        '
        'colparcelaliquida
        '
        Me.colparcelaliquida.AppearanceCell.Options.UseTextOptions = True
        Me.colparcelaliquida.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcelaliquida.AppearanceHeader.Options.UseTextOptions = True
        Me.colparcelaliquida.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcelaliquida.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colparcelaliquida.Caption = "% Parcela Líquida"
        Me.colparcelaliquida.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colparcelaliquida.FieldName = "parcelaliquida"
        Me.colparcelaliquida.Name = "colparcelaliquida"
        Me.colparcelaliquida.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colparcelaliquida.OptionsFilter.AllowAutoFilter = False
        Me.colparcelaliquida.OptionsFilter.AllowFilter = False
        Me.colparcelaliquida.Visible = True
        Me.colparcelaliquida.VisibleIndex = 5
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSalvar, Me.navDivisao})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 611)
        Me.NavBarControl1.TabIndex = 28
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDivisao), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navSalvar.Appearance.Options.UseFont = True
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navDivisao
        '
        Me.navDivisao.Appearance.Options.UseTextOptions = True
        Me.navDivisao.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navDivisao.Caption = "Configura Divisão"
        Me.navDivisao.ImageOptions.SvgImage = CType(resources.GetObject("navDivisao.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDivisao.Name = "navDivisao"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(121, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(663, 68)
        Me.PanelControl1.TabIndex = 29
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(178, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(483, 64)
        Me.GroupControl2.TabIndex = 8
        Me.GroupControl2.Text = "Descrição"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(479, 40)
        Me.LabelControl2.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(176, 64)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "Tipo de Configuração"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(172, 40)
        Me.LabelControl1.TabIndex = 0
        '
        'frmConfiguraComissaoParcelas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 611)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmConfiguraComissaoParcelas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configura Parcelas"
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComcalculoitemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfiguraComissao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComcalculotipofluxoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimnaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QtdparcelasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DivisaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSalvar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navDivisao As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colqtdpcliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdpcomissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpagaadicional As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldivisaosimples As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparcelaliquida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents QtdparcelasBindingSource As BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SimnaoBindingSource As BindingSource
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents DivisaoBindingSource As BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpercentual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ComcalculoitemBindingSource As BindingSource
    Friend WithEvents DsConfiguraComissao As dsConfiguraComissao
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ComcalculotipofluxoBindingSource As BindingSource
End Class
