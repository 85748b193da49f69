<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDigital
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDigital))
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblObs = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblNome = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DigitalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDigital = New SyteLio.dsDigital()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcoddoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.DigitaldocBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colorigem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.DigitalorigemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colchaveextensao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.DigitalextensaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnomearquivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navVisualizar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEmail = New DevExpress.XtraNavBar.NavBarItem()
        Me.navIncluirLote = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraOrdem = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.PdfViewer1 = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.fraDados = New DevExpress.XtraEditors.PanelControl()
        Me.pctDigital = New DevExpress.XtraEditors.PictureEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.ZoomTrackBarControl1 = New DevExpress.XtraEditors.ZoomTrackBarControl()
        Me.fraPreview = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDigital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitaldocBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalorigemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalextensaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraOrdem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraOrdem.SuspendLayout()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.fraDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDados.SuspendLayout()
        CType(Me.pctDigital.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.ZoomTrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZoomTrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPreview.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl3)
        Me.PanelControl6.Controls.Add(Me.GroupControl2)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(536, 70)
        Me.PanelControl6.TabIndex = 3
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.lblObs)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(402, 66)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Observações"
        '
        'lblObs
        '
        Me.lblObs.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObs.Appearance.Options.UseFont = True
        Me.lblObs.Appearance.Options.UseTextOptions = True
        Me.lblObs.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblObs.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblObs.Location = New System.Drawing.Point(2, 22)
        Me.lblObs.Name = "lblObs"
        Me.lblObs.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblObs.Size = New System.Drawing.Size(398, 42)
        Me.lblObs.TabIndex = 1
        Me.lblObs.Text = "lblObs"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblNome)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(130, 66)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Nome do Arquivo"
        '
        'lblNome
        '
        Me.lblNome.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.Appearance.Options.UseFont = True
        Me.lblNome.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblNome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNome.Location = New System.Drawing.Point(2, 22)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblNome.Size = New System.Drawing.Size(126, 42)
        Me.lblNome.TabIndex = 1
        Me.lblNome.Text = "lblNome"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.LabelControl2)
        Me.PanelControl5.Controls.Add(Me.LabelControl1)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(315, 70)
        Me.PanelControl5.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Location = New System.Drawing.Point(2, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(311, 36)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "LabelControl2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(311, 30)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "LabelControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DigitalBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 72)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(315, 588)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DigitalBindingSource
        '
        Me.DigitalBindingSource.DataMember = "digital"
        Me.DigitalBindingSource.DataSource = Me.DsDigital
        '
        'DsDigital
        '
        Me.DsDigital.DataSetName = "dsDigital"
        Me.DsDigital.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcoddoc, Me.coldescricao, Me.colorigem, Me.colchaveextensao, Me.coldata, Me.colnomearquivo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        '
        'colcoddoc
        '
        Me.colcoddoc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcoddoc.AppearanceCell.Options.UseFont = True
        Me.colcoddoc.AppearanceCell.Options.UseTextOptions = True
        Me.colcoddoc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcoddoc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcoddoc.AppearanceHeader.Options.UseTextOptions = True
        Me.colcoddoc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcoddoc.Caption = "Tipo de Documento"
        Me.colcoddoc.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcoddoc.FieldName = "coddoc"
        Me.colcoddoc.Name = "colcoddoc"
        Me.colcoddoc.OptionsColumn.AllowEdit = False
        Me.colcoddoc.OptionsColumn.AllowFocus = False
        Me.colcoddoc.Visible = True
        Me.colcoddoc.VisibleIndex = 0
        Me.colcoddoc.Width = 205
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Documento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.DigitaldocBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "chave"
        '
        'DigitaldocBindingSource
        '
        Me.DigitaldocBindingSource.DataMember = "digital_doc"
        Me.DigitaldocBindingSource.DataSource = Me.DsDigital
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Observações"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.Width = 169
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colorigem
        '
        Me.colorigem.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colorigem.AppearanceCell.Options.UseFont = True
        Me.colorigem.AppearanceCell.Options.UseTextOptions = True
        Me.colorigem.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colorigem.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colorigem.AppearanceHeader.Options.UseTextOptions = True
        Me.colorigem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colorigem.Caption = "Origem"
        Me.colorigem.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colorigem.FieldName = "origem"
        Me.colorigem.Name = "colorigem"
        Me.colorigem.OptionsColumn.AllowEdit = False
        Me.colorigem.OptionsColumn.AllowFocus = False
        Me.colorigem.Width = 177
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Origem do Documento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.DigitalorigemBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "chave"
        '
        'DigitalorigemBindingSource
        '
        Me.DigitalorigemBindingSource.DataMember = "digital_origem"
        Me.DigitalorigemBindingSource.DataSource = Me.DsDigital
        '
        'colchaveextensao
        '
        Me.colchaveextensao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colchaveextensao.AppearanceCell.Options.UseFont = True
        Me.colchaveextensao.AppearanceCell.Options.UseTextOptions = True
        Me.colchaveextensao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colchaveextensao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colchaveextensao.AppearanceHeader.Options.UseTextOptions = True
        Me.colchaveextensao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colchaveextensao.Caption = "Tipo de Arquivo"
        Me.colchaveextensao.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colchaveextensao.FieldName = "chaveextensao"
        Me.colchaveextensao.Name = "colchaveextensao"
        Me.colchaveextensao.OptionsColumn.AllowEdit = False
        Me.colchaveextensao.OptionsColumn.AllowFocus = False
        Me.colchaveextensao.Width = 100
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("programa", "Tipo de Arquivo", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.DigitalextensaoBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "programa"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "chave"
        '
        'DigitalextensaoBindingSource
        '
        Me.DigitalextensaoBindingSource.DataMember = "digital_extensao"
        Me.DigitalextensaoBindingSource.DataSource = Me.DsDigital
        '
        'coldata
        '
        Me.coldata.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldata.AppearanceCell.Options.UseFont = True
        Me.coldata.AppearanceCell.Options.UseTextOptions = True
        Me.coldata.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldata.AppearanceHeader.Options.UseTextOptions = True
        Me.coldata.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldata.Caption = "Data da Inclusão"
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowEdit = False
        Me.coldata.OptionsColumn.AllowFocus = False
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 1
        Me.coldata.Width = 92
        '
        'colnomearquivo
        '
        Me.colnomearquivo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnomearquivo.AppearanceCell.Options.UseFont = True
        Me.colnomearquivo.AppearanceCell.Options.UseTextOptions = True
        Me.colnomearquivo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnomearquivo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnomearquivo.AppearanceHeader.Options.UseTextOptions = True
        Me.colnomearquivo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnomearquivo.Caption = "Nome do Arquivo"
        Me.colnomearquivo.FieldName = "nomearquivo"
        Me.colnomearquivo.Name = "colnomearquivo"
        Me.colnomearquivo.Width = 57
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.NavBarControl1)
        Me.PanelControl3.Controls.Add(Me.fraOrdem)
        Me.PanelControl3.Controls.Add(Me.fraLayout)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(125, 662)
        Me.PanelControl3.TabIndex = 3
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navVisualizar, Me.navSair, Me.navExcluir, Me.navAlterar, Me.navIncluir, Me.navEmail, Me.navImprimir, Me.navIncluirLote})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 510)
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
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navVisualizar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEmail), New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluirLote), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navVisualizar
        '
        Me.navVisualizar.Appearance.Options.UseTextOptions = True
        Me.navVisualizar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navVisualizar.Caption = "Visualizar Arquivo"
        Me.navVisualizar.ImageOptions.SvgImage = CType(resources.GetObject("navVisualizar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navVisualizar.Name = "navVisualizar"
        Me.navVisualizar.Tag = "1010"
        '
        'navIncluir
        '
        Me.navIncluir.Appearance.Options.UseTextOptions = True
        Me.navIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navIncluir.Caption = "Incluir Novo"
        Me.navIncluir.ImageOptions.SvgImage = CType(resources.GetObject("navIncluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navIncluir.Name = "navIncluir"
        Me.navIncluir.Tag = "1020"
        '
        'navAlterar
        '
        Me.navAlterar.Appearance.Options.UseTextOptions = True
        Me.navAlterar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterar.Caption = "Alterar Descrição"
        Me.navAlterar.ImageOptions.SvgImage = CType(resources.GetObject("navAlterar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlterar.Name = "navAlterar"
        Me.navAlterar.Tag = "1030"
        '
        'navExcluir
        '
        Me.navExcluir.Appearance.Options.UseTextOptions = True
        Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluir.Caption = "Excluir Arquivo"
        Me.navExcluir.ImageOptions.SvgImage = CType(resources.GetObject("navExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExcluir.Name = "navExcluir"
        Me.navExcluir.Tag = "1040"
        '
        'navEmail
        '
        Me.navEmail.Appearance.Options.UseTextOptions = True
        Me.navEmail.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEmail.Caption = "Enviar por Email"
        Me.navEmail.ImageOptions.SvgImage = CType(resources.GetObject("navEmail.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEmail.Name = "navEmail"
        Me.navEmail.Tag = "1050"
        '
        'navIncluirLote
        '
        Me.navIncluirLote.Appearance.Options.UseTextOptions = True
        Me.navIncluirLote.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navIncluirLote.Caption = "Incluir Lote"
        Me.navIncluirLote.ImageOptions.SvgImage = CType(resources.GetObject("navIncluirLote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navIncluirLote.Name = "navIncluirLote"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        Me.navImprimir.Tag = "1060"
        Me.navImprimir.Visible = False
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'fraOrdem
        '
        Me.fraOrdem.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOrdem.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraOrdem.AppearanceCaption.Options.UseFont = True
        Me.fraOrdem.AppearanceCaption.Options.UseForeColor = True
        Me.fraOrdem.Controls.Add(Me.SimpleButton5)
        Me.fraOrdem.Controls.Add(Me.SimpleButton4)
        Me.fraOrdem.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraOrdem.Location = New System.Drawing.Point(2, 512)
        Me.fraOrdem.Name = "fraOrdem"
        Me.fraOrdem.Size = New System.Drawing.Size(121, 74)
        Me.fraOrdem.TabIndex = 22
        Me.fraOrdem.Text = "Ordem"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(60, 22)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(59, 50)
        Me.SimpleButton5.TabIndex = 14
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton4.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(2, 22)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(58, 50)
        Me.SimpleButton4.TabIndex = 15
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
        Me.fraLayout.Location = New System.Drawing.Point(2, 586)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(121, 74)
        Me.fraLayout.TabIndex = 10
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 1
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 0
        '
        'PdfViewer1
        '
        Me.PdfViewer1.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PdfViewer1.Appearance.Options.UseFont = True
        Me.PdfViewer1.DetachStreamAfterLoadComplete = True
        Me.PdfViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfViewer1.Location = New System.Drawing.Point(2, 2)
        Me.PdfViewer1.Name = "PdfViewer1"
        Me.PdfViewer1.NavigationPaneInitialVisibility = DevExpress.XtraPdfViewer.PdfNavigationPaneVisibility.Hidden
        Me.PdfViewer1.Size = New System.Drawing.Size(532, 560)
        Me.PdfViewer1.TabIndex = 4
        Me.PdfViewer1.ZoomMode = CType(2, DevExpress.XtraPdfViewer.PdfZoomMode)
        '
        'fraDados
        '
        Me.fraDados.Controls.Add(Me.GridControl1)
        Me.fraDados.Controls.Add(Me.PanelControl5)
        Me.fraDados.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraDados.Location = New System.Drawing.Point(125, 0)
        Me.fraDados.Name = "fraDados"
        Me.fraDados.Size = New System.Drawing.Size(319, 662)
        Me.fraDados.TabIndex = 31
        '
        'pctDigital
        '
        Me.pctDigital.Cursor = System.Windows.Forms.Cursors.Default
        Me.pctDigital.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pctDigital.Location = New System.Drawing.Point(2, 2)
        Me.pctDigital.Name = "pctDigital"
        Me.pctDigital.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.pctDigital.Properties.ShowScrollBars = True
        Me.pctDigital.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[True]
        Me.pctDigital.Size = New System.Drawing.Size(532, 560)
        Me.pctDigital.TabIndex = 3
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.PdfViewer1)
        Me.PanelControl4.Controls.Add(Me.pctDigital)
        Me.PanelControl4.Controls.Add(Me.ZoomTrackBarControl1)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(2, 72)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(536, 588)
        Me.PanelControl4.TabIndex = 32
        '
        'ZoomTrackBarControl1
        '
        Me.ZoomTrackBarControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ZoomTrackBarControl1.EditValue = 10
        Me.ZoomTrackBarControl1.Location = New System.Drawing.Point(2, 562)
        Me.ZoomTrackBarControl1.Name = "ZoomTrackBarControl1"
        Me.ZoomTrackBarControl1.Properties.Maximum = 200
        Me.ZoomTrackBarControl1.Properties.Middle = 100
        Me.ZoomTrackBarControl1.Size = New System.Drawing.Size(532, 24)
        Me.ZoomTrackBarControl1.TabIndex = 5
        Me.ZoomTrackBarControl1.Value = 10
        '
        'fraPreview
        '
        Me.fraPreview.Controls.Add(Me.PanelControl4)
        Me.fraPreview.Controls.Add(Me.PanelControl6)
        Me.fraPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraPreview.Location = New System.Drawing.Point(444, 0)
        Me.fraPreview.Name = "fraPreview"
        Me.fraPreview.Size = New System.Drawing.Size(540, 662)
        Me.fraPreview.TabIndex = 33
        '
        'frmDigital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.fraPreview)
        Me.Controls.Add(Me.fraDados)
        Me.Controls.Add(Me.PanelControl3)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmDigital"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Arquivo Digital"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDigital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitaldocBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalorigemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalextensaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOrdem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraOrdem.ResumeLayout(False)
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.fraDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDados.ResumeLayout(False)
        CType(Me.pctDigital.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.ZoomTrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZoomTrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPreview.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsDigital As dsDigital
    Friend WithEvents DigitalBindingSource As BindingSource
    Friend WithEvents colcoddoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colorigem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colchaveextensao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomearquivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DigitaldocBindingSource As BindingSource
    Friend WithEvents DigitalorigemBindingSource As BindingSource
    Friend WithEvents DigitalextensaoBindingSource As BindingSource
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navVisualizar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navIncluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents fraDados As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNome As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblObs As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraPreview As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pctDigital As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ZoomTrackBarControl1 As DevExpress.XtraEditors.ZoomTrackBarControl
    Friend WithEvents navEmail As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navIncluirLote As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraOrdem As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
End Class
