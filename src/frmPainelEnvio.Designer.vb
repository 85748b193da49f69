<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPainelEnvio
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPainelEnvio))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MailstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMail = New SyteLio.dsMail()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navEnviar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navMarcar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDesmarcar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancelar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDetalhe = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.MailpainelcontroleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnome_cliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.coldescricao_proposta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtcria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_tipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MailtipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldestinatario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_usuariocria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New SyteLio.dsLogin()
        Me.colcod_usuarioevento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtevento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhrevento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcopia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_item = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MailtextoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.fraFiltros = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.radioStatus = New DevExpress.XtraEditors.RadioGroup()
        Me.fraPeriodo = New DevExpress.XtraEditors.GroupControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.radioData = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblFalha = New DevExpress.XtraEditors.LabelControl()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailpainelcontroleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailtipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailtextoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFiltros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFiltros.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPeriodo.SuspendLayout()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_status.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 1
        Me.colcod_status.Width = 81
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.MailstatusBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'MailstatusBindingSource
        '
        Me.MailstatusBindingSource.DataMember = "mail_status"
        Me.MailstatusBindingSource.DataSource = Me.DsMail
        '
        'DsMail
        '
        Me.DsMail.DataSetName = "dsMail"
        Me.DsMail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.NavBarControl1)
        Me.PanelControl3.Controls.Add(Me.fraLayout)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(125, 661)
        Me.PanelControl3.TabIndex = 6
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navMarcar, Me.navDesmarcar, Me.navCancelar, Me.navExcluir, Me.navImprimir, Me.navEnviar, Me.navDetalhe})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 583)
        Me.NavBarControl1.TabIndex = 5
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navEnviar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navMarcar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDesmarcar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancelar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDetalhe), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navEnviar
        '
        Me.navEnviar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navEnviar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navEnviar.Appearance.Options.UseFont = True
        Me.navEnviar.Appearance.Options.UseForeColor = True
        Me.navEnviar.Appearance.Options.UseTextOptions = True
        Me.navEnviar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEnviar.Caption = "Enviar Marcados"
        Me.navEnviar.ImageOptions.SvgImage = CType(resources.GetObject("navEnviar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEnviar.Name = "navEnviar"
        Me.navEnviar.Tag = "300100010"
        '
        'navMarcar
        '
        Me.navMarcar.Appearance.Options.UseTextOptions = True
        Me.navMarcar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navMarcar.Caption = "Marcar Múltiplos"
        Me.navMarcar.ImageOptions.SvgImage = CType(resources.GetObject("navMarcar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navMarcar.Name = "navMarcar"
        '
        'navDesmarcar
        '
        Me.navDesmarcar.Appearance.Options.UseTextOptions = True
        Me.navDesmarcar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDesmarcar.Caption = "Desmarcar Múltiplos"
        Me.navDesmarcar.ImageOptions.SvgImage = CType(resources.GetObject("navDesmarcar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDesmarcar.Name = "navDesmarcar"
        '
        'navExcluir
        '
        Me.navExcluir.Appearance.Options.UseTextOptions = True
        Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluir.Caption = "Excluir Marcados"
        Me.navExcluir.ImageOptions.SvgImage = CType(resources.GetObject("navExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExcluir.Name = "navExcluir"
        Me.navExcluir.Tag = "300100020"
        '
        'navCancelar
        '
        Me.navCancelar.Appearance.Options.UseTextOptions = True
        Me.navCancelar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancelar.Caption = "Cancelar Marcados"
        Me.navCancelar.ImageOptions.SvgImage = CType(resources.GetObject("navCancelar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancelar.Name = "navCancelar"
        Me.navCancelar.Tag = "300100030"
        '
        'navDetalhe
        '
        Me.navDetalhe.Appearance.Options.UseTextOptions = True
        Me.navDetalhe.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDetalhe.Caption = "Detalhes"
        Me.navDetalhe.ImageOptions.SvgImage = CType(resources.GetObject("navDetalhe.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDetalhe.Name = "navDetalhe"
        '
        'navImprimir
        '
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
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
        Me.fraLayout.Location = New System.Drawing.Point(2, 585)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(121, 74)
        Me.fraLayout.TabIndex = 10
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 1
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.MailpainelcontroleBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 73)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemLookUpEdit6, Me.RepositoryItemLookUpEdit7})
        Me.GridControl1.Size = New System.Drawing.Size(873, 512)
        Me.GridControl1.TabIndex = 9
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'MailpainelcontroleBindingSource
        '
        Me.MailpainelcontroleBindingSource.DataMember = "mail_painelcontrole"
        Me.MailpainelcontroleBindingSource.DataSource = Me.DsMail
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
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colcod_status, Me.colnome_cliente, Me.coldescricao_proposta, Me.coldtcria, Me.colcod_tipo, Me.coldestinatario, Me.colcod_usuariocria, Me.colcod_usuarioevento, Me.coldtevento, Me.colhrevento, Me.colcopia, Me.coldescricao_item, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        GridFormatRule1.Column = Me.colcod_status
        GridFormatRule1.ColumnApplyTo = Me.colcod_status
        GridFormatRule1.Name = "Format3"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 1
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.Column = Me.colcod_status
        GridFormatRule2.ColumnApplyTo = Me.colcod_status
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.Silver
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = 4
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.Column = Me.colcod_status
        GridFormatRule3.ColumnApplyTo = Me.colcod_status
        GridFormatRule3.Name = "Format1"
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue3.Appearance.Options.HighPriority = True
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.Appearance.Options.UseFont = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = 2
        GridFormatRule3.Rule = FormatConditionRuleValue3
        GridFormatRule4.Column = Me.colcod_status
        GridFormatRule4.ColumnApplyTo = Me.colcod_status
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
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.FormatRules.Add(GridFormatRule4)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.RowHeight = 25
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Marcar"
        Me.GridColumn1.FieldName = "ok"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 52
        '
        'colnome_cliente
        '
        Me.colnome_cliente.AppearanceCell.Options.UseTextOptions = True
        Me.colnome_cliente.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome_cliente.AppearanceHeader.Options.UseTextOptions = True
        Me.colnome_cliente.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome_cliente.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome_cliente.Caption = "Cliente"
        Me.colnome_cliente.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colnome_cliente.FieldName = "nome_cliente"
        Me.colnome_cliente.Name = "colnome_cliente"
        Me.colnome_cliente.OptionsColumn.AllowEdit = False
        Me.colnome_cliente.OptionsColumn.AllowFocus = False
        Me.colnome_cliente.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colnome_cliente.Visible = True
        Me.colnome_cliente.VisibleIndex = 2
        Me.colnome_cliente.Width = 197
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'coldescricao_proposta
        '
        Me.coldescricao_proposta.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao_proposta.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_proposta.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_proposta.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_proposta.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_proposta.Caption = "Seguro"
        Me.coldescricao_proposta.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao_proposta.FieldName = "descricao_proposta"
        Me.coldescricao_proposta.Name = "coldescricao_proposta"
        Me.coldescricao_proposta.OptionsColumn.AllowEdit = False
        Me.coldescricao_proposta.OptionsColumn.AllowFocus = False
        Me.coldescricao_proposta.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldescricao_proposta.Visible = True
        Me.coldescricao_proposta.VisibleIndex = 3
        Me.coldescricao_proposta.Width = 197
        '
        'coldtcria
        '
        Me.coldtcria.AppearanceCell.Options.UseTextOptions = True
        Me.coldtcria.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcria.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtcria.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtcria.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcria.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtcria.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtcria.Caption = "Data Criação"
        Me.coldtcria.DisplayFormat.FormatString = "d"
        Me.coldtcria.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtcria.FieldName = "dtcria"
        Me.coldtcria.Name = "coldtcria"
        Me.coldtcria.OptionsColumn.AllowEdit = False
        Me.coldtcria.OptionsColumn.AllowFocus = False
        Me.coldtcria.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldtcria.Visible = True
        Me.coldtcria.VisibleIndex = 4
        Me.coldtcria.Width = 87
        '
        'colcod_tipo
        '
        Me.colcod_tipo.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_tipo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_tipo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_tipo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_tipo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_tipo.Caption = "Tipo"
        Me.colcod_tipo.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcod_tipo.FieldName = "cod_tipo"
        Me.colcod_tipo.Name = "colcod_tipo"
        Me.colcod_tipo.OptionsColumn.AllowEdit = False
        Me.colcod_tipo.OptionsColumn.AllowFocus = False
        Me.colcod_tipo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_tipo.Visible = True
        Me.colcod_tipo.VisibleIndex = 5
        Me.colcod_tipo.Width = 90
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.MailtipoBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'MailtipoBindingSource
        '
        Me.MailtipoBindingSource.DataMember = "mail_tipo"
        Me.MailtipoBindingSource.DataSource = Me.DsMail
        '
        'coldestinatario
        '
        Me.coldestinatario.AppearanceCell.Options.UseTextOptions = True
        Me.coldestinatario.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldestinatario.AppearanceHeader.Options.UseTextOptions = True
        Me.coldestinatario.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldestinatario.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldestinatario.Caption = "Email Destinatário"
        Me.coldestinatario.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldestinatario.FieldName = "destinatario"
        Me.coldestinatario.Name = "coldestinatario"
        Me.coldestinatario.OptionsColumn.AllowEdit = False
        Me.coldestinatario.OptionsColumn.AllowFocus = False
        Me.coldestinatario.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldestinatario.Visible = True
        Me.coldestinatario.VisibleIndex = 6
        Me.coldestinatario.Width = 137
        '
        'colcod_usuariocria
        '
        Me.colcod_usuariocria.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_usuariocria.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_usuariocria.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_usuariocria.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_usuariocria.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_usuariocria.Caption = "Usuário Criação"
        Me.colcod_usuariocria.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_usuariocria.FieldName = "cod_usuariocria"
        Me.colcod_usuariocria.Name = "colcod_usuariocria"
        Me.colcod_usuariocria.OptionsColumn.AllowEdit = False
        Me.colcod_usuariocria.OptionsColumn.AllowFocus = False
        Me.colcod_usuariocria.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Usuário", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.UsuariosBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "nome"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'UsuariosBindingSource
        '
        Me.UsuariosBindingSource.DataMember = "usuarios"
        Me.UsuariosBindingSource.DataSource = Me.DsLogin
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colcod_usuarioevento
        '
        Me.colcod_usuarioevento.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_usuarioevento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_usuarioevento.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_usuarioevento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_usuarioevento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_usuarioevento.Caption = "Usuário Envio"
        Me.colcod_usuarioevento.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_usuarioevento.FieldName = "cod_usuarioevento"
        Me.colcod_usuarioevento.Name = "colcod_usuarioevento"
        Me.colcod_usuarioevento.OptionsColumn.AllowEdit = False
        Me.colcod_usuarioevento.OptionsColumn.AllowFocus = False
        Me.colcod_usuarioevento.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'coldtevento
        '
        Me.coldtevento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtevento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtevento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtevento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtevento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtevento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtevento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtevento.Caption = "Data do Envio"
        Me.coldtevento.DisplayFormat.FormatString = "d"
        Me.coldtevento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtevento.FieldName = "dtevento"
        Me.coldtevento.Name = "coldtevento"
        Me.coldtevento.OptionsColumn.AllowEdit = False
        Me.coldtevento.OptionsColumn.AllowFocus = False
        '
        'colhrevento
        '
        Me.colhrevento.AppearanceCell.Options.UseTextOptions = True
        Me.colhrevento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colhrevento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colhrevento.AppearanceHeader.Options.UseTextOptions = True
        Me.colhrevento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colhrevento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colhrevento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colhrevento.Caption = "Hora Envio"
        Me.colhrevento.DisplayFormat.FormatString = "t"
        Me.colhrevento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colhrevento.FieldName = "hrevento"
        Me.colhrevento.Name = "colhrevento"
        Me.colhrevento.OptionsColumn.AllowEdit = False
        Me.colhrevento.OptionsColumn.AllowFocus = False
        '
        'colcopia
        '
        Me.colcopia.AppearanceCell.Options.UseTextOptions = True
        Me.colcopia.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcopia.AppearanceHeader.Options.UseTextOptions = True
        Me.colcopia.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcopia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcopia.Caption = "Email Cópia"
        Me.colcopia.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcopia.FieldName = "copia"
        Me.colcopia.Name = "colcopia"
        Me.colcopia.OptionsColumn.AllowEdit = False
        Me.colcopia.OptionsColumn.AllowFocus = False
        Me.colcopia.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'coldescricao_item
        '
        Me.coldescricao_item.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao_item.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_item.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_item.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_item.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_item.Caption = "Descrição do Item"
        Me.coldescricao_item.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao_item.FieldName = "descricao_item"
        Me.coldescricao_item.Name = "coldescricao_item"
        Me.coldescricao_item.OptionsColumn.AllowEdit = False
        Me.coldescricao_item.OptionsColumn.AllowFocus = False
        Me.coldescricao_item.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Remetente"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.GridColumn2.FieldName = "cod_produtor"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeemail", "Remetente", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.ProdutoresBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "nomeemail"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codprod"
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
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "E-mail Remetente"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemLookUpEdit5
        Me.GridColumn3.FieldName = "cod_produtor"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codprod", "codprod", 62, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "nome", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("corretora", "corretora", 55, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fones", "fones", 37, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("email", "email", 34, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("obs", "obs", 27, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomecompleto", "nomecompleto", 79, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("comissao", "comissao", 53, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("docrecibo", "docrecibo", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeemail", "nomeemail", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit5.DataSource = Me.ProdutoresBindingSource
        Me.RepositoryItemLookUpEdit5.DisplayMember = "email"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.ValueMember = "codprod"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Título Mensagem"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemLookUpEdit6
        Me.GridColumn4.FieldName = "cod_texto"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("titulo", "Título")})
        Me.RepositoryItemLookUpEdit6.DataSource = Me.MailtextoBindingSource
        Me.RepositoryItemLookUpEdit6.DisplayMember = "titulo"
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.ValueMember = "codigo"
        '
        'MailtextoBindingSource
        '
        Me.MailtextoBindingSource.DataMember = "mail_texto"
        Me.MailtextoBindingSource.DataSource = Me.DsMail
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Assunto Mensagem"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemLookUpEdit7
        Me.GridColumn5.FieldName = "cod_texto"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit7.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("assunto", "Assunto")})
        Me.RepositoryItemLookUpEdit7.DataSource = Me.MailtextoBindingSource
        Me.RepositoryItemLookUpEdit7.DisplayMember = "assunto"
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        Me.RepositoryItemLookUpEdit7.ValueMember = "codigo"
        '
        'fraFiltros
        '
        Me.fraFiltros.Controls.Add(Me.SimpleButton5)
        Me.fraFiltros.Controls.Add(Me.GroupControl1)
        Me.fraFiltros.Controls.Add(Me.fraPeriodo)
        Me.fraFiltros.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFiltros.Location = New System.Drawing.Point(125, 0)
        Me.fraFiltros.Name = "fraFiltros"
        Me.fraFiltros.Size = New System.Drawing.Size(873, 73)
        Me.fraFiltros.TabIndex = 8
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(800, 2)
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
        Me.GroupControl1.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl1.Controls.Add(Me.radioStatus)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(413, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(387, 69)
        Me.GroupControl1.TabIndex = 19
        Me.GroupControl1.Text = "Status"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(163, 40)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.MailstatusBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(218, 24)
        Me.LookUpEdit1.TabIndex = 2
        '
        'radioStatus
        '
        Me.radioStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.radioStatus.Location = New System.Drawing.Point(2, 22)
        Me.radioStatus.Name = "radioStatus"
        Me.radioStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todos")})
        Me.radioStatus.Size = New System.Drawing.Size(155, 45)
        Me.radioStatus.TabIndex = 1
        '
        'fraPeriodo
        '
        Me.fraPeriodo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPeriodo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraPeriodo.AppearanceCaption.Options.UseFont = True
        Me.fraPeriodo.AppearanceCaption.Options.UseForeColor = True
        Me.fraPeriodo.Controls.Add(Me.dtFinal)
        Me.fraPeriodo.Controls.Add(Me.radioData)
        Me.fraPeriodo.Controls.Add(Me.LabelControl2)
        Me.fraPeriodo.Controls.Add(Me.dtInicio)
        Me.fraPeriodo.Controls.Add(Me.LabelControl1)
        Me.fraPeriodo.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraPeriodo.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraPeriodo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraPeriodo.Location = New System.Drawing.Point(2, 2)
        Me.fraPeriodo.Name = "fraPeriodo"
        Me.fraPeriodo.Size = New System.Drawing.Size(411, 69)
        Me.fraPeriodo.TabIndex = 18
        Me.fraPeriodo.Text = "Tudo"
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(310, 40)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinal.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinal.Size = New System.Drawing.Size(95, 24)
        Me.dtFinal.TabIndex = 16
        '
        'radioData
        '
        Me.radioData.Dock = System.Windows.Forms.DockStyle.Left
        Me.radioData.Location = New System.Drawing.Point(2, 22)
        Me.radioData.Name = "radioData"
        Me.radioData.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Criação"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Envio"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Tudo")})
        Me.radioData.Size = New System.Drawing.Size(201, 45)
        Me.radioData.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(310, 25)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "ATÉ:"
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(209, 40)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicio.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicio.Size = New System.Drawing.Size(95, 24)
        Me.dtInicio.TabIndex = 15
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(209, 25)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "DE:"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblFalha)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl2.Location = New System.Drawing.Point(125, 585)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(873, 76)
        Me.GroupControl2.TabIndex = 20
        Me.GroupControl2.Text = "Última Falha"
        '
        'lblFalha
        '
        Me.lblFalha.Appearance.Options.UseTextOptions = True
        Me.lblFalha.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFalha.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFalha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFalha.Location = New System.Drawing.Point(2, 22)
        Me.lblFalha.Name = "lblFalha"
        Me.lblFalha.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblFalha.Size = New System.Drawing.Size(869, 52)
        Me.lblFalha.TabIndex = 0
        '
        'frmPainelEnvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.fraFiltros)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmPainelEnvio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Painel de Controle (Envio de E-mails)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailpainelcontroleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailtipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailtextoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFiltros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFiltros.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPeriodo.ResumeLayout(False)
        Me.fraPeriodo.PerformLayout()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navCancelar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navDesmarcar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navMarcar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents fraFiltros As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents radioStatus As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraPeriodo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents radioData As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MailpainelcontroleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMail As SyteLio.dsMail
    Friend WithEvents colcod_usuariocria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_usuarioevento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_tipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldestinatario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcopia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtcria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtevento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhrevento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnome_cliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_proposta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_item As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MailstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DsLogin As SyteLio.dsLogin
    Friend WithEvents UsuariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MailtipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navEnviar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navDetalhe As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DsCadastros As SyteLio.dsCadastros
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblFalha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents MailtextoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
End Class
