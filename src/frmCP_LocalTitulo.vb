' Lists title location records in a grid bound to tbLocal and offers navigation-bar actions to
' add, edit, delete and toggle a default entry. carrega_dataset fetches the table from
' webservicelocal or from a SOAP client, depending on wc_tipoacesso, and the default toggle
' branches the same way. Add and edit open frmCP_LocalTituloManutencao and pass the operation
' through the shared wc_operacao. Row actions first check the grid selection with linha_valida and
' map it to a table row with wn_linhadev.
Imports DevExpress.XtraNavBar

Public Class frmCP_LocalTitulo
    Public tbLocal As New DataTable

    ''' <summary>
    ''' If the table cannot be loaded, the form disposes itself instead of staying open with an
    ''' unbound grid.
    ''' </summary>
    Private Sub frmCP_LocalTitulo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        tbLocal.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLocal = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
            Else
                Dim LwebSyteLio As New webSyteLio.ServiceSoapClient
                LwebSyteLio = criar_obj_web(0)

                tbLocal = LwebSyteLio.carrega_cadastro_padrao(wc_wregcliente, "cp_localtitulo", "descricao", "")
            End If
            fechar_aguardando()

            ' An empty result counts as a failure just like an exception, and both paths close the
            ' waiting indicator before returning False.
            If tb_Vazia(tbLocal) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CplocaltituloBindingSource.DataSource = tbLocal
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' wl_confirma is reset before the dialog so that a value left over from an earlier dialog
        ' cannot trigger a reload.
        wl_confirma = False

        frmCP_LocalTituloManutencao.ShowDialog()

        If wl_confirma = True Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        wc_operacao = "A"

        frmCP_LocalTituloManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' Rows flagged pendente are refused here, before excluir_registro is reached.
        If CBool(tbLocal.Rows(wn_linhadev(GridView1))("pendente")) = True Then
            mensagem("Atenção!", "Este local não pode ser excluído.")
            Exit Sub
        End If

        excluir_registro(tbLocal, wn_linhadev(GridView1), "cp_localtitulo", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navPadrao_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navPadrao.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        Dim l_padrao As Boolean = False
        With tbLocal.Rows(wn_linhadev(GridView1))
            l_padrao = CBool(.Item("padrao"))
        End With

        ' At most one row may be padrao, so a new default is refused while any row already has it.
        ' For example, if row A is padrao, clicking row B aborts, while clicking A sends False and
        ' clears it.
        If l_padrao = False Then
            If verificar_ja_tem_padrao() Then Exit Sub
        End If

        Dim l_novo_padrao As Boolean = Not l_padrao
        Dim n_codigo As Integer = CInt(tbLocal.Rows(wn_linhadev(GridView1))("codigo"))
        ' l_vf turns False only when the service call throws; a refusal comes back in tbRetorno
        ' with vf False and a mensagem.
        Dim l_vf As Boolean = True
        Dim tbRetorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = webservicelocal.frmCP_LocalTitulo_CCusto_Padrao(wc_wregcliente, n_codigo, l_novo_padrao, "cp_localtitulo")
            Catch ex As Exception
                l_vf = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim LwebSyteLio As New webSyteLio.ServiceSoapClient
                LwebSyteLio = criar_obj_web(0)

                tbRetorno = LwebSyteLio.frmCP_LocalTitulo_CCusto_Padrao(wc_wregcliente, n_codigo, l_novo_padrao, "cp_localtitulo")
            Catch ex As Exception
                l_vf = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If l_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            If tbRetorno.Rows(0).Item("vf") = False Then
                erro_comum(CStr(tbRetorno.Rows(0).Item("mensagem")))
            Else
                tbLocal.Rows(wn_linhadev(GridView1)).Item("padrao") = l_novo_padrao
                ' AcceptChanges returns the row to Unchanged, so the edit the server already
                ' stored is not treated as pending.
                tbLocal.Rows(wn_linhadev(GridView1)).AcceptChanges()
            End If
        End If

    End Sub

    Function verificar_ja_tem_padrao() As Boolean
        ' Stops at the first padrao row and shows the warning itself, so the caller only has to
        ' exit.
        For i As Integer = 0 To tbLocal.Rows.Count - 1
            With tbLocal.Rows(i)
                If .Item("padrao") = True Then
                    mensagem("Atenção", "Já existe um padrão definido. Remova o padrão antes de selecionar outro.")
                    Return True
                End If
            End With
        Next

        Return False
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

End Class
