' Mailing-list handlers for the client print form work on the in-memory table tbMala, whose
' boolean "ok" column marks the selected clients. The mark and unmark handlers set that flag, and
' the two counting helpers read it to decide whether an action may go ahead. Sending copies the
' marked rows that have a non-empty address into a new table, posts it to the print center service
' and reads one status row back. Letter printing counts every marked row, runs a dialog that fills
' the shared stMail settings, then hands the tables to gerar_cartas_impressas.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid

Imports System.Data.SqlClient
Imports System.Net.Mail
Imports MimeTypes
Imports GoogleDrive
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI

Partial Public Class frmImpCliente
    Inherits DevExpress.XtraEditors.XtraForm

    '***** central de impressão: mala direta *****
    '*********************************************
    Public Function mostrar_frames_campo_extra(
                                              ByVal wn_indice As Integer) As Boolean

        ' A codtipo of 1 shows the text frame with an empty filter; any other value shows the date
        ' frame, preset from primeiro_dia(Today) to ultimo_dia(Today). wn_indice must be a valid
        ' row index of a_camposcliente.
        If dsTabelas.Tables("a_camposcliente").Rows(wn_indice).Item("codtipo") = 1 Then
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
    Private Sub navEnviar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEnviar.LinkClicked
        Dim st_mensagem As String
        Dim wn_int_envio As Integer = 0

        ' This count uses the same test as popular_tabela_envio (marked, with an endereco that is
        ' neither DBNull nor empty), so the number in the confirmation matches the rows sent. For
        ' example, 5 marked rows of which 2 have no address give "3 endereço(s)".
        wn_int_envio = verifica_marcados_envio()

        If wn_int_envio = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para enviar para Central de Impressão. O cliente deve ter endereço cadastrado para que o envio seja feito.")
            Exit Sub
        End If
        st_mensagem = "Confirma envio de " & wn_int_envio & " endereço(s) para a Central de Impressão ?"

        If confirma("Envio Central", st_mensagem, True) = False Then
            Exit Sub
        End If

        Dim tbEnvio As New DataTable("envio")

        tbEnvio.Columns.Add("nome", GetType(String))
        tbEnvio.Columns.Add("endereco", GetType(String))
        tbEnvio.Columns.Add("bairro", GetType(String))
        tbEnvio.Columns.Add("cidade", GetType(String))
        tbEnvio.Columns.Add("estado", GetType(String))
        tbEnvio.Columns.Add("cep", GetType(String))

        popular_tabela_envio(tbEnvio)
        ' AcceptChanges commits the rows just added, so they are Unchanged when the table is
        ' passed to the service.
        tbEnvio.AcceptChanges()

        Dim validacao As Boolean = True
        Dim dtv As New DataTable

        Dim servicoCliente As SyteLio.webSyteLio.ServiceSoapClient

        ' Access type "D" calls webservicelocal directly; any other value goes through a SOAP
        ' client. Both branches return the same status table.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()

                dtv = webservicelocal.CadastrarCentralImpressao(wc_wregcliente, tbEnvio)

            Catch ex As Exception
                ' Any exception from the call is reduced to this flag and a generic connection
                ' message, and its details are dropped. Finally closes the waiting indicator
                ' whether the call succeeds or fails.
                validacao = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()

                servicoCliente = New SyteLio.webSyteLio.ServiceSoapClient
                ' The client built on the line above is replaced by the one that criar_obj_web(0)
                ' returns.
                servicoCliente = criar_obj_web(0)

                dtv = servicoCliente.CadastrarCentralImpressao(wc_wregcliente, tbEnvio)

            Catch ex As Exception
                validacao = False
            Finally
                fechar_aguardando()
            End Try


        End If

        If validacao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply is read from its first row only: vf False means the service refused the data,
        ' and its mensagem is shown as an error. The code expects at least one row.
        If dtv.Rows(0).Item("vf") = False Then
            erro_comum(dtv.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            mensagem("Atencão!", "Endereços cadastrados na Central de Impressão.")
        End If


    End Sub
    Public Function popular_tabela_envio(
                                        ByVal tbEnvio As DataTable) As Boolean
        Dim wi_cont As Integer
        ' A row is copied only when it is marked and has an address. The DBNull test comes first,
        ' so the comparison with "" never runs on a null value. The other columns are copied as
        ' they are, including nulls.
        For wi_cont = 0 To tbMala.Rows.Count - 1
            If tbMala.Rows(wi_cont).Item("ok") = True Then
                If IsDBNull(tbMala.Rows(wi_cont).Item("endereco")) = False Then
                    If tbMala.Rows(wi_cont).Item("endereco") <> "" Then
                        tbEnvio.Rows.Add()
                        With tbEnvio.Rows(tbEnvio.Rows.Count - 1)
                            .Item("nome") = tbMala.Rows(wi_cont).Item("nome")
                            .Item("endereco") = tbMala.Rows(wi_cont).Item("endereco")
                            .Item("bairro") = tbMala.Rows(wi_cont).Item("bairro")
                            .Item("cidade") = tbMala.Rows(wi_cont).Item("cidade")
                            .Item("estado") = tbMala.Rows(wi_cont).Item("estado")
                            .Item("cep") = tbMala.Rows(wi_cont).Item("cep")
                        End With
                    End If
                End If
            End If
        Next
        Return True
    End Function
    Public Function verifica_marcados_envio() As Integer
        Dim wi_cont, wn_int_carta As Integer
        wn_int_carta = 0
        For wi_cont = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wi_cont)
                If .Item("ok") = True Then
                    If IsDBNull(.Item("endereco")) = False Then
                        If .Item("endereco") <> "" Then wn_int_carta = wn_int_carta + 1
                    End If
                End If
            End With
        Next
        Return wn_int_carta
    End Function
    ''' <summary>
    ''' Unlike verifica_marcados_envio, this counts marked rows whether or not they have an address,
    ''' because letters do not need one.
    ''' </summary>
    Public Function verifica_marcados_carta() As Integer
        Dim wi_cont, wn_int_carta As Integer
        wn_int_carta = 0
        For wi_cont = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(wi_cont)
                If .Item("ok") = True Then wn_int_carta = wn_int_carta + 1
            End With
        Next
        Return wn_int_carta
    End Function
    Private Sub navMarcar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        Dim i As Integer
        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                ' Only rows with an address get marked, which matches what the send will accept.
                ' Rows that were already marked without an address stay marked.
                If IsDBNull(.Item("endereco")) = False Then
                    If .Item("endereco") <> "" Then .Item("ok") = True
                End If
            End With
        Next
        tbMala.AcceptChanges()
    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        Dim i As Integer
        For i = 0 To tbMala.Rows.Count - 1
            With tbMala.Rows(i)
                ' Clears every row, with or without an address.
                .Item("ok") = False
            End With
        Next
        tbMala.AcceptChanges()
    End Sub


    Private Sub navCarta_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navCarta.LinkClicked
        Dim wn_int_carta As Integer = 0
        wn_int_carta = verifica_marcados_carta()
        If wn_int_carta = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para Impressão.")
            Exit Sub
        End If
        ' confirma is reset before the dialog, so a True left over from an earlier run cannot let
        ' printing go ahead. The selected fields are also cleared, so each run starts with none
        ' chosen.
        stMail.confirma = False
        stMail.cod_localseleciona = 2
        stMail.exibirassinatura = True
        stMail.exibircabecalho = True
        DsMail.campos_selecionados.Rows.Clear()
        frmMailRemetenteTexto.ShowDialog()
        If stMail.confirma = False Then Exit Sub

        Dim tbCarta As New DataTable

        ' The whole of tbMala is passed, and the letter routine is left to pick the marked rows.
        ' tbCarta starts empty.
        gerar_cartas_impressas(tbMala, dsTabelas.Tables("parametros"), dsTabelas.Tables("produtores"), DsMail.campos_selecionados, dsTabelas.Tables("seguradoras"), dsTabelas.Tables("ramos"), tbCarta, "codprodutor", stMail.datacarta)

    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Listagem de Endereços", True)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Grid layouts are saved and deleted under the form's name, so each form keeps its own
        ' layout.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
