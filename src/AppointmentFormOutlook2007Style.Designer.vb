<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AppointmentFormOutlook2007Style
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblAssunto = New DevExpress.XtraEditors.LabelControl()
        Me.txtAssunto = New DevExpress.XtraEditors.TextEdit()
        Me.lblLocal = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocal = New DevExpress.XtraEditors.TextEdit()
        Me.lblRotulo = New DevExpress.XtraEditors.LabelControl()
        Me.cmbRotulo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblInicio = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.timeInicio = New DevExpress.XtraEditors.TimeEdit()
        Me.lblFinal = New DevExpress.XtraEditors.LabelControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.timeFinal = New DevExpress.XtraEditors.TimeEdit()
        Me.chkDiaInteiro = New DevExpress.XtraEditors.CheckEdit()
        Me.txtDescricao = New DevExpress.XtraEditors.MemoEdit()
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        Me.lblAssunto.Location = New System.Drawing.Point(12, 15)
        Me.lblAssunto.Name = "lblAssunto"
        Me.lblAssunto.Text = "Assunto:"
        Me.txtAssunto.Location = New System.Drawing.Point(90, 12)
        Me.txtAssunto.Name = "txtAssunto"
        Me.txtAssunto.Size = New System.Drawing.Size(400, 20)
        Me.txtAssunto.TabIndex = 0
        '
        Me.lblLocal.Location = New System.Drawing.Point(12, 41)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Text = "Local:"
        Me.txtLocal.Location = New System.Drawing.Point(90, 38)
        Me.txtLocal.Name = "txtLocal"
        Me.txtLocal.Size = New System.Drawing.Size(250, 20)
        Me.txtLocal.TabIndex = 1
        Me.lblRotulo.Location = New System.Drawing.Point(350, 41)
        Me.lblRotulo.Name = "lblRotulo"
        Me.lblRotulo.Text = "Rótulo:"
        Me.cmbRotulo.Location = New System.Drawing.Point(395, 38)
        Me.cmbRotulo.Name = "cmbRotulo"
        Me.cmbRotulo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRotulo.Size = New System.Drawing.Size(95, 20)
        Me.cmbRotulo.TabIndex = 2
        '
        Me.lblInicio.Location = New System.Drawing.Point(12, 75)
        Me.lblInicio.Name = "lblInicio"
        Me.lblInicio.Text = "Início:"
        Me.dtInicio.Location = New System.Drawing.Point(90, 72)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Size = New System.Drawing.Size(110, 20)
        Me.dtInicio.TabIndex = 3
        Me.timeInicio.Location = New System.Drawing.Point(206, 72)
        Me.timeInicio.Name = "timeInicio"
        Me.timeInicio.Properties.Mask.EditMask = "HH:mm"
        Me.timeInicio.Size = New System.Drawing.Size(80, 20)
        Me.timeInicio.TabIndex = 4
        Me.chkDiaInteiro.Location = New System.Drawing.Point(300, 72)
        Me.chkDiaInteiro.Name = "chkDiaInteiro"
        Me.chkDiaInteiro.Properties.Caption = "Dia inteiro"
        Me.chkDiaInteiro.Size = New System.Drawing.Size(100, 20)
        Me.chkDiaInteiro.TabIndex = 5
        Me.lblFinal.Location = New System.Drawing.Point(12, 101)
        Me.lblFinal.Name = "lblFinal"
        Me.lblFinal.Text = "Término:"
        Me.dtFinal.Location = New System.Drawing.Point(90, 98)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Size = New System.Drawing.Size(110, 20)
        Me.dtFinal.TabIndex = 6
        Me.timeFinal.Location = New System.Drawing.Point(206, 98)
        Me.timeFinal.Name = "timeFinal"
        Me.timeFinal.Properties.Mask.EditMask = "HH:mm"
        Me.timeFinal.Size = New System.Drawing.Size(80, 20)
        Me.timeFinal.TabIndex = 7
        '
        Me.txtDescricao.Location = New System.Drawing.Point(12, 130)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Size = New System.Drawing.Size(478, 150)
        Me.txtDescricao.TabIndex = 8
        '
        Me.cmdSalvar.Location = New System.Drawing.Point(254, 292)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(75, 28)
        Me.cmdSalvar.TabIndex = 9
        Me.cmdSalvar.Text = "Salvar"
        Me.cmdExcluir.Location = New System.Drawing.Point(335, 292)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(75, 28)
        Me.cmdExcluir.TabIndex = 10
        Me.cmdExcluir.Text = "Excluir"
        Me.cmdCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancelar.Location = New System.Drawing.Point(415, 292)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(75, 28)
        Me.cmdCancelar.TabIndex = 11
        Me.cmdCancelar.Text = "Cancelar"
        '
        'AppointmentFormOutlook2007Style
        '
        Me.AcceptButton = Me.cmdSalvar
        Me.CancelButton = Me.cmdCancelar
        Me.ClientSize = New System.Drawing.Size(502, 332)
        Me.Controls.Add(Me.lblAssunto)
        Me.Controls.Add(Me.txtAssunto)
        Me.Controls.Add(Me.lblLocal)
        Me.Controls.Add(Me.txtLocal)
        Me.Controls.Add(Me.lblRotulo)
        Me.Controls.Add(Me.cmbRotulo)
        Me.Controls.Add(Me.lblInicio)
        Me.Controls.Add(Me.dtInicio)
        Me.Controls.Add(Me.timeInicio)
        Me.Controls.Add(Me.chkDiaInteiro)
        Me.Controls.Add(Me.lblFinal)
        Me.Controls.Add(Me.dtFinal)
        Me.Controls.Add(Me.timeFinal)
        Me.Controls.Add(Me.txtDescricao)
        Me.Controls.Add(Me.cmdSalvar)
        Me.Controls.Add(Me.cmdExcluir)
        Me.Controls.Add(Me.cmdCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AppointmentFormOutlook2007Style"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Compromisso"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblAssunto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAssunto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLocal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRotulo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbRotulo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblInicio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents timeInicio As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents lblFinal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents timeFinal As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents chkDiaInteiro As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmdSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancelar As DevExpress.XtraEditors.SimpleButton
End Class
