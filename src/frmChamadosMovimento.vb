''' <summary>
''' Shows the movement history of the ticket held in stChamado, loading it either from the
''' in-process webservicelocal or from a SOAP client, depending on wc_tipoacesso. Load calls
''' carrega_dataset first and closes the form if it fails; only then does it show the client or
''' supplier tied to the movement. Deleting is allowed only to the movement's creator and only for
''' the movement with the highest codigo. After the server accepts a deletion, the selected ticket
''' row in frmChamados.tbChamados is put back to pending, using the before-values stored in the
''' movement, and the movement row is dropped locally.
''' </summary>
Public Class frmChamadosMovimento

    ''' <summary>
    ''' Bound to the grid through ChmovimentoBindingSource; the code indexes it directly with the
    ''' row number that wn_linhadev returns for GridView1.
    ''' </summary>
    Public tbMovimento As New DataTable
    ''' <summary>
    ''' Rows of ch_subtipo whose cod_tipo matches the ticket's type, reloaded on every
    ''' carrega_dataset call.
    ''' </summary>
    Public tbSubTipo As New DataTable
    ''' <summary>
    ''' Filled only when cod_cliente_movimento is nonzero, and Load reads just its first row.
    ''' </summary>
    Dim tbNomeCliente As New DataTable
    Dim tbRazaoFornecedor As New DataTable

    '//
    '// ESTOU USANDO UM ESTRUTURA DE INCLUIR/EDITAR EM UM SÓ DIALOG PARA ESTA TABELA
    Private Sub frmChamadosMovimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The layout is keyed by the form Name, which is the same key the save and delete layout
        ' buttons use.
        Call carregar_layout_grid(GridView1, Name)

        ' Exit Sub after Dispose keeps the label code below from reading tables that failed to
        ' load.
        If carrega_dataset() = False Then
            Dispose()
            Exit Sub
        End If

        ' Zero in both codes means the movement has no party, so the frame is hidden; when both
        ' are nonzero, the client branch wins.
        If stChamado.cod_cliente_movimento = 0 And stChamado.cod_fornecedor_movimento = 0 Then

            fraCliente.Visible = False

        Else

            If stChamado.cod_cliente_movimento <> 0 Then

                fraCliente.Text = "Cliente"
                fraCliente.Visible = True
                lblCliente.Text = tbNomeCliente.Rows(0).Item("nome")
                ' The button opens a client summary, so it is shown only for clients.
                SimpleButton1.Visible = True

            Else

                fraCliente.Text = "Fornecedor"
                fraCliente.Visible = True
                lblCliente.Text = tbRazaoFornecedor.Rows(0).Item("razao")
                SimpleButton1.Visible = False

            End If

        End If

    End Sub

    ''' <summary>
    ''' Clearing first means a fetch skipped because its code is zero leaves an empty table, rather
    ''' than a result from an earlier call.
    ''' </summary>
    Public Function carrega_dataset() As Boolean

        tbMovimento.Rows.Clear()
        tbNomeCliente.Rows.Clear()
        tbRazaoFornecedor.Rows.Clear()

        Try

            exibir_aguardando()

            ' "D" uses the local service object; any other value builds a SOAP client. Both
            ' branches make the same four calls with the same arguments.
            If wc_tipoacesso = "D" Then

                tbMovimento = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "ch_movimento", "codigo", "cod_chamado", stChamado.codigo)
                tbSubTipo = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "ch_subtipo", "descricao", "cod_tipo", stChamado.cod_tipo)

                If stChamado.cod_cliente_movimento <> 0 Then
                    tbNomeCliente = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "clientes", "codcli", "codcli", stChamado.cod_cliente_movimento)
                End If
                If stChamado.cod_fornecedor_movimento <> 0 Then
                    tbRazaoFornecedor = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "fornecedor", "codigo", "codigo", stChamado.cod_fornecedor_movimento)
                End If

            Else

                Dim wsp As New webSyteLio.ServiceSoapClient

                ' The instance built by New is replaced by the one criar_obj_web returns.
                wsp = criar_obj_web(0)

                tbMovimento = wsp.carrega_cadastro_padrao_int(wc_wregcliente, "ch_movimento", "codigo", "cod_chamado", stChamado.codigo)
                tbSubTipo = wsp.carrega_cadastro_padrao_int(wc_wregcliente, "ch_subtipo", "descricao", "cod_tipo", stChamado.cod_tipo)

                If stChamado.cod_cliente_movimento <> 0 Then
                    tbNomeCliente = wsp.carrega_cadastro_padrao_int(wc_wregcliente, "clientes", "codcli", "codcli", stChamado.cod_cliente_movimento)
                End If

                If stChamado.cod_fornecedor_movimento <> 0 Then
                    tbRazaoFornecedor = wsp.carrega_cadastro_padrao_int(wc_wregcliente, "fornecedor", "codigo", "codigo", stChamado.cod_fornecedor_movimento)
                End If

            End If

            fechar_aguardando()

            ' An empty movement table counts as a load failure, so a ticket with no movements
            ' makes Load close the form.
            If tb_Vazia(tbMovimento) Then

                Call erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False

            End If

            ' The user list is taken from frmChamados; verifica_criador looks up creator names in
            ' the same table.
            UsuariosBindingSource.DataSource = frmChamados.tbUsuarios

            ChmovimentoBindingSource.DataSource = tbMovimento

            Return True

        Catch ex As Exception

            Call erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        frmChamadosMovimentoManutencao.ShowDialog()

    End Sub

    Private Sub navEditar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditar.LinkClicked

        ' linha_valida stops editing when no grid row is selected.
        If linha_valida(GridView1) = False Then Exit Sub

        ' The flag is reset so that only a confirmation set inside the dialog triggers the grid
        ' refresh.
        stVar.confirma = False
        frmChamadoMovimentoAlterar.ShowDialog()
        If stVar.confirma = True Then
            GridView1.OptionsView.RowAutoHeight = True
            GridView1.RowHeight = 28
            GridView1.RefreshData()
        End If

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If linha_valida(GridView1) = False Then Exit Sub

        If verifica_criador(wn_linhadev(GridView1), "pode excluir o movimento do chamado") = False Then Exit Sub

        ' Only the movement with the largest codigo may be removed, as checked by verifica_ultimo.
        If verifica_ultimo(tbMovimento.Rows(wn_linhadev(GridView1)).Item("codigo")) = False Then

            mensagem("Atenção!", "Somente o último movimento cadastrado pode ser excluído.")

            Exit Sub

        End If

        Dim wc_descricao As String = ""
        With tbMovimento.Rows(wn_linhadev(GridView1))

            ' Keeps the first 30 characters, trims them and always appends "...", even when the
            ' text is shorter.
            wc_descricao = Trim(Mid(.Item("descricao"), 1, 30)) & "..."

        End With

        If confirma("Excluir", "Pode excluir o movimento: " & wc_descricao & " ?", True) = False Then

            Exit Sub

        End If

        ' NECESSÁRIO PARA FAZER OS AJUSTES NO CADASTRO PRINCIPAL
        Dim wn_codusuarioantes As Integer = tbMovimento.Rows(wn_linhadev(GridView1)).Item("cod_usuarioantes")
        ' The date is passed through data12 before it is sent to the server and before it is
        ' written back into the ticket row.
        Dim wd_dtantes As Date = tbMovimento.Rows(wn_linhadev(GridView1)).Item("dtantes")
        wd_dtantes = data12(wd_dtantes)
        Dim wn_codigomovimento As Integer = tbMovimento.Rows(wn_linhadev(GridView1)).Item("codigo")

        ' This flag turns False only when the service call throws; a refusal by the server comes
        ' back instead in the vf column of tb_mensagem.
        Dim wb_a As Boolean = True ' A = SUCESSO NA OPERAÇÃO

        Dim tb_mensagem As New DataTable

        If wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                tb_mensagem = webservicelocal.frmChamado_ExcluirMovimento(wc_wregcliente, _
                                                                                    wn_codigomovimento, _
                                                                                    stChamado.codigo, _
                                                                                    wn_codusuarioantes, _
                                                                                    wd_dtantes)

            Catch ex As Exception

                wb_a = False

            Finally

                fechar_aguardando()

            End Try

        Else

            Try

                exibir_aguardando()

                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb_mensagem = ws.frmChamado_ExcluirMovimento(wc_wregcliente, _
                                                                wn_codigomovimento, _
                                                                stChamado.codigo, _
                                                                wn_codusuarioantes, _
                                                                wd_dtantes)

            Catch ex As Exception

                wb_a = False

            Finally

                fechar_aguardando()

            End Try

        End If

        If wb_a = False Then

            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")

        Else

            ' The first response row carries vf, the success flag, and mensagem, the text shown on
            ' failure.
            If tb_mensagem.Rows(0).Item("vf") = False Then

                ' NÃO DEU CERTO
                erro_comum(tb_mensagem.Rows(0).Item("mensagem"))

            Else

                ' DEU CERTO

                ' necessário atualizar o status do chamado
                With frmChamados.tbChamados.Rows(wn_linhadev(frmChamados.GridView1))
                    ' The ticket selected in frmChamados gets its resolve date and user restored
                    ' from the movement's before-values, and its status set to 1, PENDENTE.
                    .Item("dtresolve") = wd_dtantes
                    .Item("cod_usuarioresolve") = wn_codusuarioantes
                    .Item("cod_status") = 1
                    .Item("status_descricao") = "PENDENTE"
                    ' Priority is derived from the restored date: today gives 2, an earlier date
                    ' gives 1, and a later date gives 3. For example, a dtantes of yesterday gives
                    ' 1.
                    If wd_dtantes = Today Then
                        .Item("prioridade") = 2
                    Else
                        If wd_dtantes < Today Then
                            .Item("prioridade") = 1
                        Else
                            .Item("prioridade") = 3
                        End If
                    End If
                End With
                ' AcceptChanges commits the edits, so the row is not left with pending changes.
                frmChamados.tbChamados.AcceptChanges()

                ' Calling AcceptChanges after Delete removes the row outright instead of leaving
                ' it marked Deleted.
                tbMovimento.Rows(wn_linhadev(GridView1)).Delete()
                tbMovimento.AcceptChanges()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns True unless the row's cod_usuario differs from stUsuario.codigo; in that case it
    ''' shows the creator's name followed by wc_texto and returns False.
    ''' </summary>
    Public Function verifica_criador(wn_linha As Integer, _
                                     wc_texto As String) As Boolean

        verifica_criador = True
        ' FUNCAO PARA VERIFICAR QUAL É O CRIADOR
        Dim wn_usuario As Integer = 0
        Dim wc_nomeusuario As String = ""
        With tbMovimento.Rows(wn_linha)
            wn_usuario = .Item("cod_usuario")
            wc_nomeusuario = find_dataset(frmChamados.tbUsuarios, "codigo", "nome", .Item("cod_usuario"))
        End With
        If wn_usuario <> stUsuario.codigo Then

            mensagem("Atenção!", "Apenas o usuário " & wc_nomeusuario & " " & wc_texto & ".")
            Return False

        End If

    End Function

    ''' <summary>
    ''' Returns False as soon as any row has a larger codigo, and True otherwise, including on an
    ''' empty table. Example: with codes 5, 8 and 12, selecting 8 finds 12 and returns False.
    ''' </summary>
    Public Function verifica_ultimo(wn_codigoselecionado As Integer) As Boolean

        Dim i As Integer
        verifica_ultimo = True
        For i = 0 To tbMovimento.Rows.Count - 1
            With tbMovimento.Rows(i)
                If wn_codigoselecionado < .Item("codigo") Then
                    verifica_ultimo = False
                    Exit For
                End If
            End With
        Next

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' The client code is handed over through the shared stCliente before the summary dialog
        ' opens.
        stCliente.codcli = stChamado.cod_cliente_movimento
        frmClientesResumo.ShowDialog()

    End Sub

    Private Sub NavImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavImprimir.LinkClicked

        ' Prints the grid's current view under the given title.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Movimentação de Chamado", True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form, the same way Load does on failure.
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the grid layout under the form Name that Load restores from.
        Call salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout saved under the form Name.
        Call excluir_layout_grid(Name, True)
    End Sub
End Class
