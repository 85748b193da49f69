<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmImpostos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImpostos))
        Dim GroupBoxButton3 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDigital = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbSeguradora = New DevExpress.XtraEditors.LookUpEdit()
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.radioSeguradora = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.radioData = New DevExpress.XtraEditors.RadioGroup()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ImpostosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNFE = New SyteLio.dsNFE()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_seguradora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colbruto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colir = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coliss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldebito = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcredito = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.radioData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpostosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNFE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navExcluir, Me.navAlterar, Me.navIncluir, Me.navImprimir, Me.navDigital})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 661)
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
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDigital), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navIncluir
        '
        Me.navIncluir.Appearance.Options.UseTextOptions = True
        Me.navIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navIncluir.Caption = "Incluir"
        Me.navIncluir.ImageOptions.SvgImage = CType(resources.GetObject("navIncluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navIncluir.Name = "navIncluir"
        Me.navIncluir.Tag = "2010"
        '
        'navAlterar
        '
        Me.navAlterar.Appearance.Options.UseTextOptions = True
        Me.navAlterar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterar.Caption = "Alterar"
        Me.navAlterar.ImageOptions.SvgImage = CType(resources.GetObject("navAlterar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlterar.Name = "navAlterar"
        Me.navAlterar.Tag = "2020"
        '
        'navExcluir
        '
        Me.navExcluir.Appearance.Options.UseTextOptions = True
        Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluir.Caption = "Excluir"
        Me.navExcluir.ImageOptions.SvgImage = CType(resources.GetObject("navExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExcluir.Name = "navExcluir"
        Me.navExcluir.Tag = "2030"
        '
        'navDigital
        '
        Me.navDigital.Appearance.Options.UseTextOptions = True
        Me.navDigital.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDigital.Caption = "Arquivo Digital"
        Me.navDigital.ImageOptions.SvgImage = CType(resources.GetObject("navDigital.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDigital.Name = "navDigital"
        Me.navDigital.Tag = "2040"
        '
        'navImprimir
        '
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        Me.navImprimir.Tag = "2050"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(121, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(863, 73)
        Me.PanelControl1.TabIndex = 7
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(753, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(65, 69)
        Me.SimpleButton5.TabIndex = 17
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.cmbSeguradora)
        Me.GroupControl1.Controls.Add(Me.radioSeguradora)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(373, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(380, 69)
        Me.GroupControl1.TabIndex = 19
        Me.GroupControl1.Text = "Seguradora"
        '
        'cmbSeguradora
        '
        Me.cmbSeguradora.Location = New System.Drawing.Point(150, 40)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSeguradora.Properties.Appearance.Options.UseFont = True
        Me.cmbSeguradora.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSeguradora.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.cmbSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cmbSeguradora.Properties.DisplayMember = "descricao"
        Me.cmbSeguradora.Properties.DropDownRows = 15
        Me.cmbSeguradora.Properties.ValueMember = "codigo"
        Me.cmbSeguradora.Size = New System.Drawing.Size(224, 24)
        Me.cmbSeguradora.TabIndex = 0
        '
        'SeguradorasBindingSource
        '
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'radioSeguradora
        '
        Me.radioSeguradora.Dock = System.Windows.Forms.DockStyle.Left
        Me.radioSeguradora.Location = New System.Drawing.Point(2, 22)
        Me.radioSeguradora.Name = "radioSeguradora"
        Me.radioSeguradora.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.radioSeguradora.Size = New System.Drawing.Size(142, 45)
        Me.radioSeguradora.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.radioData)
        Me.GroupControl2.Controls.Add(Me.dtFinal)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.dtInicio)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, GroupBoxButton3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl2.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(371, 69)
        Me.GroupControl2.TabIndex = 18
        Me.GroupControl2.Text = "Período"
        '
        'radioData
        '
        Me.radioData.Dock = System.Windows.Forms.DockStyle.Left
        Me.radioData.Location = New System.Drawing.Point(2, 22)
        Me.radioData.Name = "radioData"
        Me.radioData.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todos")})
        Me.radioData.Size = New System.Drawing.Size(142, 45)
        Me.radioData.TabIndex = 17
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(261, 40)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinal.Size = New System.Drawing.Size(104, 24)
        Me.dtFinal.TabIndex = 16
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(261, 28)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "ATÉ:"
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(150, 40)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicio.Size = New System.Drawing.Size(104, 24)
        Me.dtInicio.TabIndex = 15
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(150, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "DE:"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ImpostosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(121, 73)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit4})
        Me.GridControl1.Size = New System.Drawing.Size(863, 588)
        Me.GridControl1.TabIndex = 8
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ImpostosBindingSource
        '
        Me.ImpostosBindingSource.DataMember = "impostos"
        Me.ImpostosBindingSource.DataSource = Me.DsNFE
        '
        'DsNFE
        '
        Me.DsNFE.DataSetName = "dsNFE"
        Me.DsNFE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.EvenRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldata, Me.colcod_seguradora, Me.colbruto, Me.colir, Me.coliss, Me.colinss, Me.coldebito, Me.colcredito, Me.GridColumn1})
        GridFormatRule3.Name = "Format3"
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.Gray
        FormatConditionRuleValue3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue3.Appearance.Options.HighPriority = True
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.Appearance.Options.UseFont = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = 4
        GridFormatRule3.Rule = FormatConditionRuleValue3
        GridFormatRule5.Name = "Format0"
        FormatConditionRuleValue5.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue5.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleValue5.Appearance.Options.HighPriority = True
        FormatConditionRuleValue5.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue5.Appearance.Options.UseFont = True
        FormatConditionRuleValue5.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue5.Value1 = 2
        GridFormatRule5.Rule = FormatConditionRuleValue5
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = 1
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule4.Name = "Format2"
        FormatConditionRuleValue4.Appearance.BackColor = System.Drawing.Color.ForestGreen
        FormatConditionRuleValue4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue4.Appearance.Options.HighPriority = True
        FormatConditionRuleValue4.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue4.Appearance.Options.UseFont = True
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue4.Value1 = 3
        GridFormatRule4.Rule = FormatConditionRuleValue4
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.FormatRules.Add(GridFormatRule5)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.FormatRules.Add(GridFormatRule4)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 30
        '
        'coldata
        '
        Me.coldata.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldata.AppearanceCell.Options.UseFont = True
        Me.coldata.AppearanceCell.Options.UseTextOptions = True
        Me.coldata.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.coldata.VisibleIndex = 0
        Me.coldata.Width = 93
        '
        'colcod_seguradora
        '
        Me.colcod_seguradora.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_seguradora.AppearanceCell.Options.UseFont = True
        Me.colcod_seguradora.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_seguradora.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_seguradora.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_seguradora.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_seguradora.AppearanceHeader.Options.UseFont = True
        Me.colcod_seguradora.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_seguradora.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_seguradora.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_seguradora.Caption = "Seguradora"
        Me.colcod_seguradora.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.colcod_seguradora.FieldName = "cod_seguradora"
        Me.colcod_seguradora.Name = "colcod_seguradora"
        Me.colcod_seguradora.OptionsColumn.AllowEdit = False
        Me.colcod_seguradora.OptionsColumn.AllowFocus = False
        Me.colcod_seguradora.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_seguradora.Visible = True
        Me.colcod_seguradora.VisibleIndex = 1
        Me.colcod_seguradora.Width = 189
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.SeguradorasBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'colbruto
        '
        Me.colbruto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbruto.AppearanceCell.Options.UseFont = True
        Me.colbruto.AppearanceCell.Options.UseTextOptions = True
        Me.colbruto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbruto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbruto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbruto.AppearanceHeader.Options.UseFont = True
        Me.colbruto.AppearanceHeader.Options.UseTextOptions = True
        Me.colbruto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbruto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbruto.Caption = "Comissão Bruta"
        Me.colbruto.DisplayFormat.FormatString = "n2"
        Me.colbruto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colbruto.FieldName = "bruto"
        Me.colbruto.Name = "colbruto"
        Me.colbruto.OptionsColumn.AllowEdit = False
        Me.colbruto.OptionsColumn.AllowFocus = False
        Me.colbruto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bruto", "{0:n2}")})
        Me.colbruto.Visible = True
        Me.colbruto.VisibleIndex = 2
        Me.colbruto.Width = 77
        '
        'colir
        '
        Me.colir.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colir.AppearanceCell.Options.UseFont = True
        Me.colir.AppearanceCell.Options.UseTextOptions = True
        Me.colir.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colir.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colir.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colir.AppearanceHeader.Options.UseFont = True
        Me.colir.AppearanceHeader.Options.UseTextOptions = True
        Me.colir.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colir.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colir.Caption = "IR"
        Me.colir.DisplayFormat.FormatString = "n2"
        Me.colir.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colir.FieldName = "ir"
        Me.colir.Name = "colir"
        Me.colir.OptionsColumn.AllowEdit = False
        Me.colir.OptionsColumn.AllowFocus = False
        Me.colir.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ir", "{0:n2}")})
        Me.colir.Visible = True
        Me.colir.VisibleIndex = 3
        Me.colir.Width = 77
        '
        'coliss
        '
        Me.coliss.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coliss.AppearanceCell.Options.UseFont = True
        Me.coliss.AppearanceCell.Options.UseTextOptions = True
        Me.coliss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coliss.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coliss.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coliss.AppearanceHeader.Options.UseFont = True
        Me.coliss.AppearanceHeader.Options.UseTextOptions = True
        Me.coliss.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coliss.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coliss.Caption = "ISS"
        Me.coliss.DisplayFormat.FormatString = "n2"
        Me.coliss.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coliss.FieldName = "iss"
        Me.coliss.Name = "coliss"
        Me.coliss.OptionsColumn.AllowEdit = False
        Me.coliss.OptionsColumn.AllowFocus = False
        Me.coliss.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "iss", "{0:n2}")})
        Me.coliss.Visible = True
        Me.coliss.VisibleIndex = 4
        Me.coliss.Width = 77
        '
        'colinss
        '
        Me.colinss.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colinss.AppearanceCell.Options.UseFont = True
        Me.colinss.AppearanceCell.Options.UseTextOptions = True
        Me.colinss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colinss.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colinss.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colinss.AppearanceHeader.Options.UseFont = True
        Me.colinss.AppearanceHeader.Options.UseTextOptions = True
        Me.colinss.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colinss.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colinss.Caption = "INSS"
        Me.colinss.DisplayFormat.FormatString = "n2"
        Me.colinss.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinss.FieldName = "inss"
        Me.colinss.Name = "colinss"
        Me.colinss.OptionsColumn.AllowEdit = False
        Me.colinss.OptionsColumn.AllowFocus = False
        Me.colinss.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "inss", "{0:n2}")})
        Me.colinss.Visible = True
        Me.colinss.VisibleIndex = 5
        Me.colinss.Width = 77
        '
        'coldebito
        '
        Me.coldebito.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldebito.AppearanceCell.Options.UseFont = True
        Me.coldebito.AppearanceCell.Options.UseTextOptions = True
        Me.coldebito.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldebito.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldebito.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldebito.AppearanceHeader.Options.UseFont = True
        Me.coldebito.AppearanceHeader.Options.UseTextOptions = True
        Me.coldebito.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldebito.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldebito.Caption = "Débito"
        Me.coldebito.DisplayFormat.FormatString = "n2"
        Me.coldebito.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldebito.FieldName = "debito"
        Me.coldebito.Name = "coldebito"
        Me.coldebito.OptionsColumn.AllowEdit = False
        Me.coldebito.OptionsColumn.AllowFocus = False
        Me.coldebito.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "debito", "{0:n2}")})
        Me.coldebito.Visible = True
        Me.coldebito.VisibleIndex = 6
        Me.coldebito.Width = 77
        '
        'colcredito
        '
        Me.colcredito.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcredito.AppearanceCell.Options.UseFont = True
        Me.colcredito.AppearanceCell.Options.UseTextOptions = True
        Me.colcredito.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcredito.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcredito.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcredito.AppearanceHeader.Options.UseFont = True
        Me.colcredito.AppearanceHeader.Options.UseTextOptions = True
        Me.colcredito.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcredito.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcredito.Caption = "Crédito"
        Me.colcredito.DisplayFormat.FormatString = "n2"
        Me.colcredito.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcredito.FieldName = "credito"
        Me.colcredito.Name = "colcredito"
        Me.colcredito.OptionsColumn.AllowEdit = False
        Me.colcredito.OptionsColumn.AllowFocus = False
        Me.colcredito.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "credito", "{0:n2}")})
        Me.colcredito.Visible = True
        Me.colcredito.VisibleIndex = 7
        Me.colcredito.Width = 77
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Comissão Líquida"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn1", "{0:n2}")})
        Me.GridColumn1.UnboundExpression = "[bruto] + [credito] - [debito] - [inss] - [ir] - [iss]"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 8
        Me.GridColumn1.Width = 101
        '
        'frmImpostos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmImpostos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impostos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.radioData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpostosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNFE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navIncluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents radioData As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbSeguradora As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents radioSeguradora As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ImpostosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsNFE As SyteLio.dsNFE
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_seguradora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbruto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coliss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldebito As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcredito As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeguradorasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As SyteLio.dsCadastros
    Friend WithEvents navDigital As DevExpress.XtraNavBar.NavBarItem
End Class
