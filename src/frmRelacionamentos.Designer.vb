<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelacionamentos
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
        Me.RelacionamentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrelacao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdVerCadastro = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.RelacionamentosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RelacionamentosBindingSource
        '
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblCliente)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(0, 48)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Cliente"
        '
        'lblCliente
        '
        Me.lblCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Appearance.Options.UseFont = True
        Me.lblCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblCliente.TabIndex = 2
        Me.lblCliente.Text = ""
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RelacionamentosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.colrelacao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colnome
        '
        Me.colnome.Caption = "Nome"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 420
        '
        'colrelacao
        '
        Me.colrelacao.Caption = "Relacionamento"
        Me.colrelacao.FieldName = "relacao"
        Me.colrelacao.Name = "colrelacao"
        Me.colrelacao.Visible = True
        Me.colrelacao.VisibleIndex = 1
        Me.colrelacao.Width = 220
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdSair)
        Me.PanelControl1.Controls.Add(Me.cmdVerCadastro)
        Me.PanelControl1.Controls.Add(Me.cmdExcluir)
        Me.PanelControl1.Controls.Add(Me.cmdAlterar)
        Me.PanelControl1.Controls.Add(Me.cmdIncluir)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(720, 69)
        Me.PanelControl1.TabIndex = 4
        '
        'cmdIncluir
        '
        Me.cmdIncluir.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdIncluir.ImageOptions.Image = My.Resources.Resources.incluir24
        Me.cmdIncluir.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(65, 65)
        Me.cmdIncluir.TabIndex = 5
        Me.cmdIncluir.Text = "Incluir"
        '
        'cmdAlterar
        '
        Me.cmdAlterar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAlterar.ImageOptions.Image = My.Resources.Resources.alterar24
        Me.cmdAlterar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdAlterar.Size = New System.Drawing.Size(65, 65)
        Me.cmdAlterar.TabIndex = 6
        Me.cmdAlterar.Text = "Alterar"
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdExcluir.ImageOptions.Image = My.Resources.Resources.excluir24
        Me.cmdExcluir.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(65, 65)
        Me.cmdExcluir.TabIndex = 7
        Me.cmdExcluir.Text = "Excluir"
        '
        'cmdVerCadastro
        '
        Me.cmdVerCadastro.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdVerCadastro.ImageOptions.Image = My.Resources.Resources.ficha64
        Me.cmdVerCadastro.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVerCadastro.Name = "cmdVerCadastro"
        Me.cmdVerCadastro.Size = New System.Drawing.Size(90, 65)
        Me.cmdVerCadastro.TabIndex = 8
        Me.cmdVerCadastro.Text = "Ver Cadastro"
        '
        'cmdSair
        '
        Me.cmdSair.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdSair.ImageOptions.Image = My.Resources.Resources.sair24
        Me.cmdSair.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(65, 65)
        Me.cmdSair.TabIndex = 9
        Me.cmdSair.Text = "Sair"
        '
        'frmRelacionamentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 460)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmRelacionamentos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relacionamentos do Cliente"
        CType(Me.RelacionamentosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RelacionamentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrelacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVerCadastro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSair As DevExpress.XtraEditors.SimpleButton
End Class
