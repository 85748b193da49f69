<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternet))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObs = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txtInternet = New DevExpress.XtraEditors.TextEdit()
        Me.fraTipo = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTipoInternet = New DevExpress.XtraEditors.LookUpEdit()
        Me.AinternetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsComunicacao = New SyteLio.dsComunicacao()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.txtInternet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTipo.SuspendLayout()
        CType(Me.cmbTipoInternet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AinternetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 145)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(624, 69)
        Me.PanelControl3.TabIndex = 6
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(557, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 8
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
        Me.cmdConfirma.TabIndex = 7
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.txtObs)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(0, 96)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(624, 48)
        Me.GroupControl9.TabIndex = 4
        Me.GroupControl9.Text = "Observações"
        '
        'txtObs
        '
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.EnterMoveNextControl = True
        Me.txtObs.Location = New System.Drawing.Point(2, 22)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObs.Properties.MaxLength = 40
        Me.txtObs.Size = New System.Drawing.Size(620, 24)
        Me.txtObs.TabIndex = 5
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.txtInternet)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl10.Location = New System.Drawing.Point(0, 48)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(624, 48)
        Me.GroupControl10.TabIndex = 2
        Me.GroupControl10.Text = "Endereço Eletrônico"
        '
        'txtInternet
        '
        Me.txtInternet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInternet.EnterMoveNextControl = True
        Me.txtInternet.Location = New System.Drawing.Point(2, 22)
        Me.txtInternet.Name = "txtInternet"
        Me.txtInternet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInternet.Properties.Appearance.Options.UseFont = True
        Me.txtInternet.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtInternet.Properties.MaxLength = 50
        Me.txtInternet.Size = New System.Drawing.Size(620, 24)
        Me.txtInternet.TabIndex = 3
        '
        'fraTipo
        '
        Me.fraTipo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTipo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraTipo.AppearanceCaption.Options.UseFont = True
        Me.fraTipo.AppearanceCaption.Options.UseForeColor = True
        Me.fraTipo.Controls.Add(Me.cmbTipoInternet)
        Me.fraTipo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTipo.Location = New System.Drawing.Point(0, 0)
        Me.fraTipo.Name = "fraTipo"
        Me.fraTipo.Size = New System.Drawing.Size(624, 48)
        Me.fraTipo.TabIndex = 0
        Me.fraTipo.Text = "Tipo de Contato"
        '
        'cmbTipoInternet
        '
        Me.cmbTipoInternet.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmbTipoInternet.EnterMoveNextControl = True
        Me.cmbTipoInternet.Location = New System.Drawing.Point(2, 22)
        Me.cmbTipoInternet.Name = "cmbTipoInternet"
        Me.cmbTipoInternet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoInternet.Properties.Appearance.Options.UseFont = True
        Me.cmbTipoInternet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipoInternet.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Endereço", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbTipoInternet.Properties.DataSource = Me.AinternetBindingSource
        Me.cmbTipoInternet.Properties.DisplayMember = "descricao"
        Me.cmbTipoInternet.Properties.ValueMember = "codigo"
        Me.cmbTipoInternet.Size = New System.Drawing.Size(146, 24)
        Me.cmbTipoInternet.TabIndex = 1
        '
        'AinternetBindingSource
        '
        Me.AinternetBindingSource.DataMember = "a_internet"
        Me.AinternetBindingSource.DataSource = Me.DsComunicacao
        '
        'DsComunicacao
        '
        Me.DsComunicacao.DataSetName = "dsComunicacao"
        Me.DsComunicacao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmInternet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 214)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.GroupControl9)
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.fraTipo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmInternet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Internet"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.txtInternet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTipo.ResumeLayout(False)
        CType(Me.cmbTipoInternet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AinternetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsComunicacao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtInternet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraTipo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbTipoInternet As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsComunicacao As dsComunicacao
    Friend WithEvents AinternetBindingSource As System.Windows.Forms.BindingSource
End Class
