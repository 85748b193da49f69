<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientesResumo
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
    'Não o modifique por meio do editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ButtonImageOptions3 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientesResumo))
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        Me.fraCPF = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.fraNascimento = New DevExpress.XtraEditors.GroupControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.ClientesenderecosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ClientesfonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodtipofone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.ClientesinternetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodtipointernet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinternet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraCNPJ = New DevExpress.XtraEditors.GroupControl()
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraNascimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNascimento.SuspendLayout()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesenderecosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesfonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesinternetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ.SuspendLayout()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.WebBrowser1)
        Me.GroupControl7.Controls.Add(Me.TextEdit1)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(797, 52)
        Me.GroupControl7.TabIndex = 10
        Me.GroupControl7.Text = "Nome do Cliente"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(686, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(82, 40)
        Me.WebBrowser1.TabIndex = 33
        Me.WebBrowser1.Visible = False
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit1.Properties.MaxLength = 60
        Me.TextEdit1.Size = New System.Drawing.Size(793, 28)
        Me.TextEdit1.TabIndex = 10
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "clientes_resumo"
        Me.ClientesBindingSource.DataSource = Me.DsCliente
        '
        'DsCliente
        '
        Me.DsCliente.DataSetName = "dsCliente"
        Me.DsCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraCPF
        '
        Me.fraCPF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPF.AppearanceCaption.Options.UseFont = True
        Me.fraCPF.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF.Controls.Add(Me.txtCPF)
        Me.fraCPF.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Formato", True, ButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraCPF.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraCPF.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCPF.Location = New System.Drawing.Point(265, 2)
        Me.fraCPF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCPF.Name = "fraCPF"
        Me.fraCPF.Size = New System.Drawing.Size(140, 47)
        Me.fraCPF.TabIndex = 16
        Me.fraCPF.Text = "CPF"
        '
        'txtCPF
        '
        Me.txtCPF.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "cpf", True))
        Me.txtCPF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCPF.EditValue = ""
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(2, 22)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Properties.Appearance.Options.UseFont = True
        Me.txtCPF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Size = New System.Drawing.Size(136, 24)
        Me.txtCPF.TabIndex = 16
        '
        'fraNascimento
        '
        Me.fraNascimento.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNascimento.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraNascimento.AppearanceCaption.Options.UseFont = True
        Me.fraNascimento.AppearanceCaption.Options.UseForeColor = True
        Me.fraNascimento.Controls.Add(Me.DateEdit2)
        Me.fraNascimento.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraNascimento.Location = New System.Drawing.Point(157, 2)
        Me.fraNascimento.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraNascimento.Name = "fraNascimento"
        Me.fraNascimento.Size = New System.Drawing.Size(108, 47)
        Me.fraNascimento.TabIndex = 31
        Me.fraNascimento.Text = "Nascimento"
        '
        'DateEdit2
        '
        Me.DateEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "nascimento", True))
        Me.DateEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.EnterMoveNextControl = True
        Me.DateEdit2.Location = New System.Drawing.Point(2, 22)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit2.Size = New System.Drawing.Size(104, 24)
        Me.DateEdit2.TabIndex = 31
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.ClientesenderecosBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(42, 22)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(753, 116)
        Me.GridControl4.TabIndex = 32
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'ClientesenderecosBindingSource
        '
        Me.ClientesenderecosBindingSource.DataMember = "clientes_enderecos"
        Me.ClientesenderecosBindingSource.DataSource = Me.DsCliente
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21})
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
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.AllowFocus = False
        Me.GridColumn15.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn15.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn15.OptionsFilter.AllowFilter = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 46
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Tipo"
        Me.GridColumn16.FieldName = "tipo_descricao"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn16.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn16.OptionsFilter.AllowFilter = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 88
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Endereço"
        Me.GridColumn17.FieldName = "endereco"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn17.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn17.OptionsFilter.AllowFilter = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 2
        Me.GridColumn17.Width = 310
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Bairro"
        Me.GridColumn18.FieldName = "bairro"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn18.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn18.OptionsFilter.AllowFilter = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        Me.GridColumn18.Width = 127
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Cidade"
        Me.GridColumn19.FieldName = "cidade"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn19.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn19.OptionsFilter.AllowFilter = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        Me.GridColumn19.Width = 104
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
        Me.GridColumn20.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn20.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn20.OptionsFilter.AllowFilter = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 5
        Me.GridColumn20.Width = 26
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "CEP"
        Me.GridColumn21.FieldName = "cep"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn21.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn21.OptionsFilter.AllowFilter = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 6
        Me.GridColumn21.Width = 76
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ClientesfonesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(42, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(753, 116)
        Me.GridControl1.TabIndex = 33
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ClientesfonesBindingSource
        '
        Me.ClientesfonesBindingSource.DataMember = "clientes_fones"
        Me.ClientesfonesBindingSource.DataSource = Me.DsCliente
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodtipofone, Me.colfone, Me.colobs})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcodtipofone
        '
        Me.colcodtipofone.Caption = "Tipo"
        Me.colcodtipofone.FieldName = "tipo_descricao"
        Me.colcodtipofone.Name = "colcodtipofone"
        Me.colcodtipofone.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodtipofone.OptionsFilter.AllowAutoFilter = False
        Me.colcodtipofone.OptionsFilter.AllowFilter = False
        Me.colcodtipofone.Visible = True
        Me.colcodtipofone.VisibleIndex = 0
        Me.colcodtipofone.Width = 131
        '
        'colfone
        '
        Me.colfone.Caption = "Número"
        Me.colfone.FieldName = "fone"
        Me.colfone.Name = "colfone"
        Me.colfone.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colfone.OptionsFilter.AllowAutoFilter = False
        Me.colfone.OptionsFilter.AllowFilter = False
        Me.colfone.Visible = True
        Me.colfone.VisibleIndex = 1
        Me.colfone.Width = 318
        '
        'colobs
        '
        Me.colobs.Caption = "Observações"
        Me.colobs.FieldName = "obs"
        Me.colobs.Name = "colobs"
        Me.colobs.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colobs.OptionsFilter.AllowAutoFilter = False
        Me.colobs.OptionsFilter.AllowFilter = False
        Me.colobs.Visible = True
        Me.colobs.VisibleIndex = 2
        Me.colobs.Width = 328
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.ClientesinternetBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(42, 22)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(753, 116)
        Me.GridControl5.TabIndex = 34
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'ClientesinternetBindingSource
        '
        Me.ClientesinternetBindingSource.DataMember = "clientes_internet"
        Me.ClientesinternetBindingSource.DataSource = Me.DsCliente
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodtipointernet, Me.colinternet, Me.colobs1})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colcodtipointernet
        '
        Me.colcodtipointernet.Caption = "Tipo"
        Me.colcodtipointernet.FieldName = "tipo_descricao"
        Me.colcodtipointernet.Name = "colcodtipointernet"
        Me.colcodtipointernet.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodtipointernet.OptionsFilter.AllowAutoFilter = False
        Me.colcodtipointernet.OptionsFilter.AllowFilter = False
        Me.colcodtipointernet.Visible = True
        Me.colcodtipointernet.VisibleIndex = 0
        Me.colcodtipointernet.Width = 83
        '
        'colinternet
        '
        Me.colinternet.Caption = "Endereço Eletrônico"
        Me.colinternet.FieldName = "internet"
        Me.colinternet.Name = "colinternet"
        Me.colinternet.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colinternet.OptionsFilter.AllowAutoFilter = False
        Me.colinternet.OptionsFilter.AllowFilter = False
        Me.colinternet.Visible = True
        Me.colinternet.VisibleIndex = 1
        Me.colinternet.Width = 314
        '
        'colobs1
        '
        Me.colobs1.Caption = "Observações"
        Me.colobs1.FieldName = "obs"
        Me.colobs1.Name = "colobs1"
        Me.colobs1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colobs1.OptionsFilter.AllowAutoFilter = False
        Me.colobs1.OptionsFilter.AllowFilter = False
        Me.colobs1.Visible = True
        Me.colobs1.VisibleIndex = 2
        Me.colobs1.Width = 329
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.TextEdit11)
        Me.GroupControl9.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Enviar", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl9.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(560, 2)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(235, 47)
        Me.GroupControl9.TabIndex = 55
        Me.GroupControl9.Text = "Email Comunicação"
        '
        'TextEdit11
        '
        Me.TextEdit11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "email", True))
        Me.TextEdit11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit11.EnterMoveNextControl = True
        Me.TextEdit11.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Mask.EditMask = "[-a-zA-Z0-9][-.a-zA-Z0-9]*@[-.a-zA-Z0-9]+(\.[-.a-zA-Z0-9]+)*\.(com|edu|info|gov|int" &
    "|mil|net|org|biz|name|museum|coop|aero|pro|tv|[a-zA-Z]{2})"
        Me.TextEdit11.Properties.MaxLength = 50
        Me.TextEdit11.Size = New System.Drawing.Size(231, 24)
        Me.TextEdit11.TabIndex = 55
        '
        'GroupControl31
        '
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl31.Controls.Add(Me.TextEdit10)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(405, 2)
        Me.GroupControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(155, 47)
        Me.GroupControl31.TabIndex = 38
        Me.GroupControl31.Text = "Celular para SMS"
        '
        'TextEdit10
        '
        Me.TextEdit10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "fonesms", True))
        Me.TextEdit10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit10.EditValue = ""
        Me.TextEdit10.EnterMoveNextControl = True
        Me.TextEdit10.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit10.Properties.Mask.EditMask = "\([1-9]{2}\)\ [7-9][0-9]{3,4}\-[0-9]{4}"
        Me.TextEdit10.Properties.MaxLength = 20
        Me.TextEdit10.Size = New System.Drawing.Size(151, 24)
        Me.TextEdit10.TabIndex = 54
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GridControl4)
        Me.GroupControl1.Controls.Add(Me.PanelControl3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl1.Location = New System.Drawing.Point(2, 169)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(797, 140)
        Me.GroupControl1.TabIndex = 40
        Me.GroupControl1.Text = "Endereços"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton9)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(40, 116)
        Me.PanelControl3.TabIndex = 33
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton9.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton9.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton9.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.GridControl1)
        Me.GroupControl2.Controls.Add(Me.PanelControl4)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl2.Location = New System.Drawing.Point(2, 309)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(797, 140)
        Me.GroupControl2.TabIndex = 41
        Me.GroupControl2.Text = "Telefones"
        '
        'PanelControl4
        '
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl4.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(40, 116)
        Me.PanelControl4.TabIndex = 34
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.GridControl5)
        Me.GroupControl3.Controls.Add(Me.PanelControl5)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl3.Location = New System.Drawing.Point(2, 449)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(797, 140)
        Me.GroupControl3.TabIndex = 42
        Me.GroupControl3.Text = "E-mails"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.SimpleButton8)
        Me.PanelControl5.Controls.Add(Me.SimpleButton3)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl5.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(40, 116)
        Me.PanelControl5.TabIndex = 35
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(2, 38)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton8.TabIndex = 1
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(36, 36)
        Me.SimpleButton3.TabIndex = 0
        '
        'fraCNPJ
        '
        Me.fraCNPJ.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCNPJ.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ.Controls.Add(Me.txtCNPJ)
        Me.fraCNPJ.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Formato", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraCNPJ.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraCNPJ.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCNPJ.Location = New System.Drawing.Point(2, 2)
        Me.fraCNPJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ.Name = "fraCNPJ"
        Me.fraCNPJ.Size = New System.Drawing.Size(155, 47)
        Me.fraCNPJ.TabIndex = 48
        Me.fraCNPJ.Text = "CNPJ"
        '
        'txtCNPJ
        '
        Me.txtCNPJ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "cnpj", True))
        Me.txtCNPJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCNPJ.EditValue = ""
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(2, 22)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ.Properties.Mask.EditMask = "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}"
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Size = New System.Drawing.Size(151, 24)
        Me.txtCNPJ.TabIndex = 48
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 83
        Me.NavBarControl1.Size = New System.Drawing.Size(83, 591)
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl6)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(83, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(801, 591)
        Me.PanelControl1.TabIndex = 50
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl4)
        Me.PanelControl6.Controls.Add(Me.GroupControl10)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 105)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(797, 51)
        Me.PanelControl6.TabIndex = 50
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.TextEdit2)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(405, 2)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(390, 47)
        Me.GroupControl4.TabIndex = 55
        Me.GroupControl4.Text = "Email do Produtor"
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "produtor_email", True))
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit2.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Mask.EditMask = "[-a-zA-Z0-9][-.a-zA-Z0-9]*@[-.a-zA-Z0-9]+(\.[-.a-zA-Z0-9]+)*\.(com|edu|info|gov|int" &
    "|mil|net|org|biz|name|museum|coop|aero|pro|tv|[a-zA-Z]{2})"
        Me.TextEdit2.Properties.MaxLength = 50
        Me.TextEdit2.Size = New System.Drawing.Size(386, 24)
        Me.TextEdit2.TabIndex = 55
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.TextEdit3)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(403, 47)
        Me.GroupControl10.TabIndex = 48
        Me.GroupControl10.Text = "Produtor Responsável"
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "produtor_nome", True))
        Me.TextEdit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit3.EnterMoveNextControl = True
        Me.TextEdit3.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Mask.EditMask = "[-a-zA-Z0-9][-.a-zA-Z0-9]*@[-.a-zA-Z0-9]+(\.[-.a-zA-Z0-9]+)*\.(com|edu|info|gov|int" &
    "|mil|net|org|biz|name|museum|coop|aero|pro|tv|[a-zA-Z]{2})"
        Me.TextEdit3.Properties.MaxLength = 50
        Me.TextEdit3.Size = New System.Drawing.Size(399, 24)
        Me.TextEdit3.TabIndex = 56
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.PanelControl2.Controls.Add(Me.GroupControl31)
        Me.PanelControl2.Controls.Add(Me.fraCPF)
        Me.PanelControl2.Controls.Add(Me.fraNascimento)
        Me.PanelControl2.Controls.Add(Me.fraCNPJ)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 54)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(797, 51)
        Me.PanelControl2.TabIndex = 49
        '
        'frmClientesResumo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 591)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(886, 567)
        Me.Name = "frmClientesResumo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resumo do Cliente"
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraNascimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNascimento.ResumeLayout(False)
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesenderecosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesfonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesinternetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ.ResumeLayout(False)
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraNascimento As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodtipofone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodtipointernet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinternet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl31 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DsCliente As SyteLio.dsCliente
    Friend WithEvents ClientesenderecosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientesfonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientesinternetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fraCNPJ As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
End Class
