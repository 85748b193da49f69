<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFE_Preferencias
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições do formulário para limpar a lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_Preferencias))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.txtTitulo = New System.Windows.Forms.RichTextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtRodape = New System.Windows.Forms.RichTextBox()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 336)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(784, 69)
        Me.PanelControl3.TabIndex = 4
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(717, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 6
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
        Me.cmdConfirma.TabIndex = 5
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl29
        '
        Me.GroupControl29.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl29.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl29.AppearanceCaption.Options.UseFont = True
        Me.GroupControl29.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl29.Controls.Add(Me.txtTitulo)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl29.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(784, 167)
        Me.GroupControl29.TabIndex = 0
        Me.GroupControl29.Text = "Título do RPS"
        '
        'txtTitulo
        '
        Me.txtTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTitulo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitulo.Location = New System.Drawing.Point(2, 22)
        Me.txtTitulo.MaxLength = 500
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtTitulo.ShowSelectionMargin = True
        Me.txtTitulo.Size = New System.Drawing.Size(780, 143)
        Me.txtTitulo.TabIndex = 1
        Me.txtTitulo.Text = ""
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.txtRodape)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 167)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(784, 169)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Rodapé do RPS"
        '
        'txtRodape
        '
        Me.txtRodape.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRodape.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRodape.Location = New System.Drawing.Point(2, 22)
        Me.txtRodape.MaxLength = 500
        Me.txtRodape.Name = "txtRodape"
        Me.txtRodape.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtRodape.ShowSelectionMargin = True
        Me.txtRodape.Size = New System.Drawing.Size(780, 145)
        Me.txtRodape.TabIndex = 3
        Me.txtRodape.Text = ""
        '
        'frmNFE_Preferencias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 405)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl29)
        Me.Controls.Add(Me.PanelControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNFE_Preferencias"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preferências do RPS"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl29 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtTitulo As RichTextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRodape As RichTextBox
End Class
