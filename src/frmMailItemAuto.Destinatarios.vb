' Lets the user filter policy and client records, load the matching rows from a web service into
' tbMala, mark rows, and queue one e-mail per marked row that has an address. inicializa_combos
' sets the default filters, and the CheckedChanged handlers enable each editor only while its
' checkbox is checked. carrega_destinatarios turns the checked filters into arguments, calls
' frmMailItemAuto_carregar and binds the result to the grid. navEnviar runs the send path: it
' counts the marked rows, opens the sender/text dialog that fills stMail and
' DsMail.campos_selecionados, then builds and submits tbEnvio. The shared state is tbMala, stMail
' and DsMail, so carrega_destinatarios must succeed before marking, copying or sending does
' anything useful.
Imports DevExpress.XtraEditors

Partial Public Class frmMailItemAuto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False when validation fails, the service throws, or tb_Vazia flags the returned
    ''' table; it returns True only after tbMala has been replaced and rebound. Unchecked filters go
    ''' to the service as 0 or an empty string. For example, if only rStatus is checked and cStatus
    ''' holds 3, wn_CodStatus is 3 and every other code is 0.
    ''' </summary>
    Public Function carrega_destinatarios() As Boolean

        Dim wn_CodTipo As Integer
        Dim wn_Eficaz As Integer
        Dim wn_Emissao As Integer
        Dim wn_CodSeguradora As Integer
        Dim wn_CodProdutor As Integer
        Dim wn_CodStatus As Integer
        Dim wn_CodPessoa As Integer
        Dim wn_CodMes As Integer
        Dim wn_CodRastreador As Integer
        Dim wc_Modelo As String = ""
        Dim wn_AnoFabricacao As Integer
        Dim wn_AnoModelo As Integer
        Dim wn_CodStatusCliente As Integer
        ' Set by every filter checkbox except rEmailCadastrado, so a search with only that box
        ' checked is rejected at the check below.
        Dim wl_flag_marcado As Boolean = False

        wn_CodTipo = 0
        wn_Eficaz = 0
        wn_Emissao = 0
        wn_CodSeguradora = 0
        wn_CodProdutor = 0
        wn_CodStatus = 0
        wn_CodPessoa = 0
        wn_CodMes = 0
        wn_CodRastreador = 0
        wn_CodStatusCliente = 0

        If rTipo.Checked Then
            wn_CodTipo = cTipo.EditValue
            wl_flag_marcado = True
        End If

        If rStatusCliente.Checked Then
            wn_CodStatusCliente = cStatusCliente.EditValue
            wl_flag_marcado = True
        End If

        If rSeguradora.Checked Then
            wn_CodSeguradora = cSeguradora.EditValue
            wl_flag_marcado = True
        End If

        If rProdutor.Checked Then
            wn_CodProdutor = cProdutor.EditValue
            wl_flag_marcado = True
        End If

        If rStatus.Checked Then
            wn_CodStatus = cStatus.EditValue
            wl_flag_marcado = True
        End If

        If rPessoa.Checked Then
            wn_CodPessoa = cPessoa.EditValue
            wl_flag_marcado = True
        End If

        If rMes.Checked Then
            wn_CodMes = cMes.EditValue
            wl_flag_marcado = True
        End If

        If rRastreador.Checked Then
            wn_CodRastreador = cRastreador.EditValue
            wl_flag_marcado = True
        End If

        ' The model, manufacture-year and model-year checks return at the first failure. They run
        ' before the "at least one filter" check, so only one message is ever shown.
        If rModelo.Checked Then
            wc_Modelo = Trim(cModelo.Text)
            wl_flag_marcado = True
            If wc_Modelo = "" Then
                mensagem("Atenção!", "Informe parte da descriçao do modelo.")
                Return False
            End If
        End If

        If rAnoFabricacao.Checked Then
            wn_AnoFabricacao = cAnoFabricacao.Value
            wl_flag_marcado = True
            ' inicializa_combos sets the year editors to 0, so checking the box without entering a
            ' year fails here.
            If wn_AnoFabricacao = 0 Then
                mensagem("Atenção!", "Informe o ano de fabricação.")
                Return False
            End If
        End If

        If rAnoModelo.Checked Then
            wn_AnoModelo = cAnoModelo.Value
            wl_flag_marcado = True
            If wn_AnoModelo = 0 Then
                mensagem("Atenção!", "Informe o ano do modelo.")
                Return False
            End If
        End If

        ' Vigencia and Emissao send the flag 1 instead of a code. Their four dates are computed
        ' and sent on every call, even when these flags stay 0.
        If rVigencia.Checked Then
            wn_Eficaz = 1
            wl_flag_marcado = True
        End If

        If rEmissao.Checked Then
            wn_Emissao = 1
            wl_flag_marcado = True
        End If

        If wl_flag_marcado = False Then
            mensagem("Atenção!", "Selecione pelo menos um filtro.")
            Return False
        End If

        Dim dta1 As DateTime
        Dim dta2 As DateTime
        Dim dtb1 As DateTime
        Dim dtb2 As DateTime
        Dim wi As Integer

        ' Lists the plate endings from a_licenciamentomeses whose month matches the selected
        ' month. automovel is 1 when mesveiculo matches and caminhao is 2 when mescaminhao
        ' matches. For example, a row with mesveiculo 4 and mescaminhao 6 yields (1,0) for month
        ' 4, (0,2) for month 6 and (1,2) if both were 4.
        Dim tbmese As New DataTable("placas")
        tbmese.Columns.Add("finalplaca", GetType(String))
        tbmese.Columns.Add("automovel", GetType(Integer))
        tbmese.Columns.Add("caminhao", GetType(Integer))
        Dim drmese As DataRow

        ' Filled only when rMes is checked with a nonzero code. Otherwise the table goes to the
        ' service with its columns but no rows.
        If wn_CodMes <> 0 Then
            For wi = 0 To dsTabelas.Tables("a_licenciamentomeses").Rows.Count - 1
                drmese = dsTabelas.Tables("a_licenciamentomeses").Rows(wi)
                If drmese("mesveiculo") = wn_CodMes And drmese("mescaminhao") = wn_CodMes Then
                    tbmese.Rows.Add()
                    tbmese.Rows(tbmese.Rows.Count - 1)("finalplaca") = drmese("finalplaca")
                    tbmese.Rows(tbmese.Rows.Count - 1)("automovel") = 1
                    tbmese.Rows(tbmese.Rows.Count - 1)("caminhao") = 2
                ElseIf drmese("mesveiculo") = wn_CodMes Then
                    tbmese.Rows.Add()
                    tbmese.Rows(tbmese.Rows.Count - 1)("finalplaca") = drmese("finalplaca")
                    tbmese.Rows(tbmese.Rows.Count - 1)("automovel") = 1
                    tbmese.Rows(tbmese.Rows.Count - 1)("caminhao") = 0
                ElseIf drmese("mescaminhao") = wn_CodMes Then
                    tbmese.Rows.Add()
                    tbmese.Rows(tbmese.Rows.Count - 1)("finalplaca") = drmese("finalplaca")
                    tbmese.Rows(tbmese.Rows.Count - 1)("automovel") = 0
                    tbmese.Rows(tbmese.Rows.Count - 1)("caminhao") = 2
                End If
            Next

            ' When no plate ending matches, one row with "X" and 0/0 is added, so a month filter
            ' never reaches the service as an empty table.
            If tbmese.Rows.Count = 0 Then
                tbmese.Rows.Add()
                tbmese.Rows(0)("finalplaca") = "X"
                tbmese.Rows(tbmese.Rows.Count - 1)("automovel") = 0
                tbmese.Rows(tbmese.Rows.Count - 1)("caminhao") = 0
            End If
        End If

        tbMala.Rows.Clear()

        ' All four date pickers pass through data12, whether or not rVigencia or rEmissao is
        ' checked.
        dta1 = data12(dtInicioVig.DateTime)
        dta2 = data12(dtFinalVig.DateTime)
        dtb1 = data12(dtInicioEmissao.DateTime)
        dtb2 = data12(dtFinalEmissao.DateTime)

        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D" the call goes to webservicelocal; otherwise it goes to the
            ' SOAP client from criar_obj_web(0). Both calls take the same 19 arguments in the same
            ' order, which differs from the order the filters are read above, so any change must
            ' be made to both calls alike.
            If wc_tipoacesso = "D" Then
                tbMala = webservicelocal.frmMailItemAuto_carregar(wc_wregcliente, wn_CodTipo, wn_CodSeguradora, wn_CodProdutor, wn_CodStatus, wn_CodPessoa, rEmailCadastrado.Checked, wn_CodRastreador, tbmese, wc_Modelo, wn_AnoFabricacao, wn_AnoModelo, wn_CodStatusCliente, wn_Eficaz, dta1, dta2, wn_Emissao, dtb1, dtb2)
            Else
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                tbMala = servico.frmMailItemAuto_carregar(wc_wregcliente, wn_CodTipo, wn_CodSeguradora, wn_CodProdutor, wn_CodStatus, wn_CodPessoa, rEmailCadastrado.Checked, wn_CodRastreador, tbmese, wc_Modelo, wn_AnoFabricacao, wn_AnoModelo, wn_CodStatusCliente, wn_Eficaz, dta1, dta2, wn_Emissao, dtb1, dtb2)
            End If

            ' The waiting indicator is closed here on success and in the Catch on any exception,
            ' so it stays open on no path.
            fechar_aguardando()

            ' In this case the method returns before the binding is touched.
            If tb_Vazia(tbMala) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else

                ' cpfcnpj takes cpf when codpessoa is 1 and cnpj for any other value, both through
                ' stValido. AcceptChanges then stores these derived values as unchanged data.
                For wi = 0 To tbMala.Rows.Count - 1
                    Dim dr As DataRow = tbMala.Rows(wi)
                    If dr("codpessoa") = 1 Then
                        dr("cpfcnpj") = stValido(dr("cpf"))
                    Else
                        dr("cpfcnpj") = stValido(dr("cnpj"))
                    End If
                Next
                tbMala.AcceptChanges()

                MailitemautoBindingSource.DataSource = tbMala

                Return True

            End If

        Catch ex As Exception
            fechar_aguardando()

            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Default state: only rEmailCadastrado and rStatus are checked, and each lookup is preset to
    ''' the code in the first row of its table, so each of those tables needs at least one row. The
    ''' Vigencia range runs from today to today plus 15 days. The Emissao range uses primeiro_dia
    ''' and ultimo_dia of Today. The method always returns True.
    ''' </summary>
    Public Function inicializa_combos() As Boolean

        ' The integer values 1 and 0 convert to True and False on these Boolean properties.
        ' Enabled is also set directly, so each editor matches its checkbox even when no
        ' CheckedChanged event fires.
        rEmailCadastrado.Checked = 1

        rTipo.Checked = 0
        cTipo.Enabled = 0
        cTipo.EditValue = dsTabelas.Tables("a_tipocliente").Rows(0)("codigo")
        rStatusCliente.Checked = 0
        cStatusCliente.Enabled = 0
        cStatusCliente.EditValue = dsTabelas.Tables("a_statuscliente").Rows(0)("codigo")
        rSeguradora.Checked = 0
        cSeguradora.Enabled = 0
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0)("codigo")
        rProdutor.Checked = 0
        cProdutor.Enabled = 0
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0)("codprod")
        rStatus.Checked = 1
        cStatus.Enabled = 1
        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0)("codigo")
        rPessoa.Checked = 0
        cPessoa.Enabled = 0
        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0)("codigo")
        rMes.Checked = 0
        cMes.Enabled = 0
        cMes.EditValue = dsTabelas.Tables("a_meses").Rows(0)("codigo")
        rRastreador.Checked = 0
        cRastreador.Enabled = 0
        cRastreador.EditValue = dsTabelas.Tables("a_rastreador").Rows(0)("codigo")
        rModelo.Checked = 0
        cModelo.Enabled = 0
        cModelo.Text = ""
        rAnoFabricacao.Checked = 0
        cAnoFabricacao.Enabled = 0
        cAnoFabricacao.Value = 0
        rAnoModelo.Checked = 0
        cAnoModelo.Enabled = 0
        cAnoModelo.Value = 0

        rVigencia.Checked = 0
        dtInicioVig.DateTime = Today
        dtFinalVig.DateTime = Today.AddDays(15)
        dtInicioVig.Enabled = 0
        dtFinalVig.Enabled = 0

        rEmissao.Checked = 0
        dtInicioEmissao.DateTime = primeiro_dia(Today)
        dtFinalEmissao.DateTime = ultimo_dia(Today)
        dtInicioEmissao.Enabled = False
        dtFinalEmissao.Enabled = False

        Return True
    End Function

    ''' <summary>
    ''' Sets the lookup's Enabled to wl_val and always returns True. The handlers for the lookup
    ''' filters below call it.
    ''' </summary>
    Public Function habilita_desabilita_check(ByVal wl_val As Boolean, ByVal cCombo As LookUpEdit) As Boolean

        If wl_val Then
            cCombo.Enabled = True
        Else
            cCombo.Enabled = False
        End If

        Return True

    End Function

    Private Sub rTipo_CheckedChanged(sender As Object, e As EventArgs) Handles rTipo.CheckedChanged
        habilita_desabilita_check(rTipo.Checked, cTipo)
    End Sub

    Private Sub rStatusCliente_CheckedChanged(sender As Object, e As EventArgs) Handles rStatusCliente.CheckedChanged
        habilita_desabilita_check(rStatusCliente.Checked, cStatusCliente)
    End Sub

    Private Sub rStatus_CheckedChanged_1(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        habilita_desabilita_check(rStatus.Checked, cStatus)
    End Sub

    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        habilita_desabilita_check(rSeguradora.Checked, cSeguradora)
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        habilita_desabilita_check(rProdutor.Checked, cProdutor)
    End Sub

    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs)
        habilita_desabilita_check(rStatus.Checked, cStatus)
    End Sub

    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        habilita_desabilita_check(rPessoa.Checked, cPessoa)
    End Sub

    Private Sub rMes_CheckedChanged(sender As Object, e As EventArgs) Handles rMes.CheckedChanged
        habilita_desabilita_check(rMes.Checked, cMes)
    End Sub

    Private Sub rRastreador_CheckedChanged(sender As Object, e As EventArgs) Handles rRastreador.CheckedChanged
        habilita_desabilita_check(rRastreador.Checked, cRastreador)
    End Sub

    ''' <summary>
    ''' The model, year and date editors are not LookUpEdit controls, so their handlers set Enabled
    ''' directly instead of calling habilita_desabilita_check.
    ''' </summary>
    Private Sub rModelo_CheckedChanged(sender As Object, e As EventArgs) Handles rModelo.CheckedChanged

        cModelo.Enabled = rModelo.Checked

    End Sub

    Private Sub rAnoFabricacao_CheckedChanged(sender As Object, e As EventArgs) Handles rAnoFabricacao.CheckedChanged
        cAnoFabricacao.Enabled = rAnoFabricacao.Checked
    End Sub

    Private Sub rAnoModelo_CheckedChanged(sender As Object, e As EventArgs) Handles rAnoModelo.CheckedChanged
        cAnoModelo.Enabled = rAnoModelo.Checked
    End Sub

    Private Sub rVigencia_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia.CheckedChanged

        If rVigencia.Checked Then
            dtInicioVig.Enabled = True
            dtFinalVig.Enabled = True
        Else
            dtInicioVig.Enabled = False
            dtFinalVig.Enabled = False
        End If

    End Sub

    Private Sub rEmissao_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao.CheckedChanged

        If rEmissao.Checked Then
            dtInicioEmissao.Enabled = True
            dtFinalEmissao.Enabled = True
        Else
            dtInicioEmissao.Enabled = False
            dtFinalEmissao.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Checks the count first, so the dialog never opens when no marked row has an e-mail. The
    ''' number counted here is the same number of rows popular_tabela_envio adds, because both apply
    ''' the same test.
    ''' </summary>
    Private Sub navEnviar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviar.LinkClicked

        Dim wn_flag_enviar As Integer
        wn_flag_enviar = verifica_marcados_envio()
        If wn_flag_enviar = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para enviar para Central de E-mails. O cliente deve ter e-mail cadastrado para que o envio seja feito.")
            Exit Sub
        End If

        ' confirma is reset before the modal dialog, so closing the dialog without confirming
        ' leaves it False and cancels the send. The list of selected fields is also cleared so it
        ' cannot carry over from an earlier send; after the dialog it decides the HTML body of
        ' each e-mail.
        stMail.confirma = False
        stMail.cod_localseleciona = 4
        stMail.exibirassinatura = False
        stMail.exibircabecalho = True

        DsMail.campos_selecionados.Rows.Clear()

        frmMailRemetenteTexto.ShowDialog()

        If stMail.confirma = False Then
            Exit Sub
        End If

        ' The prompt shows the count from verifica_marcados_envio and stMail.textotitulo.
        If confirma("Envio Central", "Confirma envio de " & wn_flag_enviar & " e-mail(s) para a Central de E-mails ?" & vbCrLf & "Mensagem: " & stMail.textotitulo & ".", True) = False Then Exit Sub

        ' Holds one row per e-mail, filled by popular_tabela_envio and sent whole to
        ' CadastrarCentralEmail.
        Dim tbEnvio As New DataTable("envio")

        Dim wfuncoes As Integer

        tbEnvio.Columns.Add("cod_tipo", GetType(Integer))
        tbEnvio.Columns.Add("cod_texto", GetType(Integer))
        tbEnvio.Columns.Add("cod_cliente", GetType(Integer))
        tbEnvio.Columns.Add("cod_proposta", GetType(Integer))
        tbEnvio.Columns.Add("cod_item", GetType(Integer))

        tbEnvio.Columns.Add("destinatario", GetType(String))
        tbEnvio.Columns.Add("copia", GetType(String))

        tbEnvio.Columns.Add("cod_produtor", GetType(Integer))
        tbEnvio.Columns.Add("htm", GetType(String))

        popular_tabela_envio(tbEnvio)

        tbEnvio.AcceptChanges()

        ' Any exception on either path sets this to False. The exception text is discarded and a
        ' generic connection message is shown in its place.
        Dim wl_funcao_webservice As Boolean
        wl_funcao_webservice = True

        Dim tbRet As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()

                tbRet = webservicelocal.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, wfuncoes, tbEnvio)

            Catch ex As System.Exception
                wl_funcao_webservice = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                tbRet = servico.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, wfuncoes, tbEnvio)
            Catch ex As System.Exception
                wl_funcao_webservice = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wl_funcao_webservice = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Only the first returned row is read. When vf is False its mensagem text is shown as the
        ' error; otherwise a success notice is shown.
        If tbRet.Rows(0)("vf") = False Then
            erro_comum(tbRet.Rows(0)("mensagem"))
        Else
            mensagem("Atencão!", "E-mail cadastrados na Central de E-mail. Utilize a Central de E-mails para o envio.")
        End If

        Exit Sub
    End Sub

    ''' <summary>
    ''' Adds a row only when ok is True and email_cliente is neither null nor empty. cod_produtor is
    ''' the code found in produtores with find_dataset_int("corretora", "codprod", 1) when
    ''' stMail.tiporemetente is 1, and the row's own cod_produtor otherwise. Always returns True.
    ''' </summary>
    Function popular_tabela_envio(ByVal tbEnvio As DataTable) As Boolean
        Dim wn_codprod_corretorra As Integer
        wn_codprod_corretorra = find_dataset_int(dsTabelas.Tables("produtores"), "corretora", "codprod", 1)

        For wi = 0 To tbMala.Rows.Count - 1

            If tbMala.Rows(wi)("ok") = True Then
                If IsDBNull(tbMala.Rows(wi)("email_cliente")) = False Then
                    If tbMala.Rows(wi)("email_cliente") <> "" Then
                        tbEnvio.Rows.Add()
                        With tbEnvio.Rows(tbEnvio.Rows.Count - 1)
                            .Item("cod_tipo") = stMail.cod_tipo
                            .Item("cod_texto") = stMail.cod_texto
                            .Item("cod_cliente") = tbMala.Rows(wi)("clientes_codcli")
                            .Item("cod_proposta") = tbMala.Rows(wi)("proposta_chave")
                            .Item("cod_item") = tbMala.Rows(wi)("chaveitem")
                            ' The recipient goes through my_trim, and copia is always empty.
                            .Item("destinatario") = my_trim(tbMala.Rows(wi)("email_cliente"))
                            .Item("copia") = ""
                            If stMail.tiporemetente = 1 Then
                                .Item("cod_produtor") = wn_codprod_corretorra
                            Else
                                .Item("cod_produtor") = tbMala.Rows(wi)("cod_produtor")
                            End If
                            ' The body is built from the same tbMala index, so each e-mail carries
                            ' the field values of its own row.
                            .Item("htm") = monta_campos_selecionados(wi)
                        End With

                    End If
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Builds the HTML fragment for one tbMala row by walking DsMail.campos_selecionados in order.
    ''' Each code from 401 to 407 appends one labelled line, and any other code adds nothing. For
    ''' example, codes 402 then 404 give "SEGURO: …&lt;br&gt;NÚMERO DA APÓLICE: …&lt;br&gt;". A code
    ''' listed twice is appended twice.
    ''' </summary>
    Function monta_campos_selecionados(ByVal wn_incidicemala As Integer) As String
        Dim stCampos As String = ""

        For wi = 0 To DsMail.campos_selecionados.Rows.Count - 1
            Dim dr As DataRow = DsMail.campos_selecionados.Rows(wi)
            Select Case dr("codigo")
                Case Is = 401
                    ' Uses apelidocliente when it is not blank after Trim, otherwise nome. The
                    ' name is bold and ends with a line break and CRLF.
                    If Trim(tbMala.Rows(wn_incidicemala)("apelidocliente")) <> "" Then
                        stCampos = stCampos + "<b>" & tbMala.Rows(wn_incidicemala)("apelidocliente") & "</b><br>" & vbCrLf
                    Else
                        stCampos = stCampos + "<b>" & tbMala.Rows(wn_incidicemala)("nome") & "</b><br>" & vbCrLf
                    End If
                Case Is = 402
                    stCampos = stCampos + "SEGURO: " & tbMala.Rows(wn_incidicemala)("descricaoseguro") & "<br>"
                Case Is = 403
                    ' Turns cod_seguradora into its descricao through the seguradoras table.
                    stCampos = stCampos + "SEGURADORA: " & find_dataset(dsTabelas.Tables("seguradoras"), "codigo", "descricao", tbMala.Rows(wn_incidicemala)("cod_seguradora")) & "<br>"
                Case Is = 404
                    stCampos = stCampos + "NÚMERO DA APÓLICE: " & tbMala.Rows(wn_incidicemala)("napolice") & "<br>"
                Case Is = 405
                    ' Skips the plate when it is null, blank, or a single "-".
                    If Not IsDBNull(tbMala.Rows(wn_incidicemala)("placa")) Then
                        If Trim(tbMala.Rows(wn_incidicemala)("placa")) <> "" Then
                            If Trim(tbMala.Rows(wn_incidicemala)("placa")) <> "-" Then
                                stCampos = stCampos + "PLACA: " & tbMala.Rows(wn_incidicemala)("placa") & "<br>"
                            End If
                        End If
                    End If
                Case Is = 406
                    ' Both dates go through format_data.
                    stCampos = stCampos + "FINAL DE VIGÊNCIA: " & format_data(tbMala.Rows(wn_incidicemala)("dtfinalvig")) & "<br>"
                Case Is = 407
                    stCampos = stCampos + "DATA DE EMISSÃO: " & format_data(tbMala.Rows(wn_incidicemala)("dtemissao")) & "<br>"
            End Select
        Next

        Return stCampos
    End Function

    ''' <summary>
    ''' Counts the rows whose ok is True and whose email_cliente is neither null nor empty. An empty
    ''' tbMala gives 0, which navEnviar treats as "nothing to send".
    ''' </summary>
    Function verifica_marcados_envio() As Integer
        Dim tinha As Integer = 0
        Dim wi As Integer
        For wi = 0 To tbMala.Rows.Count - 1
            Dim dr As DataRow = tbMala.Rows(wi)
            If dr("ok") = True Then
                If IsDBNull(dr("email_cliente")) = False Then
                    If dr("email_cliente") <> "" Then
                        tinha = tinha + 1
                    End If
                End If
            End If
        Next
        Return tinha
    End Function

    ''' <summary>
    ''' Marks only rows that have an e-mail. Rows without one keep their current ok value, and
    ''' AcceptChanges stores the result as unchanged.
    ''' </summary>
    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        For wi = 0 To tbMala.Rows.Count - 1
            Dim dr As DataRow = tbMala.Rows(wi)
            If IsDBNull(dr("email_cliente")) = False Then
                If dr("email_cliente") <> "" Then
                    dr("ok") = True
                End If
            End If
        Next
        tbMala.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Clears ok on every row, whether or not it has an e-mail.
    ''' </summary>
    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        For wi = 0 To tbMala.Rows.Count - 1
            Dim dr As DataRow = tbMala.Rows(wi)
            dr("ok") = False
        Next
        tbMala.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Collects every address in tbMala whether or not the row is marked, each followed by ";" and
    ''' CRLF, into stMail.listaemail before frmListaEmail is shown modally.
    ''' </summary>
    Private Sub navCopiar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiar.LinkClicked
        stMail.listaemail = ""
        For wi = 0 To tbMala.Rows.Count - 1
            Dim dr As DataRow = tbMala.Rows(wi)
            If IsDBNull(dr("email_cliente")) = False Then
                If dr("email_cliente") <> "" Then
                    stMail.listaemail = stMail.listaemail & dr("email_cliente") & ";" & vbCrLf
                End If
            End If
        Next
        frmListaEmail.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prints GridControl1/GridView1 through botao_imprimir under the title "Listagem de E-mail".
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Listagem de E-mail", True)
    End Sub

    ''' <summary>
    ''' Closes the form by disposing it through MyBase.Dispose.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        MyBase.Dispose()
    End Sub


End Class
