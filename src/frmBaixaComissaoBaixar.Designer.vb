<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmBaixaComissaoBaixar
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
    'Use o Windows Form Designer para modificá-lo.
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaixaComissaoBaixar))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.vlRecebe = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.dtRecebe = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.vlSaldo = New DevExpress.XtraEditors.CalcEdit()
        Me.radioSaldo = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.vllImposto = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.vlLiquido = New DevExpress.XtraEditors.CalcEdit()
        Me.fraSaldo = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.dtVEnce = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.dtFaturaSeguradora = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFaturaSeguradora = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.vlRecebe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.dtRecebe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRecebe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.vlSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.vllImposto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.vlLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSaldo.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.dtVEnce.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVEnce.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.dtFaturaSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFaturaSeguradora.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtFaturaSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.vlRecebe)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(160, 56)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Valor Bruto Recebido"
        '
        'vlRecebe
        '
        Me.vlRecebe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vlRecebe.EnterMoveNextControl = True
        Me.vlRecebe.Location = New System.Drawing.Point(2, 22)
        Me.vlRecebe.Name = "vlRecebe"
        Me.vlRecebe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vlRecebe.Properties.Appearance.Options.UseFont = True
        Me.vlRecebe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vlRecebe.Properties.DisplayFormat.FormatString = "n2"
        Me.vlRecebe.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlRecebe.Properties.EditFormat.FormatString = "n2"
        Me.vlRecebe.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlRecebe.Properties.Mask.EditMask = "n2"
        Me.vlRecebe.Size = New System.Drawing.Size(156, 28)
        Me.vlRecebe.TabIndex = 5
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.CaptionImageOptions.Image = My.Resources.Resources.altura20
        Me.GroupControl4.Controls.Add(Me.dtRecebe)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(160, 56)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Data Recebimento"
        '
        'dtRecebe
        '
        Me.dtRecebe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtRecebe.EditValue = Nothing
        Me.dtRecebe.EnterMoveNextControl = True
        Me.dtRecebe.Location = New System.Drawing.Point(2, 23)
        Me.dtRecebe.Name = "dtRecebe"
        Me.dtRecebe.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtRecebe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtRecebe.Properties.Appearance.Options.UseFont = True
        Me.dtRecebe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRecebe.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtRecebe.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtRecebe.Size = New System.Drawing.Size(156, 28)
        Me.dtRecebe.TabIndex = 2
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.vlSaldo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(330, 22)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(152, 101)
        Me.GroupControl2.TabIndex = 14
        Me.GroupControl2.Text = "Valor do Saldo"
        '
        'vlSaldo
        '
        Me.vlSaldo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vlSaldo.Enabled = False
        Me.vlSaldo.EnterMoveNextControl = True
        Me.vlSaldo.Location = New System.Drawing.Point(2, 22)
        Me.vlSaldo.Name = "vlSaldo"
        Me.vlSaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vlSaldo.Properties.Appearance.Options.UseFont = True
        Me.vlSaldo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vlSaldo.Properties.DisplayFormat.FormatString = "n2"
        Me.vlSaldo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlSaldo.Properties.EditFormat.FormatString = "n2"
        Me.vlSaldo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlSaldo.Properties.Mask.EditMask = "n2"
        Me.vlSaldo.Size = New System.Drawing.Size(148, 28)
        Me.vlSaldo.TabIndex = 15
        '
        'radioSaldo
        '
        Me.radioSaldo.Dock = System.Windows.Forms.DockStyle.Left
        Me.radioSaldo.EnterMoveNextControl = True
        Me.radioSaldo.Location = New System.Drawing.Point(2, 22)
        Me.radioSaldo.Name = "radioSaldo"
        Me.radioSaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioSaldo.Properties.Appearance.Options.UseFont = True
        Me.radioSaldo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("G", "Gerar Parcela"), New DevExpress.XtraEditors.Controls.RadioGroupItem("A", "Ajustar na Próxima"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Descartar Saldo")})
        Me.radioSaldo.Size = New System.Drawing.Size(160, 101)
        Me.radioSaldo.TabIndex = 11
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 245)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(484, 69)
        Me.PanelControl2.TabIndex = 16
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(417, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 18
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 17
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.vllImposto)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(162, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(168, 56)
        Me.GroupControl3.TabIndex = 6
        Me.GroupControl3.Text = "% Imposto Retido"
        '
        'vllImposto
        '
        Me.vllImposto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vllImposto.EnterMoveNextControl = True
        Me.vllImposto.Location = New System.Drawing.Point(2, 22)
        Me.vllImposto.Name = "vllImposto"
        Me.vllImposto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vllImposto.Properties.Appearance.Options.UseFont = True
        Me.vllImposto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vllImposto.Properties.DisplayFormat.FormatString = "n2"
        Me.vllImposto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vllImposto.Properties.EditFormat.FormatString = "n2"
        Me.vllImposto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vllImposto.Properties.Mask.EditMask = "n2"
        Me.vllImposto.Properties.MaxLength = 5
        Me.vllImposto.Size = New System.Drawing.Size(164, 28)
        Me.vllImposto.TabIndex = 7
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.vlLiquido)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(330, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(152, 56)
        Me.GroupControl5.TabIndex = 8
        Me.GroupControl5.Text = "Valor Líquido Recebido"
        '
        'vlLiquido
        '
        Me.vlLiquido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vlLiquido.EnterMoveNextControl = True
        Me.vlLiquido.Location = New System.Drawing.Point(2, 22)
        Me.vlLiquido.Name = "vlLiquido"
        Me.vlLiquido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vlLiquido.Properties.Appearance.Options.UseFont = True
        Me.vlLiquido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vlLiquido.Properties.DisplayFormat.FormatString = "n2"
        Me.vlLiquido.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlLiquido.Properties.EditFormat.FormatString = "n2"
        Me.vlLiquido.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlLiquido.Properties.Mask.EditMask = "n2"
        Me.vlLiquido.Size = New System.Drawing.Size(148, 28)
        Me.vlLiquido.TabIndex = 9
        '
        'fraSaldo
        '
        Me.fraSaldo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSaldo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraSaldo.AppearanceCaption.Options.UseFont = True
        Me.fraSaldo.AppearanceCaption.Options.UseForeColor = True
        Me.fraSaldo.Controls.Add(Me.GroupControl2)
        Me.fraSaldo.Controls.Add(Me.GroupControl6)
        Me.fraSaldo.Controls.Add(Me.radioSaldo)
        Me.fraSaldo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraSaldo.Location = New System.Drawing.Point(0, 120)
        Me.fraSaldo.Name = "fraSaldo"
        Me.fraSaldo.Size = New System.Drawing.Size(484, 125)
        Me.fraSaldo.TabIndex = 10
        Me.fraSaldo.Text = "Saldo"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.dtVEnce)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(162, 22)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(168, 101)
        Me.GroupControl6.TabIndex = 12
        Me.GroupControl6.Text = "Vencimento"
        '
        'dtVEnce
        '
        Me.dtVEnce.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtVEnce.EditValue = Nothing
        Me.dtVEnce.EnterMoveNextControl = True
        Me.dtVEnce.Location = New System.Drawing.Point(2, 22)
        Me.dtVEnce.Name = "dtVEnce"
        Me.dtVEnce.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVEnce.Properties.Appearance.Options.UseFont = True
        Me.dtVEnce.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVEnce.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtVEnce.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtVEnce.Size = New System.Drawing.Size(164, 28)
        Me.dtVEnce.TabIndex = 13
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 60)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(484, 60)
        Me.PanelControl1.TabIndex = 3
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl8)
        Me.PanelControl3.Controls.Add(Me.GroupControl7)
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(484, 60)
        Me.PanelControl3.TabIndex = 0
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.CaptionImageOptions.Image = My.Resources.Resources.altura20
        Me.GroupControl8.Controls.Add(Me.dtFaturaSeguradora)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(330, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(152, 56)
        Me.GroupControl8.TabIndex = 3
        Me.GroupControl8.Text = "Data da Fatura"
        '
        'dtFaturaSeguradora
        '
        Me.dtFaturaSeguradora.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtFaturaSeguradora.EditValue = Nothing
        Me.dtFaturaSeguradora.EnterMoveNextControl = True
        Me.dtFaturaSeguradora.Location = New System.Drawing.Point(2, 23)
        Me.dtFaturaSeguradora.Name = "dtFaturaSeguradora"
        Me.dtFaturaSeguradora.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFaturaSeguradora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFaturaSeguradora.Properties.Appearance.Options.UseFont = True
        Me.dtFaturaSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFaturaSeguradora.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFaturaSeguradora.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFaturaSeguradora.Size = New System.Drawing.Size(148, 28)
        Me.dtFaturaSeguradora.TabIndex = 2
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.txtFaturaSeguradora)
        ButtonImageOptions1.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.None
        Me.GroupControl7.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Trocar", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl7.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(162, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(168, 56)
        Me.GroupControl7.TabIndex = 2
        Me.GroupControl7.Text = "Fatura Seguradora"
        '
        'txtFaturaSeguradora
        '
        Me.txtFaturaSeguradora.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFaturaSeguradora.EditValue = ""
        Me.txtFaturaSeguradora.EnterMoveNextControl = True
        Me.txtFaturaSeguradora.Location = New System.Drawing.Point(2, 22)
        Me.txtFaturaSeguradora.Name = "txtFaturaSeguradora"
        Me.txtFaturaSeguradora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFaturaSeguradora.Properties.Appearance.Options.UseFont = True
        Me.txtFaturaSeguradora.Size = New System.Drawing.Size(164, 28)
        Me.txtFaturaSeguradora.TabIndex = 0
        '
        'frmBaixaComissaoBaixar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 315)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraSaldo)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBaixaComissaoBaixar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Baixar Comissão"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.vlRecebe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.dtRecebe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRecebe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.vlSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.vllImposto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.vlLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSaldo.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.dtVEnce.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVEnce.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.dtFaturaSeguradora.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFaturaSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtFaturaSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents vlRecebe As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtRecebe As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents vlSaldo As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents radioSaldo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents vllImposto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents vlLiquido As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents fraSaldo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtVEnce As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFaturaSeguradora As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFaturaSeguradora As DevExpress.XtraEditors.TextEdit
End Class
