<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmComputadores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComputadores))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ComputadoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New SyteLio.dsLogin()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colserie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colautorizado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navStatus = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAtualiza = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComputadoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ComputadoresBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(509, 668)
        Me.GridControl1.TabIndex = 33
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ComputadoresBindingSource
        '
        Me.ComputadoresBindingSource.DataMember = "computadores"
        Me.ComputadoresBindingSource.DataSource = Me.DsLogin
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.colserie, Me.colautorizado})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 27
        '
        'colnome
        '
        Me.colnome.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceCell.Options.UseFont = True
        Me.colnome.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceHeader.Options.UseFont = True
        Me.colnome.Caption = "Nome do Computador"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 204
        '
        'colserie
        '
        Me.colserie.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colserie.AppearanceCell.Options.UseFont = True
        Me.colserie.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colserie.AppearanceHeader.Options.UseFont = True
        Me.colserie.Caption = "Número de Série"
        Me.colserie.FieldName = "serie"
        Me.colserie.Name = "colserie"
        Me.colserie.OptionsColumn.AllowEdit = False
        Me.colserie.OptionsColumn.AllowFocus = False
        Me.colserie.Visible = True
        Me.colserie.VisibleIndex = 1
        Me.colserie.Width = 197
        '
        'colautorizado
        '
        Me.colautorizado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colautorizado.AppearanceCell.Options.UseFont = True
        Me.colautorizado.AppearanceCell.Options.UseTextOptions = True
        Me.colautorizado.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colautorizado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colautorizado.AppearanceHeader.Options.UseFont = True
        Me.colautorizado.AppearanceHeader.Options.UseTextOptions = True
        Me.colautorizado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colautorizado.Caption = "Autorizado"
        Me.colautorizado.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colautorizado.FieldName = "autorizado"
        Me.colautorizado.Name = "colautorizado"
        Me.colautorizado.OptionsColumn.AllowEdit = False
        Me.colautorizado.OptionsColumn.AllowFocus = False
        Me.colautorizado.Visible = True
        Me.colautorizado.VisibleIndex = 2
        Me.colautorizado.Width = 112
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sim_nao", "Autorizado", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.StatusgeralBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "sim_nao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'StatusgeralBindingSource
        '
        Me.StatusgeralBindingSource.DataMember = "status_geral"
        Me.StatusgeralBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navIncluir, Me.navSair, Me.navStatus, Me.navExcluir, Me.navAtualiza})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 668)
        Me.NavBarControl1.TabIndex = 35
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Home"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navStatus), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAtualiza), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navIncluir
        '
        Me.navIncluir.Appearance.Options.UseTextOptions = True
        Me.navIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navIncluir.Caption = "Incluir"
        Me.navIncluir.ImageOptions.SvgImage = CType(resources.GetObject("navIncluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navIncluir.Name = "navIncluir"
        Me.navIncluir.Tag = "600110010"
        '
        'navStatus
        '
        Me.navStatus.Appearance.Options.UseTextOptions = True
        Me.navStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navStatus.Caption = "Status"
        Me.navStatus.ImageOptions.SvgImage = CType(resources.GetObject("navStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navStatus.Name = "navStatus"
        Me.navStatus.Tag = "600110020"
        '
        'navExcluir
        '
        Me.navExcluir.Appearance.Options.UseTextOptions = True
        Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navExcluir.Caption = "Excluir"
        Me.navExcluir.ImageOptions.SvgImage = CType(resources.GetObject("navExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExcluir.Name = "navExcluir"
        Me.navExcluir.Tag = "600110030"
        '
        'navAtualiza
        '
        Me.navAtualiza.Appearance.Options.UseTextOptions = True
        Me.navAtualiza.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navAtualiza.Caption = "Atualizar Limites"
        Me.navAtualiza.ImageOptions.SvgImage = CType(resources.GetObject("navAtualiza.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAtualiza.Name = "navAtualiza"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmComputadores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 668)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmComputadores"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Autorização de Computadores"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComputadoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colserie As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colautorizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navIncluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navStatus As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents DsLogin As SyteLio.dsLogin
    Friend WithEvents ComputadoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As SyteLio.dsCadastros
    Friend WithEvents StatusgeralBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents navAtualiza As DevExpress.XtraNavBar.NavBarItem
End Class
