Partial Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'NÃO o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinanceiroSeguroPL))
        txtCNPJ2.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtCNPJ2.Properties.Appearance.Options.UseFont = True
        txtCNPJ2.Properties.CharacterCasing = CharacterCasing.Upper
        txtCNPJ2.Properties.Mask.EditMask = "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}"
        txtCNPJ2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        txtCNPJ2.Properties.MaxLength = 18
        txtCNPJ2.Size = New Size(190, 24)
        txtCNPJ2.TabIndex = 14
        cmdCPFCliente2.Appearance.Options.UseTextOptions = True
        cmdCPFCliente2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        cmdCPFCliente2.Dock = System.Windows.Forms.DockStyle.Right
        cmdCPFCliente2.ImageOptions.SvgImage = CType(resources.GetObject("cmdCPFCliente2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdCPFCliente2.Location = New Point(290, 2)
        cmdCPFCliente2.Name = "cmdCPFCliente2"
        cmdCPFCliente2.Size = New Size(105, 46)
        cmdCPFCliente2.TabIndex = 14
        cmdCPFCliente2.Text = "CPF do Cliente"
        GroupControl24.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl24.AppearanceCaption.ForeColor = Color.Navy
        GroupControl24.AppearanceCaption.Options.UseFont = True
        GroupControl24.AppearanceCaption.Options.UseForeColor = True
        GroupControl24.Controls.Add(cmbPessoa2)
        GroupControl24.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl24.Location = New Point(2, 2)
        GroupControl24.Name = "GroupControl24"
        GroupControl24.Size = New Size(94, 46)
        GroupControl24.TabIndex = 2
        GroupControl24.Text = "Pessoa"
        cmbPessoa2.Dock = System.Windows.Forms.DockStyle.Fill
        cmbPessoa2.EnterMoveNextControl = True
        cmbPessoa2.Location = New Point(2, 22)
        cmbPessoa2.Margin = New Padding(3, 4, 3, 4)
        cmbPessoa2.Name = "cmbPessoa2"
        cmbPessoa2.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        cmbPessoa2.Properties.Appearance.Options.UseFont = True
        cmbPessoa2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbPessoa2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Pessoa", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbPessoa2.Properties.DataSource = ApessoaBindingSource
        cmbPessoa2.Properties.DisplayMember = "descricao"
        cmbPessoa2.Properties.ValueMember = "codigo"
        cmbPessoa2.Size = New Size(90, 24)
        cmbPessoa2.TabIndex = 11
        ApessoaBindingSource.DataMember = "a_pessoa"
        ApessoaBindingSource.DataSource = DsCliente
        DsCliente.DataSetName = "dsCliente"
        DsCliente.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        PanelControl11.Controls.Add(GroupControl25)
        PanelControl11.Controls.Add(GroupControl26)
        PanelControl11.Controls.Add(GroupControl27)
        PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        PanelControl11.Location = New Point(2, 22)
        PanelControl11.Name = "PanelControl11"
        PanelControl11.Size = New Size(397, 50)
        PanelControl11.TabIndex = 5
        GroupControl25.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl25.AppearanceCaption.ForeColor = Color.Navy
        GroupControl25.AppearanceCaption.Options.UseFont = True
        GroupControl25.AppearanceCaption.Options.UseForeColor = True
        GroupControl25.Controls.Add(txtConta2)
        GroupControl25.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl25.Location = New Point(290, 2)
        GroupControl25.Name = "GroupControl25"
        GroupControl25.Size = New Size(105, 46)
        GroupControl25.TabIndex = 4
        GroupControl25.Text = "Conta"
        txtConta2.Dock = System.Windows.Forms.DockStyle.Fill
        txtConta2.EditValue = ""
        txtConta2.EnterMoveNextControl = True
        txtConta2.Location = New Point(2, 22)
        txtConta2.Name = "txtConta2"
        txtConta2.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtConta2.Properties.Appearance.Options.UseFont = True
        txtConta2.Properties.CharacterCasing = CharacterCasing.Upper
        txtConta2.Properties.MaxLength = 15
        txtConta2.Size = New Size(101, 24)
        txtConta2.TabIndex = 7
        GroupControl26.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl26.AppearanceCaption.ForeColor = Color.Navy
        GroupControl26.AppearanceCaption.Options.UseFont = True
        GroupControl26.AppearanceCaption.Options.UseForeColor = True
        GroupControl26.Controls.Add(txtAgencia2)
        GroupControl26.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl26.Location = New Point(192, 2)
        GroupControl26.Name = "GroupControl26"
        GroupControl26.Size = New Size(98, 46)
        GroupControl26.TabIndex = 3
        GroupControl26.Text = "Agência"
        txtAgencia2.Dock = System.Windows.Forms.DockStyle.Fill
        txtAgencia2.EditValue = ""
        txtAgencia2.EnterMoveNextControl = True
        txtAgencia2.Location = New Point(2, 22)
        txtAgencia2.Name = "txtAgencia2"
        txtAgencia2.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtAgencia2.Properties.Appearance.Options.UseFont = True
        txtAgencia2.Properties.CharacterCasing = CharacterCasing.Upper
        txtAgencia2.Properties.MaxLength = 10
        txtAgencia2.Size = New Size(94, 24)
        txtAgencia2.TabIndex = 5
        GroupControl27.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl27.AppearanceCaption.ForeColor = Color.Navy
        GroupControl27.AppearanceCaption.Options.UseFont = True
        GroupControl27.AppearanceCaption.Options.UseForeColor = True
        GroupControl27.Controls.Add(cmbBanco2)
        GroupControl27.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl27.Location = New Point(2, 2)
        GroupControl27.Name = "GroupControl27"
        GroupControl27.Size = New Size(190, 46)
        GroupControl27.TabIndex = 2
        GroupControl27.Text = "Banco"
        cmbBanco2.Dock = System.Windows.Forms.DockStyle.Fill
        cmbBanco2.EnterMoveNextControl = True
        cmbBanco2.Location = New Point(2, 22)
        cmbBanco2.Margin = New Padding(3, 4, 3, 4)
        cmbBanco2.Name = "cmbBanco2"
        cmbBanco2.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        cmbBanco2.Properties.Appearance.Options.UseFont = True
        cmbBanco2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbBanco2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Nº", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Center, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbBanco2.Properties.DataSource = AbancoBindingSource
        cmbBanco2.Properties.DisplayMember = "descricao"
        cmbBanco2.Properties.ValueMember = "codigo"
        cmbBanco2.Size = New Size(186, 24)
        cmbBanco2.TabIndex = 3
        AbancoBindingSource.DataMember = "a_banco"
        AbancoBindingSource.DataSource = DsApoio
        PanelControl12.Controls.Add(GroupControl28)
        PanelControl12.Controls.Add(GroupControl29)
        PanelControl12.Controls.Add(GroupControl30)
        PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        PanelControl12.Location = New Point(2, 22)
        PanelControl12.Name = "PanelControl12"
        PanelControl12.Size = New Size(401, 50)
        PanelControl12.TabIndex = 5
        GroupControl28.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl28.AppearanceCaption.ForeColor = Color.Navy
        GroupControl28.AppearanceCaption.Options.UseFont = True
        GroupControl28.AppearanceCaption.Options.UseForeColor = True
        GroupControl28.Controls.Add(cmbForma2)
        GroupControl28.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl28.Location = New Point(194, 2)
        GroupControl28.Name = "GroupControl28"
        GroupControl28.Size = New Size(205, 46)
        GroupControl28.TabIndex = 4
        GroupControl28.Text = "Forma de Pagamento"
        cmbForma2.Dock = System.Windows.Forms.DockStyle.Fill
        cmbForma2.EnterMoveNextControl = True
        cmbForma2.Location = New Point(2, 22)
        cmbForma2.Margin = New Padding(3, 4, 3, 4)
        cmbForma2.Name = "cmbForma2"
        cmbForma2.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        cmbForma2.Properties.Appearance.Options.UseFont = True
        cmbForma2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbForma2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbForma2.Properties.DataSource = SegformapagBindingSource
        cmbForma2.Properties.DisplayMember = "descricao"
        cmbForma2.Properties.DropDownRows = 10
        cmbForma2.Properties.ValueMember = "codigo"
        cmbForma2.Size = New Size(201, 24)
        cmbForma2.TabIndex = 4
        SegformapagBindingSource.DataMember = "seg_formapag"
        SegformapagBindingSource.DataSource = DsFinanceiroSeguro
        DsFinanceiroSeguro.DataSetName = "dsFinanceiroSeguro"
        DsFinanceiroSeguro.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        GroupControl29.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl29.AppearanceCaption.ForeColor = Color.Navy
        GroupControl29.AppearanceCaption.Options.UseFont = True
        GroupControl29.AppearanceCaption.Options.UseForeColor = True
        GroupControl29.Controls.Add(calValor2)
        GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl29.Location = New Point(98, 2)
        GroupControl29.Name = "GroupControl29"
        GroupControl29.Size = New Size(96, 46)
        GroupControl29.TabIndex = 3
        GroupControl29.Text = "Valor"
        calValor2.Dock = System.Windows.Forms.DockStyle.Fill
        calValor2.EnterMoveNextControl = True
        calValor2.Location = New Point(2, 22)
        calValor2.Name = "calValor2"
        calValor2.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        calValor2.Properties.Appearance.Options.UseFont = True
        calValor2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        calValor2.Properties.DisplayFormat.FormatString = "n2"
        calValor2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calValor2.Properties.EditFormat.FormatString = "n2"
        calValor2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        calValor2.Properties.Mask.EditMask = "n2"
        calValor2.Properties.MaxLength = 11
        calValor2.Size = New Size(92, 24)
        calValor2.TabIndex = 46
        GroupControl30.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl30.AppearanceCaption.ForeColor = Color.Navy
        GroupControl30.AppearanceCaption.Options.UseFont = True
        GroupControl30.AppearanceCaption.Options.UseForeColor = True
        GroupControl30.Controls.Add(dtVence2)
        GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl30.Location = New Point(2, 2)
        GroupControl30.Name = "GroupControl30"
        GroupControl30.Size = New Size(96, 46)
        GroupControl30.TabIndex = 2
        GroupControl30.Text = "Vencimento"
        dtVence2.Dock = System.Windows.Forms.DockStyle.Fill
        dtVence2.EditValue = Nothing
        dtVence2.EnterMoveNextControl = True
        dtVence2.Location = New Point(2, 22)
        dtVence2.Name = "dtVence2"
        dtVence2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        dtVence2.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        dtVence2.Properties.Appearance.Options.UseFont = True
        dtVence2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dtVence2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        dtVence2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        dtVence2.Size = New Size(92, 24)
        dtVence2.TabIndex = 41
        fraPrimeira.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        fraPrimeira.AppearanceCaption.ForeColor = Color.Black
        fraPrimeira.AppearanceCaption.Options.UseFont = True
        fraPrimeira.AppearanceCaption.Options.UseForeColor = True
        fraPrimeira.Controls.Add(fraBuscaPrimeira)
        fraPrimeira.Controls.Add(fraCartaoPrimeira)
        fraPrimeira.Controls.Add(fraContaPrimeira)
        fraPrimeira.Controls.Add(PanelControl2)
        fraPrimeira.Dock = System.Windows.Forms.DockStyle.Top
        fraPrimeira.Location = New Point(2, 142)
        fraPrimeira.Name = "fraPrimeira"
        fraPrimeira.Size = New Size(405, 74)
        fraPrimeira.TabIndex = 2
        fraPrimeira.Text = "Primeira Parcela"
        fraBuscaPrimeira.Controls.Add(cmdBuscar1)
        fraBuscaPrimeira.Dock = System.Windows.Forms.DockStyle.Top
        fraBuscaPrimeira.Location = New Point(2, 322)
        fraBuscaPrimeira.Name = "fraBuscaPrimeira"
        fraBuscaPrimeira.Size = New Size(401, 44)
        fraBuscaPrimeira.TabIndex = 8
        cmdBuscar1.Appearance.Options.UseTextOptions = True
        cmdBuscar1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        cmdBuscar1.Dock = System.Windows.Forms.DockStyle.Left
        cmdBuscar1.ImageOptions.Image = My.Resources.Resources.lupa24
        cmdBuscar1.Location = New Point(2, 2)
        cmdBuscar1.Name = "cmdBuscar1"
        cmdBuscar1.Size = New Size(96, 40)
        cmdBuscar1.TabIndex = 1
        cmdBuscar1.Text = "Buscar Conta"
        fraCartaoPrimeira.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        fraCartaoPrimeira.AppearanceCaption.ForeColor = Color.Navy
        fraCartaoPrimeira.AppearanceCaption.Options.UseFont = True
        fraCartaoPrimeira.AppearanceCaption.Options.UseForeColor = True
        fraCartaoPrimeira.Controls.Add(PanelControl7)
        fraCartaoPrimeira.Controls.Add(PanelControl6)
        fraCartaoPrimeira.Dock = System.Windows.Forms.DockStyle.Top
        fraCartaoPrimeira.Location = New Point(2, 197)
        fraCartaoPrimeira.Name = "fraCartaoPrimeira"
        fraCartaoPrimeira.Size = New Size(401, 125)
        fraCartaoPrimeira.TabIndex = 7
        fraCartaoPrimeira.Text = "Dados do Cartão"
        PanelControl7.Controls.Add(GroupControl16)
        PanelControl7.Controls.Add(GroupControl18)
        PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        PanelControl7.Location = New Point(2, 72)
        PanelControl7.Name = "PanelControl7"
        PanelControl7.Size = New Size(397, 50)
        PanelControl7.TabIndex = 7
        GroupControl16.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl16.AppearanceCaption.ForeColor = Color.Navy
        GroupControl16.AppearanceCaption.Options.UseFont = True
        GroupControl16.AppearanceCaption.Options.UseForeColor = True
        GroupControl16.Controls.Add(txtObs1)
        GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl16.Location = New Point(96, 2)
        GroupControl16.Name = "GroupControl16"
        GroupControl16.Size = New Size(299, 46)
        GroupControl16.TabIndex = 4
        GroupControl16.Text = "Observações"
        txtObs1.Dock = System.Windows.Forms.DockStyle.Fill
        txtObs1.EnterMoveNextControl = True
        txtObs1.Location = New Point(2, 22)
        txtObs1.Name = "txtObs1"
        txtObs1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtObs1.Properties.Appearance.Options.UseFont = True
        txtObs1.Properties.CharacterCasing = CharacterCasing.Upper
        txtObs1.Properties.MaxLength = 25
        txtObs1.Size = New Size(295, 24)
        txtObs1.TabIndex = 9
        GroupControl18.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl18.AppearanceCaption.ForeColor = Color.Navy
        GroupControl18.AppearanceCaption.Options.UseFont = True
        GroupControl18.AppearanceCaption.Options.UseForeColor = True
        GroupControl18.Controls.Add(txtValidade1)
        GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl18.Location = New Point(2, 2)
        GroupControl18.Name = "GroupControl18"
        GroupControl18.Size = New Size(94, 46)
        GroupControl18.TabIndex = 2
        GroupControl18.Text = "Validade"
        txtValidade1.Dock = System.Windows.Forms.DockStyle.Fill
        txtValidade1.EditValue = ""
        txtValidade1.EnterMoveNextControl = True
        txtValidade1.Location = New Point(2, 22)
        txtValidade1.Name = "txtValidade1"
        txtValidade1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtValidade1.Properties.Appearance.Options.UseFont = True
        txtValidade1.Properties.CharacterCasing = CharacterCasing.Upper
        txtValidade1.Properties.MaxLength = 10
        txtValidade1.Size = New Size(90, 24)
        txtValidade1.TabIndex = 7
        PanelControl6.Controls.Add(GroupControl15)
        PanelControl6.Controls.Add(GroupControl17)
        PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        PanelControl6.Location = New Point(2, 22)
        PanelControl6.Name = "PanelControl6"
        PanelControl6.Size = New Size(397, 50)
        PanelControl6.TabIndex = 6
        GroupControl15.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl15.AppearanceCaption.ForeColor = Color.Navy
        GroupControl15.AppearanceCaption.Options.UseFont = True
        GroupControl15.AppearanceCaption.Options.UseForeColor = True
        GroupControl15.Controls.Add(txtNCartao1)
        GroupControl15.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl15.Location = New Point(192, 2)
        GroupControl15.Name = "GroupControl15"
        GroupControl15.Size = New Size(203, 46)
        GroupControl15.TabIndex = 4
        GroupControl15.Text = "Nº do Cartão"
        txtNCartao1.Dock = System.Windows.Forms.DockStyle.Fill
        txtNCartao1.EditValue = ""
        txtNCartao1.EnterMoveNextControl = True
        txtNCartao1.Location = New Point(2, 22)
        txtNCartao1.Name = "txtNCartao1"
        txtNCartao1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtNCartao1.Properties.Appearance.Options.UseFont = True
        txtNCartao1.Properties.CharacterCasing = CharacterCasing.Upper
        txtNCartao1.Properties.MaxLength = 20
        txtNCartao1.Size = New Size(199, 24)
        txtNCartao1.TabIndex = 5
        GroupControl17.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl17.AppearanceCaption.ForeColor = Color.Navy
        GroupControl17.AppearanceCaption.Options.UseFont = True
        GroupControl17.AppearanceCaption.Options.UseForeColor = True
        GroupControl17.Controls.Add(cmbBandeira1)
        GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl17.Location = New Point(2, 2)
        GroupControl17.Name = "GroupControl17"
        GroupControl17.Size = New Size(190, 46)
        GroupControl17.TabIndex = 2
        GroupControl17.Text = "Bandeira"
        cmbBandeira1.Dock = System.Windows.Forms.DockStyle.Fill
        cmbBandeira1.EnterMoveNextControl = True
        cmbBandeira1.Location = New Point(2, 22)
        cmbBandeira1.Margin = New Padding(3, 4, 3, 4)
        cmbBandeira1.Name = "cmbBandeira1"
        cmbBandeira1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        cmbBandeira1.Properties.Appearance.Options.UseFont = True
        cmbBandeira1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbBandeira1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Bandeira", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbBandeira1.Properties.DataSource = AbandeiracartaoBindingSource
        cmbBandeira1.Properties.DisplayMember = "descricao"
        cmbBandeira1.Properties.ValueMember = "codigo"
        cmbBandeira1.Size = New Size(186, 24)
        cmbBandeira1.TabIndex = 3
        fraContaPrimeira.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        fraContaPrimeira.AppearanceCaption.ForeColor = Color.Navy
        fraContaPrimeira.AppearanceCaption.Options.UseFont = True
        fraContaPrimeira.AppearanceCaption.Options.UseForeColor = True
        fraContaPrimeira.Controls.Add(PanelControl4)
        fraContaPrimeira.Controls.Add(PanelControl3)
        fraContaPrimeira.Dock = System.Windows.Forms.DockStyle.Top
        fraContaPrimeira.Location = New Point(2, 72)
        fraContaPrimeira.Name = "fraContaPrimeira"
        fraContaPrimeira.Size = New Size(401, 125)
        fraContaPrimeira.TabIndex = 6
        fraContaPrimeira.Text = "Dados da Conta"
        PanelControl4.Controls.Add(fraCNPJ1)
        PanelControl4.Controls.Add(fraCPF1)
        PanelControl4.Controls.Add(GroupControl14)
        PanelControl4.Controls.Add(cmdCPFCliente1)
        PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        PanelControl4.Location = New Point(2, 72)
        PanelControl4.Name = "PanelControl4"
        PanelControl4.Size = New Size(397, 50)
        PanelControl4.TabIndex = 6
        fraCNPJ1.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        fraCNPJ1.AppearanceCaption.ForeColor = Color.Navy
        fraCNPJ1.AppearanceCaption.Options.UseFont = True
        fraCNPJ1.AppearanceCaption.Options.UseForeColor = True
        fraCNPJ1.Controls.Add(txtCNPJ1)
        fraCNPJ1.Dock = System.Windows.Forms.DockStyle.Fill
        fraCNPJ1.Location = New Point(96, 2)
        fraCNPJ1.Margin = New Padding(3, 4, 3, 4)
        fraCNPJ1.Name = "fraCNPJ1"
        fraCNPJ1.Size = New Size(194, 46)
        fraCNPJ1.TabIndex = 14
        fraCNPJ1.Text = "CNPJ"
        txtCNPJ1.Dock = System.Windows.Forms.DockStyle.Fill
        txtCNPJ1.EnterMoveNextControl = True
        txtCNPJ1.Location = New Point(2, 22)
        txtCNPJ1.Name = "txtCNPJ1"
        txtCNPJ1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtCNPJ1.Properties.Appearance.Options.UseFont = True
        txtCNPJ1.Properties.CharacterCasing = CharacterCasing.Upper
        txtCNPJ1.Properties.Mask.EditMask = "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}"
        txtCNPJ1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        txtCNPJ1.Properties.MaxLength = 18
        txtCNPJ1.Size = New Size(190, 24)
        txtCNPJ1.TabIndex = 14
        fraCPF1.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        fraCPF1.AppearanceCaption.ForeColor = Color.Navy
        fraCPF1.AppearanceCaption.Options.UseFont = True
        fraCPF1.AppearanceCaption.Options.UseForeColor = True
        fraCPF1.Controls.Add(txtCPF1)
        fraCPF1.Dock = System.Windows.Forms.DockStyle.Fill
        fraCPF1.Location = New Point(96, 2)
        fraCPF1.Margin = New Padding(3, 4, 3, 4)
        fraCPF1.Name = "fraCPF1"
        fraCPF1.Size = New Size(194, 46)
        fraCPF1.TabIndex = 12
        fraCPF1.Text = "CPF"
        txtCPF1.Dock = System.Windows.Forms.DockStyle.Fill
        txtCPF1.EnterMoveNextControl = True
        txtCPF1.Location = New Point(2, 22)
        txtCPF1.Name = "txtCPF1"
        txtCPF1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtCPF1.Properties.Appearance.Options.UseFont = True
        txtCPF1.Properties.CharacterCasing = CharacterCasing.Upper
        txtCPF1.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        txtCPF1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        txtCPF1.Properties.MaxLength = 14
        txtCPF1.Size = New Size(190, 24)
        txtCPF1.TabIndex = 12
        GroupControl14.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl14.AppearanceCaption.ForeColor = Color.Navy
        GroupControl14.AppearanceCaption.Options.UseFont = True
        GroupControl14.AppearanceCaption.Options.UseForeColor = True
        GroupControl14.Controls.Add(cmbPessoa1)
        GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl14.Location = New Point(2, 2)
        GroupControl14.Name = "GroupControl14"
        GroupControl14.Size = New Size(94, 46)
        GroupControl14.TabIndex = 2
        GroupControl14.Text = "Pessoa"
        cmbPessoa1.Dock = System.Windows.Forms.DockStyle.Fill
        cmbPessoa1.EnterMoveNextControl = True
        cmbPessoa1.Location = New Point(2, 22)
        cmbPessoa1.Margin = New Padding(3, 4, 3, 4)
        cmbPessoa1.Name = "cmbPessoa1"
        cmbPessoa1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        cmbPessoa1.Properties.Appearance.Options.UseFont = True
        cmbPessoa1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbPessoa1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Pessoa", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbPessoa1.Properties.DataSource = ApessoaBindingSource
        cmbPessoa1.Properties.DisplayMember = "descricao"
        cmbPessoa1.Properties.ValueMember = "codigo"
        cmbPessoa1.Size = New Size(90, 24)
        cmbPessoa1.TabIndex = 11
        cmdCPFCliente1.Appearance.Options.UseTextOptions = True
        cmdCPFCliente1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        cmdCPFCliente1.Dock = System.Windows.Forms.DockStyle.Right
        cmdCPFCliente1.ImageOptions.SvgImage = CType(resources.GetObject("cmdCPFCliente1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdCPFCliente1.Location = New Point(290, 2)
        cmdCPFCliente1.Name = "cmdCPFCliente1"
        cmdCPFCliente1.Size = New Size(105, 46)
        cmdCPFCliente1.TabIndex = 13
        cmdCPFCliente1.Text = "CPF do Cliente"
        PanelControl3.Controls.Add(GroupControl9)
        PanelControl3.Controls.Add(GroupControl10)
        PanelControl3.Controls.Add(GroupControl11)
        PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        PanelControl3.Location = New Point(2, 22)
        PanelControl3.Name = "PanelControl3"
        PanelControl3.Size = New Size(397, 50)
        PanelControl3.TabIndex = 5
        GroupControl9.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl9.AppearanceCaption.ForeColor = Color.Navy
        GroupControl9.AppearanceCaption.Options.UseFont = True
        GroupControl9.AppearanceCaption.Options.UseForeColor = True
        GroupControl9.Controls.Add(txtConta1)
        GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl9.Location = New Point(290, 2)
        GroupControl9.Name = "GroupControl9"
        GroupControl9.Size = New Size(105, 46)
        GroupControl9.TabIndex = 4
        GroupControl9.Text = "Conta"
        txtConta1.Dock = System.Windows.Forms.DockStyle.Fill
        txtConta1.EditValue = ""
        txtConta1.EnterMoveNextControl = True
        txtConta1.Location = New Point(2, 22)
        txtConta1.Name = "txtConta1"
        txtConta1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtConta1.Properties.Appearance.Options.UseFont = True
        txtConta1.Properties.CharacterCasing = CharacterCasing.Upper
        txtConta1.Properties.MaxLength = 15
        txtConta1.Size = New Size(101, 24)
        txtConta1.TabIndex = 7
        GroupControl10.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl10.AppearanceCaption.ForeColor = Color.Navy
        GroupControl10.AppearanceCaption.Options.UseFont = True
        GroupControl10.AppearanceCaption.Options.UseForeColor = True
        GroupControl10.Controls.Add(txtAgencia1)
        GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl10.Location = New Point(192, 2)
        GroupControl10.Name = "GroupControl10"
        GroupControl10.Size = New Size(98, 46)
        GroupControl10.TabIndex = 3
        GroupControl10.Text = "Agência"
        txtAgencia1.Dock = System.Windows.Forms.DockStyle.Fill
        txtAgencia1.EditValue = ""
        txtAgencia1.EnterMoveNextControl = True
        txtAgencia1.Location = New Point(2, 22)
        txtAgencia1.Name = "txtAgencia1"
        txtAgencia1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        txtAgencia1.Properties.Appearance.Options.UseFont = True
        txtAgencia1.Properties.CharacterCasing = CharacterCasing.Upper
        txtAgencia1.Properties.MaxLength = 10
        txtAgencia1.Size = New Size(94, 24)
        txtAgencia1.TabIndex = 5
        GroupControl11.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl11.AppearanceCaption.ForeColor = Color.Navy
        GroupControl11.AppearanceCaption.Options.UseFont = True
        GroupControl11.AppearanceCaption.Options.UseForeColor = True
        GroupControl11.Controls.Add(cmbBanco1)
        GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl11.Location = New Point(2, 2)
        GroupControl11.Name = "GroupControl11"
        GroupControl11.Size = New Size(190, 46)
        GroupControl11.TabIndex = 2
        GroupControl11.Text = "Banco"
        cmbBanco1.Dock = System.Windows.Forms.DockStyle.Fill
        cmbBanco1.EnterMoveNextControl = True
        cmbBanco1.Location = New Point(2, 22)
        cmbBanco1.Margin = New Padding(3, 4, 3, 4)
        cmbBanco1.Name = "cmbBanco1"
        cmbBanco1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        cmbBanco1.Properties.Appearance.Options.UseFont = True
        cmbBanco1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbBanco1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Nº", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Center, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbBanco1.Properties.DataSource = AbancoBindingSource
        cmbBanco1.Properties.DisplayMember = "descricao"
        cmbBanco1.Properties.ValueMember = "codigo"
        cmbBanco1.Size = New Size(186, 24)
        cmbBanco1.TabIndex = 3
        PanelControl2.Controls.Add(GroupControl7)
        PanelControl2.Controls.Add(GroupControl6)
        PanelControl2.Controls.Add(GroupControl5)
        PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        PanelControl2.Location = New Point(2, 22)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(401, 50)
        PanelControl2.TabIndex = 5
        GroupControl7.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GroupControl7.AppearanceCaption.ForeColor = Color.Navy
        GroupControl7.AppearanceCaption.Options.UseFont = True
        GroupControl7.AppearanceCaption.Options.UseForeColor = True
        GroupControl7.Controls.Add(cmbForma1)
        GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl7.Location = New Point(194, 2)
        GroupControl7.Name = "GroupControl7"
        GroupControl7.Size = New Size(205, 46)
        GroupControl7.TabIndex = 4
        GroupControl7.Text = "Forma de Pagamento"
        cmbForma1.Dock = System.Windows.Forms.DockStyle.Fill
        cmbForma1.EnterMoveNextControl = True
        cmbForma1.Location = New Point(2, 22)
        cmbForma1.Margin = New Padding(3, 4, 3, 4)
        cmbForma1.Name = "cmbForma1"
        cmbForma1.Properties.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        cmbForma1.Properties.Appearance.Options.UseFont = True
        cmbForma1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbForma1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbForma1.Properties.DataSource = SegformapagBindingSource
    End Sub

End Class
