<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmProdutoresManutencao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProdutoresManutencao))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNome = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNomeCompleto = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.optRateioPL = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.calRateio = New DevExpress.XtraEditors.CalcEdit()
        Me.fraEmail = New DevExpress.XtraEditors.GroupControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.fraFone = New DevExpress.XtraEditors.GroupControl()
        Me.txtFones = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObs = New DevExpress.XtraEditors.MemoEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNomeEmail = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDoc = New DevExpress.XtraEditors.TextEdit()
        Me.fraConfigSMTP = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSenha = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.chkSSL = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.spPorta = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSMTP = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.fraEmailUsuario = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtUsuarioAlternativo = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtConta1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAgencia1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbBanco1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.AbancoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsApoio = New SyteLio.dsApoio()
        Me.fraCNPJ1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCNPJ1 = New DevExpress.XtraEditors.TextEdit()
        Me.fraCPF1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF1 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbPessoa1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.ApessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFavorecido = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbcodtipopix = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.txtchavepix = New DevExpress.XtraEditors.TextEdit()
        Me.DsCadastros = New SyteLio.dsCadastros()
        Me.ProdutorestipopixBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtNomeCompleto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.optRateioPL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.calRateio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEmail.SuspendLayout()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFone.SuspendLayout()
        CType(Me.txtFones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtNomeEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraConfigSMTP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraConfigSMTP.SuspendLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.chkSSL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.spPorta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.txtSMTP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.fraEmailUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEmailUsuario.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtUsuarioAlternativo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.txtConta1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.txtAgencia1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.cmbBanco1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCNPJ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ1.SuspendLayout()
        CType(Me.txtCNPJ1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCPF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF1.SuspendLayout()
        CType(Me.txtCPF1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.cmbPessoa1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.txtFavorecido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.cmbcodtipopix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.txtchavepix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutorestipopixBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 601)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(784, 69)
        Me.PanelControl2.TabIndex = 8
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(717, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 2
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 1
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.txtNome)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(164, 48)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Nome"
        '
        'txtNome
        '
        Me.txtNome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNome.EditValue = ""
        Me.txtNome.EnterMoveNextControl = True
        Me.txtNome.Location = New System.Drawing.Point(2, 22)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.Properties.Appearance.Options.UseFont = True
        Me.txtNome.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNome.Properties.MaxLength = 20
        Me.txtNome.Size = New System.Drawing.Size(160, 24)
        Me.txtNome.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(784, 52)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.txtNomeCompleto)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(166, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(616, 48)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Nome Completo"
        '
        'txtNomeCompleto
        '
        Me.txtNomeCompleto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNomeCompleto.EditValue = ""
        Me.txtNomeCompleto.EnterMoveNextControl = True
        Me.txtNomeCompleto.Location = New System.Drawing.Point(2, 22)
        Me.txtNomeCompleto.Name = "txtNomeCompleto"
        Me.txtNomeCompleto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeCompleto.Properties.Appearance.Options.UseFont = True
        Me.txtNomeCompleto.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNomeCompleto.Properties.MaxLength = 60
        Me.txtNomeCompleto.Size = New System.Drawing.Size(612, 24)
        Me.txtNomeCompleto.TabIndex = 4
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.GroupControl8)
        Me.GroupControl6.Controls.Add(Me.GroupControl7)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(780, 78)
        Me.GroupControl6.TabIndex = 0
        Me.GroupControl6.Text = "Rateio Padrão"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.optRateioPL)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(164, 22)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(614, 54)
        Me.GroupControl8.TabIndex = 1
        Me.GroupControl8.Text = "Forma de Rateio"
        '
        'optRateioPL
        '
        Me.optRateioPL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optRateioPL.Location = New System.Drawing.Point(2, 22)
        Me.optRateioPL.Name = "optRateioPL"
        Me.optRateioPL.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "% sobre Comissão Total (Padrão)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "% sobre o Prêmio Líquido")})
        Me.optRateioPL.Size = New System.Drawing.Size(610, 30)
        Me.optRateioPL.TabIndex = 8
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.calRateio)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(162, 54)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "% do Rateio"
        '
        'calRateio
        '
        Me.calRateio.EnterMoveNextControl = True
        Me.calRateio.Location = New System.Drawing.Point(5, 25)
        Me.calRateio.Name = "calRateio"
        Me.calRateio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calRateio.Properties.Appearance.Options.UseFont = True
        Me.calRateio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calRateio.Properties.DisplayFormat.FormatString = "n2"
        Me.calRateio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calRateio.Properties.EditFormat.FormatString = "n2"
        Me.calRateio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calRateio.Properties.MaskSettings.Set("mask", "n2")
        Me.calRateio.Properties.MaxLength = 10
        Me.calRateio.Size = New System.Drawing.Size(151, 24)
        Me.calRateio.TabIndex = 6
        '
        'fraEmail
        '
        Me.fraEmail.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEmail.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraEmail.AppearanceCaption.Options.UseFont = True
        Me.fraEmail.AppearanceCaption.Options.UseForeColor = True
        Me.fraEmail.Controls.Add(Me.txtEmail)
        Me.fraEmail.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEmail.Location = New System.Drawing.Point(2, 2)
        Me.fraEmail.Name = "fraEmail"
        Me.fraEmail.Size = New System.Drawing.Size(415, 48)
        Me.fraEmail.TabIndex = 2
        Me.fraEmail.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmail.EditValue = ""
        Me.txtEmail.EnterMoveNextControl = True
        Me.txtEmail.Location = New System.Drawing.Point(2, 22)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Properties.Appearance.Options.UseFont = True
        Me.txtEmail.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtEmail.Properties.MaxLength = 50
        Me.txtEmail.Size = New System.Drawing.Size(411, 24)
        Me.txtEmail.TabIndex = 6
        '
        'fraFone
        '
        Me.fraFone.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFone.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraFone.AppearanceCaption.Options.UseFont = True
        Me.fraFone.AppearanceCaption.Options.UseForeColor = True
        Me.fraFone.Controls.Add(Me.txtFones)
        Me.fraFone.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFone.Location = New System.Drawing.Point(0, 290)
        Me.fraFone.Name = "fraFone"
        Me.fraFone.Size = New System.Drawing.Size(784, 48)
        Me.fraFone.TabIndex = 5
        Me.fraFone.Text = "Telefones"
        '
        'txtFones
        '
        Me.txtFones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFones.EditValue = ""
        Me.txtFones.EnterMoveNextControl = True
        Me.txtFones.Location = New System.Drawing.Point(2, 22)
        Me.txtFones.Name = "txtFones"
        Me.txtFones.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFones.Properties.Appearance.Options.UseFont = True
        Me.txtFones.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtFones.Properties.MaxLength = 50
        Me.txtFones.Size = New System.Drawing.Size(780, 24)
        Me.txtFones.TabIndex = 8
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.txtObs)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 514)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(784, 87)
        Me.GroupControl5.TabIndex = 7
        Me.GroupControl5.Text = "Observações"
        '
        'txtObs
        '
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.Location = New System.Drawing.Point(2, 22)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.MaxLength = 500
        Me.txtObs.Size = New System.Drawing.Size(780, 63)
        Me.txtObs.TabIndex = 15
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 238)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(784, 52)
        Me.PanelControl3.TabIndex = 4
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.txtNomeEmail)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(592, 48)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Nome para E-mail/Cartas"
        '
        'txtNomeEmail
        '
        Me.txtNomeEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNomeEmail.EditValue = ""
        Me.txtNomeEmail.EnterMoveNextControl = True
        Me.txtNomeEmail.Location = New System.Drawing.Point(2, 22)
        Me.txtNomeEmail.Name = "txtNomeEmail"
        Me.txtNomeEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeEmail.Properties.Appearance.Options.UseFont = True
        Me.txtNomeEmail.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNomeEmail.Properties.MaxLength = 60
        Me.txtNomeEmail.Size = New System.Drawing.Size(588, 24)
        Me.txtNomeEmail.TabIndex = 11
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.txtDoc)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl4.Location = New System.Drawing.Point(594, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(188, 48)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Documento para Recibo"
        '
        'txtDoc
        '
        Me.txtDoc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDoc.EditValue = ""
        Me.txtDoc.EnterMoveNextControl = True
        Me.txtDoc.Location = New System.Drawing.Point(2, 22)
        Me.txtDoc.Name = "txtDoc"
        Me.txtDoc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDoc.Properties.Appearance.Options.UseFont = True
        Me.txtDoc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDoc.Properties.MaxLength = 30
        Me.txtDoc.Size = New System.Drawing.Size(184, 24)
        Me.txtDoc.TabIndex = 13
        '
        'fraConfigSMTP
        '
        Me.fraConfigSMTP.Controls.Add(Me.GroupControl25)
        Me.fraConfigSMTP.Controls.Add(Me.GroupControl23)
        Me.fraConfigSMTP.Controls.Add(Me.GroupControl22)
        Me.fraConfigSMTP.Controls.Add(Me.GroupControl21)
        Me.fraConfigSMTP.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraConfigSMTP.Location = New System.Drawing.Point(0, 186)
        Me.fraConfigSMTP.Name = "fraConfigSMTP"
        Me.fraConfigSMTP.Size = New System.Drawing.Size(784, 52)
        Me.fraConfigSMTP.TabIndex = 3
        '
        'GroupControl25
        '
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl25.Controls.Add(Me.txtSenha)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl25.Location = New System.Drawing.Point(417, 2)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(177, 48)
        Me.GroupControl25.TabIndex = 3
        Me.GroupControl25.Text = "Senha"
        '
        'txtSenha
        '
        Me.txtSenha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSenha.EditValue = ""
        Me.txtSenha.EnterMoveNextControl = True
        Me.txtSenha.Location = New System.Drawing.Point(2, 22)
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSenha.Properties.Appearance.Options.UseFont = True
        Me.txtSenha.Properties.MaxLength = 20
        Me.txtSenha.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSenha.Size = New System.Drawing.Size(173, 24)
        Me.txtSenha.TabIndex = 47
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl23.Controls.Add(Me.chkSSL)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl23.Location = New System.Drawing.Point(594, 2)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(188, 48)
        Me.GroupControl23.TabIndex = 4
        Me.GroupControl23.Text = "Autenticação SSL"
        '
        'chkSSL
        '
        Me.chkSSL.EnterMoveNextControl = True
        Me.chkSSL.Location = New System.Drawing.Point(6, 25)
        Me.chkSSL.Name = "chkSSL"
        Me.chkSSL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSSL.Properties.Appearance.Options.UseFont = True
        Me.chkSSL.Properties.Caption = "Sim"
        Me.chkSSL.Size = New System.Drawing.Size(75, 20)
        Me.chkSSL.TabIndex = 42
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl22.Controls.Add(Me.spPorta)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(344, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(73, 48)
        Me.GroupControl22.TabIndex = 2
        Me.GroupControl22.Text = "Porta"
        '
        'spPorta
        '
        Me.spPorta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spPorta.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spPorta.EnterMoveNextControl = True
        Me.spPorta.Location = New System.Drawing.Point(2, 22)
        Me.spPorta.Name = "spPorta"
        Me.spPorta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spPorta.Properties.Appearance.Options.UseFont = True
        Me.spPorta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spPorta.Properties.DisplayFormat.FormatString = "n0"
        Me.spPorta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPorta.Properties.EditFormat.FormatString = "n0"
        Me.spPorta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPorta.Properties.Mask.EditMask = "n0"
        Me.spPorta.Properties.MaxLength = 6
        Me.spPorta.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.spPorta.Size = New System.Drawing.Size(69, 24)
        Me.spPorta.TabIndex = 40
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl21.Controls.Add(Me.txtSMTP)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(342, 48)
        Me.GroupControl21.TabIndex = 1
        Me.GroupControl21.Text = "Servidor SMTP"
        '
        'txtSMTP
        '
        Me.txtSMTP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSMTP.EditValue = ""
        Me.txtSMTP.EnterMoveNextControl = True
        Me.txtSMTP.Location = New System.Drawing.Point(2, 22)
        Me.txtSMTP.Name = "txtSMTP"
        Me.txtSMTP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMTP.Properties.Appearance.Options.UseFont = True
        Me.txtSMTP.Properties.MaxLength = 60
        Me.txtSMTP.Size = New System.Drawing.Size(338, 24)
        Me.txtSMTP.TabIndex = 38
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl6)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 52)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(784, 82)
        Me.PanelControl4.TabIndex = 1
        '
        'fraEmailUsuario
        '
        Me.fraEmailUsuario.Controls.Add(Me.GroupControl9)
        Me.fraEmailUsuario.Controls.Add(Me.fraEmail)
        Me.fraEmailUsuario.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraEmailUsuario.Location = New System.Drawing.Point(0, 134)
        Me.fraEmailUsuario.Name = "fraEmailUsuario"
        Me.fraEmailUsuario.Size = New System.Drawing.Size(784, 52)
        Me.fraEmailUsuario.TabIndex = 8
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.txtUsuarioAlternativo)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(417, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(365, 48)
        Me.GroupControl9.TabIndex = 3
        Me.GroupControl9.Text = "Usuário Alternativo (Para usuário diferente do E-mail)"
        '
        'txtUsuarioAlternativo
        '
        Me.txtUsuarioAlternativo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUsuarioAlternativo.EditValue = ""
        Me.txtUsuarioAlternativo.EnterMoveNextControl = True
        Me.txtUsuarioAlternativo.Location = New System.Drawing.Point(2, 22)
        Me.txtUsuarioAlternativo.Name = "txtUsuarioAlternativo"
        Me.txtUsuarioAlternativo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsuarioAlternativo.Properties.Appearance.Options.UseFont = True
        Me.txtUsuarioAlternativo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtUsuarioAlternativo.Properties.MaxLength = 50
        Me.txtUsuarioAlternativo.Size = New System.Drawing.Size(361, 24)
        Me.txtUsuarioAlternativo.TabIndex = 6
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.PanelControl5)
        Me.GroupControl10.Controls.Add(Me.GroupControl15)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl10.Location = New System.Drawing.Point(0, 338)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(784, 124)
        Me.GroupControl10.TabIndex = 6
        Me.GroupControl10.Text = "Dados para Pagamento"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl11)
        Me.PanelControl5.Controls.Add(Me.GroupControl12)
        Me.PanelControl5.Controls.Add(Me.GroupControl13)
        Me.PanelControl5.Controls.Add(Me.fraCNPJ1)
        Me.PanelControl5.Controls.Add(Me.fraCPF1)
        Me.PanelControl5.Controls.Add(Me.GroupControl14)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 70)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(780, 52)
        Me.PanelControl5.TabIndex = 1
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.txtConta1)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl11.Location = New System.Drawing.Point(770, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(8, 48)
        Me.GroupControl11.TabIndex = 5
        Me.GroupControl11.Text = "Conta"
        '
        'txtConta1
        '
        Me.txtConta1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtConta1.EditValue = ""
        Me.txtConta1.EnterMoveNextControl = True
        Me.txtConta1.Location = New System.Drawing.Point(2, 22)
        Me.txtConta1.Name = "txtConta1"
        Me.txtConta1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConta1.Properties.Appearance.Options.UseFont = True
        Me.txtConta1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConta1.Properties.MaxLength = 15
        Me.txtConta1.Size = New System.Drawing.Size(4, 24)
        Me.txtConta1.TabIndex = 7
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.txtAgencia1)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(662, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(108, 48)
        Me.GroupControl12.TabIndex = 4
        Me.GroupControl12.Text = "Agência"
        '
        'txtAgencia1
        '
        Me.txtAgencia1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAgencia1.EditValue = ""
        Me.txtAgencia1.EnterMoveNextControl = True
        Me.txtAgencia1.Location = New System.Drawing.Point(2, 22)
        Me.txtAgencia1.Name = "txtAgencia1"
        Me.txtAgencia1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgencia1.Properties.Appearance.Options.UseFont = True
        Me.txtAgencia1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAgencia1.Properties.MaxLength = 10
        Me.txtAgencia1.Size = New System.Drawing.Size(104, 24)
        Me.txtAgencia1.TabIndex = 5
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.cmbBanco1)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(520, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(142, 48)
        Me.GroupControl13.TabIndex = 3
        Me.GroupControl13.Text = "Banco"
        '
        'cmbBanco1
        '
        Me.cmbBanco1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbBanco1.EnterMoveNextControl = True
        Me.cmbBanco1.Location = New System.Drawing.Point(2, 22)
        Me.cmbBanco1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBanco1.Name = "cmbBanco1"
        Me.cmbBanco1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBanco1.Properties.Appearance.Options.UseFont = True
        Me.cmbBanco1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Nº", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Center, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbBanco1.Properties.DataSource = Me.AbancoBindingSource
        Me.cmbBanco1.Properties.DisplayMember = "descricao"
        Me.cmbBanco1.Properties.NullText = ""
        Me.cmbBanco1.Properties.ValueMember = "codigo"
        Me.cmbBanco1.Size = New System.Drawing.Size(138, 24)
        Me.cmbBanco1.TabIndex = 3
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
        'fraCNPJ1
        '
        Me.fraCNPJ1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ1.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraCNPJ1.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ1.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ1.Controls.Add(Me.txtCNPJ1)
        Me.fraCNPJ1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCNPJ1.Location = New System.Drawing.Point(342, 2)
        Me.fraCNPJ1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ1.Name = "fraCNPJ1"
        Me.fraCNPJ1.Size = New System.Drawing.Size(178, 48)
        Me.fraCNPJ1.TabIndex = 2
        Me.fraCNPJ1.Text = "CNPJ"
        '
        'txtCNPJ1
        '
        Me.txtCNPJ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCNPJ1.EditValue = ""
        Me.txtCNPJ1.EnterMoveNextControl = True
        Me.txtCNPJ1.Location = New System.Drawing.Point(2, 22)
        Me.txtCNPJ1.Name = "txtCNPJ1"
        Me.txtCNPJ1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ1.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ1.Properties.Mask.EditMask = "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}"
        Me.txtCNPJ1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCNPJ1.Properties.MaxLength = 18
        Me.txtCNPJ1.Size = New System.Drawing.Size(174, 24)
        Me.txtCNPJ1.TabIndex = 14
        '
        'fraCPF1
        '
        Me.fraCPF1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF1.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraCPF1.AppearanceCaption.Options.UseFont = True
        Me.fraCPF1.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF1.Controls.Add(Me.txtCPF1)
        Me.fraCPF1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCPF1.Location = New System.Drawing.Point(164, 2)
        Me.fraCPF1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCPF1.Name = "fraCPF1"
        Me.fraCPF1.Size = New System.Drawing.Size(178, 48)
        Me.fraCPF1.TabIndex = 1
        Me.fraCPF1.Text = "CPF"
        '
        'txtCPF1
        '
        Me.txtCPF1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCPF1.EnterMoveNextControl = True
        Me.txtCPF1.Location = New System.Drawing.Point(2, 22)
        Me.txtCPF1.Name = "txtCPF1"
        Me.txtCPF1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF1.Properties.Appearance.Options.UseFont = True
        Me.txtCPF1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF1.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPF1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCPF1.Properties.MaxLength = 14
        Me.txtCPF1.Size = New System.Drawing.Size(174, 24)
        Me.txtCPF1.TabIndex = 12
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.cmbPessoa1)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(162, 48)
        Me.GroupControl14.TabIndex = 0
        Me.GroupControl14.Text = "Pessoa"
        '
        'cmbPessoa1
        '
        Me.cmbPessoa1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbPessoa1.EnterMoveNextControl = True
        Me.cmbPessoa1.Location = New System.Drawing.Point(2, 22)
        Me.cmbPessoa1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbPessoa1.Name = "cmbPessoa1"
        Me.cmbPessoa1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPessoa1.Properties.Appearance.Options.UseFont = True
        Me.cmbPessoa1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Pessoa", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbPessoa1.Properties.DataSource = Me.ApessoaBindingSource
        Me.cmbPessoa1.Properties.DisplayMember = "descricao"
        Me.cmbPessoa1.Properties.ValueMember = "codigo"
        Me.cmbPessoa1.Size = New System.Drawing.Size(158, 24)
        Me.cmbPessoa1.TabIndex = 11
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
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.txtFavorecido)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl15.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(780, 48)
        Me.GroupControl15.TabIndex = 0
        Me.GroupControl15.Text = "Favorecido"
        '
        'txtFavorecido
        '
        Me.txtFavorecido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFavorecido.EditValue = ""
        Me.txtFavorecido.EnterMoveNextControl = True
        Me.txtFavorecido.Location = New System.Drawing.Point(2, 22)
        Me.txtFavorecido.Name = "txtFavorecido"
        Me.txtFavorecido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFavorecido.Properties.Appearance.Options.UseFont = True
        Me.txtFavorecido.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFavorecido.Properties.MaxLength = 60
        Me.txtFavorecido.Size = New System.Drawing.Size(776, 24)
        Me.txtFavorecido.TabIndex = 5
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Controls.Add(Me.GroupControl16)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 462)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(784, 52)
        Me.PanelControl6.TabIndex = 9
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl16.Controls.Add(Me.cmbcodtipopix)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(162, 48)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "Tipo de Chave PIX"
        '
        'cmbcodtipopix
        '
        Me.cmbcodtipopix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbcodtipopix.EnterMoveNextControl = True
        Me.cmbcodtipopix.Location = New System.Drawing.Point(2, 22)
        Me.cmbcodtipopix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbcodtipopix.Name = "cmbcodtipopix"
        Me.cmbcodtipopix.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcodtipopix.Properties.Appearance.Options.UseFont = True
        Me.cmbcodtipopix.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbcodtipopix.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo Chave", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbcodtipopix.Properties.DataSource = Me.ProdutorestipopixBindingSource
        Me.cmbcodtipopix.Properties.DisplayMember = "descricao"
        Me.cmbcodtipopix.Properties.ValueMember = "codigo"
        Me.cmbcodtipopix.Size = New System.Drawing.Size(158, 24)
        Me.cmbcodtipopix.TabIndex = 11
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl17.Controls.Add(Me.txtchavepix)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl17.Location = New System.Drawing.Point(164, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(618, 48)
        Me.GroupControl17.TabIndex = 6
        Me.GroupControl17.Text = "Chave PIX"
        '
        'txtchavepix
        '
        Me.txtchavepix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtchavepix.EditValue = ""
        Me.txtchavepix.EnterMoveNextControl = True
        Me.txtchavepix.Location = New System.Drawing.Point(2, 22)
        Me.txtchavepix.Name = "txtchavepix"
        Me.txtchavepix.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtchavepix.Properties.Appearance.Options.UseFont = True
        Me.txtchavepix.Properties.MaxLength = 30
        Me.txtchavepix.Size = New System.Drawing.Size(614, 24)
        Me.txtchavepix.TabIndex = 8
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProdutorestipopixBindingSource
        '
        Me.ProdutorestipopixBindingSource.DataMember = "produtores_tipopix"
        Me.ProdutorestipopixBindingSource.DataSource = Me.DsCadastros
        '
        'frmProdutoresManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 670)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.fraFone)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.fraConfigSMTP)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraEmailUsuario)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProdutoresManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Produtores"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtNomeCompleto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.optRateioPL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.calRateio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEmail.ResumeLayout(False)
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFone.ResumeLayout(False)
        CType(Me.txtFones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtNomeEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraConfigSMTP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraConfigSMTP.ResumeLayout(False)
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.chkSSL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.spPorta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.txtSMTP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.fraEmailUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEmailUsuario.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtUsuarioAlternativo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.txtConta1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.txtAgencia1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.cmbBanco1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCNPJ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ1.ResumeLayout(False)
        CType(Me.txtCNPJ1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCPF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF1.ResumeLayout(False)
        CType(Me.txtCPF1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.cmbPessoa1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.txtFavorecido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.cmbcodtipopix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.txtchavepix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutorestipopixBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNomeCompleto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraEmail As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraFone As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFones As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calRateio As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNomeEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraConfigSMTP As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl23 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkSSL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spPorta As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSMTP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSenha As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optRateioPL As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraEmailUsuario As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtUsuarioAlternativo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCNPJ1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCNPJ1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtConta1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAgencia1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbPessoa1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbBanco1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraCPF1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFavorecido As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AbancoBindingSource As BindingSource
    Friend WithEvents DsApoio As SyteLio.dsApoio
    Friend WithEvents ApessoaBindingSource As BindingSource
    Friend WithEvents DsCliente As SyteLio.dsCliente
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtchavepix As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbcodtipopix As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ProdutorestipopixBindingSource As BindingSource
    Friend WithEvents DsCadastros As SyteLio.dsCadastros
End Class
