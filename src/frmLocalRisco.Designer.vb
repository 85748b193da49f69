<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLocalRisco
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLocalRisco))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.SegitensfilhoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSegurosRE = New SyteLio.dsSegurosRE()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdFonteMenos = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdFonteMais = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraCI = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit5 = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit6 = New DevExpress.XtraEditors.SpinEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.fraEstado = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEstado = New DevExpress.XtraEditors.LookUpEdit()
        Me.AestadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCidade = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txtBairro = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtComplemento = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtLogradouro = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTipoLogradouro = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.fraCEP = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdBuscaCEP = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCEP = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SegitenscoberturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSeguros = New SyteLio.dsSeguros()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colchavecobertura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CoberturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colvaloris = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colpremio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfranquia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs_padrao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.SegitensclausulaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ClausulasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.BindingSourceItensPai = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsComunicacao = New SyteLio.dsComunicacao()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.SegitensfilhoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSegurosRE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraCI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCI.SuspendLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEstado.SuspendLayout()
        CType(Me.cmbEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AestadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtLogradouro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbTipoLogradouro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCEP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCEP.SuspendLayout()
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitenscoberturaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitensclausulaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClausulasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.BindingSourceItensPai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(934, 548)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Controls.Add(Me.fraCEP)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(932, 519)
        Me.XtraTabPage1.Text = "Dados Básicos"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.RichTextBox1)
        Me.GroupControl8.Controls.Add(Me.PanelControl5)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(0, 213)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(932, 306)
        Me.GroupControl8.TabIndex = 26
        Me.GroupControl8.Text = "Observações"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensfilhoBindingSource, "observacoes", True))
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(2, 58)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.ShowSelectionMargin = True
        Me.RichTextBox1.Size = New System.Drawing.Size(928, 246)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = ""
        '
        'SegitensfilhoBindingSource
        '
        Me.SegitensfilhoBindingSource.DataMember = "seg_itenslocal"
        Me.SegitensfilhoBindingSource.DataSource = Me.DsSegurosRE
        '
        'DsSegurosRE
        '
        Me.DsSegurosRE.DataSetName = "dsSegurosRE"
        Me.DsSegurosRE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.cmdFonteMenos)
        Me.PanelControl5.Controls.Add(Me.cmdFonteMais)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(928, 36)
        Me.PanelControl5.TabIndex = 10
        '
        'cmdFonteMenos
        '
        Me.cmdFonteMenos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFonteMenos.Appearance.Options.UseFont = True
        Me.cmdFonteMenos.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdFonteMenos.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFonteMenos.Location = New System.Drawing.Point(34, 2)
        Me.cmdFonteMenos.Name = "cmdFonteMenos"
        Me.cmdFonteMenos.Size = New System.Drawing.Size(32, 32)
        Me.cmdFonteMenos.TabIndex = 4
        Me.cmdFonteMenos.Text = "A"
        Me.cmdFonteMenos.ToolTip = "Alterar"
        '
        'cmdFonteMais
        '
        Me.cmdFonteMais.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFonteMais.Appearance.Options.UseFont = True
        Me.cmdFonteMais.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdFonteMais.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFonteMais.Location = New System.Drawing.Point(2, 2)
        Me.cmdFonteMais.Name = "cmdFonteMais"
        Me.cmdFonteMais.Size = New System.Drawing.Size(32, 32)
        Me.cmdFonteMais.TabIndex = 3
        Me.cmdFonteMais.Text = "A"
        Me.cmdFonteMais.ToolTip = "Incluir"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.fraCI)
        Me.PanelControl3.Controls.Add(Me.GroupControl19)
        Me.PanelControl3.Controls.Add(Me.GroupControl11)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 163)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(932, 50)
        Me.PanelControl3.TabIndex = 19
        '
        'fraCI
        '
        Me.fraCI.Controls.Add(Me.TextEdit6)
        Me.fraCI.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCI.Location = New System.Drawing.Point(167, 2)
        Me.fraCI.Name = "fraCI"
        Me.fraCI.Size = New System.Drawing.Size(211, 46)
        Me.fraCI.TabIndex = 24
        Me.fraCI.Text = "C.I."
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensfilhoBindingSource, "ci", True))
        Me.TextEdit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit6.EditValue = ""
        Me.TextEdit6.EnterMoveNextControl = True
        Me.TextEdit6.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit6.Properties.MaxLength = 20
        Me.TextEdit6.Size = New System.Drawing.Size(207, 24)
        Me.TextEdit6.TabIndex = 25
        '
        'GroupControl19
        '
        Me.GroupControl19.Controls.Add(Me.SpinEdit5)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(86, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(81, 46)
        Me.GroupControl19.TabIndex = 22
        Me.GroupControl19.Text = "Cl. Bônus"
        '
        'SpinEdit5
        '
        Me.SpinEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensfilhoBindingSource, "bonus", True))
        Me.SpinEdit5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit5.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit5.EnterMoveNextControl = True
        Me.SpinEdit5.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit5.Name = "SpinEdit5"
        Me.SpinEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit5.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit5.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit5.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit5.Properties.Mask.EditMask = "n0"
        Me.SpinEdit5.Properties.MaxLength = 2
        Me.SpinEdit5.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEdit5.Size = New System.Drawing.Size(77, 24)
        Me.SpinEdit5.TabIndex = 23
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.SpinEdit6)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(84, 46)
        Me.GroupControl11.TabIndex = 20
        Me.GroupControl11.Text = "Nº do Item"
        '
        'SpinEdit6
        '
        Me.SpinEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensfilhoBindingSource, "nitem", True))
        Me.SpinEdit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit6.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit6.EnterMoveNextControl = True
        Me.SpinEdit6.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit6.Name = "SpinEdit6"
        Me.SpinEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit6.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit6.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit6.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit6.Properties.Mask.EditMask = "n0"
        Me.SpinEdit6.Properties.MaxLength = 5
        Me.SpinEdit6.Properties.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.SpinEdit6.Size = New System.Drawing.Size(80, 24)
        Me.SpinEdit6.TabIndex = 21
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.fraEstado)
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.PanelControl2.Controls.Add(Me.GroupControl10)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 114)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(932, 49)
        Me.PanelControl2.TabIndex = 12
        '
        'fraEstado
        '
        Me.fraEstado.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEstado.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraEstado.AppearanceCaption.Options.UseFont = True
        Me.fraEstado.AppearanceCaption.Options.UseForeColor = True
        Me.fraEstado.Controls.Add(Me.cmbEstado)
        Me.fraEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraEstado.Location = New System.Drawing.Point(701, 2)
        Me.fraEstado.Name = "fraEstado"
        Me.fraEstado.Size = New System.Drawing.Size(229, 45)
        Me.fraEstado.TabIndex = 17
        Me.fraEstado.Text = "Estado"
        '
        'cmbEstado
        '
        Me.cmbEstado.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensfilhoBindingSource, "estado", True))
        Me.cmbEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEstado.EnterMoveNextControl = True
        Me.cmbEstado.Location = New System.Drawing.Point(2, 22)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEstado.Properties.Appearance.Options.UseFont = True
        Me.cmbEstado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEstado.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sigla", "Estado", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbEstado.Properties.DataSource = Me.AestadoBindingSource
        Me.cmbEstado.Properties.DisplayMember = "sigla"
        Me.cmbEstado.Properties.ValueMember = "sigla"
        Me.cmbEstado.Size = New System.Drawing.Size(225, 24)
        Me.cmbEstado.TabIndex = 18
        '
        'AestadoBindingSource
        '
        Me.AestadoBindingSource.DataMember = "a_estado"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.txtCidade)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(378, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(323, 45)
        Me.GroupControl9.TabIndex = 15
        Me.GroupControl9.Text = "Cidade"
        '
        'txtCidade
        '
        Me.txtCidade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensfilhoBindingSource, "cidade", True))
        Me.txtCidade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCidade.EnterMoveNextControl = True
        Me.txtCidade.Location = New System.Drawing.Point(2, 22)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCidade.Properties.Appearance.Options.UseFont = True
        Me.txtCidade.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCidade.Properties.MaxLength = 40
        Me.txtCidade.Size = New System.Drawing.Size(319, 24)
        Me.txtCidade.TabIndex = 16
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.txtBairro)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(376, 45)
        Me.GroupControl10.TabIndex = 13
        Me.GroupControl10.Text = "Bairro"
        '
        'txtBairro
        '
        Me.txtBairro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensfilhoBindingSource, "bairro", True))
        Me.txtBairro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBairro.EnterMoveNextControl = True
        Me.txtBairro.Location = New System.Drawing.Point(2, 22)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBairro.Properties.Appearance.Options.UseFont = True
        Me.txtBairro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBairro.Properties.MaxLength = 40
        Me.txtBairro.Size = New System.Drawing.Size(372, 24)
        Me.txtBairro.TabIndex = 14
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl6)
        Me.PanelControl4.Controls.Add(Me.GroupControl5)
        Me.PanelControl4.Controls.Add(Me.GroupControl4)
        Me.PanelControl4.Controls.Add(Me.GroupControl3)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(932, 49)
        Me.PanelControl4.TabIndex = 3
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.txtComplemento)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(701, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(229, 45)
        Me.GroupControl6.TabIndex = 10
        Me.GroupControl6.Text = "Complemento"
        '
        'txtComplemento
        '
        Me.txtComplemento.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensfilhoBindingSource, "complemento", True))
        Me.txtComplemento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtComplemento.EnterMoveNextControl = True
        Me.txtComplemento.Location = New System.Drawing.Point(2, 22)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplemento.Properties.Appearance.Options.UseFont = True
        Me.txtComplemento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComplemento.Properties.MaxLength = 20
        Me.txtComplemento.Size = New System.Drawing.Size(225, 24)
        Me.txtComplemento.TabIndex = 11
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.txtNumero)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(621, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(80, 45)
        Me.GroupControl5.TabIndex = 8
        Me.GroupControl5.Text = "Número"
        '
        'txtNumero
        '
        Me.txtNumero.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensfilhoBindingSource, "numero", True))
        Me.txtNumero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumero.EnterMoveNextControl = True
        Me.txtNumero.Location = New System.Drawing.Point(2, 22)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumero.Properties.MaxLength = 10
        Me.txtNumero.Size = New System.Drawing.Size(76, 24)
        Me.txtNumero.TabIndex = 9
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.txtLogradouro)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(167, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(454, 45)
        Me.GroupControl4.TabIndex = 6
        Me.GroupControl4.Text = "Logradouro"
        '
        'txtLogradouro
        '
        Me.txtLogradouro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensfilhoBindingSource, "logradouro", True))
        Me.txtLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLogradouro.EnterMoveNextControl = True
        Me.txtLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogradouro.Properties.Appearance.Options.UseFont = True
        Me.txtLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLogradouro.Properties.MaxLength = 60
        Me.txtLogradouro.Size = New System.Drawing.Size(450, 24)
        Me.txtLogradouro.TabIndex = 7
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.cmbTipoLogradouro)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(165, 45)
        Me.GroupControl3.TabIndex = 4
        Me.GroupControl3.Text = "Tipo de Logradouro"
        '
        'cmbTipoLogradouro
        '
        Me.cmbTipoLogradouro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensfilhoBindingSource, "tipologradouro", True))
        Me.cmbTipoLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTipoLogradouro.EnterMoveNextControl = True
        Me.cmbTipoLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.cmbTipoLogradouro.Name = "cmbTipoLogradouro"
        Me.cmbTipoLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoLogradouro.Properties.Appearance.Options.UseFont = True
        Me.cmbTipoLogradouro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipoLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmbTipoLogradouro.Properties.MaxLength = 10
        Me.cmbTipoLogradouro.Size = New System.Drawing.Size(161, 24)
        Me.cmbTipoLogradouro.TabIndex = 5
        '
        'fraCEP
        '
        Me.fraCEP.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCEP.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraCEP.AppearanceCaption.Options.UseFont = True
        Me.fraCEP.AppearanceCaption.Options.UseForeColor = True
        Me.fraCEP.Controls.Add(Me.SimpleButton6)
        Me.fraCEP.Controls.Add(Me.cmdBuscaCEP)
        Me.fraCEP.Controls.Add(Me.txtCEP)
        Me.fraCEP.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCEP.Location = New System.Drawing.Point(0, 0)
        Me.fraCEP.Name = "fraCEP"
        Me.fraCEP.Size = New System.Drawing.Size(932, 65)
        Me.fraCEP.TabIndex = 0
        Me.fraCEP.Text = "CEP"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(705, 22)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(225, 41)
        Me.SimpleButton6.TabIndex = 3
        Me.SimpleButton6.Text = "Endereço do Cliente"
        '
        'cmdBuscaCEP
        '
        Me.cmdBuscaCEP.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdBuscaCEP.ImageOptions.SvgImage = CType(resources.GetObject("cmdBuscaCEP.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdBuscaCEP.Location = New System.Drawing.Point(167, 25)
        Me.cmdBuscaCEP.Name = "cmdBuscaCEP"
        Me.cmdBuscaCEP.Size = New System.Drawing.Size(34, 34)
        Me.cmdBuscaCEP.TabIndex = 2
        Me.cmdBuscaCEP.ToolTip = "Incluir"
        '
        'txtCEP
        '
        Me.txtCEP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensfilhoBindingSource, "cep", True))
        Me.txtCEP.EditValue = ""
        Me.txtCEP.EnterMoveNextControl = True
        Me.txtCEP.Location = New System.Drawing.Point(5, 25)
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCEP.Properties.Appearance.Options.UseFont = True
        Me.txtCEP.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCEP.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtCEP.Properties.MaskSettings.Set("mask", "\d\d\d\d\d\-\d\d\d")
        Me.txtCEP.Size = New System.Drawing.Size(160, 34)
        Me.txtCEP.TabIndex = 1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl26)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(932, 519)
        Me.XtraTabPage2.Text = "Coberturas"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Controls.Add(Me.PanelControl6)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(637, 519)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Contratadas"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SegitenscoberturaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 67)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemCalcEdit1, Me.RepositoryItemTextEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(633, 450)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SegitenscoberturaBindingSource
        '
        Me.SegitenscoberturaBindingSource.DataMember = "seg_itenscobertura"
        Me.SegitenscoberturaBindingSource.DataSource = Me.DsSeguros
        '
        'DsSeguros
        '
        Me.DsSeguros.DataSetName = "dsSeguros"
        Me.DsSeguros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colchavecobertura, Me.colvaloris, Me.colpremio, Me.colfranquia, Me.colobs_padrao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 25
        '
        'colchavecobertura
        '
        Me.colchavecobertura.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colchavecobertura.AppearanceCell.Options.UseFont = True
        Me.colchavecobertura.AppearanceHeader.Options.UseTextOptions = True
        Me.colchavecobertura.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colchavecobertura.Caption = "Cobertura"
        Me.colchavecobertura.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colchavecobertura.FieldName = "chavecobertura"
        Me.colchavecobertura.Name = "colchavecobertura"
        Me.colchavecobertura.OptionsColumn.AllowEdit = False
        Me.colchavecobertura.OptionsColumn.AllowFocus = False
        Me.colchavecobertura.OptionsColumn.FixedWidth = True
        Me.colchavecobertura.Visible = True
        Me.colchavecobertura.VisibleIndex = 0
        Me.colchavecobertura.Width = 228
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Cobertura", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.CoberturasBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "chave"
        '
        'CoberturasBindingSource
        '
        Me.CoberturasBindingSource.DataMember = "coberturas"
        Me.CoberturasBindingSource.DataSource = Me.DsSeguros
        '
        'colvaloris
        '
        Me.colvaloris.AppearanceHeader.Options.UseTextOptions = True
        Me.colvaloris.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvaloris.Caption = "Valor Segurado"
        Me.colvaloris.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvaloris.FieldName = "valoris"
        Me.colvaloris.Name = "colvaloris"
        Me.colvaloris.OptionsColumn.FixedWidth = True
        Me.colvaloris.Visible = True
        Me.colvaloris.VisibleIndex = 1
        Me.colvaloris.Width = 100
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colpremio
        '
        Me.colpremio.AppearanceHeader.Options.UseTextOptions = True
        Me.colpremio.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpremio.Caption = "Prêmio"
        Me.colpremio.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colpremio.FieldName = "premio"
        Me.colpremio.Name = "colpremio"
        Me.colpremio.OptionsColumn.FixedWidth = True
        Me.colpremio.Visible = True
        Me.colpremio.VisibleIndex = 2
        Me.colpremio.Width = 100
        '
        'colfranquia
        '
        Me.colfranquia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfranquia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfranquia.Caption = "Valor Franquia"
        Me.colfranquia.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colfranquia.FieldName = "franquia"
        Me.colfranquia.Name = "colfranquia"
        Me.colfranquia.OptionsColumn.FixedWidth = True
        Me.colfranquia.Visible = True
        Me.colfranquia.VisibleIndex = 3
        Me.colfranquia.Width = 100
        '
        'colobs_padrao
        '
        Me.colobs_padrao.AppearanceHeader.Options.UseTextOptions = True
        Me.colobs_padrao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs_padrao.Caption = "Observações"
        Me.colobs_padrao.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colobs_padrao.FieldName = "obs"
        Me.colobs_padrao.Name = "colobs_padrao"
        Me.colobs_padrao.Visible = True
        Me.colobs_padrao.VisibleIndex = 4
        Me.colobs_padrao.Width = 85
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RepositoryItemTextEdit1.MaxLength = 40
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.SimpleButton10)
        Me.PanelControl6.Controls.Add(Me.SimpleButton5)
        Me.PanelControl6.Controls.Add(Me.SimpleButton3)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(633, 45)
        Me.PanelControl6.TabIndex = 0
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Options.UseTextOptions = True
        Me.SimpleButton10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton10.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton10.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.SimpleButton10.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton10.Location = New System.Drawing.Point(86, 2)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(84, 41)
        Me.SimpleButton10.TabIndex = 60
        Me.SimpleButton10.Text = "Excluir Layout"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(84, 41)
        Me.SimpleButton5.TabIndex = 59
        Me.SimpleButton5.Text = "Salvar Layout"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(547, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(84, 41)
        Me.SimpleButton3.TabIndex = 56
        Me.SimpleButton3.Text = "Excluir"
        '
        'GroupControl26
        '
        Me.GroupControl26.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl26.AppearanceCaption.Options.UseFont = True
        Me.GroupControl26.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl26.Controls.Add(Me.GridControl2)
        Me.GroupControl26.Controls.Add(Me.PanelControl7)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl26.Location = New System.Drawing.Point(637, 0)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(295, 519)
        Me.GroupControl26.TabIndex = 1
        Me.GroupControl26.Text = "Disponíveis"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CoberturasBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 67)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(291, 450)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.ColumnPanelRowHeight = 35
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.GridColumn2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 25
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Cobertura"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Ativo"
        Me.GridColumn2.FieldName = "ativo"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.SimpleButton4)
        Me.PanelControl7.Controls.Add(Me.SimpleButton2)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(291, 45)
        Me.PanelControl7.TabIndex = 1
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Options.UseTextOptions = True
        Me.SimpleButton4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(194, 2)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(95, 41)
        Me.SimpleButton4.TabIndex = 57
        Me.SimpleButton4.Text = "Cadastrar Nova"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(84, 41)
        Me.SimpleButton2.TabIndex = 56
        Me.SimpleButton2.Text = "Incluir"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl27)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl28)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(932, 519)
        Me.XtraTabPage3.Text = "Cláusulas"
        '
        'GroupControl27
        '
        Me.GroupControl27.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl27.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl27.AppearanceCaption.Options.UseFont = True
        Me.GroupControl27.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl27.Controls.Add(Me.GridControl3)
        Me.GroupControl27.Controls.Add(Me.PanelControl8)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl27.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(637, 519)
        Me.GroupControl27.TabIndex = 2
        Me.GroupControl27.Text = "Cláusulas"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.SegitensclausulaBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(2, 67)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2, Me.RepositoryItemTextEdit2})
        Me.GridControl3.Size = New System.Drawing.Size(633, 450)
        Me.GridControl3.TabIndex = 1
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'SegitensclausulaBindingSource
        '
        Me.SegitensclausulaBindingSource.DataMember = "seg_itensclausula"
        Me.SegitensclausulaBindingSource.DataSource = Me.DsSeguros
        '
        'GridView3
        '
        Me.GridView3.ColumnPanelRowHeight = 35
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn5})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 25
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Cláusula"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn1.FieldName = "chaveclausula"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.FixedWidth = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 316
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Cláusula", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.ClausulasBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "chave"
        '
        'ClausulasBindingSource
        '
        Me.ClausulasBindingSource.DataMember = "clausulas"
        Me.ClausulasBindingSource.DataSource = Me.DsSeguros
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Observações"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.GridColumn5.FieldName = "obs"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 297
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RepositoryItemTextEdit2.MaxLength = 40
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.SimpleButton7)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(633, 45)
        Me.PanelControl8.TabIndex = 0
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Options.UseTextOptions = True
        Me.SimpleButton7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton7.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton7.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(547, 2)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(84, 41)
        Me.SimpleButton7.TabIndex = 56
        Me.SimpleButton7.Text = "Excluir"
        '
        'GroupControl28
        '
        Me.GroupControl28.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl28.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl28.AppearanceCaption.Options.UseFont = True
        Me.GroupControl28.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl28.Controls.Add(Me.GridControl4)
        Me.GroupControl28.Controls.Add(Me.PanelControl9)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl28.Location = New System.Drawing.Point(637, 0)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(295, 519)
        Me.GroupControl28.TabIndex = 3
        Me.GroupControl28.Text = "Disponíveis"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.ClausulasBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(2, 67)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(291, 450)
        Me.GridControl4.TabIndex = 2
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.ColumnPanelRowHeight = 35
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.GridColumn3})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 25
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Cláusula"
        Me.GridColumn6.FieldName = "descricao"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Ativo"
        Me.GridColumn3.FieldName = "ativo"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.SimpleButton8)
        Me.PanelControl9.Controls.Add(Me.SimpleButton9)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(291, 45)
        Me.PanelControl9.TabIndex = 1
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Options.UseTextOptions = True
        Me.SimpleButton8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton8.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton8.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(194, 2)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(95, 41)
        Me.SimpleButton8.TabIndex = 57
        Me.SimpleButton8.Text = "Cadastrar Nova"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Options.UseTextOptions = True
        Me.SimpleButton9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton9.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton9.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton9.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton9.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(84, 41)
        Me.SimpleButton9.TabIndex = 56
        Me.SimpleButton9.Text = "Incluir"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdSalvar)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 548)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(934, 60)
        Me.PanelControl1.TabIndex = 28
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Appearance.Options.UseTextOptions = True
        Me.cmdSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSalvar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.LeftCenter
        Me.cmdSalvar.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvar.Location = New System.Drawing.Point(2, 2)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(55, 56)
        Me.cmdSalvar.TabIndex = 29
        Me.cmdSalvar.Text = "Salvar"
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.LeftCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(877, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 56)
        Me.cmdCancela.TabIndex = 30
        Me.cmdCancela.Text = "Sair"
        '
        'BindingSourceItensPai
        '
        Me.BindingSourceItensPai.DataMember = "seg_itens"
        Me.BindingSourceItensPai.DataSource = Me.DsSeguros
        '
        'DsComunicacao
        '
        Me.DsComunicacao.DataSetName = "dsComunicacao"
        Me.DsComunicacao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmLocalRisco
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 608)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmLocalRisco"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Itens"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.SegitensfilhoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSegurosRE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraCI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCI.ResumeLayout(False)
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraEstado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEstado.ResumeLayout(False)
        CType(Me.cmbEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AestadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtLogradouro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.cmbTipoLogradouro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCEP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCEP.ResumeLayout(False)
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegitenscoberturaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegitensclausulaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClausulasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.BindingSourceItensPai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SpinEdit6 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SpinEdit5 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents fraCI As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BindingSourceItensPai As System.Windows.Forms.BindingSource
    Friend WithEvents DsSeguros As SyteLio.dsSeguros
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl26 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CoberturasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SegitenscoberturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colchavecobertura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colvaloris As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpremio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfranquia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs_padrao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GroupControl27 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl28 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SegitensclausulaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClausulasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraEstado As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbEstado As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCidade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtBairro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtComplemento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtLogradouro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbTipoLogradouro As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents fraCEP As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdBuscaCEP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCEP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DsSegurosRE As dsSegurosRE
    Friend WithEvents SegitensfilhoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AestadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsComunicacao As dsComunicacao
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFonteMenos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFonteMais As DevExpress.XtraEditors.SimpleButton
End Class
