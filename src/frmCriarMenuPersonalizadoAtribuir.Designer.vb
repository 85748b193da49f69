<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCriarMenuPersonalizadoAtribuir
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCriarMenuPersonalizadoAtribuir))
        Me.fraUsuario = New DevExpress.XtraEditors.GroupControl()
        Me.cmdAvanca = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbUsuario = New DevExpress.XtraEditors.LookUpEdit()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New SyteLio.dsLogin()
        Me.fraMenu = New DevExpress.XtraEditors.GroupControl()
        Me.chkRestrito = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbMenu = New DevExpress.XtraEditors.LookUpEdit()
        Me.AcessopersonalizadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.fraConfirma = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.fraUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraUsuario.SuspendLayout()
        CType(Me.cmbUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMenu.SuspendLayout()
        CType(Me.chkRestrito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMenu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcessopersonalizadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraConfirma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraConfirma.SuspendLayout()
        Me.SuspendLayout()
        'fraUsuario
        Me.fraUsuario.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraUsuario.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraUsuario.AppearanceCaption.Options.UseFont = True
        Me.fraUsuario.AppearanceCaption.Options.UseForeColor = True
        Me.fraUsuario.Controls.Add(Me.cmdAvanca)
        Me.fraUsuario.Controls.Add(Me.cmbUsuario)
        Me.fraUsuario.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraUsuario.Location = New System.Drawing.Point(0, 0)
        Me.fraUsuario.Name = "fraUsuario"
        Me.fraUsuario.Size = New System.Drawing.Size(311, 68)
        Me.fraUsuario.TabIndex = 2
        Me.fraUsuario.Text = "Usuário"
        'cmdAvanca
        Me.cmdAvanca.ImageOptions.SvgImage = CType(resources.GetObject("cmdAvanca.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAvanca.Location = New System.Drawing.Point(270, 25)
        Me.cmdAvanca.Name = "cmdAvanca"
        Me.cmdAvanca.Size = New System.Drawing.Size(36, 36)
        Me.cmdAvanca.TabIndex = 1
        'cmbUsuario
        Me.cmbUsuario.Location = New System.Drawing.Point(5, 31)
        Me.cmbUsuario.Name = "cmbUsuario"
        Me.cmbUsuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUsuario.Properties.Appearance.Options.UseFont = True
        Me.cmbUsuario.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUsuario.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Usuário")})
        Me.cmbUsuario.Properties.DataSource = Me.UsuarioBindingSource
        Me.cmbUsuario.Properties.DisplayMember = "nome"
        Me.cmbUsuario.Properties.DropDownRows = 20
        Me.cmbUsuario.Properties.ValueMember = "codigo"
        Me.cmbUsuario.Size = New System.Drawing.Size(259, 24)
        Me.cmbUsuario.TabIndex = 0
        'UsuarioBindingSource
        Me.UsuarioBindingSource.DataMember = "usuarios"
        Me.UsuarioBindingSource.DataSource = Me.DsLogin
        'DsLogin
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'fraMenu
        Me.fraMenu.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMenu.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraMenu.AppearanceCaption.Options.UseFont = True
        Me.fraMenu.AppearanceCaption.Options.UseForeColor = True
        Me.fraMenu.Controls.Add(Me.chkRestrito)
        Me.fraMenu.Controls.Add(Me.cmbMenu)
        Me.fraMenu.Controls.Add(Me.RadioGroup1)
        Me.fraMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraMenu.Location = New System.Drawing.Point(0, 68)
        Me.fraMenu.Name = "fraMenu"
        Me.fraMenu.Size = New System.Drawing.Size(311, 120)
        Me.fraMenu.TabIndex = 3
        Me.fraMenu.Text = "Menu"
        'chkRestrito
        Me.chkRestrito.Location = New System.Drawing.Point(5, 93)
        Me.chkRestrito.Name = "chkRestrito"
        Me.chkRestrito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRestrito.Properties.Appearance.Options.UseFont = True
        Me.chkRestrito.Properties.Caption = "Liberar apenas Menu Personalizado"
        Me.chkRestrito.Size = New System.Drawing.Size(301, 20)
        Me.chkRestrito.TabIndex = 2
        'cmbMenu
        Me.cmbMenu.Location = New System.Drawing.Point(5, 63)
        Me.cmbMenu.Name = "cmbMenu"
        Me.cmbMenu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMenu.Properties.Appearance.Options.UseFont = True
        Me.cmbMenu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMenu.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Menu")})
        Me.cmbMenu.Properties.DataSource = Me.AcessopersonalizadoBindingSource
        Me.cmbMenu.Properties.DisplayMember = "descricao"
        Me.cmbMenu.Properties.DropDownRows = 10
        Me.cmbMenu.Properties.ValueMember = "codigo"
        Me.cmbMenu.Size = New System.Drawing.Size(301, 24)
        Me.cmbMenu.TabIndex = 1
        'AcessopersonalizadoBindingSource
        Me.AcessopersonalizadoBindingSource.DataMember = "acesso_personalizado"
        Me.AcessopersonalizadoBindingSource.DataSource = Me.DsLogin
        'RadioGroup1
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup1.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup1.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sem Menu"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Escolher Menu")})
        Me.RadioGroup1.Size = New System.Drawing.Size(307, 36)
        Me.RadioGroup1.TabIndex = 0
        'fraConfirma
        Me.fraConfirma.Controls.Add(Me.SimpleButton6)
        Me.fraConfirma.Controls.Add(Me.cmdConfirma)
        Me.fraConfirma.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraConfirma.Location = New System.Drawing.Point(0, 189)
        Me.fraConfirma.Name = "fraConfirma"
        Me.fraConfirma.Size = New System.Drawing.Size(311, 69)
        Me.fraConfirma.TabIndex = 6
        'SimpleButton6
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(244, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton6.TabIndex = 7
        Me.SimpleButton6.Text = "Cancela"
        'cmdConfirma
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 6
        Me.cmdConfirma.Text = "Confirma"
        'frmCriarMenuPersonalizadoAtribuir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(311, 258)
        Me.Controls.Add(Me.fraConfirma)
        Me.Controls.Add(Me.fraMenu)
        Me.Controls.Add(Me.fraUsuario)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCriarMenuPersonalizadoAtribuir"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Atribuir Menu ao Usuário"
        CType(Me.fraUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraUsuario.ResumeLayout(False)
        CType(Me.cmbUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMenu.ResumeLayout(False)
        CType(Me.chkRestrito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMenu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcessopersonalizadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraConfirma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraConfirma.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraUsuario As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbUsuario As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLogin As SyteLio.dsLogin
    Friend WithEvents cmdAvanca As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraMenu As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbMenu As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraConfirma As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AcessopersonalizadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chkRestrito As DevExpress.XtraEditors.CheckEdit
End Class
