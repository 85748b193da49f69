<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSinistroCoberturas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSinistroCoberturas))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.fraCobertura = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCobertura = New DevExpress.XtraEditors.LookUpEdit()
        Me.CoberturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSinistro = New SyteLio.dsSinistro()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.calFranquia = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.calBruto = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.calTotal = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.calTerceiros = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.calParticular = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.calLiquido = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraCobertura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCobertura.SuspendLayout()
        CType(Me.cmbCobertura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.calFranquia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.calTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.calTerceiros.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.calParticular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 226)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(484, 69)
        Me.PanelControl3.TabIndex = 16
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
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
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 17
        Me.cmdConfirma.Text = "Confirma"
        '
        'fraCobertura
        '
        Me.fraCobertura.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCobertura.AppearanceCaption.Options.UseFont = True
        Me.fraCobertura.Controls.Add(Me.cmbCobertura)
        Me.fraCobertura.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCobertura.Location = New System.Drawing.Point(0, 0)
        Me.fraCobertura.Name = "fraCobertura"
        Me.fraCobertura.Size = New System.Drawing.Size(484, 53)
        Me.fraCobertura.TabIndex = 0
        Me.fraCobertura.Text = "Cobertura"
        '
        'cmbCobertura
        '
        Me.cmbCobertura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbCobertura.EnterMoveNextControl = True
        Me.cmbCobertura.Location = New System.Drawing.Point(2, 22)
        Me.cmbCobertura.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbCobertura.Name = "cmbCobertura"
        Me.cmbCobertura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCobertura.Properties.Appearance.Options.UseFont = True
        Me.cmbCobertura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCobertura.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Cobertura", 88, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbCobertura.Properties.DataSource = Me.CoberturasBindingSource
        Me.cmbCobertura.Properties.DisplayMember = "descricao"
        Me.cmbCobertura.Properties.NullText = ""
        Me.cmbCobertura.Properties.ValueMember = "chave"
        Me.cmbCobertura.Size = New System.Drawing.Size(480, 28)
        Me.cmbCobertura.TabIndex = 1
        '
        'CoberturasBindingSource
        '
        Me.CoberturasBindingSource.DataMember = "coberturas"
        Me.CoberturasBindingSource.DataSource = Me.DsSinistro
        '
        'DsSinistro
        '
        Me.DsSinistro.DataSetName = "dsSinistro"
        Me.DsSinistro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl16)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 113)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(484, 56)
        Me.PanelControl1.TabIndex = 2
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.calFranquia)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(322, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(160, 52)
        Me.GroupControl2.TabIndex = 7
        Me.GroupControl2.Text = "Valor da Franquia"
        '
        'calFranquia
        '
        Me.calFranquia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calFranquia.EnterMoveNextControl = True
        Me.calFranquia.Location = New System.Drawing.Point(2, 22)
        Me.calFranquia.Name = "calFranquia"
        Me.calFranquia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calFranquia.Properties.Appearance.Options.UseFont = True
        Me.calFranquia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calFranquia.Properties.DisplayFormat.FormatString = "n2"
        Me.calFranquia.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calFranquia.Properties.EditFormat.FormatString = "n2"
        Me.calFranquia.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calFranquia.Properties.Mask.EditMask = "n2"
        Me.calFranquia.Properties.MaxLength = 10
        Me.calFranquia.Size = New System.Drawing.Size(156, 28)
        Me.calFranquia.TabIndex = 8
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.calBruto)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(162, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(160, 52)
        Me.GroupControl1.TabIndex = 5
        Me.GroupControl1.Text = "Bruto Coberto"
        '
        'calBruto
        '
        Me.calBruto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calBruto.EnterMoveNextControl = True
        Me.calBruto.Location = New System.Drawing.Point(2, 22)
        Me.calBruto.Name = "calBruto"
        Me.calBruto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calBruto.Properties.Appearance.Options.UseFont = True
        Me.calBruto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calBruto.Properties.DisplayFormat.FormatString = "n2"
        Me.calBruto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calBruto.Properties.EditFormat.FormatString = "n2"
        Me.calBruto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calBruto.Properties.Mask.EditMask = "n2"
        Me.calBruto.Properties.MaxLength = 10
        Me.calBruto.Size = New System.Drawing.Size(156, 28)
        Me.calBruto.TabIndex = 6
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.Controls.Add(Me.calTotal)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(160, 52)
        Me.GroupControl16.TabIndex = 3
        Me.GroupControl16.Text = "Prejuízo Total"
        '
        'calTotal
        '
        Me.calTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calTotal.EnterMoveNextControl = True
        Me.calTotal.Location = New System.Drawing.Point(2, 22)
        Me.calTotal.Name = "calTotal"
        Me.calTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calTotal.Properties.Appearance.Options.UseFont = True
        Me.calTotal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calTotal.Properties.DisplayFormat.FormatString = "n2"
        Me.calTotal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calTotal.Properties.EditFormat.FormatString = "n2"
        Me.calTotal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calTotal.Properties.Mask.EditMask = "n2"
        Me.calTotal.Properties.MaxLength = 10
        Me.calTotal.Size = New System.Drawing.Size(156, 28)
        Me.calTotal.TabIndex = 4
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Controls.Add(Me.GroupControl5)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 169)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(484, 56)
        Me.PanelControl2.TabIndex = 9
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.calTerceiros)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(322, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(160, 52)
        Me.GroupControl3.TabIndex = 14
        Me.GroupControl3.Text = "Pago por Terceiros"
        '
        'calTerceiros
        '
        Me.calTerceiros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calTerceiros.EnterMoveNextControl = True
        Me.calTerceiros.Location = New System.Drawing.Point(2, 22)
        Me.calTerceiros.Name = "calTerceiros"
        Me.calTerceiros.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calTerceiros.Properties.Appearance.Options.UseFont = True
        Me.calTerceiros.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calTerceiros.Properties.DisplayFormat.FormatString = "n2"
        Me.calTerceiros.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calTerceiros.Properties.EditFormat.FormatString = "n2"
        Me.calTerceiros.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calTerceiros.Properties.Mask.EditMask = "n2"
        Me.calTerceiros.Properties.MaxLength = 10
        Me.calTerceiros.Size = New System.Drawing.Size(156, 28)
        Me.calTerceiros.TabIndex = 15
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.calParticular)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(162, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(160, 52)
        Me.GroupControl4.TabIndex = 12
        Me.GroupControl4.Text = "Pago Particular"
        '
        'calParticular
        '
        Me.calParticular.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calParticular.EnterMoveNextControl = True
        Me.calParticular.Location = New System.Drawing.Point(2, 22)
        Me.calParticular.Name = "calParticular"
        Me.calParticular.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calParticular.Properties.Appearance.Options.UseFont = True
        Me.calParticular.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calParticular.Properties.DisplayFormat.FormatString = "n2"
        Me.calParticular.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calParticular.Properties.EditFormat.FormatString = "n2"
        Me.calParticular.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calParticular.Properties.Mask.EditMask = "n2"
        Me.calParticular.Properties.MaxLength = 10
        Me.calParticular.Size = New System.Drawing.Size(156, 28)
        Me.calParticular.TabIndex = 13
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.calLiquido)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(160, 52)
        Me.GroupControl5.TabIndex = 10
        Me.GroupControl5.Text = "Líquido Coberto"
        '
        'calLiquido
        '
        Me.calLiquido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calLiquido.EnterMoveNextControl = True
        Me.calLiquido.Location = New System.Drawing.Point(2, 22)
        Me.calLiquido.Name = "calLiquido"
        Me.calLiquido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calLiquido.Properties.Appearance.Options.UseFont = True
        Me.calLiquido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calLiquido.Properties.DisplayFormat.FormatString = "n2"
        Me.calLiquido.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calLiquido.Properties.EditFormat.FormatString = "n2"
        Me.calLiquido.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calLiquido.Properties.Mask.EditMask = "n2"
        Me.calLiquido.Properties.MaxLength = 10
        Me.calLiquido.Size = New System.Drawing.Size(156, 28)
        Me.calLiquido.TabIndex = 11
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.LabelControl1)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(0, 53)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(484, 60)
        Me.GroupControl6.TabIndex = 17
        Me.GroupControl6.Text = "Importância Segurada"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(480, 36)
        Me.LabelControl1.TabIndex = 0
        '
        'frmSinistroCoberturas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 295)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.fraCobertura)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmSinistroCoberturas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cobertura Afetada"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraCobertura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCobertura.ResumeLayout(False)
        CType(Me.cmbCobertura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.calFranquia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.calTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.calTerceiros.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.calParticular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraCobertura As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCobertura As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CoberturasBindingSource As BindingSource
    Friend WithEvents DsSinistro As dsSinistro
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calTotal As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calFranquia As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calBruto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calTerceiros As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calParticular As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calLiquido As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
