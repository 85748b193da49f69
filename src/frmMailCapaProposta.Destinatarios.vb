' Builds a list of proposal recipients from filter controls, lets the user mark rows, and sends
' the marked rows with an e-mail to an e-mail queue service (the "Central de E-mails").
' carrega_destinatarios turns each checked filter into a service parameter, calls the service
' either through webservicelocal or through a SOAP client depending on the access mode, and binds
' the returned table tbMala to the grid. The CheckedChanged handlers keep each filter's editor
' enabled only while its check is on, and inicializa_combos sets the starting state from lookup
' tables in dsTabelas. navEnviar_LinkClicked then counts the marked rows, collects the sender and
' text through a dialog, builds the send table with popular_tabela_envio and
' monta_campos_selecionados, and posts it. tbMala is the state that every grid action shares.
Imports DevExpress.XtraEditors
Imports System.Data
Imports SyteLio.dsContab
Imports SyteLio.dsMail
Imports SyteLio.webSyteLio

Partial Public Class frmMailCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False without querying when no filter is checked, when the result is empty, or on
    ''' any exception, and returns True once results are bound. The parameters for unchecked filters
    ''' keep the zero defaults set below.
    ''' </summary>
    Public Function carrega_destinatarios() As Boolean
        Dim wn_tipocliente, wn_indice, wn_campovigencia, wn_campoemissao _
        , wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa _
        , wn_tipocampo, wn_statuscliente As Integer

        ' Stays empty unless the extra-field filter is used in text mode.
        Dim ws_codcampo As String = ""

        ' These stay as today's date unless the extra-field filter is used in date mode.
        Dim wd_inicio As Date = Today
        Dim wd_final As Date = Today
        wn_statuscliente = 0

        wn_tipocliente = 0
        wn_campovigencia = 0
        wn_campoemissao = 0

        wn_ramo = 0
        wn_seguradora = 0
        wn_produtor = 0
        wn_status = 0
        wn_pessoa = 0
        wn_tipocampo = 0

        Dim wl_filtros As Boolean = False

        If rTipo.Checked Then

            wn_tipocliente = cTipo.EditValue
            wl_filtros = True

        End If

        If rStatusCliente.Checked Then

            wn_statuscliente = cStatusCliente.EditValue
            wl_filtros = True

        End If

        ' Vigência and Emissão only send a flag of 1. Their date ranges are read from the date
        ' pickers further down whether or not the flag is on.
        If rVigencia.Checked Then

            wn_campovigencia = 1
            wl_filtros = True

        End If

        If rEmissao.Checked Then

            wn_campoemissao = 1
            wl_filtros = True

        End If

        If rRamo.Checked Then

            wn_ramo = cRamo.EditValue
            wl_filtros = True

        End If

        If rSeguradora.Checked Then

            wn_seguradora = cSeguradora.EditValue
            wl_filtros = True

        End If

        If rProdutor.Checked Then

            wn_produtor = cProdutor.EditValue
            wl_filtros = True

        End If

        If rStatus.Checked Then

            wn_status = cStatus.EditValue
            wl_filtros = True

        End If

        If rPessoa.Checked Then

            wn_pessoa = cPessoa.EditValue
            wl_filtros = True

        End If

        ' The mode comes from which frame is visible. A visible text frame gives type 1 with the
        ' typed text; otherwise it is type 2 with the date range. mostrar_frames_campo_extra sets
        ' that visibility from the selected field's codtipo.
        If rExtra.Checked Then

            If fraCampoTexto.Visible Then

                wn_tipocampo = 1 'valor fixo valor exato
                ws_codcampo = tCampos.Text

            Else

                wn_tipocampo = 2
                wd_inicio = dtInicioCampo.DateTime
                wd_final = dtFinalCampo.DateTime

            End If
            wl_filtros = True

        End If

        ' At least one filter must be checked. rEmailCadastrado and optEmitido are always sent but
        ' do not count as filters.
        If Not wl_filtros Then
            mensagem("Atenção!", "Selecione pelo menos um filtro.")

            Return False

        End If

        ' The grid is still bound to this table, so clearing it first means a failed or empty
        ' query leaves an empty grid rather than the previous results.
        tbMala.Rows.Clear()

        ' Every date sent to the service, including the extra-field range, passes through data12
        ' first.
        Dim wd_iniciovigencia As Date = data12(dtInicioVig.DateTime)
        Dim wd_finalvigencia As Date = data12(dtFinalVig.DateTime)
        Dim wd_inicioEmissao As Date = data12(dtInicioEmissao.DateTime)
        Dim wd_finalEmissao As Date = data12(dtFinalEmissao.DateTime)

        wd_inicio = data12(wd_inicio)

        wd_final = data12(wd_final)

        Try
            exibir_aguardando()

            ' Access mode "D" calls webservicelocal directly. Any other mode uses a SOAP client
            ' from criar_obj_web(0). The two calls take identical argument lists, so a parameter
            ' change must be made in both.
            If wc_tipoacesso = "D" Then
                tbMala = webservicelocal.frmMailCapaProposta_carregar(wc_wregcliente, wn_tipocliente, wn_campovigencia, wd_iniciovigencia, wd_finalvigencia _
                                                                , wn_campoemissao, wd_inicioEmissao, wd_finalEmissao _
                                                                , wn_ramo, wn_seguradora _
                                                                , wn_produtor, wn_status, wn_pessoa, wn_tipocampo, ws_codcampo _
                                                                , wd_inicio, wd_final, rEmailCadastrado.Checked, optEmitido.EditValue, wn_statuscliente)
            Else

                Dim obj As ServiceSoapClient = New ServiceSoapClient

                obj = criar_obj_web(0)

                tbMala = obj.frmMailCapaProposta_carregar(wc_wregcliente, wn_tipocliente, wn_campovigencia, wd_iniciovigencia, wd_finalvigencia _
                                                                    , wn_campoemissao, wd_inicioEmissao, wd_finalEmissao _
                                                                    , wn_ramo, wn_seguradora _
                                                                    , wn_produtor, wn_status, wn_pessoa, wn_tipocampo, ws_codcampo _
                                                                    , wd_inicio, wd_final, rEmailCadastrado.Checked, optEmitido.EditValue, wn_statuscliente)

            End If
            fechar_aguardando()
            ' An empty result is reported as a failure to load, not as zero matches.
            If tb_Vazia(tbMala) Then

                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If

            ' The binding source has to be pointed at the new table, because tbMala now refers to
            ' the table the service returned.
            MailcapaBindingSource.DataSource = tbMala

            Return True

        Catch ex As Exception

            ' The exception skips the earlier fechar_aguardando, so the wait display is closed
            ' here as well.
            fechar_aguardando()

            erro_comum(ex.Message)
            Return False

        End Try


    End Function

    ''' <summary>
    ''' Resets the panel so that only Vigência (today through 15 days ahead), proposal status and
    ''' registered e-mail are on. Each combo is preset to row 0 of its lookup table, so every one of
    ''' those tables needs at least one row. Setting Checked can fire the CheckedChanged handlers;
    ''' the explicit Enabled lines give the same result either way.
    ''' </summary>
    Public Function inicializa_combos() As Boolean

        rEmailCadastrado.Checked = True

        rTipo.Checked = False
        cTipo.Enabled = False
        cTipo.EditValue = dsTabelas.Tables("a_tipocliente").Rows(0)("codigo")

        rStatusCliente.Checked = False
        cStatusCliente.Enabled = False
        cStatusCliente.EditValue = dsTabelas.Tables("a_statuscliente").Rows(0)("codigo")

        rVigencia.Checked = True

        dtInicioVig.DateTime = Today
        dtFinalVig.DateTime = Today.AddDays(15)
        dtInicioVig.Enabled = True 'rvigencia
        dtFinalVig.Enabled = True

        rEmissao.Checked = False

        ' The emission range defaults to the bounds returned by primeiro_dia and ultimo_dia for
        ' today, even while that filter is off.
        dtInicioEmissao.DateTime = primeiro_dia(Today)
        dtFinalEmissao.DateTime = ultimo_dia(Today)
        dtInicioEmissao.Enabled = False 'emissao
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
        optEmitido.EditValue = 0

        rPessoa.Checked = False
        cPessoa.Enabled = False
        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0)("codigo")

        rExtra.Checked = False
        cCampos.Enabled = False

        fraCampoTexto.Visible = False
        fraCampoData.Visible = False

        ' rExtra_CheckedChanged reads row 0 of a_camposcapa, so the extra filter is disabled when
        ' that table has no rows.
        If dsTabelas.Tables("a_camposcapa").Rows.Count = 0 Then

            rExtra.Enabled = False

        Else

            rExtra.Enabled = True

        End If

        Return True

    End Function
    ''' <summary>
    ''' Always returns True. It only copies the flag onto the combo's Enabled property and is shared
    ''' by all the lookup filter handlers.
    ''' </summary>
    Public Function habilita_desabilita_check(wl_val As Boolean, cCombo As LookUpEdit) As Boolean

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

    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged

        habilita_desabilita_check(rRamo.Checked, cRamo)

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
    ''' Turning the filter on selects the first extra field and shows its frame. Turning it off sets
    ''' the value to -1, which cCampos_EditValueChanged treats as "hide both frames".
    ''' </summary>
    Private Sub rExtra_CheckedChanged(sender As Object, e As EventArgs) Handles rExtra.CheckedChanged

        habilita_desabilita_check(rExtra.Checked, cCampos)

        If rExtra.Checked Then

            cCampos.EditValue = dsTabelas.Tables("a_camposcapa").Rows(0)("codigo")
            mostrar_frames_campo_extra(0)
        Else

            cCampos.EditValue = -1

        End If

    End Sub

    Private Sub rVigencia_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia.CheckedChanged

        If rVigencia.Checked Then

            dtInicioVig.Enabled = True 'rvigencia
            dtFinalVig.Enabled = True

        Else

            dtInicioVig.Enabled = False 'rvigencia
            dtFinalVig.Enabled = False

        End If
    End Sub

    Private Sub rEmissao_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao.CheckedChanged

        If rEmissao.Checked Then

            dtInicioEmissao.Enabled = True 'rEmissao
            dtFinalEmissao.Enabled = True

        Else

            dtInicioEmissao.Enabled = False 'rEmissao
            dtFinalEmissao.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' The row is taken from ItemIndex, not from the value, so the lookup's item order must match
    ''' the row order of a_camposcapa. Negative values, such as the -1 set when rExtra is unchecked,
    ''' hide both frames.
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
    ''' codtipo 1 shows the text frame and clears the text. Any other codtipo shows the date frame
    ''' with the range from primeiro_dia and ultimo_dia for today. Either way, switching fields
    ''' discards what was typed before.
    ''' </summary>
    Public Function mostrar_frames_campo_extra(wn_indice As Integer) As Boolean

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
    ''' The steps run in this order: count the marked rows that have an e-mail, open
    ''' frmMailRemetenteTexto, ask for confirmation, build tbEnvio, and post it. The dialog is
    ''' expected to set stMail.confirma, the title, type, text and sender type, and to fill
    ''' DsMail.campos_selecionados.
    ''' </summary>
    Private Sub navEnviar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviar.LinkClicked
        Dim wn_qtde As Integer = 0
        wn_qtde = verifica_marcados_envio()

        If wn_qtde = 0 Then

            mensagem("Atenção!", "Não existem registros marcados para enviar para Central de E-mails. O cliente deve ter e-mail cadastrado para que o envio seja feito.")
            Return

        End If

        ' confirma is reset so that closing the dialog without confirming leaves it False and
        ' stops the send. The other fields are settings passed to the dialog.
        stMail.confirma = False
        stMail.cod_localseleciona = 3
        stMail.exibirassinatura = False
        stMail.exibircabecalho = True

        ' Selections from an earlier send are cleared, so monta_campos_selecionados only uses
        ' fields chosen in this dialog.
        DsMail.campos_selecionados.Rows.Clear()

        frmMailRemetenteTexto.ShowDialog()
        If Not stMail.confirma Then

            Return

        End If

        If Not confirma("Envio Central", "Confirma envio de " & wn_qtde & " e-mail(s) para a Central de E-mails ?" & vbCrLf & "Mensagem: " & stMail.textotitulo & ".", True) Then

            Return

        End If

        ' The column names and types are what CadastrarCentralEmail receives. popular_tabela_envio
        ' fills them by name, so renaming a column here means changing it there as well.
        Dim tbEnvio As DataTable = New DataTable("envio")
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
        ' Marks the added rows as unchanged before the table is sent.
        tbEnvio.AcceptChanges()

        Dim wl As Boolean = True

        Dim tbErro As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()

                tbErro = webservicelocal.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, 0, tbEnvio)

            Catch ex As Exception
                ' Any exception in either access mode only sets this flag. Its message is dropped,
                ' and the user sees the generic connection message below.
                wl = False
            Finally

                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()

                Dim obj As ServiceSoapClient = New ServiceSoapClient

                obj = criar_obj_web(0)
                tbErro = obj.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, 0, tbEnvio)

            Catch ex As Exception
                wl = False
            Finally

                fechar_aguardando()
            End Try

        End If

        If Not wl Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")

        Else

            ' Only the first returned row is read: vf False shows its mensagem as an error,
            ' otherwise a success notice is shown.
            If tbErro.Rows(0)("vf") = False Then

                erro_comum(tbErro.Rows(0)("mensagem"))

            Else

                mensagem("Atencão!", "E-mail cadastrados na Central de E-mail. Utilize a Central de E-mails para o envio.")

            End If

        End If

    End Sub

    ''' <summary>
    ''' Applies the same row test as verifica_marcados_envio (ok True and a non-null, non-empty
    ''' email_cliente), so the count the user confirmed matches the rows added. For example, with
    ''' three rows marked and one of them with an empty e-mail, both give 2.
    ''' </summary>
    Public Function popular_tabela_envio(tbEnvio As DataTable) As Boolean
        Dim wn_cod As Integer

        ' Looks up, once before the loop, the codprod of the produtores row whose corretora is 1.
        ' It is used for every row when stMail.tiporemetente is 1.
        wn_cod = find_dataset_int(dsTabelas.Tables("produtores"), "corretora", "codprod", 1)

        Dim i As Integer


        For i = 0 To tbMala.Rows.Count - 1

            If tbMala.Rows(i)("ok") = True Then

                If Not IsDBNull(tbMala.Rows(i)("email_cliente")) Then

                    If tbMala.Rows(i)("email_cliente") <> "" Then

                        ' The new row is added empty and then fetched as the last row so its
                        ' columns can be filled by name.
                        tbEnvio.Rows.Add()
                        Dim dr As DataRow = tbEnvio.Rows(tbEnvio.Rows.Count - 1)
                        dr("cod_tipo") = stMail.cod_tipo
                        dr("cod_texto") = stMail.cod_texto
                        dr("cod_cliente") = tbMala.Rows(i)("clientes_codcli")
                        dr("cod_proposta") = tbMala.Rows(i)("proposta_chave")
                        ' No item code or copy address is ever sent.
                        dr("cod_item") = 0
                        dr("destinatario") = my_trim(tbMala.Rows(i)("email_cliente"))
                        dr("copia") = ""
                        If stMail.tiporemetente = 1 Then      'corretora

                            dr("cod_produtor") = wn_cod

                        Else

                            ' Any other sender type uses each proposal's own producer.
                            dr("cod_produtor") = tbMala.Rows(i)("cod_produtor")

                        End If


                        ' The HTML body differs per row because it is built from that row of
                        ' tbMala.
                        dr("htm") = monta_campos_selecionados(i)


                    End If

                End If

            End If
        Next

        Return True

    End Function
    ''' <summary>
    ''' Joins an HTML fragment in the order of the rows in DsMail.campos_selecionados. Codes outside
    ''' 301–307 add nothing. For example, choosing 301 then 304 for a client with a blank
    ''' apelidocliente gives "&lt;b&gt;" + nome + "&lt;/b&gt;&lt;br&gt;" + CRLF + "RAMO: " + the
    ''' ramo description + "&lt;br&gt;".
    ''' </summary>
    Public Function monta_campos_selecionados(wn_incidicemala As Integer) As String
        Dim ws_ret As String = ""
        Dim i As Integer


        For i = 0 To DsMail.campos_selecionados.Rows.Count - 1

            With DsMail.campos_selecionados.Rows(i)

                Select Case .Item("codigo")
                    Case 301 'cliente

                        ' The nickname is used when it is not blank; otherwise the full name is
                        ' used.
                        If Trim(tbMala.Rows(wn_incidicemala)("apelidocliente")) <> "" Then

                            ws_ret = ws_ret & "<b>" & tbMala.Rows(wn_incidicemala)("apelidocliente") & "</b><br>" & vbCrLf

                        Else

                            ws_ret = ws_ret & "<b>" & tbMala.Rows(wn_incidicemala)("nome") & "</b><br>" & vbCrLf

                        End If

                    Case 302 'seguro
                        ws_ret = ws_ret & "SEGURO: " & tbMala.Rows(wn_incidicemala)("descricaoseguro") & "<br>"

                    Case 303 'seguradora
                        ' The seguradora and ramo codes are turned into their descriptions through
                        ' the dsTabelas lookups.
                        ws_ret = ws_ret & "SEGURADORA: " & find_dataset(dsTabelas.Tables("seguradoras"), "codigo", "descricao", tbMala.Rows(wn_incidicemala)("cod_seguradora")) & "<br>"

                    Case 304 'ramo
                        ws_ret = ws_ret & "RAMO: " & find_dataset(dsTabelas.Tables("ramos"), "codigo", "descricao", tbMala.Rows(wn_incidicemala)("cod_ramo")) & "<br>"

                    Case 305 'Final de Vigência
                        ws_ret = ws_ret & "FINAL DE VIGÊNCIA: " & format_data(tbMala.Rows(wn_incidicemala)("dtfinalvig")) & "<br>"

                    Case 306 'Data de Emissão
                        ws_ret = ws_ret & "DATA DE EMISSÃO: " & format_data(tbMala.Rows(wn_incidicemala)("dtemissao")) & "<br>"

                    Case 307 'Número da Apólice
                        ' The policy line is left out entirely when the number is null or blank.
                        If Not IsDBNull(tbMala.Rows(wn_incidicemala)("napolice")) Then

                            If Trim(tbMala.Rows(wn_incidicemala)("napolice")) <> "" Then


                                ws_ret = ws_ret & "NÚMERO DA APÓLICE: " & tbMala.Rows(wn_incidicemala)("napolice") & "<br>"

                            End If

                        End If

                End Select

            End With

        Next i


        Return ws_ret
    End Function

    ''' <summary>
    ''' Counts the rows that popular_tabela_envio will add. navEnviar_LinkClicked stops when this is
    ''' 0 and shows the count in its confirmation prompt.
    ''' </summary>
    Public Function verifica_marcados_envio() As Integer
        Dim i As Integer
        Dim wn_cont As Integer = 0

        For i = 0 To tbMala.Rows.Count - 1

            With tbMala.Rows(i)

                If .Item("ok") = True Then
                    If Not IsDBNull(.Item("email_cliente")) Then

                        If .Item("email_cliente") <> "" Then

                            wn_cont = wn_cont + 1

                        End If

                    End If

                End If


            End With

        Next

        Return wn_cont

    End Function

    ''' <summary>
    ''' Marks only rows with a non-empty e-mail; rows without one keep their current ok value.
    ''' </summary>
    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        Dim i As Integer

        For i = 0 To tbMala.Rows.Count - 1

            With tbMala.Rows(i)

                If Not IsDBNull(.Item("email_cliente")) Then
                    If .Item("email_cliente") <> "" Then


                        .Item("ok") = True


                    End If

                End If


            End With

        Next

        ' Commits the edits so the table has no pending changes.
        tbMala.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Unlike marking, this clears ok on every row whether or not it has an e-mail.
    ''' </summary>
    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        Dim i As Integer

        For i = 0 To tbMala.Rows.Count - 1

            With tbMala.Rows(i)

                .Item("ok") = False

            End With

        Next

        tbMala.AcceptChanges()


    End Sub

    ''' <summary>
    ''' Collects every non-empty e-mail in tbMala, marked or not. Each one is followed by ";" and a
    ''' line break and stored in stMail.listaemail, which frmListaEmail then displays.
    ''' </summary>
    Private Sub navCopiar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiar.LinkClicked
        stMail.listaemail = ""
        Dim i As Integer

        For i = 0 To tbMala.Rows.Count - 1

            With tbMala.Rows(i)

                If Not IsDBNull(.Item("email_cliente")) Then

                    If .Item("email_cliente") <> "" Then

                        stMail.listaemail = stMail.listaemail & .Item("email_cliente") & ";" & vbCrLf

                    End If

                End If

            End With

        Next

        frmListaEmail.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid under the title "Listagem de E-mail".
        botao_imprimir(GridControl1, GridView1, "Listagem de E-mail", True)

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Disposing the form also closes it.
        Me.Dispose()


    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click

        ' The grid layout is stored under the form's name, so every instance of this form shares
        ' one layout.
        Call salvar_layout_grid(GridView1, Me.Name, True)

    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click

        ' Deletes the layout stored under the same form-name key that cmdSalvarLayout uses.
        Call excluir_layout_grid(Me.Name, True)

    End Sub

End Class
