' Declares the layout and shared state of a DevExpress form for a SegFlex migration of clients and
' insurance policies. A left navigation pane offers migrate, find file, find without verification
' and cancel actions. Labels show the chosen file and the brokerage, a progress bar sits above the
' grid, and the grid lists tables with their record counts. The private DataTables and the OLE DB
' connection are form-level state for the form's other code.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMigrarSegFlex
    Inherits DevExpress.XtraEditors.XtraForm

    Private ds As New DataSet
    ''' <summary>
    ''' This is a field initializer, so nova_conexao_mdb runs on every construction of the form,
    ''' before the body of New calls InitializeComponent.
    ''' </summary>
    Private cnMDB As OleDbConnection = nova_conexao_mdb()
    Private wc_errocarregaMDB As String

    Private tbProdutosCadastrados As New DataTable("produtos")
    Private tbPropostasCadastradas As New DataTable("propostas")
    Private tbPropostas As New DataTable()
    Private tbItens As New DataTable()
    Private tbCoberturas As New DataTable()
    Private tbClausulas As New DataTable()
    Private tbAcessorios As New DataTable()
    Private tbPerfil As New DataTable()
    Private tbCalculoCabec As New DataTable()
    Private tbSeguradoras As New DataTable()
    Private tbSubTipo1 As New DataTable()
    Private tbSubTipo4 As New DataTable()
    Private tbCodigosOficinas As New DataTable()
    Private wn_codintermedio As Integer = 0
    Private wn_produtorcorretora As Integer = 1

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so nothing may
    ''' touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' MigrarBindingSource is created with Me.components, so disposing the container also
        ' disposes that binding source.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMigrarSegFlex))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navMigrar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navBuscar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancela = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSemVerificacao = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEscolhido = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.MigrarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsManutencao = New SyteLio.dsManutencao()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltabela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.Corretora = New DevExpress.XtraEditors.GroupControl()
        Me.lblCorretora = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MigrarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsManutencao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Corretora, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Corretora.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navCancela, Me.navMigrar, Me.navBuscar, Me.navSemVerificacao})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 661)
        Me.NavBarControl1.TabIndex = 12
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navMigrar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navBuscar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancela)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navMigrar
        '
        Me.navMigrar.Appearance.Options.UseTextOptions = True
        Me.navMigrar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navMigrar.Caption = "Fazer Migração"
        Me.navMigrar.ImageOptions.SvgImage = CType(resources.GetObject("navMigrar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navMigrar.Name = "navMigrar"
        '
        'navBuscar
        '
        Me.navBuscar.Appearance.Options.UseTextOptions = True
        Me.navBuscar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navBuscar.Caption = "Buscar Arquivo"
        Me.navBuscar.ImageOptions.SvgImage = CType(resources.GetObject("navBuscar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navBuscar.Name = "navBuscar"
        '
        'navCancela
        '
        Me.navCancela.Appearance.Options.UseTextOptions = True
        Me.navCancela.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancela.Caption = "Cancelar"
        Me.navCancela.ImageOptions.SvgImage = CType(resources.GetObject("navCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancela.Name = "navCancela"
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Outros"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSemVerificacao), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancela)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navSemVerificacao
        '
        Me.navSemVerificacao.Appearance.Options.UseTextOptions = True
        Me.navSemVerificacao.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSemVerificacao.Caption = "Buscar sem Verificação"
        Me.navSemVerificacao.ImageOptions.SmallImage = My.Resources.Resources._05_13
        Me.navSemVerificacao.Name = "navSemVerificacao"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.lblEscolhido)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(121, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(363, 63)
        Me.GroupControl3.TabIndex = 13
        Me.GroupControl3.Text = "Arquivo Escolhido"
        '
        'lblEscolhido
        '
        Me.lblEscolhido.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEscolhido.Appearance.Options.UseFont = True
        Me.lblEscolhido.Appearance.Options.UseTextOptions = True
        Me.lblEscolhido.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblEscolhido.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEscolhido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEscolhido.Location = New System.Drawing.Point(2, 22)
        Me.lblEscolhido.Name = "lblEscolhido"
        Me.lblEscolhido.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblEscolhido.Size = New System.Drawing.Size(359, 39)
        Me.lblEscolhido.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.MigrarBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(121, 167)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.GridControl1.Size = New System.Drawing.Size(363, 494)
        Me.GridControl1.TabIndex = 14
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'MigrarBindingSource
        '
        Me.MigrarBindingSource.DataMember = "migrar"
        Me.MigrarBindingSource.DataSource = Me.DsManutencao
        '
        'DsManutencao
        '
        Me.DsManutencao.DataSetName = "dsManutencao"
        Me.DsManutencao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltabela, Me.colqtd})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coltabela
        '
        Me.coltabela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltabela.AppearanceCell.Options.UseFont = True
        Me.coltabela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltabela.AppearanceHeader.Options.UseFont = True
        Me.coltabela.Caption = "Tabela"
        Me.coltabela.FieldName = "tabela"
        Me.coltabela.Name = "coltabela"
        Me.coltabela.OptionsColumn.AllowEdit = False
        Me.coltabela.OptionsColumn.AllowFocus = False
        Me.coltabela.OptionsFilter.AllowFilter = False
        Me.coltabela.Visible = True
        Me.coltabela.VisibleIndex = 0
        Me.coltabela.Width = 212
        '
        'colqtd
        '
        Me.colqtd.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd.AppearanceCell.Options.UseFont = True
        Me.colqtd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd.AppearanceHeader.Options.UseFont = True
        Me.colqtd.Caption = "Registros"
        Me.colqtd.FieldName = "qtd"
        Me.colqtd.Name = "colqtd"
        Me.colqtd.OptionsColumn.AllowEdit = False
        Me.colqtd.OptionsColumn.AllowFocus = False
        Me.colqtd.OptionsFilter.AllowFilter = False
        Me.colqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtd", "{0:n0}")})
        Me.colqtd.Visible = True
        Me.colqtd.VisibleIndex = 1
        Me.colqtd.Width = 133
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'Corretora
        '
        Me.Corretora.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corretora.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.Corretora.AppearanceCaption.Options.UseFont = True
        Me.Corretora.AppearanceCaption.Options.UseForeColor = True
        Me.Corretora.Controls.Add(Me.lblCorretora)
        Me.Corretora.Dock = System.Windows.Forms.DockStyle.Top
        Me.Corretora.Location = New System.Drawing.Point(121, 63)
        Me.Corretora.Name = "Corretora"
        Me.Corretora.Size = New System.Drawing.Size(363, 63)
        Me.Corretora.TabIndex = 15
        Me.Corretora.Text = "Corretora"
        '
        'lblCorretora
        '
        Me.lblCorretora.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorretora.Appearance.Options.UseFont = True
        Me.lblCorretora.Appearance.Options.UseTextOptions = True
        Me.lblCorretora.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCorretora.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCorretora.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCorretora.Location = New System.Drawing.Point(2, 22)
        Me.lblCorretora.Name = "lblCorretora"
        Me.lblCorretora.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblCorretora.Size = New System.Drawing.Size(359, 39)
        Me.lblCorretora.TabIndex = 2
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.ProgressBarControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(121, 126)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(363, 41)
        Me.PanelControl2.TabIndex = 20
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(359, 37)
        Me.ProgressBarControl1.TabIndex = 39
        '
        'frmMigrarSegFlex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.Corretora)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMigrarSegFlex"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Migração SegFlex Geral (Clientes e Seguros)"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MigrarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsManutencao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Corretora, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Corretora.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navMigrar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navBuscar As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' navCancela is linked in both the Principal and Outros groups, so one handler on this item
    ''' serves both links.
    ''' </summary>
    Friend WithEvents navCancela As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEscolhido As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MigrarBindingSource As BindingSource
    Friend WithEvents DsManutencao As SyteLio.dsManutencao
    Friend WithEvents coltabela As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The footer sums qtd with format {0:n0}; rows of 1200 and 35 show 1,235.
    ''' </summary>
    Friend WithEvents colqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents Corretora As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCorretora As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSemVerificacao As DevExpress.XtraNavBar.NavBarItem
End Class
