<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaAnual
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaAnual))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.radioTipo = New DevExpress.XtraEditors.RadioGroup()
        Me.fraFornecedor = New DevExpress.XtraEditors.GroupControl()
        Me.lblFornecedor = New DevExpress.XtraEditors.LabelControl()
        Me.radioFornecedor = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lookCentroCusto = New DevExpress.XtraEditors.LookUpEdit()
        Me.CpccustoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPagar = New SyteLio.dsPagar()
        Me.radioCentro = New DevExpress.XtraEditors.RadioGroup()
        Me.fraMesAnoPeriodo = New DevExpress.XtraEditors.GroupControl()
        Me.cmbAno = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ConsultaanualBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colgrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFEV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colABR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJUL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOUT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.radioTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFornecedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFornecedor.SuspendLayout()
        CType(Me.radioFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.lookCentroCusto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CpccustoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioCentro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMesAnoPeriodo.SuspendLayout()
        CType(Me.cmbAno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultaanualBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Tipo"
        Me.GridColumn1.FieldName = "tipo"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(195, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton5.TabIndex = 18
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.radioTipo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 252)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(257, 59)
        Me.GroupControl1.TabIndex = 6
        Me.GroupControl1.Text = "Tipo"
        '
        'radioTipo
        '
        Me.radioTipo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radioTipo.Location = New System.Drawing.Point(2, 22)
        Me.radioTipo.Name = "radioTipo"
        Me.radioTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioTipo.Properties.Appearance.Options.UseFont = True
        Me.radioTipo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Somente Grupos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Grupos e Contas")})
        Me.radioTipo.Size = New System.Drawing.Size(253, 35)
        Me.radioTipo.TabIndex = 21
        '
        'fraFornecedor
        '
        Me.fraFornecedor.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFornecedor.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraFornecedor.AppearanceCaption.Options.UseFont = True
        Me.fraFornecedor.AppearanceCaption.Options.UseForeColor = True
        Me.fraFornecedor.Controls.Add(Me.lblFornecedor)
        Me.fraFornecedor.Controls.Add(Me.radioFornecedor)
        Me.fraFornecedor.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Buscar", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraFornecedor.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraFornecedor.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFornecedor.Location = New System.Drawing.Point(2, 152)
        Me.fraFornecedor.Name = "fraFornecedor"
        Me.fraFornecedor.Size = New System.Drawing.Size(257, 100)
        Me.fraFornecedor.TabIndex = 28
        Me.fraFornecedor.Text = "Fornecedor"
        '
        'lblFornecedor
        '
        Me.lblFornecedor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFornecedor.Appearance.Options.UseFont = True
        Me.lblFornecedor.Appearance.Options.UseTextOptions = True
        Me.lblFornecedor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFornecedor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFornecedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFornecedor.Location = New System.Drawing.Point(2, 54)
        Me.lblFornecedor.Name = "lblFornecedor"
        Me.lblFornecedor.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblFornecedor.Size = New System.Drawing.Size(253, 44)
        Me.lblFornecedor.TabIndex = 22
        '
        'radioFornecedor
        '
        Me.radioFornecedor.Dock = System.Windows.Forms.DockStyle.Top
        Me.radioFornecedor.Location = New System.Drawing.Point(2, 22)
        Me.radioFornecedor.Name = "radioFornecedor"
        Me.radioFornecedor.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todos")})
        Me.radioFornecedor.Size = New System.Drawing.Size(253, 32)
        Me.radioFornecedor.TabIndex = 21
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.lookCentroCusto)
        Me.GroupControl3.Controls.Add(Me.radioCentro)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 62)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(257, 90)
        Me.GroupControl3.TabIndex = 19
        Me.GroupControl3.Text = "Centro de Custo"
        '
        'lookCentroCusto
        '
        Me.lookCentroCusto.Location = New System.Drawing.Point(5, 60)
        Me.lookCentroCusto.Name = "lookCentroCusto"
        Me.lookCentroCusto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookCentroCusto.Properties.Appearance.Options.UseFont = True
        Me.lookCentroCusto.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookCentroCusto.Properties.AppearanceDropDown.Options.UseFont = True
        Me.lookCentroCusto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookCentroCusto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Centro de Custo", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.lookCentroCusto.Properties.DataSource = Me.CpccustoBindingSource
        Me.lookCentroCusto.Properties.DisplayMember = "descricao"
        Me.lookCentroCusto.Properties.DropDownRows = 15
        Me.lookCentroCusto.Properties.ValueMember = "codigo"
        Me.lookCentroCusto.Size = New System.Drawing.Size(247, 24)
        Me.lookCentroCusto.TabIndex = 20
        '
        'CpccustoBindingSource
        '
        Me.CpccustoBindingSource.DataMember = "cp_ccusto"
        Me.CpccustoBindingSource.DataSource = Me.DsPagar
        '
        'DsPagar
        '
        Me.DsPagar.DataSetName = "dsPagar"
        Me.DsPagar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'radioCentro
        '
        Me.radioCentro.Dock = System.Windows.Forms.DockStyle.Top
        Me.radioCentro.Location = New System.Drawing.Point(2, 22)
        Me.radioCentro.Name = "radioCentro"
        Me.radioCentro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioCentro.Properties.Appearance.Options.UseFont = True
        Me.radioCentro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todos")})
        Me.radioCentro.Size = New System.Drawing.Size(253, 32)
        Me.radioCentro.TabIndex = 19
        '
        'fraMesAnoPeriodo
        '
        Me.fraMesAnoPeriodo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMesAnoPeriodo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseFont = True
        Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseForeColor = True
        Me.fraMesAnoPeriodo.Controls.Add(Me.cmbAno)
        Me.fraMesAnoPeriodo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraMesAnoPeriodo.Location = New System.Drawing.Point(2, 2)
        Me.fraMesAnoPeriodo.Name = "fraMesAnoPeriodo"
        Me.fraMesAnoPeriodo.Size = New System.Drawing.Size(257, 60)
        Me.fraMesAnoPeriodo.TabIndex = 20
        Me.fraMesAnoPeriodo.Text = "Ano"
        '
        'cmbAno
        '
        Me.cmbAno.EditValue = ""
        Me.cmbAno.Location = New System.Drawing.Point(4, 24)
        Me.cmbAno.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbAno.Name = "cmbAno"
        Me.cmbAno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAno.Properties.Appearance.Options.UseFont = True
        Me.cmbAno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAno.Properties.DropDownRows = 10
        Me.cmbAno.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAno.Size = New System.Drawing.Size(113, 32)
        Me.cmbAno.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ConsultaanualBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(261, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(737, 661)
        Me.GridControl1.TabIndex = 28
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ConsultaanualBindingSource
        '
        Me.ConsultaanualBindingSource.DataMember = "consulta_anual"
        Me.ConsultaanualBindingSource.DataSource = Me.DsPagar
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
        Me.GridView1.ColumnPanelRowHeight = 25
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colgrupo, Me.colJAN, Me.colFEV, Me.colMAR, Me.colABR, Me.colMAI, Me.colJUN, Me.colJUL, Me.colAGO, Me.colSET, Me.colOUT, Me.colNOV, Me.colDEZ, Me.coltotal, Me.GridColumn1})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.GridColumn1
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 1
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.GridColumn1
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.Honeydew
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.NotEqual
        FormatConditionRuleValue2.Value1 = 3
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vloriginal", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vloriginal", Nothing, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 0
        '
        'colgrupo
        '
        Me.colgrupo.AppearanceCell.Options.UseTextOptions = True
        Me.colgrupo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgrupo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgrupo.AppearanceHeader.Options.UseTextOptions = True
        Me.colgrupo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgrupo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgrupo.Caption = "Grupo"
        Me.colgrupo.FieldName = "grupo"
        Me.colgrupo.Name = "colgrupo"
        Me.colgrupo.OptionsColumn.AllowEdit = False
        Me.colgrupo.OptionsColumn.AllowFocus = False
        Me.colgrupo.Visible = True
        Me.colgrupo.VisibleIndex = 0
        Me.colgrupo.Width = 140
        '
        'colJAN
        '
        Me.colJAN.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJAN.AppearanceCell.Options.UseFont = True
        Me.colJAN.AppearanceCell.Options.UseTextOptions = True
        Me.colJAN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJAN.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colJAN.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colJAN.AppearanceHeader.Options.UseTextOptions = True
        Me.colJAN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJAN.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colJAN.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colJAN.Caption = "JAN"
        Me.colJAN.DisplayFormat.FormatString = "n2"
        Me.colJAN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colJAN.FieldName = "JANC"
        Me.colJAN.Name = "colJAN"
        Me.colJAN.OptionsColumn.AllowEdit = False
        Me.colJAN.OptionsColumn.AllowFocus = False
        Me.colJAN.Visible = True
        Me.colJAN.VisibleIndex = 1
        Me.colJAN.Width = 52
        '
        'colFEV
        '
        Me.colFEV.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colFEV.AppearanceCell.Options.UseFont = True
        Me.colFEV.AppearanceCell.Options.UseTextOptions = True
        Me.colFEV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFEV.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colFEV.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colFEV.AppearanceHeader.Options.UseTextOptions = True
        Me.colFEV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFEV.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colFEV.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colFEV.Caption = "FEV"
        Me.colFEV.DisplayFormat.FormatString = "n2"
        Me.colFEV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFEV.FieldName = "FEVC"
        Me.colFEV.Name = "colFEV"
        Me.colFEV.OptionsColumn.AllowEdit = False
        Me.colFEV.OptionsColumn.AllowFocus = False
        Me.colFEV.Visible = True
        Me.colFEV.VisibleIndex = 2
        Me.colFEV.Width = 52
        '
        'colMAR
        '
        Me.colMAR.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAR.AppearanceCell.Options.UseFont = True
        Me.colMAR.AppearanceCell.Options.UseTextOptions = True
        Me.colMAR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAR.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colMAR.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colMAR.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAR.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colMAR.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colMAR.Caption = "MAR"
        Me.colMAR.DisplayFormat.FormatString = "n2"
        Me.colMAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMAR.FieldName = "MARC"
        Me.colMAR.Name = "colMAR"
        Me.colMAR.OptionsColumn.AllowEdit = False
        Me.colMAR.OptionsColumn.AllowFocus = False
        Me.colMAR.Visible = True
        Me.colMAR.VisibleIndex = 3
        Me.colMAR.Width = 52
        '
        'colABR
        '
        Me.colABR.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colABR.AppearanceCell.Options.UseFont = True
        Me.colABR.AppearanceCell.Options.UseTextOptions = True
        Me.colABR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colABR.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colABR.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colABR.AppearanceHeader.Options.UseTextOptions = True
        Me.colABR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colABR.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colABR.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colABR.Caption = "ABR"
        Me.colABR.DisplayFormat.FormatString = "n2"
        Me.colABR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colABR.FieldName = "ABRC"
        Me.colABR.Name = "colABR"
        Me.colABR.OptionsColumn.AllowEdit = False
        Me.colABR.OptionsColumn.AllowFocus = False
        Me.colABR.Visible = True
        Me.colABR.VisibleIndex = 4
        Me.colABR.Width = 52
        '
        'colMAI
        '
        Me.colMAI.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAI.AppearanceCell.Options.UseFont = True
        Me.colMAI.AppearanceCell.Options.UseTextOptions = True
        Me.colMAI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAI.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colMAI.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colMAI.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAI.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colMAI.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colMAI.Caption = "MAI"
        Me.colMAI.DisplayFormat.FormatString = "n2"
        Me.colMAI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMAI.FieldName = "MAIC"
        Me.colMAI.Name = "colMAI"
        Me.colMAI.OptionsColumn.AllowEdit = False
        Me.colMAI.OptionsColumn.AllowFocus = False
        Me.colMAI.Visible = True
        Me.colMAI.VisibleIndex = 5
        Me.colMAI.Width = 52
        '
        'colJUN
        '
        Me.colJUN.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJUN.AppearanceCell.Options.UseFont = True
        Me.colJUN.AppearanceCell.Options.UseTextOptions = True
        Me.colJUN.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJUN.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colJUN.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colJUN.AppearanceHeader.Options.UseTextOptions = True
        Me.colJUN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJUN.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colJUN.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colJUN.Caption = "JUN"
        Me.colJUN.DisplayFormat.FormatString = "n2"
        Me.colJUN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colJUN.FieldName = "JUNC"
        Me.colJUN.Name = "colJUN"
        Me.colJUN.OptionsColumn.AllowEdit = False
        Me.colJUN.OptionsColumn.AllowFocus = False
        Me.colJUN.Visible = True
        Me.colJUN.VisibleIndex = 6
        Me.colJUN.Width = 52
        '
        'colJUL
        '
        Me.colJUL.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJUL.AppearanceCell.Options.UseFont = True
        Me.colJUL.AppearanceCell.Options.UseTextOptions = True
        Me.colJUL.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJUL.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colJUL.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colJUL.AppearanceHeader.Options.UseTextOptions = True
        Me.colJUL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJUL.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colJUL.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colJUL.Caption = "JUL"
        Me.colJUL.DisplayFormat.FormatString = "n2"
        Me.colJUL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colJUL.FieldName = "JULC"
        Me.colJUL.Name = "colJUL"
        Me.colJUL.OptionsColumn.AllowEdit = False
        Me.colJUL.OptionsColumn.AllowFocus = False
        Me.colJUL.Visible = True
        Me.colJUL.VisibleIndex = 7
        Me.colJUL.Width = 52
        '
        'colAGO
        '
        Me.colAGO.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colAGO.AppearanceCell.Options.UseFont = True
        Me.colAGO.AppearanceCell.Options.UseTextOptions = True
        Me.colAGO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAGO.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colAGO.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colAGO.AppearanceHeader.Options.UseTextOptions = True
        Me.colAGO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAGO.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colAGO.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colAGO.Caption = "AGO"
        Me.colAGO.DisplayFormat.FormatString = "n2"
        Me.colAGO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAGO.FieldName = "AGOC"
        Me.colAGO.Name = "colAGO"
        Me.colAGO.OptionsColumn.AllowEdit = False
        Me.colAGO.OptionsColumn.AllowFocus = False
        Me.colAGO.Visible = True
        Me.colAGO.VisibleIndex = 8
        Me.colAGO.Width = 52
        '
        'colSET
        '
        Me.colSET.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSET.AppearanceCell.Options.UseFont = True
        Me.colSET.AppearanceCell.Options.UseTextOptions = True
        Me.colSET.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSET.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colSET.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSET.AppearanceHeader.Options.UseTextOptions = True
        Me.colSET.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSET.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colSET.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSET.Caption = "SET"
        Me.colSET.DisplayFormat.FormatString = "n2"
        Me.colSET.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSET.FieldName = "SETC"
        Me.colSET.Name = "colSET"
        Me.colSET.OptionsColumn.AllowEdit = False
        Me.colSET.OptionsColumn.AllowFocus = False
        Me.colSET.Visible = True
        Me.colSET.VisibleIndex = 9
        Me.colSET.Width = 52
        '
        'colOUT
        '
        Me.colOUT.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOUT.AppearanceCell.Options.UseFont = True
        Me.colOUT.AppearanceCell.Options.UseTextOptions = True
        Me.colOUT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOUT.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colOUT.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colOUT.AppearanceHeader.Options.UseTextOptions = True
        Me.colOUT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOUT.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colOUT.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colOUT.Caption = "OUT"
        Me.colOUT.DisplayFormat.FormatString = "n2"
        Me.colOUT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOUT.FieldName = "OUTC"
        Me.colOUT.Name = "colOUT"
        Me.colOUT.OptionsColumn.AllowEdit = False
        Me.colOUT.OptionsColumn.AllowFocus = False
        Me.colOUT.Visible = True
        Me.colOUT.VisibleIndex = 10
        Me.colOUT.Width = 52
        '
        'colNOV
        '
        Me.colNOV.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colNOV.AppearanceCell.Options.UseFont = True
        Me.colNOV.AppearanceCell.Options.UseTextOptions = True
        Me.colNOV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNOV.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colNOV.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colNOV.AppearanceHeader.Options.UseTextOptions = True
        Me.colNOV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNOV.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colNOV.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colNOV.Caption = "NOV"
        Me.colNOV.DisplayFormat.FormatString = "n2"
        Me.colNOV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNOV.FieldName = "NOVC"
        Me.colNOV.Name = "colNOV"
        Me.colNOV.OptionsColumn.AllowEdit = False
        Me.colNOV.OptionsColumn.AllowFocus = False
        Me.colNOV.Visible = True
        Me.colNOV.VisibleIndex = 11
        Me.colNOV.Width = 52
        '
        'colDEZ
        '
        Me.colDEZ.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDEZ.AppearanceCell.Options.UseFont = True
        Me.colDEZ.AppearanceCell.Options.UseTextOptions = True
        Me.colDEZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDEZ.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colDEZ.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDEZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colDEZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDEZ.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colDEZ.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDEZ.Caption = "DEZ"
        Me.colDEZ.DisplayFormat.FormatString = "n2"
        Me.colDEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDEZ.FieldName = "DEZC"
        Me.colDEZ.Name = "colDEZ"
        Me.colDEZ.OptionsColumn.AllowEdit = False
        Me.colDEZ.OptionsColumn.AllowFocus = False
        Me.colDEZ.Visible = True
        Me.colDEZ.VisibleIndex = 12
        Me.colDEZ.Width = 52
        '
        'coltotal
        '
        Me.coltotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltotal.AppearanceCell.Options.UseFont = True
        Me.coltotal.AppearanceCell.Options.UseTextOptions = True
        Me.coltotal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltotal.AppearanceHeader.Options.UseTextOptions = True
        Me.coltotal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltotal.Caption = "Total"
        Me.coltotal.DisplayFormat.FormatString = "n2"
        Me.coltotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal.FieldName = "total"
        Me.coltotal.Name = "coltotal"
        Me.coltotal.OptionsColumn.AllowEdit = False
        Me.coltotal.OptionsColumn.AllowFocus = False
        Me.coltotal.Visible = True
        Me.coltotal.VisibleIndex = 13
        Me.coltotal.Width = 81
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 261
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[True]
        Me.NavBarControl2.Size = New System.Drawing.Size(261, 661)
        Me.NavBarControl2.TabIndex = 33
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup2.Appearance.Options.UseFont = True
        Me.NavBarGroup2.Caption = "Filtros"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.GroupClientHeight = 583
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl2)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(261, 628)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.fraFornecedor)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Controls.Add(Me.fraMesAnoPeriodo)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(261, 628)
        Me.PanelControl2.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 375)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(257, 64)
        Me.PanelControl1.TabIndex = 32
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(195, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton2.TabIndex = 19
        Me.SimpleButton2.Text = "Sair"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton1.TabIndex = 18
        Me.SimpleButton1.Text = "Imprimir"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 311)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(257, 64)
        Me.PanelControl3.TabIndex = 31
        '
        'frmConsultaAnual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmConsultaAnual"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contas Pagas - Posição Anual"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.radioTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFornecedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFornecedor.ResumeLayout(False)
        CType(Me.radioFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.lookCentroCusto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CpccustoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioCentro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMesAnoPeriodo.ResumeLayout(False)
        CType(Me.cmbAno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultaanualBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lookCentroCusto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents radioCentro As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents radioTipo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraFornecedor As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblFornecedor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents radioFornecedor As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraMesAnoPeriodo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbAno As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ConsultaanualBindingSource As BindingSource
    Friend WithEvents DsPagar As dsPagar
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colgrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFEV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colABR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJUL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOUT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CpccustoBindingSource As BindingSource
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
