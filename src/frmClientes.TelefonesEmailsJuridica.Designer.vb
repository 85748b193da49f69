Partial Class frmClientes
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientes))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.GridColumn15.Caption = "Padrão"
        Me.GridColumn15.FieldName = "padrao"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn15.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn15.OptionsFilter.AllowFilter = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 45
        Me.GridColumn16.Caption = "Tipo"
        Me.GridColumn16.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.GridColumn16.FieldName = "codtipoendereco"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowFocus = False
        Me.GridColumn16.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn16.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn16.OptionsFilter.AllowFilter = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 95
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Endereço", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.AenderecoBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'AenderecoBindingSource
        '
        Me.AenderecoBindingSource.DataMember = "a_endereco"
        Me.AenderecoBindingSource.DataSource = Me.DsComunicacao
        '
        'DsComunicacao
        '
        Me.DsComunicacao.DataSetName = "dsComunicacao"
        Me.DsComunicacao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Endereço"
        Me.GridColumn17.FieldName = "endereco"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowFocus = False
        Me.GridColumn17.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn17.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn17.OptionsFilter.AllowFilter = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 2
        Me.GridColumn17.Width = 331
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Bairro"
        Me.GridColumn18.FieldName = "bairro"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowFocus = False
        Me.GridColumn18.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn18.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn18.OptionsFilter.AllowFilter = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        Me.GridColumn18.Width = 136
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Cidade"
        Me.GridColumn19.FieldName = "cidade"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.AllowFocus = False
        Me.GridColumn19.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn19.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn19.OptionsFilter.AllowFilter = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        Me.GridColumn19.Width = 112
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "UF"
        Me.GridColumn20.FieldName = "estado"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.AllowFocus = False
        Me.GridColumn20.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn20.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn20.OptionsFilter.AllowFilter = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 5
        Me.GridColumn20.Width = 29
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "CEP"
        Me.GridColumn21.FieldName = "cep"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.AllowFocus = False
        Me.GridColumn21.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn21.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn21.OptionsFilter.AllowFilter = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 6
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Chave"
        Me.GridColumn2.FieldName = "chave"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.SimpleButton17)
        Me.PanelControl8.Controls.Add(Me.SimpleButton2)
        Me.PanelControl8.Controls.Add(Me.SimpleButton3)
        Me.PanelControl8.Controls.Add(Me.SimpleButton4)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl8.Location = New System.Drawing.Point(0, 128)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(835, 40)
        Me.PanelControl8.TabIndex = 8
        '
        'SimpleButton17
        '
        Me.SimpleButton17.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton17.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton17.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton17.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton17.Location = New System.Drawing.Point(110, 2)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton17.TabIndex = 6
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(74, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton2.TabIndex = 5
        Me.SimpleButton2.ToolTip = "Excluir"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(38, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton3.TabIndex = 4
        Me.SimpleButton3.ToolTip = "Alterar"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton4.TabIndex = 3
        Me.SimpleButton4.ToolTip = "Incluir"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.GridControl1)
        Me.XtraTabPage6.Controls.Add(Me.PanelControl12)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(835, 168)
        Me.XtraTabPage6.Text = "Telefones"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ClientesfonesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(835, 128)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ClientesfonesBindingSource
        '
        Me.ClientesfonesBindingSource.DataMember = "clientes_fones"
        Me.ClientesfonesBindingSource.DataSource = Me.DsCliente
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodtipofone, Me.colfone, Me.colobs, Me.GridColumn4})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcodtipofone
        '
        Me.colcodtipofone.Caption = "Tipo"
        Me.colcodtipofone.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcodtipofone.FieldName = "codtipofone"
        Me.colcodtipofone.Name = "colcodtipofone"
        Me.colcodtipofone.OptionsColumn.AllowEdit = False
        Me.colcodtipofone.OptionsColumn.AllowFocus = False
        Me.colcodtipofone.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodtipofone.OptionsFilter.AllowAutoFilter = False
        Me.colcodtipofone.OptionsFilter.AllowFilter = False
        Me.colcodtipofone.Visible = True
        Me.colcodtipofone.VisibleIndex = 0
        Me.colcodtipofone.Width = 146
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Telefone", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.AfoneBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'AfoneBindingSource
        '
        Me.AfoneBindingSource.DataMember = "a_fone"
        Me.AfoneBindingSource.DataSource = Me.DsComunicacao
        '
        'colfone
        '
        Me.colfone.Caption = "Número"
        Me.colfone.FieldName = "fone"
        Me.colfone.Name = "colfone"
        Me.colfone.OptionsColumn.AllowEdit = False
        Me.colfone.OptionsColumn.AllowFocus = False
        Me.colfone.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colfone.OptionsFilter.AllowAutoFilter = False
        Me.colfone.OptionsFilter.AllowFilter = False
        Me.colfone.Visible = True
        Me.colfone.VisibleIndex = 1
        Me.colfone.Width = 260
        '
        'colobs
        '
        Me.colobs.Caption = "Observações"
        Me.colobs.FieldName = "obs"
        Me.colobs.Name = "colobs"
        Me.colobs.OptionsColumn.AllowEdit = False
        Me.colobs.OptionsColumn.AllowFocus = False
        Me.colobs.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colobs.OptionsFilter.AllowAutoFilter = False
        Me.colobs.OptionsFilter.AllowFilter = False
        Me.colobs.Visible = True
        Me.colobs.VisibleIndex = 2
        Me.colobs.Width = 456
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Chave"
        Me.GridColumn4.FieldName = "chave"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn4.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn4.OptionsFilter.AllowFilter = False
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.SimpleButton18)
        Me.PanelControl12.Controls.Add(Me.SimpleButton11)
        Me.PanelControl12.Controls.Add(Me.SimpleButton12)
        Me.PanelControl12.Controls.Add(Me.SimpleButton13)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl12.Location = New System.Drawing.Point(0, 128)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(835, 40)
        Me.PanelControl12.TabIndex = 10
        '
        'SimpleButton18
        '
        Me.SimpleButton18.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton18.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton18.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton18.Location = New System.Drawing.Point(771, 2)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(62, 36)
        Me.SimpleButton18.TabIndex = 25
        Me.SimpleButton18.Text = "Usar"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton11.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton11.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton11.Location = New System.Drawing.Point(74, 2)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton11.TabIndex = 9
        Me.SimpleButton11.ToolTip = "Excluir"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton12.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton12.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton12.Location = New System.Drawing.Point(38, 2)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton12.TabIndex = 8
        Me.SimpleButton12.ToolTip = "Alterar"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton13.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton13.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton13.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton13.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton13.TabIndex = 7
        Me.SimpleButton13.ToolTip = "Incluir"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.GridControl5)
        Me.XtraTabPage7.Controls.Add(Me.PanelControl13)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(835, 168)
        Me.XtraTabPage7.Text = "Emails"
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.ClientesinternetBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 0)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit5})
        Me.GridControl5.Size = New System.Drawing.Size(835, 128)
        Me.GridControl5.TabIndex = 10
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'ClientesinternetBindingSource
        '
        Me.ClientesinternetBindingSource.DataMember = "clientes_internet"
        Me.ClientesinternetBindingSource.DataSource = Me.DsCliente
        '
        'GridView5
        '
        Me.GridView5.ColumnPanelRowHeight = 30
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodtipointernet, Me.colinternet, Me.colobs1, Me.GridColumn3})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colcodtipointernet
        '
        Me.colcodtipointernet.Caption = "Tipo"
        Me.colcodtipointernet.ColumnEdit = Me.RepositoryItemLookUpEdit5
        Me.colcodtipointernet.FieldName = "codtipointernet"
        Me.colcodtipointernet.Name = "colcodtipointernet"
        Me.colcodtipointernet.OptionsColumn.AllowEdit = False
        Me.colcodtipointernet.OptionsColumn.AllowFocus = False
        Me.colcodtipointernet.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodtipointernet.OptionsFilter.AllowAutoFilter = False
        Me.colcodtipointernet.OptionsFilter.AllowFilter = False
        Me.colcodtipointernet.Visible = True
        Me.colcodtipointernet.VisibleIndex = 0
        Me.colcodtipointernet.Width = 95
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Telefone", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit5.DataSource = Me.AinternetBindingSource
        Me.RepositoryItemLookUpEdit5.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.ValueMember = "codigo"
        '
        'AinternetBindingSource
        '
        Me.AinternetBindingSource.DataMember = "a_internet"
        Me.AinternetBindingSource.DataSource = Me.DsComunicacao
        '
        'colinternet
        '
        Me.colinternet.Caption = "Endereço Eletrônico"
        Me.colinternet.FieldName = "internet"
        Me.colinternet.Name = "colinternet"
        Me.colinternet.OptionsColumn.AllowEdit = False
        Me.colinternet.OptionsColumn.AllowFocus = False
        Me.colinternet.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colinternet.OptionsFilter.AllowAutoFilter = False
        Me.colinternet.OptionsFilter.AllowFilter = False
        Me.colinternet.Visible = True
        Me.colinternet.VisibleIndex = 1
        Me.colinternet.Width = 354
        '
        'colobs1
        '
        Me.colobs1.Caption = "Observações"
        Me.colobs1.FieldName = "obs"
        Me.colobs1.Name = "colobs1"
        Me.colobs1.OptionsColumn.AllowEdit = False
        Me.colobs1.OptionsColumn.AllowFocus = False
        Me.colobs1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colobs1.OptionsFilter.AllowAutoFilter = False
        Me.colobs1.OptionsFilter.AllowFilter = False
        Me.colobs1.Visible = True
        Me.colobs1.VisibleIndex = 2
        Me.colobs1.Width = 368
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Chave"
        Me.GridColumn3.FieldName = "chave"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn3.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.SimpleButton1)
        Me.PanelControl13.Controls.Add(Me.SimpleButton14)
        Me.PanelControl13.Controls.Add(Me.SimpleButton15)
        Me.PanelControl13.Controls.Add(Me.SimpleButton16)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl13.Location = New System.Drawing.Point(0, 128)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(835, 40)
        Me.PanelControl13.TabIndex = 12
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(771, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(62, 36)
        Me.SimpleButton1.TabIndex = 24
        Me.SimpleButton1.Text = "Usar"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton14.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton14.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton14.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton14.Location = New System.Drawing.Point(74, 2)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton14.TabIndex = 13
        Me.SimpleButton14.ToolTip = "Excluir"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton15.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton15.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton15.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton15.Location = New System.Drawing.Point(38, 2)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton15.TabIndex = 12
        Me.SimpleButton15.ToolTip = "Alterar"
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton16.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton16.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton16.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton16.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton16.TabIndex = 11
        Me.SimpleButton16.ToolTip = "Incluir"
        '
        'GroupControl28
        '
        Me.GroupControl28.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl28.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl28.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GroupControl28.AppearanceCaption.Options.UseFont = True
        Me.GroupControl28.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl28.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.GroupControl28.Controls.Add(Me.GroupControl9)
        Me.GroupControl28.Controls.Add(Me.GroupControl31)
        Me.GroupControl28.Controls.Add(Me.GroupControl32)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl28.Location = New System.Drawing.Point(0, 383)
        Me.GroupControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(862, 53)
        Me.GroupControl28.TabIndex = 4
        Me.GroupControl28.Text = "@"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.TextEdit11)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(438, 1)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(401, 50)
        Me.GroupControl9.TabIndex = 3
        Me.GroupControl9.Text = "Email para Comunicação Automática"
        '
        'TextEdit11
        '
        Me.TextEdit11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceCliente, "email", True))
        Me.TextEdit11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit11.EnterMoveNextControl = True
        Me.TextEdit11.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Mask.EditMask = "[_.a-z0-9-]+@[-.a-zA-Z0-9]+(\.[-.a-zA-Z0-9]+)*\.(com|edu|info|gov|int|mil|net|org|b" &
    "iz|name|museum|coop|aero|pro|tv|[a-zA-Z]{2})"
        Me.TextEdit11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TextEdit11.Properties.MaxLength = 50
        Me.TextEdit11.Size = New System.Drawing.Size(397, 24)
        Me.TextEdit11.TabIndex = 4
        '
        'GroupControl31
        '
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl31.Controls.Add(Me.txtFoneSMS)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(288, 1)
        Me.GroupControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(150, 50)
        Me.GroupControl31.TabIndex = 1
        Me.GroupControl31.Text = "Celular Padrão"
        '
        'txtFoneSMS
        '
        Me.txtFoneSMS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceCliente, "fonesms", True))
        Me.txtFoneSMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoneSMS.EditValue = ""
        Me.txtFoneSMS.EnterMoveNextControl = True
        Me.txtFoneSMS.Location = New System.Drawing.Point(2, 22)
        Me.txtFoneSMS.Name = "txtFoneSMS"
        Me.txtFoneSMS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoneSMS.Properties.Appearance.Options.UseFont = True
        Me.txtFoneSMS.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFoneSMS.Properties.Mask.EditMask = "\([1-9]{2}\)\ [1-9][0-9]{3,4}\-[0-9]{4}"
        Me.txtFoneSMS.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtFoneSMS.Properties.MaxLength = 20
        Me.txtFoneSMS.Size = New System.Drawing.Size(146, 24)
        Me.txtFoneSMS.TabIndex = 2
        '
        'GroupControl32
        '
        Me.GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl32.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl32.AppearanceCaption.Options.UseFont = True
        Me.GroupControl32.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl32.Controls.Add(Me.TextEdit2)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(2, 1)
        Me.GroupControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(286, 50)
        Me.GroupControl32.TabIndex = 11
        Me.GroupControl32.Text = "Apelido (Comunicações por E-mail)"
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceCliente, "apelidocliente", True))
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit2.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.MaxLength = 30
        Me.TextEdit2.Size = New System.Drawing.Size(282, 24)
        Me.TextEdit2.TabIndex = 12
        '
        'fraJuridica
        '
        Me.fraJuridica.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraJuridica.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraJuridica.AppearanceCaption.Options.UseFont = True
        Me.fraJuridica.AppearanceCaption.Options.UseForeColor = True
        Me.fraJuridica.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.fraJuridica.Controls.Add(Me.PanelControl6)
        Me.fraJuridica.Controls.Add(Me.PanelControl7)
        Me.fraJuridica.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraJuridica.Location = New System.Drawing.Point(0, 275)
        Me.fraJuridica.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraJuridica.Name = "fraJuridica"
        Me.fraJuridica.Size = New System.Drawing.Size(862, 108)
        Me.fraJuridica.TabIndex = 3
        Me.fraJuridica.Text = "Dados Gerais"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl26)
        Me.PanelControl6.Controls.Add(Me.GroupControl27)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(2, 53)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(837, 53)
        Me.PanelControl6.TabIndex = 2
        '
        'GroupControl26
        '
        Me.GroupControl26.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl26.AppearanceCaption.Options.UseFont = True
        Me.GroupControl26.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl26.Controls.Add(Me.TextEdit9)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl26.Location = New System.Drawing.Point(436, 2)
        Me.GroupControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(399, 49)
        Me.GroupControl26.TabIndex = 5
        Me.GroupControl26.Text = "Contato/Responsável"
        '
        'TextEdit9
        '
        Me.TextEdit9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceCliente, "contato", True))
        Me.TextEdit9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit9.EnterMoveNextControl = True
        Me.TextEdit9.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit9.Properties.MaxLength = 50
        Me.TextEdit9.Size = New System.Drawing.Size(395, 24)
        Me.TextEdit9.TabIndex = 6
        '
        'GroupControl27
        '
        Me.GroupControl27.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl27.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl27.AppearanceCaption.Options.UseFont = True
        Me.GroupControl27.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl27.Controls.Add(Me.TextEdit8)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl27.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(434, 49)
        Me.GroupControl27.TabIndex = 3
        Me.GroupControl27.Text = "Fantasia"
        '
        'TextEdit8
        '
        Me.TextEdit8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceCliente, "fantasia", True))
        Me.TextEdit8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit8.EnterMoveNextControl = True
        Me.TextEdit8.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit8.Properties.MaxLength = 60
        Me.TextEdit8.Size = New System.Drawing.Size(430, 24)
        Me.TextEdit8.TabIndex = 4
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl39)
        Me.PanelControl7.Controls.Add(Me.fraCNPJ)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 1)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(837, 52)
        Me.PanelControl7.TabIndex = 1
        '
        'GroupControl39
        '
        Me.GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl39.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl39.AppearanceCaption.Options.UseFont = True
        Me.GroupControl39.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl39.Controls.Add(Me.LookUpEdit9)
        Me.GroupControl39.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Incluir", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl39.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl39.Location = New System.Drawing.Point(436, 2)
        Me.GroupControl39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(399, 48)
        Me.GroupControl39.TabIndex = 3
        Me.GroupControl39.Text = "Ramo de Atividade"
        '
        'LookUpEdit9
        '
        Me.LookUpEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSourceCliente, "codatividade", True))
        Me.LookUpEdit9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit9.EnterMoveNextControl = True
        Me.LookUpEdit9.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LookUpEdit9.Name = "LookUpEdit9"
        Me.LookUpEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit9.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit9.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Atividade", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit9.Properties.DataSource = Me.AatividadeBindingSource
        Me.LookUpEdit9.Properties.DisplayMember = "descricao"
        Me.LookUpEdit9.Properties.DropDownRows = 20
        Me.LookUpEdit9.Properties.ValueMember = "codigo"
        Me.LookUpEdit9.Size = New System.Drawing.Size(395, 24)
        Me.LookUpEdit9.TabIndex = 4
        '
        'AatividadeBindingSource
        '
        Me.AatividadeBindingSource.DataMember = "a_atividade"
        Me.AatividadeBindingSource.DataSource = Me.DsCliente
        '
        'fraCNPJ
        '
        Me.fraCNPJ.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCNPJ.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ.Controls.Add(Me.txtCNPJ)
        Me.fraCNPJ.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCNPJ.Location = New System.Drawing.Point(2, 2)
        Me.fraCNPJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ.Name = "fraCNPJ"
        Me.fraCNPJ.Size = New System.Drawing.Size(434, 48)
        Me.fraCNPJ.TabIndex = 2
        Me.fraCNPJ.Text = "CNPJ"
        '
        'txtCNPJ
        '
        Me.txtCNPJ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceCliente, "cnpj", True))
        Me.txtCNPJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(2, 22)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCNPJ.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtCNPJ.Properties.MaskSettings.Set("mask", "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}")
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Size = New System.Drawing.Size(430, 24)
        Me.txtCNPJ.TabIndex = 2
        '
        'fraFisica
        '
        Me.fraFisica.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFisica.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraFisica.AppearanceCaption.Options.UseFont = True
        Me.fraFisica.AppearanceCaption.Options.UseForeColor = True
        Me.fraFisica.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.fraFisica.Controls.Add(Me.fraDadosCNH)
        Me.fraFisica.Controls.Add(Me.PanelControl5)
        Me.fraFisica.Controls.Add(Me.PanelControl4)
        Me.fraFisica.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFisica.Location = New System.Drawing.Point(0, 115)
        Me.fraFisica.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraFisica.Name = "fraFisica"
        Me.fraFisica.Size = New System.Drawing.Size(862, 160)
        Me.fraFisica.TabIndex = 2
        Me.fraFisica.Text = "Dados Gerais"
        '
        'fraDadosCNH
        '
        Me.fraDadosCNH.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDadosCNH.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDadosCNH.AppearanceCaption.Options.UseFont = True
        Me.fraDadosCNH.AppearanceCaption.Options.UseForeColor = True
        Me.fraDadosCNH.CaptionLocation = DevExpress.Utils.Locations.Left
        Me.fraDadosCNH.Controls.Add(Me.GroupControl23)
        Me.fraDadosCNH.Controls.Add(Me.GroupControl22)
        Me.fraDadosCNH.Controls.Add(Me.GroupControl24)
        Me.fraDadosCNH.Controls.Add(Me.GroupControl21)
        Me.fraDadosCNH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraDadosCNH.Location = New System.Drawing.Point(2, 105)
        Me.fraDadosCNH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraDadosCNH.Name = "fraDadosCNH"
        Me.fraDadosCNH.Size = New System.Drawing.Size(837, 53)
        Me.fraDadosCNH.TabIndex = 3
        Me.fraDadosCNH.Text = "CNH"
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl23.Controls.Add(Me.TextEdit6)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl23.Location = New System.Drawing.Point(435, 1)
        Me.GroupControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(262, 50)
        Me.GroupControl23.TabIndex = 5
        Me.GroupControl23.Text = "Categoria"
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSourceCliente, "cnh_categoria", True))
        Me.TextEdit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit6.EnterMoveNextControl = True
        Me.TextEdit6.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit6.Properties.MaxLength = 5
        Me.TextEdit6.Size = New System.Drawing.Size(258, 24)
        Me.TextEdit6.TabIndex = 6
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl22.Controls.Add(Me.DateEdit3)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(285, 1)
        Me.GroupControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(150, 50)
        Me.GroupControl22.TabIndex = 3
        Me.GroupControl22.Text = "Data de Validade"
        '
        'DateEdit3
        '
        Me.DateEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BindingSourceCliente, "cnh_validade", True))
        Me.DateEdit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateEdit3.EditValue = Nothing
        Me.DateEdit3.EnterMoveNextControl = True
        Me.DateEdit3.Location = New System.Drawing.Point(2, 22)
        Me.DateEdit3.Name = "DateEdit3"
        Me.DateEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit3.Properties.Appearance.Options.UseFont = True
    End Sub
End Class
