<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmComissoesProdutorAgrupado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComissoesProdutorAgrupado))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions3 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions4 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.ComstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceiroSeguro = New SyteLio.dsFinanceiroSeguro()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navFiltrar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navQuebraLinha = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.rStatus = New DevExpress.XtraEditors.CheckEdit()
        Me.cStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.AstatuspropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSeguros = New SyteLio.dsSeguros()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.rEmissao2 = New DevExpress.XtraEditors.CheckEdit()
        Me.rEmissao1 = New DevExpress.XtraEditors.CheckEdit()
        Me.dtEmissao2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtEmissao1 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.rVigencia2 = New DevExpress.XtraEditors.CheckEdit()
        Me.rVigencia1 = New DevExpress.XtraEditors.CheckEdit()
        Me.dtVigencia2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtVigencia1 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl()
        Me.rCliente = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.rGrupo = New DevExpress.XtraEditors.CheckEdit()
        Me.cGrupo = New DevExpress.XtraEditors.LookUpEdit()
        Me.SeggrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.rSeguradora = New DevExpress.XtraEditors.CheckEdit()
        Me.cSeguradora = New DevExpress.XtraEditors.LookUpEdit()
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.rRamo = New DevExpress.XtraEditors.CheckEdit()
        Me.cRamo = New DevExpress.XtraEditors.LookUpEdit()
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraPeriodo = New DevExpress.XtraEditors.GroupControl()
        Me.rData2 = New DevExpress.XtraEditors.CheckEdit()
        Me.rData1 = New DevExpress.XtraEditors.CheckEdit()
        Me.dtFinalData = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicioData = New DevExpress.XtraEditors.DateEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ComissaoagruadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConsultas = New SyteLio.dsConsultas()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_produtor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colcomissao_proposta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomissao_extra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomissao_livre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomissao_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ComtipolancaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComissoesGeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.rStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AstatuspropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.rEmissao2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rEmissao1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEmissao2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEmissao2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEmissao1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEmissao1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.rVigencia2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rVigencia1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVigencia2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVigencia2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVigencia1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVigencia1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.rCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.rGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeggrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.rSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.rRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPeriodo.SuspendLayout()
        CType(Me.rData2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rData1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComissaoagruadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComtipolancaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComissoesGeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.NavBarControl1)
        Me.PanelControl4.Controls.Add(Me.fraLayout)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(125, 666)
        Me.PanelControl4.TabIndex = 32
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir, Me.navQuebraLinha, Me.navFiltrar})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 588)
        Me.NavBarControl1.TabIndex = 32
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navFiltrar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navQuebraLinha), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navFiltrar
        '
        Me.navFiltrar.Caption = "Filtrar"
        Me.navFiltrar.ImageOptions.SvgImage = CType(resources.GetObject("navFiltrar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navFiltrar.Name = "navFiltrar"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navQuebraLinha
        '
        Me.navQuebraLinha.Appearance.Options.UseTextOptions = True
        Me.navQuebraLinha.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navQuebraLinha.Caption = "Quebra de Linha"
        Me.navQuebraLinha.ImageOptions.SvgImage = CType(resources.GetObject("navQuebraLinha.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navQuebraLinha.Name = "navQuebraLinha"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'fraLayout
        '
        Me.fraLayout.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLayout.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraLayout.AppearanceCaption.Options.UseFont = True
        Me.fraLayout.AppearanceCaption.Options.UseForeColor = True
        Me.fraLayout.Controls.Add(Me.cmdExcluirLayout)
        Me.fraLayout.Controls.Add(Me.cmdSalvarLayout)
        Me.fraLayout.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraLayout.Location = New System.Drawing.Point(2, 590)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(121, 74)
        Me.fraLayout.TabIndex = 33
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 35
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 34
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
        Me.NavBarControl2.Location = New System.Drawing.Point(125, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 259
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(259, 666)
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
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl1)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(259, 633)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl10)
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl9)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.fraPeriodo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(259, 633)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.rStatus)
        Me.GroupControl10.Controls.Add(Me.cStatus)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl10.Location = New System.Drawing.Point(2, 387)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(255, 55)
        Me.GroupControl10.TabIndex = 42
        Me.GroupControl10.Text = "Status da Proposta"
        '
        'rStatus
        '
        Me.rStatus.Location = New System.Drawing.Point(5, 27)
        Me.rStatus.Name = "rStatus"
        Me.rStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rStatus.Properties.Appearance.Options.UseFont = True
        Me.rStatus.Properties.Caption = ""
        Me.rStatus.Size = New System.Drawing.Size(18, 20)
        Me.rStatus.TabIndex = 26
        '
        'cStatus
        '
        Me.cStatus.Location = New System.Drawing.Point(29, 25)
        Me.cStatus.Name = "cStatus"
        Me.cStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cStatus.Properties.Appearance.Options.UseFont = True
        Me.cStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Proposta", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cStatus.Properties.DataSource = Me.AstatuspropostaBindingSource
        Me.cStatus.Properties.DisplayMember = "descricao"
        Me.cStatus.Properties.ValueMember = "codigo"
        Me.cStatus.Size = New System.Drawing.Size(223, 24)
        Me.cStatus.TabIndex = 25
        '
        'AstatuspropostaBindingSource
        '
        Me.AstatuspropostaBindingSource.DataMember = "a_statusproposta"
        Me.AstatuspropostaBindingSource.DataSource = Me.DsSeguros
        '
        'DsSeguros
        '
        Me.DsSeguros.DataSetName = "dsSeguros"
        Me.DsSeguros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.rEmissao2)
        Me.GroupControl6.Controls.Add(Me.rEmissao1)
        Me.GroupControl6.Controls.Add(Me.dtEmissao2)
        Me.GroupControl6.Controls.Add(Me.dtEmissao1)
        Me.GroupControl6.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl6.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(2, 332)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(255, 55)
        Me.GroupControl6.TabIndex = 39
        Me.GroupControl6.Text = "Emissão da Apólice"
        '
        'rEmissao2
        '
        Me.rEmissao2.Location = New System.Drawing.Point(133, 27)
        Me.rEmissao2.Name = "rEmissao2"
        Me.rEmissao2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rEmissao2.Properties.Appearance.Options.UseFont = True
        Me.rEmissao2.Properties.Caption = ""
        Me.rEmissao2.Size = New System.Drawing.Size(18, 20)
        Me.rEmissao2.TabIndex = 18
        '
        'rEmissao1
        '
        Me.rEmissao1.Location = New System.Drawing.Point(5, 27)
        Me.rEmissao1.Name = "rEmissao1"
        Me.rEmissao1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rEmissao1.Properties.Appearance.Options.UseFont = True
        Me.rEmissao1.Properties.Caption = ""
        Me.rEmissao1.Size = New System.Drawing.Size(18, 20)
        Me.rEmissao1.TabIndex = 17
        '
        'dtEmissao2
        '
        Me.dtEmissao2.EditValue = Nothing
        Me.dtEmissao2.Location = New System.Drawing.Point(157, 25)
        Me.dtEmissao2.Name = "dtEmissao2"
        Me.dtEmissao2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtEmissao2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtEmissao2.Properties.Appearance.Options.UseFont = True
        Me.dtEmissao2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEmissao2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEmissao2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtEmissao2.Size = New System.Drawing.Size(95, 24)
        Me.dtEmissao2.TabIndex = 7
        '
        'dtEmissao1
        '
        Me.dtEmissao1.EditValue = Nothing
        Me.dtEmissao1.Location = New System.Drawing.Point(29, 25)
        Me.dtEmissao1.Name = "dtEmissao1"
        Me.dtEmissao1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtEmissao1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtEmissao1.Properties.Appearance.Options.UseFont = True
        Me.dtEmissao1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEmissao1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEmissao1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtEmissao1.Size = New System.Drawing.Size(95, 24)
        Me.dtEmissao1.TabIndex = 6
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.rVigencia2)
        Me.GroupControl2.Controls.Add(Me.rVigencia1)
        Me.GroupControl2.Controls.Add(Me.dtVigencia2)
        Me.GroupControl2.Controls.Add(Me.dtVigencia1)
        Me.GroupControl2.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl2.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 277)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(255, 55)
        Me.GroupControl2.TabIndex = 38
        Me.GroupControl2.Text = "Início de Vigência do Seguro"
        '
        'rVigencia2
        '
        Me.rVigencia2.Location = New System.Drawing.Point(133, 27)
        Me.rVigencia2.Name = "rVigencia2"
        Me.rVigencia2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rVigencia2.Properties.Appearance.Options.UseFont = True
        Me.rVigencia2.Properties.Caption = ""
        Me.rVigencia2.Size = New System.Drawing.Size(18, 20)
        Me.rVigencia2.TabIndex = 18
        '
        'rVigencia1
        '
        Me.rVigencia1.Location = New System.Drawing.Point(5, 27)
        Me.rVigencia1.Name = "rVigencia1"
        Me.rVigencia1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rVigencia1.Properties.Appearance.Options.UseFont = True
        Me.rVigencia1.Properties.Caption = ""
        Me.rVigencia1.Size = New System.Drawing.Size(18, 20)
        Me.rVigencia1.TabIndex = 17
        '
        'dtVigencia2
        '
        Me.dtVigencia2.EditValue = Nothing
        Me.dtVigencia2.Location = New System.Drawing.Point(157, 25)
        Me.dtVigencia2.Name = "dtVigencia2"
        Me.dtVigencia2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtVigencia2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVigencia2.Properties.Appearance.Options.UseFont = True
        Me.dtVigencia2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVigencia2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVigencia2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtVigencia2.Size = New System.Drawing.Size(95, 24)
        Me.dtVigencia2.TabIndex = 7
        '
        'dtVigencia1
        '
        Me.dtVigencia1.EditValue = Nothing
        Me.dtVigencia1.Location = New System.Drawing.Point(29, 25)
        Me.dtVigencia1.Name = "dtVigencia1"
        Me.dtVigencia1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtVigencia1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVigencia1.Properties.Appearance.Options.UseFont = True
        Me.dtVigencia1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVigencia1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVigencia1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtVigencia1.Size = New System.Drawing.Size(95, 24)
        Me.dtVigencia1.TabIndex = 6
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.lblCliente)
        Me.GroupControl5.Controls.Add(Me.rCliente)
        Me.GroupControl5.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Filtrar", True, ButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl5.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(2, 222)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(255, 55)
        Me.GroupControl5.TabIndex = 32
        Me.GroupControl5.Text = "Cliente"
        '
        'lblCliente
        '
        Me.lblCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Appearance.Options.UseFont = True
        Me.lblCliente.Appearance.Options.UseTextOptions = True
        Me.lblCliente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCliente.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblCliente.Location = New System.Drawing.Point(29, 22)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(224, 31)
        Me.lblCliente.TabIndex = 30
        '
        'rCliente
        '
        Me.rCliente.Location = New System.Drawing.Point(5, 27)
        Me.rCliente.Name = "rCliente"
        Me.rCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCliente.Properties.Appearance.Options.UseFont = True
        Me.rCliente.Properties.Caption = ""
        Me.rCliente.Size = New System.Drawing.Size(18, 20)
        Me.rCliente.TabIndex = 29
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.rGrupo)
        Me.GroupControl9.Controls.Add(Me.cGrupo)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(2, 167)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(255, 55)
        Me.GroupControl9.TabIndex = 35
        Me.GroupControl9.Text = "Grupo da Proposta"
        '
        'rGrupo
        '
        Me.rGrupo.Location = New System.Drawing.Point(5, 27)
        Me.rGrupo.Name = "rGrupo"
        Me.rGrupo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rGrupo.Properties.Appearance.Options.UseFont = True
        Me.rGrupo.Properties.Caption = ""
        Me.rGrupo.Size = New System.Drawing.Size(18, 20)
        Me.rGrupo.TabIndex = 22
        '
        'cGrupo
        '
        Me.cGrupo.Location = New System.Drawing.Point(29, 25)
        Me.cGrupo.Name = "cGrupo"
        Me.cGrupo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cGrupo.Properties.Appearance.Options.UseFont = True
        Me.cGrupo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cGrupo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cGrupo.Properties.DataSource = Me.SeggrupoBindingSource
        Me.cGrupo.Properties.DisplayMember = "descricao"
        Me.cGrupo.Properties.ValueMember = "codigo"
        Me.cGrupo.Size = New System.Drawing.Size(223, 24)
        Me.cGrupo.TabIndex = 21
        '
        'SeggrupoBindingSource
        '
        Me.SeggrupoBindingSource.DataMember = "seg_grupo"
        Me.SeggrupoBindingSource.DataSource = Me.DsSeguros
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.rSeguradora)
        Me.GroupControl1.Controls.Add(Me.cSeguradora)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 112)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(255, 55)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "Seguradora"
        '
        'rSeguradora
        '
        Me.rSeguradora.Location = New System.Drawing.Point(5, 27)
        Me.rSeguradora.Name = "rSeguradora"
        Me.rSeguradora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rSeguradora.Properties.Appearance.Options.UseFont = True
        Me.rSeguradora.Properties.Caption = ""
        Me.rSeguradora.Size = New System.Drawing.Size(18, 20)
        Me.rSeguradora.TabIndex = 19
        '
        'cSeguradora
        '
        Me.cSeguradora.Location = New System.Drawing.Point(29, 25)
        Me.cSeguradora.Name = "cSeguradora"
        Me.cSeguradora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cSeguradora.Properties.Appearance.Options.UseFont = True
        Me.cSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cSeguradora.Properties.DisplayMember = "descricao"
        Me.cSeguradora.Properties.ValueMember = "codigo"
        Me.cSeguradora.Size = New System.Drawing.Size(223, 24)
        Me.cSeguradora.TabIndex = 18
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
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.rRamo)
        Me.GroupControl3.Controls.Add(Me.cRamo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 57)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(255, 55)
        Me.GroupControl3.TabIndex = 13
        Me.GroupControl3.Text = "Ramo"
        '
        'rRamo
        '
        Me.rRamo.Location = New System.Drawing.Point(5, 27)
        Me.rRamo.Name = "rRamo"
        Me.rRamo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rRamo.Properties.Appearance.Options.UseFont = True
        Me.rRamo.Properties.Caption = ""
        Me.rRamo.Size = New System.Drawing.Size(18, 20)
        Me.rRamo.TabIndex = 16
        '
        'cRamo
        '
        Me.cRamo.Location = New System.Drawing.Point(29, 25)
        Me.cRamo.Name = "cRamo"
        Me.cRamo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cRamo.Properties.Appearance.Options.UseFont = True
        Me.cRamo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cRamo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Ramo", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cRamo.Properties.DataSource = Me.RamosBindingSource
        Me.cRamo.Properties.DisplayMember = "descricao"
        Me.cRamo.Properties.ValueMember = "codigo"
        Me.cRamo.Size = New System.Drawing.Size(223, 24)
        Me.cRamo.TabIndex = 15
        '
        'RamosBindingSource
        '
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsCadastros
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
        Me.fraPeriodo.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, ButtonImageOptions4, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraPeriodo.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraPeriodo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPeriodo.Location = New System.Drawing.Point(2, 2)
        Me.fraPeriodo.Name = "fraPeriodo"
        Me.fraPeriodo.Size = New System.Drawing.Size(255, 55)
        Me.fraPeriodo.TabIndex = 4
        Me.fraPeriodo.Text = "Previsão para Recebimento"
        '
        'rData2
        '
        Me.rData2.Location = New System.Drawing.Point(133, 27)
        Me.rData2.Name = "rData2"
        Me.rData2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rData2.Properties.Appearance.Options.UseFont = True
        Me.rData2.Properties.Caption = ""
        Me.rData2.Size = New System.Drawing.Size(18, 20)
        Me.rData2.TabIndex = 18
        '
        'rData1
        '
        Me.rData1.Location = New System.Drawing.Point(5, 27)
        Me.rData1.Name = "rData1"
        Me.rData1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rData1.Properties.Appearance.Options.UseFont = True
        Me.rData1.Properties.Caption = ""
        Me.rData1.Size = New System.Drawing.Size(18, 20)
        Me.rData1.TabIndex = 17
        '
        'dtFinalData
        '
        Me.dtFinalData.EditValue = Nothing
        Me.dtFinalData.Location = New System.Drawing.Point(157, 25)
        Me.dtFinalData.Name = "dtFinalData"
        Me.dtFinalData.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFinalData.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalData.Properties.Appearance.Options.UseFont = True
        Me.dtFinalData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalData.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalData.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinalData.Size = New System.Drawing.Size(95, 24)
        Me.dtFinalData.TabIndex = 7
        '
        'dtInicioData
        '
        Me.dtInicioData.EditValue = Nothing
        Me.dtInicioData.Location = New System.Drawing.Point(29, 25)
        Me.dtInicioData.Name = "dtInicioData"
        Me.dtInicioData.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicioData.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioData.Properties.Appearance.Options.UseFont = True
        Me.dtInicioData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioData.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioData.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicioData.Size = New System.Drawing.Size(95, 24)
        Me.dtInicioData.TabIndex = 6
        '
        'ProdutoresBindingSource
        '
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsCadastros
        '
        'DsCliente
        '
        Me.DsCliente.DataSetName = "dsCliente"
        Me.DsCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ComissaoagruadoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(384, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(600, 666)
        Me.GridControl1.TabIndex = 34
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ComissaoagruadoBindingSource
        '
        Me.ComissaoagruadoBindingSource.DataMember = "comissao_agruado"
        Me.ComissaoagruadoBindingSource.DataSource = Me.DsConsultas
        '
        'DsConsultas
        '
        Me.DsConsultas.DataSetName = "dsConsultas"
        Me.DsConsultas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.ColumnPanelRowHeight = 45
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_produtor, Me.colcomissao_proposta, Me.colcomissao_extra, Me.colcomissao_livre, Me.colcomissao_total})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "Format3"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 3
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 30
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        '
        'colcod_produtor
        '
        Me.colcod_produtor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produtor.AppearanceCell.Options.UseFont = True
        Me.colcod_produtor.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produtor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produtor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produtor.AppearanceHeader.Options.UseFont = True
        Me.colcod_produtor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produtor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produtor.Caption = "Produtor"
        Me.colcod_produtor.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_produtor.FieldName = "cod_produtor"
        Me.colcod_produtor.Name = "colcod_produtor"
        Me.colcod_produtor.OptionsColumn.AllowEdit = False
        Me.colcod_produtor.OptionsColumn.AllowFocus = False
        Me.colcod_produtor.Visible = True
        Me.colcod_produtor.VisibleIndex = 0
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ProdutoresBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "nome"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "codprod"
        '
        'colcomissao_proposta
        '
        Me.colcomissao_proposta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissao_proposta.AppearanceCell.Options.UseFont = True
        Me.colcomissao_proposta.AppearanceCell.Options.UseTextOptions = True
        Me.colcomissao_proposta.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao_proposta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissao_proposta.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissao_proposta.AppearanceHeader.Options.UseFont = True
        Me.colcomissao_proposta.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomissao_proposta.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao_proposta.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissao_proposta.Caption = "Comissões Proposta"
        Me.colcomissao_proposta.DisplayFormat.FormatString = "n2"
        Me.colcomissao_proposta.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcomissao_proposta.FieldName = "comissao_proposta"
        Me.colcomissao_proposta.Name = "colcomissao_proposta"
        Me.colcomissao_proposta.OptionsColumn.AllowEdit = False
        Me.colcomissao_proposta.OptionsColumn.AllowFocus = False
        Me.colcomissao_proposta.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "comissao_proposta", "{0:n2}")})
        Me.colcomissao_proposta.Visible = True
        Me.colcomissao_proposta.VisibleIndex = 1
        '
        'colcomissao_extra
        '
        Me.colcomissao_extra.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissao_extra.AppearanceCell.Options.UseFont = True
        Me.colcomissao_extra.AppearanceCell.Options.UseTextOptions = True
        Me.colcomissao_extra.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao_extra.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissao_extra.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissao_extra.AppearanceHeader.Options.UseFont = True
        Me.colcomissao_extra.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomissao_extra.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao_extra.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissao_extra.Caption = "Comissões Extras da Proposta"
        Me.colcomissao_extra.DisplayFormat.FormatString = "n2"
        Me.colcomissao_extra.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcomissao_extra.FieldName = "comissao_extra"
        Me.colcomissao_extra.Name = "colcomissao_extra"
        Me.colcomissao_extra.OptionsColumn.AllowEdit = False
        Me.colcomissao_extra.OptionsColumn.AllowFocus = False
        Me.colcomissao_extra.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "comissao_extra", "{0:n2}")})
        Me.colcomissao_extra.Visible = True
        Me.colcomissao_extra.VisibleIndex = 2
        '
        'colcomissao_livre
        '
        Me.colcomissao_livre.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissao_livre.AppearanceCell.Options.UseFont = True
        Me.colcomissao_livre.AppearanceCell.Options.UseTextOptions = True
        Me.colcomissao_livre.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao_livre.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissao_livre.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissao_livre.AppearanceHeader.Options.UseFont = True
        Me.colcomissao_livre.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomissao_livre.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao_livre.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissao_livre.Caption = "Comissões Extras"
        Me.colcomissao_livre.DisplayFormat.FormatString = "n2"
        Me.colcomissao_livre.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcomissao_livre.FieldName = "comissao_livre"
        Me.colcomissao_livre.Name = "colcomissao_livre"
        Me.colcomissao_livre.OptionsColumn.AllowEdit = False
        Me.colcomissao_livre.OptionsColumn.AllowFocus = False
        Me.colcomissao_livre.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "comissao_livre", "{0:n2}")})
        Me.colcomissao_livre.Visible = True
        Me.colcomissao_livre.VisibleIndex = 3
        '
        'colcomissao_total
        '
        Me.colcomissao_total.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissao_total.AppearanceCell.Options.UseFont = True
        Me.colcomissao_total.AppearanceCell.Options.UseTextOptions = True
        Me.colcomissao_total.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao_total.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissao_total.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissao_total.AppearanceHeader.Options.UseFont = True
        Me.colcomissao_total.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomissao_total.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao_total.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissao_total.Caption = "Comissão Total"
        Me.colcomissao_total.DisplayFormat.FormatString = "n2"
        Me.colcomissao_total.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcomissao_total.FieldName = "comissao_total"
        Me.colcomissao_total.Name = "colcomissao_total"
        Me.colcomissao_total.OptionsColumn.AllowEdit = False
        Me.colcomissao_total.OptionsColumn.AllowFocus = False
        Me.colcomissao_total.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "comissao_total", "{0:n2}")})
        Me.colcomissao_total.Visible = True
        Me.colcomissao_total.VisibleIndex = 4
        '
        'ComtipolancaBindingSource
        '
        Me.ComtipolancaBindingSource.DataMember = "com_tipolanca"
        Me.ComtipolancaBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'ComissoesGeralBindingSource
        '
        Me.ComissoesGeralBindingSource.DataMember = "ComissoesGeral"
        Me.ComissoesGeralBindingSource.DataSource = Me.DsConsultas
        '
        'frmComissoesProdutorAgrupado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 666)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.PanelControl4)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmComissoesProdutorAgrupado"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comissões"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.rStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AstatuspropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.rEmissao2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rEmissao1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEmissao2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEmissao2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEmissao1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEmissao1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.rVigencia2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rVigencia1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVigencia2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVigencia2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVigencia1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVigencia1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.rCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.rGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeggrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.rSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.rRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPeriodo.ResumeLayout(False)
        CType(Me.rData2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rData1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComissaoagruadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComtipolancaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComissoesGeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rSeguradora As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cSeguradora As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rRamo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cRamo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents fraPeriodo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinalData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicioData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rCliente As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rData2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rData1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DsSeguros As dsSeguros
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents RamosBindingSource As BindingSource
    Friend WithEvents SeguradorasBindingSource As BindingSource
    Friend WithEvents ProdutoresBindingSource As BindingSource
    Friend WithEvents DsCliente As dsCliente
    Friend WithEvents DsConsultas As dsConsultas
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rGrupo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cGrupo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SeggrupoBindingSource As BindingSource
    Friend WithEvents ComissoesGeralBindingSource As BindingSource
    Friend WithEvents DsFinanceiroSeguro As dsFinanceiroSeguro
    Friend WithEvents ComtipolancaBindingSource As BindingSource
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rEmissao2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rEmissao1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtEmissao2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtEmissao1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rVigencia2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rVigencia1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtVigencia2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtVigencia1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ComstatusBindingSource As BindingSource
    Friend WithEvents ComissaoagruadoBindingSource As BindingSource
    Friend WithEvents colcod_produtor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomissao_proposta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomissao_extra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomissao_livre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomissao_total As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rStatus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AstatuspropostaBindingSource As BindingSource
    Friend WithEvents navQuebraLinha As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem
End Class
