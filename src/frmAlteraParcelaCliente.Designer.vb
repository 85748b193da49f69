<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlteraParcelaCliente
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
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlteraParcelaCliente))
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ComstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceiroSeguro = New SyteLio.dsFinanceiroSeguro()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SegparcelasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.coldtprevista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colvlprevisto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.coldtrecebe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navReorganizar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navValores = New DevExpress.XtraNavBar.NavBarItem()
        Me.navLiquidar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAberto = New DevExpress.XtraNavBar.NavBarItem()
        Me.navRecibo = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegparcelasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceCell.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_status.AppearanceHeader.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsFilter.AllowAutoFilter = False
        Me.colcod_status.OptionsFilter.AllowFilter = False
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 4
        Me.colcod_status.Width = 204
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ComstatusBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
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
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SegparcelasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemCalcEdit1, Me.RepositoryItemSpinEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(609, 616)
        Me.GridControl1.TabIndex = 29
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SegparcelasBindingSource
        '
        Me.SegparcelasBindingSource.DataMember = "seg_parcelas"
        Me.SegparcelasBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnparcela, Me.coldtprevista, Me.colvlprevisto, Me.coldtrecebe, Me.colcod_status})
        GridFormatRule2.Column = Me.colcod_status
        GridFormatRule2.ColumnApplyTo = Me.colcod_status
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 3
        GridFormatRule2.Rule = FormatConditionRuleValue1
        GridFormatRule3.Column = Me.colcod_status
        GridFormatRule3.ColumnApplyTo = Me.colcod_status
        GridFormatRule3.Name = "Format1"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Green
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = 2
        GridFormatRule3.Rule = FormatConditionRuleValue2
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        '
        'colnparcela
        '
        Me.colnparcela.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnparcela.AppearanceCell.Options.UseFont = True
        Me.colnparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colnparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colnparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnparcela.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colnparcela.AppearanceHeader.Options.UseFont = True
        Me.colnparcela.AppearanceHeader.Options.UseForeColor = True
        Me.colnparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colnparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colnparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnparcela.Caption = "N°"
        Me.colnparcela.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colnparcela.FieldName = "nparcela"
        Me.colnparcela.Name = "colnparcela"
        Me.colnparcela.OptionsFilter.AllowAutoFilter = False
        Me.colnparcela.OptionsFilter.AllowFilter = False
        Me.colnparcela.Visible = True
        Me.colnparcela.VisibleIndex = 0
        Me.colnparcela.Width = 52
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, SerializableAppearanceObject4, SerializableAppearanceObject5, SerializableAppearanceObject6, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.EditFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemSpinEdit1.MaxLength = 3
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'coldtprevista
        '
        Me.coldtprevista.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtprevista.AppearanceCell.Options.UseFont = True
        Me.coldtprevista.AppearanceCell.Options.UseTextOptions = True
        Me.coldtprevista.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldtprevista.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtprevista.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtprevista.AppearanceHeader.Options.UseFont = True
        Me.coldtprevista.AppearanceHeader.Options.UseForeColor = True
        Me.coldtprevista.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtprevista.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldtprevista.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtprevista.Caption = "Vencimento"
        Me.coldtprevista.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.coldtprevista.DisplayFormat.FormatString = "d"
        Me.coldtprevista.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtprevista.FieldName = "dtvencimento"
        Me.coldtprevista.Name = "coldtprevista"
        Me.coldtprevista.OptionsFilter.AllowAutoFilter = False
        Me.coldtprevista.OptionsFilter.AllowFilter = False
        Me.coldtprevista.Visible = True
        Me.coldtprevista.VisibleIndex = 1
        Me.coldtprevista.Width = 135
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'colvlprevisto
        '
        Me.colvlprevisto.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto.AppearanceCell.Options.UseFont = True
        Me.colvlprevisto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlprevisto.AppearanceHeader.Options.UseFont = True
        Me.colvlprevisto.AppearanceHeader.Options.UseForeColor = True
        Me.colvlprevisto.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlprevisto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlprevisto.Caption = "Valor"
        Me.colvlprevisto.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvlprevisto.DisplayFormat.FormatString = "n2"
        Me.colvlprevisto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlprevisto.FieldName = "valor"
        Me.colvlprevisto.Name = "colvlprevisto"
        Me.colvlprevisto.OptionsFilter.AllowAutoFilter = False
        Me.colvlprevisto.OptionsFilter.AllowFilter = False
        Me.colvlprevisto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.colvlprevisto.Visible = True
        Me.colvlprevisto.VisibleIndex = 2
        Me.colvlprevisto.Width = 119
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, SerializableAppearanceObject8, SerializableAppearanceObject9, SerializableAppearanceObject10, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n3"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'coldtrecebe
        '
        Me.coldtrecebe.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtrecebe.AppearanceCell.Options.UseFont = True
        Me.coldtrecebe.AppearanceCell.Options.UseTextOptions = True
        Me.coldtrecebe.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldtrecebe.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtrecebe.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtrecebe.AppearanceHeader.Options.UseFont = True
        Me.coldtrecebe.AppearanceHeader.Options.UseForeColor = True
        Me.coldtrecebe.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtrecebe.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coldtrecebe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtrecebe.Caption = "Data do Pagamento"
        Me.coldtrecebe.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.coldtrecebe.DisplayFormat.FormatString = "d"
        Me.coldtrecebe.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtrecebe.FieldName = "dtpagamento"
        Me.coldtrecebe.Name = "coldtrecebe"
        Me.coldtrecebe.OptionsFilter.AllowAutoFilter = False
        Me.coldtrecebe.OptionsFilter.AllowFilter = False
        Me.coldtrecebe.Visible = True
        Me.coldtrecebe.VisibleIndex = 3
        Me.coldtrecebe.Width = 131
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSelecionar, Me.navReorganizar, Me.navValores, Me.navLiquidar, Me.navAberto, Me.navRecibo})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 616)
        Me.NavBarControl1.TabIndex = 28
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSelecionar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navReorganizar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navValores), New DevExpress.XtraNavBar.NavBarItemLink(Me.navLiquidar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAberto), New DevExpress.XtraNavBar.NavBarItemLink(Me.navRecibo), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSelecionar
        '
        Me.navSelecionar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navSelecionar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navSelecionar.Appearance.Options.UseFont = True
        Me.navSelecionar.Appearance.Options.UseForeColor = True
        Me.navSelecionar.Appearance.Options.UseTextOptions = True
        Me.navSelecionar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSelecionar.Caption = "Confirma"
        Me.navSelecionar.ImageOptions.SvgImage = CType(resources.GetObject("navSelecionar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSelecionar.Name = "navSelecionar"
        '
        'navReorganizar
        '
        Me.navReorganizar.Appearance.Options.UseTextOptions = True
        Me.navReorganizar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navReorganizar.Caption = "Reorganizar Parcelas"
        Me.navReorganizar.ImageOptions.SvgImage = CType(resources.GetObject("navReorganizar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navReorganizar.Name = "navReorganizar"
        '
        'navValores
        '
        Me.navValores.Appearance.Options.UseTextOptions = True
        Me.navValores.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navValores.Caption = "Padronizar Valores"
        Me.navValores.ImageOptions.SvgImage = CType(resources.GetObject("navValores.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navValores.Name = "navValores"
        '
        'navLiquidar
        '
        Me.navLiquidar.Appearance.Options.UseTextOptions = True
        Me.navLiquidar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navLiquidar.Caption = "Liquidar Todas"
        Me.navLiquidar.ImageOptions.SvgImage = CType(resources.GetObject("navLiquidar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLiquidar.Name = "navLiquidar"
        '
        'navAberto
        '
        Me.navAberto.Appearance.Options.UseTextOptions = True
        Me.navAberto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAberto.Caption = "Todas em Aberto"
        Me.navAberto.ImageOptions.SvgImage = CType(resources.GetObject("navAberto.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAberto.Name = "navAberto"
        '
        'navRecibo
        '
        Me.navRecibo.Appearance.Options.UseTextOptions = True
        Me.navRecibo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navRecibo.Caption = "Recibo"
        Me.navRecibo.ImageOptions.SvgImage = CType(resources.GetObject("navRecibo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navRecibo.Name = "navRecibo"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Cancela"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmAlteraParcelaCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 616)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmAlteraParcelaCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Altera Parcelas do Cliente"
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegparcelasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtprevista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colvlprevisto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents coldtrecebe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSelecionar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents SegparcelasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFinanceiroSeguro As SyteLio.dsFinanceiroSeguro
    Friend WithEvents ComstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents navReorganizar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navValores As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navLiquidar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAberto As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navRecibo As DevExpress.XtraNavBar.NavBarItem
End Class
