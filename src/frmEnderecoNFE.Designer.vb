<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnderecoNFE
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnderecoNFE))
        Me.AenderecoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsComunicacao = New SyteLio.dsComunicacao()
        Me.fraCEP = New DevExpress.XtraEditors.GroupControl()
        Me.cmdBuscaCEP = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCEP = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtComplemento = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtLogradouro = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTipoLogradouro = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.fraEstado = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEstado = New DevExpress.XtraEditors.LookUpEdit()
        Me.AestadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCidade = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txtBairro = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.BindingSourceCompleta_CEP = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtRazao = New DevExpress.XtraEditors.TextEdit()
        Me.fraCNPJ = New DevExpress.XtraEditors.GroupControl()
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.fraDetalhePrestador = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSerie = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.spUltimo = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCidadeEmissao = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.fraCPF = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.ApessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        CType(Me.AenderecoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCEP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCEP.SuspendLayout()
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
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
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.BindingSourceCompleta_CEP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtRazao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ.SuspendLayout()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.fraDetalhePrestador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDetalhePrestador.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.spUltimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtCidadeEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'fraCEP
        '
        Me.fraCEP.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCEP.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCEP.AppearanceCaption.Options.UseFont = True
        Me.fraCEP.AppearanceCaption.Options.UseForeColor = True
        Me.fraCEP.Controls.Add(Me.cmdBuscaCEP)
        Me.fraCEP.Controls.Add(Me.txtCEP)
        Me.fraCEP.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCEP.Location = New System.Drawing.Point(0, 104)
        Me.fraCEP.Name = "fraCEP"
        Me.fraCEP.Size = New System.Drawing.Size(844, 58)
        Me.fraCEP.TabIndex = 6
        Me.fraCEP.Text = "CEP"
        '
        'cmdBuscaCEP
        '
        Me.cmdBuscaCEP.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdBuscaCEP.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdBuscaCEP.ImageOptions.SvgImage = CType(resources.GetObject("cmdBuscaCEP.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdBuscaCEP.Location = New System.Drawing.Point(148, 22)
        Me.cmdBuscaCEP.Name = "cmdBuscaCEP"
        Me.cmdBuscaCEP.Size = New System.Drawing.Size(32, 34)
        Me.cmdBuscaCEP.TabIndex = 19
        Me.cmdBuscaCEP.ToolTip = "Incluir"
        '
        'txtCEP
        '
        Me.txtCEP.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtCEP.EditValue = ""
        Me.txtCEP.EnterMoveNextControl = True
        Me.txtCEP.Location = New System.Drawing.Point(2, 22)
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCEP.Properties.Appearance.Options.UseFont = True
        Me.txtCEP.Properties.Mask.EditMask = "\d\d\d\d\d\-\d\d\d"
        Me.txtCEP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCEP.Size = New System.Drawing.Size(146, 34)
        Me.txtCEP.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 162)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(844, 52)
        Me.PanelControl1.TabIndex = 7
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.txtComplemento)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(682, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(160, 48)
        Me.GroupControl6.TabIndex = 11
        Me.GroupControl6.Text = "Complemento"
        '
        'txtComplemento
        '
        Me.txtComplemento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtComplemento.EnterMoveNextControl = True
        Me.txtComplemento.Location = New System.Drawing.Point(2, 22)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplemento.Properties.Appearance.Options.UseFont = True
        Me.txtComplemento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComplemento.Properties.MaxLength = 20
        Me.txtComplemento.Size = New System.Drawing.Size(156, 24)
        Me.txtComplemento.TabIndex = 12
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.txtNumero)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(602, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(80, 48)
        Me.GroupControl5.TabIndex = 9
        Me.GroupControl5.Text = "Número"
        '
        'txtNumero
        '
        Me.txtNumero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumero.EnterMoveNextControl = True
        Me.txtNumero.Location = New System.Drawing.Point(2, 22)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumero.Properties.MaxLength = 10
        Me.txtNumero.Size = New System.Drawing.Size(76, 24)
        Me.txtNumero.TabIndex = 10
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.txtLogradouro)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(148, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(454, 48)
        Me.GroupControl4.TabIndex = 7
        Me.GroupControl4.Text = "Logradouro"
        '
        'txtLogradouro
        '
        Me.txtLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLogradouro.EnterMoveNextControl = True
        Me.txtLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogradouro.Properties.Appearance.Options.UseFont = True
        Me.txtLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLogradouro.Properties.MaxLength = 60
        Me.txtLogradouro.Size = New System.Drawing.Size(450, 24)
        Me.txtLogradouro.TabIndex = 8
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.cmbTipoLogradouro)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(146, 48)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "Tipo de Logradouro"
        '
        'cmbTipoLogradouro
        '
        Me.cmbTipoLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTipoLogradouro.EnterMoveNextControl = True
        Me.cmbTipoLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.cmbTipoLogradouro.Name = "cmbTipoLogradouro"
        Me.cmbTipoLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoLogradouro.Properties.Appearance.Options.UseFont = True
        Me.cmbTipoLogradouro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipoLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmbTipoLogradouro.Properties.MaxLength = 10
        Me.cmbTipoLogradouro.Size = New System.Drawing.Size(142, 24)
        Me.cmbTipoLogradouro.TabIndex = 6
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.fraEstado)
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.PanelControl2.Controls.Add(Me.GroupControl10)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 214)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(844, 52)
        Me.PanelControl2.TabIndex = 8
        '
        'fraEstado
        '
        Me.fraEstado.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEstado.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraEstado.AppearanceCaption.Options.UseFont = True
        Me.fraEstado.AppearanceCaption.Options.UseForeColor = True
        Me.fraEstado.Controls.Add(Me.cmbEstado)
        Me.fraEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraEstado.Location = New System.Drawing.Point(682, 2)
        Me.fraEstado.Name = "fraEstado"
        Me.fraEstado.Size = New System.Drawing.Size(160, 48)
        Me.fraEstado.TabIndex = 18
        Me.fraEstado.Text = "Estado"
        '
        'cmbEstado
        '
        Me.cmbEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEstado.EnterMoveNextControl = True
        Me.cmbEstado.Location = New System.Drawing.Point(2, 22)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEstado.Properties.Appearance.Options.UseFont = True
        Me.cmbEstado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEstado.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sigla", "Estado", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbEstado.Properties.DataSource = Me.AestadoBindingSource
        Me.cmbEstado.Properties.DisplayMember = "sigla"
        Me.cmbEstado.Properties.ValueMember = "sigla"
        Me.cmbEstado.Size = New System.Drawing.Size(156, 24)
        Me.cmbEstado.TabIndex = 19
        '
        'AestadoBindingSource
        '
        Me.AestadoBindingSource.DataMember = "a_estado"
        Me.AestadoBindingSource.DataSource = Me.DsComunicacao
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.txtCidade)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(378, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(304, 48)
        Me.GroupControl9.TabIndex = 16
        Me.GroupControl9.Text = "Cidade"
        '
        'txtCidade
        '
        Me.txtCidade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCidade.EnterMoveNextControl = True
        Me.txtCidade.Location = New System.Drawing.Point(2, 22)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCidade.Properties.Appearance.Options.UseFont = True
        Me.txtCidade.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCidade.Properties.MaxLength = 40
        Me.txtCidade.Size = New System.Drawing.Size(300, 24)
        Me.txtCidade.TabIndex = 17
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.txtBairro)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(376, 48)
        Me.GroupControl10.TabIndex = 14
        Me.GroupControl10.Text = "Bairro"
        '
        'txtBairro
        '
        Me.txtBairro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBairro.EnterMoveNextControl = True
        Me.txtBairro.Location = New System.Drawing.Point(2, 22)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBairro.Properties.Appearance.Options.UseFont = True
        Me.txtBairro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBairro.Properties.MaxLength = 40
        Me.txtBairro.Size = New System.Drawing.Size(372, 24)
        Me.txtBairro.TabIndex = 15
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 319)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(844, 69)
        Me.PanelControl3.TabIndex = 10
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(777, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 22
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 21
        Me.cmdConfirma.Text = "Confirma"
        '
        'BindingSourceCompleta_CEP
        '
        Me.BindingSourceCompleta_CEP.DataMember = "completa_cep"
        Me.BindingSourceCompleta_CEP.DataSource = Me.DsComunicacao
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.txtRazao)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(840, 48)
        Me.GroupControl7.TabIndex = 1
        Me.GroupControl7.Text = "Razão Social / Nome"
        '
        'txtRazao
        '
        Me.txtRazao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRazao.EnterMoveNextControl = True
        Me.txtRazao.Location = New System.Drawing.Point(2, 22)
        Me.txtRazao.Name = "txtRazao"
        Me.txtRazao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRazao.Properties.Appearance.Options.UseFont = True
        Me.txtRazao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRazao.Properties.MaxLength = 60
        Me.txtRazao.Size = New System.Drawing.Size(836, 24)
        Me.txtRazao.TabIndex = 2
        '
        'fraCNPJ
        '
        Me.fraCNPJ.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCNPJ.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ.Controls.Add(Me.txtCNPJ)
        Me.fraCNPJ.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCNPJ.Location = New System.Drawing.Point(148, 2)
        Me.fraCNPJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ.Name = "fraCNPJ"
        Me.fraCNPJ.Size = New System.Drawing.Size(230, 48)
        Me.fraCNPJ.TabIndex = 3
        Me.fraCNPJ.Text = "CNPJ"
        '
        'txtCNPJ
        '
        Me.txtCNPJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(2, 22)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ.Properties.Mask.EditMask = "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}"
        Me.txtCNPJ.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Size = New System.Drawing.Size(226, 24)
        Me.txtCNPJ.TabIndex = 4
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl7)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(844, 52)
        Me.PanelControl4.TabIndex = 0
        '
        'fraDetalhePrestador
        '
        Me.fraDetalhePrestador.Controls.Add(Me.GroupControl12)
        Me.fraDetalhePrestador.Controls.Add(Me.GroupControl11)
        Me.fraDetalhePrestador.Controls.Add(Me.GroupControl1)
        Me.fraDetalhePrestador.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraDetalhePrestador.Location = New System.Drawing.Point(0, 266)
        Me.fraDetalhePrestador.Name = "fraDetalhePrestador"
        Me.fraDetalhePrestador.Size = New System.Drawing.Size(844, 52)
        Me.fraDetalhePrestador.TabIndex = 9
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.txtSerie)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(682, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(160, 48)
        Me.GroupControl12.TabIndex = 19
        Me.GroupControl12.Text = "Série"
        '
        'txtSerie
        '
        Me.txtSerie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSerie.EnterMoveNextControl = True
        Me.txtSerie.Location = New System.Drawing.Point(2, 22)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Properties.Appearance.Options.UseFont = True
        Me.txtSerie.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSerie.Properties.MaxLength = 5
        Me.txtSerie.Size = New System.Drawing.Size(156, 24)
        Me.txtSerie.TabIndex = 18
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.spUltimo)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(378, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(304, 48)
        Me.GroupControl11.TabIndex = 18
        Me.GroupControl11.Text = "Último Recibo Emitido"
        '
        'spUltimo
        '
        Me.spUltimo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spUltimo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spUltimo.Location = New System.Drawing.Point(2, 22)
        Me.spUltimo.Name = "spUltimo"
        Me.spUltimo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spUltimo.Properties.Appearance.Options.UseFont = True
        Me.spUltimo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spUltimo.Properties.DisplayFormat.FormatString = "n0"
        Me.spUltimo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spUltimo.Properties.EditFormat.FormatString = "n0"
        Me.spUltimo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spUltimo.Properties.Mask.EditMask = "n0"
        Me.spUltimo.Properties.MaxLength = 7
        Me.spUltimo.Properties.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.spUltimo.Size = New System.Drawing.Size(300, 24)
        Me.spUltimo.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.txtCidadeEmissao)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(376, 48)
        Me.GroupControl1.TabIndex = 17
        Me.GroupControl1.Text = "Cidade Emissão"
        '
        'txtCidadeEmissao
        '
        Me.txtCidadeEmissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCidadeEmissao.EnterMoveNextControl = True
        Me.txtCidadeEmissao.Location = New System.Drawing.Point(2, 22)
        Me.txtCidadeEmissao.Name = "txtCidadeEmissao"
        Me.txtCidadeEmissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCidadeEmissao.Properties.Appearance.Options.UseFont = True
        Me.txtCidadeEmissao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCidadeEmissao.Properties.MaxLength = 40
        Me.txtCidadeEmissao.Size = New System.Drawing.Size(372, 24)
        Me.txtCidadeEmissao.TabIndex = 17
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.fraCPF)
        Me.PanelControl5.Controls.Add(Me.fraCNPJ)
        Me.PanelControl5.Controls.Add(Me.GroupControl2)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 52)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(844, 52)
        Me.PanelControl5.TabIndex = 1
        '
        'fraCPF
        '
        Me.fraCPF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPF.AppearanceCaption.Options.UseFont = True
        Me.fraCPF.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF.Controls.Add(Me.txtCPF)
        Me.fraCPF.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCPF.Location = New System.Drawing.Point(378, 2)
        Me.fraCPF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCPF.Name = "fraCPF"
        Me.fraCPF.Size = New System.Drawing.Size(230, 48)
        Me.fraCPF.TabIndex = 3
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
        Me.txtCPF.Size = New System.Drawing.Size(226, 24)
        Me.txtCPF.TabIndex = 3
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(146, 48)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Pessoa"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit1.EnterMoveNextControl = True
        Me.LookUpEdit1.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Pessoa", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.ApessoaBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(142, 24)
        Me.LookUpEdit1.TabIndex = 4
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
        'frmEnderecoNFE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 388)
        Me.Controls.Add(Me.fraDetalhePrestador)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.fraCEP)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnderecoNFE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prestador"
        CType(Me.AenderecoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCEP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCEP.ResumeLayout(False)
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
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
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.BindingSourceCompleta_CEP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtRazao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ.ResumeLayout(False)
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.fraDetalhePrestador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDetalhePrestador.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.txtSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.spUltimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtCidadeEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraCEP As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraEstado As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtCEP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtComplemento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLogradouro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCidade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBairro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbTipoLogradouro As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbEstado As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmdBuscaCEP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DsComunicacao As SyteLio.dsComunicacao
    Friend WithEvents AenderecoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AestadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceCompleta_CEP As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRazao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCNPJ As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraDetalhePrestador As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCidadeEmissao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSerie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents spUltimo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ApessoaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCliente As SyteLio.dsCliente
End Class
