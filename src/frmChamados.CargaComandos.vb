' Loads tickets, users and statuses from either a local service object or a SOAP proxy, binds them
' to the grid and gives each ticket row a computed priority. The ribbon handlers work on the row
' selected in GridView1, turning it into a tbChamados index through wn_linhadev. They copy that
' row's fields into the shared structures stChamado, stCliente and stDigital and then open a modal
' form that reads them. tbUsuarios and tbStatus are reloaded only when carrega_dataset runs with
' wl_base True, so that call must come before any filtered reload or any lookup of user names.
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports MimeTypes
Imports DevExpress.XtraCharts

Partial Public Class frmChamados
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when the user, status and ticket tables are all non-empty and no exception
    ''' was raised. With wl_base True the ticket query is locked to the current user and type 1, and
    ''' the user and status tables are also refreshed. Otherwise the type and user bounds come from
    ''' the radio filters, and the tables from the previous base load are reused.
    ''' </summary>
    Function carrega_dataset(wl_base As Boolean) As Boolean
        Dim wloj_proxy As webSyteLio.ServiceSoapClient
        Dim wn_linha As Integer
        Dim codUsuario1 As Integer = 0
        ' When no filter is chosen, these defaults are sent to the service as wide ranges: users 0
        ' to 99999 and types 0 to 10.
        Dim codUsuario2 As Integer = 99999
        Dim codTipo1 As Integer = 0
        Dim codTipo2 As Integer = 10
        Dim wdt_inicio As Date
        Dim wdt_final As Date

        If wl_base Then
            codUsuario1 = stUsuario.codigo
            codUsuario2 = stUsuario.codigo
            codTipo1 = 1
            codTipo2 = 1
        Else
            ' A radio value of 1 makes the range a single code taken from the lookup, so lower
            ' bound equals upper bound.
            If RadioGroup1.EditValue = 1 Then
                codTipo1 = LookUpEdit1.EditValue
                codTipo2 = LookUpEdit1.EditValue
            End If

            If RadioGroup2.EditValue = 1 Then
                codUsuario1 = LookUpEdit2.EditValue
                codUsuario2 = LookUpEdit2.EditValue
            End If
        End If

        wdt_inicio = dtInicio.DateTime
        wdt_final = dtFinal.DateTime

        ' Option 2 ignores the date pickers and replaces both bounds with a fixed wide span.
        If radioData.EditValue = 2 Then
            wdt_inicio = "01/01/1950"
            wdt_final = "31/12/2060"
        End If

        ' The grid table is emptied first, so if loading fails the grid shows nothing rather than
        ' stale rows.
        tbChamados.Rows.Clear()

        If wl_base Then
            tbUsuarios.Rows.Clear()
        End If

        ' Both bounds go through data12 before being sent, the same helper the priority loop uses
        ' when comparing dates.
        wdt_inicio = data12(wdt_inicio)
        wdt_final = data12(wdt_final)

        Try
            exibir_aguardando()

            ' Access type "D" calls webservicelocal directly, and any other value goes through the
            ' proxy returned by criar_obj_web(0). Both paths make identical calls.
            If wc_tipoacesso = "D" Then
                If wl_base Then
                    tbUsuarios = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
                    tbStatus = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ch_status", "codigo", "")
                End If

                tbChamados = webservicelocal.dsChamados_chamados(wc_wregcliente, codUsuario1, codUsuario2, codTipo1, codTipo2, wdt_inicio, wdt_final, stChamado.cod_cliente, stChamado.cod_fornecedor)
            Else
                wloj_proxy = New webSyteLio.ServiceSoapClient

                wloj_proxy = criar_obj_web(0)

                If wl_base Then
                    tbUsuarios = wloj_proxy.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
                    tbStatus = wloj_proxy.carrega_cadastro_padrao(wc_wregcliente, "ch_status", "codigo", "")
                End If

                tbChamados = wloj_proxy.dsChamados_chamados(wc_wregcliente, codUsuario1, codUsuario2, codTipo1, codTipo2, wdt_inicio, wdt_final, stChamado.cod_cliente, stChamado.cod_fornecedor)
            End If

            fechar_aguardando()

            ' Or evaluates all three checks. An empty ticket result therefore also leads to this
            ' server error message and a False return.
            If tb_Vazia(tbUsuarios) Or tb_Vazia(tbStatus) Or tb_Vazia(tbChamados) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")

                Return False
            End If

            UsuariosBindingSource.DataSource = tbUsuarios
            ChstatusBindingSource.DataSource = tbStatus
            ChamadosBindingSource.DataSource = tbChamados

            ' Priority rule per row: status 2 gives 4, a resolve date equal to today gives 2, an
            ' earlier date gives 1 and a later date gives 3. Example: a status-1 ticket due
            ' yesterday gets 1, and the same ticket due tomorrow gets 3.
            For wn_linha = 0 To tbChamados.Rows.Count - 1
                With tbChamados.Rows(wn_linha)
                    If .Item("cod_status") = 2 Then
                        .Item("prioridade") = 4
                    Else
                        If data12(.Item("dtresolve")) = data12(Today) Then
                            .Item("prioridade") = 2
                        Else
                            If data12(.Item("dtresolve")) < data12(Today) Then
                                .Item("prioridade") = 1
                            Else
                                .Item("prioridade") = 3
                            End If
                        End If
                    End If
                End With
            Next

            ' Accepting changes stops the computed priorities from leaving rows in the Modified
            ' state.
            tbChamados.AcceptChanges()

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The type selector sets stChamado.confirma when the user confirms. The flag is cleared again
    ''' and the descriptive fields are reset before the include form opens, so it starts blank.
    ''' </summary>
    Private Sub ribIncluir_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribIncluir.ItemClick
        stChamado.confirma = False
        frmChamadoTipoSelecionar.ShowDialog()

        If stChamado.confirma Then
            stChamado.confirma = False
            stChamado.nomeform = Name
            stChamado.descricao = ""
            stChamado.cod_cliente = 0
            frmChamadosIncluir.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Administrators ("S") skip the ownership check, and everyone else may edit only tickets they
    ''' created.
    ''' </summary>
    Private Sub ribAlterar_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribAlterar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        If stUsuario.adm <> "S" Then
            If Not verifica_criador(wn_linhadev(GridView1), "pode alterar o texto do chamado") Then Exit Sub
        End If

        frmChamadosAlterar.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletion runs only after the row is validated, ownership is checked for non-administrators
    ''' and the user confirms. The local row is removed only after the server reports success.
    ''' </summary>
    Private Sub ribExcluir_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribExcluir.ItemClick
        Dim codigo As Integer
        Dim wc_descricao As String = ""
        Dim wl_retorno As Boolean
        Dim tb_retorno As DataTable

        If Not linha_valida(GridView1) Then Exit Sub

        If stUsuario.adm <> "S" Then
            If Not verifica_criador(wn_linhadev(GridView1), "pode excluir o chamado") Then Exit Sub
        End If

        With tbChamados.Rows(wn_linhadev(GridView1))
            ' The prompt shows the first 30 characters trimmed, with "..." always appended, even
            ' to short descriptions.
            wc_descricao = Trim(Mid(.Item("descricao"), 1, 30)) & "..."
        End With

        If Not confirma("Excluir", "Pode excluir chamado: " & wc_descricao & " ?", True) Then Exit Sub

        codigo = tbChamados.Rows(wn_linhadev(GridView1)).Item("codigo") 'Atualiza parâmetros para exclusão
        wl_retorno = True
        tb_retorno = New DataTable

        ' Any exception in either branch only sets wl_retorno False, so every failure here leads
        ' to the same connection message.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = webservicelocal.frmChamado_Excluir(wc_wregcliente, codigo)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wloj_proxy As New webSyteLio.ServiceSoapClient
                wloj_proxy = criar_obj_web(0)
                tb_retorno = wloj_proxy.frmChamado_Excluir(wc_wregcliente, codigo)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server replies with a table whose first row carries a vf success flag and a
            ' mensagem text that is shown on failure.
            If tb_retorno.Rows(0).Item("vf") = False Then
                erro_comum(tb_retorno.Rows(0).Item("mensagem"))
            Else
                ' Delete followed by AcceptChanges removes the row from the table at once, and the
                ' row colours are re-evaluated afterwards.
                tbChamados.Rows(wn_linhadev(GridView1)).Delete()
                tbChamados.AcceptChanges()
                verificar_cores_chamados()
            End If
        End If
    End Sub

    Private Sub ribVisualizarDescricao_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribVisualizarDescricao.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        frmChamadosVerDescricao.ShowDialog()
    End Sub

    ''' <summary>
    ''' Compares the row's cod_usuario with the logged-in user. On a mismatch it shows the creator's
    ''' name, found in tbUsuarios, joined to the action text wc_texto, and returns False.
    ''' </summary>
    Function verifica_criador(wn_linha As Integer, wc_texto As String) As Boolean
        Dim wn_usuario As Integer = 0
        Dim wc_usuario As String = ""

        verifica_criador = True

        With tbChamados.Rows(wn_linha)
            wn_usuario = .Item("cod_usuario")
            wc_usuario = find_dataset(tbUsuarios, "codigo", "nome", .Item("cod_usuario"))
        End With

        If wn_usuario <> stUsuario.codigo Then
            mensagem("Atenção!", "Apenas o usuário " & wc_usuario & " " & wc_texto & ".")

            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Copies the selected ticket's keys into stChamado for the movement form, and a missing client
    ''' or supplier becomes 0.
    ''' </summary>
    Private Sub ribMovimentação_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribMovimentação.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        With tbChamados.Rows(wn_linhadev(GridView1))
            stChamado.codigo = .Item("codigo")
            stChamado.confirma = False

            If IsDBNull(.Item("cod_cliente")) Then
                stChamado.cod_cliente_movimento = 0
            Else
                stChamado.cod_cliente_movimento = .Item("cod_cliente")
            End If

            If IsDBNull(.Item("cod_fornecedor")) Then
                stChamado.cod_fornecedor_movimento = 0
            Else
                stChamado.cod_fornecedor_movimento = .Item("cod_fornecedor")
            End If

            stChamado.cod_tipo = .Item("cod_tipo")
            stChamado.cod_subtipo = .Item("cod_subtipo")
        End With

        frmChamadosMovimento.ShowDialog()
    End Sub

    ''' <summary>
    ''' Passes the ticket code, its current type and subtype, and the type description to the
    ''' subtype-change form through stChamado.
    ''' </summary>
    Private Sub ribAlterarTipo_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribAlterarTipo.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        With tbChamados.Rows(wn_linhadev(GridView1))
            stChamado.codigo = .Item("codigo")
            stChamado.cod_tipo = .Item("cod_tipo")
            stChamado.cod_subtipo = .Item("cod_subtipo")
            stChamado.descricao_tipo = .Item("tipo_descricao")
            stChamado.confirma = False
        End With

        frmChamadosAlterarSubtipo.ShowDialog()
    End Sub

    Private Sub ribImprimir_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribImprimir.ItemClick
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Relação de Chamados", True)
    End Sub

    ''' <summary>
    ''' Client printouts need a client link, and a DBNull cod_cliente only shows a warning.
    ''' </summary>
    Private Sub ribFicha_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribFicha.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        With tbChamados.Rows(wn_linhadev(GridView1))
            If IsDBNull(.Item("cod_cliente")) Then
                mensagem("Atenção!", "Este chamado não está relacionado com nenhum cliente.")
            Else
                impressao_ficha.imprimir_ficha_cliente(.Item("cod_cliente"))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Passes the client code to the summary form through stCliente.codcli.
    ''' </summary>
    Private Sub ribResumo_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribResumo.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        With tbChamados.Rows(wn_linhadev(GridView1))
            If IsDBNull(.Item("cod_cliente")) Then
                mensagem("Atenção!", "Este chamado não está relacionado com nenhum cliente.")
            Else
                stCliente.codcli = .Item("cod_cliente")
                frmClientesResumo.ShowDialog()
            End If
        End With
    End Sub

    Private Sub ribQuebraLinhas_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribQuebraLinhas.ItemClick
        quebrar_linhas()
    End Sub

    ''' <summary>
    ''' Applies the current wl_quebra value and then inverts it, so each call switches state.
    ''' Example: with wl_quebra True, rows get auto height and a height of 28, and the flag becomes
    ''' False for the next call, which sets height 20.
    ''' </summary>
    Function quebrar_linhas() As Boolean
        GridView1.OptionsView.RowAutoHeight = wl_quebra
        GridView1.RowHeight = IIf(wl_quebra, 28, 20)
        GridView1.RefreshData()
        wl_quebra = Not wl_quebra

        Return True
    End Function

    Private Sub ribSair_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribSair.ItemClick
        ' Disposing the form closes the window.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Enables the lookup only for value 1, the same value that makes carrega_dataset read it.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub RadioGroup2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup2.SelectedIndexChanged
        If RadioGroup2.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The date pickers are editable only for option 1. Option 2 makes carrega_dataset use its
    ''' fixed range instead.
    ''' </summary>
    Private Sub radioData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioData.SelectedIndexChanged
        If radioData.EditValue = 1 Then
            dtInicio.Enabled = True
            dtFinal.Enabled = True
        Else
            dtInicio.Enabled = False
            dtFinal.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Opens the digital file viewer for the ticket with origin 9, using the description as the
    ''' label. Folder configuration must succeed first.
    ''' </summary>
    Private Sub ribDigital_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles ribDigital.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub

        If Not configura_pastas_digitais() Then Exit Sub

        stDigital.label1 = "CHAMADO"

        stDigital.label2 = tbChamados.Rows(wn_linhadev(GridView1)).Item("descricao")

        stDigital.origem = 9
        stDigital.somentevisualizar = False
        ' The ticket code is passed as text, truncated to at most 50 characters.
        stDigital.codorigem = Mid(tbChamados.Rows(wn_linhadev(GridView1)).Item("codigo"), 1, 50)

        frmDigital.ShowDialog()
    End Sub
    ''' <summary>
    ''' Saved and deleted grid layouts are keyed by the form's Name.
    ''' </summary>
    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        Call salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluiLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout1.ItemClick
        excluir_layout_grid(Name, True)
    End Sub
End Class
