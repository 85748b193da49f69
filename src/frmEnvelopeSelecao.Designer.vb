<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnvelopeSelecao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnvelopeSelecao))
        Me.cmbEnvelope = New DevExpress.XtraEditors.LookUpEdit()
        Me.EnvelopeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsComunicacao = New dsComunicacao()
        Me.t1 = New DevExpress.XtraEditors.TextEdit()
        Me.t2 = New DevExpress.XtraEditors.TextEdit()
        Me.t3 = New DevExpress.XtraEditors.TextEdit()
        Me.t4 = New DevExpress.XtraEditors.TextEdit()
        Me.t5 = New DevExpress.XtraEditors.TextEdit()
        Me.r2 = New DevExpress.XtraEditors.TextEdit()
        Me.r1 = New DevExpress.XtraEditors.TextEdit()
        Me.fraRodape = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.optCentralizar = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optCarne = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.optRodape = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optLogo = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cmbEnvelope.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnvelopeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.r2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.r1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraRodape, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRodape.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.optCentralizar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.optCarne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.optRodape.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.optLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbEnvelope
        '
        Me.cmbEnvelope.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEnvelope.EnterMoveNextControl = True
        Me.cmbEnvelope.Location = New System.Drawing.Point(2, 22)
        Me.cmbEnvelope.Name = "cmbEnvelope"
        Me.cmbEnvelope.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEnvelope.Properties.Appearance.Options.UseFont = True
        Me.cmbEnvelope.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEnvelope.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Envelope")})
        Me.cmbEnvelope.Properties.DataSource = Me.EnvelopeBindingSource
        Me.cmbEnvelope.Properties.DisplayMember = "descricao"
        Me.cmbEnvelope.Properties.ValueMember = "codigo"
        Me.cmbEnvelope.Size = New System.Drawing.Size(257, 28)
        Me.cmbEnvelope.TabIndex = 2
        '
        'EnvelopeBindingSource
        '
        Me.EnvelopeBindingSource.DataMember = "envelope"
        Me.EnvelopeBindingSource.DataSource = Me.DsComunicacao
        '
        'DsComunicacao
        '
        Me.DsComunicacao.DataSetName = "dsComunicacao"
        Me.DsComunicacao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        't1
        '
        Me.t1.Dock = System.Windows.Forms.DockStyle.Top
        Me.t1.EditValue = ""
        Me.t1.EnterMoveNextControl = True
        Me.t1.Location = New System.Drawing.Point(2, 22)
        Me.t1.Name = "t1"
        Me.t1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.Properties.Appearance.Options.UseFont = True
        Me.t1.Properties.MaxLength = 70
        Me.t1.Size = New System.Drawing.Size(795, 26)
        Me.t1.TabIndex = 10
        '
        't2
        '
        Me.t2.Dock = System.Windows.Forms.DockStyle.Top
        Me.t2.EnterMoveNextControl = True
        Me.t2.Location = New System.Drawing.Point(2, 48)
        Me.t2.Name = "t2"
        Me.t2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.Properties.Appearance.Options.UseFont = True
        Me.t2.Properties.MaxLength = 70
        Me.t2.Size = New System.Drawing.Size(795, 26)
        Me.t2.TabIndex = 11
        '
        't3
        '
        Me.t3.Dock = System.Windows.Forms.DockStyle.Top
        Me.t3.EnterMoveNextControl = True
        Me.t3.Location = New System.Drawing.Point(2, 74)
        Me.t3.Name = "t3"
        Me.t3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3.Properties.Appearance.Options.UseFont = True
        Me.t3.Properties.MaxLength = 70
        Me.t3.Size = New System.Drawing.Size(795, 26)
        Me.t3.TabIndex = 12
        '
        't4
        '
        Me.t4.Dock = System.Windows.Forms.DockStyle.Top
        Me.t4.EnterMoveNextControl = True
        Me.t4.Location = New System.Drawing.Point(2, 100)
        Me.t4.Name = "t4"
        Me.t4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4.Properties.Appearance.Options.UseFont = True
        Me.t4.Properties.MaxLength = 70
        Me.t4.Size = New System.Drawing.Size(795, 26)
        Me.t4.TabIndex = 13
        '
        't5
        '
        Me.t5.Dock = System.Windows.Forms.DockStyle.Top
        Me.t5.EnterMoveNextControl = True
        Me.t5.Location = New System.Drawing.Point(2, 126)
        Me.t5.Name = "t5"
        Me.t5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5.Properties.Appearance.Options.UseFont = True
        Me.t5.Properties.MaxLength = 70
        Me.t5.Size = New System.Drawing.Size(795, 26)
        Me.t5.TabIndex = 14
        '
        'r2
        '
        Me.r2.Dock = System.Windows.Forms.DockStyle.Top
        Me.r2.EnterMoveNextControl = True
        Me.r2.Location = New System.Drawing.Point(2, 44)
        Me.r2.Name = "r2"
        Me.r2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r2.Properties.Appearance.Options.UseFont = True
        Me.r2.Properties.MaxLength = 150
        Me.r2.Size = New System.Drawing.Size(795, 22)
        Me.r2.TabIndex = 17
        '
        'r1
        '
        Me.r1.Dock = System.Windows.Forms.DockStyle.Top
        Me.r1.EnterMoveNextControl = True
        Me.r1.Location = New System.Drawing.Point(2, 22)
        Me.r1.Name = "r1"
        Me.r1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r1.Properties.Appearance.Options.UseFont = True
        Me.r1.Properties.MaxLength = 150
        Me.r1.Size = New System.Drawing.Size(795, 22)
        Me.r1.TabIndex = 16
        '
        'fraRodape
        '
        Me.fraRodape.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRodape.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraRodape.AppearanceCaption.Options.UseFont = True
        Me.fraRodape.AppearanceCaption.Options.UseForeColor = True
        Me.fraRodape.Controls.Add(Me.r2)
        Me.fraRodape.Controls.Add(Me.r1)
        Me.fraRodape.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraRodape.Location = New System.Drawing.Point(0, 205)
        Me.fraRodape.Name = "fraRodape"
        Me.fraRodape.Size = New System.Drawing.Size(799, 67)
        Me.fraRodape.TabIndex = 15
        Me.fraRodape.Text = "Rodapé/Remetente"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.t5)
        Me.GroupControl2.Controls.Add(Me.t4)
        Me.GroupControl2.Controls.Add(Me.t3)
        Me.GroupControl2.Controls.Add(Me.t2)
        Me.GroupControl2.Controls.Add(Me.t1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 58)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(799, 147)
        Me.GroupControl2.TabIndex = 9
        Me.GroupControl2.Text = "Destinatário"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(799, 58)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.optCentralizar)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(652, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(145, 54)
        Me.GroupControl6.TabIndex = 8
        Me.GroupControl6.Text = "Centralizar Endereço"
        '
        'optCentralizar
        '
        Me.optCentralizar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCentralizar.EnterMoveNextControl = True
        Me.optCentralizar.Location = New System.Drawing.Point(2, 22)
        Me.optCentralizar.Name = "optCentralizar"
        Me.optCentralizar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCentralizar.Properties.Appearance.Options.UseFont = True
        Me.optCentralizar.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optCentralizar.Size = New System.Drawing.Size(141, 30)
        Me.optCentralizar.TabIndex = 8
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.optCarne)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(513, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(139, 54)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "Selo ""contém carnê"""
        '
        'optCarne
        '
        Me.optCarne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCarne.EnterMoveNextControl = True
        Me.optCarne.Location = New System.Drawing.Point(2, 22)
        Me.optCarne.Name = "optCarne"
        Me.optCarne.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCarne.Properties.Appearance.Options.UseFont = True
        Me.optCarne.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optCarne.Size = New System.Drawing.Size(135, 30)
        Me.optCarne.TabIndex = 8
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.optRodape)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(393, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(120, 54)
        Me.GroupControl5.TabIndex = 5
        Me.GroupControl5.Text = "Imprimir Rodapé"
        '
        'optRodape
        '
        Me.optRodape.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optRodape.EnterMoveNextControl = True
        Me.optRodape.Location = New System.Drawing.Point(2, 22)
        Me.optRodape.Name = "optRodape"
        Me.optRodape.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRodape.Properties.Appearance.Options.UseFont = True
        Me.optRodape.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optRodape.Size = New System.Drawing.Size(116, 30)
        Me.optRodape.TabIndex = 6
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.optLogo)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(263, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(130, 54)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Imprimir Logotipo"
        '
        'optLogo
        '
        Me.optLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optLogo.EnterMoveNextControl = True
        Me.optLogo.Location = New System.Drawing.Point(2, 22)
        Me.optLogo.Name = "optLogo"
        Me.optLogo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLogo.Properties.Appearance.Options.UseFont = True
        Me.optLogo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "NÃO")})
        Me.optLogo.Size = New System.Drawing.Size(126, 30)
        Me.optLogo.TabIndex = 4
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.cmbEnvelope)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(261, 54)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Tipo de Envelope"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 272)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(799, 70)
        Me.PanelControl3.TabIndex = 18
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(732, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 66)
        Me.cmdCancela.TabIndex = 20
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 66)
        Me.cmdConfirma.TabIndex = 19
        Me.cmdConfirma.Text = "Imprimir"
        '
        'frmEnvelopeSelecao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 342)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.fraRodape)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnvelopeSelecao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impressão de Envelope"
        CType(Me.cmbEnvelope.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnvelopeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraRodape, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRodape.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.optCentralizar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.optCarne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.optRodape.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.optLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbEnvelope As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents EnvelopeBindingSource As BindingSource
    Friend WithEvents DsComunicacao As dsComunicacao
    Friend WithEvents t1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents r2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents r1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraRodape As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optRodape As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents optLogo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optCarne As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optCentralizar As DevExpress.XtraEditors.RadioGroup
End Class
