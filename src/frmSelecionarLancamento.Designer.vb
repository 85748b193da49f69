<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSelecionarLancamento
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
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelecionarLancamento))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ComcabecBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceiroSeguro = New SyteLio.dsFinanceiroSeguro()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_tipolanca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ComtipolancaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colqtd_comissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtproducao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colparcelacalculo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomissaotrab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtprevista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlprevisto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtrecebe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlrecebe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_produtor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrateio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlprevisto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlrecebido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComcabecBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComtipolancaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ComcabecBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3})
        Me.GridControl1.Size = New System.Drawing.Size(459, 624)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2, Me.GridView4})
        '
        'ComcabecBindingSource
        '
        Me.ComcabecBindingSource.DataMember = "com_cabec"
        Me.ComcabecBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'DsFinanceiroSeguro
        '
        Me.DsFinanceiroSeguro.DataSetName = "dsFinanceiroSeguro"
        Me.DsFinanceiroSeguro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_tipolanca, Me.colqtd_comissao, Me.coldtproducao, Me.colparcelacalculo, Me.colcomissaotrab})
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colcod_tipolanca
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 2
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsDetail.ShowDetailTabs = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'colcod_tipolanca
        '
        Me.colcod_tipolanca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipolanca.AppearanceCell.Options.UseFont = True
        Me.colcod_tipolanca.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_tipolanca.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_tipolanca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipolanca.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_tipolanca.AppearanceHeader.Options.UseFont = True
        Me.colcod_tipolanca.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_tipolanca.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_tipolanca.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_tipolanca.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_tipolanca.Caption = "Tipo"
        Me.colcod_tipolanca.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcod_tipolanca.FieldName = "cod_tipolanca"
        Me.colcod_tipolanca.Name = "colcod_tipolanca"
        Me.colcod_tipolanca.OptionsColumn.AllowEdit = False
        Me.colcod_tipolanca.OptionsColumn.AllowFocus = False
        Me.colcod_tipolanca.OptionsFilter.AllowAutoFilter = False
        Me.colcod_tipolanca.OptionsFilter.AllowFilter = False
        Me.colcod_tipolanca.Visible = True
        Me.colcod_tipolanca.VisibleIndex = 0
        Me.colcod_tipolanca.Width = 123
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.ComtipolancaBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'ComtipolancaBindingSource
        '
        Me.ComtipolancaBindingSource.DataMember = "com_tipolanca"
        Me.ComtipolancaBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'colqtd_comissao
        '
        Me.colqtd_comissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_comissao.AppearanceCell.Options.UseFont = True
        Me.colqtd_comissao.AppearanceCell.Options.UseTextOptions = True
        Me.colqtd_comissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_comissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_comissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_comissao.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colqtd_comissao.AppearanceHeader.Options.UseFont = True
        Me.colqtd_comissao.AppearanceHeader.Options.UseForeColor = True
        Me.colqtd_comissao.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtd_comissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_comissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_comissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_comissao.Caption = "Parcelas Comissão"
        Me.colqtd_comissao.DisplayFormat.FormatString = "n0"
        Me.colqtd_comissao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtd_comissao.FieldName = "qtd_comissao"
        Me.colqtd_comissao.Name = "colqtd_comissao"
        Me.colqtd_comissao.OptionsColumn.AllowEdit = False
        Me.colqtd_comissao.OptionsColumn.AllowFocus = False
        Me.colqtd_comissao.OptionsFilter.AllowAutoFilter = False
        Me.colqtd_comissao.OptionsFilter.AllowFilter = False
        Me.colqtd_comissao.Visible = True
        Me.colqtd_comissao.VisibleIndex = 1
        Me.colqtd_comissao.Width = 65
        '
        'coldtproducao
        '
        Me.coldtproducao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtproducao.AppearanceCell.Options.UseFont = True
        Me.coldtproducao.AppearanceCell.Options.UseTextOptions = True
        Me.coldtproducao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtproducao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtproducao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtproducao.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtproducao.AppearanceHeader.Options.UseFont = True
        Me.coldtproducao.AppearanceHeader.Options.UseForeColor = True
        Me.coldtproducao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtproducao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtproducao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtproducao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtproducao.Caption = "Data da Produção"
        Me.coldtproducao.DisplayFormat.FormatString = "d"
        Me.coldtproducao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtproducao.FieldName = "dtproducao"
        Me.coldtproducao.Name = "coldtproducao"
        Me.coldtproducao.OptionsColumn.AllowEdit = False
        Me.coldtproducao.OptionsColumn.AllowFocus = False
        Me.coldtproducao.OptionsFilter.AllowAutoFilter = False
        Me.coldtproducao.OptionsFilter.AllowFilter = False
        Me.coldtproducao.Visible = True
        Me.coldtproducao.VisibleIndex = 2
        Me.coldtproducao.Width = 78
        '
        'colparcelacalculo
        '
        Me.colparcelacalculo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparcelacalculo.AppearanceCell.Options.UseFont = True
        Me.colparcelacalculo.AppearanceCell.Options.UseTextOptions = True
        Me.colparcelacalculo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colparcelacalculo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparcelacalculo.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colparcelacalculo.AppearanceHeader.Options.UseFont = True
        Me.colparcelacalculo.AppearanceHeader.Options.UseForeColor = True
        Me.colparcelacalculo.AppearanceHeader.Options.UseTextOptions = True
        Me.colparcelacalculo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colparcelacalculo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colparcelacalculo.Caption = "Parcela Cálculo"
        Me.colparcelacalculo.DisplayFormat.FormatString = "n2"
        Me.colparcelacalculo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colparcelacalculo.FieldName = "parcelacalculo"
        Me.colparcelacalculo.Name = "colparcelacalculo"
        Me.colparcelacalculo.OptionsColumn.AllowEdit = False
        Me.colparcelacalculo.OptionsColumn.AllowFocus = False
        Me.colparcelacalculo.OptionsFilter.AllowAutoFilter = False
        Me.colparcelacalculo.OptionsFilter.AllowFilter = False
        Me.colparcelacalculo.Visible = True
        Me.colparcelacalculo.VisibleIndex = 3
        Me.colparcelacalculo.Width = 91
        '
        'colcomissaotrab
        '
        Me.colcomissaotrab.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissaotrab.AppearanceCell.Options.UseFont = True
        Me.colcomissaotrab.AppearanceCell.Options.UseTextOptions = True
        Me.colcomissaotrab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcomissaotrab.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissaotrab.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomissaotrab.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcomissaotrab.AppearanceHeader.Options.UseFont = True
        Me.colcomissaotrab.AppearanceHeader.Options.UseForeColor = True
        Me.colcomissaotrab.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomissaotrab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcomissaotrab.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissaotrab.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissaotrab.Caption = "% Comissão Trabalhada"
        Me.colcomissaotrab.DisplayFormat.FormatString = "n2"
        Me.colcomissaotrab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcomissaotrab.FieldName = "comissaotrab"
        Me.colcomissaotrab.Name = "colcomissaotrab"
        Me.colcomissaotrab.OptionsColumn.AllowEdit = False
        Me.colcomissaotrab.OptionsColumn.AllowFocus = False
        Me.colcomissaotrab.OptionsFilter.AllowAutoFilter = False
        Me.colcomissaotrab.OptionsFilter.AllowFilter = False
        Me.colcomissaotrab.Visible = True
        Me.colcomissaotrab.VisibleIndex = 4
        Me.colcomissaotrab.Width = 84
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "nome"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codprod"
        '
        'GridView2
        '
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnparcela, Me.colcod_status, Me.coldtprevista, Me.colvlprevisto, Me.coldtrecebe, Me.colvlrecebe})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsDetail.ShowDetailTabs = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 25
        '
        'colnparcela
        '
        Me.colnparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnparcela.AppearanceCell.Options.UseFont = True
        Me.colnparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colnparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnparcela.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colnparcela.AppearanceHeader.Options.UseFont = True
        Me.colnparcela.AppearanceHeader.Options.UseForeColor = True
        Me.colnparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colnparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnparcela.Caption = "Parcela"
        Me.colnparcela.DisplayFormat.FormatString = "n0"
        Me.colnparcela.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colnparcela.FieldName = "nparcela"
        Me.colnparcela.Name = "colnparcela"
        Me.colnparcela.OptionsColumn.AllowEdit = False
        Me.colnparcela.OptionsColumn.AllowFocus = False
        Me.colnparcela.OptionsFilter.AllowAutoFilter = False
        Me.colnparcela.OptionsFilter.AllowFilter = False
        Me.colnparcela.Visible = True
        Me.colnparcela.VisibleIndex = 0
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceCell.Options.UseFont = True
        Me.colcod_status.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_status.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_status.AppearanceHeader.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.AllowAutoFilter = False
        Me.colcod_status.OptionsFilter.AllowFilter = False
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 1
        '
        'coldtprevista
        '
        Me.coldtprevista.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtprevista.AppearanceCell.Options.UseFont = True
        Me.coldtprevista.AppearanceCell.Options.UseTextOptions = True
        Me.coldtprevista.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtprevista.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtprevista.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtprevista.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtprevista.AppearanceHeader.Options.UseFont = True
        Me.coldtprevista.AppearanceHeader.Options.UseForeColor = True
        Me.coldtprevista.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtprevista.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtprevista.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtprevista.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtprevista.Caption = "Previsão"
        Me.coldtprevista.DisplayFormat.FormatString = "d"
        Me.coldtprevista.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtprevista.FieldName = "dtprevista"
        Me.coldtprevista.Name = "coldtprevista"
        Me.coldtprevista.OptionsColumn.AllowEdit = False
        Me.coldtprevista.OptionsColumn.AllowFocus = False
        Me.coldtprevista.OptionsFilter.AllowAutoFilter = False
        Me.coldtprevista.OptionsFilter.AllowFilter = False
        Me.coldtprevista.Visible = True
        Me.coldtprevista.VisibleIndex = 2
        '
        'colvlprevisto
        '
        Me.colvlprevisto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto.AppearanceCell.Options.UseFont = True
        Me.colvlprevisto.AppearanceCell.Options.UseTextOptions = True
        Me.colvlprevisto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlprevisto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlprevisto.AppearanceHeader.Options.UseFont = True
        Me.colvlprevisto.AppearanceHeader.Options.UseForeColor = True
        Me.colvlprevisto.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlprevisto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlprevisto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlprevisto.Caption = "Valor Previsto"
        Me.colvlprevisto.DisplayFormat.FormatString = "n2"
        Me.colvlprevisto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlprevisto.FieldName = "vlprevisto"
        Me.colvlprevisto.Name = "colvlprevisto"
        Me.colvlprevisto.OptionsColumn.AllowEdit = False
        Me.colvlprevisto.OptionsColumn.AllowFocus = False
        Me.colvlprevisto.OptionsFilter.AllowAutoFilter = False
        Me.colvlprevisto.OptionsFilter.AllowFilter = False
        Me.colvlprevisto.Visible = True
        Me.colvlprevisto.VisibleIndex = 3
        '
        'coldtrecebe
        '
        Me.coldtrecebe.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtrecebe.AppearanceCell.Options.UseFont = True
        Me.coldtrecebe.AppearanceCell.Options.UseTextOptions = True
        Me.coldtrecebe.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtrecebe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtrecebe.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtrecebe.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.coldtrecebe.AppearanceHeader.Options.UseFont = True
        Me.coldtrecebe.AppearanceHeader.Options.UseForeColor = True
        Me.coldtrecebe.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtrecebe.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtrecebe.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtrecebe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtrecebe.Caption = "Recebimento"
        Me.coldtrecebe.DisplayFormat.FormatString = "d"
        Me.coldtrecebe.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtrecebe.FieldName = "dtrecebe"
        Me.coldtrecebe.Name = "coldtrecebe"
        Me.coldtrecebe.OptionsColumn.AllowEdit = False
        Me.coldtrecebe.OptionsColumn.AllowFocus = False
        Me.coldtrecebe.OptionsFilter.AllowAutoFilter = False
        Me.coldtrecebe.OptionsFilter.AllowFilter = False
        Me.coldtrecebe.Visible = True
        Me.coldtrecebe.VisibleIndex = 4
        '
        'colvlrecebe
        '
        Me.colvlrecebe.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebe.AppearanceCell.Options.UseFont = True
        Me.colvlrecebe.AppearanceCell.Options.UseTextOptions = True
        Me.colvlrecebe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlrecebe.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebe.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlrecebe.AppearanceHeader.Options.UseFont = True
        Me.colvlrecebe.AppearanceHeader.Options.UseForeColor = True
        Me.colvlrecebe.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlrecebe.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlrecebe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlrecebe.Caption = "Valor Recebido"
        Me.colvlrecebe.DisplayFormat.FormatString = "n2"
        Me.colvlrecebe.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlrecebe.FieldName = "vlrecebe"
        Me.colvlrecebe.Name = "colvlrecebe"
        Me.colvlrecebe.OptionsColumn.AllowEdit = False
        Me.colvlrecebe.OptionsColumn.AllowFocus = False
        Me.colvlrecebe.OptionsFilter.AllowAutoFilter = False
        Me.colvlrecebe.OptionsFilter.AllowFilter = False
        Me.colvlrecebe.Visible = True
        Me.colvlrecebe.VisibleIndex = 5
        '
        'GridView4
        '
        Me.GridView4.ColumnPanelRowHeight = 40
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_produtor, Me.colrateio, Me.colvlprevisto1, Me.colvlrecebido})
        Me.GridView4.GridControl = Me.GridControl1
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsDetail.ShowDetailTabs = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 25
        '
        'colcod_produtor
        '
        Me.colcod_produtor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produtor.AppearanceCell.Options.UseFont = True
        Me.colcod_produtor.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produtor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_produtor.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_produtor.AppearanceHeader.Options.UseFont = True
        Me.colcod_produtor.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_produtor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_produtor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_produtor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_produtor.Caption = "Produtor"
        Me.colcod_produtor.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_produtor.FieldName = "cod_produtor"
        Me.colcod_produtor.Name = "colcod_produtor"
        Me.colcod_produtor.OptionsColumn.AllowEdit = False
        Me.colcod_produtor.OptionsColumn.AllowFocus = False
        Me.colcod_produtor.OptionsFilter.AllowAutoFilter = False
        Me.colcod_produtor.OptionsFilter.AllowFilter = False
        Me.colcod_produtor.Visible = True
        Me.colcod_produtor.VisibleIndex = 0
        '
        'colrateio
        '
        Me.colrateio.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrateio.AppearanceCell.Options.UseFont = True
        Me.colrateio.AppearanceCell.Options.UseTextOptions = True
        Me.colrateio.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrateio.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrateio.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrateio.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colrateio.AppearanceHeader.Options.UseFont = True
        Me.colrateio.AppearanceHeader.Options.UseForeColor = True
        Me.colrateio.AppearanceHeader.Options.UseTextOptions = True
        Me.colrateio.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrateio.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrateio.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrateio.Caption = "% de Rateio"
        Me.colrateio.DisplayFormat.FormatString = "n2"
        Me.colrateio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colrateio.FieldName = "rateio"
        Me.colrateio.Name = "colrateio"
        Me.colrateio.OptionsColumn.AllowEdit = False
        Me.colrateio.OptionsColumn.AllowFocus = False
        Me.colrateio.OptionsFilter.AllowAutoFilter = False
        Me.colrateio.OptionsFilter.AllowFilter = False
        Me.colrateio.Visible = True
        Me.colrateio.VisibleIndex = 1
        '
        'colvlprevisto1
        '
        Me.colvlprevisto1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto1.AppearanceCell.Options.UseFont = True
        Me.colvlprevisto1.AppearanceCell.Options.UseTextOptions = True
        Me.colvlprevisto1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlprevisto1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlprevisto1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlprevisto1.AppearanceHeader.Options.UseFont = True
        Me.colvlprevisto1.AppearanceHeader.Options.UseForeColor = True
        Me.colvlprevisto1.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlprevisto1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlprevisto1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlprevisto1.Caption = "Valor Previsto"
        Me.colvlprevisto1.DisplayFormat.FormatString = "n2"
        Me.colvlprevisto1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlprevisto1.FieldName = "vlprevisto"
        Me.colvlprevisto1.Name = "colvlprevisto1"
        Me.colvlprevisto1.OptionsColumn.AllowEdit = False
        Me.colvlprevisto1.OptionsColumn.AllowFocus = False
        Me.colvlprevisto1.OptionsFilter.AllowAutoFilter = False
        Me.colvlprevisto1.OptionsFilter.AllowFilter = False
        Me.colvlprevisto1.Visible = True
        Me.colvlprevisto1.VisibleIndex = 2
        '
        'colvlrecebido
        '
        Me.colvlrecebido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebido.AppearanceCell.Options.UseFont = True
        Me.colvlrecebido.AppearanceCell.Options.UseTextOptions = True
        Me.colvlrecebido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlrecebido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebido.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvlrecebido.AppearanceHeader.Options.UseFont = True
        Me.colvlrecebido.AppearanceHeader.Options.UseForeColor = True
        Me.colvlrecebido.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlrecebido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlrecebido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlrecebido.Caption = "Valor Recebido"
        Me.colvlrecebido.DisplayFormat.FormatString = "n2"
        Me.colvlrecebido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlrecebido.FieldName = "vlrecebido"
        Me.colvlrecebido.Name = "colvlrecebido"
        Me.colvlrecebido.OptionsColumn.AllowEdit = False
        Me.colvlrecebido.OptionsColumn.AllowFocus = False
        Me.colvlrecebido.OptionsFilter.AllowAutoFilter = False
        Me.colvlrecebido.OptionsFilter.AllowFilter = False
        Me.colvlrecebido.Visible = True
        Me.colvlrecebido.VisibleIndex = 3
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSelecionar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 624)
        Me.NavBarControl1.TabIndex = 24
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSelecionar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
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
        Me.navSelecionar.Caption = "Selecionar"
        Me.navSelecionar.ImageOptions.SvgImage = CType(resources.GetObject("navSelecionar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSelecionar.Name = "navSelecionar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmSelecionarLancamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 624)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmSelecionarLancamento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selecionar Lançamento"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComcabecBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComtipolancaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents coldtprevista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlprevisto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtrecebe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlrecebe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_produtor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colrateio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlprevisto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlrecebido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_tipolanca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colqtd_comissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtproducao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparcelacalculo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomissaotrab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsFinanceiroSeguro As SyteLio.dsFinanceiroSeguro
    Friend WithEvents ComcabecBindingSource As BindingSource
    Friend WithEvents ComtipolancaBindingSource As BindingSource
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSelecionar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
End Class
