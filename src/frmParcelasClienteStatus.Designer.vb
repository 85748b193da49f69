Imports DevExpress.XtraBars.Alerter
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParcelasClienteStatus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParcelasClienteStatus))
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.cStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceiroSeguro = New SyteLio.dsFinanceiroSeguro()
        Me.fraOptData = New DevExpress.XtraEditors.GroupControl()
        Me.optData = New DevExpress.XtraEditors.RadioGroup()
        Me.fraData = New DevExpress.XtraEditors.GroupControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.cStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraOptData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraOptData.SuspendLayout()
        CType(Me.optData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraData.SuspendLayout()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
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
        Me.GroupControl7.Controls.Add(Me.cStatus)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(195, 52)
        Me.GroupControl7.TabIndex = 24
        Me.GroupControl7.Text = "Status da Parcela"
        '
        'cStatus
        '
        Me.cStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cStatus.Location = New System.Drawing.Point(2, 22)
        Me.cStatus.Name = "cStatus"
        Me.cStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cStatus.Properties.Appearance.Options.UseFont = True
        Me.cStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Parcela", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cStatus.Properties.DataSource = Me.ComstatusBindingSource
        Me.cStatus.Properties.DisplayMember = "descricao"
        Me.cStatus.Properties.ValueMember = "codigo"
        Me.cStatus.Size = New System.Drawing.Size(191, 28)
        Me.cStatus.TabIndex = 25
        '
        'ComstatusBindingSource
        '
        Me.ComstatusBindingSource.DataMember = "com_status"
        Me.ComstatusBindingSource.DataSource = Me.DsFinanceiroSeguro
        '
        'DsFinanceiroSeguro
        '
        Me.DsFinanceiroSeguro.DataSetName = "dsFinanceiroSeguro"
        Me.DsFinanceiroSeguro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraOptData
        '
        Me.fraOptData.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOptData.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraOptData.AppearanceCaption.Options.UseFont = True
        Me.fraOptData.AppearanceCaption.Options.UseForeColor = True
        Me.fraOptData.Controls.Add(Me.optData)
        Me.fraOptData.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraOptData.Location = New System.Drawing.Point(197, 2)
        Me.fraOptData.Name = "fraOptData"
        Me.fraOptData.Size = New System.Drawing.Size(374, 52)
        Me.fraOptData.TabIndex = 25
        Me.fraOptData.Text = "Data de Registro"
        '
        'optData
        '
        Me.optData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optData.Location = New System.Drawing.Point(2, 22)
        Me.optData.Name = "optData"
        Me.optData.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optData.Properties.Appearance.Options.UseFont = True
        Me.optData.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Usar Data do Vencimento"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Escolher a Data")})
        Me.optData.Size = New System.Drawing.Size(370, 28)
        Me.optData.TabIndex = 2
        '
        'fraData
        '
        Me.fraData.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraData.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraData.AppearanceCaption.Options.UseFont = True
        Me.fraData.AppearanceCaption.Options.UseForeColor = True
        Me.fraData.Controls.Add(Me.dtInicio)
        Me.fraData.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraData.Location = New System.Drawing.Point(571, 2)
        Me.fraData.Name = "fraData"
        Me.fraData.Size = New System.Drawing.Size(141, 52)
        Me.fraData.TabIndex = 25
        Me.fraData.Text = "Data"
        '
        'dtInicio
        '
        Me.dtInicio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(2, 22)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicio.Size = New System.Drawing.Size(137, 28)
        Me.dtInicio.TabIndex = 7
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraData)
        Me.PanelControl1.Controls.Add(Me.fraOptData)
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(714, 56)
        Me.PanelControl1.TabIndex = 26
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 57)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(714, 69)
        Me.PanelControl2.TabIndex = 27
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(647, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 10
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
        Me.cmdConfirma.TabIndex = 9
        Me.cmdConfirma.Text = "Confirma"
        '
        'frmParcelasClienteStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(714, 126)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmParcelasClienteStatus"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Status da Parcela"
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.cStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceiroSeguro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraOptData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraOptData.ResumeLayout(False)
        CType(Me.optData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraData.ResumeLayout(False)
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents fraOptData As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraData As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optData As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ComstatusBindingSource As BindingSource
    Friend WithEvents DsFinanceiroSeguro As dsFinanceiroSeguro
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
