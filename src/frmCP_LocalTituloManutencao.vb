' Edits the description of one title location, either creating it or changing the row selected in
' frmCP_LocalTitulo's grid, as chosen by wc_operacao. On confirm, the trimmed description and a
' code are sent to a save routine, either in-process or over the SOAP service depending on
' wc_tipoacesso. The first row of the result reports success and an error message. After a
' successful change, the parent's tbLocal row is updated in place and wl_confirma is set so the
' caller can react.
Imports DevExpress.XtraEditors

Public Class frmCP_LocalTituloManutencao
    Private Sub frmCP_LocalTituloManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' "I" (inclusion) starts blank; any other operation loads the row selected in the parent
        ' grid.
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
        Else
            With frmCP_LocalTitulo.tbLocal.Rows(wn_linhadev(frmCP_LocalTitulo.GridView1))
                txtDescricao.Text = .Item("descricao")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim vj_retorno As DataTable
        Dim wn_codigo As Integer
        Dim vf_webservice As Boolean

        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do local do título.")
            txtDescricao.Focus()
            Exit Sub
        End If
        If wc_operacao = "I" Then
            ' Code 0 tells the save routine to insert; alteration passes the existing codigo.
            wn_codigo = 0   'INCLUSÃO
        Else
            wn_codigo = frmCP_LocalTitulo.tbLocal.Rows(wn_linhadev(frmCP_LocalTitulo.GridView1)).Item("codigo")
        End If
        vf_webservice = True
        vj_retorno = New DataTable
        ' "D" calls the local object directly; any other access type goes through the web service
        ' client.
        If wc_tipoacesso = "D" Then
            '======================================== CONEXÃO NA TABELA DIRETAMENTE VIA APPLICATION
            Try
                exibir_aguardando()
                vj_retorno = webservicelocal.frmCP_LocalTituloManutencao_UI(wc_wregcliente,
                                                                            wn_codigo,
                                                                            txtDescricao.Text)
            Catch ex As Exception
                ' Any exception only clears the flag, so the error message appears after Finally
                ' has closed the waiting indicator.
                vf_webservice = False
            Finally
                fechar_aguardando()
            End Try
            '======================================== fim
        Else
            '======================================== CONEXAO VIA WEBSERVICE
            Try
                exibir_aguardando()
                Dim ws_webSyteLio As New webSyteLio.ServiceSoapClient
                ws_webSyteLio = criar_obj_web(0)
                vj_retorno = ws_webSyteLio.frmCP_LocalTituloManutencao_UI(wc_wregcliente,
                                                                             wn_codigo,
                                                                             txtDescricao.Text)
            Catch ex As Exception
                vf_webservice = False
            Finally
                fechar_aguardando()
            End Try
            '======================================== fim
        End If
        If vf_webservice = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' A failed save returns vf False with its reason in mensagem; at least one row is
        ' expected.
        If vj_retorno.Rows(0).Item("vf") = False Then
            erro_comum(vj_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' Only alterations patch tbLocal here, and AcceptChanges keeps the patched row from
        ' staying marked as modified.
        If wc_operacao = "A" Then
            With frmCP_LocalTitulo.tbLocal.Rows(wn_linhadev(frmCP_LocalTitulo.GridView1))
                .Item("descricao") = txtDescricao.Text
                .AcceptChanges()
            End With
        End If
        ' Cancel leaves wl_confirma untouched, so the caller sees a save only through this path.
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
