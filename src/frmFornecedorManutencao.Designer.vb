<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFornecedorManutencao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFornecedorManutencao))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.txtContato = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtRazao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFantasia = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lblData = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.FornecedorenderecosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPagar = New SyteLio.dsPagar()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AenderecoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsComunicacao = New SyteLio.dsComunicacao()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.FornecedorfonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodtipofone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AfoneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colfone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.FornecedorinternetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodtipointernet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AinternetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colinternet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.FornecedorcontasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodbanco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AbancoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsApoio = New SyteLio.dsApoio()
        Me.colagencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colconta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodpessoa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ApessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        Me.colcpfcnpj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtObs = New System.Windows.Forms.RichTextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbPessoa = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDocumento = New DevExpress.XtraEditors.TextEdit()
        Me.fraCPF = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.fraCNPJ = New DevExpress.XtraEditors.GroupControl()
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtResumo = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.txtContato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtRazao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtFantasia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FornecedorenderecosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AenderecoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FornecedorfonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AfoneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FornecedorinternetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AinternetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FornecedorcontasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbPessoa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ.SuspendLayout()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtResumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdSalvar)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 426)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(884, 69)
        Me.PanelControl1.TabIndex = 42
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Appearance.Options.UseTextOptions = True
        Me.cmdSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdSalvar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSalvar.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvar.Location = New System.Drawing.Point(2, 2)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(65, 65)
        Me.cmdSalvar.TabIndex = 43
        Me.cmdSalvar.Text = "Salvar"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(817, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton1.TabIndex = 44
        Me.SimpleButton1.Text = "Sair"
        '
        'GroupControl26
        '
        Me.GroupControl26.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl26.AppearanceCaption.Options.UseFont = True
        Me.GroupControl26.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl26.Controls.Add(Me.txtContato)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl26.Location = New System.Drawing.Point(551, 2)
        Me.GroupControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(331, 48)
        Me.GroupControl26.TabIndex = 16
        Me.GroupControl26.Text = "Contato/Responsável"
        '
        'txtContato
        '
        Me.txtContato.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContato.EditValue = ""
        Me.txtContato.EnterMoveNextControl = True
        Me.txtContato.Location = New System.Drawing.Point(2, 22)
        Me.txtContato.Name = "txtContato"
        Me.txtContato.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContato.Properties.Appearance.Options.UseFont = True
        Me.txtContato.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContato.Properties.MaxLength = 60
        Me.txtContato.Size = New System.Drawing.Size(327, 24)
        Me.txtContato.TabIndex = 17
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl7)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(884, 52)
        Me.PanelControl2.TabIndex = 0
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.txtRazao)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(237, 2)
        Me.GroupControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(539, 48)
        Me.GroupControl7.TabIndex = 3
        Me.GroupControl7.Text = "Razão Social / Nome"
        '
        'txtRazao
        '
        Me.txtRazao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRazao.EditValue = ""
        Me.txtRazao.EnterMoveNextControl = True
        Me.txtRazao.Location = New System.Drawing.Point(2, 22)
        Me.txtRazao.Name = "txtRazao"
        Me.txtRazao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRazao.Properties.Appearance.Options.UseFont = True
        Me.txtRazao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRazao.Properties.MaxLength = 60
        Me.txtRazao.Size = New System.Drawing.Size(535, 24)
        Me.txtRazao.TabIndex = 4
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.txtFantasia)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(235, 48)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Fantasia"
        '
        'txtFantasia
        '
        Me.txtFantasia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFantasia.EditValue = ""
        Me.txtFantasia.EnterMoveNextControl = True
        Me.txtFantasia.Location = New System.Drawing.Point(2, 22)
        Me.txtFantasia.Name = "txtFantasia"
        Me.txtFantasia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFantasia.Properties.Appearance.Options.UseFont = True
        Me.txtFantasia.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFantasia.Properties.MaxLength = 30
        Me.txtFantasia.Size = New System.Drawing.Size(231, 24)
        Me.txtFantasia.TabIndex = 2
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.lblData)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl6.Location = New System.Drawing.Point(776, 2)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(106, 48)
        Me.GroupControl6.TabIndex = 5
        Me.GroupControl6.Text = "Data Cadastro"
        '
        'lblData
        '
        Me.lblData.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblData.Appearance.Options.UseFont = True
        Me.lblData.Appearance.Options.UseTextOptions = True
        Me.lblData.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblData.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblData.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData.Location = New System.Drawing.Point(2, 22)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(102, 24)
        Me.lblData.TabIndex = 6
        Me.lblData.Text = "LabelControl1"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl2.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl2.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl2.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 152)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl2.Size = New System.Drawing.Size(884, 274)
        Me.XtraTabControl2.TabIndex = 20
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage1, Me.XtraTabPage3})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl4)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl8)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(882, 246)
        Me.XtraTabPage2.Text = "Endereços"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.FornecedorenderecosBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit4})
        Me.GridControl4.Size = New System.Drawing.Size(882, 197)
        Me.GridControl4.TabIndex = 21
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'FornecedorenderecosBindingSource
        '
        Me.FornecedorenderecosBindingSource.DataMember = "fornecedor_enderecos"
        Me.FornecedorenderecosBindingSource.DataSource = Me.DsPagar
        '
        'DsPagar
        '
        Me.DsPagar.DataSetName = "dsPagar"
        Me.DsPagar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView4
        '
        Me.GridView4.ColumnPanelRowHeight = 30
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn2})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "Padrão"
        Me.GridColumn15.FieldName = "padrao"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn15.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn15.OptionsFilter.AllowFilter = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 45
        '
        'GridColumn16
        '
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
        Me.PanelControl8.Controls.Add(Me.SimpleButton2)
        Me.PanelControl8.Controls.Add(Me.SimpleButton3)
        Me.PanelControl8.Controls.Add(Me.SimpleButton4)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl8.Location = New System.Drawing.Point(0, 197)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(882, 49)
        Me.PanelControl8.TabIndex = 22
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(92, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton2.TabIndex = 25
        Me.SimpleButton2.ToolTip = "Excluir"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(47, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton3.TabIndex = 24
        Me.SimpleButton3.ToolTip = "Alterar"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton4.TabIndex = 23
        Me.SimpleButton4.ToolTip = "Incluir"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.GridControl1)
        Me.XtraTabPage6.Controls.Add(Me.PanelControl12)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(882, 246)
        Me.XtraTabPage6.Text = "Telefones"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.FornecedorfonesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(882, 197)
        Me.GridControl1.TabIndex = 26
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'FornecedorfonesBindingSource
        '
        Me.FornecedorfonesBindingSource.DataMember = "fornecedor_fones"
        Me.FornecedorfonesBindingSource.DataSource = Me.DsPagar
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
        Me.PanelControl12.Controls.Add(Me.SimpleButton11)
        Me.PanelControl12.Controls.Add(Me.SimpleButton12)
        Me.PanelControl12.Controls.Add(Me.SimpleButton13)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl12.Location = New System.Drawing.Point(0, 197)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(882, 49)
        Me.PanelControl12.TabIndex = 27
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton11.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton11.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton11.Location = New System.Drawing.Point(92, 2)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton11.TabIndex = 30
        Me.SimpleButton11.ToolTip = "Excluir"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton12.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton12.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton12.Location = New System.Drawing.Point(47, 2)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton12.TabIndex = 29
        Me.SimpleButton12.ToolTip = "Alterar"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton13.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton13.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton13.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton13.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton13.TabIndex = 28
        Me.SimpleButton13.ToolTip = "Incluir"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.GridControl5)
        Me.XtraTabPage7.Controls.Add(Me.PanelControl13)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(882, 246)
        Me.XtraTabPage7.Text = "Emails"
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.FornecedorinternetBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 0)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit5})
        Me.GridControl5.Size = New System.Drawing.Size(882, 197)
        Me.GridControl5.TabIndex = 31
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'FornecedorinternetBindingSource
        '
        Me.FornecedorinternetBindingSource.DataMember = "fornecedor_internet"
        Me.FornecedorinternetBindingSource.DataSource = Me.DsPagar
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
        Me.PanelControl13.Controls.Add(Me.SimpleButton14)
        Me.PanelControl13.Controls.Add(Me.SimpleButton15)
        Me.PanelControl13.Controls.Add(Me.SimpleButton16)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl13.Location = New System.Drawing.Point(0, 197)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(882, 49)
        Me.PanelControl13.TabIndex = 32
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton14.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton14.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton14.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton14.Location = New System.Drawing.Point(92, 2)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton14.TabIndex = 35
        Me.SimpleButton14.ToolTip = "Excluir"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton15.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton15.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton15.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton15.Location = New System.Drawing.Point(47, 2)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton15.TabIndex = 34
        Me.SimpleButton15.ToolTip = "Alterar"
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton16.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton16.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton16.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton16.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton16.TabIndex = 33
        Me.SimpleButton16.ToolTip = "Incluir"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl2)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(882, 246)
        Me.XtraTabPage1.Text = "Contas Correntes"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.FornecedorcontasBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit6, Me.RepositoryItemLookUpEdit7})
        Me.GridControl2.Size = New System.Drawing.Size(882, 197)
        Me.GridControl2.TabIndex = 36
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'FornecedorcontasBindingSource
        '
        Me.FornecedorcontasBindingSource.DataMember = "fornecedor_contas"
        Me.FornecedorcontasBindingSource.DataSource = Me.DsPagar
        '
        'GridView2
        '
        Me.GridView2.ColumnPanelRowHeight = 30
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colcodbanco, Me.colagencia, Me.colconta, Me.colcodpessoa, Me.colcpfcnpj, Me.colobs2, Me.GridColumn5})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "Nº Banco"
        Me.GridColumn1.FieldName = "codbanco"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 70
        '
        'colcodbanco
        '
        Me.colcodbanco.Caption = "Nome do Banco"
        Me.colcodbanco.ColumnEdit = Me.RepositoryItemLookUpEdit6
        Me.colcodbanco.FieldName = "codbanco"
        Me.colcodbanco.Name = "colcodbanco"
        Me.colcodbanco.OptionsColumn.AllowEdit = False
        Me.colcodbanco.OptionsColumn.AllowFocus = False
        Me.colcodbanco.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodbanco.OptionsFilter.AllowAutoFilter = False
        Me.colcodbanco.OptionsFilter.AllowFilter = False
        Me.colcodbanco.Visible = True
        Me.colcodbanco.VisibleIndex = 1
        Me.colcodbanco.Width = 170
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Banco", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit6.DataSource = Me.AbancoBindingSource
        Me.RepositoryItemLookUpEdit6.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.ValueMember = "codigo"
        '
        'AbancoBindingSource
        '
        Me.AbancoBindingSource.DataMember = "a_banco"
        Me.AbancoBindingSource.DataSource = Me.DsApoio
        '
        'DsApoio
        '
        Me.DsApoio.DataSetName = "dsApoio"
        Me.DsApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colagencia
        '
        Me.colagencia.AppearanceCell.Options.UseTextOptions = True
        Me.colagencia.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colagencia.AppearanceHeader.Options.UseTextOptions = True
        Me.colagencia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colagencia.Caption = "Agência"
        Me.colagencia.FieldName = "agencia"
        Me.colagencia.Name = "colagencia"
        Me.colagencia.OptionsColumn.AllowEdit = False
        Me.colagencia.OptionsColumn.AllowFocus = False
        Me.colagencia.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colagencia.OptionsFilter.AllowAutoFilter = False
        Me.colagencia.OptionsFilter.AllowFilter = False
        Me.colagencia.Visible = True
        Me.colagencia.VisibleIndex = 2
        Me.colagencia.Width = 71
        '
        'colconta
        '
        Me.colconta.AppearanceCell.Options.UseTextOptions = True
        Me.colconta.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colconta.AppearanceHeader.Options.UseTextOptions = True
        Me.colconta.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colconta.Caption = "Conta"
        Me.colconta.FieldName = "conta"
        Me.colconta.Name = "colconta"
        Me.colconta.OptionsColumn.AllowEdit = False
        Me.colconta.OptionsColumn.AllowFocus = False
        Me.colconta.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colconta.OptionsFilter.AllowAutoFilter = False
        Me.colconta.OptionsFilter.AllowFilter = False
        Me.colconta.Visible = True
        Me.colconta.VisibleIndex = 3
        Me.colconta.Width = 107
        '
        'colcodpessoa
        '
        Me.colcodpessoa.AppearanceCell.Options.UseTextOptions = True
        Me.colcodpessoa.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodpessoa.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodpessoa.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodpessoa.Caption = "Pessoa"
        Me.colcodpessoa.ColumnEdit = Me.RepositoryItemLookUpEdit7
        Me.colcodpessoa.FieldName = "codpessoa"
        Me.colcodpessoa.Name = "colcodpessoa"
        Me.colcodpessoa.OptionsColumn.AllowEdit = False
        Me.colcodpessoa.OptionsColumn.AllowFocus = False
        Me.colcodpessoa.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodpessoa.OptionsFilter.AllowAutoFilter = False
        Me.colcodpessoa.OptionsFilter.AllowFilter = False
        Me.colcodpessoa.Visible = True
        Me.colcodpessoa.VisibleIndex = 4
        Me.colcodpessoa.Width = 66
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit7.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Pessoa", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit7.DataSource = Me.ApessoaBindingSource
        Me.RepositoryItemLookUpEdit7.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        Me.RepositoryItemLookUpEdit7.ValueMember = "codigo"
        '
        'ApessoaBindingSource
        '
        Me.ApessoaBindingSource.DataMember = "a_pessoa"
        Me.ApessoaBindingSource.DataSource = Me.DsCliente
        '
        'DsCliente
        '
        Me.DsCliente.DataSetName = "dsCliente"
        Me.DsCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colcpfcnpj
        '
        Me.colcpfcnpj.AppearanceCell.Options.UseTextOptions = True
        Me.colcpfcnpj.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcpfcnpj.AppearanceHeader.Options.UseTextOptions = True
        Me.colcpfcnpj.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcpfcnpj.Caption = "CPF/CNPJ"
        Me.colcpfcnpj.FieldName = "cpfcnpj"
        Me.colcpfcnpj.Name = "colcpfcnpj"
        Me.colcpfcnpj.OptionsColumn.AllowEdit = False
        Me.colcpfcnpj.OptionsColumn.AllowFocus = False
        Me.colcpfcnpj.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcpfcnpj.OptionsFilter.AllowAutoFilter = False
        Me.colcpfcnpj.OptionsFilter.AllowFilter = False
        Me.colcpfcnpj.Visible = True
        Me.colcpfcnpj.VisibleIndex = 5
        Me.colcpfcnpj.Width = 127
        '
        'colobs2
        '
        Me.colobs2.Caption = "Observações"
        Me.colobs2.FieldName = "obs"
        Me.colobs2.Name = "colobs2"
        Me.colobs2.OptionsColumn.AllowEdit = False
        Me.colobs2.OptionsColumn.AllowFocus = False
        Me.colobs2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colobs2.OptionsFilter.AllowAutoFilter = False
        Me.colobs2.OptionsFilter.AllowFilter = False
        Me.colobs2.Visible = True
        Me.colobs2.VisibleIndex = 6
        Me.colobs2.Width = 259
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Chave"
        Me.GridColumn5.FieldName = "chave"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn5.OptionsFilter.AllowFilter = False
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.SimpleButton5)
        Me.PanelControl9.Controls.Add(Me.SimpleButton6)
        Me.PanelControl9.Controls.Add(Me.SimpleButton7)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl9.Location = New System.Drawing.Point(0, 197)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(882, 49)
        Me.PanelControl9.TabIndex = 37
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(92, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton5.TabIndex = 40
        Me.SimpleButton5.ToolTip = "Excluir"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(47, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton6.TabIndex = 39
        Me.SimpleButton6.ToolTip = "Alterar"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton7.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(45, 45)
        Me.SimpleButton7.TabIndex = 38
        Me.SimpleButton7.ToolTip = "Incluir"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.txtObs)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(882, 246)
        Me.XtraTabPage3.Text = "Observações"
        '
        'txtObs
        '
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Location = New System.Drawing.Point(0, 0)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtObs.ShowSelectionMargin = True
        Me.txtObs.Size = New System.Drawing.Size(882, 246)
        Me.txtObs.TabIndex = 1
        Me.txtObs.Text = ""
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.cmbPessoa)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(82, 48)
        Me.GroupControl2.TabIndex = 8
        Me.GroupControl2.Text = "Pessoa"
        '
        'cmbPessoa
        '
        Me.cmbPessoa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbPessoa.EnterMoveNextControl = True
        Me.cmbPessoa.Location = New System.Drawing.Point(2, 22)
        Me.cmbPessoa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbPessoa.Name = "cmbPessoa"
        Me.cmbPessoa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPessoa.Properties.Appearance.Options.UseFont = True
        Me.cmbPessoa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Pessoa", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbPessoa.Properties.DataSource = Me.ApessoaBindingSource
        Me.cmbPessoa.Properties.DisplayMember = "descricao"
        Me.cmbPessoa.Properties.NullText = ""
        Me.cmbPessoa.Properties.ValueMember = "codigo"
        Me.cmbPessoa.Size = New System.Drawing.Size(78, 24)
        Me.cmbPessoa.TabIndex = 9
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.txtDocumento)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(390, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(161, 48)
        Me.GroupControl1.TabIndex = 14
        Me.GroupControl1.Text = "Inscrição Estadural / RG"
        '
        'txtDocumento
        '
        Me.txtDocumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDocumento.EditValue = ""
        Me.txtDocumento.EnterMoveNextControl = True
        Me.txtDocumento.Location = New System.Drawing.Point(2, 22)
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocumento.Properties.Appearance.Options.UseFont = True
        Me.txtDocumento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDocumento.Properties.MaxLength = 20
        Me.txtDocumento.Size = New System.Drawing.Size(157, 24)
        Me.txtDocumento.TabIndex = 15
        '
        'fraCPF
        '
        Me.fraCPF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPF.AppearanceCaption.Options.UseFont = True
        Me.fraCPF.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF.Controls.Add(Me.txtCPF)
        Me.fraCPF.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCPF.Location = New System.Drawing.Point(237, 2)
        Me.fraCPF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCPF.Name = "fraCPF"
        Me.fraCPF.Size = New System.Drawing.Size(153, 48)
        Me.fraCPF.TabIndex = 12
        Me.fraCPF.Text = "CPF"
        '
        'txtCPF
        '
        Me.txtCPF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(2, 22)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Properties.Appearance.Options.UseFont = True
        Me.txtCPF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Size = New System.Drawing.Size(149, 24)
        Me.txtCPF.TabIndex = 13
        '
        'fraCNPJ
        '
        Me.fraCNPJ.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCNPJ.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ.Controls.Add(Me.txtCNPJ)
        Me.fraCNPJ.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCNPJ.Location = New System.Drawing.Point(84, 2)
        Me.fraCNPJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ.Name = "fraCNPJ"
        Me.fraCNPJ.Size = New System.Drawing.Size(153, 48)
        Me.fraCNPJ.TabIndex = 10
        Me.fraCNPJ.Text = "CNPJ"
        '
        'txtCNPJ
        '
        Me.txtCNPJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCNPJ.EditValue = ""
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(2, 22)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ.Properties.Mask.EditMask = "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}"
        Me.txtCNPJ.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Size = New System.Drawing.Size(149, 24)
        Me.txtCNPJ.TabIndex = 11
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.txtResumo)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(0, 104)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(884, 48)
        Me.GroupControl4.TabIndex = 18
        Me.GroupControl4.Text = "Atividade / Atuação"
        '
        'txtResumo
        '
        Me.txtResumo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtResumo.EditValue = ""
        Me.txtResumo.EnterMoveNextControl = True
        Me.txtResumo.Location = New System.Drawing.Point(2, 22)
        Me.txtResumo.Name = "txtResumo"
        Me.txtResumo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResumo.Properties.Appearance.Options.UseFont = True
        Me.txtResumo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtResumo.Properties.MaxLength = 100
        Me.txtResumo.Size = New System.Drawing.Size(880, 24)
        Me.txtResumo.TabIndex = 19
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl26)
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Controls.Add(Me.fraCPF)
        Me.PanelControl3.Controls.Add(Me.fraCNPJ)
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 52)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(884, 52)
        Me.PanelControl3.TabIndex = 7
        '
        'frmFornecedorManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 495)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFornecedorManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fornecedor"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.txtContato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtRazao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtFantasia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FornecedorenderecosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AenderecoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FornecedorfonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AfoneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FornecedorinternetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AinternetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FornecedorcontasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cmbPessoa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ.ResumeLayout(False)
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtResumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl26 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRazao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFantasia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblData As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtContato As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodtipofone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colfone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodtipointernet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colinternet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodbanco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colagencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colconta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodpessoa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colcpfcnpj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbPessoa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDocumento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCNPJ As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtResumo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FornecedorenderecosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPagar As SyteLio.dsPagar
    Friend WithEvents FornecedorfonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FornecedorinternetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FornecedorcontasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApessoaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AenderecoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AinternetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AfoneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AbancoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCliente As SyteLio.dsCliente
    Friend WithEvents DsComunicacao As SyteLio.dsComunicacao
    Friend WithEvents DsApoio As SyteLio.dsApoio
    Friend WithEvents txtObs As System.Windows.Forms.RichTextBox
End Class
