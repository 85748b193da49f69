<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaixaComissaoAjusteFatura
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaixaComissaoAjusteFatura))
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.calTrabalhada = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.calParcelaCalculo = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.calParcelaCliente = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.calImposto = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.calComissaoPrevista = New DevExpress.XtraEditors.CalcEdit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.calTrabalhada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.calParcelaCalculo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.calParcelaCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.calComissaoPrevista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl32
        '
        Me.GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl32.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl32.AppearanceCaption.Options.UseFont = True
        Me.GroupControl32.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl32.Controls.Add(Me.calTrabalhada)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(262, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(130, 52)
        Me.GroupControl32.TabIndex = 5
        Me.GroupControl32.Text = "% Comissão"
        '
        'calTrabalhada
        '
        Me.calTrabalhada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calTrabalhada.EnterMoveNextControl = True
        Me.calTrabalhada.Location = New System.Drawing.Point(2, 22)
        Me.calTrabalhada.Name = "calTrabalhada"
        Me.calTrabalhada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calTrabalhada.Properties.Appearance.Options.UseFont = True
        Me.calTrabalhada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.None)})
        Me.calTrabalhada.Properties.DisplayFormat.FormatString = "n2"
        Me.calTrabalhada.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calTrabalhada.Properties.EditFormat.FormatString = "n2"
        Me.calTrabalhada.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calTrabalhada.Properties.Mask.EditMask = "n2"
        Me.calTrabalhada.Properties.MaxLength = 10
        Me.calTrabalhada.Size = New System.Drawing.Size(126, 28)
        Me.calTrabalhada.TabIndex = 6
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.calParcelaCalculo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(130, 52)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Parcela Cálculo"
        '
        'calParcelaCalculo
        '
        Me.calParcelaCalculo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calParcelaCalculo.EnterMoveNextControl = True
        Me.calParcelaCalculo.Location = New System.Drawing.Point(2, 22)
        Me.calParcelaCalculo.Name = "calParcelaCalculo"
        Me.calParcelaCalculo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calParcelaCalculo.Properties.Appearance.Options.UseFont = True
        Me.calParcelaCalculo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.None)})
        Me.calParcelaCalculo.Properties.DisplayFormat.FormatString = "n2"
        Me.calParcelaCalculo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calParcelaCalculo.Properties.EditFormat.FormatString = "n2"
        Me.calParcelaCalculo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calParcelaCalculo.Properties.Mask.EditMask = "n2"
        Me.calParcelaCalculo.Properties.MaxLength = 10
        Me.calParcelaCalculo.Size = New System.Drawing.Size(126, 28)
        Me.calParcelaCalculo.TabIndex = 4
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.calParcelaCliente)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(130, 52)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Parcela Cliente"
        '
        'calParcelaCliente
        '
        Me.calParcelaCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calParcelaCliente.EnterMoveNextControl = True
        Me.calParcelaCliente.Location = New System.Drawing.Point(2, 22)
        Me.calParcelaCliente.Name = "calParcelaCliente"
        Me.calParcelaCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calParcelaCliente.Properties.Appearance.Options.UseFont = True
        Me.calParcelaCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.None)})
        Me.calParcelaCliente.Properties.DisplayFormat.FormatString = "n2"
        Me.calParcelaCliente.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calParcelaCliente.Properties.EditFormat.FormatString = "n2"
        Me.calParcelaCliente.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calParcelaCliente.Properties.Mask.EditMask = "n2"
        Me.calParcelaCliente.Properties.MaxLength = 10
        Me.calParcelaCliente.Size = New System.Drawing.Size(126, 28)
        Me.calParcelaCliente.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl32)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(394, 56)
        Me.PanelControl1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 113)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(394, 66)
        Me.PanelControl2.TabIndex = 12
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(327, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 62)
        Me.cmdCancela.TabIndex = 14
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 62)
        Me.cmdConfirma.TabIndex = 13
        Me.cmdConfirma.Text = "Confirma"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 56)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(394, 56)
        Me.PanelControl3.TabIndex = 7
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.calImposto)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl3.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(130, 52)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "Imposto Retido"
        '
        'calImposto
        '
        Me.calImposto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calImposto.EnterMoveNextControl = True
        Me.calImposto.Location = New System.Drawing.Point(2, 22)
        Me.calImposto.Name = "calImposto"
        Me.calImposto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calImposto.Properties.Appearance.Options.UseFont = True
        Me.calImposto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.None)})
        Me.calImposto.Properties.DisplayFormat.FormatString = "n2"
        Me.calImposto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calImposto.Properties.EditFormat.FormatString = "n2"
        Me.calImposto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calImposto.Properties.Mask.EditMask = "n2"
        Me.calImposto.Properties.MaxLength = 10
        Me.calImposto.Size = New System.Drawing.Size(126, 28)
        Me.calImposto.TabIndex = 9
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.calComissaoPrevista)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(262, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(130, 52)
        Me.GroupControl1.TabIndex = 10
        Me.GroupControl1.Text = "Comissão Prevista"
        '
        'calComissaoPrevista
        '
        Me.calComissaoPrevista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calComissaoPrevista.Enabled = False
        Me.calComissaoPrevista.EnterMoveNextControl = True
        Me.calComissaoPrevista.Location = New System.Drawing.Point(2, 22)
        Me.calComissaoPrevista.Name = "calComissaoPrevista"
        Me.calComissaoPrevista.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calComissaoPrevista.Properties.Appearance.Options.UseFont = True
        Me.calComissaoPrevista.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.calComissaoPrevista.Properties.AppearanceDisabled.BorderColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.calComissaoPrevista.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.calComissaoPrevista.Properties.AppearanceDisabled.Options.UseBorderColor = True
        Me.calComissaoPrevista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.None)})
        Me.calComissaoPrevista.Properties.DisplayFormat.FormatString = "n2"
        Me.calComissaoPrevista.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calComissaoPrevista.Properties.EditFormat.FormatString = "n2"
        Me.calComissaoPrevista.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calComissaoPrevista.Properties.Mask.EditMask = "n2"
        Me.calComissaoPrevista.Properties.MaxLength = 10
        Me.calComissaoPrevista.Size = New System.Drawing.Size(126, 28)
        Me.calComissaoPrevista.TabIndex = 11
        '
        'frmBaixaComissaoAjusteFatura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 179)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBaixaComissaoAjusteFatura"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ajuste da Fatura"
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.calTrabalhada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.calParcelaCalculo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.calParcelaCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.calComissaoPrevista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl32 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calTrabalhada As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calParcelaCalculo As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calParcelaCliente As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calImposto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calComissaoPrevista As DevExpress.XtraEditors.CalcEdit
End Class
