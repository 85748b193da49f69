' Manages which computers are authorized to use the system, working on three server tables:
' status, computers and system parameters. Load calls carrega_datasets, which fetches them through
' webservicelocal when wc_tipoacesso is "D" and through the SOAP client from criar_obj_web(0)
' otherwise. Each nav bar action first calls the server. The change is mirrored in tbcomputadores
' only when row 0 of the returned table has "vf" True. Before adding or authorizing, the licence
' limit in tbparametrossistema row 0 is compared with the authorized count. Other guards keep at
' least one computer authorized and block changes to the user's own machine.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Public Class frmComputadores
    ' TABELAS
    Dim tbstatus_geral As New DataTable
    ''' <summary>
    ''' One row per computer with codigo, nome and autorizado; the handlers index it with
    ''' wn_linhadev(GridView1) for the selected grid row.
    ''' </summary>
    Dim tbcomputadores As New DataTable
    ''' <summary>
    ''' Only row 0 is read, for its limitemaquinas column; it is never bound to the grid.
    ''' </summary>
    Dim tbparametrossistema As New DataTable

    Private Sub frmComputadores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form during Load, so it is not left open without data.
        If carrega_datasets() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Replaces the three tables with fresh server copies and binds two of them. It returns False
    ''' after an error message when any table comes back empty or any call throws, and it is also
    ''' reused to refresh after a successful include.
    ''' </summary>
    Function carrega_datasets() As Boolean
        ' Descrição: Buscar dados de todas as tabelas, conforme o tipo de acesso.
        ' Chamada: Load

        ' limpar tabelas
        tbstatus_geral.Rows.Clear()
        tbcomputadores.Rows.Clear()

        Try
            exibir_aguardando()
            ' "D" uses the in-process service object; any other value goes through the SOAP
            ' client.
            If wc_tipoacesso = "D" Then
                ' acesso direto
                tbstatus_geral = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "status_geral", "codigo", "")
                tbcomputadores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "computadores", "nome", "")
                tbparametrossistema = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "parametros_sistema", "codigo", "")

            Else
                ' acesso via webservice
                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                tbstatus_geral = webservice.carrega_cadastro_padrao(wc_wregcliente, "status_geral", "codigo", "")
                tbcomputadores = webservice.carrega_cadastro_padrao(wc_wregcliente, "computadores", "nome", "")
                tbparametrossistema = webservice.carrega_cadastro_padrao(wc_wregcliente, "parametros_sistema", "codigo", "")
            End If
            ' The Catch block also closes the wait indicator, for the case where a load call
            ' throws before this line.
            fechar_aguardando()

            ' Or evaluates all three checks. An empty parameters table must also abort the load,
            ' because the limit checks read its row 0.
            If tb_Vazia(tbstatus_geral) Or tb_Vazia(tbcomputadores) Or tb_Vazia(tbparametrossistema) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' carrega datasets
                StatusgeralBindingSource.DataSource = tbstatus_geral
                ComputadoresBindingSource.DataSource = tbcomputadores
            End If

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Opens the maintenance dialog only while the authorized count is below the limit. Example:
    ''' with limit 3, 3 authorized gives 3 &lt;= 3 and is blocked, while 2 authorized opens the
    ''' dialog.
    ''' </summary>
    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' verificar se já encheu os computadores autorizados
        Dim wn_qtdcad As Integer = retorna_qtd_autorizados()
        If tbparametrossistema.Rows(0)("limitemaquinas") <= wn_qtdcad Then
            mensagem("Atenção!", "O limite máximo de computadores já foi cadastrado de acordo com sua licença de uso. Entre em contato com o suporte do SyteLio.")
            Exit Sub
        Else

            ' exibir tela
            wl_confirma = False

            frmComputadoresManutencao.ShowDialog()

            If wl_confirma Then
                ' recarregar datasets
                carrega_datasets()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Counts rows whose autorizado is True and returns 0 on an empty table. Both limit checks and
    ''' the refresh message use it.
    ''' </summary>
    Function retorna_qtd_autorizados() As Integer
        Dim x As Integer = 0
        Dim q As Integer
        For q = 0 To tbcomputadores.Rows.Count - 1
            With tbcomputadores.Rows(q)
                If .Item("autorizado") = True Then
                    x = x + 1
                End If
            End With
        Next
        Return x
    End Function

    Private Sub navStatus_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navStatus.LinkClicked
        ' Deauthorizing is refused when verifica_ultimo_ativo finds at most one authorized row.
        ' Authorizing is refused when the authorized count already reaches limitemaquinas.
        If Not linha_valida(GridView1) Then Exit Sub

        ' verificar se não está tentando desmarcar o último computador ativo
        If tbcomputadores.Rows(wn_linhadev(GridView1)).Item("autorizado") = True Then
            ' está tentando desativar o computador
            If Not verifica_ultimo_ativo() Then
                ' está tentando desativar o único ativo
                mensagem("Atenção!", "Este é o único computador ativo cadastrado. Para alterar o status, você deve antes ter um outro computador ativo cadastrado.")
                Exit Sub
            End If
        End If

        ' verificar se já encheu os computadores autorizados
        If tbcomputadores.Rows(wn_linhadev(GridView1)).Item("autorizado") = False Then
            ' está tentando ativar um computador
            Dim wn_qtdcad As Integer = retorna_qtd_autorizados()
            ' Example: with limit 5, 5 authorized and the selected row unauthorized, 5 <= 5 blocks
            ' the authorization.
            If tbparametrossistema.Rows(0)("limitemaquinas") <= wn_qtdcad Then
                mensagem("Atençã o!", "O limite máximo de computadores já foi cadastrado de acordo com sua licença de uso. Entre em contato com o suporte do SyteLio.")
                Exit Sub
            End If
        End If

        ' verifica se não está tentando mudar o próprio computador
        If VariaveisPublicas.stUsuario.maquina = tbcomputadores.Rows(wn_linhadev(GridView1)).Item("nome") Then
            ' Reached when the logged-in user's machine name equals the row's nome; this applies
            ' whether authorizing or deauthorizing.
            mensagem("Atenção!", "Você não pode alterar o status do seu próprio computador.")
            Exit Sub
        End If

        ' Variáveis
        Dim wn_codigo As Integer
        Dim wn_status As Boolean
        Dim wc_msg As String

        ' capturar campos
        With tbcomputadores.Rows(wn_linhadev(GridView1))
            wn_codigo = .Item("codigo")
            ' This holds the value before the change, and that old value is what
            ' frmComputadores_AlterarStatus receives.
            wn_status = .Item("autorizado")
            If .Item("autorizado") = False Then
                wc_msg = "Confirma autorização de uso para o computador: " & .Item("nome") & " ?"
            Else
                wc_msg = "Cancela autorização de uso para o computador: " & .Item("nome") & " ?"
            End If
        End With

        ' confirma
        If Not confirma("Autorização", wc_msg, True) Then
            Exit Sub
        End If

        ' webservice
        Dim wl_ok As Boolean = True
        Dim dt As New DataTable

        If wc_tipoacesso = "D" Then
            ' acesso direto ao servidor
            Try
                exibir_aguardando()
                dt = webservicelocal.frmComputadores_AlterarStatus(wc_wregcliente, wn_status, wn_codigo)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            ' via webservice
            Try
                exibir_aguardando()
                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                dt = webservice.frmComputadores_AlterarStatus(wc_wregcliente, wn_status, wn_codigo)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' analisar retorno
        If wl_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' Expects the returned table to have at least one row; vf True means the server
            ' accepted the change.
            If dt.Rows(0)("vf") = False Then
                erro_comum(dt.Rows(0)("mensagem"))
                Exit Sub
            Else
                ' atualizar status no datatable          
                With tbcomputadores.Rows(wn_linhadev(GridView1))
                    ' Flips the flag locally instead of reloading all tables. IIf evaluates both
                    ' branches, which is harmless here because they are constants.
                    .Item("autorizado") = IIf(.Item("autorizado") = True, False, True)
                End With
                ' Commits the edit so the row carries no pending change state.
                tbcomputadores.AcceptChanges()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected computer after the same last-active and own-machine guards used by the
    ''' status toggle. There is no limit check here, since a deletion only lowers the authorized
    ''' count.
    ''' </summary>
    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' verificar se não está tentando desmarcar o último computador ativo
        If tbcomputadores.Rows(wn_linhadev(GridView1)).Item("autorizado") = True Then
            ' está tentando desativar o computador
            If Not verifica_ultimo_ativo() Then
                ' está tentando desativar o único ativo
                mensagem("Atenção!", "Este é o único computador ativo cadastrado. Para excluí-lo, você deve antes ter um outro computador ativo cadastrado.")
                Exit Sub
            End If
        End If

        ' verifica se não está tentando mudar o próprio computador
        If VariaveisPublicas.stUsuario.maquina = tbcomputadores.Rows(wn_linhadev(GridView1)).Item("nome") Then
            mensagem("Atenção!", "Você não pode alterar o status do seu próprio computador.")
            Exit Sub
        End If

        ' Variáveis
        Dim wn_codigo As Integer
        Dim wc_msg As String

        ' capturar campos
        With tbcomputadores.Rows(wn_linhadev(GridView1))
            ' Only codigo goes to the server; nome is used just in the prompt.
            wn_codigo = .Item("codigo")

            wc_msg = "Pode excluir o computador: " & .Item("nome") & " ?"
        End With

        ' confirma
        If Not confirma("Excluir", wc_msg, True) Then
            Exit Sub
        End If

        ' webservice
        Dim wl_ok As Boolean = True
        Dim dt As New DataTable

        If wc_tipoacesso = "D" Then
            ' acesso direto ao servidor
            Try
                exibir_aguardando()
                dt = webservicelocal.frmComputadores_Excluir(wc_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            ' via webservice
            Try
                exibir_aguardando()
                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                dt = webservice.frmComputadores_Excluir(wc_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' analisar retorno
        If wl_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            If dt.Rows(0)("vf") = False Then
                erro_comum(dt.Rows(0)("mensagem"))
                Exit Sub
            Else
                ' atualizar status no datatable          
                tbcomputadores.Rows(wn_linhadev(GridView1)).Delete()
                tbcomputadores.AcceptChanges()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns False when at most one row is authorized. Example: 1 authorized gives False, 2 give
    ''' True. Callers only reach it when the selected row is itself authorized.
    ''' </summary>
    Function verifica_ultimo_ativo() As Boolean
        Dim wl_res As Boolean = True
        Dim q As Integer
        Dim wn_qtdativo As Integer

        ' verifica se já possui mais o menos 1 ativo
        wn_qtdativo = 0
        For q = 0 To tbcomputadores.Rows.Count - 1
            With tbcomputadores.Rows(q)
                If .Item("autorizado") = True Then wn_qtdativo = wn_qtdativo + 1
            End With
        Next
        If wn_qtdativo <= 1 Then
            wl_res = False
        End If

        Return wl_res
    End Function

    ''' <summary>
    ''' Fetches the licensed limit from a separate service, keyed by codigocliente from frmInicial's
    ''' controle table. It then stores the limit through atualiza_limite_computadores, updates
    ''' parameter row 0 and reports the limit alongside the used count.
    ''' </summary>
    Private Sub navAtualiza_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAtualiza.LinkClicked
        ' Descrição: Atualizar o limite de computadores conforme a licença de uso.
        ' Chamada: Formulário, navAtualiza -> LinkClicked

        Dim wl_ok As Boolean = True

        ' chamar webservice de atualizar parametros via webautorun
        Dim ws_limites As New DataTable

        Try
            exibir_aguardando()
            Dim ws_autorun As New webAdmSyteLio.ServiceSoapClient
            ' Points the client at the address held in wc_cnWebAutorun.
            ws_autorun.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebAutorun)
            ws_limites = ws_autorun.webautorun_limite_maquinas(frmInicial.dsInicial.Tables("controle").Rows(0)("codigocliente"))
        Catch ex As Exception
            wl_ok = False
        Finally
            fechar_aguardando()
        End Try

        If Not wl_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' analisar retorno
            If ws_limites.Rows(0)("ok") = False Then
                ' An "ok" of False shows the same message as a connection failure.
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' aceita novo limite
                Dim wn_qtdutilizado As Integer
                ' Saving on the server must succeed before the in-memory row changes, so the local
                ' limit never gets ahead of the stored one.
                If Not atualiza_limite_computadores(ws_limites.Rows(0)("limitemaquinas")) Then Exit Sub

                ' atualiza tabela em memória
                tbparametrossistema.Rows(0)("limitemaquinas") = ws_limites.Rows(0)("limitemaquinas")
                tbparametrossistema.AcceptChanges()

                ' retorna quantidade utilizada
                wn_qtdutilizado = retorna_qtd_autorizados()

                ' Example: limit 10 with 4 authorized yields "... 10 computadores. Total já
                ' utilizado: 4."; "n0" formats with group separators and no decimals.
                mensagem("Limite", "Sistema liberado para cadastro de " & ws_limites.Rows(0)("limitemaquinas") & " computadores. Total já utilizado: " & Format(wn_qtdutilizado, "n0") & ".")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Uses the same "D"/web dispatch as the other server calls. Returns True only when the call
    ''' did not throw and vf is True; each failure shows its own message and returns False.
    ''' </summary>
    Public Function atualiza_limite_computadores(wn_limitemaquinas As Integer) As Boolean
        ' Descrição: rotina para atualizar o parametro do webautorun.
        ' Chamada: navAtualiza -> LinkClicked
        ' Retorno: .T./.F, indica falha

        Dim wl_ok As Boolean = True
        Dim dt As New DataTable

        If wc_tipoacesso = "D" Then
            ' direto
            Try
                exibir_aguardando()
                dt = webservicelocal.frmPrincipal_atualiza_limite_computadores(wc_wregcliente, wn_limitemaquinas)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            ' web
            Try
                exibir_aguardando()
                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                dt = webservice.frmPrincipal_atualiza_limite_computadores(wc_wregcliente, wn_limitemaquinas)
            Catch ex As Exception
                wl_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wl_ok = True Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            If dt.Rows(0)("vf") = False Then
                erro_comum(dt.Rows(0)("mensagem"))
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Closes the form by disposing it; nothing is saved or reloaded on exit.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
