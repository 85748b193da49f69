<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinanceiroSeguroExtra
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinanceiroSeguroExtra))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.ComrateioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceiroSeguro = New SyteLio.dsFinanceiroSeguro()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.colpor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colval = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCalcular = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLiquido = New DevExpress.XtraEditors.GroupControl()
        Me.calComissao = New DevExpress.XtraEditors.CalcEdit()
        Me.fraBruto = New DevExpress.XtraEditors.GroupControl()
        Me.calBruto = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.calImposto = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.spinNparcela = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl38 = New DevExpress.XtraEditors.GroupControl()
        Me.dtPrevista = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComparcelasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComrateioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraLiquido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLiquido.SuspendLayout()
        CType(Me.calComissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraBruto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBruto.SuspendLayout()
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.spinNparcela.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.dtPrevista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPrevista.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 515)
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
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.CaptionImageOptions.Location = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl4.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl4.Controls.Add(Me.PanelControl1)
        Me.GroupControl4.Controls.Add(Me.PanelControl5)
        Me.GroupControl4.Controls.Add(Me.GroupControl2)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(125, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(450, 515)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Comissão Extra"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 176)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(446, 337)
        Me.XtraTabControl1.TabIndex = 16
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl5)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl14)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(444, 304)
        Me.XtraTabPage2.Text = "Rateio Produtores"
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.ComrateioBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 0)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2, Me.RepositoryItemCalcEdit2})
        Me.GridControl5.Size = New System.Drawing.Size(444, 243)
        Me.GridControl5.TabIndex = 26
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'ComrateioBindingSource
        '
        Me.ComrateioBindingSource.DataMember = "com_rateio"
        Me.ComrateioBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'DsFinanceiroSeguro
        '
        Me.DsFinanceiroSeguro.DataSetName = "dsFinanceiroSeguro"
        Me.DsFinanceiroSeguro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView5
        '
        Me.GridView5.ColumnPanelRowHeight = 40
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colpor, Me.colval})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsDetail.EnableMasterViewMode = False
        Me.GridView5.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView5.OptionsView.ShowDetailButtons = False
        Me.GridView5.OptionsView.ShowFooter = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Produtor"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn1.FieldName = "cod_produtor"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 205
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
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
        'colpor
        '
        Me.colpor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colpor.AppearanceHeader.Options.UseFont = True
        Me.colpor.AppearanceHeader.Options.UseForeColor = True
        Me.colpor.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor.Caption = "%"
        Me.colpor.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor.DisplayFormat.FormatString = "n2"
        Me.colpor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpor.FieldName = "rateio"
        Me.colpor.Name = "colpor"
        Me.colpor.OptionsColumn.AllowMove = False
        Me.colpor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor.OptionsFilter.AllowAutoFilter = False
        Me.colpor.OptionsFilter.AllowFilter = False
        Me.colpor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "rateio", "{0:n2}")})
        Me.colpor.Visible = True
        Me.colpor.VisibleIndex = 1
        Me.colpor.Width = 107
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.EditFormat.FormatString = "n3"
        Me.RepositoryItemCalcEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'colval
        '
        Me.colval.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colval.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colval.AppearanceHeader.Options.UseFont = True
        Me.colval.AppearanceHeader.Options.UseForeColor = True
        Me.colval.AppearanceHeader.Options.UseTextOptions = True
        Me.colval.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colval.Caption = "Valor"
        Me.colval.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colval.DisplayFormat.FormatString = "n2"
        Me.colval.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colval.FieldName = "vlprevisto"
        Me.colval.Name = "colval"
        Me.colval.OptionsColumn.AllowMove = False
        Me.colval.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colval.OptionsFilter.AllowAutoFilter = False
        Me.colval.OptionsFilter.AllowFilter = False
        Me.colval.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlprevisto", "{0:n2}")})
        Me.colval.Visible = True
        Me.colval.VisibleIndex = 2
        Me.colval.Width = 104
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.SimpleButton2)
        Me.PanelControl14.Controls.Add(Me.SimpleButton1)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl14.Location = New System.Drawing.Point(0, 243)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(444, 61)
        Me.PanelControl14.TabIndex = 27
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(56, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(54, 57)
        Me.SimpleButton2.TabIndex = 12
        Me.SimpleButton2.Text = "Excluir"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(54, 57)
        Me.SimpleButton1.TabIndex = 11
        Me.SimpleButton1.Text = "Incluir"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdCalcular)
        Me.PanelControl1.Controls.Add(Me.fraLiquido)
        Me.PanelControl1.Controls.Add(Me.fraBruto)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 124)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(446, 52)
        Me.PanelControl1.TabIndex = 10
        '
        'cmdCalcular
        '
        Me.cmdCalcular.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.Appearance.Options.UseFont = True
        Me.cmdCalcular.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdCalcular.ImageOptions.SvgImage = CType(resources.GetObject("cmdCalcular.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCalcular.Location = New System.Drawing.Point(298, 2)
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.Size = New System.Drawing.Size(147, 48)
        Me.cmdCalcular.TabIndex = 15
        Me.cmdCalcular.Text = "Calcular"
        '
        'fraLiquido
        '
        Me.fraLiquido.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLiquido.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraLiquido.AppearanceCaption.Options.UseFont = True
        Me.fraLiquido.AppearanceCaption.Options.UseForeColor = True
        Me.fraLiquido.Controls.Add(Me.calComissao)
        Me.fraLiquido.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraLiquido.Location = New System.Drawing.Point(150, 2)
        Me.fraLiquido.Name = "fraLiquido"
        Me.fraLiquido.Size = New System.Drawing.Size(148, 48)
        Me.fraLiquido.TabIndex = 13
        Me.fraLiquido.Text = "R$ Líquido"
        '
        'calComissao
        '
        Me.calComissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calComissao.EnterMoveNextControl = True
        Me.calComissao.Location = New System.Drawing.Point(2, 22)
        Me.calComissao.Name = "calComissao"
        Me.calComissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calComissao.Properties.Appearance.Options.UseFont = True
        Me.calComissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calComissao.Properties.DisplayFormat.FormatString = "n2"
        Me.calComissao.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calComissao.Properties.EditFormat.FormatString = "n2"
        Me.calComissao.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calComissao.Properties.Mask.EditMask = "n2"
        Me.calComissao.Properties.MaxLength = 10
        Me.calComissao.Size = New System.Drawing.Size(144, 24)
        Me.calComissao.TabIndex = 14
        '
        'fraBruto
        '
        Me.fraBruto.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBruto.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraBruto.AppearanceCaption.Options.UseFont = True
        Me.fraBruto.AppearanceCaption.Options.UseForeColor = True
        Me.fraBruto.Controls.Add(Me.calBruto)
        Me.fraBruto.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraBruto.Location = New System.Drawing.Point(2, 2)
        Me.fraBruto.Name = "fraBruto"
        Me.fraBruto.Size = New System.Drawing.Size(148, 48)
        Me.fraBruto.TabIndex = 11
        Me.fraBruto.Text = "R$ Bruto"
        '
        'calBruto
        '
        Me.calBruto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calBruto.EnterMoveNextControl = True
        Me.calBruto.Location = New System.Drawing.Point(2, 22)
        Me.calBruto.Name = "calBruto"
        Me.calBruto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calBruto.Properties.Appearance.Options.UseFont = True
        Me.calBruto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calBruto.Properties.DisplayFormat.FormatString = "n2"
        Me.calBruto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calBruto.Properties.EditFormat.FormatString = "n2"
        Me.calBruto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calBruto.Properties.Mask.EditMask = "n2"
        Me.calBruto.Properties.MaxLength = 10
        Me.calBruto.Size = New System.Drawing.Size(144, 24)
        Me.calBruto.TabIndex = 12
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl8)
        Me.PanelControl5.Controls.Add(Me.GroupControl39)
        Me.PanelControl5.Controls.Add(Me.GroupControl38)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 72)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(446, 52)
        Me.PanelControl5.TabIndex = 3
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.calImposto)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(298, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(147, 48)
        Me.GroupControl8.TabIndex = 8
        Me.GroupControl8.Text = "% Imposto Retido"
        '
        'calImposto
        '
        Me.calImposto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calImposto.EnterMoveNextControl = True
        Me.calImposto.Location = New System.Drawing.Point(2, 22)
        Me.calImposto.Name = "calImposto"
        Me.calImposto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calImposto.Properties.Appearance.Options.UseFont = True
        Me.calImposto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calImposto.Properties.DisplayFormat.FormatString = "n2"
        Me.calImposto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calImposto.Properties.EditFormat.FormatString = "n2"
        Me.calImposto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calImposto.Properties.Mask.EditMask = "n2"
        Me.calImposto.Properties.MaxLength = 10
        Me.calImposto.Size = New System.Drawing.Size(143, 24)
        Me.calImposto.TabIndex = 9
        '
        'GroupControl39
        '
        Me.GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl39.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl39.AppearanceCaption.Options.UseFont = True
        Me.GroupControl39.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl39.Controls.Add(Me.spinNparcela)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(150, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(148, 48)
        Me.GroupControl39.TabIndex = 6
        Me.GroupControl39.Text = "N° Parcela"
        '
        'spinNparcela
        '
        Me.spinNparcela.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spinNparcela.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinNparcela.EnterMoveNextControl = True
        Me.spinNparcela.Location = New System.Drawing.Point(2, 22)
        Me.spinNparcela.Name = "spinNparcela"
        Me.spinNparcela.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spinNparcela.Properties.Appearance.Options.UseFont = True
        Me.spinNparcela.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinNparcela.Properties.DisplayFormat.FormatString = "n0"
        Me.spinNparcela.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinNparcela.Properties.EditFormat.FormatString = "n0"
        Me.spinNparcela.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spinNparcela.Properties.Mask.EditMask = "n0"
        Me.spinNparcela.Properties.MaxLength = 3
        Me.spinNparcela.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spinNparcela.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinNparcela.Size = New System.Drawing.Size(144, 24)
        Me.spinNparcela.TabIndex = 7
        '
        'GroupControl38
        '
        Me.GroupControl38.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl38.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl38.AppearanceCaption.Options.UseFont = True
        Me.GroupControl38.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl38.Controls.Add(Me.dtPrevista)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(148, 48)
        Me.GroupControl38.TabIndex = 4
        Me.GroupControl38.Text = "Data Prevista"
        '
        'dtPrevista
        '
        Me.dtPrevista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtPrevista.EditValue = Nothing
        Me.dtPrevista.EnterMoveNextControl = True
        Me.dtPrevista.Location = New System.Drawing.Point(2, 22)
        Me.dtPrevista.Name = "dtPrevista"
        Me.dtPrevista.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtPrevista.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPrevista.Properties.Appearance.Options.UseFont = True
        Me.dtPrevista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtPrevista.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtPrevista.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtPrevista.Size = New System.Drawing.Size(144, 24)
        Me.dtPrevista.TabIndex = 5
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.ComboBoxEdit1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(446, 50)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Descrição do Lançamento"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBoxEdit1.EnterMoveNextControl = True
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(2, 22)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEdit1.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ComboBoxEdit1.Properties.MaxLength = 50
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(442, 26)
        Me.ComboBoxEdit1.TabIndex = 2
        '
        'ComparcelasBindingSource
        '
        Me.ComparcelasBindingSource.DataMember = "com_parcelas"
        Me.ComparcelasBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'frmFinanceiroSeguroExtra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 515)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmFinanceiroSeguroExtra"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lançamento Extra"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComrateioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraLiquido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLiquido.ResumeLayout(False)
        CType(Me.calComissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraBruto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBruto.ResumeLayout(False)
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.spinNparcela.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.dtPrevista.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPrevista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComparcelasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSalvar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colpor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colval As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCalcular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl39 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spinNparcela As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl38 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtPrevista As DevExpress.XtraEditors.DateEdit
    Friend WithEvents fraBruto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calComissao As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DsFinanceiroSeguro As SyteLio.dsFinanceiroSeguro
    Friend WithEvents ComrateioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As SyteLio.dsCadastros
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calImposto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraLiquido As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calBruto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ComparcelasBindingSource As System.Windows.Forms.BindingSource
End Class
