' Loads the startup data of frmInicial from a web service, checks the license against an online
' validation service, sizes forms to the working area, and runs the client search behind
' ButtonEdit1. Each server call goes through webservicelocal when wc_tipoacesso is "D", and
' through a proxy returned by criar_obj_web otherwise. valida_licenca reads single rows from
' tables that carregar_dataset loads into dsInicial. It writes the validation outcome back through
' atualiza_data_webservice and into the parametros row. The search handlers refresh the wn_codtipo
' fields with inicializa_variavies_tipo and then call filtrar_clientes, which replaces the
' clientes table and rebinds ClientesBindingSource.
Imports DevExpress.XtraEditors.Controls
Imports System.ServiceModel

Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills dsInicial from the server, binds three grids, and copies option codes 2 to 19 from
    ''' parametros_opcoes into the shared st* structures. It returns False, after closing the wait
    ''' overlay and showing an error, when the server sends too few tables or anything throws.
    ''' </summary>
    Public Function carregar_dataset() As Boolean

        ' Clears the tables first, so a failed reload cannot leave tables from an earlier load
        ' bound to the grids.
        dsInicial.Tables.Clear()

        Try

            Dim wn_valor As Integer

            If wc_tipoacesso = "D" Then
                '-------------------------------------------------------------------
                dsInicial = webservicelocal.frmPrincipal_Dataset_Inicial(wc_wregcliente)
                '-------------------------------------------------------------------
            Else
                '-------------------------------------------------------------------
                Dim wb_proxy_tratado_dataset As New webSyteLio.ServiceSoapClient
                wb_proxy_tratado_dataset = criar_obj_web(0)
                dsInicial = wb_proxy_tratado_dataset.frmPrincipal_Dataset_Inicial(wc_wregcliente)
                '-------------------------------------------------------------------
            End If


            ' The table count is the only error signal checked here. One table gets the AdmKey
            ' message, zero tables gets the server message, and any other count is treated as a
            ' full load.
            If dsInicial.Tables.Count = 1 Then
                fechar_aguardando()
                erro_comum("AdmKey inválida. Entre em contato com nosso suporte.")
                Return False
            ElseIf dsInicial.Tables.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' These lookups are by table name, so the server must return tables named exactly
            ' clientes, a_tipocliente and a_statuscliente, or the binding gets Nothing.
            ClientesBindingSource.DataSource = dsInicial.Tables("clientes")
            AtipoclienteBindingSource.DataSource = dsInicial.Tables("a_tipocliente")
            AstatusclienteBindingSource.DataSource = dsInicial.Tables("a_statuscliente")

            ' Every option below follows the same rule: a value of 0 means not set and selects the
            ' default written in the If branch. Any other value is mapped by the Else branch.
            wn_valor = 0
            ' Option 2 is taken as a number: 0 becomes 1, and for example 3 stays 3. Options 3 and
            ' 4 behave the same way.
            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 2)
            If wn_valor = 0 Then
                stChamado.tipoletra = 1
            Else
                stChamado.tipoletra = wn_valor
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 3)
            If wn_valor = 0 Then
                stFinanceiro.datapadraobaixacomissao = 1
            Else
                stFinanceiro.datapadraobaixacomissao = wn_valor
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 4)
            If wn_valor = 0 Then
                stProspect.tipoletra = 1
            Else
                stProspect.tipoletra = wn_valor
            End If

            ' For options 5 to 17, a value of 1 gives False and any other nonzero value gives
            ' True. Option 9 with value 0 gives its default True, with 1 gives False, and with 2
            ' gives True.
            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 5)
            If wn_valor = 0 Then
                stBaixaComissao.usarajuste = False
            Else
                ' IIf returns Object, and the implicit conversion turns it into the Boolean field.
                stBaixaComissao.usarajuste = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 6)
            If wn_valor = 0 Then
                stProducaoDetalhada.padrao_datapessoas = False
            Else
                stProducaoDetalhada.padrao_datapessoas = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 7)
            If wn_valor = 0 Then
                stProducaoDetalhada.padrao_primeiraparcela = False
            Else
                stProducaoDetalhada.padrao_primeiraparcela = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 8)
            If wn_valor = 0 Then
                stBaixaComissao.impostoretido = False
            Else
                stBaixaComissao.impostoretido = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 9)
            If wn_valor = 0 Then
                ' Options 9, 10 and 17 default to True when unset. The other Boolean options
                ' default to False.
                stCliente.sugerircodigoefetivo = True
            Else
                stCliente.sugerircodigoefetivo = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 10)
            If wn_valor = 0 Then
                stProposta.avisovigencia = True
            Else
                stProposta.avisovigencia = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 11)
            If wn_valor = 0 Then
                stProposta.exibirfinalvigencia = False
            Else
                stProposta.exibirfinalvigencia = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 12)
            If wn_valor = 0 Then
                stChamado.atualizarcabec = False
            Else
                stChamado.atualizarcabec = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 13)
            If wn_valor = 0 Then
                stCliente.alteraprodutor = False
            Else
                stCliente.alteraprodutor = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 15)
            If wn_valor = 0 Then
                stChamado.avisochamadoinicial = False
            Else
                stChamado.avisochamadoinicial = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 16)
            If wn_valor = 0 Then
                stCliente.produtorvisualizalista = False
            Else
                stCliente.produtorvisualizalista = IIf(wn_valor = 1, False, True)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 17)
            If wn_valor = 0 Then
                stProposta.avisovigencia10dias = True
            Else
                stProposta.avisovigencia10dias = IIf(wn_valor = 1, False, True)
            End If

            ' Options 18 and 19 use the opposite mapping to the ones above: a value of 1 gives
            ' True and any other nonzero value gives False.
            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 18)
            If wn_valor = 0 Then
                stFormulario.janelassimultaneas = False
            Else
                stFormulario.janelassimultaneas = IIf(wn_valor = 1, True, False)
            End If

            wn_valor = find_dataset_int(dsInicial.Tables("parametros_opcoes"), "codigo", "valor", 19)
            If wn_valor = 0 Then
                stProposta.vigenciaadm = False
            Else
                stProposta.vigenciaadm = IIf(wn_valor = 1, True, False)
            End If

            ' Reaching here means every option was read without an exception. No further check is
            ' made on the loaded tables.
            Return True

        Catch ex As Exception

            ' Any exception, including a missing parametros_opcoes table or a failed service call,
            ' ends up here with its raw message.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Validates the license in stages. A serial check comes first. Direct access then gets a
    ''' date-key check and a failure-counter check. Finally an online call is made whose path
    ''' depends on whether chavedata matches the "6971" encoding of datawebstring. It returns False
    ''' after showing a message whenever the license is refused.
    ''' </summary>
    Public Function valida_licenca() As Boolean
        'VERSÃO 2017 - LINUX

        Dim wb_dt As New DataTable
        ' Each of these reads Rows(0) of a table carregar_dataset must already have loaded. A
        ' missing table or an empty one throws, and nothing in this method catches that.
        Dim wn_qtdclientes As Integer = dsInicial.Tables("qtdclientes").Rows(0).Item("qtdclientes")
        Dim wn_qtdpropostas As Integer = dsInicial.Tables("qtdpropostas").Rows(0).Item("qtdpropostas")
        Dim wc_razao As String = dsInicial.Tables("parametros_corretora").Rows(0).Item("razao")
        Dim wn_qtdcomputadores As Integer = dsInicial.Tables("qtdcomputadores").Rows(0).Item("qtdcomputadores")
        Dim wc_versaoservidor As String = dsInicial.Tables("parametros").Rows(0).Item("versaoservidor")
        Dim wd_datawebstring As Date
        Dim wn_alterar_sequencia As Integer

        'VALIDAÇÃO DE LICENÇA --------------------------------------------------------------

        wn_alterar_sequencia = 0

        ' All the .Item reads below refer to the single row of the controle table.
        With dsInicial.Tables("controle").Rows(0)

            wd_datawebstring = .Item("datawebstring")

            '----------------------------------------------------------------------------------------------------------
            If criptografa(.Item("licenca"), strzeron(.Item("codigocliente"), 4)) <> .Item("serie") Then
                '----------------------------------------------------------------------------------------------------------
                fechar_aguardando()
                ' Reached when criptografa of licenca, keyed with the client code passed through
                ' strzeron with 4, differs from the stored serie.
                mensagem("Atenção!", "Número de Licença Inválido. Entre em contato com o fornecedor.")
                Return False
                '----------------------------------------------------------------------------------------------------------
            End If

            'AVALIAÇÃO DA LIBERAÇÃO DA VALIDAÇÃO ONLINE - data online --------------------------------------
            'Identifica o status da validação online

            If wc_tipoacesso = "D" Then

                '----------------------------------------------------------------------------------------------------------
                If (criptografa(format_data(wd_datawebstring), "6971") <> .Item("chavedata") And criptografa(format_data(wd_datawebstring), "2225") <> .Item("chavedata")) Then '2225 é bloqueio e 6971 é validação de ok.
                    '----------------------------------------------------------------------------------------------------------
                    fechar_aguardando()
                    ' Only in direct mode: chavedata must equal the encryption of the formatted
                    ' datawebstring under one of the two keys, or startup stops here.
                    mensagem("Atenção!", "Data de validação online inválida. Entre em contato com o suporte.")
                    Return False
                End If

                'VERSÃO 3 -----------------------------------------------------------------------

                If dsInicial.Tables("controle").Columns.Contains("sequencia") Then

                    ' sequencia holds an encrypted count of failed online validations. A null
                    ' value is reset to an encrypted 0 through alterar_sequencia.
                    If IsDBNull(.Item("sequencia")) Then
                        alterar_sequencia(0)
                    Else
                        'Desencriptar
                        wn_alterar_sequencia = descriptografa(.Item("sequencia"), "6971")

                        'Alterar dia
                        If wn_alterar_sequencia > 300 Then

                            'Exibe mais completo
                            fechar_aguardando()
                            ' Reached when the decrypted counter exceeds 300. It is raised by one
                            ' on each failed online call in direct mode and reset to 0 on each
                            ' success.
                            mensagem("Atenção!", "Sistema não consegue fazer validação online. Entre em contato com o suporte.")

                            'Emergencia----------------------------------------------------------------------------
                            stAdmAutorun.confirma = False
                            ' confirma is cleared just before this call, so only frmAdmAutorun
                            ' setting it to True lets validation continue. A stale True from an
                            ' earlier run cannot carry over.
                            abrir_form(frmAdmAutorun, True)
                            If stAdmAutorun.confirma = False Then
                                Return False
                            Else
                                'Segue daqui
                            End If
                            '--------------------------------------------------------------------------------------

                        End If

                    End If

                End If

            End If

            '-------------------------------------------------------------------------------------
            If criptografa(format_data(wd_datawebstring), "6971") = .Item("chavedata") Then
                'ok para validar online ou não validou dentro de um tempo
                '-------------------------------------------------------------------------------------

                If wd_datawebstring > Today Then Return True 'ta adiantado e portanto, não valida online

                ' Only reached when chavedata matches the "6971" encoding and datawebstring is not
                ' later than today. A future date returns True without any online call.
                Try

                    Dim wb_proxy_tratado_autorun As New webAdmSyteLio.ServiceSoapClient

                    ' The endpoint comes from wc_cnWebAutorun and not from the binding
                    ' configuration of the generated client.
                    wb_proxy_tratado_autorun.Endpoint.Address = New EndpointAddress(wc_cnWebAutorun)
                    ' Sends the client code, client and proposal counts, company name, computer
                    ' count, server version and access type. Only the first row of the reply is
                    ' read.
                    wb_dt = wb_proxy_tratado_autorun.webautorun_validacao_cliente_versao_2017(.Item("codigocliente"), wn_qtdclientes, wn_qtdpropostas, wc_razao, wn_qtdcomputadores, wc_versaoservidor, wc_tipoacesso)

                    ' A blocked reply stores the "2225" key on the server together with the
                    ' returned version, link and machine limit. The same values go into the
                    ' parametros row, so the in-memory data matches before the refusal.
                    If wb_dt.Rows(0).Item("travado") = True Then
                        atualiza_data_webservice("2225", wb_dt.Rows(0).Item("versaoservidor"), wb_dt.Rows(0).Item("link"), wb_dt.Rows(0).Item("limitemaquinas"))
                        dsInicial.Tables("parametros").Rows(0).Item("versaocorreta") = wb_dt.Rows(0).Item("versaoservidor")
                        dsInicial.Tables("parametros").Rows(0).Item("link_atualizacao_servidor") = wb_dt.Rows(0).Item("link")
                        dsInicial.Tables("parametros").Rows(0).Item("limitemaquinas") = wb_dt.Rows(0).Item("limitemaquinas")
                        ' AcceptChanges marks these edits as unchanged, so they read as the
                        ' current state of dsInicial.
                        dsInicial.AcceptChanges()
                        fechar_aguardando()
                        mensagem("Atenção!", "Sistema bloqueado. Entre em contato com o Suporte SyteLio.")
                        Return False
                    End If

                    ' A reply over the machine limit is refused without writing any key, so
                    ' chavedata keeps its current value.
                    If wb_dt.Rows(0).Item("estourolimitemaquinas") = True Then
                        fechar_aguardando()
                        mensagem("Atenção!", "Existem mais computadores cadastrados que o limite liberado. Entre em contato com o Suporte SyteLio.")
                        Return False
                    End If


                    ' The success path stores the "6971" key. This keeps the next startup on this
                    ' branch, where an offline grace period applies. The return value of
                    ' atualiza_data_webservice is not checked.
                    atualiza_data_webservice("6971", wb_dt.Rows(0).Item("versaoservidor"), wb_dt.Rows(0).Item("link"), wb_dt.Rows(0).Item("limitemaquinas"))
                    dsInicial.Tables("parametros").Rows(0).Item("versaocorreta") = wb_dt.Rows(0).Item("versaoservidor")
                    dsInicial.Tables("parametros").Rows(0).Item("link_atualizacao_servidor") = wb_dt.Rows(0).Item("link")
                    dsInicial.Tables("parametros").Rows(0).Item("limitemaquinas") = wb_dt.Rows(0).Item("limitemaquinas")
                    dsInicial.AcceptChanges()
                    If wc_tipoacesso = "D" Then
                        ' Resets the failure counter so the limit of 300 checked earlier counts
                        ' only consecutive failures.
                        alterar_sequencia(0)
                    End If
                    Return True

                Catch ex As Exception

                    'versão 3 - 12/01/22
                    If wc_tipoacesso = "D" Then
                        ' Any exception counts as a failed validation, including a network error
                        ' or a reply with no rows. wn_alterar_sequencia is still 0 if the column
                        ' was missing or null, so the counter then becomes 1.
                        alterar_sequencia(wn_alterar_sequencia + 1)
                    End If

                    ' Counts whole days from the last stored validation date to today. A date 65
                    ' days back gives 65, which is over 60 and refuses. A date 60 days back passes
                    ' and falls through to the final Return True.
                    Dim dias_programa As Integer = DateDiff(DateInterval.Day, wd_datawebstring, Today)
                    If dias_programa > 60 Then
                        fechar_aguardando()
                        mensagem("Validação", "Sistema está há mais de 60 dias sem Validação de Licença. Entre em contato com o suporte do SyteLio.")
                        Return False
                    End If

                End Try

                '-------------------------------------------------------------------------------------
            Else
                'está com data errada, ou até semanas erradas, deixa o sytelio trabalhar "contando" 15 dias, verde

                Try

                    ' This branch covers a chavedata that does not match the "6971" encoding. That
                    ' includes the "2225" key in direct mode, and any value at all in other modes,
                    ' since the earlier date-key check runs only for "D". Here the online call is
                    ' mandatory, with no grace period.
                    Dim wb_proxy_tratado_autorun As New webAdmSyteLio.ServiceSoapClient

                    wb_proxy_tratado_autorun.Endpoint.Address = New EndpointAddress(wc_cnWebAutorun)
                    wb_dt = wb_proxy_tratado_autorun.webautorun_validacao_cliente_versao_2017(.Item("codigocliente"), wn_qtdclientes, wn_qtdpropostas, wc_razao, wn_qtdcomputadores, wc_versaoservidor, wc_tipoacesso)

                    ' A blocked reply here is refused without storing any key, so chavedata keeps
                    ' its current value.
                    If wb_dt.Rows(0).Item("travado") = True Then
                        fechar_aguardando()
                        mensagem("Atenção!", "Sistema bloqueado. Entre em contato com o Suporte SyteLio.")
                        Return False
                    End If

                    If wb_dt.Rows(0).Item("estourolimitemaquinas") = True Then
                        fechar_aguardando()
                        mensagem("Atenção!", "Existem mais computadores cadastrados que o limite liberado. Entre em contato com o Suporte SyteLio.")
                        Return False
                    End If

                    '------------------------------------------------------------
                    atualiza_data_webservice("6971", wb_dt.Rows(0).Item("versaoservidor"), wb_dt.Rows(0).Item("link"), wb_dt.Rows(0).Item("limitemaquinas"))

                    ' On success this path, like the first, stores "6971" and copies version, link
                    ' and machine limit into parametros. The next startup therefore takes the
                    ' first branch.
                    dsInicial.Tables("parametros").Rows(0).Item("versaocorreta") = wb_dt.Rows(0).Item("versaoservidor")
                    dsInicial.Tables("parametros").Rows(0).Item("link_atualizacao_servidor") = wb_dt.Rows(0).Item("link")
                    dsInicial.Tables("parametros").Rows(0).Item("limitemaquinas") = wb_dt.Rows(0).Item("limitemaquinas")
                    dsInicial.AcceptChanges()
                    '------------------------------------------------------------------
                    Return True

                Catch ex As Exception

                    ' Any exception, including a network failure, refuses startup with a
                    ' connection message.
                    mensagem("Atenção!", "Não foi possível acessar o Servidor. Verifique sua conexão com a Internet e tente novamente.")
                    Return False

                End Try
                '-------------------------------------------------------------------------------------
            End If

        End With

        ' Reached only from the first branch's Catch when the last validation is at most 60 days
        ' old.
        Return True

    End Function

    ''' <summary>
    ''' Sends the validation key, correct server version, update link and machine limit to the
    ''' server. It returns False when the call throws or when the first row of the reply has vf
    ''' False. In that case the reply's mensagem is shown.
    ''' </summary>
    Public Function atualiza_data_webservice(ByVal wc_chave As String, ByVal wc_versaocorreta As String, ByVal wc_link As String, ByVal wn_limitemaquinas As Integer) As Boolean
        Dim vf As Boolean = True
        Dim wb_dt As New DataTable

        '---------------------------------
        If wc_tipoacesso = "D" Then
            '---------------------------------

            Try
                ' The wait overlay is closed in Finally, so it comes down whether or not the call
                ' throws.
                exibir_aguardando()
                wb_dt = webservicelocal.frmPrincipal_atualiza_data_webservice(wc_wregcliente, wc_chave, wc_versaocorreta, wc_link, wn_limitemaquinas)
            Catch ex As Exception
                ' The exception detail is discarded. Every connection failure gets the same
                ' generic message below.
                vf = False
            Finally
                fechar_aguardando()

            End Try

        Else

            Try
                exibir_aguardando()

                Dim wb_proxy_tratado As New webSyteLio.ServiceSoapClient
                wb_proxy_tratado = criar_obj_web(0)

                wb_dt = wb_proxy_tratado.frmPrincipal_atualiza_data_webservice(wc_wregcliente, wc_chave, wc_versaocorreta, wc_link, wn_limitemaquinas)
            Catch ex As Exception
                vf = False

            Finally
                fechar_aguardando()
            End Try

        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' Only reached when the call did not throw. An empty reply table makes Rows(0) throw
            ' here.
            If wb_dt.Rows(0).Item("vf") = False Then
                erro_comum(wb_dt.Rows(0).Item("mensagem"))
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Derives the default form size from the screen working area, clamped to 1000 to 1500 wide and
    ''' 700 to 900 high. It always returns True.
    ''' </summary>
    Public Function padroes_de_tela() As Boolean

        '-------------------------------------------------------------------------------
        'Verifica resolução
        Dim resWidth As Integer = SystemInformation.WorkingArea.Width
        Dim resHeight As Integer = SystemInformation.WorkingArea.Height

        ' A 1366-wide area gives 1316, and 1920 gives 1500. Below 1050 the width is fixed at 1000
        ' even if the area is narrower.
        If resWidth < 1050 Then
            wn_widthform = 1000
        ElseIf (resWidth >= 1050 And resWidth < 1500) Then
            wn_widthform = resWidth - 50
        Else
            wn_widthform = 1500
        End If

        ' A 768-high area gives 700, 900 gives 850, and 1080 gives 900.
        If resHeight < 780 Then
            wn_heightform = 700
        ElseIf (resHeight >= 780 And resHeight < 910) Then
            wn_heightform = resHeight - 50
        Else
            wn_heightform = 900
        End If

        Return True

    End Function

    ''' <summary>
    ''' Runs the search when Enter (character 13) is pressed. Empty trimmed text uses search type
    ''' 21, and any other text uses type 22. Unlike the button, there is no minimum length.
    ''' </summary>
    Private Sub ButtonEdit1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ButtonEdit1.KeyPress

        If e.KeyChar = Convert.ToChar(13) Then

            '0-------------------------------------------------------------------------------
            Me.ButtonEdit1.Text = Trim(Me.ButtonEdit1.Text)
            If Me.ButtonEdit1.Text = "" Then
                ' The type fields must be refreshed from the checkboxes before each search,
                ' because filtrar_clientes reads them directly.
                inicializa_variavies_tipo()
                '1------------------------------------------------------------------------------------
                '                                        busca                             tip de busca
                filtrar_clientes(21, Me.ButtonEdit1.Text, 0, Today(), Today())
                '------------------------------------------------------------------------------------
                Exit Sub
            End If

            '1------------------------------------------------------------------------------------
            If e.KeyChar = Convert.ToChar(13) Then
                inicializa_variavies_tipo()
                '1------------------------------------------------------------------------------------
                '                                        busca                             tip de busca
                filtrar_clientes(22, Me.ButtonEdit1.Text, 0, Today(), Today())
                '------------------------------------------------------------------------------------
            End If

            '-------------------------------------------------------------------------------

        End If
        '-------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' The button requires at least 3 characters after trimming and then searches with type 1.
    ''' </summary>
    Private Sub ButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit1.ButtonClick

        Me.ButtonEdit1.Text = Trim(Me.ButtonEdit1.Text)
        If Len(Me.ButtonEdit1.Text) < 3 Then
            mensagem("Atenção!", "Você deve informar pelo menos 3 caracteres para a busca.")
        Else
            inicializa_variavies_tipo()

            '0------------------------------------------------------------------------------------
            '                                        busca                             tip de busca
            filtrar_clientes(1, Me.ButtonEdit1.Text, 0, Today(), Today())
            '------------------------------------------------------------------------------------
        End If

    End Sub

    ''' <summary>
    ''' Runs a detailed client search on the server and replaces the clientes table of dsInicial
    ''' with the result. It uses the seven wn_codtipo fields and a producer code from
    ''' codigo_produtor_para_busca_inicial, so callers set the type fields first. It returns False
    ''' after an error message on failure.
    ''' </summary>
    Public Function filtrar_clientes(ByVal wn_tipo As Integer, ByVal wc_descricao As String, ByVal wn_codigo As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date) As Boolean

        Dim wb_dt_busca As New DataTable
        Dim wn_codigoproduto As Integer = codigo_produtor_para_busca_inicial()

        Try
            '0---------------------------------
            exibir_aguardando()
            '3------------------------------------------------------------------------
            If wc_tipoacesso = "D" Then
                '3-----------------------------------------------------------------------
                wb_dt_busca = webservicelocal.dsCliente_clientes_busca_detalhada(wc_wregcliente, wn_tipo, Trim(wc_descricao), wn_codigo, wd_data1, wd_data2, wn_codtipo1, wn_codtipo2, wn_codtipo3, wn_codtipo4, wn_codtipo5, wn_codtipo6, wn_codtipo7, wn_codigoproduto)
                '3-----------------------------------------------------------------------
            Else
                '3-----------------------------------------------------------------------
                Dim wb_proxy_tratado_busca As New webSyteLio.ServiceSoapClient

                ' This search uses criar_obj_web(5), while the loading calls in this file use 0.
                wb_proxy_tratado_busca = criar_obj_web(5)

                wb_dt_busca = wb_proxy_tratado_busca.dsCliente_clientes_busca_detalhada(wc_wregcliente, wn_tipo, Trim(wc_descricao), wn_codigo, wd_data1, wd_data2, wn_codtipo1, wn_codtipo2, wn_codtipo3, wn_codtipo4, wn_codtipo5, wn_codtipo6, wn_codtipo7, wn_codigoproduto)
                '3-----------------------------------------------------------------------
            End If
            '3------------------------------------------------------------------------
            fechar_aguardando()

            ' On an empty result the current clientes table and its binding stay as they were.
            If tb_Vazia(wb_dt_busca) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The old table is removed before the new one is added, since a DataSet cannot hold
            ' two tables with the same name.
            dsInicial.Tables("clientes").Rows.Clear()
            dsInicial.Tables.Remove("clientes")
            dsInicial.Tables.Add(wb_dt_busca)
            ' The lookup is by name, so the returned table must itself be named clientes or the
            ' grid binding becomes Nothing.
            ClientesBindingSource.DataSource = dsInicial.Tables("clientes")

            Return True

        Catch ex As Exception
            '------------------------------------------------------------------------
            fechar_aguardando()
            '------------------------------------------------------------------------
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Rebuilds the seven wn_codtipo fields from the first seven items of CheckedComboBoxEdit1. A
    ''' checked item at index z sets field z+1 to the value z+1, and unchecked items leave 0. Items
    ''' beyond the seventh are ignored. With items 1 and 3 checked, wn_codtipo2 is 2, wn_codtipo4 is
    ''' 4 and the rest are 0.
    ''' </summary>
    Public Function inicializa_variavies_tipo() As Boolean

        wn_codtipo1 = 0
        wn_codtipo2 = 0
        wn_codtipo3 = 0
        wn_codtipo4 = 0
        wn_codtipo5 = 0
        wn_codtipo6 = 0
        wn_codtipo7 = 0

        For z As Integer = 0 To CheckedComboBoxEdit1.Properties.Items.Count - 1
            Dim wo_check As CheckedListBoxItem = CheckedComboBoxEdit1.Properties.Items(z)
            If wo_check.CheckState = System.Windows.Forms.CheckState.Checked Then
                Select Case z
                    Case Is = 0
                        wn_codtipo1 = 1
                    Case Is = 1
                        wn_codtipo2 = 2
                    Case Is = 2
                        wn_codtipo3 = 3
                    Case Is = 3
                        wn_codtipo4 = 4
                    Case Is = 4
                        wn_codtipo5 = 5
                    Case Is = 5
                        wn_codtipo6 = 6
                    Case Is = 6
                        wn_codtipo7 = 7
                End Select
            End If
        Next

        ' When nothing is checked, type 1 is used and item 0 is checked on screen, so every search
        ' has at least one type. This needs the list to hold at least one item.
        If wn_codtipo1 = 0 And wn_codtipo2 = 0 And wn_codtipo3 = 0 And wn_codtipo4 = 0 And wn_codtipo5 = 0 And wn_codtipo6 = 0 And wn_codtipo7 = 0 Then
            wn_codtipo1 = 1
            Me.CheckedComboBoxEdit1.Properties.Items(0).CheckState = System.Windows.Forms.CheckState.Checked
        End If

        Return True

    End Function

    ''' <summary>
    ''' Opens frmCadastroPadrao for a table given by name, code field, description field, two
    ''' ordering fields, title and size. The parameters are written into the shared stFormulario
    ''' before abrir_form is called, so they are in place when the form opens.
    ''' </summary>
    Public Function chamar_cadastro_padrao(ByVal w_tabela_sql As String, ByVal w_campocodigo As String, ByVal w_campodescricao As String, ByVal w_campoorder1 As String, ByVal w_campoorder2 As String, ByVal w_titulo As String, ByVal w_tamanho As Integer) As Boolean

        '0-------------------------------------------------------------------------------------------------------------------------------
        With stFormulario
            .tabela_sql = w_tabela_sql
            .campocodigo = w_campocodigo
            .campodescricao = w_campodescricao
            .campoorder1 = w_campoorder1
            .campoorder2 = w_campoorder2
            .titulo = w_titulo
            .tamanho = w_tamanho
        End With
        '2-------------------------------------------------------------------------------------------------------------------------------
        abrir_form(frmCadastroPadrao, False)
        '2-------------------------------------------------------------------------------------------------------------------------------
        Return True

    End Function

    Private Sub SchedulerStorage1_AppointmentChanging(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectCancelEventArgs) Handles SchedulerStorage1.AppointmentChanging

        '0-------------------------------------------------------------------------------------------------------------------------------
        For z As Integer = 0 To SchedulerStorage1.Appointments.Count - 1

        Next
        '1-------------------------------------------------------------------------------------------------------------------------------

    End Sub

End Class
