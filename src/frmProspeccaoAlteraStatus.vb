''' <summary>
''' Modal dialog that changes the status of the prospect selected in frmProspeccao. It binds the
''' status lookup to frmProspeccao.tbStatusProspect and preselects the row's current status. The
''' chosen value is sent with the row key to the local service or a SOAP client, depending on
''' wc_tipoacesso. On success the new code and its description are written back into the grid row.
''' </summary>
Public Class frmProspeccaoAlteraStatus
    Private Sub frmProspeccaoAlteraStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProspectstatusBindingSource.DataSource = frmProspeccao.tbStatusProspect

        With frmProspeccao.tbProspect.Rows(wn_linhadev(frmProspeccao.GridView1))
            LookUpEdit2.EditValue = .Item("cod_statusprospect")
        End With
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wvalor_status As Integer
        wvalor_status = LookUpEdit2.EditValue

        Dim wregistro As Integer
        With frmProspeccao.tbProspect.Rows(wn_linhadev(frmProspeccao.GridView1))
            wregistro = .Item("chave")
        End With

        Dim vf As Boolean = True

        Dim tb As New DataTable

        ' An exception in either path only clears vf, and the Finally block closes the waiting
        ' indicator whether or not the call succeeded.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tb = webservicelocal.frmProspect_AlteraStatus(wc_wregcliente, wregistro, wvalor_status)

            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim datawebLoc As New webSyteLio.ServiceSoapClient

                datawebLoc = criar_obj_web(0)

                tb = datawebLoc.frmProspect_AlteraStatus(wc_wregcliente, wregistro, wvalor_status)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server replies with a row whose vf flag tells whether the change was accepted and
        ' whose mensagem explains a refusal. On refusal the grid row is left unchanged.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The description is taken from the lookup's displayed text, so the grid shows the chosen
        ' status without reloading, and AcceptChanges keeps the edit from counting as pending.
        With frmProspeccao.tbProspect.Rows(wn_linhadev(frmProspeccao.GridView1))
            .Item("cod_statusprospect") = wvalor_status
            .Item("status_descricao") = LookUpEdit2.Text
            .AcceptChanges()
        End With

        Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
