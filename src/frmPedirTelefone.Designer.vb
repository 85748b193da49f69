<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPedirTelefone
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPedirTelefone))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFoneSMS = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.txtFoneSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 60)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(341, 71)
        Me.PanelControl2.TabIndex = 1
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(274, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 67)
        Me.cmdCancela.TabIndex = 1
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
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl31
        '
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl31.Controls.Add(Me.txtFoneSMS)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl31.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(341, 59)
        Me.GroupControl31.TabIndex = 0
        Me.GroupControl31.Text = "Telefone com DDD"
        '
        'txtFoneSMS
        '
        Me.txtFoneSMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoneSMS.EnterMoveNextControl = True
        Me.txtFoneSMS.Location = New System.Drawing.Point(2, 22)
        Me.txtFoneSMS.Name = "txtFoneSMS"
        Me.txtFoneSMS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoneSMS.Properties.Appearance.Options.UseFont = True
        Me.txtFoneSMS.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFoneSMS.Properties.Mask.EditMask = "\([1-9]{2}\)\ [7-9][0-9]{3,4}\-[0-9]{4}"
        Me.txtFoneSMS.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtFoneSMS.Properties.MaxLength = 20
        Me.txtFoneSMS.Size = New System.Drawing.Size(337, 32)
        Me.txtFoneSMS.TabIndex = 2
        '
        'frmPedirTelefone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 131)
        Me.Controls.Add(Me.GroupControl31)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPedirTelefone"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Telefone com DDD para WhatsApp"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.txtFoneSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl31 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFoneSMS As DevExpress.XtraEditors.TextEdit
End Class
