<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPegaData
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPegaData))
    Me.fraTitulo = New DevExpress.XtraEditors.GroupControl()
    Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
    Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
    Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
    Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
    Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
    Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
    CType(Me.fraTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.fraTitulo.SuspendLayout()
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl3.SuspendLayout()
    CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl2.SuspendLayout()
    Me.SuspendLayout()
    '
    'fraTitulo
    '
    Me.fraTitulo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.fraTitulo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
    Me.fraTitulo.AppearanceCaption.Options.UseFont = True
    Me.fraTitulo.AppearanceCaption.Options.UseForeColor = True
    Me.fraTitulo.Controls.Add(Me.GroupControl3)
    Me.fraTitulo.Controls.Add(Me.GroupControl1)
    Me.fraTitulo.Dock = System.Windows.Forms.DockStyle.Top
    Me.fraTitulo.Location = New System.Drawing.Point(0, 0)
    Me.fraTitulo.Name = "fraTitulo"
    Me.fraTitulo.Size = New System.Drawing.Size(334, 80)
    Me.fraTitulo.TabIndex = 0
    Me.fraTitulo.Text = "Período"
    '
    'GroupControl3
    '
    Me.GroupControl3.Controls.Add(Me.dtFinal)
    Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GroupControl3.Location = New System.Drawing.Point(168, 22)
    Me.GroupControl3.Name = "GroupControl3"
    Me.GroupControl3.Size = New System.Drawing.Size(164, 56)
    Me.GroupControl3.TabIndex = 3
    Me.GroupControl3.Text = "Final"
    '
    'dtFinal
    '
    Me.dtFinal.Dock = System.Windows.Forms.DockStyle.Fill
    Me.dtFinal.EditValue = Nothing
    Me.dtFinal.EnterMoveNextControl = True
    Me.dtFinal.Location = New System.Drawing.Point(2, 22)
    Me.dtFinal.Name = "dtFinal"
    Me.dtFinal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
    Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dtFinal.Properties.Appearance.Options.UseFont = True
    Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dtFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
    Me.dtFinal.Size = New System.Drawing.Size(160, 32)
    Me.dtFinal.TabIndex = 4
    '
    'GroupControl1
    '
    Me.GroupControl1.Controls.Add(Me.dtInicio)
    Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
    Me.GroupControl1.Location = New System.Drawing.Point(2, 22)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(166, 56)
    Me.GroupControl1.TabIndex = 1
    Me.GroupControl1.Text = "Início"
    '
    'dtInicio
    '
    Me.dtInicio.Dock = System.Windows.Forms.DockStyle.Fill
    Me.dtInicio.EditValue = Nothing
    Me.dtInicio.EnterMoveNextControl = True
    Me.dtInicio.Location = New System.Drawing.Point(2, 22)
    Me.dtInicio.Name = "dtInicio"
    Me.dtInicio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
    Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dtInicio.Properties.Appearance.Options.UseFont = True
    Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dtInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
    Me.dtInicio.Size = New System.Drawing.Size(162, 32)
    Me.dtInicio.TabIndex = 2
    '
    'PanelControl2
    '
    Me.PanelControl2.Controls.Add(Me.cmdCancela)
    Me.PanelControl2.Controls.Add(Me.cmdConfirma)
    Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelControl2.Location = New System.Drawing.Point(0, 80)
    Me.PanelControl2.Name = "PanelControl2"
    Me.PanelControl2.Size = New System.Drawing.Size(334, 71)
    Me.PanelControl2.TabIndex = 5
    '
    'cmdCancela
    '
    Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
    Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
    Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
    Me.cmdCancela.Location = New System.Drawing.Point(267, 2)
    Me.cmdCancela.Name = "cmdCancela"
    Me.cmdCancela.Size = New System.Drawing.Size(65, 67)
    Me.cmdCancela.TabIndex = 7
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
    Me.cmdConfirma.TabIndex = 6
    Me.cmdConfirma.Text = "Confirma"
    '
    'frmPegaData
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(334, 151)
    Me.Controls.Add(Me.PanelControl2)
    Me.Controls.Add(Me.fraTitulo)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.IconOptions.ShowIcon = False
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmPegaData"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Informar Período"
    CType(Me.fraTitulo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.fraTitulo.ResumeLayout(False)
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl3.ResumeLayout(False)
    CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents fraTitulo As DevExpress.XtraEditors.GroupControl
  Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
  Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
  Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
  Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
