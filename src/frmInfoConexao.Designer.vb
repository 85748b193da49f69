<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfoConexao
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.fraTipo = New DevExpress.XtraEditors.GroupControl()
        Me.lblTipo = New DevExpress.XtraEditors.LabelControl()
        Me.fraServidor = New DevExpress.XtraEditors.GroupControl()
        Me.lblServidor = New DevExpress.XtraEditors.LabelControl()
        Me.fraBanco = New DevExpress.XtraEditors.GroupControl()
        Me.lblBanco = New DevExpress.XtraEditors.LabelControl()
        Me.fraVersaoPrograma = New DevExpress.XtraEditors.GroupControl()
        Me.lblVersaoPrograma = New DevExpress.XtraEditors.LabelControl()
        Me.fraVersaoBanco = New DevExpress.XtraEditors.GroupControl()
        Me.lblVersaoBanco = New DevExpress.XtraEditors.LabelControl()
        Me.fraUsuario = New DevExpress.XtraEditors.GroupControl()
        Me.lblUsuario = New DevExpress.XtraEditors.LabelControl()
        Me.fraComputador = New DevExpress.XtraEditors.GroupControl()
        Me.lblComputador = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdFechar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraServidor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraVersaoPrograma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraVersaoBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraComputador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTipo.SuspendLayout()
        Me.fraServidor.SuspendLayout()
        Me.fraBanco.SuspendLayout()
        Me.fraVersaoPrograma.SuspendLayout()
        Me.fraVersaoBanco.SuspendLayout()
        Me.fraUsuario.SuspendLayout()
        Me.fraComputador.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraTipo
        '
        Me.fraTipo.Controls.Add(Me.lblTipo)
        Me.fraTipo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTipo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraTipo.AppearanceCaption.Options.UseFont = True
        Me.fraTipo.AppearanceCaption.Options.UseForeColor = True
        Me.fraTipo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTipo.Name = "fraTipo"
        Me.fraTipo.Size = New System.Drawing.Size(0, 48)
        Me.fraTipo.TabIndex = 1
        Me.fraTipo.Text = "Tipo de Conexão"
        '
        'lblTipo
        '
        Me.lblTipo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo.Appearance.Options.UseFont = True
        Me.lblTipo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTipo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblTipo.TabIndex = 2
        Me.lblTipo.Text = ""
        '
        'fraServidor
        '
        Me.fraServidor.Controls.Add(Me.lblServidor)
        Me.fraServidor.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraServidor.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraServidor.AppearanceCaption.Options.UseFont = True
        Me.fraServidor.AppearanceCaption.Options.UseForeColor = True
        Me.fraServidor.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraServidor.Name = "fraServidor"
        Me.fraServidor.Size = New System.Drawing.Size(0, 48)
        Me.fraServidor.TabIndex = 3
        Me.fraServidor.Text = "Servidor"
        '
        'lblServidor
        '
        Me.lblServidor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServidor.Appearance.Options.UseFont = True
        Me.lblServidor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblServidor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblServidor.Name = "lblServidor"
        Me.lblServidor.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblServidor.TabIndex = 4
        Me.lblServidor.Text = ""
        '
        'fraBanco
        '
        Me.fraBanco.Controls.Add(Me.lblBanco)
        Me.fraBanco.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBanco.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraBanco.AppearanceCaption.Options.UseFont = True
        Me.fraBanco.AppearanceCaption.Options.UseForeColor = True
        Me.fraBanco.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraBanco.Name = "fraBanco"
        Me.fraBanco.Size = New System.Drawing.Size(0, 48)
        Me.fraBanco.TabIndex = 5
        Me.fraBanco.Text = "Banco de Dados"
        '
        'lblBanco
        '
        Me.lblBanco.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBanco.Appearance.Options.UseFont = True
        Me.lblBanco.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBanco.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBanco.Name = "lblBanco"
        Me.lblBanco.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblBanco.TabIndex = 6
        Me.lblBanco.Text = ""
        '
        'fraVersaoPrograma
        '
        Me.fraVersaoPrograma.Controls.Add(Me.lblVersaoPrograma)
        Me.fraVersaoPrograma.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVersaoPrograma.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraVersaoPrograma.AppearanceCaption.Options.UseFont = True
        Me.fraVersaoPrograma.AppearanceCaption.Options.UseForeColor = True
        Me.fraVersaoPrograma.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraVersaoPrograma.Name = "fraVersaoPrograma"
        Me.fraVersaoPrograma.Size = New System.Drawing.Size(0, 48)
        Me.fraVersaoPrograma.TabIndex = 7
        Me.fraVersaoPrograma.Text = "Versão do Programa"
        '
        'lblVersaoPrograma
        '
        Me.lblVersaoPrograma.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersaoPrograma.Appearance.Options.UseFont = True
        Me.lblVersaoPrograma.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVersaoPrograma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVersaoPrograma.Name = "lblVersaoPrograma"
        Me.lblVersaoPrograma.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblVersaoPrograma.TabIndex = 8
        Me.lblVersaoPrograma.Text = ""
        '
        'fraVersaoBanco
        '
        Me.fraVersaoBanco.Controls.Add(Me.lblVersaoBanco)
        Me.fraVersaoBanco.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVersaoBanco.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraVersaoBanco.AppearanceCaption.Options.UseFont = True
        Me.fraVersaoBanco.AppearanceCaption.Options.UseForeColor = True
        Me.fraVersaoBanco.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraVersaoBanco.Name = "fraVersaoBanco"
        Me.fraVersaoBanco.Size = New System.Drawing.Size(0, 48)
        Me.fraVersaoBanco.TabIndex = 9
        Me.fraVersaoBanco.Text = "Versão do Banco de Dados"
        '
        'lblVersaoBanco
        '
        Me.lblVersaoBanco.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersaoBanco.Appearance.Options.UseFont = True
        Me.lblVersaoBanco.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVersaoBanco.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVersaoBanco.Name = "lblVersaoBanco"
        Me.lblVersaoBanco.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblVersaoBanco.TabIndex = 10
        Me.lblVersaoBanco.Text = ""
        '
        'fraUsuario
        '
        Me.fraUsuario.Controls.Add(Me.lblUsuario)
        Me.fraUsuario.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraUsuario.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraUsuario.AppearanceCaption.Options.UseFont = True
        Me.fraUsuario.AppearanceCaption.Options.UseForeColor = True
        Me.fraUsuario.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraUsuario.Name = "fraUsuario"
        Me.fraUsuario.Size = New System.Drawing.Size(0, 48)
        Me.fraUsuario.TabIndex = 11
        Me.fraUsuario.Text = "Usuário"
        '
        'lblUsuario
        '
        Me.lblUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuario.Appearance.Options.UseFont = True
        Me.lblUsuario.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblUsuario.TabIndex = 12
        Me.lblUsuario.Text = ""
        '
        'fraComputador
        '
        Me.fraComputador.Controls.Add(Me.lblComputador)
        Me.fraComputador.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComputador.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraComputador.AppearanceCaption.Options.UseFont = True
        Me.fraComputador.AppearanceCaption.Options.UseForeColor = True
        Me.fraComputador.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraComputador.Name = "fraComputador"
        Me.fraComputador.Size = New System.Drawing.Size(0, 48)
        Me.fraComputador.TabIndex = 13
        Me.fraComputador.Text = "Computador"
        '
        'lblComputador
        '
        Me.lblComputador.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComputador.Appearance.Options.UseFont = True
        Me.lblComputador.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblComputador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblComputador.Name = "lblComputador"
        Me.lblComputador.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblComputador.TabIndex = 14
        Me.lblComputador.Text = ""
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdFechar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(464, 69)
        Me.PanelControl1.TabIndex = 15
        '
        'cmdFechar
        '
        Me.cmdFechar.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdFechar.ImageOptions.Image = My.Resources.Resources.sair24
        Me.cmdFechar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(65, 65)
        Me.cmdFechar.TabIndex = 16
        Me.cmdFechar.Text = "Fechar"
        '
        'frmInfoConexao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 420)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.fraComputador)
        Me.Controls.Add(Me.fraUsuario)
        Me.Controls.Add(Me.fraVersaoBanco)
        Me.Controls.Add(Me.fraVersaoPrograma)
        Me.Controls.Add(Me.fraBanco)
        Me.Controls.Add(Me.fraServidor)
        Me.Controls.Add(Me.fraTipo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ShowInTaskbar = False
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmInfoConexao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conexão e Versão"
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraServidor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraVersaoPrograma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraVersaoBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraComputador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTipo.ResumeLayout(False)
        Me.fraServidor.ResumeLayout(False)
        Me.fraBanco.ResumeLayout(False)
        Me.fraVersaoPrograma.ResumeLayout(False)
        Me.fraVersaoBanco.ResumeLayout(False)
        Me.fraUsuario.ResumeLayout(False)
        Me.fraComputador.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraTipo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblTipo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraServidor As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblServidor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraBanco As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblBanco As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraVersaoPrograma As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVersaoPrograma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraVersaoBanco As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVersaoBanco As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraUsuario As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblUsuario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraComputador As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblComputador As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFechar As DevExpress.XtraEditors.SimpleButton
End Class
