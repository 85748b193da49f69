' Implements the form's toolbar actions for entries: creating, editing, duplicating, confirming
' and deleting headers in com_cabec and their installments. Most handlers follow the same pattern.
' They reset fields of the shared stFinanceiro structure, open a modal child form with abrir_form,
' and then check stFinanceiro.confirma, which the child form sets. When it is set, they mark
' confirmaoutras and reload the grids through prepara_grids_dataset_inicio. Server actions go to
' webservicelocal or to a SOAP client, depending on wc_tipoacesso. They read the outcome from the
' first row of the returned DataTable, using its vf and mensagem columns. Two helpers scan the
' installment tables in dsFinanceiroWeb for rows with cod_status 2.
Imports System.Reflection.Emit
Imports DevExpress.Utils.Extensions
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraBars
Imports System.Data.Common
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.TextEditController
Imports System.Security.Policy
Imports System.Management
Imports System.Web.UI

Partial Public Class frmFinanceiroSeguro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sends wl_semmovimento for the proposal key stProposta.chave to the server and reports
    ''' success as a Boolean. It returns False after showing a message in two cases: when the call
    ''' throws, and when the server replies with vf False. Otherwise it returns True.
    ''' </summary>
    Public Function mudar_status_movimento(wl_semmovimento As Boolean) As Boolean

        Dim wlok As Boolean = True
        Dim t1 As New DataTable
        ' An access type of "D" routes the call through the webservicelocal object. Any other
        ' value builds a SOAP client instead. Both branches call the same method with the same
        ' arguments.
        If wc_tipoacesso = "D" Then
            Try
                ' The wait indicator is shown before the call and closed in Finally, so it is
                ' dismissed even when the call throws.
                exibir_aguardando()
                t1 = webservicelocal.frmFinaneiroSeguro_SemMovimento(wc_wregcliente, stProposta.chave, wl_semmovimento)
            Catch ex As Exception
                ' The exception is discarded; only the flag records that the call failed, and the
                ' check below turns it into the connection message.
                wlok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim clienteWeb As New webSyteLio.ServiceSoapClient
                ' The client actually used is the one returned by criar_obj_web(0), which replaces
                ' the instance created on the line above.
                clienteWeb = criar_obj_web(0)
                t1 = clienteWeb.frmFinaneiroSeguro_SemMovimento(wc_wregcliente, stProposta.chave, wl_semmovimento)
            Catch ex As Exception
                wlok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wlok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' Only the first row of the reply is read. A vf value of False means the server rejected
        ' the change, and its mensagem text is shown through erro_comum.
        If t1.Rows(0).Item("vf") = False Then
            erro_comum(t1.Rows(0).Item("mensagem"))
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Returns True when the header wn_codigo has any installment with cod_status 2 in either
    ''' table. In com_parcelas such a row only counts if vlrecebe is nonzero. In seg_parcelas any
    ''' status-2 row counts. For example, with wn_codigo 7, a com_parcelas row (status 2, cod_cabec
    ''' 7, vlrecebe 0) is skipped. A seg_parcelas row (status 2, cod_cabec 7) then returns True.
    ''' </summary>
    Public Function lancamento_baixado(wn_codigo As Integer) As Boolean
        Dim n1 As Integer
        Dim dw As DataRow
        n1 = 0
        ' Index-based scan up to Count - 1. An empty table skips the loop entirely.
        Do While n1 <= dsFinanceiroWeb.Tables("com_parcelas").Rows.Count - 1
            dw = dsFinanceiroWeb.Tables("com_parcelas").Rows(n1)
            If dw.Item("cod_status") = 2 And dw.Item("cod_cabec") = wn_codigo Then
                ' A status-2 commission row with a zero vlrecebe is not treated as settled, so the
                ' scan continues past it.
                If dw.Item("vlrecebe") <> 0 Then
                    Return True
                End If
            End If
            dw = Nothing
            n1 += 1
        Loop
        '
        n1 = 0
        Do While n1 <= dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            dw = dsFinanceiroWeb.Tables("seg_parcelas").Rows(n1)
            ' Unlike the commission loop, this check has no amount condition: status and header
            ' alone decide.
            If dw.Item("cod_status") = 2 And dw.Item("cod_cabec") = wn_codigo Then
                Return True
            End If
            dw = Nothing
            n1 += 1
        Loop

        ' Reached only when neither table holds a matching status-2 row, including when both
        ' tables are empty.
        Return False

    End Function
    ''' <summary>
    ''' Applies the commission test from lancamento_baixado to every header at once, without
    ''' filtering on cod_cabec. It does not examine seg_parcelas at all.
    ''' </summary>
    Public Function qualquer_lancamento_baixado() As Boolean
        Dim n1 As Integer
        Dim dw As DataRow
        n1 = 0
        Do While n1 <= dsFinanceiroWeb.Tables("com_parcelas").Rows.Count - 1
            dw = dsFinanceiroWeb.Tables("com_parcelas").Rows(n1)
            If dw.Item("cod_status") = 2 Then
                If dw.Item("vlrecebe") <> 0 Then
                    Return True
                End If
            End If
            dw = Nothing
            n1 += 1
        Loop
        Return False

    End Function
    ''' <summary>
    ''' Setting codigocabec to 0 and restituicao to False puts the child form in the state for a
    ''' new, non-restitution entry. The child form reports acceptance by setting
    ''' stFinanceiro.confirma.
    ''' </summary>
    Private Sub cmdPremioLiquido_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdPremioLiquido.ItemClick
        stFinanceiro.confirma = False
        stFinanceiro.codigocabec = 0
        stFinanceiro.restituicao = False
        abrir_form(frmFinanceiroSeguroPL, True)
        ' Grids are reloaded only after a confirmed change, so cancelling the child form leaves
        ' the current data untouched.
        If stFinanceiro.confirma Then
            stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()
        End If

    End Sub

    Private Sub cmdFatura_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdFatura.ItemClick
        stFinanceiro.confirma = False
        stFinanceiro.codigocabec = 0
        stFinanceiro.restituicao = False
        abrir_form(frmFinanceiroSeguroFatura, True)
        If stFinanceiro.confirma Then

            stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()
        End If

    End Sub

    ''' <summary>
    ''' Two preconditions are checked before the form opens: at least one row in grade, and at least
    ''' one row in grade_comissao. The handler stops with a message if either table is empty.
    ''' </summary>
    Private Sub cmdGrade_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdGrade.ItemClick

        If dsFinanceiroWeb.Tables("grade").Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem grades de comissão cadastradas para este RAMO/SEGURADORA.")
            Exit Sub
        End If

        If dsFinanceiroWeb.Tables("grade_comissao").Rows.Count = 0 Then
            mensagem("Atenção!", "As grades cadastradas não tem configuração de parcelamento.")
            Exit Sub
        End If
        stFinanceiro.confirma = False
        stFinanceiro.codigocabec = 0
        stFinanceiro.restituicao = False
        abrir_form(frmFinanceiroSeguroGrade, True)
        If stFinanceiro.confirma Then

            stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()
        End If

    End Sub

    Private Sub cmdExtra_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExtra.ItemClick
        stFinanceiro.confirma = False
        stFinanceiro.codigocabec = 0
        stFinanceiro.restituicao = False
        abrir_form(frmFinanceiroSeguroExtra, True)
        If stFinanceiro.confirma Then

            stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()
        End If

    End Sub

    Private Sub cmdLancaParcelasCliente_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdLancaParcelasCliente.ItemClick
        stFinanceiro.confirma = False
        stFinanceiro.codigocabec = 0
        stFinanceiro.restituicao = False
        abrir_form(frmFinanceiroSeguroParcelasCliente, True)
        If stFinanceiro.confirma Then

            stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()
        End If

    End Sub

    ''' <summary>
    ''' Opens the same form as cmdPremioLiquido, but with restituicao True. It first zeroes the four
    ''' restitution amounts so stale values from an earlier use of stFinanceiro are not carried
    ''' over.
    ''' </summary>
    Private Sub cmdRestituir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdRestituir.ItemClick
        stFinanceiro.confirma = False
        stFinanceiro.codigocabec = 0
        stFinanceiro.restituicao = True
        stFinanceiro.comissaobaserestituir = 0
        stFinanceiro.comissaotrabrestituir = 0
        stFinanceiro.impostorestituir = 0
        stFinanceiro.descontorestituir = 0
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count <> 0 Then
            ' The amounts are seeded from the last com_cabec row, at index Rows.Count - 1. With
            ' three headers, for example, row index 2 supplies comissaobruta, comissaotrab,
            ' impostoretido and desconto. If there are no headers, all four stay 0.
            Dim dw As DataRow = dsFinanceiroWeb.Tables("com_cabec").Rows(dsFinanceiroWeb.Tables("com_cabec").Rows.Count - 1)

            stFinanceiro.comissaobaserestituir = dw.Item("comissaobruta")
            stFinanceiro.comissaotrabrestituir = dw.Item("comissaotrab")
            stFinanceiro.impostorestituir = dw.Item("impostoretido")
            stFinanceiro.descontorestituir = dw.Item("desconto")
            dw = Nothing
        End If
        abrir_form(frmFinanceiroSeguroPL, True)
        If stFinanceiro.confirma Then

            stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()
        End If

    End Sub

    Private Sub cmdAlteraLancamento_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAlteraLancamento.ItemClick
        alterar_lancamento()
    End Sub

    Private Sub cmdAlteraParcelaCliente_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAlteraParcelaCliente.ItemClick
        ' Editing a client installment requires both a header and at least one seg_parcelas row.
        ' It also requires a valid focused row in GridView1.
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Exit Sub
        If dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        ' With a single header, row 0 is used regardless of the grid focus. With several headers,
        ' the focused GridView1 row decides via wn_linhadev. A header code of 0 aborts.
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("codigo")
        Else
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("codigo")
        End If
        If stFinanceiro.codigocabec = 0 Then Exit Sub

        ' With a single header, the installment is taken from the focused GridView3 row and must
        ' have cod_status 1. With several headers, frmSelecionarParcela chooses the installment,
        ' and the edit only proceeds if that form sets confirma.
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            If dsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_linhadev(GridView3)).Item("cod_status") <> 1 Then
                mensagem("Atenção!", "Apenas parcela com Status ABERTO podem ser alteradas.")
                Exit Sub
            End If

            stFinanceiro.codigoparcela = dsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_linhadev(GridView3)).Item("codigo")
        Else
            stFinanceiro.confirma = False
            abrir_form(frmSelecionarParcela, True)
            If Not stFinanceiro.confirma Then Exit Sub
        End If
        ' frmAlteraParcela is opened without checking confirma afterwards, so no reload follows
        ' this edit here.
        abrir_form(frmAlteraParcela, True)
    End Sub
    Private Sub cmdAlteraDataProducao_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAlteraDataProducao.ItemClick
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("codigo")
        Else
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("codigo")
        End If
        If stFinanceiro.codigocabec = 0 Then Exit Sub
        abrir_form(frmAlteraDataProducao, True)
    End Sub

    Private Sub cmdAlteraParcelaComissao_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAlteraParcelaComissao.ItemClick
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("codigo")
        Else
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("codigo")
        End If

        ' Two kinds of header are refused here. Type 5 holds only client installments. Type 1 with
        ' a negative premioliquido is sent to the general entry edit instead. For example,
        ' cod_tipolanca 1 with premioliquido -150 shows the message and exits, while a
        ' premioliquido of 150 continues.
        If dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("cod_tipolanca") = 5 Then
            mensagem("Atenção!", "Este lançamento é apenas de Parcelas do Cliente. Não pode ser alterado.")
            Exit Sub
        End If
        If dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("cod_tipolanca") = 1 Then
            If dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("premioliquido") < 0 Then
                mensagem("Atenção!", "Utilize a Alterção de Lançamento para alterar lançamentos de restituição.")
                Exit Sub
            End If
        End If
        If stFinanceiro.codigocabec = 0 Then Exit Sub
        ' confirma is cleared just before opening, so the check below reflects only this form's
        ' outcome.
        stFinanceiro.confirma = False
        stFinanceiro.restituicao = False

        abrir_form(frmAlteraParcelaComissao, True)
        If stFinanceiro.confirma Then

            stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()
        End If
    End Sub

    Private Sub cmdAlteraParcelaMultipla_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAlteraParcelaMultipla.ItemClick
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Exit Sub
        If dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("codigo")
            ' Besides the header code, this handler passes the trimmed obs text as numerotitulo.
            ' It also clears reciboparcela before frmAlteraParcelaCliente opens.
            stFinanceiro.numerotitulo = Trim(dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("obs"))
        Else
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("codigo")
            stFinanceiro.numerotitulo = Trim(dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("obs"))
        End If
        If stFinanceiro.codigocabec = 0 Then Exit Sub
        stFinanceiro.confirma = False
        stFinanceiro.restituicao = False
        stFinanceiro.reciboparcela = False
        abrir_form(frmAlteraParcelaCliente, True)
        If stFinanceiro.confirma Then

            stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()
        End If

    End Sub

    Private Sub cmdDuplicarLancamento_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDuplicarLancamento.ItemClick

        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("codigo")
        Else
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("codigo")
        End If

        ' The server is only called after the user answers the confirmation prompt. The server
        ' creates the copy from the header code alone.
        If Not confirma("Duplicar", "Pode duplicar o lançamento ?", True) Then Exit Sub
        Dim wlok As Boolean = True
        Dim t1 As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                t1 = webservicelocal.frmFinanceiroSeguro_DuplicaLancamento(wc_wregcliente, stFinanceiro.codigocabec)
            Catch ex As Exception
                wlok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim clienteWeb As New webSyteLio.ServiceSoapClient
                clienteWeb = criar_obj_web(0)
                t1 = clienteWeb.frmFinanceiroSeguro_DuplicaLancamento(wc_wregcliente, stFinanceiro.codigocabec)
            Catch ex As Exception
                wlok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wlok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' On success, the grids are reloaded so the new duplicate appears in com_cabec.
        If t1.Rows(0).Item("vf") = False Then
            erro_comum(t1.Rows(0).Item("mensagem"))
        Else

            prepara_grids_dataset_inicio()
            stFinanceiro.confirmaoutras = True
        End If
    End Sub
    Private Sub cmdConfirmarLancamento_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdConfirmarLancamento.ItemClick
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        Dim wc_msg As String = ""
        Dim wnconfirma As Boolean = True
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("codigo")
            ' wnconfirma is the negation of the stored lancamentoconfirmado flag, so the action
            ' toggles the state. A header currently marked True is sent False, and the prompt text
            ' below is chosen to match the direction of the change.
            wnconfirma = Not dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("lancamentoconfirmado")
        Else
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("codigo")
            wnconfirma = Not dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("lancamentoconfirmado")
        End If
        If wnconfirma Then
            wc_msg = "Pode colocar o lançamento como CONFIRMADO ?"
        Else
            wc_msg = "Pode colocar o lançamento como NÃO CONFIRMADO ?"
        End If
        ' Declining the prompt leaves both the server and the grids unchanged.
        If Not confirma("Confirmar", wc_msg, True) Then Exit Sub
        Dim wlok As Boolean = True
        Dim t1 As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                t1 = webservicelocal.frmFinanceiroSeguro_ConfirmarLancamento(wc_wregcliente, stFinanceiro.codigocabec, wnconfirma)
            Catch ex As Exception
                wlok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim clienteWeb As New webSyteLio.ServiceSoapClient
                clienteWeb = criar_obj_web(0)
                t1 = clienteWeb.frmFinanceiroSeguro_ConfirmarLancamento(wc_wregcliente, stFinanceiro.codigocabec, wnconfirma)
            Catch ex As Exception
                wlok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wlok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply is handled the same way as in the other server calls: vf False shows the
        ' server's message, otherwise the grids are reloaded.
        If t1.Rows(0).Item("vf") = False Then
            erro_comum(t1.Rows(0).Item("mensagem"))
        Else
            stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()
        End If
    End Sub
    ''' <summary>
    ''' Deletes the selected header. It is blocked while lancamento_baixado finds any settled
    ''' commission or installment for that header, so those settlements must be reversed first.
    ''' </summary>
    Private Sub BarButtonItem20_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem20.ItemClick
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Exit Sub
        If Not linha_valida(GridView1) Then Exit Sub
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("codigo")
        Else
            stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("codigo")
        End If
        If stFinanceiro.codigocabec <> 0 Then
            If lancamento_baixado(stFinanceiro.codigocabec) Then
                mensagem("Atenção!", "Este lançamento possui comissões e/ou parcelas baixadas. Estorne as baixas antes de excluir o lançamento.")
                Exit Sub
            End If
        End If
        ' The prompt shows valorcomissao from the focused GridView1 row, formatted with "n2". That
        ' format gives two decimals with the current culture's group separators, so 1234.5 appears
        ' as 1,234.50 under an English culture.
        If Not confirma("Excluir", "Pode excluir o lançamento com comissão prevista de " & Format(dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1)).Item("valorcomissao"), "n2") & " ?", True) Then Exit Sub
        Dim wlok As Boolean = True
        Dim t1 As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                t1 = webservicelocal.frmFinanceiroSeguro_Excluir(wc_wregcliente, stFinanceiro.codigocabec)
            Catch ex As Exception
                wlok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim clienteWeb As New webSyteLio.ServiceSoapClient
                clienteWeb = criar_obj_web(0)
                t1 = clienteWeb.frmFinanceiroSeguro_Excluir(wc_wregcliente, stFinanceiro.codigocabec)
            Catch ex As Exception
                wlok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wlok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' After a successful delete, the grids are rebuilt and confirmaoutras is set, as the other
        ' change actions do.
        If t1.Rows(0).Item("vf") = False Then
            erro_comum(t1.Rows(0).Item("mensagem"))
        Else
            prepara_grids_dataset_inicio()
            stFinanceiro.confirmaoutras = True

        End If
    End Sub


End Class
