' Changes the status of every parcel marked "ok" in frmParcelasCliente.tbMala. On load the form
' binds the status list from frmParcelasCliente.dsTabelas and sets default values while a flag
' keeps the change handlers quiet. The status and date-option handlers unlock the date frames one
' after the other. Confirming gathers the marked codes into a one-column table and sends them to
' either webservicelocal or a SOAP client, chosen by the access type. Only when the first result
' row's "vf" is true are the new status and payment date written into the marked rows and the
' changes accepted.
Imports DevExpress.XtraBars.Alerter
Imports System.Media

Public Class frmParcelasClienteStatus

    ''' <summary>
    ''' Set to True only while Load assigns defaults, so that those assignments do not run the logic
    ''' in cStatus_EditValueChanged and optData_SelectedIndexChanged.
    ''' </summary>
    Dim wl_primeira As Boolean

    Private Sub frmParcelasClienteStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_primeira = True
        ComstatusBindingSource.DataSource = frmParcelasCliente.dsTabelas.Tables("com_status")

        ' Status 1 is the one that clears dtpagamento on confirm, so both date frames start locked
        ' to match it.
        cStatus.EditValue = 1

        optData.EditValue = 1
        dtInicio.EditValue = Today()

        fraOptData.Enabled = False
        fraData.Enabled = False

        wl_primeira = False

        Me.Size = New Point(730, 165)
    End Sub

    Private Sub cStatus_EditValueChanged(sender As Object, e As EventArgs) Handles cStatus.EditValueChanged
        If wl_primeira = True Then Exit Sub

        ' Forcing optData back to 1 also fires optData_SelectedIndexChanged, which disables
        ' fraData, so both frames end up locked for status 1.
        If cStatus.EditValue = 1 Then
            fraOptData.Enabled = False
            optData.EditValue = 1
        Else
            fraOptData.Enabled = True
        End If
    End Sub

    Private Sub optData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optData.SelectedIndexChanged
        If wl_primeira = True Then Exit Sub

        ' Option 1 takes each parcel's own dtvencimento on confirm, so the explicit date is only
        ' editable for the other options.
        If optData.EditValue = 1 Then
            fraData.Enabled = False
        Else
            fraData.Enabled = True
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Rotinas.confirma("Alterar Status", "Confirma a alteração de status das parcelas marcadas?", True) = False Then Exit Sub

        Dim wnovo_status As Integer = cStatus.EditValue
        Dim wdata As Date = dtInicio.DateTime
        wdata = Rotinas.data12(wdata)
        Dim wtipo_data As Integer = optData.EditValue

        ' Only the codes of rows marked "ok" go to the server, in this one-column "envio" table.
        Dim dtMala As New System.Data.DataTable("envio")
        dtMala.Columns.Add("codigo", GetType(System.Int32))

        Dim i As Integer
        For i = 0 To frmParcelasCliente.tbMala.Rows.Count - 1
            With frmParcelasCliente.tbMala.Rows(i)
                If .Item("ok") = True Then
                    dtMala.Rows.Add()
                    dtMala.Rows(dtMala.Rows.Count - 1)("codigo") = .Item("codigo")
                End If
            End With
        Next

        ' Any exception from either call only clears this flag, so the user sees one generic
        ' message and tbMala stays untouched.
        Dim wconectado As Boolean = True
        Dim dt As New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                dt = webservicelocal.frmParcelasCliente_Status(VariaveisPublicas.wc_wregcliente,
                                                               wnovo_status,
                                                               wtipo_data,
                                                               wdata,
                                                               dtMala)
            Catch ex As Exception
                wconectado = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim wobjcentral As New webSyteLio.ServiceSoapClient
                ' The instance created on the line above is replaced by the one returned from
                ' criar_obj_web(0).
                wobjcentral = Rotinas.criar_obj_web(0)
                dt = wobjcentral.frmParcelasCliente_Status(VariaveisPublicas.wc_wregcliente,
                                                           wnovo_status,
                                                           wtipo_data,
                                                           wdata,
                                                           dtMala)
            Catch ex As Exception
                wconectado = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If wconectado = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The answer is read only from row 0, with "vf" False meaning rejected and "mensagem"
        ' shown. An empty result table has no row 0, so this access raises an exception.
        If dt.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(dt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The same rules the server received are applied locally. For example, status 2 with
        ' option 1 copies dtvencimento, option 2 uses the data12-adjusted dtInicio date, and
        ' status 1 stores DBNull.
        Dim k As Integer
        For k = 0 To frmParcelasCliente.tbMala.Rows.Count - 1

            With frmParcelasCliente.tbMala.Rows(k)
                If .Item("ok") = True Then

                    .Item("cod_status") = wnovo_status
                    If wnovo_status = 1 Then
                        .Item("dtpagamento") = DBNull.Value
                    Else
                        If wtipo_data = 1 Then
                            .Item("dtpagamento") = .Item("dtvencimento")
                        Else
                            .Item("dtpagamento") = wdata
                        End If
                    End If

                End If
            End With

        Next

        ' Marks the edited rows as unchanged, so they no longer count as pending modifications.
        frmParcelasCliente.tbMala.AcceptChanges()

        ' Closes the form after success. Cancel closes it the same way without touching tbMala.
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
