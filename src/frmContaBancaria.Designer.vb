<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContaBancaria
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
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContaBancaria))
        GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        ApessoaBindingSource = New BindingSource(components)
        DsCliente = New dsCliente()
        fraCNPJ = New DevExpress.XtraEditors.GroupControl()
        txtCNPJ = New DevExpress.XtraEditors.TextEdit()
        fraCPF = New DevExpress.XtraEditors.GroupControl()
        txtCPF = New DevExpress.XtraEditors.TextEdit()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        txtConta = New DevExpress.XtraEditors.TextEdit()
        GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        txtAgencia = New DevExpress.XtraEditors.TextEdit()
        GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        AbancoBindingSource = New BindingSource(components)
        DsApoio = New dsApoio()
        GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        txtObs = New DevExpress.XtraEditors.TextEdit()
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl2.SuspendLayout()
        CType(LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ApessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(fraCNPJ, System.ComponentModel.ISupportInitialize).BeginInit()
        fraCNPJ.SuspendLayout()
        CType(txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(fraCPF, System.ComponentModel.ISupportInitialize).BeginInit()
        fraCPF.SuspendLayout()
        CType(txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        CType(GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl3.SuspendLayout()
        CType(txtConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl11.SuspendLayout()
        CType(txtAgencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl1.SuspendLayout()
        CType(LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(AbancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DsApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupControl4.SuspendLayout()
        CType(txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        CType(PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        PanelControl3.SuspendLayout()
        SuspendLayout()
        ' 
        ' GroupControl2
        ' 
        GroupControl2.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl2.AppearanceCaption.ForeColor = Color.Navy
        GroupControl2.AppearanceCaption.Options.UseFont = True
        GroupControl2.AppearanceCaption.Options.UseForeColor = True
        GroupControl2.Controls.Add(LookUpEdit1)
        GroupControl2.Dock = DockStyle.Left
        GroupControl2.Location = New Point(94, 2)
        GroupControl2.Margin = New Padding(3, 4, 3, 4)
        GroupControl2.Name = "GroupControl2"
        GroupControl2.Size = New Size(157, 48)
        GroupControl2.TabIndex = 9
        GroupControl2.Text = "Pessoa"
        ' 
        ' LookUpEdit1
        ' 
        LookUpEdit1.Dock = DockStyle.Fill
        LookUpEdit1.EnterMoveNextControl = True
        LookUpEdit1.Location = New Point(2, 22)
        LookUpEdit1.Margin = New Padding(3, 4, 3, 4)
        LookUpEdit1.Name = "LookUpEdit1"
        LookUpEdit1.Properties.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LookUpEdit1.Properties.Appearance.Options.UseFont = True
        LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Pessoa", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        LookUpEdit1.Properties.DataSource = ApessoaBindingSource
        LookUpEdit1.Properties.DisplayMember = "descricao"
        LookUpEdit1.Properties.ValueMember = "codigo"
        LookUpEdit1.Size = New Size(153, 24)
        LookUpEdit1.TabIndex = 10
        ' 
        ' ApessoaBindingSource
        ' 
        ApessoaBindingSource.DataMember = "a_pessoa"
        ApessoaBindingSource.DataSource = DsCliente
        ' 
        ' DsCliente
        ' 
        DsCliente.DataSetName = "dsCliente"
        DsCliente.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        ' 
        ' fraCNPJ
        ' 
        fraCNPJ.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        fraCNPJ.AppearanceCaption.ForeColor = Color.Navy
        fraCNPJ.AppearanceCaption.Options.UseFont = True
        fraCNPJ.AppearanceCaption.Options.UseForeColor = True
        fraCNPJ.Controls.Add(txtCNPJ)
        fraCNPJ.Dock = DockStyle.Left
        fraCNPJ.Location = New Point(462, 2)
        fraCNPJ.Margin = New Padding(3, 4, 3, 4)
        fraCNPJ.Name = "fraCNPJ"
        fraCNPJ.Size = New Size(211, 48)
        fraCNPJ.TabIndex = 13
        fraCNPJ.Text = "CNPJ"
        ' 
        ' txtCNPJ
        ' 
        txtCNPJ.Dock = DockStyle.Fill
        txtCNPJ.EnterMoveNextControl = True
        txtCNPJ.Location = New Point(2, 22)
        txtCNPJ.Name = "txtCNPJ"
        txtCNPJ.Properties.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtCNPJ.Properties.Appearance.Options.UseFont = True
        txtCNPJ.Properties.CharacterCasing = CharacterCasing.Upper
        txtCNPJ.Properties.Mask.EditMask = "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}"
        txtCNPJ.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        txtCNPJ.Properties.MaxLength = 18
        txtCNPJ.Size = New Size(207, 24)
        txtCNPJ.TabIndex = 14
        ' 
        ' fraCPF
        ' 
        fraCPF.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        fraCPF.AppearanceCaption.ForeColor = Color.Navy
        fraCPF.AppearanceCaption.Options.UseFont = True
        fraCPF.AppearanceCaption.Options.UseForeColor = True
        fraCPF.Controls.Add(txtCPF)
        fraCPF.Dock = DockStyle.Left
        fraCPF.Location = New Point(251, 2)
        fraCPF.Margin = New Padding(3, 4, 3, 4)
        fraCPF.Name = "fraCPF"
        fraCPF.Size = New Size(211, 48)
        fraCPF.TabIndex = 11
        fraCPF.Text = "CPF"
        ' 
        ' txtCPF
        ' 
        txtCPF.Dock = DockStyle.Fill
        txtCPF.EnterMoveNextControl = True
        txtCPF.Location = New Point(2, 22)
        txtCPF.Name = "txtCPF"
        txtCPF.Properties.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtCPF.Properties.Appearance.Options.UseFont = True
        txtCPF.Properties.CharacterCasing = CharacterCasing.Upper
        txtCPF.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        txtCPF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        txtCPF.Properties.MaxLength = 14
        txtCPF.Size = New Size(207, 24)
        txtCPF.TabIndex = 12
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(GroupControl3)
        PanelControl1.Controls.Add(GroupControl11)
        PanelControl1.Controls.Add(GroupControl1)
        PanelControl1.Dock = DockStyle.Top
        PanelControl1.Location = New Point(0, 0)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(464, 52)
        PanelControl1.TabIndex = 0
        ' 
        ' GroupControl3
        ' 
        GroupControl3.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl3.AppearanceCaption.ForeColor = Color.Navy
        GroupControl3.AppearanceCaption.Options.UseFont = True
        GroupControl3.AppearanceCaption.Options.UseForeColor = True
        GroupControl3.Controls.Add(txtConta)
        GroupControl3.Dock = DockStyle.Left
        GroupControl3.Location = New Point(342, 2)
        GroupControl3.Margin = New Padding(3, 4, 3, 4)
        GroupControl3.Name = "GroupControl3"
        GroupControl3.Size = New Size(120, 48)
        GroupControl3.TabIndex = 5
        GroupControl3.Text = "Conta"
        ' 
        ' txtConta
        ' 
        txtConta.Dock = DockStyle.Fill
        txtConta.EditValue = ""
        txtConta.EnterMoveNextControl = True
        txtConta.Location = New Point(2, 22)
        txtConta.Name = "txtConta"
        txtConta.Properties.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtConta.Properties.Appearance.Options.UseFont = True
        txtConta.Properties.CharacterCasing = CharacterCasing.Upper
        txtConta.Properties.MaxLength = 15
        txtConta.Size = New Size(116, 24)
        txtConta.TabIndex = 6
        ' 
        ' GroupControl11
        ' 
        GroupControl11.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl11.AppearanceCaption.ForeColor = Color.Navy
        GroupControl11.AppearanceCaption.Options.UseFont = True
        GroupControl11.AppearanceCaption.Options.UseForeColor = True
        GroupControl11.Controls.Add(txtAgencia)
        GroupControl11.Dock = DockStyle.Left
        GroupControl11.Location = New Point(251, 2)
        GroupControl11.Margin = New Padding(3, 4, 3, 4)
        GroupControl11.Name = "GroupControl11"
        GroupControl11.Size = New Size(91, 48)
        GroupControl11.TabIndex = 3
        GroupControl11.Text = "Agência"
        ' 
        ' txtAgencia
        ' 
        txtAgencia.Dock = DockStyle.Fill
        txtAgencia.EditValue = ""
        txtAgencia.EnterMoveNextControl = True
        txtAgencia.Location = New Point(2, 22)
        txtAgencia.Name = "txtAgencia"
        txtAgencia.Properties.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtAgencia.Properties.Appearance.Options.UseFont = True
        txtAgencia.Properties.CharacterCasing = CharacterCasing.Upper
        txtAgencia.Properties.MaxLength = 10
        txtAgencia.Size = New Size(87, 24)
        txtAgencia.TabIndex = 4
        ' 
        ' GroupControl1
        ' 
        GroupControl1.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl1.AppearanceCaption.ForeColor = Color.Navy
        GroupControl1.AppearanceCaption.Options.UseFont = True
        GroupControl1.AppearanceCaption.Options.UseForeColor = True
        GroupControl1.Controls.Add(LookUpEdit2)
        GroupControl1.Dock = DockStyle.Left
        GroupControl1.Location = New Point(2, 2)
        GroupControl1.Margin = New Padding(3, 4, 3, 4)
        GroupControl1.Name = "GroupControl1"
        GroupControl1.Size = New Size(249, 48)
        GroupControl1.TabIndex = 1
        GroupControl1.Text = "Banco"
        ' 
        ' LookUpEdit2
        ' 
        LookUpEdit2.Dock = DockStyle.Fill
        LookUpEdit2.EnterMoveNextControl = True
        LookUpEdit2.Location = New Point(2, 22)
        LookUpEdit2.Margin = New Padding(3, 4, 3, 4)
        LookUpEdit2.Name = "LookUpEdit2"
        LookUpEdit2.Properties.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LookUpEdit2.Properties.Appearance.Options.UseFont = True
        LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Nº", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Center, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        LookUpEdit2.Properties.DataSource = AbancoBindingSource
        LookUpEdit2.Properties.DisplayMember = "descricao"
        LookUpEdit2.Properties.ValueMember = "codigo"
        LookUpEdit2.Size = New Size(245, 24)
        LookUpEdit2.TabIndex = 2
        ' 
        ' AbancoBindingSource
        ' 
        AbancoBindingSource.DataMember = "a_banco"
        AbancoBindingSource.DataSource = DsApoio
        ' 
        ' DsApoio
        ' 
        DsApoio.DataSetName = "dsApoio"
        DsApoio.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        ' 
        ' GroupControl4
        ' 
        GroupControl4.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl4.AppearanceCaption.ForeColor = Color.Navy
        GroupControl4.AppearanceCaption.Options.UseFont = True
        GroupControl4.AppearanceCaption.Options.UseForeColor = True
        GroupControl4.Controls.Add(txtObs)
        GroupControl4.Dock = DockStyle.Top
        GroupControl4.Location = New Point(0, 104)
        GroupControl4.Margin = New Padding(3, 4, 3, 4)
        GroupControl4.Name = "GroupControl4"
        GroupControl4.Size = New Size(464, 48)
        GroupControl4.TabIndex = 15
        GroupControl4.Text = "Observações"
        ' 
        ' txtObs
        ' 
        txtObs.Dock = DockStyle.Fill
        txtObs.EnterMoveNextControl = True
        txtObs.Location = New Point(2, 22)
        txtObs.Name = "txtObs"
        txtObs.Properties.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtObs.Properties.Appearance.Options.UseFont = True
        txtObs.Properties.CharacterCasing = CharacterCasing.Upper
        txtObs.Properties.MaxLength = 25
        txtObs.Size = New Size(460, 24)
        txtObs.TabIndex = 16
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Controls.Add(fraCNPJ)
        PanelControl2.Controls.Add(fraCPF)
        PanelControl2.Controls.Add(GroupControl2)
        PanelControl2.Controls.Add(SimpleButton1)
        PanelControl2.Dock = DockStyle.Top
        PanelControl2.Location = New Point(0, 52)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(464, 52)
        PanelControl2.TabIndex = 7
        ' 
        ' SimpleButton1
        ' 
        SimpleButton1.Appearance.Options.UseTextOptions = True
        SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SimpleButton1.Dock = DockStyle.Left
        SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton1.Location = New Point(2, 2)
        SimpleButton1.Name = "SimpleButton1"
        SimpleButton1.Size = New Size(92, 48)
        SimpleButton1.TabIndex = 8
        SimpleButton1.Text = "Usar do Cliente"
        ' 
        ' PanelControl3
        ' 
        PanelControl3.Controls.Add(cmdCancela)
        PanelControl3.Controls.Add(cmdConfirma)
        PanelControl3.Dock = DockStyle.Bottom
        PanelControl3.Location = New Point(0, 153)
        PanelControl3.Name = "PanelControl3"
        PanelControl3.Size = New Size(464, 69)
        PanelControl3.TabIndex = 17
        ' 
        ' cmdCancela
        ' 
        cmdCancela.Dock = DockStyle.Right
        cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdCancela.Location = New Point(397, 2)
        cmdCancela.Name = "cmdCancela"
        cmdCancela.Size = New Size(65, 65)
        cmdCancela.TabIndex = 19
        cmdCancela.Text = "Cancela"
        ' 
        ' cmdConfirma
        ' 
        cmdConfirma.Dock = DockStyle.Left
        cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        cmdConfirma.Location = New Point(2, 2)
        cmdConfirma.Name = "cmdConfirma"
        cmdConfirma.Size = New Size(65, 65)
        cmdConfirma.TabIndex = 18
        cmdConfirma.Text = "Confirma"
        ' 
        ' frmContaBancaria
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(464, 222)
        Controls.Add(PanelControl3)
        Controls.Add(GroupControl4)
        Controls.Add(PanelControl2)
        Controls.Add(PanelControl1)
        FormBorderStyle = FormBorderStyle.FixedSingle
        IconOptions.ShowIcon = False
        Name = "frmContaBancaria"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Text = "Conta Bancária"
        CType(GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl2.ResumeLayout(False)
        CType(LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ApessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(fraCNPJ, System.ComponentModel.ISupportInitialize).EndInit()
        fraCNPJ.ResumeLayout(False)
        CType(txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(fraCPF, System.ComponentModel.ISupportInitialize).EndInit()
        fraCPF.ResumeLayout(False)
        CType(txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        CType(GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl3.ResumeLayout(False)
        CType(txtConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl11.ResumeLayout(False)
        CType(txtAgencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl1.ResumeLayout(False)
        CType(LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(AbancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DsApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl4.ResumeLayout(False)
        CType(txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        CType(PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl3.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents fraCNPJ As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtConta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAgencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DsApoio As dsApoio
    Friend WithEvents AbancoBindingSource As BindingSource
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DsCliente As dsCliente
    Friend WithEvents ApessoaBindingSource As BindingSource
End Class
