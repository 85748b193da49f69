''' <summary>
''' Loads the installments of one header from the shared seg_parcelas table of frmFinanceiroSeguro
''' into this form's grid table, and keeps a parallel snapshot in tbCompara. The user then edits
''' rows or runs bulk actions. Saving validates every row, sends only the rows that differ from the
''' snapshot to a web service, and on success sets stFinanceiro.confirma and disposes the form.
''' Change detection pairs grid row i with snapshot row i, so both tables must keep the same row
''' count and order. When stFinanceiro.reciboparcela is set, the same form instead shows a read-only
''' grid whose only action prints a receipt.
''' </summary>
Public Class frmAlteraParcelaCliente

    ''' <summary>
    ''' Rows are loaded before any mode setup. If loading reports failure, the form is disposed and
    ''' the handler returns at once.
    ''' </summary>
    Private Sub frmAlteraParcelaCliente_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '
        If Not carrega_grid() Then
            Me.Dispose()
            Exit Sub
            '
        End If
        '
        If stFinanceiro.reciboparcela Then
            Me.Text = "Impressão de Recibo da Parcela"
        Else
            Me.Text = "Altera Parcelas do Cliente"
        End If
        '
        navSelecionar.Visible = Not stFinanceiro.reciboparcela
        navReorganizar.Visible = Not stFinanceiro.reciboparcela
        navValores.Visible = Not stFinanceiro.reciboparcela
        navLiquidar.Visible = Not stFinanceiro.reciboparcela
        navAberto.Visible = Not stFinanceiro.reciboparcela
        navRecibo.Visible = stFinanceiro.reciboparcela
        '
        GridView1.Columns("nparcela").OptionsColumn.AllowEdit = Not stFinanceiro.reciboparcela
        GridView1.Columns("dtvencimento").OptionsColumn.AllowEdit = Not stFinanceiro.reciboparcela
        GridView1.Columns("valor").OptionsColumn.AllowEdit = Not stFinanceiro.reciboparcela
        GridView1.Columns("dtpagamento").OptionsColumn.AllowEdit = Not stFinanceiro.reciboparcela
        GridView1.Columns("cod_status").OptionsColumn.AllowEdit = Not stFinanceiro.reciboparcela
        '
        GridView1.Columns("nparcela").OptionsColumn.AllowFocus = Not stFinanceiro.reciboparcela
        GridView1.Columns("dtvencimento").OptionsColumn.AllowFocus = Not stFinanceiro.reciboparcela
        GridView1.Columns("valor").OptionsColumn.AllowFocus = Not stFinanceiro.reciboparcela
        GridView1.Columns("dtpagamento").OptionsColumn.AllowFocus = Not stFinanceiro.reciboparcela
        GridView1.Columns("cod_status").OptionsColumn.AllowFocus = Not stFinanceiro.reciboparcela
        '
    End Sub

    ''' <summary>
    ''' Snapshot of the values as loaded, row for row with DsFinanceiroSeguro.seg_parcelas.
    ''' houve_alteracao_linha reads it by index to decide which rows to send.
    ''' </summary>
    Dim tbCompara As New dsFinanceiroSeguro.seg_parcelasDataTable

    ''' <summary>
    ''' Copies matching rows into both the grid table and the snapshot and binds the status lookup
    ''' to the shared com_status table. The grid table is cleared first; tbCompara is not cleared
    ''' here.
    ''' </summary>
    Public Function carrega_grid() As Boolean
        '
        Dim wn_wregparcela As Integer
        '
        DsFinanceiroSeguro.seg_parcelas.Rows.Clear()
        '
        For wn_wregparcela = 0 To frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            ' A row is taken only when its cod_cabec equals stFinanceiro.codigocabec. Each match
            ' is appended to both tables in the same pass, which keeps their indexes aligned.
            If frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("cod_cabec") = stFinanceiro.codigocabec Then
                DsFinanceiroSeguro.seg_parcelas.Rows.Add()
                DsFinanceiroSeguro.seg_parcelas.Rows(DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1)("codigo") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("codigo")
                DsFinanceiroSeguro.seg_parcelas.Rows(DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1)("cod_status") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("cod_status")
                DsFinanceiroSeguro.seg_parcelas.Rows(DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1)("nparcela") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("nparcela")
                DsFinanceiroSeguro.seg_parcelas.Rows(DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1)("dtvencimento") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("dtvencimento")
                DsFinanceiroSeguro.seg_parcelas.Rows(DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1)("valor") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("valor")
                DsFinanceiroSeguro.seg_parcelas.Rows(DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1)("dtpagamento") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("dtpagamento")
                '
                tbCompara.Rows.Add()
                tbCompara.Rows(tbCompara.Rows.Count - 1)("codigo") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("codigo")
                tbCompara.Rows(tbCompara.Rows.Count - 1)("cod_status") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("cod_status")
                tbCompara.Rows(tbCompara.Rows.Count - 1)("nparcela") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("nparcela")
                tbCompara.Rows(tbCompara.Rows.Count - 1)("dtvencimento") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("dtvencimento")
                tbCompara.Rows(tbCompara.Rows.Count - 1)("valor") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("valor")
                tbCompara.Rows(tbCompara.Rows.Count - 1)("dtpagamento") = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_wregparcela)("dtpagamento")
                '
            End If
        Next
        '
        Me.DsFinanceiroSeguro.seg_parcelas.AcceptChanges()
        '
        Me.ComstatusBindingSource.DataSource = frmFinanceiroSeguro.DsFinanceiroWeb.Tables("com_status")
        '
        Return True
    End Function

    ''' <summary>
    ''' Save path: commit pending grid edits, validate, collect changed rows, confirm, call the
    ''' service, then close on success.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        Dim wn_wregparcela As Integer
        '
        SegparcelasBindingSource.EndEdit()
        '
        If Not consiste_campos() Then
            Exit Sub
        End If
        '
        Dim tb As New DataTable("seg_parcelas")
        tb.Columns.Add("codigo", GetType(Integer))
        tb.Columns.Add("nparcela", GetType(Integer))
        tb.Columns.Add("dtvencimento", GetType(Date))
        tb.Columns.Add("valor", GetType(Single))
        tb.Columns.Add("dtpagamento", GetType(Date))
        tb.Columns.Add("cod_status", GetType(Integer))
        '
        For wn_wregparcela = 0 To DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1
            ' Only changed rows are sent. For example, with 12 loaded rows and only the third
            ' row's value edited, tb holds one row.
            If houve_alteracao_linha(wn_wregparcela) Then
                tb.Rows.Add()
                tb.Rows(tb.Rows.Count - 1)("codigo") = DsFinanceiroSeguro.seg_parcelas.Rows(wn_wregparcela)("codigo")
                tb.Rows(tb.Rows.Count - 1)("nparcela") = DsFinanceiroSeguro.seg_parcelas.Rows(wn_wregparcela)("nparcela")
                ' Both date columns pass through data12 before being stored in the Date columns.
                tb.Rows(tb.Rows.Count - 1)("dtvencimento") = data12(DsFinanceiroSeguro.seg_parcelas.Rows(wn_wregparcela)("dtvencimento"))
                tb.Rows(tb.Rows.Count - 1)("valor") = DsFinanceiroSeguro.seg_parcelas.Rows(wn_wregparcela)("valor")
                tb.Rows(tb.Rows.Count - 1)("dtpagamento") = data12(DsFinanceiroSeguro.seg_parcelas.Rows(wn_wregparcela)("dtpagamento"))
                tb.Rows(tb.Rows.Count - 1)("cod_status") = DsFinanceiroSeguro.seg_parcelas.Rows(wn_wregparcela)("cod_status")
            End If
        Next
        '
        If tb.Rows.Count = 0 Then
            ' When no row differs from the snapshot, nothing is sent and the form stays open.
            mensagem("Atenção!", "Não foram feitas alterações para serem salvas.")
            Exit Sub
        End If
        '
        If Not confirma("Salvar", "Pode salvar alterações ?", True) Then
            Exit Sub
        End If
        '
        Dim vf As Boolean = True
        Dim tbero As New DataTable
        '
        If wc_tipoacesso = "D" Then
            '
            Try
                exibir_aguardando()
                tbero = webservicelocal.frmAlteraParcelaSeguroMultipla_Salvar(wc_wregcliente, tb)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                '
                Dim wb_seg As New webSyteLio.ServiceSoapClient
                ' The client created on the line above is replaced by the one returned from
                ' criar_obj_web(0).
                wb_seg = criar_obj_web(0)
                tbero = wb_seg.frmAlteraParcelaSeguroMultipla_Salvar(wc_wregcliente, tb)
                '
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
            '
        End If
        '
        If Not vf Then
            ' An exception in either branch lands here as a connection message, and the form stays
            ' open so the edits are kept.
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        ElseIf tbero.Rows(0)("vf") = False Then
            ' The first reply row carries a vf flag and a message. A false flag means the server
            ' refused, and its message is shown.
            erro_comum(tbero.Rows(0)("mensagem"))
            ' When the reply row's flag is not false, the code after this block sets
            ' stFinanceiro.confirma for the caller and disposes the form.
            Exit Sub
        End If
        '
        stFinanceiro.confirma = True
        '
        Me.Dispose()
        '
    End Sub

    ''' <summary>
    ''' Runs two passes. The first stops at the first row that lacks a number, due date or value, or
    ''' that has a status other than 1 with no payment date. The second looks for a repeated
    ''' installment number.
    ''' </summary>
    Function consiste_campos() As Boolean
        '
        Dim wn_wreg, wn_wreg2, wn_parcela As Integer
        Dim wb_existe As Boolean
        '
        For wn_wreg = 0 To DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1
            With DsFinanceiroSeguro.seg_parcelas.Rows(wn_wreg)
                If IsDBNull(.Item("nparcela")) Then
                    mensagem("Atenção!", "Número de Parcela inválido!")
                    Return False
                ElseIf IsDBNull(.Item("dtvencimento")) Then
                    mensagem("Atenção!", "Data de Vencimento inválida!")
                    Return False
                ElseIf IsDBNull(.Item("valor")) Then
                    mensagem("Atenção!", "Valor inválido!")
                    Return False
                ' Status 1 is the only status allowed without a payment date; the message names
                ' the others as liquidated or cancelled.
                ElseIf .Item("cod_status") <> 1 Then
                    If IsDBNull(.Item("dtpagamento")) Then
                        mensagem("Atenção!", "Informar a Data de Pagamento para status LIQUIDADO ou CANCELADO.")
                        Return False
                    End If
                End If
            End With
        Next
        '
        '
        wb_existe = False
        '
        For wn_wreg = 0 To DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1
            ' Each row's number is compared with every other row's number, which takes n squared
            ' comparisons.
            With DsFinanceiroSeguro.seg_parcelas.Rows(wn_wreg)
                '
                wn_parcela = .Item("nparcela")
                '
                For wn_wreg2 = 0 To DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1
                    ' The index check skips comparing a row with itself. With numbers 1, 2, 2, row
                    ' 1 matches row 2, and both loops stop at the first duplicate.
                    If wn_parcela = DsFinanceiroSeguro.seg_parcelas.Rows(wn_wreg2)("nparcela") And wn_wreg <> wn_wreg2 Then
                        wb_existe = True
                        Exit For
                    End If
                Next
                '
            End With
            '
            If wb_existe Then
                Exit For
            End If
            '
        Next
        '
        If wb_existe Then
            mensagem("Atenção!", "Número de parcela repetido!")
            Return False
        End If
        '
        Return True
    End Function

    ''' <summary>
    ''' Compares grid row wn_linha with snapshot row wn_linha, relying on the aligned order set up
    ''' in carrega_grid.
    ''' </summary>
    Function houve_alteracao_linha(wn_linha As Integer) As Boolean
        '
        With DsFinanceiroSeguro.seg_parcelas.Rows(wn_linha)
            ' A payment date that was added or cleared counts as a change before any value is
            ' compared.
            If IsDBNull(.Item("dtpagamento")) And Not IsDBNull(tbCompara.Rows(wn_linha)("dtpagamento")) Then
                Return True
            ElseIf Not IsDBNull(.Item("dtpagamento")) And IsDBNull(tbCompara.Rows(wn_linha)("dtpagamento")) Then
                Return True
            ' The remaining fields are compared directly. The payment date is compared only when
            ' the current one is set, and the two branches above ensure the snapshot date is then
            ' also set.
            ElseIf .Item("nparcela") <> tbCompara.Rows(wn_linha)("nparcela") Or
                    .Item("dtvencimento") <> tbCompara.Rows(wn_linha)("dtvencimento") Or
                    .Item("valor") <> tbCompara.Rows(wn_linha)("valor") Or
                    .Item("cod_status") <> tbCompara.Rows(wn_linha)("cod_status") Or
                    (Not IsDBNull(.Item("dtpagamento")) AndAlso .Item("dtpagamento") <> tbCompara.Rows(wn_linha)("dtpagamento")) Then
                Return True
            Else
                Return False
            End If
        End With
        '
    End Function

    ''' <summary>
    ''' Renumbers and reschedules from the selected row to the end of the table. The grid's row
    ''' index from wn_linhadev is used directly as the table row index.
    ''' </summary>
    Private Sub navReorganizar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navReorganizar.LinkClicked
        Dim wn_parcela As Integer
        Dim wd_vencto As Date
        Dim wn_seq, wn_wreg As Integer
        '
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        '
        If wn_linhadev(GridView1) = DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1 Then
            ' The last row is refused because no later rows exist to reorganize.
            mensagem("Atenção!", "Reorganização não pode ser feita na última parcela.")
            Exit Sub
        End If
        '
        If Not confirma("Reorganizar", "Confirma reorganização da numeração e vencimento das parcelas a partir da parcela selecionda ?", True) Then
            Exit Sub
        End If
        '
        SegparcelasBindingSource.EndEdit()
        '
        wn_parcela = 0
        ' These defaults are overwritten at once by the selected row's values.
        wd_vencto = Today
        '
        With DsFinanceiroSeguro.seg_parcelas.Rows(wn_linhadev(GridView1))
            ' The selected row's number and due date are the base for every following row.
            wn_parcela = .Item("nparcela")
            wd_vencto = .Item("dtvencimento")
        End With
        '
        wn_seq = 0
        '
        For wn_wreg = wn_linhadev(GridView1) To DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1
            ' wn_seq starts at 0, so the selected row keeps its own values. The row k places
            ' further down gets number base+k and due date base+k months.
            With DsFinanceiroSeguro.seg_parcelas.Rows(wn_wreg)
                .Item("nparcela") = wn_parcela + wn_seq
                ' Each date is computed from the base, not from the previous row. A base on day 31
                ' yields the last day of shorter months, while the next long month returns to day
                ' 31.
                .Item("dtvencimento") = wd_vencto.AddMonths(wn_seq)
            End With
            wn_seq += 1
        Next
        '
        DsFinanceiroSeguro.seg_parcelas.AcceptChanges()
        '
    End Sub

    ''' <summary>
    ''' Copies the selected row's value into that row and every row after it. For example, selecting
    ''' row 2 of 5 with value 150 sets rows 2 to 4 to 150 and leaves rows 0 and 1 unchanged.
    ''' </summary>
    Private Sub navValores_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navValores.LinkClicked
        Dim wf_valor As Single
        Dim wn_wreg As Integer
        '
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        '
        If wn_linhadev(GridView1) = DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1 Then
            ' The last row is refused because no later rows would change.
            mensagem("Atenção!", "Padronização de valores não pode ser feita na última parcela.")
            Exit Sub
        End If
        '
        If Not confirma("Padronizar", "Confirma padronização de valores das parcelas ?", True) Then
            Exit Sub
        End If
        '
        wf_valor = 0
        '
        With DsFinanceiroSeguro.seg_parcelas.Rows(wn_linhadev(GridView1))
            wf_valor = .Item("valor")
        End With
        '
        For wn_wreg = wn_linhadev(GridView1) To DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1
            With DsFinanceiroSeguro.seg_parcelas.Rows(wn_wreg)
                .Item("valor") = wf_valor
            End With
        Next
        '
        DsFinanceiroSeguro.seg_parcelas.AcceptChanges()
        '
    End Sub

    ''' <summary>
    ''' Acts on all rows, whatever the selection; a valid selection is only a precondition.
    ''' </summary>
    Private Sub navLiquidar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLiquidar.LinkClicked
        Dim wn_wreg As Integer
        '
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        '
        If Not confirma("Liquidar", "Confirma liquidação de todas as parcelas ?", True) Then
            Exit Sub
        End If
        '
        For wn_wreg = 0 To DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1
            With DsFinanceiroSeguro.seg_parcelas.Rows(wn_wreg)
                ' Each row is set to status 2 with its payment date equal to its due date, which
                ' satisfies consiste_campos' rule for non-open status.
                .Item("dtpagamento") = .Item("dtvencimento")
                .Item("cod_status") = 2
            End With
        Next
        '
        DsFinanceiroSeguro.seg_parcelas.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Acts on all rows, setting status 1 and clearing the payment date. Status 1 is the only
    ''' status that consiste_campos accepts without a date.
    ''' </summary>
    Private Sub navAberto_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAberto.LinkClicked
        Dim wn_wreg As Integer
        '
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        '
        If Not confirma("Aberto", "Confirma status de todas as parcelas para EM ABERTO ?", True) Then
            Exit Sub
        End If
        '
        For wn_wreg = 0 To DsFinanceiroSeguro.seg_parcelas.Rows.Count - 1
            With DsFinanceiroSeguro.seg_parcelas.Rows(wn_wreg)
                .Item("dtpagamento") = DBNull.Value
                .Item("cod_status") = 1
            End With
        Next
        '
        DsFinanceiroSeguro.seg_parcelas.AcceptChanges()
        '
    End Sub

    ''' <summary>
    ''' Needs a valid selection. It copies the client code into stProposta and commits grid edits
    ''' before opening the receipt dialog.
    ''' </summary>
    Private Sub navRecibo_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRecibo.LinkClicked
        '
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        '
        stProposta.codcli = stCliente.codcli
        '
        SegparcelasBindingSource.EndEdit()
        ' Committing here does not affect the snapshot, which lives in tbCompara.
        DsFinanceiroSeguro.seg_parcelas.AcceptChanges()
        '
        frmReciboParcela.ShowDialog()
        '
    End Sub

    ''' <summary>
    ''' Closes without saving, so unsaved grid edits are lost.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
