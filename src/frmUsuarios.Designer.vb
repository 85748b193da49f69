<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUsuarios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsuarios))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New SyteLio.dsLogin()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_tipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.UsuariotipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcod_loja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.colativo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AtruefalseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSeguros = New SyteLio.dsSeguros()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navNovoUsuario = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlteraUsuario = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlterarSenha = New DevExpress.XtraNavBar.NavBarItem()
        Me.navStatus = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navAlterarSenhaWEB = New DevExpress.XtraNavBar.NavBarItem()
        Me.navStatusWeb = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariotipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtruefalseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.UsuarioBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4})
        Me.GridControl1.Size = New System.Drawing.Size(730, 662)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "usuarios"
        Me.UsuarioBindingSource.DataSource = Me.DsLogin
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colcod_tipo, Me.colcod_loja, Me.colativo, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.coldescricao, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.Caption = "Nome"
        Me.coldescricao.FieldName = "nome"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 213
        '
        'colcod_tipo
        '
        Me.colcod_tipo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipo.AppearanceCell.Options.UseFont = True
        Me.colcod_tipo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_tipo.AppearanceHeader.Options.UseFont = True
        Me.colcod_tipo.Caption = "Tipo de Usuário"
        Me.colcod_tipo.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_tipo.FieldName = "cod_tipo"
        Me.colcod_tipo.Name = "colcod_tipo"
        Me.colcod_tipo.OptionsColumn.AllowEdit = False
        Me.colcod_tipo.OptionsColumn.AllowFocus = False
        Me.colcod_tipo.Visible = True
        Me.colcod_tipo.VisibleIndex = 1
        Me.colcod_tipo.Width = 109
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Usuário", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.UsuariotipoBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'UsuariotipoBindingSource
        '
        Me.UsuariotipoBindingSource.DataMember = "usuarios_tipo"
        Me.UsuariotipoBindingSource.DataSource = Me.DsLogin
        '
        'colcod_loja
        '
        Me.colcod_loja.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja.AppearanceCell.Options.UseFont = True
        Me.colcod_loja.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja.AppearanceHeader.Options.UseFont = True
        Me.colcod_loja.Caption = "Produtor"
        Me.colcod_loja.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_loja.FieldName = "cod_produtor"
        Me.colcod_loja.Name = "colcod_loja"
        Me.colcod_loja.OptionsColumn.AllowEdit = False
        Me.colcod_loja.OptionsColumn.AllowFocus = False
        Me.colcod_loja.Visible = True
        Me.colcod_loja.VisibleIndex = 2
        Me.colcod_loja.Width = 215
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.ProdutoresBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "nome"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ValueMember = "codprod"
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
        'colativo
        '
        Me.colativo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colativo.AppearanceCell.Options.UseFont = True
        Me.colativo.AppearanceCell.Options.UseTextOptions = True
        Me.colativo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colativo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colativo.AppearanceHeader.Options.UseFont = True
        Me.colativo.AppearanceHeader.Options.UseTextOptions = True
        Me.colativo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colativo.Caption = "Status"
        Me.colativo.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colativo.FieldName = "ativo"
        Me.colativo.Name = "colativo"
        Me.colativo.OptionsColumn.AllowEdit = False
        Me.colativo.OptionsColumn.AllowFocus = False
        Me.colativo.Visible = True
        Me.colativo.VisibleIndex = 3
        Me.colativo.Width = 90
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.StatusgeralBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'StatusgeralBindingSource
        '
        Me.StatusgeralBindingSource.DataMember = "status_geral"
        Me.StatusgeralBindingSource.DataSource = Me.DsCadastros
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Consultas WEB"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.GridColumn1.FieldName = "usuarioweb"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 85
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Consultas WEB", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.AtruefalseBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'AtruefalseBindingSource
        '
        Me.AtruefalseBindingSource.DataMember = "a_truefalse"
        Me.AtruefalseBindingSource.DataSource = Me.DsSeguros
        '
        'DsSeguros
        '
        Me.DsSeguros.DataSetName = "dsSeguros"
        Me.DsSeguros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navNovoUsuario, Me.navSair, Me.navAlteraUsuario, Me.navAlterarSenha, Me.navStatus, Me.navStatusWeb, Me.navAlterarSenhaWEB})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 658)
        Me.NavBarControl1.TabIndex = 5
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navNovoUsuario), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlteraUsuario), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterarSenha), New DevExpress.XtraNavBar.NavBarItemLink(Me.navStatus), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navNovoUsuario
        '
        Me.navNovoUsuario.Appearance.Options.UseTextOptions = True
        Me.navNovoUsuario.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navNovoUsuario.Caption = "Novo Usuário"
        Me.navNovoUsuario.ImageOptions.SvgImage = CType(resources.GetObject("navNovoUsuario.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navNovoUsuario.Name = "navNovoUsuario"
        Me.navNovoUsuario.Tag = "600140010"
        '
        'navAlteraUsuario
        '
        Me.navAlteraUsuario.Appearance.Options.UseTextOptions = True
        Me.navAlteraUsuario.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlteraUsuario.Caption = "Alterar Usuário"
        Me.navAlteraUsuario.ImageOptions.SvgImage = CType(resources.GetObject("navAlteraUsuario.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlteraUsuario.Name = "navAlteraUsuario"
        Me.navAlteraUsuario.Tag = "600140020"
        '
        'navAlterarSenha
        '
        Me.navAlterarSenha.Appearance.Options.UseTextOptions = True
        Me.navAlterarSenha.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterarSenha.Caption = "Alterar Senha"
        Me.navAlterarSenha.ImageOptions.SvgImage = CType(resources.GetObject("navAlterarSenha.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlterarSenha.Name = "navAlterarSenha"
        Me.navAlterarSenha.Tag = "600140030"
        '
        'navStatus
        '
        Me.navStatus.Appearance.Options.UseTextOptions = True
        Me.navStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navStatus.Caption = "Ativar Inativar"
        Me.navStatus.ImageOptions.SvgImage = CType(resources.GetObject("navStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navStatus.Name = "navStatus"
        Me.navStatus.Tag = "600140040"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "WEB"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterarSenhaWEB), New DevExpress.XtraNavBar.NavBarItemLink(Me.navStatusWeb), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navAlterarSenhaWEB
        '
        Me.navAlterarSenhaWEB.Appearance.Options.UseTextOptions = True
        Me.navAlterarSenhaWEB.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterarSenhaWEB.Caption = "Alterar Senha WEB"
        Me.navAlterarSenhaWEB.ImageOptions.SmallImage = My.Resources.Resources._04_15
        Me.navAlterarSenhaWEB.Name = "navAlterarSenhaWEB"
        Me.navAlterarSenhaWEB.Tag = "600140050"
        '
        'navStatusWeb
        '
        Me.navStatusWeb.Appearance.Options.UseTextOptions = True
        Me.navStatusWeb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navStatusWeb.Caption = "Ativar Inativar WEB"
        Me.navStatusWeb.ImageOptions.SmallImage = My.Resources.Resources._02_65
        Me.navStatusWeb.Name = "navStatusWeb"
        Me.navStatusWeb.Tag = "600140060"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.NavBarControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(125, 662)
        Me.PanelControl1.TabIndex = 6
        '
        'frmUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(855, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmUsuarios"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Usuários"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariotipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtruefalseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsLogin As SyteLio.dsLogin
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_tipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colativo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_loja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents UsuariotipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents StatusgeralBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navNovoUsuario As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlteraUsuario As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlterarSenha As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navStatus As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AtruefalseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSeguros As dsSeguros
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navAlterarSenhaWEB As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navStatusWeb As DevExpress.XtraNavBar.NavBarItem
End Class
