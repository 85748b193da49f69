<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailDigitalEmails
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMailDigitalEmails))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.ClientesinternetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMail = New SyteLio.dsMail()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodtipointernet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colinternet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs1 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesinternetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSelecionar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 119
        Me.NavBarControl1.Size = New System.Drawing.Size(119, 361)
        Me.NavBarControl1.TabIndex = 35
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
        Me.navSelecionar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navSelecionar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navSelecionar.Appearance.Options.UseFont = True
        Me.navSelecionar.Appearance.Options.UseForeColor = True
        Me.navSelecionar.Appearance.Options.UseTextOptions = True
        Me.navSelecionar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSelecionar.Caption = "Confirmar"
        Me.navSelecionar.ImageOptions.SvgImage = CType(resources.GetObject("navSelecionar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSelecionar.Name = "navSelecionar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Cancelar"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.ClientesinternetBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(119, 0)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl5.Size = New System.Drawing.Size(765, 361)
        Me.GridControl5.TabIndex = 36
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'ClientesinternetBindingSource
        '
        Me.ClientesinternetBindingSource.DataMember = "clientes_internet"
        Me.ClientesinternetBindingSource.DataSource = Me.DsMail
        '
        'DsMail
        '
        Me.DsMail.DataSetName = "dsMail"
        Me.DsMail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView5
        '
        Me.GridView5.ColumnPanelRowHeight = 40
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodtipointernet, Me.colinternet, Me.colobs1})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.RowHeight = 28
        '
        'colcodtipointernet
        '
        Me.colcodtipointernet.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodtipointernet.AppearanceCell.Options.UseFont = True
        Me.colcodtipointernet.AppearanceCell.Options.UseTextOptions = True
        Me.colcodtipointernet.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodtipointernet.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodtipointernet.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodtipointernet.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodtipointernet.AppearanceHeader.Options.UseFont = True
        Me.colcodtipointernet.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodtipointernet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodtipointernet.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodtipointernet.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodtipointernet.Caption = "Usar"
        Me.colcodtipointernet.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colcodtipointernet.FieldName = "marcar"
        Me.colcodtipointernet.Name = "colcodtipointernet"
        Me.colcodtipointernet.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodtipointernet.OptionsFilter.AllowAutoFilter = False
        Me.colcodtipointernet.OptionsFilter.AllowFilter = False
        Me.colcodtipointernet.Visible = True
        Me.colcodtipointernet.VisibleIndex = 0
        Me.colcodtipointernet.Width = 50
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colinternet
        '
        Me.colinternet.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colinternet.AppearanceCell.Options.UseFont = True
        Me.colinternet.AppearanceCell.Options.UseTextOptions = True
        Me.colinternet.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colinternet.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colinternet.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colinternet.AppearanceHeader.Options.UseFont = True
        Me.colinternet.AppearanceHeader.Options.UseTextOptions = True
        Me.colinternet.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colinternet.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.colobs1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colobs1.AppearanceCell.Options.UseFont = True
        Me.colobs1.AppearanceCell.Options.UseTextOptions = True
        Me.colobs1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colobs1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colobs1.AppearanceHeader.Options.UseFont = True
        Me.colobs1.AppearanceHeader.Options.UseTextOptions = True
        Me.colobs1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colobs1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        'frmMailDigitalEmails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 361)
        Me.Controls.Add(Me.GridControl5)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMailDigitalEmails"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E-Mails do Cliente"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesinternetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSelecionar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodtipointernet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinternet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ClientesinternetBindingSource As BindingSource
    Friend WithEvents DsMail As dsMail
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
