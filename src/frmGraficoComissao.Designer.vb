<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraficoComissao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraficoComissao))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim SimpleDiagram3D1 As DevExpress.XtraCharts.SimpleDiagram3D = New DevExpress.XtraCharts.SimpleDiagram3D()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim Pie3DSeriesLabel1 As DevExpress.XtraCharts.Pie3DSeriesLabel = New DevExpress.XtraCharts.Pie3DSeriesLabel()
        Dim Pie3DSeriesView1 As DevExpress.XtraCharts.Pie3DSeriesView = New DevExpress.XtraCharts.Pie3DSeriesView()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Me.ComissoesGraficoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConsultas = New SyteLio.dsConsultas()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirGrafico = New DevExpress.XtraNavBar.NavBarItem()
        Me.navLista = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluirCor = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optTipo = New DevExpress.XtraEditors.RadioGroup()
        Me.fraPeriodo = New DevExpress.XtraEditors.GroupControl()
        Me.rData2 = New DevExpress.XtraEditors.CheckEdit()
        Me.rData1 = New DevExpress.XtraEditors.CheckEdit()
        Me.dtFinalData = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicioData = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optStatus = New DevExpress.XtraEditors.RadioGroup()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_venda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        CType(Me.ComissoesGraficoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.optTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPeriodo.SuspendLayout()
        CType(Me.rData2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rData1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleDiagram3D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComissoesGraficoBindingSource
        '
        Me.ComissoesGraficoBindingSource.DataMember = "ComissoesGrafico"
        Me.ComissoesGraficoBindingSource.DataSource = Me.DsConsultas
        '
        'DsConsultas
        '
        Me.DsConsultas.DataSetName = "dsConsultas"
        Me.DsConsultas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir, Me.navExcluirCor, Me.navLista, Me.navImprimirGrafico})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 114
        Me.NavBarControl1.Size = New System.Drawing.Size(114, 662)
        Me.NavBarControl1.TabIndex = 12
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirGrafico), New DevExpress.XtraNavBar.NavBarItemLink(Me.navLista), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir Lista"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navImprimirGrafico
        '
        Me.navImprimirGrafico.Appearance.Options.UseTextOptions = True
        Me.navImprimirGrafico.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimirGrafico.Caption = "Imprimir Gráfico"
        Me.navImprimirGrafico.ImageOptions.SvgImage = CType(resources.GetObject("navImprimirGrafico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimirGrafico.Name = "navImprimirGrafico"
        '
        'navLista
        '
        Me.navLista.Appearance.Options.UseTextOptions = True
        Me.navLista.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navLista.Caption = "Visualizar Lista"
        Me.navLista.ImageOptions.SvgImage = CType(resources.GetObject("navLista.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLista.Name = "navLista"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'navExcluirCor
        '
        Me.navExcluirCor.Appearance.Options.UseTextOptions = True
        Me.navExcluirCor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluirCor.Caption = "Excluir Cor"
        Me.navExcluirCor.Name = "navExcluirCor"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.fraPeriodo)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(114, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(870, 79)
        Me.PanelControl1.TabIndex = 13
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(770, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(57, 75)
        Me.SimpleButton5.TabIndex = 19
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.optTipo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(426, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(344, 75)
        Me.GroupControl1.TabIndex = 17
        Me.GroupControl1.Text = "Tipo de Gráfico"
        '
        'optTipo
        '
        Me.optTipo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTipo.Location = New System.Drawing.Point(2, 22)
        Me.optTipo.Name = "optTipo"
        Me.optTipo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Ramo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Seguradora"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Produtor"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Grupo")})
        Me.optTipo.Size = New System.Drawing.Size(340, 51)
        Me.optTipo.TabIndex = 0
        '
        'fraPeriodo
        '
        Me.fraPeriodo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPeriodo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraPeriodo.AppearanceCaption.Options.UseFont = True
        Me.fraPeriodo.AppearanceCaption.Options.UseForeColor = True
        Me.fraPeriodo.Controls.Add(Me.rData2)
        Me.fraPeriodo.Controls.Add(Me.rData1)
        Me.fraPeriodo.Controls.Add(Me.dtFinalData)
        Me.fraPeriodo.Controls.Add(Me.dtInicioData)
        Me.fraPeriodo.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.DefaultButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraPeriodo.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraPeriodo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraPeriodo.Location = New System.Drawing.Point(181, 2)
        Me.fraPeriodo.Name = "fraPeriodo"
        Me.fraPeriodo.Size = New System.Drawing.Size(245, 75)
        Me.fraPeriodo.TabIndex = 16
        Me.fraPeriodo.Text = "Previsão para Recebimento"
        '
        'rData2
        '
        Me.rData2.Location = New System.Drawing.Point(126, 23)
        Me.rData2.Name = "rData2"
        Me.rData2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rData2.Properties.Appearance.Options.UseFont = True
        Me.rData2.Properties.Caption = "Final"
        Me.rData2.Size = New System.Drawing.Size(58, 20)
        Me.rData2.TabIndex = 18
        '
        'rData1
        '
        Me.rData1.Location = New System.Drawing.Point(5, 23)
        Me.rData1.Name = "rData1"
        Me.rData1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rData1.Properties.Appearance.Options.UseFont = True
        Me.rData1.Properties.Caption = "Início"
        Me.rData1.Size = New System.Drawing.Size(58, 20)
        Me.rData1.TabIndex = 17
        '
        'dtFinalData
        '
        Me.dtFinalData.EditValue = Nothing
        Me.dtFinalData.Location = New System.Drawing.Point(126, 44)
        Me.dtFinalData.Name = "dtFinalData"
        Me.dtFinalData.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.dtFinalData.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalData.Properties.Appearance.Options.UseFont = True
        Me.dtFinalData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalData.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalData.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinalData.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinalData.Size = New System.Drawing.Size(115, 26)
        Me.dtFinalData.TabIndex = 7
        '
        'dtInicioData
        '
        Me.dtInicioData.EditValue = Nothing
        Me.dtInicioData.Location = New System.Drawing.Point(5, 44)
        Me.dtInicioData.Name = "dtInicioData"
        Me.dtInicioData.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.True
        Me.dtInicioData.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioData.Properties.Appearance.Options.UseFont = True
        Me.dtInicioData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioData.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioData.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicioData.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicioData.Size = New System.Drawing.Size(115, 26)
        Me.dtInicioData.TabIndex = 6
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.optStatus)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(179, 75)
        Me.GroupControl2.TabIndex = 18
        Me.GroupControl2.Text = "Status"
        '
        'optStatus
        '
        Me.optStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optStatus.Location = New System.Drawing.Point(2, 22)
        Me.optStatus.Name = "optStatus"
        Me.optStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "A Receber"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Recebidas")})
        Me.optStatus.Size = New System.Drawing.Size(175, 51)
        Me.optStatus.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ComissoesGraficoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl1.Location = New System.Drawing.Point(114, 79)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(383, 583)
        Me.GridControl1.TabIndex = 14
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Visible = False
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfantasia, Me.coltotal_venda, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'colfantasia
        '
        Me.colfantasia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceCell.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceHeader.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfantasia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfantasia.Caption = "Descrição"
        Me.colfantasia.FieldName = "descricao"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.OptionsColumn.AllowEdit = False
        Me.colfantasia.OptionsColumn.AllowFocus = False
        Me.colfantasia.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 0
        Me.colfantasia.Width = 207
        '
        'coltotal_venda
        '
        Me.coltotal_venda.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltotal_venda.AppearanceCell.Options.UseFont = True
        Me.coltotal_venda.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltotal_venda.AppearanceHeader.Options.UseFont = True
        Me.coltotal_venda.AppearanceHeader.Options.UseTextOptions = True
        Me.coltotal_venda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltotal_venda.Caption = "Valor"
        Me.coltotal_venda.DisplayFormat.FormatString = "n2"
        Me.coltotal_venda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal_venda.FieldName = "totalcomissao"
        Me.coltotal_venda.Name = "coltotal_venda"
        Me.coltotal_venda.OptionsColumn.AllowEdit = False
        Me.coltotal_venda.OptionsColumn.AllowFocus = False
        Me.coltotal_venda.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "totalcomissao", "{0:n2}")})
        Me.coltotal_venda.Visible = True
        Me.coltotal_venda.VisibleIndex = 1
        Me.coltotal_venda.Width = 158
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.Caption = "%"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "porcentagem"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'ChartControl1
        '
        SimpleDiagram3D1.RotationMatrixSerializable = "1;0;0;0;0;0.5;-0.866025403784439;0;0;0.866025403784439;0.5;0;0;0;0;1"
        Me.ChartControl1.Diagram = SimpleDiagram3D1
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Legend.LegendID = -1
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
        Me.ChartControl1.Location = New System.Drawing.Point(497, 79)
        Me.ChartControl1.Name = "ChartControl1"
        Pie3DSeriesLabel1.Position = DevExpress.XtraCharts.PieSeriesLabelPosition.TwoColumns
        Pie3DSeriesLabel1.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.Default
        Pie3DSeriesLabel1.TextPattern = "{A}"
        Series1.ArgumentDataMember = "legenda"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series1.DataSource = Me.ComissoesGraficoBindingSource
        Series1.Label = Pie3DSeriesLabel1
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.False
        Series1.Name = "Comissões"
        Series1.SeriesID = 0
        Series1.ValueDataMembersSerializable = "totalcomissao"
        Series1.View = Pie3DSeriesView1
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.ChartControl1.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Me.ChartControl1.Size = New System.Drawing.Size(487, 583)
        Me.ChartControl1.TabIndex = 15
        ChartTitle1.Text = "Comissões"
        ChartTitle1.TitleID = 0
        Me.ChartControl1.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'frmGraficoComissao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.ChartControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmGraficoComissao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gráficos de Comissão"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ComissoesGraficoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.optTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPeriodo.ResumeLayout(False)
        CType(Me.rData2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rData1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleDiagram3D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimirGrafico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navLista As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluirCor As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltotal_venda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents fraPeriodo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rData2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rData1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtFinalData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicioData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optTipo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents optStatus As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComissoesGraficoBindingSource As BindingSource
    Friend WithEvents DsConsultas As dsConsultas
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
