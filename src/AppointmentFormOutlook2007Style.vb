''' <summary>
''' The agenda's appointment form, opened by frmInicial for a new or existing appointment. It edits a
''' copy; Salvar stores it through the scheduler's storage (which raises the insert or change event
''' frmInicial sends to the server) and Excluir deletes it the same way.
''' </summary>
Public Class AppointmentFormOutlook2007Style
    Private ReadOnly controller As DevExpress.XtraScheduler.UI.AppointmentFormController

    Public Sub New(ByVal control As DevExpress.XtraScheduler.SchedulerControl, ByVal apt As DevExpress.XtraScheduler.Appointment, ByVal openRecurrenceForm As Boolean)
        InitializeComponent()
        controller = New DevExpress.XtraScheduler.UI.AppointmentFormController(control, apt)

        With controller.EditedAppointmentCopy
            txtAssunto.Text = .Subject
            txtLocal.Text = .Location
            txtDescricao.Text = .Description
            chkDiaInteiro.Checked = .AllDay
            dtInicio.DateTime = .Start.Date
            timeInicio.Time = .Start
            ' An all-day appointment ends at midnight after its last day; the form shows that last day.
            dtFinal.DateTime = IIf(.AllDay, .End.AddDays(-1).Date, .End.Date)
            timeFinal.Time = .End
            For Each lb As DevExpress.XtraScheduler.AppointmentLabel In controller.Labels
                cmbRotulo.Properties.Items.Add(lb.DisplayName)
            Next
            If cmbRotulo.Properties.Items.Count > 0 Then cmbRotulo.SelectedIndex = Math.Min(CInt(.LabelKey), cmbRotulo.Properties.Items.Count - 1)
        End With

        cmdExcluir.Enabled = controller.CanDeleteAppointment
        acerta_horas()
    End Sub

    Private Sub acerta_horas()
        timeInicio.Enabled = Not chkDiaInteiro.Checked
        timeFinal.Enabled = Not chkDiaInteiro.Checked
    End Sub

    Private Sub chkDiaInteiro_CheckedChanged(sender As Object, e As EventArgs) Handles chkDiaInteiro.CheckedChanged
        acerta_horas()
    End Sub

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        Dim wd_inicio As Date = dtInicio.DateTime.Date
        Dim wd_final As Date = dtFinal.DateTime.Date
        If chkDiaInteiro.Checked Then
            wd_final = wd_final.AddDays(1)
        Else
            wd_inicio = wd_inicio.Add(timeInicio.Time.TimeOfDay)
            wd_final = wd_final.Add(timeFinal.Time.TimeOfDay)
        End If

        If wd_final < wd_inicio Then
            mensagem("Atenção!", "O término não pode ser anterior ao início.")
            Exit Sub
        End If

        With controller.EditedAppointmentCopy
            .Subject = txtAssunto.Text
            .Location = txtLocal.Text
            .Description = txtDescricao.Text
            .AllDay = chkDiaInteiro.Checked
            .Start = wd_inicio
            .End = wd_final
            .LabelKey = IIf(cmbRotulo.SelectedIndex < 0, 0, cmbRotulo.SelectedIndex)
        End With

        controller.ApplyChanges()
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub cmdExcluir_Click(sender As Object, e As EventArgs) Handles cmdExcluir.Click
        If Not confirma("Excluir", "Pode excluir este compromisso ?", True) Then Exit Sub
        controller.DeleteAppointment()
        Me.DialogResult = DialogResult.Abort
    End Sub

End Class
