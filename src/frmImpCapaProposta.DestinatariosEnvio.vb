' Builds a filtered address list from the server, lets the user mark rows, and either sends the
' marked addresses to the Central de Impressão or prints letters for them. carrega_dataset loads
' every lookup table into dsTabelas in one request. inicializa_combos reads those tables, so it
' must run after a successful load. navFiltrar validates the extra-field filter, then
' carrega_destinatarios turns the checked filters into codes and replaces tbMala with the server's
' reply. The mark, send and letter handlers all work on tbMala's "ok" column. Every server call
' goes to webservicelocal when wc_tipoacesso is "D", and otherwise to a SOAP client from
' criar_obj_web(0).
Partial Public Class frmImpCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Queues one request per lookup table in tbapoio and fetches them all in a single server call.
    ''' Returns False if the reply has no tables or anything throws, and True once every binding
    ''' source points at its table by name. A table missing from the reply leaves its source bound
    ''' to Nothing.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim tbapoio As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tbapoio, "parametros", "parametros", "nome,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep,fones,email,website,logo_imp", "", 0, "", 0, "chave")
        inserir_pedido_select(tbapoio, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbapoio, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbapoio, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbapoio, "produtores", "produtores", "codprod,nome,email,corretora,fones,email,nomeemail", "", 0, "", 0, "codprod")
        inserir_pedido_select(tbapoio, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbapoio, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbapoio, "a_camposcapa", "a_camposcapa", "*", "", 0, "", 0, "ordem")
        inserir_pedido_select(tbapoio, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbapoio, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbapoio, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(tbapoio, "a_statuscliente", "a_statuscliente", "*", "", 0, "", 0, "codigo")
        ' Both holders are emptied before the request, so a failed load leaves no stale lookup
        ' data or previous results behind.
        dsTabelas.Tables.Clear()
        tbMala.Clear()
        Try
            exibir_aguardando()
            ' Both branches make the same call; only the transport differs by access type.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tbapoio)
            Else
                Dim wclocal As New webSyteLio.ServiceSoapClient
                wclocal = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsTabelas = wclocal.carrega_lista_tabelas(wc_wregcliente, tbapoio)
            End If
            fechar_aguardando()
            ' A reply that is an empty DataSet is reported as a failure separately from an
            ' exception.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                AtipoclienteBindingSource.DataSource = dsTabelas.Tables("a_tipocliente")
                RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
                SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
                ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
                AstatuspropostaBindingSource.DataSource = dsTabelas.Tables("a_statusproposta")
                ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")
                AcamposcapaBindingSource.DataSource = dsTabelas.Tables("a_camposcapa")
                AsexoBindingSource.DataSource = dsTabelas.Tables("a_sexo")
                AtipopropostaBindingSource.DataSource = dsTabelas.Tables("a_tipoproposta")
                SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")
                AstatusclienteBindingSource.DataSource = dsTabelas.Tables("a_statuscliente")
            End If
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The extra-field checks only run while rExtra is enabled, which inicializa_combos allows only
    ''' when a_camposcapa has rows.
    ''' </summary>
    Private Sub navFiltrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        If rExtra.Enabled = True Then
            ' With both the ramo and extra-field filters on, a field must be selected (ItemIndex 0
            ' or more). The a_camposcapa row at that index must also have a codramo equal to the
            ' chosen ramo code; for example, ramo 5 with a field whose codramo is 7 is rejected.
            If rRamo.Checked = True And rExtra.Checked = True Then
                If cCampos.ItemIndex < 0 Then
                    mensagem("Atenção!", "Selecione o Campo Extra.")
                    Exit Sub
                End If
                If cRamo.EditValue <> dsTabelas.Tables("a_camposcapa").Rows(cCampos.ItemIndex).Item("codramo") Then
                    mensagem("Atenção!", "O Campo Extra " & cCampos.Text & " não pertence ao ramo " & cRamo.Text & ".")
                    Exit Sub
                End If
            End If
            ' Text-type fields must have non-empty content. The box is trimmed in place, so
            ' carrega_destinatarios sends the trimmed text. Date-type fields are not checked here.
            If rExtra.Checked = True Then
                If fraCampoTexto.Visible = True Then
                    tCampos.Text = Trim(tCampos.Text)
                    If tCampos.Text = "" Then
                        mensagem("Atenção!", "Informe o conteúdo para o Campo Extra.")
                        Exit Sub
                    End If
                End If
            End If
        End If
        carrega_destinatarios()
    End Sub

    ''' <summary>
    ''' Turns each checked filter into a parameter, where 0 means not filtered, and calls
    ''' frmImpCapaProposta_carregar. The returned table is bound to the grid. Returns False when no
    ''' filter is checked, when the reply is empty or on an exception. Example: rRamo checked on
    ''' code 5 sends wn_codramo = 5; unchecked, it sends 0.
    ''' </summary>
    Function carrega_destinatarios() As Boolean
        Dim wn_codtipo As Integer = 0
        Dim wn_codigovigencia As Integer = 0
        Dim wn_codigoemissao As Integer = 0
        Dim wn_codramo As Integer = 0
        Dim wn_codseguradora As Integer = 0
        Dim wn_codprodutor As Integer = 0
        Dim wn_codstatus As Integer = 0
        Dim wn_codpessoa As Integer = 0
        Dim wn_campoextra As Integer = 0
        Dim ws_conteudoextra As String = ""
        Dim wn_inicio As Date = Today
        Dim wn_final As Date = Today
        Dim wn_codstatuscliente As Integer = 0
        Dim wn_codtemramo As Integer = 0
        Dim wn_codigocontrole As Integer = 0
        Dim wl_algum_filtro As Boolean = False

        ' Combo filters send the selected code. The vigência and emissão filters only send a flag
        ' of 1, because their date ranges are passed on every call.
        If rTipo.Checked = True Then
            wn_codtipo = cTipo.EditValue
            wl_algum_filtro = True
        End If
        If rStatusCliente.Checked = True Then
            wn_codstatuscliente = cStatusCliente.EditValue
            wl_algum_filtro = True
        End If
        If rVigencia.Checked = True Then
            wn_codigovigencia = 1
            wl_algum_filtro = True
        End If
        If rEmissao.Checked = True Then
            wn_codigoemissao = 1
            wl_algum_filtro = True
        End If
        If rRamo.Checked = True Then
            wn_codramo = cRamo.EditValue
            wl_algum_filtro = True
        End If
        If rSeguradora.Checked = True Then
            wn_codseguradora = cSeguradora.EditValue
            wl_algum_filtro = True
        End If
        If rProdutor.Checked = True Then
            wn_codprodutor = cProdutor.EditValue
            wl_algum_filtro = True
        End If
        If rStatus.Checked = True Then
            wn_codstatus = cStatus.EditValue
            wl_algum_filtro = True
        End If
        If rPessoa.Checked = True Then
            wn_codpessoa = cPessoa.EditValue
            wl_algum_filtro = True
        End If
        ' Mode 1 sends the typed text, and mode 2 sends the dtInicioCampo/dtFinalCampo range. When
        ' the extra filter is off, the mode stays 0 and wn_inicio/wn_final stay at Today.
        If rExtra.Checked = True Then
            If fraCampoTexto.Visible = True Then
                wn_campoextra = 1
                ws_conteudoextra = tCampos.Text
            Else
                wn_campoextra = 2
                wn_inicio = dtInicioCampo.DateTime
                wn_final = dtFinalCampo.DateTime
            End If
            wl_algum_filtro = True
        End If
        ' This filter only sets the flag; its own range, dInicioInicio/dInicioFinal, is passed to
        ' the service without going through data12.
        If rInicioVigencia.Checked = True Then
            wn_codigocontrole = 1
            wl_algum_filtro = True
        End If
        If rTemRamo.Checked = True Then
            wn_codtemramo = cTemRamo.EditValue
            wl_algum_filtro = True
        End If

        ' Rows are cleared only after at least one filter is found, so a rejected request leaves
        ' the previous results in the grid.
        If wl_algum_filtro = False Then
            mensagem("Atenção!", "Selecione pelo menos um filtro.")
            Return False
        Else
            tbMala.Rows.Clear()
        End If

        ' These four ranges and the extra-field dates all pass through data12 before the call.
        Dim wk_vig_ini As Date = data12(dtInicioVig.DateTime)
        Dim wk_vig_fin As Date = data12(dtFinalVig.DateTime)
        Dim wk_emi_ini As Date = data12(dtInicioEmissao.DateTime)
        Dim wk_emi_fin As Date = data12(dtFinalEmissao.DateTime)

        wn_inicio = data12(wn_inicio)
        wn_final = data12(wn_final)

        ' Parameter order must match the service signature, and both branches pass the same list.
        ' rEnderecoCadastrado and rApenasSemEmail go as Booleans, and optEmitido as an Integer via
        ' CInt.
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbMala = webservicelocal.frmImpCapaProposta_carregar(wc_wregcliente, wn_codtipo, wn_codigovigencia, wk_vig_ini, wk_vig_fin, wn_codigoemissao, wk_emi_ini, wk_emi_fin, wn_codramo, wn_codseguradora, wn_codprodutor, wn_codstatus, wn_codpessoa,
                                                                        wn_campoextra, ws_conteudoextra, wn_inicio, wn_final, rEnderecoCadastrado.Checked, CInt(optEmitido.EditValue), wn_codstatuscliente, rApenasSemEmail.Checked, wn_codigocontrole, dInicioInicio.DateTime, dInicioFinal.DateTime, wn_codtemramo)
            Else
                Dim wclocal As New webSyteLio.ServiceSoapClient
                wclocal = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                tbMala = wclocal.frmImpCapaProposta_carregar(wc_wregcliente, wn_codtipo, wn_codigovigencia, wk_vig_ini, wk_vig_fin, wn_codigoemissao, wk_emi_ini, wk_emi_fin, wn_codramo, wn_codseguradora, wn_codprodutor, wn_codstatus, wn_codpessoa,
                                                                        wn_campoextra, ws_conteudoextra, wn_inicio, wn_final, rEnderecoCadastrado.Checked, CInt(optEmitido.EditValue), wn_codstatuscliente, rApenasSemEmail.Checked, wn_codigocontrole, dInicioInicio.DateTime, dInicioFinal.DateTime, wn_codtemramo)
            End If
            fechar_aguardando()
            ' An empty reply, as judged by tb_Vazia, returns False without rebinding
            ' MailcapaBindingSource.
            If tb_Vazia(tbMala) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                MailcapaBindingSource.DataSource = tbMala
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resets all filters to defaults: only vigência (today to 15 days ahead) and proposta status
    ''' start checked. It reads Rows(0) of several lookup tables, so carrega_dataset must have
    ''' succeeded and each of those tables needs a row. Enabled is set explicitly because assigning
    ''' an unchanged Checked value raises no CheckedChanged.
    ''' </summary>
    Public Function inicializa_combos() As Boolean
        rEnderecoCadastrado.Checked = True

        rTipo.Checked = False
        cTipo.Enabled = False
        cTipo.EditValue = dsTabelas.Tables("a_tipocliente").Rows(0)("codigo")

        rStatusCliente.Checked = False
        cStatusCliente.Enabled = False
        cStatusCliente.EditValue = dsTabelas.Tables("a_statuscliente").Rows(0)("codigo")

        rVigencia.Checked = True
        dtInicioVig.DateTime = Today
        dtFinalVig.DateTime = Today.AddDays(15)
        dtInicioVig.Enabled = True
        dtFinalVig.Enabled = True

        rEmissao.Checked = False
        dtInicioEmissao.DateTime = primeiro_dia(Today)
        dtFinalEmissao.DateTime = ultimo_dia(Today)
        dtInicioEmissao.Enabled = False
        dtFinalEmissao.Enabled = False

        rRamo.Checked = False
        cRamo.Enabled = False
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0)("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0)("codigo")

        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0)("codprod")

        rStatus.Checked = True
        cStatus.Enabled = True
        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0)("codigo")

        ' The emitido option is reset to 0; carrega_destinatarios sends it as an Integer.
        optEmitido.EditValue = 0

        rPessoa.Checked = False
        cPessoa.Enabled = False
        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0)("codigo")

        rExtra.Checked = False
        cCampos.Enabled = False
        fraCampoTexto.Visible = False
        fraCampoData.Visible = False
        ' An empty a_camposcapa disables the extra option. That keeps rExtra_CheckedChanged from
        ' reading Rows(0) of an empty table and switches off the navFiltrar checks.
        If dsTabelas.Tables("a_camposcapa").Rows.Count = 0 Then
            rExtra.Enabled = False
        Else
            rExtra.Enabled = True
        End If

        rApenasSemEmail.Checked = False
        rInicioVigencia.Checked = False
        dInicioInicio.DateTime = primeiro_dia(Today)
        dInicioFinal.DateTime = ultimo_dia(Today)
        dInicioInicio.Enabled = False
        dInicioFinal.Enabled = False

        rTemRamo.Checked = False
        cTemRamo.Enabled = False
        cTemRamo.EditValue = dsTabelas.Tables("ramos").Rows(0)("codigo")


        Return True
    End Function

    ''' <summary>
    ''' Enables the combo exactly when the check is on. The returned True is not used by the
    ''' handlers below.
    ''' </summary>
    Function habilita_desabilita_check(ByVal wl_val As Boolean, ByVal cCombo As DevExpress.XtraEditors.LookUpEdit) As Boolean
        If wl_val = True Then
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
    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        habilita_desabilita_check(rRamo.Checked, cRamo)
    End Sub

    Private Sub rTemRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rTemRamo.CheckedChanged
        habilita_desabilita_check(rTemRamo.Checked, cTemRamo)
    End Sub

    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        habilita_desabilita_check(rSeguradora.Checked, cSeguradora)
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        habilita_desabilita_check(rProdutor.Checked, cProdutor)
    End Sub

    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        habilita_desabilita_check(rStatus.Checked, cStatus)
    End Sub

    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        habilita_desabilita_check(rPessoa.Checked, cPessoa)
    End Sub

    ''' <summary>
    ''' Turning the filter on selects the first a_camposcapa row. Turning it off sets EditValue to
    ''' -1, which cCampos_EditValueChanged takes as "none" and uses to hide both frames.
    ''' </summary>
    Private Sub rExtra_CheckedChanged(sender As Object, e As EventArgs) Handles rExtra.CheckedChanged
        habilita_desabilita_check(rExtra.Checked, cCampos)
        If rExtra.Checked = True Then
            cCampos.EditValue = dsTabelas.Tables("a_camposcapa").Rows(0)("codigo")
            ' Showing the frame for row 0 here keeps the frames in step with the selection without
            ' relying on EditValueChanged.
            mostrar_frames_campo_extra(0)
        Else
            cCampos.EditValue = -1
        End If

    End Sub

    ''' <summary>
    ''' The vigência date pickers follow the check, so they are editable only while that filter will
    ''' be sent.
    ''' </summary>
    Private Sub rVigencia_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia.CheckedChanged
        If rVigencia.Checked = True Then
            dtInicioVig.Enabled = True
            dtFinalVig.Enabled = True
        Else
            dtInicioVig.Enabled = False
            dtFinalVig.Enabled = False
        End If
    End Sub

    Private Sub rEmissao_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao.CheckedChanged
        If rEmissao.Checked = True Then
            dtInicioEmissao.Enabled = True
            dtFinalEmissao.Enabled = True
        Else
            dtInicioEmissao.Enabled = False
            dtFinalEmissao.Enabled = False
        End If
    End Sub

    Private Sub rInicioVigencia_CheckedChanged(sender As Object, e As EventArgs) Handles rInicioVigencia.CheckedChanged
        If rInicioVigencia.Checked = True Then
            dInicioInicio.Enabled = True
            dInicioFinal.Enabled = True
        Else
            dInicioInicio.Enabled = False
            dInicioFinal.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A negative value, such as the -1 set when the extra filter is turned off, hides both frames.
    ''' Any other value shows the frame for the selected row index.
    ''' </summary>
    Private Sub cCampos_EditValueChanged(sender As Object, e As EventArgs) Handles cCampos.EditValueChanged
        If cCampos.EditValue >= 0 Then
            mostrar_frames_campo_extra(cCampos.ItemIndex)
        Else
            fraCampoTexto.Visible = False
            fraCampoData.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' codtipo 1 shows the text frame and clears the text; any other codtipo shows the date frame,
    ''' reset from primeiro_dia and ultimo_dia of Today. The visible frame decides which mode
    ''' carrega_destinatarios sends: 1 for text, 2 for dates.
    ''' </summary>
    Function mostrar_frames_campo_extra(ByVal wn_indice As Integer) As Boolean
        If dsTabelas.Tables("a_camposcapa").Rows(wn_indice)("codtipo") = 1 Then
            fraCampoTexto.Visible = True
            fraCampoData.Visible = False
            tCampos.Text = ""
        Else
            fraCampoTexto.Visible = False
            fraCampoData.Visible = True
            dtInicioCampo.DateTime = primeiro_dia(Today)
            dtFinalCampo.DateTime = ultimo_dia(Today)
        End If
        Return True
    End Function

    ''' <summary>
    ''' The count uses the same rules as popular_tabela_envio, so the number in the confirmation
    ''' equals the rows actually sent.
    ''' </summary>
    Private Sub navEnviar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviar.LinkClicked
        Dim wn_qtde As Integer = 0
        wn_qtde = verifica_marcados_envio()
        If wn_qtde = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para enviar para Central de Impressão. O cliente deve ter endereço cadastrado para que o envio seja feito.")
            Exit Sub
        End If
        If confirma("Envio Central", "Confirma envio de " & wn_qtde & " endereço(s) para a Central de Impressão ?", True) = False Then
            Exit Sub
        End If

        ' The column names must match the ones popular_tabela_envio fills by name.
        Dim tbEnvio As New DataTable("envio")
        tbEnvio.Columns.Add("nome", GetType(System.String))
        tbEnvio.Columns.Add("endereco", GetType(System.String))
        tbEnvio.Columns.Add("bairro", GetType(System.String))
        tbEnvio.Columns.Add("cidade", GetType(System.String))
        tbEnvio.Columns.Add("estado", GetType(System.String))
        tbEnvio.Columns.Add("cep", GetType(System.String))

        popular_tabela_envio(tbEnvio)
        tbEnvio.AcceptChanges()

        ' Exceptions from either transport are swallowed and only clear wl_conectou; Finally
        ' closes the waiting indicator on both paths.
        Dim wl_conectou As Boolean = True
        Dim tbretorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbretorno = webservicelocal.CadastrarCentralImpressao(wc_wregcliente, tbEnvio)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wclocal As New webSyteLio.ServiceSoapClient
                wclocal = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                tbretorno = wclocal.CadastrarCentralImpressao(wc_wregcliente, tbEnvio)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_conectou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The reply's first row carries a "vf" success flag and a "mensagem" text that is
            ' shown when the flag is False.
            If tbretorno.Rows(0)("vf") = False Then
                erro_comum(CStr(tbretorno.Rows(0)("mensagem")))
            Else
                mensagem("Atencão!", "Endereços cadastrados na Central de Impressão.")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the name and address columns of each row whose "ok" is True and whose "endereco" is
    ''' neither DBNull nor empty. Example: three marked rows, one with an empty address, give two
    ''' envio rows. Each row is added blank, then filled through the last index.
    ''' </summary>
    Function popular_tabela_envio(ByVal tbEnvio As DataTable) As Boolean
        Dim wn_i As Integer = 0
        For wn_i = 0 To tbMala.Rows.Count - 1
            If tbMala.Rows(wn_i)("ok") = True Then
                If Not IsDBNull(tbMala.Rows(wn_i)("endereco")) Then
                    If tbMala.Rows(wn_i)("endereco") <> "" Then
                        tbEnvio.Rows.Add()
                        With tbEnvio.Rows(tbEnvio.Rows.Count - 1)
                            .Item("nome") = tbMala.Rows(wn_i)("nome")
                            .Item("endereco") = tbMala.Rows(wn_i)("endereco")
                            .Item("bairro") = tbMala.Rows(wn_i)("bairro")
                            .Item("cidade") = tbMala.Rows(wn_i)("cidade")
                            .Item("estado") = tbMala.Rows(wn_i)("estado")
                            .Item("cep") = tbMala.Rows(wn_i)("cep")
                        End With
                    End If
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Uses the same three conditions as popular_tabela_envio. The nested Ifs make sure the string
    ''' comparison only ever sees non-null addresses.
    ''' </summary>
    Function verifica_marcados_envio() As Integer
        Dim wn_i As Integer = 0
        Dim wn_retorno As Integer = 0
        For wn_i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wn_i)
                If .Item("ok") = True Then
                    If Not IsDBNull(.Item("endereco")) Then
                        If .Item("endereco") <> "" Then
                            wn_retorno = wn_retorno + 1
                        End If
                    End If
                End If
            End With
        Next
        Return wn_retorno
    End Function

    ''' <summary>
    ''' Letters only need the "ok" mark, not an address, so this count can exceed
    ''' verifica_marcados_envio. Example: four marked rows, one without an address, give 4 here and
    ''' 3 there.
    ''' </summary>
    Function verifica_marcados_carta() As Integer
        Dim wn_i As Integer = 0
        Dim wn_retorno As Integer = 0
        For wn_i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wn_i)
                If .Item("ok") = True Then
                    wn_retorno = wn_retorno + 1
                End If
            End With
        Next
        Return wn_retorno
    End Function

    ''' <summary>
    ''' Marks only rows that have a non-empty address, matching the send rule. AcceptChanges then
    ''' commits the edits so the rows are not left as Modified.
    ''' </summary>
    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        Dim wn_i As Integer = 0
        For wn_i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wn_i)
                If Not IsDBNull(.Item("endereco")) Then
                    If .Item("endereco") <> "" Then
                        .Item("ok") = True
                    End If
                End If
            End With
        Next
        tbMala.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Clears the mark on every row, whatever its address.
    ''' </summary>
    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        Dim wn_i As Integer = 0
        For wn_i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wn_i)
                .Item("ok") = False
            End With
        Next
        tbMala.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Sets the shared stMail options before showing frmMailRemetenteTexto modally. The flow
    ''' continues only if stMail.confirma is True afterwards, and campos_selecionados is cleared
    ''' first so only rows added after this point are used.
    ''' </summary>
    Private Sub navCarta_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarta.LinkClicked
        Dim wn_qtde As Integer = 0
        wn_qtde = verifica_marcados_carta()
        If wn_qtde = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para Impressão.")
            Exit Sub
        End If
        stMail.confirma = False
        stMail.cod_localseleciona = 3
        stMail.exibirassinatura = True
        stMail.exibircabecalho = True

        DsMail.campos_selecionados.Rows.Clear()
        My.Forms.frmMailRemetenteTexto.ShowDialog()

        If stMail.confirma = False Then
            Exit Sub
        End If

        ' Passes all of tbMala, several lookup tables, the selected fields and stMail.datacarta;
        ' tbPropostas is a new empty table.
        Dim tbPropostas As New DataTable
        gerar_cartas_impressas(tbMala, dsTabelas.Tables("parametros"), dsTabelas.Tables("produtores"), DsMail.campos_selecionados, dsTabelas.Tables("seguradoras"), dsTabelas.Tables("ramos"), tbPropostas, "cod_produtor", stMail.datacarta)

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as shown, under the title "Listagem de Endereços".
        botao_imprimir(GridControl1, GridView1, "Listagem de Endereços", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Layouts are saved and removed under the form's Name, so both buttons act on the same stored
    ''' layout.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    ''' <summary>
    ''' Each group's custom button passes that group's pair of date editors to aciona_data_completa:
    ''' vigência here, then emissão and início de vigência below.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(dtInicioVig, dtFinalVig)
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        aciona_data_completa(dtInicioEmissao, dtFinalEmissao)
    End Sub

    Private Sub GroupControl12_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl12.CustomButtonClick
        aciona_data_completa(dInicioInicio, dInicioFinal)
    End Sub

End Class
