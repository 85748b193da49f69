<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSinistrosProposta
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSinistrosProposta))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SinistrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSinistro = New SyteLio.dsSinistro()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldtsinistro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_natureza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colseguradora_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricaoseguro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colvlcoberto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlfranquia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlindenizado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtcadastro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtaviso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhrsinistro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnbo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collocalbo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnaviso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnvistoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvltotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlparticular = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlterceiros = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtiniciovig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtfinalvig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnapolice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colramo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprodutor_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinistrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navAlterar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 662)
        Me.NavBarControl1.TabIndex = 6
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navAlterar
        '
        Me.navAlterar.Appearance.Options.UseTextOptions = True
        Me.navAlterar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterar.Caption = "Ver Processo"
        Me.navAlterar.ImageOptions.SvgImage = CType(resources.GetObject("navAlterar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlterar.Name = "navAlterar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SinistrosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 56)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(859, 606)
        Me.GridControl1.TabIndex = 26
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SinistrosBindingSource
        '
        Me.SinistrosBindingSource.DataMember = "sinistros"
        Me.SinistrosBindingSource.DataSource = Me.DsSinistro
        '
        'DsSinistro
        '
        Me.DsSinistro.DataSetName = "dsSinistro"
        Me.DsSinistro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldtsinistro, Me.colcod_natureza, Me.colseguradora_descricao, Me.coldescricaoseguro, Me.colvlcoberto, Me.colvlfranquia, Me.colvlindenizado, Me.colcod_status, Me.coldtcadastro, Me.coldtaviso, Me.colhrsinistro, Me.colnbo, Me.collocalbo, Me.colnaviso, Me.colnvistoria, Me.colvltotal, Me.colvlparticular, Me.colvlterceiros, Me.coldtiniciovig, Me.coldtfinalvig, Me.colnapolice, Me.colramo_descricao, Me.colprodutor_descricao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 30
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 28
        '
        'coldtsinistro
        '
        Me.coldtsinistro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtsinistro.AppearanceCell.Options.UseFont = True
        Me.coldtsinistro.AppearanceCell.Options.UseTextOptions = True
        Me.coldtsinistro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtsinistro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtsinistro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtsinistro.AppearanceHeader.Options.UseFont = True
        Me.coldtsinistro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtsinistro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtsinistro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtsinistro.Caption = "Data do Sinistro"
        Me.coldtsinistro.DisplayFormat.FormatString = "d"
        Me.coldtsinistro.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtsinistro.FieldName = "dtsinistro"
        Me.coldtsinistro.Name = "coldtsinistro"
        Me.coldtsinistro.OptionsColumn.AllowEdit = False
        Me.coldtsinistro.OptionsColumn.AllowFocus = False
        Me.coldtsinistro.Visible = True
        Me.coldtsinistro.VisibleIndex = 0
        Me.coldtsinistro.Width = 80
        '
        'colcod_natureza
        '
        Me.colcod_natureza.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_natureza.AppearanceCell.Options.UseFont = True
        Me.colcod_natureza.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_natureza.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_natureza.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_natureza.AppearanceHeader.Options.UseFont = True
        Me.colcod_natureza.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_natureza.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_natureza.Caption = "Natureza"
        Me.colcod_natureza.FieldName = "natureza_descricao"
        Me.colcod_natureza.Name = "colcod_natureza"
        Me.colcod_natureza.OptionsColumn.AllowEdit = False
        Me.colcod_natureza.OptionsColumn.AllowFocus = False
        Me.colcod_natureza.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_natureza.Visible = True
        Me.colcod_natureza.VisibleIndex = 1
        Me.colcod_natureza.Width = 88
        '
        'colseguradora_descricao
        '
        Me.colseguradora_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colseguradora_descricao.AppearanceCell.Options.UseFont = True
        Me.colseguradora_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colseguradora_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colseguradora_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colseguradora_descricao.AppearanceHeader.Options.UseFont = True
        Me.colseguradora_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colseguradora_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colseguradora_descricao.Caption = "Seguradora"
        Me.colseguradora_descricao.FieldName = "seguradora_descricao"
        Me.colseguradora_descricao.Name = "colseguradora_descricao"
        Me.colseguradora_descricao.OptionsColumn.AllowEdit = False
        Me.colseguradora_descricao.OptionsColumn.AllowFocus = False
        Me.colseguradora_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colseguradora_descricao.Visible = True
        Me.colseguradora_descricao.VisibleIndex = 2
        Me.colseguradora_descricao.Width = 87
        '
        'coldescricaoseguro
        '
        Me.coldescricaoseguro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricaoseguro.AppearanceCell.Options.UseFont = True
        Me.coldescricaoseguro.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricaoseguro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricaoseguro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricaoseguro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricaoseguro.AppearanceHeader.Options.UseFont = True
        Me.coldescricaoseguro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricaoseguro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricaoseguro.Caption = "Item"
        Me.coldescricaoseguro.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricaoseguro.FieldName = "descricaoseguro"
        Me.coldescricaoseguro.Name = "coldescricaoseguro"
        Me.coldescricaoseguro.OptionsColumn.AllowEdit = False
        Me.coldescricaoseguro.OptionsColumn.AllowFocus = False
        Me.coldescricaoseguro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldescricaoseguro.Visible = True
        Me.coldescricaoseguro.VisibleIndex = 3
        Me.coldescricaoseguro.Width = 233
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colvlcoberto
        '
        Me.colvlcoberto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlcoberto.AppearanceCell.Options.UseFont = True
        Me.colvlcoberto.AppearanceCell.Options.UseTextOptions = True
        Me.colvlcoberto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlcoberto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlcoberto.AppearanceHeader.Options.UseFont = True
        Me.colvlcoberto.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlcoberto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlcoberto.Caption = "Valor Coberto"
        Me.colvlcoberto.DisplayFormat.FormatString = "n2"
        Me.colvlcoberto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlcoberto.FieldName = "vlcoberto"
        Me.colvlcoberto.Name = "colvlcoberto"
        Me.colvlcoberto.OptionsColumn.AllowEdit = False
        Me.colvlcoberto.OptionsColumn.AllowFocus = False
        Me.colvlcoberto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlcoberto", "{0:n2}")})
        Me.colvlcoberto.Visible = True
        Me.colvlcoberto.VisibleIndex = 4
        Me.colvlcoberto.Width = 83
        '
        'colvlfranquia
        '
        Me.colvlfranquia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlfranquia.AppearanceCell.Options.UseFont = True
        Me.colvlfranquia.AppearanceCell.Options.UseTextOptions = True
        Me.colvlfranquia.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlfranquia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlfranquia.AppearanceHeader.Options.UseFont = True
        Me.colvlfranquia.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlfranquia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlfranquia.Caption = "Franquia"
        Me.colvlfranquia.DisplayFormat.FormatString = "n2"
        Me.colvlfranquia.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlfranquia.FieldName = "vlfranquia"
        Me.colvlfranquia.Name = "colvlfranquia"
        Me.colvlfranquia.OptionsColumn.AllowEdit = False
        Me.colvlfranquia.OptionsColumn.AllowFocus = False
        Me.colvlfranquia.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlfranquia", "{0:n2}")})
        Me.colvlfranquia.Visible = True
        Me.colvlfranquia.VisibleIndex = 5
        Me.colvlfranquia.Width = 81
        '
        'colvlindenizado
        '
        Me.colvlindenizado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlindenizado.AppearanceCell.Options.UseFont = True
        Me.colvlindenizado.AppearanceCell.Options.UseTextOptions = True
        Me.colvlindenizado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlindenizado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlindenizado.AppearanceHeader.Options.UseFont = True
        Me.colvlindenizado.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlindenizado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlindenizado.Caption = "Valor Indenizado"
        Me.colvlindenizado.DisplayFormat.FormatString = "n2"
        Me.colvlindenizado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlindenizado.FieldName = "vlindenizado"
        Me.colvlindenizado.Name = "colvlindenizado"
        Me.colvlindenizado.OptionsColumn.AllowEdit = False
        Me.colvlindenizado.OptionsColumn.AllowFocus = False
        Me.colvlindenizado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlindenizado", "{0:n2}")})
        Me.colvlindenizado.Visible = True
        Me.colvlindenizado.VisibleIndex = 6
        Me.colvlindenizado.Width = 74
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceCell.Options.UseFont = True
        Me.colcod_status.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_status.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceHeader.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status"
        Me.colcod_status.FieldName = "status_descricao"
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 7
        Me.colcod_status.Width = 115
        '
        'coldtcadastro
        '
        Me.coldtcadastro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtcadastro.AppearanceCell.Options.UseFont = True
        Me.coldtcadastro.AppearanceCell.Options.UseTextOptions = True
        Me.coldtcadastro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcadastro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtcadastro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtcadastro.AppearanceHeader.Options.UseFont = True
        Me.coldtcadastro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtcadastro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcadastro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtcadastro.Caption = "Data do Cadastro"
        Me.coldtcadastro.DisplayFormat.FormatString = "d"
        Me.coldtcadastro.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtcadastro.FieldName = "dtcadastro"
        Me.coldtcadastro.Name = "coldtcadastro"
        Me.coldtcadastro.OptionsColumn.AllowEdit = False
        Me.coldtcadastro.OptionsColumn.AllowFocus = False
        '
        'coldtaviso
        '
        Me.coldtaviso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtaviso.AppearanceCell.Options.UseFont = True
        Me.coldtaviso.AppearanceCell.Options.UseTextOptions = True
        Me.coldtaviso.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtaviso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtaviso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtaviso.AppearanceHeader.Options.UseFont = True
        Me.coldtaviso.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtaviso.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtaviso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtaviso.Caption = "Data do Aviso"
        Me.coldtaviso.DisplayFormat.FormatString = "d"
        Me.coldtaviso.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtaviso.FieldName = "dtaviso"
        Me.coldtaviso.Name = "coldtaviso"
        Me.coldtaviso.OptionsColumn.AllowEdit = False
        Me.coldtaviso.OptionsColumn.AllowFocus = False
        '
        'colhrsinistro
        '
        Me.colhrsinistro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colhrsinistro.AppearanceCell.Options.UseFont = True
        Me.colhrsinistro.AppearanceCell.Options.UseTextOptions = True
        Me.colhrsinistro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colhrsinistro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colhrsinistro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colhrsinistro.AppearanceHeader.Options.UseFont = True
        Me.colhrsinistro.AppearanceHeader.Options.UseTextOptions = True
        Me.colhrsinistro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colhrsinistro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colhrsinistro.Caption = "Hora do Sinistro"
        Me.colhrsinistro.DisplayFormat.FormatString = "t"
        Me.colhrsinistro.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colhrsinistro.FieldName = "hrsinistro"
        Me.colhrsinistro.Name = "colhrsinistro"
        Me.colhrsinistro.OptionsColumn.AllowEdit = False
        Me.colhrsinistro.OptionsColumn.AllowFocus = False
        '
        'colnbo
        '
        Me.colnbo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnbo.AppearanceCell.Options.UseFont = True
        Me.colnbo.AppearanceCell.Options.UseTextOptions = True
        Me.colnbo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnbo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnbo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnbo.AppearanceHeader.Options.UseFont = True
        Me.colnbo.AppearanceHeader.Options.UseTextOptions = True
        Me.colnbo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnbo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnbo.Caption = "N° do BO"
        Me.colnbo.FieldName = "nbo"
        Me.colnbo.Name = "colnbo"
        Me.colnbo.OptionsColumn.AllowEdit = False
        Me.colnbo.OptionsColumn.AllowFocus = False
        '
        'collocalbo
        '
        Me.collocalbo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.collocalbo.AppearanceCell.Options.UseFont = True
        Me.collocalbo.AppearanceCell.Options.UseTextOptions = True
        Me.collocalbo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.collocalbo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.collocalbo.AppearanceHeader.Options.UseFont = True
        Me.collocalbo.AppearanceHeader.Options.UseTextOptions = True
        Me.collocalbo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.collocalbo.Caption = "Local do BO"
        Me.collocalbo.FieldName = "localbo"
        Me.collocalbo.Name = "collocalbo"
        Me.collocalbo.OptionsColumn.AllowEdit = False
        Me.collocalbo.OptionsColumn.AllowFocus = False
        '
        'colnaviso
        '
        Me.colnaviso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnaviso.AppearanceCell.Options.UseFont = True
        Me.colnaviso.AppearanceCell.Options.UseTextOptions = True
        Me.colnaviso.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnaviso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnaviso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnaviso.AppearanceHeader.Options.UseFont = True
        Me.colnaviso.AppearanceHeader.Options.UseTextOptions = True
        Me.colnaviso.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnaviso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnaviso.Caption = "N° do Aviso"
        Me.colnaviso.FieldName = "naviso"
        Me.colnaviso.Name = "colnaviso"
        Me.colnaviso.OptionsColumn.AllowEdit = False
        Me.colnaviso.OptionsColumn.AllowFocus = False
        '
        'colnvistoria
        '
        Me.colnvistoria.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnvistoria.AppearanceCell.Options.UseFont = True
        Me.colnvistoria.AppearanceCell.Options.UseTextOptions = True
        Me.colnvistoria.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnvistoria.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnvistoria.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnvistoria.AppearanceHeader.Options.UseFont = True
        Me.colnvistoria.AppearanceHeader.Options.UseTextOptions = True
        Me.colnvistoria.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnvistoria.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnvistoria.Caption = "N° da Vistoria"
        Me.colnvistoria.FieldName = "nvistoria"
        Me.colnvistoria.Name = "colnvistoria"
        Me.colnvistoria.OptionsColumn.AllowEdit = False
        Me.colnvistoria.OptionsColumn.AllowFocus = False
        '
        'colvltotal
        '
        Me.colvltotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltotal.AppearanceCell.Options.UseFont = True
        Me.colvltotal.AppearanceCell.Options.UseTextOptions = True
        Me.colvltotal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvltotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltotal.AppearanceHeader.Options.UseFont = True
        Me.colvltotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colvltotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvltotal.Caption = "Valor Prejuízo"
        Me.colvltotal.DisplayFormat.FormatString = "n2"
        Me.colvltotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvltotal.FieldName = "vltotal"
        Me.colvltotal.Name = "colvltotal"
        Me.colvltotal.OptionsColumn.AllowEdit = False
        Me.colvltotal.OptionsColumn.AllowFocus = False
        '
        'colvlparticular
        '
        Me.colvlparticular.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlparticular.AppearanceCell.Options.UseFont = True
        Me.colvlparticular.AppearanceCell.Options.UseTextOptions = True
        Me.colvlparticular.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlparticular.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlparticular.AppearanceHeader.Options.UseFont = True
        Me.colvlparticular.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlparticular.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlparticular.Caption = "Valor Particular"
        Me.colvlparticular.DisplayFormat.FormatString = "n2"
        Me.colvlparticular.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlparticular.FieldName = "vlparticular"
        Me.colvlparticular.Name = "colvlparticular"
        Me.colvlparticular.OptionsColumn.AllowEdit = False
        Me.colvlparticular.OptionsColumn.AllowFocus = False
        Me.colvlparticular.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlparticular", "{0:n2}")})
        '
        'colvlterceiros
        '
        Me.colvlterceiros.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlterceiros.AppearanceCell.Options.UseFont = True
        Me.colvlterceiros.AppearanceCell.Options.UseTextOptions = True
        Me.colvlterceiros.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlterceiros.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlterceiros.AppearanceHeader.Options.UseFont = True
        Me.colvlterceiros.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlterceiros.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlterceiros.Caption = "Valor Terceiros"
        Me.colvlterceiros.DisplayFormat.FormatString = "n2"
        Me.colvlterceiros.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlterceiros.FieldName = "vlterceiros"
        Me.colvlterceiros.Name = "colvlterceiros"
        Me.colvlterceiros.OptionsColumn.AllowEdit = False
        Me.colvlterceiros.OptionsColumn.AllowFocus = False
        Me.colvlterceiros.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlterceiros", "{0:n2}")})
        '
        'coldtiniciovig
        '
        Me.coldtiniciovig.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtiniciovig.AppearanceCell.Options.UseFont = True
        Me.coldtiniciovig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtiniciovig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtiniciovig.AppearanceHeader.Options.UseFont = True
        Me.coldtiniciovig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtiniciovig.Caption = "Início Vigência"
        Me.coldtiniciovig.DisplayFormat.FormatString = "d"
        Me.coldtiniciovig.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtiniciovig.FieldName = "dtiniciovig"
        Me.coldtiniciovig.Name = "coldtiniciovig"
        Me.coldtiniciovig.OptionsColumn.AllowEdit = False
        Me.coldtiniciovig.OptionsColumn.AllowFocus = False
        '
        'coldtfinalvig
        '
        Me.coldtfinalvig.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtfinalvig.AppearanceCell.Options.UseFont = True
        Me.coldtfinalvig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtfinalvig.AppearanceHeader.Options.UseFont = True
        Me.coldtfinalvig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfinalvig.Caption = "Final de Vigência"
        Me.coldtfinalvig.DisplayFormat.FormatString = "d"
        Me.coldtfinalvig.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtfinalvig.FieldName = "dtfinalvig"
        Me.coldtfinalvig.Name = "coldtfinalvig"
        Me.coldtfinalvig.OptionsColumn.AllowEdit = False
        Me.coldtfinalvig.OptionsColumn.AllowFocus = False
        '
        'colnapolice
        '
        Me.colnapolice.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnapolice.AppearanceCell.Options.UseFont = True
        Me.colnapolice.AppearanceCell.Options.UseTextOptions = True
        Me.colnapolice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnapolice.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnapolice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnapolice.AppearanceHeader.Options.UseFont = True
        Me.colnapolice.AppearanceHeader.Options.UseTextOptions = True
        Me.colnapolice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnapolice.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnapolice.Caption = "N° da Apólice"
        Me.colnapolice.FieldName = "napolice"
        Me.colnapolice.Name = "colnapolice"
        Me.colnapolice.OptionsColumn.AllowEdit = False
        Me.colnapolice.OptionsColumn.AllowFocus = False
        '
        'colramo_descricao
        '
        Me.colramo_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colramo_descricao.AppearanceCell.Options.UseFont = True
        Me.colramo_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colramo_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colramo_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colramo_descricao.AppearanceHeader.Options.UseFont = True
        Me.colramo_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colramo_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colramo_descricao.Caption = "Ramo"
        Me.colramo_descricao.FieldName = "ramo_descricao"
        Me.colramo_descricao.Name = "colramo_descricao"
        Me.colramo_descricao.OptionsColumn.AllowEdit = False
        Me.colramo_descricao.OptionsColumn.AllowFocus = False
        Me.colramo_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colprodutor_descricao
        '
        Me.colprodutor_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprodutor_descricao.AppearanceCell.Options.UseFont = True
        Me.colprodutor_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colprodutor_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprodutor_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprodutor_descricao.AppearanceHeader.Options.UseFont = True
        Me.colprodutor_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colprodutor_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprodutor_descricao.Caption = "Produtor"
        Me.colprodutor_descricao.FieldName = "produtor_descricao"
        Me.colprodutor_descricao.Name = "colprodutor_descricao"
        Me.colprodutor_descricao.OptionsColumn.AllowEdit = False
        Me.colprodutor_descricao.OptionsColumn.AllowFocus = False
        Me.colprodutor_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(125, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(859, 56)
        Me.GroupControl1.TabIndex = 25
        Me.GroupControl1.Text = "Cliente"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(855, 32)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "LabelControl1"
        '
        'frmSinistrosProposta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmSinistrosProposta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sinsitros da Proposta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinistrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldtsinistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_natureza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colseguradora_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricaoseguro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colvlcoberto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlfranquia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlindenizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtcadastro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtaviso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhrsinistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnbo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collocalbo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnaviso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnvistoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvltotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlparticular As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlterceiros As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtiniciovig As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtfinalvig As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnapolice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colramo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutor_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SinistrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSinistro As SyteLio.dsSinistro
End Class
