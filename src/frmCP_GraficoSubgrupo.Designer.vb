<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCP_GraficoSubgrupo
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel1 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView1 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim PieSeriesLabel2 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView2 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCP_GraficoSubgrupo))
        Dim GroupBoxButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.GraficogrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPagar = New SyteLio.dsPagar()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_venda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lookCentroCusto = New DevExpress.XtraEditors.LookUpEdit()
        Me.CpccustoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.radioCentro = New DevExpress.XtraEditors.RadioGroup()
        Me.fraMesAnoPeriodo = New DevExpress.XtraEditors.GroupControl()
        Me.fraPeriodo = New DevExpress.XtraEditors.PanelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CpgrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.radioTipo = New DevExpress.XtraEditors.RadioGroup()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirGrafico = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GraficogrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.lookCentroCusto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CpccustoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioCentro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMesAnoPeriodo.SuspendLayout()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPeriodo.SuspendLayout()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CpgrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.radioTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GraficogrupoBindingSource
        '
        Me.GraficogrupoBindingSource.DataMember = "grafico_grupo"
        Me.GraficogrupoBindingSource.DataSource = Me.DsPagar
        '
        'DsPagar
        '
        Me.DsPagar.DataSetName = "dsPagar"
        Me.DsPagar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.ChartControl1)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(114, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(978, 662)
        Me.PanelControl2.TabIndex = 16
        '
        'ChartControl1
        '
        Me.ChartControl1.DataSource = Me.DsPagar.cp_ccusto
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Legend.LegendID = -1
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Location = New System.Drawing.Point(357, 77)
        Me.ChartControl1.Name = "ChartControl1"
        Series1.ArgumentDataMember = "descricao"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series1.DataSource = Me.GraficogrupoBindingSource
        PieSeriesLabel1.TextPattern = "{A}: {VP:P2}"
        Series1.Label = PieSeriesLabel1
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series1.Name = "Valor"
        Series1.SeriesID = 0
        Series1.TopNOptions.Count = 15
        Series1.TopNOptions.Enabled = True
        Series1.TopNOptions.OthersArgument = "Outros"
        Series1.ValueDataMembersSerializable = "valor"
        Series1.View = PieSeriesView1
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.ChartControl1.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        PieSeriesLabel2.TextPattern = "{VP:G4}"
        Me.ChartControl1.SeriesTemplate.Label = PieSeriesLabel2
        Me.ChartControl1.SeriesTemplate.View = PieSeriesView2
        Me.ChartControl1.Size = New System.Drawing.Size(619, 583)
        Me.ChartControl1.TabIndex = 13
        ChartTitle1.Text = "Gráfico por Subgrupo"
        ChartTitle1.TitleID = 0
        Me.ChartControl1.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.GraficogrupoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl1.Location = New System.Drawing.Point(2, 77)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(355, 583)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfantasia, Me.coltotal_venda})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'colfantasia
        '
        Me.colfantasia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceCell.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceHeader.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfantasia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colfantasia.Caption = "Grupo"
        Me.colfantasia.FieldName = "descricao"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.OptionsColumn.AllowEdit = False
        Me.colfantasia.OptionsColumn.AllowFocus = False
        Me.colfantasia.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 0
        Me.colfantasia.Width = 165
        '
        'coltotal_venda
        '
        Me.coltotal_venda.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltotal_venda.AppearanceCell.Options.UseFont = True
        Me.coltotal_venda.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltotal_venda.AppearanceHeader.Options.UseFont = True
        Me.coltotal_venda.AppearanceHeader.Options.UseTextOptions = True
        Me.coltotal_venda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coltotal_venda.Caption = "Valor à Pagar"
        Me.coltotal_venda.DisplayFormat.FormatString = "n2"
        Me.coltotal_venda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal_venda.FieldName = "valor"
        Me.coltotal_venda.Name = "coltotal_venda"
        Me.coltotal_venda.OptionsColumn.AllowEdit = False
        Me.coltotal_venda.OptionsColumn.AllowFocus = False
        Me.coltotal_venda.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.coltotal_venda.Visible = True
        Me.coltotal_venda.VisibleIndex = 1
        Me.coltotal_venda.Width = 107
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.fraMesAnoPeriodo)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(974, 75)
        Me.PanelControl1.TabIndex = 7
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(906, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(65, 71)
        Me.SimpleButton5.TabIndex = 13
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.lookCentroCusto)
        Me.GroupControl3.Controls.Add(Me.radioCentro)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(563, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(343, 71)
        Me.GroupControl3.TabIndex = 18
        Me.GroupControl3.Text = "Centro de Custo"
        '
        'lookCentroCusto
        '
        Me.lookCentroCusto.Location = New System.Drawing.Point(154, 40)
        Me.lookCentroCusto.Name = "lookCentroCusto"
        Me.lookCentroCusto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookCentroCusto.Properties.Appearance.Options.UseFont = True
        Me.lookCentroCusto.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookCentroCusto.Properties.AppearanceDropDown.Options.UseFont = True
        Me.lookCentroCusto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookCentroCusto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Centro de Custo", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.lookCentroCusto.Properties.DataSource = Me.CpccustoBindingSource
        Me.lookCentroCusto.Properties.DisplayMember = "descricao"
        Me.lookCentroCusto.Properties.DropDownRows = 15
        Me.lookCentroCusto.Properties.ValueMember = "codigo"
        Me.lookCentroCusto.Size = New System.Drawing.Size(183, 24)
        Me.lookCentroCusto.TabIndex = 20
        '
        'CpccustoBindingSource
        '
        Me.CpccustoBindingSource.DataMember = "cp_ccusto"
        Me.CpccustoBindingSource.DataSource = Me.DsPagar
        '
        'radioCentro
        '
        Me.radioCentro.Dock = System.Windows.Forms.DockStyle.Left
        Me.radioCentro.Location = New System.Drawing.Point(2, 22)
        Me.radioCentro.Name = "radioCentro"
        Me.radioCentro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todos")})
        Me.radioCentro.Size = New System.Drawing.Size(146, 47)
        Me.radioCentro.TabIndex = 19
        '
        'fraMesAnoPeriodo
        '
        Me.fraMesAnoPeriodo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMesAnoPeriodo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseFont = True
        Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseForeColor = True
        Me.fraMesAnoPeriodo.Controls.Add(Me.fraPeriodo)
        Me.fraMesAnoPeriodo.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, GroupBoxButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraMesAnoPeriodo.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraMesAnoPeriodo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraMesAnoPeriodo.Location = New System.Drawing.Point(355, 2)
        Me.fraMesAnoPeriodo.Name = "fraMesAnoPeriodo"
        Me.fraMesAnoPeriodo.Size = New System.Drawing.Size(208, 71)
        Me.fraMesAnoPeriodo.TabIndex = 15
        Me.fraMesAnoPeriodo.Text = "Período"
        '
        'fraPeriodo
        '
        Me.fraPeriodo.Controls.Add(Me.dtInicio)
        Me.fraPeriodo.Controls.Add(Me.LabelControl1)
        Me.fraPeriodo.Controls.Add(Me.dtFinal)
        Me.fraPeriodo.Controls.Add(Me.LabelControl2)
        Me.fraPeriodo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraPeriodo.Location = New System.Drawing.Point(2, 22)
        Me.fraPeriodo.Name = "fraPeriodo"
        Me.fraPeriodo.Size = New System.Drawing.Size(264, 47)
        Me.fraPeriodo.TabIndex = 18
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(5, 18)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicio.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicio.Size = New System.Drawing.Size(95, 24)
        Me.dtInicio.TabIndex = 11
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "DE:"
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(106, 18)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinal.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinal.Size = New System.Drawing.Size(95, 24)
        Me.dtFinal.TabIndex = 12
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(106, 6)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "ATÉ:"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.PanelControl3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(159, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(196, 71)
        Me.GroupControl2.TabIndex = 17
        Me.GroupControl2.Text = "Grupo de Conta"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.LookUpEdit1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(264, 47)
        Me.PanelControl3.TabIndex = 18
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(5, 18)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.CpgrupoBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(183, 24)
        Me.LookUpEdit1.TabIndex = 0
        '
        'CpgrupoBindingSource
        '
        Me.CpgrupoBindingSource.DataMember = "cp_grupo"
        Me.CpgrupoBindingSource.DataSource = Me.DsPagar
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.radioTipo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(157, 71)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "Tipo"
        '
        'radioTipo
        '
        Me.radioTipo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radioTipo.Location = New System.Drawing.Point(2, 22)
        Me.radioTipo.Name = "radioTipo"
        Me.radioTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioTipo.Properties.Appearance.Options.UseFont = True
        Me.radioTipo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "A Pagar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Pago")})
        Me.radioTipo.Size = New System.Drawing.Size(153, 47)
        Me.radioTipo.TabIndex = 21
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir, Me.navImprimirGrafico})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 114
        Me.NavBarControl1.Size = New System.Drawing.Size(114, 662)
        Me.NavBarControl1.TabIndex = 15
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirGrafico), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navImprimir.Caption = "Imprimir Exportar"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navImprimirGrafico
        '
        Me.navImprimirGrafico.Appearance.Options.UseTextOptions = True
        Me.navImprimirGrafico.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navImprimirGrafico.Caption = "Imprimir Gráfico"
        Me.navImprimirGrafico.ImageOptions.SvgImage = CType(resources.GetObject("navImprimirGrafico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimirGrafico.Name = "navImprimirGrafico"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmCP_GraficoSubgrupo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1092, 662)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCP_GraficoSubgrupo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gráfico por Subgrupo de Conta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GraficogrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.lookCentroCusto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CpccustoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioCentro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMesAnoPeriodo.ResumeLayout(False)
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPeriodo.ResumeLayout(False)
        Me.fraPeriodo.PerformLayout()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CpgrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.radioTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltotal_venda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraMesAnoPeriodo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraPeriodo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents radioTipo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimirGrafico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents DsPagar As SyteLio.dsPagar
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CpgrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GraficogrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lookCentroCusto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents radioCentro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CpccustoBindingSource As System.Windows.Forms.BindingSource
End Class
