<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEnvelopeOutrosManutencao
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnvelopeOutrosManutencao))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.fraCEP = New DevExpress.XtraEditors.GroupControl()
        Me.t5 = New DevExpress.XtraEditors.TextEdit()
        Me.fraEstado = New DevExpress.XtraEditors.GroupControl()
        Me.t4 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.t3 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.t2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.t1 = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.fraCEP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCEP.SuspendLayout()
        CType(Me.t5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEstado.SuspendLayout()
        CType(Me.t4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.t3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.t2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.t1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 267)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(664, 71)
        Me.PanelControl2.TabIndex = 11
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(597, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 67)
        Me.cmdCancela.TabIndex = 13
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 67)
        Me.cmdConfirma.TabIndex = 12
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.fraCEP)
        Me.GroupControl2.Controls.Add(Me.fraEstado)
        Me.GroupControl2.Controls.Add(Me.GroupControl4)
        Me.GroupControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl2.Controls.Add(Me.GroupControl1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(664, 267)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Destinatário"
        '
        'fraCEP
        '
        Me.fraCEP.Controls.Add(Me.t5)
        Me.fraCEP.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCEP.Location = New System.Drawing.Point(2, 214)
        Me.fraCEP.Name = "fraCEP"
        Me.fraCEP.Size = New System.Drawing.Size(660, 48)
        Me.fraCEP.TabIndex = 9
        Me.fraCEP.Text = "CEP"
        '
        't5
        '
        Me.t5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t5.EnterMoveNextControl = True
        Me.t5.Location = New System.Drawing.Point(2, 22)
        Me.t5.Name = "t5"
        Me.t5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t5.Properties.Appearance.Options.UseFont = True
        Me.t5.Properties.MaxLength = 70
        Me.t5.Size = New System.Drawing.Size(656, 26)
        Me.t5.TabIndex = 10
        '
        'fraEstado
        '
        Me.fraEstado.Controls.Add(Me.t4)
        Me.fraEstado.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraEstado.Location = New System.Drawing.Point(2, 166)
        Me.fraEstado.Name = "fraEstado"
        Me.fraEstado.Size = New System.Drawing.Size(660, 48)
        Me.fraEstado.TabIndex = 7
        Me.fraEstado.Text = "Cidade/Estado"
        '
        't4
        '
        Me.t4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t4.EnterMoveNextControl = True
        Me.t4.Location = New System.Drawing.Point(2, 22)
        Me.t4.Name = "t4"
        Me.t4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t4.Properties.Appearance.Options.UseFont = True
        Me.t4.Properties.MaxLength = 70
        Me.t4.Size = New System.Drawing.Size(656, 26)
        Me.t4.TabIndex = 8
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.t3)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 118)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(660, 48)
        Me.GroupControl4.TabIndex = 5
        Me.GroupControl4.Text = "Bairro"
        '
        't3
        '
        Me.t3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t3.EnterMoveNextControl = True
        Me.t3.Location = New System.Drawing.Point(2, 22)
        Me.t3.Name = "t3"
        Me.t3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3.Properties.Appearance.Options.UseFont = True
        Me.t3.Properties.MaxLength = 70
        Me.t3.Size = New System.Drawing.Size(656, 26)
        Me.t3.TabIndex = 6
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.t2)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 70)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(660, 48)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Endereço Completo"
        '
        't2
        '
        Me.t2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t2.EnterMoveNextControl = True
        Me.t2.Location = New System.Drawing.Point(2, 22)
        Me.t2.Name = "t2"
        Me.t2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.Properties.Appearance.Options.UseFont = True
        Me.t2.Properties.MaxLength = 70
        Me.t2.Size = New System.Drawing.Size(656, 26)
        Me.t2.TabIndex = 4
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.t1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(660, 48)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Nome"
        '
        't1
        '
        Me.t1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t1.EditValue = ""
        Me.t1.EnterMoveNextControl = True
        Me.t1.Location = New System.Drawing.Point(2, 22)
        Me.t1.Name = "t1"
        Me.t1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.Properties.Appearance.Options.UseFont = True
        Me.t1.Properties.MaxLength = 70
        Me.t1.Size = New System.Drawing.Size(656, 26)
        Me.t1.TabIndex = 2
        '
        'frmEnvelopeOutrosManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 338)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnvelopeOutrosManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Envelope Outros Endereços"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.fraCEP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCEP.ResumeLayout(False)
        CType(Me.t5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEstado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEstado.ResumeLayout(False)
        CType(Me.t4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.t3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.t2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.t1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents t5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents t1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCEP As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraEstado As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
End Class
