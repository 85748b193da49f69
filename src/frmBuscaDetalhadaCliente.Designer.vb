<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscaDetalhadaCliente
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
    'Pode ser modificado no Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscaDetalhadaCliente))
        Me.fraTexto = New DevExpress.XtraEditors.GroupControl()
        Me.txtTexto = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraExtra = New DevExpress.XtraEditors.GroupControl()
        Me.fraExtraData = New DevExpress.XtraEditors.GroupControl()
        Me.dteExtra = New DevExpress.XtraEditors.DateEdit()
        Me.fraExtraTexto = New DevExpress.XtraEditors.GroupControl()
        Me.txtExtra = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmbCamposCliente = New DevExpress.XtraEditors.LookUpEdit()
        Me.AcamposclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsExtras = New SyteLio.dsExtras()
        Me.cmbCamposItem = New DevExpress.XtraEditors.LookUpEdit()
        Me.AcampositemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbCamposCapa = New DevExpress.XtraEditors.LookUpEdit()
        Me.AcamposcapaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblDemora = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.fraCombo = New DevExpress.XtraEditors.GroupControl()
        Me.cmbPessoa = New DevExpress.XtraEditors.LookUpEdit()
        Me.ApessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        Me.cmbRamo = New DevExpress.XtraEditors.LookUpEdit()
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.cmbProdutor = New DevExpress.XtraEditors.LookUpEdit()
        Me.produtoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTipoBusca = New DevExpress.XtraEditors.LookUpEdit()
        Me.OpcoesbuscaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.fraTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTexto.SuspendLayout()
        CType(Me.txtTexto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraExtra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraExtra.SuspendLayout()
        CType(Me.fraExtraData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraExtraData.SuspendLayout()
        CType(Me.dteExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteExtra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraExtraTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraExtraTexto.SuspendLayout()
        CType(Me.txtExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.cmbCamposCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcamposclienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsExtras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCamposItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcampositemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCamposCapa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcamposcapaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCombo.SuspendLayout()
        CType(Me.cmbPessoa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.produtoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbTipoBusca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcoesbuscaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraTexto
        '
        Me.fraTexto.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTexto.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraTexto.AppearanceCaption.Options.UseFont = True
        Me.fraTexto.AppearanceCaption.Options.UseForeColor = True
        Me.fraTexto.Controls.Add(Me.txtTexto)
        Me.fraTexto.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTexto.Location = New System.Drawing.Point(2, 61)
        Me.fraTexto.Name = "fraTexto"
        Me.fraTexto.Size = New System.Drawing.Size(459, 59)
        Me.fraTexto.TabIndex = 0
        Me.fraTexto.Text = "titulo"
        '
        'txtTexto
        '
        Me.txtTexto.Location = New System.Drawing.Point(5, 25)
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTexto.Properties.Appearance.Options.UseFont = True
        Me.txtTexto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTexto.Properties.MaxLength = 30
        Me.txtTexto.Size = New System.Drawing.Size(448, 28)
        Me.txtTexto.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraExtra)
        Me.PanelControl1.Controls.Add(Me.lblDemora)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.fraCombo)
        Me.PanelControl1.Controls.Add(Me.fraTexto)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(463, 620)
        Me.PanelControl1.TabIndex = 26
        '
        'fraExtra
        '
        Me.fraExtra.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraExtra.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraExtra.AppearanceCaption.Options.UseFont = True
        Me.fraExtra.AppearanceCaption.Options.UseForeColor = True
        Me.fraExtra.Controls.Add(Me.fraExtraData)
        Me.fraExtra.Controls.Add(Me.fraExtraTexto)
        Me.fraExtra.Controls.Add(Me.PanelControl3)
        Me.fraExtra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraExtra.Location = New System.Drawing.Point(2, 179)
        Me.fraExtra.Name = "fraExtra"
        Me.fraExtra.Size = New System.Drawing.Size(459, 334)
        Me.fraExtra.TabIndex = 3
        Me.fraExtra.Text = "titulo"
        '
        'fraExtraData
        '
        Me.fraExtraData.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraExtraData.Appearance.Options.UseFont = True
        Me.fraExtraData.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraExtraData.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraExtraData.AppearanceCaption.Options.UseFont = True
        Me.fraExtraData.AppearanceCaption.Options.UseForeColor = True
        Me.fraExtraData.Controls.Add(Me.dteExtra)
        Me.fraExtraData.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraExtraData.Location = New System.Drawing.Point(2, 120)
        Me.fraExtraData.Name = "fraExtraData"
        Me.fraExtraData.Size = New System.Drawing.Size(455, 59)
        Me.fraExtraData.TabIndex = 8
        Me.fraExtraData.Text = "Data"
        '
        'dteExtra
        '
        Me.dteExtra.EditValue = Nothing
        Me.dteExtra.Location = New System.Drawing.Point(5, 26)
        Me.dteExtra.Name = "dteExtra"
        Me.dteExtra.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dteExtra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteExtra.Properties.Appearance.Options.UseFont = True
        Me.dteExtra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteExtra.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteExtra.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dteExtra.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dteExtra.Size = New System.Drawing.Size(443, 28)
        Me.dteExtra.TabIndex = 0
        '
        'fraExtraTexto
        '
        Me.fraExtraTexto.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraExtraTexto.Appearance.Options.UseFont = True
        Me.fraExtraTexto.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraExtraTexto.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraExtraTexto.AppearanceCaption.Options.UseFont = True
        Me.fraExtraTexto.AppearanceCaption.Options.UseForeColor = True
        Me.fraExtraTexto.Controls.Add(Me.txtExtra)
        Me.fraExtraTexto.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraExtraTexto.Location = New System.Drawing.Point(2, 61)
        Me.fraExtraTexto.Name = "fraExtraTexto"
        Me.fraExtraTexto.Size = New System.Drawing.Size(455, 59)
        Me.fraExtraTexto.TabIndex = 7
        Me.fraExtraTexto.Text = "Descrição"
        '
        'txtExtra
        '
        Me.txtExtra.Location = New System.Drawing.Point(5, 25)
        Me.txtExtra.Name = "txtExtra"
        Me.txtExtra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtra.Properties.Appearance.Options.UseFont = True
        Me.txtExtra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtExtra.Properties.MaxLength = 30
        Me.txtExtra.Size = New System.Drawing.Size(443, 28)
        Me.txtExtra.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmbCamposCliente)
        Me.PanelControl3.Controls.Add(Me.cmbCamposItem)
        Me.PanelControl3.Controls.Add(Me.cmbCamposCapa)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(455, 39)
        Me.PanelControl3.TabIndex = 6
        '
        'cmbCamposCliente
        '
        Me.cmbCamposCliente.Location = New System.Drawing.Point(5, 6)
        Me.cmbCamposCliente.Name = "cmbCamposCliente"
        Me.cmbCamposCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCamposCliente.Properties.Appearance.Options.UseFont = True
        Me.cmbCamposCliente.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCamposCliente.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCamposCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCamposCliente.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Campo Extra", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbCamposCliente.Properties.DataSource = Me.AcamposclienteBindingSource
        Me.cmbCamposCliente.Properties.DisplayMember = "descricao"
        Me.cmbCamposCliente.Properties.DropDownRows = 12
        Me.cmbCamposCliente.Properties.ValueMember = "codigo"
        Me.cmbCamposCliente.Size = New System.Drawing.Size(443, 28)
        Me.cmbCamposCliente.TabIndex = 3
        '
        'AcamposclienteBindingSource
        '
        Me.AcamposclienteBindingSource.DataMember = "a_camposcliente"
        Me.AcamposclienteBindingSource.DataSource = Me.DsExtras
        '
        'DsExtras
        '
        Me.DsExtras.DataSetName = "dsExtras"
        Me.DsExtras.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbCamposItem
        '
        Me.cmbCamposItem.Location = New System.Drawing.Point(5, 6)
        Me.cmbCamposItem.Name = "cmbCamposItem"
        Me.cmbCamposItem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCamposItem.Properties.Appearance.Options.UseFont = True
        Me.cmbCamposItem.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCamposItem.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCamposItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCamposItem.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Campo Extra", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbCamposItem.Properties.DataSource = Me.AcampositemBindingSource
        Me.cmbCamposItem.Properties.DisplayMember = "descricao"
        Me.cmbCamposItem.Properties.DropDownRows = 12
        Me.cmbCamposItem.Properties.ValueMember = "codigo"
        Me.cmbCamposItem.Size = New System.Drawing.Size(443, 28)
        Me.cmbCamposItem.TabIndex = 5
        '
        'AcampositemBindingSource
        '
        Me.AcampositemBindingSource.DataMember = "a_campositem"
        Me.AcampositemBindingSource.DataSource = Me.DsExtras
        '
        'cmbCamposCapa
        '
        Me.cmbCamposCapa.Location = New System.Drawing.Point(5, 6)
        Me.cmbCamposCapa.Name = "cmbCamposCapa"
        Me.cmbCamposCapa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCamposCapa.Properties.Appearance.Options.UseFont = True
        Me.cmbCamposCapa.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCamposCapa.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCamposCapa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCamposCapa.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Campo Extra", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbCamposCapa.Properties.DataSource = Me.AcamposcapaBindingSource
        Me.cmbCamposCapa.Properties.DisplayMember = "descricao"
        Me.cmbCamposCapa.Properties.DropDownRows = 12
        Me.cmbCamposCapa.Properties.ValueMember = "codigo"
        Me.cmbCamposCapa.Size = New System.Drawing.Size(443, 28)
        Me.cmbCamposCapa.TabIndex = 4
        '
        'AcamposcapaBindingSource
        '
        Me.AcamposcapaBindingSource.DataMember = "a_camposcapa"
        Me.AcamposcapaBindingSource.DataSource = Me.DsExtras
        '
        'lblDemora
        '
        Me.lblDemora.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemora.Appearance.Options.UseFont = True
        Me.lblDemora.Appearance.Options.UseTextOptions = True
        Me.lblDemora.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblDemora.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDemora.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDemora.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblDemora.Location = New System.Drawing.Point(2, 513)
        Me.lblDemora.Name = "lblDemora"
        Me.lblDemora.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblDemora.Size = New System.Drawing.Size(459, 36)
        Me.lblDemora.TabIndex = 29
        Me.lblDemora.Text = "Esta consulta pode ser demorada. Só serão buscados CLIENTES EFETIVOS."
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 549)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(459, 69)
        Me.PanelControl2.TabIndex = 28
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(392, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 12
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 11
        Me.cmdConfirma.Text = "Buscar"
        '
        'fraCombo
        '
        Me.fraCombo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCombo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCombo.AppearanceCaption.Options.UseFont = True
        Me.fraCombo.AppearanceCaption.Options.UseForeColor = True
        Me.fraCombo.Controls.Add(Me.cmbPessoa)
        Me.fraCombo.Controls.Add(Me.cmbRamo)
        Me.fraCombo.Controls.Add(Me.cmbProdutor)
        Me.fraCombo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCombo.Location = New System.Drawing.Point(2, 120)
        Me.fraCombo.Name = "fraCombo"
        Me.fraCombo.Size = New System.Drawing.Size(459, 59)
        Me.fraCombo.TabIndex = 2
        Me.fraCombo.Text = "titulo"
        '
        'cmbPessoa
        '
        Me.cmbPessoa.Location = New System.Drawing.Point(5, 25)
        Me.cmbPessoa.Name = "cmbPessoa"
        Me.cmbPessoa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPessoa.Properties.Appearance.Options.UseFont = True
        Me.cmbPessoa.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPessoa.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbPessoa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Pessoa", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbPessoa.Properties.DataSource = Me.ApessoaBindingSource
        Me.cmbPessoa.Properties.DisplayMember = "descricao"
        Me.cmbPessoa.Properties.DropDownRows = 12
        Me.cmbPessoa.Properties.ValueMember = "codigo"
        Me.cmbPessoa.Size = New System.Drawing.Size(448, 28)
        Me.cmbPessoa.TabIndex = 2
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
        'cmbRamo
        '
        Me.cmbRamo.Location = New System.Drawing.Point(5, 25)
        Me.cmbRamo.Name = "cmbRamo"
        Me.cmbRamo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRamo.Properties.Appearance.Options.UseFont = True
        Me.cmbRamo.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRamo.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbRamo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRamo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Ramo", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbRamo.Properties.DataSource = Me.RamosBindingSource
        Me.cmbRamo.Properties.DisplayMember = "descricao"
        Me.cmbRamo.Properties.DropDownRows = 12
        Me.cmbRamo.Properties.ValueMember = "codigo"
        Me.cmbRamo.Size = New System.Drawing.Size(448, 28)
        Me.cmbRamo.TabIndex = 1
        '
        'RamosBindingSource
        '
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbProdutor
        '
        Me.cmbProdutor.Location = New System.Drawing.Point(5, 25)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProdutor.Properties.Appearance.Options.UseFont = True
        Me.cmbProdutor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProdutor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbProdutor.Properties.DataSource = Me.produtoresBindingSource
        Me.cmbProdutor.Properties.DisplayMember = "nome"
        Me.cmbProdutor.Properties.DropDownRows = 12
        Me.cmbProdutor.Properties.ValueMember = "codprod"
        Me.cmbProdutor.Size = New System.Drawing.Size(448, 28)
        Me.cmbProdutor.TabIndex = 0
        '
        'produtoresBindingSource
        '
        Me.produtoresBindingSource.DataMember = "produtores"
        Me.produtoresBindingSource.DataSource = Me.DsCadastros
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.cmbTipoBusca)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(459, 59)
        Me.GroupControl1.TabIndex = 30
        Me.GroupControl1.Text = "Tipo de Busca"
        '
        'cmbTipoBusca
        '
        Me.cmbTipoBusca.Location = New System.Drawing.Point(5, 25)
        Me.cmbTipoBusca.Name = "cmbTipoBusca"
        Me.cmbTipoBusca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoBusca.Properties.Appearance.Options.UseFont = True
        Me.cmbTipoBusca.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoBusca.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbTipoBusca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipoBusca.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Opções de Busca", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbTipoBusca.Properties.DataSource = Me.OpcoesbuscaBindingSource
        Me.cmbTipoBusca.Properties.DisplayMember = "descricao"
        Me.cmbTipoBusca.Properties.DropDownRows = 20
        Me.cmbTipoBusca.Properties.ValueMember = "codigo"
        Me.cmbTipoBusca.Size = New System.Drawing.Size(448, 28)
        Me.cmbTipoBusca.TabIndex = 2
        '
        'OpcoesbuscaBindingSource
        '
        Me.OpcoesbuscaBindingSource.DataMember = "opcoes_busca"
        Me.OpcoesbuscaBindingSource.DataSource = Me.DsCliente
        '
        'frmBuscaDetalhadaCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 620)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuscaDetalhadaCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscar Cliente"
        CType(Me.fraTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTexto.ResumeLayout(False)
        CType(Me.txtTexto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraExtra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraExtra.ResumeLayout(False)
        CType(Me.fraExtraData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraExtraData.ResumeLayout(False)
        CType(Me.dteExtra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraExtraTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraExtraTexto.ResumeLayout(False)
        CType(Me.txtExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.cmbCamposCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcamposclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsExtras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCamposItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcampositemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCamposCapa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcamposcapaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCombo.ResumeLayout(False)
        CType(Me.cmbPessoa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.produtoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cmbTipoBusca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcoesbuscaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraTexto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtTexto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraExtra As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCombo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbProdutor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents produtoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As SyteLio.dsCadastros
    Friend WithEvents cmbRamo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbPessoa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsCliente As SyteLio.dsCliente
    Friend WithEvents ApessoaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RamosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmbCamposItem As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbCamposCapa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbCamposCliente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsExtras As SyteLio.dsExtras
    Friend WithEvents AcamposclienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcamposcapaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcampositemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraExtraData As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraExtraTexto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtExtra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dteExtra As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDemora As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbTipoBusca As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents OpcoesbuscaBindingSource As System.Windows.Forms.BindingSource
End Class
