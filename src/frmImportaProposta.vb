' Shows a PDF in a viewer that fills the middle of the form, with a navigation pane of five items
' docked left and a grid docked right. The grid shows the "arquivo" column of dsImporta's
' lista_arquivos table through a binding source, as read-only hyperlink cells. When the viewer
' loads, it opens the path in stImporta.arquivo if one is set. It then calls
' verifica_nomes_pastas_digitais, but only when stDigital.pastapadrao is empty, and after that it
' always calls listar_arquivos_pasta_padrao.
Imports DevExpress.XtraEditors
Imports MimeTypes
Imports System
Imports DevExpress.Pdf
Imports DevExpress.XtraRichEdit
Imports System.ComponentModel
Imports CustomDialog.TaskDialogButtons
Imports Google

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the finalizer runs, and then other managed objects must not be
        ' touched; the components container holds the binding source.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportaProposta))
        Me.PdfViewer1 = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navBuscar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImportar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navClipboard = New DevExpress.XtraNavBar.NavBarItem()
        Me.navJaCopiado = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DsComunicacao = New SyteLio.dsComunicacao()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ListaarquivosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImporta = New SyteLio.dsImporta()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colarquivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListaarquivosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImporta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PdfViewer1
        '
        Me.PdfViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfViewer1.Location = New System.Drawing.Point(121, 0)
        Me.PdfViewer1.Name = "PdfViewer1"
        Me.PdfViewer1.NavigationPaneInitialVisibility = DevExpress.XtraPdfViewer.PdfNavigationPaneVisibility.Hidden
        Me.PdfViewer1.Size = New System.Drawing.Size(667, 650)
        Me.PdfViewer1.TabIndex = 0
        Me.PdfViewer1.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.PageLevel
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImportar, Me.navBuscar, Me.navClipboard, Me.navJaCopiado})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 650)
        Me.NavBarControl1.TabIndex = 6
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navBuscar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImportar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navClipboard), New DevExpress.XtraNavBar.NavBarItemLink(Me.navJaCopiado), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navBuscar
        '
        Me.navBuscar.Appearance.Options.UseTextOptions = True
        Me.navBuscar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navBuscar.Caption = "Buscar Proposta"
        Me.navBuscar.ImageOptions.SvgImage = CType(resources.GetObject("navBuscar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navBuscar.Name = "navBuscar"
        '
        'navImportar
        '
        Me.navImportar.Appearance.Options.UseTextOptions = True
        Me.navImportar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navImportar.Caption = "Importar Proposta"
        Me.navImportar.ImageOptions.SvgImage = CType(resources.GetObject("navImportar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImportar.Name = "navImportar"
        '
        'navClipboard
        '
        Me.navClipboard.Appearance.Options.UseTextOptions = True
        Me.navClipboard.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navClipboard.Caption = "Ver Texto"
        Me.navClipboard.ImageOptions.SvgImage = CType(resources.GetObject("navClipboard.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navClipboard.Name = "navClipboard"
        '
        'navJaCopiado
        '
        Me.navJaCopiado.Appearance.Options.UseTextOptions = True
        Me.navJaCopiado.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navJaCopiado.Caption = "Importar já Copiado"
        Me.navJaCopiado.ImageOptions.SvgImage = CType(resources.GetObject("navJaCopiado.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navJaCopiado.Name = "navJaCopiado"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(138, 488)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(613, 126)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Visible = False
        '
        'DsComunicacao
        '
        Me.DsComunicacao.DataSetName = "dsComunicacao"
        Me.DsComunicacao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ListaarquivosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GridControl1.Location = New System.Drawing.Point(788, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHyperLinkEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(196, 650)
        Me.GridControl1.TabIndex = 9
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ListaarquivosBindingSource
        '
        Me.ListaarquivosBindingSource.DataMember = "lista_arquivos"
        Me.ListaarquivosBindingSource.DataSource = Me.DsImporta
        '
        'DsImporta
        '
        Me.DsImporta.DataSetName = "dsImporta"
        Me.DsImporta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colarquivo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colarquivo
        '
        Me.colarquivo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colarquivo.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colarquivo.AppearanceHeader.Options.UseFont = True
        Me.colarquivo.AppearanceHeader.Options.UseForeColor = True
        Me.colarquivo.Caption = "Pasta Padrão"
        Me.colarquivo.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.colarquivo.FieldName = "arquivo"
        Me.colarquivo.Name = "colarquivo"
        Me.colarquivo.OptionsColumn.AllowEdit = False
        Me.colarquivo.OptionsColumn.AllowFocus = False
        Me.colarquivo.Visible = True
        Me.colarquivo.VisibleIndex = 0
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'frmImportaProposta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 650)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PdfViewer1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmImportaProposta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importação de Proposta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListaarquivosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImporta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navBuscar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImportar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents DsComunicacao As dsComunicacao
    Friend WithEvents navClipboard As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ListaarquivosBindingSource As BindingSource
    Friend WithEvents DsImporta As dsImporta
    Friend WithEvents colarquivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents navJaCopiado As DevExpress.XtraNavBar.NavBarItem

    ''' <summary>
    ''' Form-level state shared by this form's handlers; the wc_ strings start empty, except
    ''' wc_nomearquivo, which starts as Nothing.
    ''' </summary>
    Dim wc_banco As String = ""
    Dim wc_agencia As String = ""
    Dim wc_conta As String = ""
    Dim wc_pessoa As String = ""
    Dim wc_cpfcnpj As String = ""
    Dim wc_nomearquivo As String
    Dim dsAuxAllianz As New dsImporta
    Private wl_tokionovocomformatoendosso As Boolean
    Dim tbSeguradoras As New DataTable
    ''' <summary>
    ''' Win32 class style CS_NOCLOSE, which disables the window's close button and the Close item of
    ''' its system menu.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' The Or adds the bit and keeps every class style the base form already set.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub PdfViewer1_Load(sender As Object, e As EventArgs) Handles PdfViewer1.Load

        ' The flag is reset each time the viewer loads, so it never carries over from an earlier
        ' use of the form.
        wl_tokionovocomformatoendosso = False
        If stImporta.arquivo <> "" Then
            Try
                ' If the file cannot be opened, the exception is swallowed and the path is
                ' cleared, so later checks for an empty string treat it as no document.
                PdfViewer1.LoadDocument(stImporta.arquivo)
            Catch ex As Exception
                stImporta.arquivo = ""
            End Try

        End If
        ' The folder names are checked before the listing call, because the listing runs right
        ' after it.
        If stDigital.pastapadrao = "" Then
            verifica_nomes_pastas_digitais()
        End If

        listar_arquivos_pasta_padrao()

    End Sub

End Class
