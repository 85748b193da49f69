''' <summary>
''' Lets the user change the expected date and value of the commission installments for the current
''' header, stFinanceiro.codigocabec. On load, carrega_grid copies that header's rows from
''' frmFinanceiroSeguro.dsFinanceiroWeb into the local com_parcelas table and records each row's
''' original date and value in tbCompara at the same position. The grid unlocks editing only on rows
''' whose status is 1 or null. Saving compares each row with its snapshot by index, then sends the
''' changed installments, their rateio rows and a rounded total to a web service. On success it sets
''' stFinanceiro.confirma and closes the form.
''' </summary>
Public Class frmAlteraParcelaComissao

    ''' <summary>
    ''' Holds the original dtprevista and vlprevisto, with row i matching row i of com_parcelas;
    ''' change detection depends on that order staying fixed. Its columns are added in carrega_grid,
    ''' so that function can run only once per form instance.
    ''' </summary>
    Dim tbCompara As New DataTable

    Private Sub frmAlteraParcelaComissao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' When no installment can be edited, the form disposes itself during Load and never shows.
        If carrega_grid() = False Then
            Me.Dispose()
        End If

    End Sub

    Function carrega_grid() As Boolean

        Dim wl_cod_parcela As Integer = 0
        Dim wdt_parcela As Date = Today
        Dim wl_temstatus As Boolean = False

        ' Cria copia comparação
        tbCompara.Columns.Add("dtprevista", GetType(Date))
        tbCompara.Columns.Add("vlprevisto", GetType(Single))

        ' Clearing first means the local table holds only this header's rows, which keeps its
        ' positions aligned with tbCompara.
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()

        For i As Integer = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_parcelas").Rows.Count - 1
            Dim tbrow As DataRow = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_parcelas").Rows(i)
            ' Only rows belonging to the header chosen on the calling form are loaded.
            If tbrow("cod_cabec") = stFinanceiro.codigocabec Then

                If wl_cod_parcela = 0 Then
                    wl_cod_parcela = tbrow("codigo")
                    wdt_parcela = tbrow("dtprevista")
                End If

                'cria tabela parcela para salvar
                DsFinanceiroSeguro.com_parcelas.Rows.Add()
                ' Rows.Add() without arguments appends an empty row, which is then filled by
                ' addressing the last index.
                DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1)("codigo") = tbrow("codigo")
                DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1)("cod_cabec") = tbrow("cod_cabec")
                DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1)("cod_status") = tbrow("cod_status")
                DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1)("nparcela") = tbrow("nparcela")
                DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1)("dtprevista") = tbrow("dtprevista")
                DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1)("vlprevisto") = tbrow("vlprevisto")
                DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1)("dtrecebe") = tbrow("dtrecebe")
                DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1)("vlrecebe") = tbrow("vlrecebe")
                DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1)("cod_proposta") = tbrow("cod_proposta")

                ' The snapshot row is added in the same iteration, so both tables grow in step.
                tbCompara.Rows.Add()
                tbCompara.Rows(tbCompara.Rows.Count - 1)("dtprevista") = tbrow("dtprevista")
                tbCompara.Rows(tbCompara.Rows.Count - 1)("vlprevisto") = tbrow("vlprevisto")

                ' The form stays open only if at least one row has status 1 or no status.
                If IsDBNull(tbrow("cod_status")) OrElse tbrow("cod_status") = 1 Then
                    wl_temstatus = True
                End If

            End If
        Next

        ' Marks the copied rows as unchanged. Edits are still detected by comparing values with
        ' tbCompara, not by RowState.
        DsFinanceiroSeguro.com_parcelas.AcceptChanges()
        tbCompara.AcceptChanges()

        ComstatusBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_status")

        ' For example, three rows with status 2, 3 and 3 leave wl_temstatus False, so the warning
        ' is shown and Load disposes the form.
        If wl_temstatus = False Then
            mensagem("Atenção!", "Este lançamento não tem comissões em aberto que podem ser alteradas.")
            carrega_grid = False
            Exit Function
        End If
        carrega_grid = True

    End Function


    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' A negative handle is not a data row, so there is nothing to lock or unlock.
        If GridView1.FocusedRowHandle < 0 Then Exit Sub

        Dim x_codstatus As Integer
        ' A null status counts as 1, the same rule carrega_grid uses to decide whether anything is
        ' editable.
        If IsDBNull(DsFinanceiroSeguro.com_parcelas.Rows(wn_linhadev(GridView1))("cod_status")) = True Then
            x_codstatus = 1
        Else
            x_codstatus = DsFinanceiroSeguro.com_parcelas.Rows(wn_linhadev(GridView1))("cod_status")
        End If

        ' Editing and focus for the date and value columns are set per focused row. Status 1
        ' unlocks both, and any other status locks both.
        If x_codstatus = 1 Then

            GridView1.Columns("dtprevista").OptionsColumn.AllowEdit = True
            GridView1.Columns("vlprevisto").OptionsColumn.AllowEdit = True
            GridView1.Columns("dtprevista").OptionsColumn.AllowFocus = True
            GridView1.Columns("vlprevisto").OptionsColumn.AllowFocus = True

        Else

            GridView1.Columns("dtprevista").OptionsColumn.AllowEdit = False
            GridView1.Columns("vlprevisto").OptionsColumn.AllowEdit = False
            GridView1.Columns("dtprevista").OptionsColumn.AllowFocus = False
            GridView1.Columns("vlprevisto").OptionsColumn.AllowFocus = False

        End If

    End Sub


    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        'verifica alteração
        Dim wbvf As Boolean = verifica_alteracao_tb()
        ' Nothing is sent when every row still matches its snapshot.
        If wbvf = False Then
            mensagem("Atenção!", "Não foram feitas alterações para salvar.")
            Exit Sub
        End If

        If Not confirma("Salvar", "Pode salvar alterações ?", True) Then Exit Sub

        ' criar tabela pedido
        Dim tbparcelas As New DataTable("com_parcelas")
        tbparcelas.Columns.Add("codigo", GetType(Integer))
        tbparcelas.Columns.Add("cod_proposta", GetType(Integer))
        tbparcelas.Columns.Add("cod_cabec", GetType(Integer))
        tbparcelas.Columns.Add("dtprevista", GetType(Date))
        tbparcelas.Columns.Add("vlprevisto", GetType(Single))

        Dim tbrateio As New DataTable("com_rateio")
        tbrateio.Columns.Add("cod_parcela", GetType(Integer))
        tbrateio.Columns.Add("cod_produtor", GetType(Integer))
        tbrateio.Columns.Add("rateio", GetType(Single))

        Dim i As Integer
        Dim wcweb As Integer
        Dim wvlparcela As Single = 0

        For i = 0 To DsFinanceiroSeguro.com_parcelas.Rows.Count - 1

            Dim tbrowpar As DataRow = DsFinanceiroSeguro.com_parcelas.Rows(i)

            ' The total covers every row except those with status 3, whether or not the row
            ' changed. For example, values 100 (status 1), 50 (status 3) and 25.5 (null status)
            ' give 125.5.
            If IsDBNull(tbrowpar.Item("cod_status")) OrElse tbrowpar.Item("cod_status") <> 3 Then    ' devolvido
                wvlparcela = wvlparcela + tbrowpar.Item("vlprevisto")
            End If

            ' Compares against the snapshot row at the same index, and only rows that differ go
            ' into tbparcelas. Because Or is used, both comparisons are evaluated.
            If tbrowpar.Item("dtprevista") <> tbCompara.Rows(i).Item("dtprevista") Or
                tbrowpar.Item("vlprevisto") <> tbCompara.Rows(i).Item("vlprevisto") Then

                tbparcelas.Rows.Add()
                tbparcelas.Rows(tbparcelas.Rows.Count - 1)("codigo") = tbrowpar.Item("codigo")
                tbparcelas.Rows(tbparcelas.Rows.Count - 1)("cod_proposta") = tbrowpar.Item("cod_proposta")
                tbparcelas.Rows(tbparcelas.Rows.Count - 1)("cod_cabec") = tbrowpar.Item("cod_cabec")
                tbparcelas.Rows(tbparcelas.Rows.Count - 1)("dtprevista") = data12(tbrowpar.Item("dtprevista"))
                tbparcelas.Rows(tbparcelas.Rows.Count - 1)("vlprevisto") = tbrowpar.Item("vlprevisto")

                ' For each changed installment, copies every com_rateio row whose cod_parcela
                ' matches, so the service receives the split together with the installment.
                For wcweb = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows.Count - 1
                    If tbrowpar("codigo") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows(wcweb)("cod_parcela") Then
                        tbrateio.Rows.Add()
                        tbrateio.Rows(tbrateio.Rows.Count - 1)("cod_parcela") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows(wcweb)("cod_parcela")
                        tbrateio.Rows(tbrateio.Rows.Count - 1)("cod_produtor") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows(wcweb)("cod_produtor")
                        tbrateio.Rows(tbrateio.Rows.Count - 1)("rateio") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows(wcweb)("rateio")
                    End If
                Next

            End If

        Next

        ' Rounds the Single sum to two decimals before it is sent.
        wvlparcela = Math.Round(wvlparcela, 2)

        tbparcelas.AcceptChanges()
        tbrateio.AcceptChanges()

        Dim wbvl As Boolean = True
        Dim tb1 As New DataTable

        ' Access type "D" calls webservicelocal; any other value uses the SOAP client from
        ' criar_obj_web(0). Both paths pass the same five arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb1 = webservicelocal.frmAlteraParcelaComissao_Salvar(wc_wregcliente, stFinanceiro.codigocabec, wvlparcela, tbparcelas, tbrateio)
            Catch ex As Exception
                ' Any exception, not only a network failure, ends up as the connection message
                ' below.
                wbvl = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                tb1 = webservice.frmAlteraParcelaComissao_Salvar(wc_wregcliente, stFinanceiro.codigocabec, wvlparcela, tbparcelas, tbrateio)
            Catch ex As Exception
                wbvl = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wbvl = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The service answers with a table whose first row carries the flag vf and a mensagem.
            ' On failure the form stays open with the edits intact, so the user can retry.
            If tb1.Rows(0).Item("vf") = False Then
                erro_comum(tb1.Rows(0).Item("mensagem"))
            Else

                'atualizou
                stFinanceiro.confirma = True

                ' Runs only after the service confirms, once stFinanceiro.confirma has been set
                ' for the calling form.
                Me.Dispose()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True when any row's date or value differs from its snapshot at the same index. The
    ''' loop does not stop at the first difference.
    ''' </summary>
    Function verifica_alteracao_tb() As Boolean
        Dim i As Integer
        verifica_alteracao_tb = False
        For i = 0 To DsFinanceiroSeguro.com_parcelas.Rows.Count - 1
            Dim tbrowpar As DataRow = DsFinanceiroSeguro.com_parcelas.Rows(i)
            If tbrowpar.Item("dtprevista") <> tbCompara.Rows(i).Item("dtprevista") Or
                tbrowpar.Item("vlprevisto") <> tbCompara.Rows(i).Item("vlprevisto") Then
                verifica_alteracao_tb = True
            End If
        Next
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Asks for confirmation only when there are unsaved edits; otherwise the form closes at
        ' once.
        If verifica_alteracao_tb() = True Then
            If confirma("Sair", "Pode sair sem salvar alterações ?", True) Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If

    End Sub

End Class
