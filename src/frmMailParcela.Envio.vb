' Prepares installment-notice e-mails from the rows of tbMala and registers them with the e-mail
' central through a web service. Rows take part only when their ok flag is set and email_cliente
' is neither null nor empty, and the counting, marking and table-building routines all apply that
' same test. stMail carries state both ways: the send handler sets its flags before
' frmMailRemetenteTexto opens and reads its sender, text and title choices afterwards.
' DsMail.campos_selecionados lists the field codes that monta_campos_selecionados turns into an
' HTML block for each recipient.
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar

Partial Public Class frmMailParcela
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub navEnviar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviar.LinkClicked
        Dim wn_envio As Integer = 0
        Dim vb_ok As Boolean
        ' Zero here means no row is both marked and has an address, so nothing is built or sent.
        wn_envio = verifica_marcados_envio()
        If wn_envio = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para enviar para Central de E-mails. O cliente deve ter e-mail cadastrado para que o envio seja feito.")
        Else
            ' confirma is reset to False, so the send only goes ahead if the dialog sets it to
            ' True.
            stMail.confirma = False
            stMail.cod_localseleciona = 5
            stMail.exibirassinatura = False
            stMail.exibircabecalho = True
            ' Cleared before the dialog, so only the fields chosen this time are rendered into
            ' each message.
            DsMail.campos_selecionados.Rows.Clear()
            frmMailRemetenteTexto.ShowDialog()
            If stMail.confirma = False Then Exit Sub
            If confirma("Envio Central", "Confirma envio de " & wn_envio & " e-mail(s) para a Central de E-mails ?" & vbNewLine & "Mensagem: " & stMail.textotitulo & ".", True) = False Then Exit Sub
            ' One row is added per recipient, and the column names and types here are what
            ' CadastrarCentralEmail receives.
            Dim wtbEnvio As New DataTable("envio")
            wtbEnvio.Columns.Add("cod_tipo", GetType(Integer))
            wtbEnvio.Columns.Add("cod_texto", GetType(Integer))
            wtbEnvio.Columns.Add("cod_cliente", GetType(Integer))
            wtbEnvio.Columns.Add("cod_proposta", GetType(Integer))
            wtbEnvio.Columns.Add("cod_item", GetType(Integer))
            wtbEnvio.Columns.Add("destinatario", GetType(String))
            wtbEnvio.Columns.Add("copia", GetType(String))
            wtbEnvio.Columns.Add("cod_produtor", GetType(Integer))
            wtbEnvio.Columns.Add("htm", GetType(String))
            popular_tabela_envio(wtbEnvio)
            ' Commits the added rows, so the table goes out with no pending row states.
            wtbEnvio.AcceptChanges()
            vb_ok = True
            Dim tb_web As New DataTable
            ' With access type "D" the local service object is called; any other value uses a
            ' client from criar_obj_web(0). Both branches send the same arguments.
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tb_web = webservicelocal.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, 0, wtbEnvio)
                Catch ex As Exception
                    vb_ok = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim ws As New webSyteLio.ServiceSoapClient
                    ws = criar_obj_web(0)
                    tb_web = ws.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, 0, wtbEnvio)
                Catch ex As Exception
                    vb_ok = False
                Finally
                    fechar_aguardando()
                End Try
            End If
            ' Any exception in either call lands here as a connection failure, whatever its cause.
            If vb_ok = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If
            ' The reply's first row holds the outcome: vf False means the server refused, and its
            ' mensagem text is shown.
            If tb_web.Rows(0)("vf") = False Then
                erro_comum(tb_web.Rows(0)("mensagem"))
                Exit Sub
            End If
            mensagem("Atencão!", "E-mail cadastrados na Central de E-mail. Utilize a Central de E-mails para o envio.")
        End If
    End Sub
    ''' <summary>
    ''' Appends one row to tbEnvio for each eligible tbMala row, reading sender and text choices
    ''' from stMail, and returns True in every case.
    ''' </summary>
    Public Function popular_tabela_envio(ByVal tbEnvio As DataTable) As Boolean
        Dim wi As Integer
        ' Looked up once before the loop, because every row uses the same value when the sender
        ' type is 1.
        Dim wn_codprod As Integer = find_dataset_int(dsTabelas.Tables("produtores"), "corretora", "codprod", 1)
        For wi = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wi)
                ' Same filter as verifica_marcados_envio, so the number of rows added equals the
                ' count shown in the confirmation prompt.
                If .Item("ok") = True Then
                    If IsDBNull(.Item("email_cliente")) = False Then
                        If .Item("email_cliente") <> "" Then
                            tbEnvio.Rows.Add()
                            With tbEnvio.Rows(tbEnvio.Rows.Count - 1)
                                .Item("cod_tipo") = stMail.cod_tipo
                                .Item("cod_texto") = stMail.cod_texto
                                .Item("cod_cliente") = tbMala.Rows(wi).Item("clientes_codcli")
                                .Item("cod_proposta") = tbMala.Rows(wi).Item("proposta_chave")
                                .Item("cod_item") = 0
                                .Item("destinatario") = my_trim(tbMala.Rows(wi).Item("email_cliente"))
                                .Item("copia") = ""
                                ' Sender type 1 puts that single looked-up producer on every
                                ' message; any other type keeps each row's own cod_produtor.
                                If stMail.tiporemetente = 1 Then
                                    .Item("cod_produtor") = wn_codprod
                                Else
                                    .Item("cod_produtor") = tbMala.Rows(wi).Item("cod_produtor")
                                End If
                                ' Passes the tbMala index, so the HTML block holds the values of
                                ' that row.
                                .Item("htm") = monta_campos_selecionados(wi)
                            End With
                        End If
                    End If
                End If
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Joins one HTML fragment for each selected field code, in the order the rows appear in
    ''' campos_selecionados. Codes outside 501–508 add nothing, and an empty selection returns an
    ''' empty string.
    ''' </summary>
    Public Function monta_campos_selecionados(ByVal wn_incidicemala As Integer) As String
        Dim we_campos As String = ""
        Dim wi As Integer
        For wi = 0 To DsMail.campos_selecionados.Rows.Count - 1
            With DsMail.campos_selecionados.Rows(wi)
                ' Example: if codes 505 then 507 are selected and the row has nparcela 3 and valor
                ' 150.5, the result is "NÚMERO DA PARCELA: 3<br>VALOR DA PARCELA: 150.50<br>",
                ' with separators following the current culture.
                Select Case .Item("codigo")
                    Case 501
                        ' The nickname is used when it is not blank; otherwise the full name is
                        ' used. Either way it is bolded and followed by a break and a newline.
                        If Trim(tbMala.Rows(wn_incidicemala).Item("apelidocliente")) <> "" Then
                            we_campos = we_campos & "<b>" & tbMala.Rows(wn_incidicemala).Item("apelidocliente") & "</b><br>" & vbNewLine
                        Else
                            we_campos = we_campos & "<b>" & tbMala.Rows(wn_incidicemala).Item("nome") & "</b><br>" & vbNewLine
                        End If
                    Case 502
                        we_campos = we_campos & "SEGURO: " & tbMala.Rows(wn_incidicemala).Item("descricaoseguro") & "<br>"
                    Case 503
                        ' Fields 503, 504 and 506 store codes, so the text shown is the descricao
                        ' of the matching row in the lookup tables of dsTabelas.
                        we_campos = we_campos & "SEGURADORA: " & find_dataset(dsTabelas.Tables("seguradoras"), "codigo", "descricao", tbMala.Rows(wn_incidicemala).Item("cod_seguradora")) & "<br>"
                    Case 504
                        we_campos = we_campos & "RAMO: " & find_dataset(dsTabelas.Tables("ramos"), "codigo", "descricao", tbMala.Rows(wn_incidicemala).Item("cod_ramo")) & "<br>"
                    Case 505
                        we_campos = we_campos & "NÚMERO DA PARCELA: " & tbMala.Rows(wn_incidicemala).Item("nparcela") & "<br>"
                    Case 506
                        we_campos = we_campos & "FORMA DE PAGAMENTO: " & find_dataset(dsTabelas.Tables("seg_formapag"), "codigo", "descricao", tbMala.Rows(wn_incidicemala).Item("cod_formapagto")) & "<br>"
                    Case 507
                        we_campos = we_campos & "VALOR DA PARCELA: " & Format(tbMala.Rows(wn_incidicemala).Item("valor"), "n2") & "<br>"
                    Case 508
                        we_campos = we_campos & "VENCIMENTO DA PARCELA: " & format_data(tbMala.Rows(wn_incidicemala).Item("dtvencimento")) & "<br>"
                End Select
            End With
        Next
        Return we_campos
    End Function
    ''' <summary>
    ''' Counts marked rows that have a non-empty e-mail, using the same test that decides which rows
    ''' popular_tabela_envio sends.
    ''' </summary>
    Public Function verifica_marcados_envio() As Integer
        Dim wi As Integer
        Dim wn_marcados As Integer = 0
        For wi = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wi)
                If .Item("ok") = True Then
                    If IsDBNull(.Item("email_cliente")) = False Then
                        If .Item("email_cliente") <> "" Then
                            wn_marcados = wn_marcados + 1
                        End If
                    End If
                End If
            End With
        Next
        Return wn_marcados
    End Function
    ''' <summary>
    ''' Marks only rows that have an e-mail, so rows with no address stay out of the send count.
    ''' </summary>
    Private Sub navMarcar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        Dim wi As Integer
        For wi = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wi)
                If IsDBNull(.Item("email_cliente")) = False Then
                    If .Item("email_cliente") <> "" Then
                        .Item("ok") = True
                    End If
                End If
            End With
        Next
        ' Accepts the flag edits, so the ok column does not leave the table with pending changes.
        tbMala.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Clears every row, including those without an e-mail.
    ''' </summary>
    Private Sub navDesmarcar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        Dim wi As Integer
        For wi = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wi)
                .Item("ok") = False
            End With
        Next
        tbMala.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Collects every non-empty address, marked or not, each followed by ";" and a newline, for
    ''' display in frmListaEmail.
    ''' </summary>
    Private Sub navCopiar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiar.LinkClicked
        ' Reset first, so repeated clicks do not add to the previous list.
        stMail.listaemail = ""
        Dim wi As Integer
        For wi = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wi)
                If IsDBNull(.Item("email_cliente")) = False Then
                    If .Item("email_cliente") <> "" Then
                        stMail.listaemail = stMail.listaemail & .Item("email_cliente") & ";" & vbNewLine
                    End If
                End If
            End With
        Next
        frmListaEmail.ShowDialog()
    End Sub
    Private Sub navImprimir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Listagem de E-mail", True)
    End Sub
    Private Sub navSair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The layout is saved under the form's Name, and that same key is used by the delete below.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
