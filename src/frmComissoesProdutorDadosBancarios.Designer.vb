<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComissoesProdutorDadosBancarios
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.ApessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCliente = New SyteLio.dsCliente()
        Me.fraCNPJ1 = New DevExpress.XtraEditors.GroupControl()
        Me.fraCPF1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.DsApoio = New SyteLio.dsApoio()
        Me.AbancoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCNPJ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ1.SuspendLayout()
        CType(Me.fraCPF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF1.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GroupControl10.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(784, 119)
        Me.GroupControl10.TabIndex = 7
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
        Me.PanelControl5.Location = New System.Drawing.Point(2, 69)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(780, 48)
        Me.PanelControl5.TabIndex = 1
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.LabelControl7)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl11.Location = New System.Drawing.Point(770, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(8, 44)
        Me.GroupControl11.TabIndex = 5
        Me.GroupControl11.Text = "Conta"
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.LabelControl6)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(662, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(108, 44)
        Me.GroupControl12.TabIndex = 4
        Me.GroupControl12.Text = "Agência"
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.LabelControl5)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(520, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(142, 44)
        Me.GroupControl13.TabIndex = 3
        Me.GroupControl13.Text = "Banco"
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
        'fraCNPJ1
        '
        Me.fraCNPJ1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ1.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraCNPJ1.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ1.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ1.Controls.Add(Me.LabelControl4)
        Me.fraCNPJ1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCNPJ1.Location = New System.Drawing.Point(342, 2)
        Me.fraCNPJ1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCNPJ1.Name = "fraCNPJ1"
        Me.fraCNPJ1.Size = New System.Drawing.Size(178, 44)
        Me.fraCNPJ1.TabIndex = 2
        Me.fraCNPJ1.Text = "CNPJ"
        '
        'fraCPF1
        '
        Me.fraCPF1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF1.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.fraCPF1.AppearanceCaption.Options.UseFont = True
        Me.fraCPF1.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF1.Controls.Add(Me.LabelControl3)
        Me.fraCPF1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCPF1.Location = New System.Drawing.Point(164, 2)
        Me.fraCPF1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCPF1.Name = "fraCPF1"
        Me.fraCPF1.Size = New System.Drawing.Size(178, 44)
        Me.fraCPF1.TabIndex = 1
        Me.fraCPF1.Text = "CPF"
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.LabelControl2)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(162, 44)
        Me.GroupControl14.TabIndex = 0
        Me.GroupControl14.Text = "Pessoa"
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.LabelControl1)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl15.Location = New System.Drawing.Point(2, 23)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(780, 46)
        Me.GroupControl15.TabIndex = 0
        Me.GroupControl15.Text = "Favorecido"
        '
        'DsApoio
        '
        Me.DsApoio.DataSetName = "dsApoio"
        Me.DsApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AbancoBindingSource
        '
        Me.AbancoBindingSource.DataMember = "a_banco"
        Me.AbancoBindingSource.DataSource = Me.DsApoio
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(776, 24)
        Me.LabelControl1.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 20)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(158, 22)
        Me.LabelControl2.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(2, 20)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(174, 22)
        Me.LabelControl3.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(2, 20)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(174, 22)
        Me.LabelControl4.TabIndex = 1
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(2, 20)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl5.Size = New System.Drawing.Size(138, 22)
        Me.LabelControl5.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl6.Location = New System.Drawing.Point(2, 20)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl6.Size = New System.Drawing.Size(104, 22)
        Me.LabelControl6.TabIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(2, 20)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl7.Size = New System.Drawing.Size(4, 22)
        Me.LabelControl7.TabIndex = 1
        '
        'frmComissoesProdutorDadosBancarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 121)
        Me.Controls.Add(Me.GroupControl10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmComissoesProdutorDadosBancarios"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dados Bancários do Produtor"
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.ApessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCNPJ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ1.ResumeLayout(False)
        CType(Me.fraCPF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF1.ResumeLayout(False)
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCNPJ1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCPF1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ApessoaBindingSource As BindingSource
    Friend WithEvents DsCliente As dsCliente
    Friend WithEvents DsApoio As dsApoio
    Friend WithEvents AbancoBindingSource As BindingSource
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
