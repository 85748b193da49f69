' Reads the plain text of an insurance proposal held in TextBox1 and turns its payment section
' into rows of the in-memory dataset dsImportaMemoria: an installment header in cab_parcelas, one
' parcelas row per installment and one premios row. The work runs in a fixed order: a reference
' month is taken from the coverage line, then the payment method, due dates, bank or card data,
' installment count and value, and last the premium amounts. Débito data passes to the installment
' loop through the class fields wc_banco, wc_agencia, wc_conta, wc_pessoa and wc_cpfcnpj. A
' "CRÉDITO EM CONTA" payment skips all of this and leaves stImporta.confirma False.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when the text was processed, whatever it held, and False only when an exception
    ''' reaches the Catch; rows added before that exception stay in the dataset.
    ''' </summary>
    Public Function carregar_financeiro_05177_2019() As Boolean
        Try
            Dim w1 As Integer
            Dim ws As String
            Dim wt As String
            Dim w_iof As Single
            Dim w_iof_parc As Single
            Dim wtaxa As Single
            Dim wformapag As Integer
            Dim wfpagread As Boolean
            Dim wvigini As Date
            Dim wvigfin As Date
            Dim wqtdparcelas As Integer
            Dim w1mes As String
            Dim w1ano As String
            Dim w2mes As String
            Dim w2ano As String
            Dim wdatavig As Date
            w_iof = frmFinanceiroSeguroPL.wn_iofpadrao
            w_iof_parc = 0
            wtaxa = 0
            ' Payment method 3 is the default, so a proposal whose payment line matches none of
            ' the keywords below is imported with method 3.
            wformapag = 3
            wfpagread = False
            ' Both due-date anchors start at today, so with no usable date in the text every
            ' installment is dated from today.
            wvigini = Today
            wvigfin = Today
            wqtdparcelas = 1
            wdatavig = Today
            ' Zero-padded month and year of today are only the fallback reference period; the
            ' coverage date below replaces them. When the month is December, AddMonths(1) rolls
            ' the next-month pair into January of the following year.
            w1mes = strzeron(Today.Month, 2)
            w1ano = strzeron(Today.Year, 4)
            w2mes = strzeron(Today.AddMonths(1).Month, 2)
            w2ano = strzeron(Today.AddMonths(1).Year, 4)
            ' First pass over the coverage line, used only to move the reference month and year to
            ' the coverage start date for the best-day fallback further down.
            w1 = verifica_linha_texto(Me.TextBox1, "VIGÊNCIA:")
            If w1 <> 0 Then
                ws = conteudo_linha(Me.TextBox1, w1)
                ws = Trim(ws)
                ws = UCase(ws)
                ' The line is upper-cased first so the upper-case marker matches however the
                ' source wrote it; the first block after the marker is expected to be the start
                ' date.
                wt = conteudo_linha_apostexto(ws, "DAS 24H DE")
                wt = bloco_da_linha(wt, 1)
                ' IsDate guards the implicit String-to-Date assignment, which would throw on text
                ' that is not a date.
                If IsDate(wt) Then
                    wdatavig = wt
                    w1mes = strzeron(wdatavig.Month, 2)
                    w1ano = strzeron(wdatavig.Year, 4)
                    w2mes = strzeron(wdatavig.AddMonths(1).Month, 2)
                    w2ano = strzeron(wdatavig.AddMonths(1).Year, 4)
                End If
            End If
            ' The line is matched with the label's original casing, but its content is upper-cased
            ' before the keyword tests.
            w1 = verifica_linha_texto(Me.TextBox1, "Forma de Pagamento:")
            If w1 <> 0 Then
                ws = conteudo_linha(Me.TextBox1, w1)
                ws = UCase(Trim(ws))
                ' The tests run in a fixed priority, so a line that holds both "DÉBITO" and
                ' "BOLETO" is classed as method 1.
                If verificar_texto_existe_string(ws, "DÉBITO") Then
                    wformapag = 1
                Else
                    If verificar_texto_existe_string(ws, "BOLETO") Then
                        wformapag = 3
                    Else
                        If verificar_texto_existe_string(ws, "CARTÃO") Then
                            wformapag = 5
                        Else
                            If verificar_texto_existe_string(ws, "CRÉDITO EM CONTA") Then
                                ' Only this keyword sets the flag; any other text keeps the
                                ' current method and goes through the full import.
                                wfpagread = True
                            End If
                        End If
                    End If
                End If
            End If
            ' The whole import of installments and premiums runs only when the payment is not
            ' "CRÉDITO EM CONTA".
            If Not wfpagread Then
                ' Second read of the coverage line: here its date seeds both anchors, so with no
                ' installment table the first and later installments are based on that date.
                w1 = verifica_linha_texto(Me.TextBox1, "VIGÊNCIA:")
                If w1 <> 0 Then
                    ws = conteudo_linha(Me.TextBox1, w1)
                    ws = Trim(ws)
                    ws = UCase(ws)
                    wt = conteudo_linha_apostexto(ws, "DAS 24H DE")
                    wt = bloco_da_linha(wt, 1)
                    If IsDate(wt) Then
                        wvigini = wt
                        wvigfin = wt
                    End If
                End If
                ' The line right after this table header holds the first installment; block 2 is
                ' read as its due date and block 5 as the date for the following ones.
                w1 = verifica_linha_texto(Me.TextBox1, "Parc. Vencimento Valor")
                If w1 <> 0 Then
                    ws = conteudo_linha(Me.TextBox1, w1 + 1)
                    wt = bloco_da_linha(ws, 2)
                    If IsDate(wt) Then
                        wvigini = wt
                    End If
                    wt = bloco_da_linha(ws, 5)
                    If IsDate(wt) Then
                        wvigfin = wt
                        ' Keeps only the day of the block-5 date and moves it into the month and
                        ' year of the first due date. Example: first due on day 10 of month 3 and
                        ' block 5 on day 15 gives day 15 of month 3; if that day does not exist in
                        ' the month (31 in a 30-day month) IsDate fails and the block-5 date
                        ' stays.
                        wt = strzeron(wvigfin.Day, 2) & "/" & strzeron(wvigini.Month, 2) & "/" & strzeron(wvigini.Year, 4)
                        If IsDate(wt) Then
                            wvigfin = wt
                        End If
                    End If
                Else
                    ' Fallback when no installment table is found: the last block of the line
                    ' after "INFORMAÇÕES DE PAGAMENTO" is taken as a payment day.
                    w1 = verifica_linha_texto(Me.TextBox1, "INFORMAÇÕES DE PAGAMENTO")
                    If w1 <> 0 Then
                        ws = conteudo_linha(Me.TextBox1, w1 + 1)
                        ws = Trim(ws)
                        ws = ultimo_bloco(ws)
                        If IsNumeric(ws) Then
                            ' Only a day from 1 to 31 is accepted; it is combined with the
                            ' coverage-derived month and year, and the date returned becomes both
                            ' anchors, so all installments fall on that day in consecutive months.
                            If Val(ws) >= 1 And Val(ws) <= 31 Then
                                wvigini = retorna_data_melhor_dia_variacao(ws, w1mes, w1ano)
                                wvigfin = wvigini
                            End If
                        End If
                    End If
                End If
                ' Bank data is read only for method 1 and stored in class fields that the
                ' installment loop copies into every parcelas row.
                If wformapag = 1 Then
                    w1 = verifica_linha_texto(Me.TextBox1, "Banco:")
                    ws = conteudo_linha(Me.TextBox1, w1)
                    ws = Trim(ws)
                    ws = UCase(ws)
                    wt = conteudo_linha_apostexto(ws, "BANCO:")
                    wt = Trim(wt)
                    wt = bloco_da_linha(wt, 1)
                    If IsNumeric(wt) Then
                        wc_banco = Val(wt)
                    End If
                    wt = conteudo_linha_apostexto(ws, "AGÊNCIA:")
                    wt = Trim(wt)
                    wt = bloco_da_linha(wt, 1)
                    ' A hyphen left at the end of the agency block is dropped, so "1234-" is
                    ' stored as "1234"; the result is cut to 10 characters and the account, the
                    ' last block of the line, to 15.
                    If Len(wt) > 0 AndAlso Mid(wt, Len(wt), 1) = "-" Then
                        wt = Mid(wt, 1, Len(wt) - 1)
                    End If
                    wc_agencia = Mid(wt, 1, 10)
                    wt = ultimo_bloco(ws)
                    wc_conta = Mid(wt, 1, 15)
                    ' The document number is kept only at the length of its punctuated form: 14
                    ' characters for a CPF (11 digits with three separators) and 18 for a CNPJ (14
                    ' digits with four separators); any other length leaves wc_cpfcnpj as it was.
                    If stImporta.pessoa = "F" Then
                        wc_pessoa = "F"
                        w1 = verifica_linha_texto(Me.TextBox1, "CPF:")
                        If w1 <> 0 Then
                            ws = conteudo_linha(Me.TextBox1, w1)
                            ws = conteudo_linha_apostexto(ws, "CPF:")
                            ws = Trim(ws)
                            If ws <> "" Then
                                If Len(ws) = 14 Then
                                    wc_cpfcnpj = ws
                                End If
                            End If
                        End If
                    Else
                        wc_pessoa = "J"
                        w1 = verifica_linha_texto(Me.TextBox1, "CNPJ:")
                        If w1 <> 0 Then
                            ws = conteudo_linha(Me.TextBox1, w1)
                            ws = conteudo_linha_apostexto(ws, "CNPJ:")
                            ws = Trim(ws)
                            If ws <> "" Then
                                If Len(ws) = 18 Then
                                    wc_cpfcnpj = ws
                                End If
                            End If
                        End If
                    End If
                End If
                ' Preferred source of the installment count and value; in the "else" branch a card
                ' payment falls back to counting rows of the installment table.
                w1 = verifica_linha_texto(Me.TextBox1, "de Parcelas:")
                If w1 <> 0 Then
                    ws = conteudo_linha(Me.TextBox1, w1)
                    ws = Trim(ws)
                    ws = UCase(ws)
                    wt = conteudo_linha_apostexto(ws, "DE PARCELAS:")
                    wt = Trim(wt)
                    wt = bloco_da_linha(wt, 1)
                    If IsNumeric(wt) Then
                        ' A count above 12 or a non-numeric count adds no header row; if
                        ' cab_parcelas then has no row, reading Rows(0) in the installment loop
                        ' throws and the function returns False.
                        If Val(wt) <= 12 Then
                            wqtdparcelas = Val(wt)
                            ' The header is written to row 0, and the loop below reads qtdparcelas
                            ' from that same row.
                            dsImportaMemoria.cab_parcelas.Rows.Add()
                            With dsImportaMemoria.cab_parcelas.Rows(0)
                                .Item("tipomovimento") = 1
                                .Item("qtdparcelas") = wqtdparcelas
                            End With
                        End If
                    End If
                    ' The installment value comes from the same upper-cased line and is applied
                    ' unchanged to every installment.
                    wt = conteudo_linha_apostexto(ws, "VALOR DA PARCELA:")
                    wt = Trim(wt)
                    wt = bloco_da_linha(wt, 1)
                    If IsNumeric(wt) Then
                        w_iof_parc = wt
                    End If
                Else
                    ' Card fallback: the count is the highest installment number seen in the (at
                    ' most) five lines after the table header, and the value is the amount on the
                    ' "1 à vista" line.
                    If wformapag = 5 Then
                        w1 = verifica_linha_texto(Me.TextBox1, "Parc. Vencimento Valor")
                        If w1 <> 0 Then
                            Dim wqtdpc As Integer
                            Dim wvlpc As Single
                            wqtdpc = 0
                            wvlpc = 0
                            ' Each check raises the count but never lowers it, so the line order
                            ' does not matter. Example: lines "1 à vista 150,00", " 2 Fatura" and
                            ' " 3 Fatura" give a count of 3, each valued 150,00.
                            For i = 1 To 5
                                ws = conteudo_linha(Me.TextBox1, w1 + i)
                                ' These markers are matched against the raw line, not an
                                ' upper-cased copy, so their casing must match the source text.
                                If verificar_texto_existe_string(ws, "1 à vista") Then
                                    If wqtdpc < 1 Then
                                        wqtdpc = 1
                                    End If
                                    wt = conteudo_linha_apostexto(ws, "1 à vista")
                                    wt = Trim(wt)
                                    wt = bloco_da_linha(wt, 1)
                                    If IsNumeric(wt) Then
                                        wvlpc = wt
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 2 Fatura") Then
                                    If wqtdpc < 2 Then
                                        wqtdpc = 2
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, "3 Fatura") Then
                                    If wqtdpc < 3 Then
                                        wqtdpc = 3
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 4 Fatura") Then
                                    If wqtdpc < 4 Then
                                        wqtdpc = 4
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 5 Fatura") Then
                                    If wqtdpc < 5 Then
                                        wqtdpc = 5
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 6 Fatura") Then
                                    If wqtdpc < 6 Then
                                        wqtdpc = 6
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 7 Fatura") Then
                                    If wqtdpc < 7 Then
                                        wqtdpc = 7
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 8 Fatura") Then
                                    If wqtdpc < 8 Then
                                        wqtdpc = 8
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 9 Fatura") Then
                                    If wqtdpc < 9 Then
                                        wqtdpc = 9
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 10 Fatura") Then
                                    If wqtdpc < 10 Then
                                        wqtdpc = 10
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 11 Fatura") Then
                                    If wqtdpc < 11 Then
                                        wqtdpc = 11
                                    End If
                                End If
                                If verificar_texto_existe_string(ws, " 12 Fatura") Then
                                    If wqtdpc < 12 Then
                                        wqtdpc = 12
                                    End If
                                End If
                            Next
                            ' Written to row 0 like the header above, so the installment loop
                            ' finds the count here.
                            dsImportaMemoria.cab_parcelas.Rows.Add()
                            With dsImportaMemoria.cab_parcelas.Rows(0)
                                .Item("tipomovimento") = 1
                                .Item("qtdparcelas") = wqtdpc
                            End With
                            w_iof_parc = wvlpc
                        End If
                    End If
                End If
                Dim wn_cartao As String
                wn_cartao = ""
                ' The card number is the text after "Cartão:" on the card-number line; it is only
                ' used when the method is 5.
                If wformapag = 5 Then
                    w1 = verifica_linha_texto(Me.TextBox1, "Número Cartão:")
                    If w1 <> 0 Then
                        ws = conteudo_linha(Me.TextBox1, w1)
                        ws = conteudo_linha_apostexto(ws, "Cartão:")
                        ws = Trim(ws)
                        wn_cartao = ws
                    End If
                End If
                ' One parcelas row per installment, each with the same value and method. Example:
                ' 3 installments, first due day 10 of month 3 and anchor day 15 of month 3 give
                ' due dates day 10 of month 3, day 15 of month 4 and day 15 of month 5.
                For ii = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                    dsImportaMemoria.parcelas.Rows.Add()
                    With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                        .Item("valor") = w_iof_parc
                        .Item("id_formapag") = wformapag
                        If ii = 1 Then
                            .Item("vencimento") = wvigini
                        Else
                            ' Later installments step whole months from the second anchor, so
                            ' installment 2 is one month after it, not on it.
                            .Item("vencimento") = wvigfin.AddMonths(ii - 1)
                        End If
                        ' Only methods 1 and 5 add extra columns; method 3 rows carry value,
                        ' method and due date only.
                        Select Case wformapag
                            Case 1
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5
                                If wn_cartao <> "" Then
                                    .Item("ncartao") = wn_cartao
                                    ws = Mid(wn_cartao, 1, 1)
                                    ' The brand code comes from the first digit of the card
                                    ' number: 3 gives 3, 4 gives 1, 5 gives 2; any other digit
                                    ' leaves codbandeira unset.
                                    Select Case ws
                                        Case "3"
                                            .Item("codbandeira") = 3
                                        Case "4"
                                            .Item("codbandeira") = 1
                                        Case "5"
                                            .Item("codbandeira") = 2
                                    End Select
                                End If
                        End Select

                    End With
                Next
                ' A single premios row is created with every amount at zero, so a missing or
                ' unreadable figure is stored as 0.
                dsImportaMemoria.premios.Rows.Add()
                With dsImportaMemoria.premios.Rows(0)
                    .Item("premioliquido") = 0
                    .Item("custoapolice") = 0
                    .Item("adicional") = 0
                    .Item("descontocorretor") = 0
                    .Item("IOF") = 0
                    w1 = verifica_linha_texto(Me.TextBox1, "Prêmio Líquido:")
                    If w1 <> 0 Then
                        ws = conteudo_linha(Me.TextBox1, w1)
                        ws = Trim(ws)
                        wt = conteudo_linha_apostexto(ws, "Prêmio Líquido:")
                        wt = Trim(wt)
                        ' The premium is read from the first block after "R$" on the whole line,
                        ' which replaces the result of the line above.
                        wt = conteudo_linha_apostexto(ws, "R$")
                        wt = Trim(wt)
                        wt = bloco_da_linha(wt, 1)
                        If IsNumeric(wt) Then
                            .Item("premioliquido") = wt
                        End If
                        ' The last block of the premium line is the additional charge; values are
                        ' compared and converted in comma-decimal form ("0,00"), so CSng relies on
                        ' the current culture reading the comma as decimal separator.
                        wt = ultimo_bloco(ws)
                        If wt <> "0,00" Then
                            If IsNumeric(wt) Then
                                If CSng(wt) > 0 Then
                                    .Item("adicional") = CSng(wt)
                                End If
                            End If
                        End If
                        ' Policy cost and IOF are read from the line right after the premium line.
                        ws = conteudo_linha(Me.TextBox1, w1 + 1)
                        ws = Trim(ws)
                        wt = conteudo_linha_apostexto(ws, "Custo da Apólice:")
                        wt = Trim(wt)
                        wt = conteudo_linha_apostexto(ws, "R$")
                        wt = Trim(wt)
                        wt = bloco_da_linha(wt, 1)
                        If wt <> "0,00" Then
                            If IsNumeric(wt) Then
                                If CSng(wt) > 0 Then
                                    .Item("custoapolice") = CSng(wt)
                                End If
                            End If
                        End If
                        ' IOF is searched for "R$" only in the text after "IOF:", so it gets the
                        ' amount that follows that label rather than the first amount of the line.
                        wt = conteudo_linha_apostexto(ws, "IOF:")
                        wt = Trim(wt)
                        wt = conteudo_linha_apostexto(wt, "R$")
                        wt = Trim(wt)
                        wt = bloco_da_linha(wt, 1)
                        If wt <> "0,00" Then
                            If IsNumeric(wt) Then
                                If CSng(wt) > 0 Then
                                    .Item("iof") = CSng(wt)
                                End If
                            End If
                        End If
                    End If
                End With
                ' AcceptChanges moves the premios rows to the Unchanged state, so they no longer
                ' show as added rows.
                dsImportaMemoria.premios.AcceptChanges()
                ' confirma tells the caller the financial data was imported; the return value only
                ' reports whether an exception occurred.
                stImporta.confirma = True
            Else
                ' Warns that the endorsement has no charge or is a refund; no rows are added and
                ' confirma is False while the function still returns True.
                mensagem("Atenção!", "Endosso sem cobrança ou de restituição.")
                stImporta.confirma = False
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
