''' <summary>
''' The relationships of a client (spouse, dependants, drivers ...): clients of type 3 linked to
''' the client stCliente.codclirelaciona in clientes_relacao. Incluir picks the relationship type
''' (frmRelacionamentosEscolher) and then the person (frmBuscarCadastro, which may register a new
''' one); Alterar changes the type; Excluir removes the link, not the person.
''' </summary>
Public Class frmRelacionamentos

    ''' <summary>
    ''' The grid's rows, replaced by a new table on each load: codclirelacao, codtiporelacao, chave
    ''' and nome come from the server, and relacao is added locally.
    ''' </summary>
    Public tbRelacoes As New DataTable
    Dim tbTipoRelacao As New DataTable
    ''' <summary>
    ''' The client whose links are shown, copied once at load; every server call and the self-link
    ''' check use this copy rather than the shared structure.
    ''' </summary>
    Dim wn_codcli As Integer

    Private Sub frmRelacionamentos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wn_codcli = stCliente.codclirelaciona
        lblCliente.Text = stCliente.nome

        ' On a failed load the form disposes itself inside Load, so it is never shown.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub

    Function carrega_dataset() As Boolean

        ' Clears the table that is still bound, so if the fetch throws, the grid shows no stale
        ' rows.
        tbRelacoes.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" calls the in-process service object; any other value builds the SOAP client with
            ' criar_obj_web(0) and sends the same arguments.
            If wc_tipoacesso = "D" Then
                tbTipoRelacao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_tiporelacao", "descricao", "")
                tbRelacoes = webservicelocal.dsCliente_relacionamentos(wc_wregcliente, wn_codcli)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbTipoRelacao = ws.carrega_cadastro_padrao(wc_wregcliente, "a_tiporelacao", "descricao", "")
                tbRelacoes = ws.dsCliente_relacionamentos(wc_wregcliente, wn_codcli)
            End If
            fechar_aguardando()

            If tb_Vazia(tbTipoRelacao) Or tb_Vazia(tbRelacoes) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The column can be added without a clash because each load receives a fresh table
            ' from the server.
            tbRelacoes.Columns.Add("relacao", GetType(String))
            For Each dr As DataRow In tbRelacoes.Rows
                ' Looks up the description whose codigo matches the row's relationship type.
                ' AcceptChanges afterwards keeps these local values from showing as pending edits.
                dr("relacao") = find_dataset(tbTipoRelacao, "codigo", "descricao", CInt(dr("codtiporelacao")))
            Next
            tbRelacoes.AcceptChanges()

            RelacionamentosBindingSource.DataSource = tbRelacoes
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The result table must carry vf and mensagem in its first row. A thrown call gives a generic
    ''' connection message, and vf False shows the server's own message.
    ''' </summary>
    Function verifica_retorno(tb As DataTable, wl_ok As Boolean) As Boolean
        If wl_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If
        Return True
    End Function

    Private Sub cmdIncluir_Click(sender As Object, e As EventArgs) Handles cmdIncluir.Click

        stRelacionamentoEscolher.operacao = "I"
        stRelacionamentoEscolher.codigo = 0
        ' Reset before the dialog, so closing it without confirming leaves False and aborts.
        stRelacionamentoEscolher.confirma = False
        frmRelacionamentosEscolher.ShowDialog()
        If stRelacionamentoEscolher.confirma = False Then Exit Sub

        Dim wn_tipo As Integer = stRelacionamentoEscolher.codigo

        stClienteSeleciona.confirma = False
        ' Searches clients of type 3, allows registering a new one, and passes the current client
        ' to the search.
        stClienteSeleciona.codtipo = 3
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = True
        stClienteSeleciona.codclirelaciona = wn_codcli
        frmBuscarCadastro.ShowDialog()
        If stClienteSeleciona.confirma = False Then Exit Sub

        If stClienteSeleciona.codcli = wn_codcli Then
            mensagem("Atenção!", "O cliente não pode ser relacionado com ele mesmo.")
            Exit Sub
        End If
        ' Rejects a person already linked, matched by codclirelacao in the loaded rows.
        If verificar_chave_existe_dataset("codclirelacao", tbRelacoes, stClienteSeleciona.codcli) Then
            mensagem("Atenção!", "Este relacionamento já foi incluído.")
            Exit Sub
        End If

        Dim tb As New DataTable
        Dim wl_ok As Boolean = True
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = webservicelocal.frmRelacionamentos_Incluir(wc_wregcliente, wn_codcli, stClienteSeleciona.codcli, wn_tipo)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmRelacionamentos_Incluir(wc_wregcliente, wn_codcli, stClienteSeleciona.codcli, wn_tipo)
            End If
        Catch ex As Exception
            wl_ok = False
        Finally
            fechar_aguardando()
        End Try

        ' After an insert the whole table is reloaded to pick up the new row's chave and nome from
        ' the server.
        If verifica_retorno(tb, wl_ok) Then carrega_dataset()

    End Sub

    Private Sub cmdAlterar_Click(sender As Object, e As EventArgs) Handles cmdAlterar.Click

        If Not linha_valida(GridView1) Then Exit Sub
        ' wn_linhadev maps the focused grid row to its index in tbRelacoes.
        Dim dr As DataRow = tbRelacoes.Rows(wn_linhadev(GridView1))

        stRelacionamentoEscolher.operacao = "A"
        stRelacionamentoEscolher.codigo = dr("codtiporelacao")
        stRelacionamentoEscolher.confirma = False
        frmRelacionamentosEscolher.ShowDialog()
        If stRelacionamentoEscolher.confirma = False Then Exit Sub

        Dim tb As New DataTable
        Dim wl_ok As Boolean = True
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = webservicelocal.frmRelacionamentos_Alterar(wc_wregcliente, dr("chave"), stRelacionamentoEscolher.codigo)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmRelacionamentos_Alterar(wc_wregcliente, dr("chave"), stRelacionamentoEscolher.codigo)
            End If
        Catch ex As Exception
            wl_ok = False
        Finally
            fechar_aguardando()
        End Try

        ' After an update only the local row changes, using the code and descricao left by the
        ' dialog, so no reload is needed.
        If verifica_retorno(tb, wl_ok) Then
            dr("codtiporelacao") = stRelacionamentoEscolher.codigo
            dr("relacao") = stRelacionamentoEscolher.descricao
            tbRelacoes.AcceptChanges()
        End If

    End Sub

    Private Sub cmdExcluir_Click(sender As Object, e As EventArgs) Handles cmdExcluir.Click
        If Not linha_valida(GridView1) Then Exit Sub
        excluir_registro(tbRelacoes, wn_linhadev(GridView1), "clientes_relacao", "chave", "nome", GridView1, True)
    End Sub

    Private Sub cmdVerCadastro_Click(sender As Object, e As EventArgs) Handles cmdVerCadastro.Click
        If Not linha_valida(GridView1) Then Exit Sub
        ' frmClientesResumo reads the shared stCliente.codcli, so it is swapped for the linked
        ' person and restored after the dialog closes.
        Dim wn_codcliatual As Integer = stCliente.codcli
        stCliente.codcli = tbRelacoes.Rows(wn_linhadev(GridView1))("codclirelacao")
        frmClientesResumo.ShowDialog()
        stCliente.codcli = wn_codcliatual
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub

End Class
