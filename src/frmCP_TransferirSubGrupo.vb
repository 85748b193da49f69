''' <summary>
''' A form for moving a group/subgroup of payable accounts to another one. On load it fetches the
''' client's group/subgroup table and binds it to both lookup editors. If access type is "D" it
''' calls the local web service; otherwise it uses the SOAP client. On confirm it checks the two
''' selections, derives each group code from the shared table and sends both group/subgroup pairs to
''' the transfer service. It then reads the outcome from the first row of the returned table.
''' </summary>
Public Class frmCP_TransferirSubGrupo
    ''' <summary>
    ''' Filled by carrega_dataset and read again in cmdConfirma_Click to map a selected subgroup
    ''' code to its group code.
    ''' </summary>
    Dim tbSelecionaGrupo As New DataTable

    Private Sub frmCP_TransferirSubGrupo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the table cannot be loaded, the form disposes itself before the user can pick
        ' anything.
        If carrega_dataset() = False Then
            Me.Dispose()
            Return
        End If
        ' Zero stands for "nothing selected"; cmdConfirma_Click tests both editors against it.
        SearchLookUpEdit1.EditValue = 0
        SearchLookUpEdit2.EditValue = 0
    End Sub

    Function carrega_dataset() As Boolean

        tbSelecionaGrupo.Rows.Clear()
        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbSelecionaGrupo = webservicelocal.dsPagar_selecionagrupo(VariaveisPublicas.wc_wregcliente)
            Else
                Dim svc As New webSyteLio.ServiceSoapClient
                svc = criar_obj_web(0)
                tbSelecionaGrupo = svc.dsPagar_selecionagrupo(VariaveisPublicas.wc_wregcliente)
            End If
            fechar_aguardando()
            ' An empty result counts as a load failure, the same as an exception, so the form
            ' closes on load.
            If tb_Vazia(tbSelecionaGrupo) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            SelecionagrupoBindingSource.DataSource = tbSelecionaGrupo

            Return True
        Catch ex As Exception
            fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If SearchLookUpEdit1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o GRUPO/SUBGRUPO de conta de ORIGEM.")
            Return
        End If
        If SearchLookUpEdit2.EditValue = 0 Then
            mensagem("Atenção!", "Selecione o GRUPO/SUBGRUPO de conta de DESTINO.")
            Return
        End If
        ' Each editor's value is taken as the subgroup code, and its group code is looked up by
        ' that value in the loaded table.
        Dim codgrupoorigem As Integer = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", Me.SearchLookUpEdit1.EditValue)
        Dim codsubgrupoorigem As Integer = Me.SearchLookUpEdit1.EditValue

        Dim codgrupodestino As Integer = find_dataset_int(tbSelecionaGrupo, "codigo", "cod_grupo", Me.SearchLookUpEdit2.EditValue)
        Dim codsubgrupodestino As Integer = Me.SearchLookUpEdit2.EditValue

        ' Only the subgroup codes are compared.
        If codsubgrupoorigem = codsubgrupodestino Then
            mensagem("Atenção!", "GRUPO/SUBGRUPO de ORIGEM não pode ser o mesmo de DESTINO.")
            Return
        End If

        If Not confirma("Transferir", "Confirma a transferência ?", True) Then Return

        ' Any exception from either service path only clears this flag, so the user sees a generic
        ' connection message and not the exception text.
        Dim bOK As Boolean = True
        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmCP_TransferenciaSubgrupo(wc_wregcliente, codgrupoorigem, codsubgrupoorigem, codgrupodestino, codsubgrupodestino)

            Catch ex As Exception
                bOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webSyteLio.ServiceSoapClient
                svc = criar_obj_web(0)
                tb = svc.frmCP_TransferenciaSubgrupo(wc_wregcliente, codgrupoorigem, codsubgrupoorigem, codgrupodestino, codsubgrupodestino)

            Catch ex As Exception
                bOK = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not bOK Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return
        End If
        ' The first row's "vf" flag decides the outcome. On false the server's "mensagem" is shown
        ' and the form stays open for another try. On true the form closes.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))


        Else
            mensagem("Atenção!", "Transferência realizada com sucesso.")
            Me.Dispose()

        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
