' Runs the client mailing form's navigation-bar actions over the rows of tbMala: marking and
' unmarking, copying addresses, printing the grid, saving or deleting the grid layout, and queuing
' e-mails. Queuing flows through navEnviar, which counts eligible rows with
' verifica_marcados_envio and lets frmMailRemetenteTexto fill stMail and
' DsMail.campos_selecionados. It then builds an "envio" table with popular_tabela_envio, which
' calls monta_campos_selecionados once per row, and passes that table to CadastrarCentralEmail.
' tbMala, stMail and campos_selecionados are shared state, so the dialog must run before the table
' is built.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Partial Public Class frmMailCliente
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub navEnviar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviar.LinkClicked
        Dim ni_linhas As Integer = 0
        Dim lDeuCerto As Boolean

        ' The count uses the same filter as popular_tabela_envio (ok True, e-mail not null and not
        ' empty), so the number in the confirmation matches the rows later added to tbEnvio.
        ni_linhas = verifica_marcados_envio()

        If ni_linhas = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para enviar para Central de E-mails. O cliente deve ter e-mail cadastrado para que o envio seja feito.")
            Exit Sub
        End If
        ' confirma is reset first, so closing the dialog without confirming leaves it False and
        ' the send stops below.
        stMail.confirma = False
        stMail.cod_localseleciona = 2
        stMail.exibirassinatura = False
        stMail.exibircabecalho = True

        ' Clearing the selected fields means only this dialog's choices reach
        ' monta_campos_selecionados; if none are picked, every htm value is an empty string.
        DsMail.campos_selecionados.Rows.Clear()
        frmMailRemetenteTexto.ShowDialog()

        If Not stMail.confirma Then
            Exit Sub
        End If
        If Not confirma("Envio Central", "Confirma envio de " & ni_linhas & " e-mail(s) para a Central de E-mails ?" & vbNewLine &
                        "Mensagem: " & stMail.textotitulo & ".", True) Then
            Exit Sub
        End If

        ' Column names must match those popular_tabela_envio assigns by name; a missing column
        ' would throw there.
        Dim tbEnvio As New DataTable("envio")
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

        ' AcceptChanges leaves every added row in the Unchanged state before the table is passed
        ' on.
        tbEnvio.AcceptChanges()

        ' lDeuCerto turns False only when the call throws; a failure reported by the service comes
        ' back in the returned table instead.
        lDeuCerto = True
        Dim tbRetornoWBS As New DataTable

        ' Access type "D" calls webservicelocal directly; any other value goes through the client
        ' that criar_obj_web(0) returns.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetornoWBS = webservicelocal.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, 0, tbEnvio)
            Catch ex As Exception
                lDeuCerto = False
            Finally
                ' Finally closes the waiting indicator whether or not the call throws.
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                ' This new instance is replaced at once by the object from criar_obj_web.
                Dim cliente As New webSyteLio.ServiceSoapClient
                cliente = criar_obj_web(0)
                tbRetornoWBS = cliente.CadastrarCentralEmail(wc_wregcliente, stUsuario.codigo, 0, tbEnvio)
            Catch ex As Exception
                lDeuCerto = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not lDeuCerto Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' Only the first returned row is read; vf False shows that row's mensagem through
            ' erro_comum.
            If tbRetornoWBS.Rows(0)("vf") = False Then
                erro_comum(tbRetornoWBS.Rows(0)("mensagem"))
            Else
                mensagem("Atencão!", "E-mail cadastrados na Central de E-mail. Utilize a Central de E-mails para o envio.")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds one row per marked tbMala row with a non-empty e-mail and always returns True; proposal
    ''' and item codes are fixed at 0 and the copy field is empty.
    ''' </summary>
    Public Function popular_tabela_envio(tbEnvio As DataTable) As Boolean
        Dim ni_produtor As Integer
        Dim ni_count As Integer
        Dim dr As DataRow

        ' The producer code is looked up once, before the loop, and reused for every row when
        ' tiporemetente is 1.
        ni_produtor = find_dataset_int(dsTabelas.Tables("produtores"), "corretora", "codprod", 1)

        For ni_count = 0 To tbMala.Rows.Count - 1
            If tbMala.Rows(ni_count)("ok") = True Then
                If Not IsDBNull(tbMala.Rows(ni_count)("email_cliente")) Then
                    If tbMala.Rows(ni_count)("email_cliente") <> "" Then

                        ' Rows.Add() with no arguments appends a blank row, which is then fetched
                        ' as the last row and filled.
                        tbEnvio.Rows.Add()
                        dr = tbEnvio.Rows(tbEnvio.Rows.Count - 1)

                        dr("cod_tipo") = stMail.cod_tipo
                        dr("cod_texto") = stMail.cod_texto
                        dr("cod_cliente") = tbMala.Rows(ni_count)("clientes_codcli")
                        dr("cod_proposta") = 0
                        dr("cod_item") = 0
                        dr("destinatario") = my_trim(tbMala.Rows(ni_count)("email_cliente"))

                        dr("copia") = ""

                        ' With tiporemetente 1, every row gets the single producer found above;
                        ' otherwise each row takes its client's own codprodutor.
                        If stMail.tiporemetente = 1 Then
                            dr("cod_produtor") = ni_produtor
                        Else
                            dr("cod_produtor") = tbMala.Rows(ni_count)("codprodutor")
                        End If
                        ' The tbMala index is passed so the HTML is built from this same client
                        ' row.
                        dr("htm") = monta_campos_selecionados(ni_count)
                    End If
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Appends one fragment per selected field, in the row order of campos_selecionados. Code 201
    ''' is the name in bold (the nickname if it is not blank), 202 the CNH expiry and 203 the
    ''' birthday as day/month. Any other code adds nothing.
    ''' </summary>
    Public Function monta_campos_selecionados(wn_incidicemala As Integer) As String
        Dim wc_inc As String = ""
        Dim ni_linhacampo As Integer
        Dim dr As DataRow

        For ni_linhacampo = 0 To DsMail.campos_selecionados.Rows.Count - 1
            dr = DsMail.campos_selecionados.Rows(ni_linhacampo)

            Select Case dr("codigo")
                Case 201
                    If Trim(tbMala.Rows(wn_incidicemala)("apelidocliente")) <> "" Then
                        wc_inc = wc_inc & "<b>" & tbMala.Rows(wn_incidicemala)("apelidocliente") & "</b><br>" & vbNewLine
                    Else
                        wc_inc = wc_inc & "<b>" & tbMala.Rows(wn_incidicemala)("nome") & "</b><br>" & vbNewLine
                    End If
                Case 202
                    If Not IsDBNull(tbMala.Rows(wn_incidicemala)("cnh_validade")) Then
                        wc_inc += "VENCIMENTO CNH: " & format_data(CDate(tbMala.Rows(wn_incidicemala)("cnh_validade"))) & "<br>"
                    Else
                        ' A null CNH date still emits the label with no value, while 203 emits
                        ' nothing when nascimento is not a date.
                        wc_inc += "VENCIMENTO CNH: <br>"
                    End If
                Case 203
                    If IsDate(tbMala.Rows(wn_incidicemala)("nascimento")) Then
                        Dim dtNasc As Date = CDate(tbMala.Rows(wn_incidicemala)("nascimento"))
                        wc_inc = wc_inc & "ANIVERSÁRIO: " & strzeron(dtNasc.Day, 2) & "/" & strzeron(dtNasc.Month, 2) & "<br>"
                    End If
            End Select

        Next

        Return wc_inc
    End Function

    Public Function verifica_marcados_envio() As Integer
        Dim ni_count As Integer
        Dim ni_linhas As Integer = 0
        Dim dr As DataRow

        For ni_count = 0 To tbMala.Rows.Count - 1
            dr = tbMala.Rows(ni_count)

            If dr("ok") = True Then
                If Not IsDBNull(dr("email_cliente")) Then
                    If dr("email_cliente") <> "" Then
                        ni_linhas += 1
                    End If
                End If
            End If
        Next

        Return ni_linhas

    End Function

    ''' <summary>
    ''' Only rows with an e-mail are set to True; rows without one keep their current mark.
    ''' </summary>
    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        Dim ni_count As Integer
        Dim dr As DataRow

        For ni_count = 0 To tbMala.Rows.Count - 1
            dr = tbMala.Rows(ni_count)
            If Not IsDBNull(dr("email_cliente")) Then
                If dr("email_cliente") <> "" Then
                    dr("ok") = True
                End If
            End If
        Next
        ' Committing the edits leaves tbMala with no pending changes.
        tbMala.AcceptChanges()

    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        Dim ni_count As Integer
        Dim dr As DataRow

        ' Unmarking clears every row, with no e-mail check.
        For ni_count = 0 To tbMala.Rows.Count - 1
            dr = tbMala.Rows(ni_count)
            dr("ok") = False
        Next
        tbMala.AcceptChanges()
    End Sub

    Private Sub navCopiar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiar.LinkClicked
        Dim ni_count As Integer
        Dim dr As DataRow

        ' The list is rebuilt on each click and ignores the ok mark; every non-empty address is
        ' followed by ";" and a line break.
        stMail.listaemail = ""
        For ni_count = 0 To tbMala.Rows.Count - 1
            dr = tbMala.Rows(ni_count)
            If Not IsDBNull(dr("email_cliente")) Then
                If dr("email_cliente") <> "" Then
                    stMail.listaemail = stMail.listaemail & dr("email_cliente") & ";" & vbNewLine
                End If
            End If
        Next

        ' stMail.listaemail is filled before this dialog opens.
        frmListaEmail.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Listagem de E-mail", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The saved layout is keyed by this form's Name, the same key the delete button uses.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub


End Class
