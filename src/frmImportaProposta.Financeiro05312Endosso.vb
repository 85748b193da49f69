' Reads a pasted endorsement document from TextBox1 in one of two layouts and fills the form's
' dsImportaMemoria tables: one cab_parcelas header row, one parcelas row per installment and one
' premios row of totals. carregar_financeiro_05312_endosso reads labelled values from one
' uppercased section of the text, while carregar_financeiro_05312_endosso_SET2018 reads values by
' their line position around fixed headings. Both share the same tail: build the installment rows,
' with the first due today and the rest a month apart, then write the premios row, set
' stImporta.confirma and return True. Debit details are kept in form-level variables (wc_banco,
' wc_agencia, wc_conta, wc_pessoa, wc_cpfcnpj), which the installment rows copy.
Imports System.Data.SqlClient
Imports IStream = System.Runtime.InteropServices.ComTypes.IStream
Imports DevExpress.XtraExport.Xls
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Parses the labelled layout. It returns True after writing either a "no movement" header or a
    ''' full set of installment and premium rows. Any exception returns False, and rows already
    ''' added before the failure stay in the dataset.
    ''' </summary>
    Public Function carregar_financeiro_05312_endosso() As Boolean
        Try
            Dim ix, ix_envio As Integer
            Dim ws_diasvencimento As String
            Dim ws_mesvencimento As String
            Dim ws_anovencimento As String

            Dim wn_iofpadrao As Single
            Dim wn_parcela As Single
            Dim wn_demaisparcelas As Single = 0
            ' Payment form codes used throughout follow the inline comments: 3 carnê, 1 debit, 5
            ' card. Any wording that matches none of them keeps 3.
            Dim wn_formaPagamento As Integer = 3  'carne
            Dim wn_formaPagamentodemais As Integer = 3
            Dim wn_nrparcelas As Integer = 0
            Dim wn_custoemissao As Single = 0
            Dim wn_iof As Single = 0
            Dim wn_adicfracionamento As Single = 0
            Dim wn_premioliquido As Single = 0
            Dim wn_premiorebradesco As Single = 0
            Dim wn_codbandeira As Integer = 1
            Dim wc_ncartao As String = ""
            Dim wc_validadecartao As String = ""
            Dim wd_data As Date = Today
            Dim wc_diasmelhor As String = ""
            Dim wc_mes As String = ""
            Dim wc_ano As String = ""
            ' -1 means no preferred due day was found, so later installments fall back to today's
            ' day of the month.
            Dim wn1_diadavencimento As Integer = -1
            Dim ws_vencimento As String = ""

            Dim wc_line, wc_line1, wc_conteudo_parcelamento, wc_conteudo_premios As String


            wn_iofpadrao = frmFinanceiroSeguroPL.wn_iofpadrao

            wc_line = TextBox1.Text
            wc_line = tira_enter(wc_line, True)
            ' Only the text between "PRÊMIOS (R$)" and "CORRETOR" is searched from here on.
            ' Uppercasing it lets every label below be matched in upper case.
            wc_conteudo_parcelamento = conteudo_linha_entretexto(wc_line, "PRÊMIOS (R$)", "CORRETOR")
            wc_conteudo_parcelamento = UCase(wc_conteudo_parcelamento)
            wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "PARCELAS:")

            wc_line1 = bloco_da_linha(wc_line1, 1)
            ' The two-digit counts 10, 11 and 12 are taken as they are. Any other token with two
            ' or more characters whose first two characters are equal is cut to its first
            ' character, so "33" becomes 3 and "22" becomes 2.
            If wc_line1 = "10" Or wc_line1 = "11" Or wc_line1 = "12" Then
                wn_nrparcelas = Val(wc_line1)
            Else
                If Len(wc_line1) > 1 Then
                    If Mid(wc_line1, 1, 1) = Mid(wc_line1, 2, 1) Then
                        wc_line1 = Mid(wc_line1, 1, 1)
                    End If
                End If
                ' A count of "0", or a token that Val cannot read, leaves wn_nrparcelas at 0. That
                ' triggers the early "no movement" exit below.
                If wc_line1 <> "0" Then
                    wn_nrparcelas = Val(wc_line1)
                End If
            End If
            ' With no installments, only the header row is written, with tipomovimento 3 and
            ' qtdparcelas 0. The method then returns before any parcelas or premios rows exist.
            If wn_nrparcelas = 0 Then
                dsImportaMemoria.cab_parcelas.Rows.Add()
                ' Rows(0) is the row just added only when cab_parcelas was empty beforehand.
                ' Otherwise the values land on an older row.
                With dsImportaMemoria.cab_parcelas.Rows(0)
                    .Item("tipomovimento") = 3  ' ** sem movimento **
                    .Item("qtdparcelas") = 0
                End With
                stImporta.confirma = True
                Return True
            End If

            wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "1A PARCELA:")
            wc_line1 = bloco_da_linha(wc_line1, 1)
            ' Non-numeric text leaves wn_parcela at 0. CSng and IsNumeric use the current culture,
            ' so the "0,00"-style values in this document depend on a comma-decimal culture.
            If IsNumeric(wc_line1) Then
                wn_parcela = CSng(wc_line1)
            End If

            ' A single installment has no "DEMAIS:" value, so the later-installment amount stays
            ' 0.
            If wn_nrparcelas = 1 Then
                wn_demaisparcelas = 0
            Else
                wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "DEMAIS:")

                ' The later-installment amount is taken from between "DE" and "IOF" on the line
                ' after "DEMAIS:". Non-numeric text leaves it at 0.
                wc_line1 = conteudo_linha_entretexto(wc_line1, "DE", "IOF")
                wc_line1 = Trim(wc_line1)

                If IsNumeric(wc_line1) Then
                    wn_demaisparcelas = CSng(wc_line1)
                End If
            End If

            wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "CUSTO DE EMISSÃO:")
            wc_line1 = bloco_da_linha(wc_line1, 1)
            ' The literal "0,00" is skipped before parsing. Amounts that are missing or unreadable
            ' keep their initial 0, so each premium field defaults to zero.
            If wc_line1 <> "0,00" Then
                If IsNumeric(wc_line1) Then
                    wn_custoemissao = CSng(wc_line1)
                End If
            End If
            wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "IOF:")
            wc_line1 = bloco_da_linha(wc_line1, 1)
            If wc_line1 <> "0,00" Then
                If IsNumeric(wc_line1) Then
                    wn_iof = CSng(wc_line1)
                End If
            End If

            wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "ADIC. FRACIONAMENTO:")
            wc_line1 = bloco_da_linha(wc_line1, 1)
            If wc_line1 <> "0,00" Then
                If IsNumeric(wc_line1) Then
                    wn_adicfracionamento = CSng(wc_line1)
                End If
            End If
            wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "(AUTO+RCF+APP):")
            wc_line1 = bloco_da_linha(wc_line1, 1)
            If wc_line1 <> "0,00" Then
                If IsNumeric(wc_line1) Then
                    wn_premioliquido = CSng(wc_line1)
                End If
            End If
            wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "RESIDENCIAL:")
            wc_line1 = bloco_da_linha(wc_line1, 1)
            If wc_line1 <> "0,00" Then
                If IsNumeric(wc_line1) Then
                    wn_premiorebradesco = CSng(wc_line1)
                End If
            End If

            ' The first installment's form is decided by the opening word after the label. "A
            ' VISTA" maps to carnê, a debit word to 1 and a card word to 5, and both accented and
            ' plain spellings are checked.
            wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "CONTA DÉBITO 1A PARCELA:")
            wc_line1 = Trim(wc_line1)
            If Mid(wc_line1, 1, 7) = "A VISTA" Or Mid(wc_line1, 1, 7) = "À VISTA" Then
                wn_formaPagamento = 3 ' carne
            Else
                If Mid(wc_line1, 1, 6) = "DEBITO" Or Mid(wc_line1, 1, 6) = "DÉBITO" Then
                    wn_formaPagamento = 1 'debito
                Else
                    If Mid(wc_line1, 1, 6) = "CARTAO" Or Mid(wc_line1, 1, 6) = "CARTÃO" Then
                        wn_formaPagamento = 5 'cartao
                    End If
                End If
            End If
            ' The later-installment form is read only when more than one installment exists;
            ' otherwise it keeps the carnê default.
            If wn_nrparcelas > 1 Then
                wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "DEMAIS PARCELAS:")
                wc_line1 = Trim(wc_line1)
                If Mid(wc_line1, 1, 5) = "CARNE" Or Mid(wc_line1, 1, 5) = "CARNÊ" Then
                    wn_formaPagamentodemais = 3 ' carne
                Else
                    If Mid(wc_line1, 1, 6) = "DEBITO" Or Mid(wc_line1, 1, 6) = "DÉBITO" Then
                        wn_formaPagamentodemais = 1 'debito
                    Else
                        If Mid(wc_line1, 1, 6) = "CARTAO" Or Mid(wc_line1, 1, 6) = "CARTÃO" Then
                            wn_formaPagamentodemais = 5 'cartao
                        End If
                    End If
                End If
            End If
            ' Bank details are collected when either the first or the later installments are
            ' debit. They go into form-level variables that the row loop copies.
            If wn_formaPagamento = 1 Or wn_formaPagamentodemais = 1 Then
                wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "BANCO:")
                wc_line1 = Trim(wc_line1)
                wc_line1 = bloco_da_linha(wc_line1, 1)
                If IsNumeric(wc_line1) Then
                    ' Val turns the numeric bank token into a number before it is stored in
                    ' wc_banco.
                    wc_banco = Val(wc_line1)
                End If
                wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "AGÊNCIA:")
                wc_line1 = Trim(wc_line1)
                wc_line1 = bloco_da_linha(wc_line1, 1)
                ' The agency is stored as number, hyphen, then the first character found after
                ' "DÍG.:". It is set only when the agency token is numeric, so otherwise
                ' wc_agencia keeps whatever value the form already held.
                If IsNumeric(wc_line1) Then
                    wc_conteudo_premios = conteudo_linha_apostexto(wc_conteudo_parcelamento, "DÍG.:")
                    wc_conteudo_premios = Trim(wc_conteudo_premios)
                    wc_conteudo_premios = bloco_da_linha(wc_conteudo_premios, 1)
                    wc_conteudo_premios = Mid(wc_conteudo_premios, 1, 1)
                    wc_agencia = wc_line1 & "-" & wc_conteudo_premios
                End If
                wc_line1 = conteudo_linha_apostexto(wc_conteudo_parcelamento, "C/C:")
                wc_line1 = Trim(wc_line1)
                wc_line1 = bloco_da_linha(wc_line1, 1)
                If IsNumeric(wc_line1) Then
                    ' The nested search looks for "DÍG.:" only after "C/C:". This picks the
                    ' account's check digit rather than the agency's, which appears first in the
                    ' text.
                    wc_conteudo_premios = conteudo_linha_apostexto(conteudo_linha_apostexto(wc_conteudo_parcelamento, "C/C:"), "DÍG.:")
                    wc_conteudo_premios = Trim(wc_conteudo_premios)
                    wc_conteudo_premios = bloco_da_linha(wc_conteudo_premios, 1)
                    wc_conteudo_premios = Mid(wc_conteudo_premios, 1, 1)
                    wc_conta = wc_line1 & "-" & wc_conteudo_premios
                End If
                wc_pessoa = stImporta.pessoa
                ' The CPF/CNPJ comes from the raw "Nome:" line. When that line contains "Tipo",
                ' the text between "CNPJ:" and "Tipo" is used; otherwise its last block is. Both
                ' person types follow the same rule.
                ix = verifica_linha_texto(TextBox1, "Nome:")
                If ix <> 0 Then
                    wc_line1 = my_trim(conteudo_linha(TextBox1, ix))
                    If stImporta.pessoa = "F" Then
                        If verificar_texto_existe_string(wc_line1, "Tipo") Then
                            wc_cpfcnpj = conteudo_linha_entretexto(TextBox1.Lines(ix), "CNPJ:", "Tipo")
                        Else
                            wc_cpfcnpj = ultimo_bloco(wc_line1)
                        End If
                    Else
                        If verificar_texto_existe_string(wc_line1, "Tipo") Then
                            wc_cpfcnpj = conteudo_linha_entretexto(TextBox1.Lines(ix), "CNPJ:", "Tipo")
                        Else
                            wc_cpfcnpj = ultimo_bloco(wc_line1)
                        End If
                    End If
                End If
            End If
            If wn_formaPagamento = 5 Or wn_formaPagamentodemais = 5 Then
            End If
            ' The preferred due day is accepted only when it is numeric, not "0" and at most 31.
            ' For example, "10" makes every later installment fall on day 10.
            wc_line1 = conteudo_linha_entretexto(wc_conteudo_parcelamento, "MELHOR DATA:", "C/C:")
            wc_line1 = Trim(wc_line1)
            If wc_line1 <> "" Then
                If wc_line1 <> "0" Then
                    If IsNumeric(wc_line1) Then
                        If Val(wc_line1) <= 31 Then
                            wn1_diadavencimento = Val(wc_line1)
                        End If
                    End If
                End If
            End If

            ' Writes the parcelling header before the rows. As above, Rows(0) assumes an empty
            ' cab_parcelas table.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1  ' PARCELAMENTO
                .Item("qtdparcelas") = wn_nrparcelas
            End With

            ' Installment 1 gets the parsed first value, the first payment form and today's date.
            ' Every later one gets the "demais" value and form, and a date one month on from the
            ' previous one.
            For ix_envio = 1 To wn_nrparcelas

                dsImportaMemoria.parcelas.Rows.Add()
                ' The row just added is always the table's last row, so fields are written there
                ' even when parcelas already held rows.
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If ix_envio = 1 Then
                        .Item("valor") = wn_parcela
                        .Item("id_formapag") = wn_formaPagamento
                        .Item("vencimento") = wd_data  ' hoje
                        If wn_formaPagamento = 1 Then  ' debito
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wn_formaPagamento = 5 Then  ' cartao
                            .Item("codbandeira") = wn_codbandeira
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = wc_validadecartao
                        End If
                    Else
                        .Item("valor") = wn_demaisparcelas
                        .Item("id_formapag") = wn_formaPagamentodemais
                        If wn_formaPagamentodemais = 1 Then  ' debito
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wn_formaPagamentodemais = 5 Then  ' cartao
                            .Item("codbandeira") = wn_codbandeira
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = wc_validadecartao
                        End If

                        ' wd_data advances one month per later installment. Only its month and
                        ' year are used below, so clamping at month end does not shift the day.
                        wd_data = wd_data.AddMonths(1)

                        ' The day is kept separately from wd_data. For example, with today on 31
                        ' January and no preferred day, installment 2 builds "31/02/yyyy".
                        ws_diasvencimento = IIf(wn1_diadavencimento = -1, Today.Day, wn1_diadavencimento)
                        ws_mesvencimento = strzeron(Month(wd_data), 2)
                        ws_anovencimento = strzeron(Year(wd_data), 4)
                        ws_vencimento = ws_diasvencimento & "/" & ws_mesvencimento & "/" & ws_anovencimento

                        ' The text is read with the current culture's date order. When it is not a
                        ' real date, such as "31/02/yyyy", the date comes from
                        ' retorna_data_melhor_dia instead.
                        If IsDate(ws_vencimento) Then
                            .Item("vencimento") = CDate(ws_vencimento)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(ws_diasvencimento, ws_mesvencimento, ws_anovencimento)
                        End If
                    End If
                End With
            Next

            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = wn_adicfracionamento
                .Item("custoapolice") = wn_custoemissao
                .Item("premioliquido") = wn_premioliquido
                .Item("IOF") = wn_iof
                .Item("descontocorretor") = 0
                .Item("premiorebradesco") = wn_premiorebradesco
                ' The client-type column defaults to "T". It is replaced by the first letter of
                ' the last block on the line just above "Cidade / UF:" when that line is found and
                ' not empty.
                .Item("tipoclientebradesco") = "T"

                ix = verifica_linha_texto(TextBox1, "Cidade / UF:")
                If ix <> 0 Then
                    wc_line1 = conteudo_linha(TextBox1, ix - 1)
                    wc_line1 = UCase(Trim(wc_line1))
                    wc_line1 = ultimo_bloco(wc_line1)
                    If wc_line1 <> "" Then
                        .Item("tipoclientebradesco") = Mid(wc_line1, 1, 1)
                    End If
                End If
            End With
            ' AcceptChanges marks only the premios row as Unchanged. The cab_parcelas and parcelas
            ' rows added here stay in the Added state.
            dsImportaMemoria.premios.AcceptChanges()

            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Parses the positional layout. It has the same output tables and the same row-building tail
    ''' as carregar_financeiro_05312_endosso. Any exception returns False, leaving behind any rows
    ''' already added.
    ''' </summary>
    Public Function carregar_financeiro_05312_endosso_SET2018() As Boolean
        Try
            Dim ix_envio, ix As Integer
            Dim ws_diasvencimento As String
            Dim ws_mesvencimento As String
            Dim ws_anovencimento As String

            Dim wn_iofpadrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wn_parcela As Single
            Dim wn_demaisparcelas As Single = 0
            ' No payment form is read in this method. Every installment is written as carnê, so
            ' the debit and card branches in the loop below never run here.
            Dim wn_formaPagamento As Integer = 3  'carne
            Dim wn_formaPagamentodemais As Integer = 3
            Dim wn_nrparcelas As Integer = 0
            Dim wn_custoemissao As Single = 0
            Dim wn_iof As Single = 0
            Dim wn_adicfracionamento As Single = 0
            Dim wn_premioliquido As Single = 0
            Dim wn_premiorebradesco As Single = 0
            Dim wn_codbandeira As Integer = 1
            Dim wc_ncartao As String = ""
            Dim wc_validadecartao As String = ""
            Dim wd_data As Date = Today
            Dim wc_diasmelhor As String = ""
            Dim wc_mes As String = ""
            Dim wc_ano As String = ""
            Dim wn1_diadavencimento As Integer = -1
            Dim ws_vencimento As String = ""

            Dim wc_conteudo_premios As String

            ' Only an explicit "ENDOSSO SEM MOVIMENTO" on the endorsement-type line produces the
            ' tipomovimento 3 header and an early return.
            ix = verifica_linha_texto(TextBox1, "Tipo de Endosso:")
            If ix <> 0 Then
                wc_conteudo_premios = conteudo_linha(TextBox1, ix)
                If verificar_texto_existe_string(wc_conteudo_premios, "ENDOSSO SEM MOVIMENTO") Then
                    dsImportaMemoria.cab_parcelas.Rows.Add()
                    With dsImportaMemoria.cab_parcelas.Rows(0)
                        .Item("tipomovimento") = 3  ' ** sem movimento **
                        .Item("qtdparcelas") = 0
                    End With
                    stImporta.confirma = True
                    Return True
                End If
            End If

            ' The count is the last block of the "Número de Prestações:" line. It is normalised
            ' with the same rules as the labelled layout: 10 to 12 kept, equal leading pair cut to
            ' one digit, "0" ignored.
            ix = verifica_linha_texto(TextBox1, "Número de Prestações:")
            If ix <> 0 Then
                wc_conteudo_premios = conteudo_linha(TextBox1, ix)
                wc_conteudo_premios = Trim(wc_conteudo_premios)
                wc_conteudo_premios = ultimo_bloco(wc_conteudo_premios)

                If wc_conteudo_premios = "10" Or wc_conteudo_premios = "11" Or wc_conteudo_premios = "12" Then
                    wn_nrparcelas = Val(wc_conteudo_premios)
                Else
                    If Len(wc_conteudo_premios) > 1 Then
                        If Mid(wc_conteudo_premios, 1, 1) = Mid(wc_conteudo_premios, 2, 1) Then
                            wc_conteudo_premios = Mid(wc_conteudo_premios, 1, 1)
                        End If
                    End If
                    If wc_conteudo_premios <> "0" Then
                        wn_nrparcelas = Val(wc_conteudo_premios)
                    End If
                End If
            End If

            ' The first installment value is the last block of the line right after the heading.
            ' The later-installment value is the last block of the line after that.
            ix = verifica_linha_texto(TextBox1, "PARCELAMENTO DO PRÊMIO")
            If ix <> 0 Then
                wc_conteudo_premios = conteudo_linha(TextBox1, ix + 1)
                wc_conteudo_premios = Trim(wc_conteudo_premios)
                wc_conteudo_premios = ultimo_bloco(wc_conteudo_premios)
                If IsNumeric(wc_conteudo_premios) Then
                    wn_parcela = CSng(wc_conteudo_premios)
                End If
                If wn_nrparcelas = 1 Then
                    wn_demaisparcelas = 0
                Else
                    wc_conteudo_premios = conteudo_linha(TextBox1, ix + 2)
                    wc_conteudo_premios = Trim(wc_conteudo_premios)
                    wc_conteudo_premios = ultimo_bloco(wc_conteudo_premios)
                    If IsNumeric(wc_conteudo_premios) Then
                        wn_demaisparcelas = CSng(wc_conteudo_premios)
                    End If
                End If
            End If

            ' Issuance cost is always 0 in this layout, and premiorebradesco is never read, so it
            ' stays 0.
            wn_custoemissao = 0
            ' Totals are taken by position above the "PRÊMIO TOTAL:" line. One line up gives the
            ' IOF, two up the fractioning surcharge and four up the net premium; the line three up
            ' is not read. A change in the document's line order would silently shift these
            ' values.
            ix = verifica_linha_texto(TextBox1, "PRÊMIO TOTAL:")
            If ix <> 0 Then
                wc_conteudo_premios = conteudo_linha(TextBox1, ix - 1)
                wc_conteudo_premios = Trim(wc_conteudo_premios)
                If wc_conteudo_premios <> "0,00" Then
                    If IsNumeric(wc_conteudo_premios) Then
                        wn_iof = CSng(wc_conteudo_premios)
                    End If
                End If

                wc_conteudo_premios = conteudo_linha(TextBox1, ix - 2)
                wc_conteudo_premios = Trim(wc_conteudo_premios)
                If wc_conteudo_premios <> "0,00" Then
                    If IsNumeric(wc_conteudo_premios) Then
                        wn_adicfracionamento = CSng(wc_conteudo_premios)
                    End If
                End If

                wc_conteudo_premios = conteudo_linha(TextBox1, ix - 4)
                wc_conteudo_premios = Trim(wc_conteudo_premios)
                If wc_conteudo_premios <> "0,00" Then
                    If IsNumeric(wc_conteudo_premios) Then
                        wn_premioliquido = CSng(wc_conteudo_premios)
                    End If
                End If
            End If

            ' Unlike the labelled layout, a count of 0 does not return early here. The header gets
            ' tipomovimento 1 with qtdparcelas 0, and the loop below adds no rows.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1  ' PARCELAMENTO
                .Item("qtdparcelas") = wn_nrparcelas
            End With

            ' The loop is identical to carregar_financeiro_05312_endosso. With no preferred day
            ' read here, wn1_diadavencimento stays -1, so later installments always use today's
            ' day of the month.
            For ix_envio = 1 To wn_nrparcelas

                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If ix_envio = 1 Then
                        .Item("valor") = wn_parcela
                        .Item("id_formapag") = wn_formaPagamento
                        .Item("vencimento") = wd_data  ' hoje
                        If wn_formaPagamento = 1 Then  ' debito
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wn_formaPagamento = 5 Then  ' cartao
                            .Item("codbandeira") = wn_codbandeira
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = wc_validadecartao
                        End If
                    Else
                        .Item("valor") = wn_demaisparcelas
                        .Item("id_formapag") = wn_formaPagamentodemais
                        If wn_formaPagamentodemais = 1 Then  ' debito
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wn_formaPagamentodemais = 5 Then  ' cartao
                            .Item("codbandeira") = wn_codbandeira
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = wc_validadecartao
                        End If

                        wd_data = wd_data.AddMonths(1)

                        ' For example, on the 30th with installment 2 in February, "30/02/yyyy"
                        ' fails IsDate and retorna_data_melhor_dia supplies the date.
                        ws_diasvencimento = IIf(wn1_diadavencimento = -1, Today.Day, wn1_diadavencimento)
                        ws_mesvencimento = strzeron(Month(wd_data), 2)
                        ws_anovencimento = strzeron(Year(wd_data), 4)
                        ws_vencimento = ws_diasvencimento & "/" & ws_mesvencimento & "/" & ws_anovencimento

                        If IsDate(ws_vencimento) Then
                            .Item("vencimento") = CDate(ws_vencimento)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(ws_diasvencimento, ws_mesvencimento, ws_anovencimento)
                        End If
                    End If
                End With
            Next

            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = wn_adicfracionamento
                .Item("custoapolice") = wn_custoemissao
                .Item("premioliquido") = wn_premioliquido
                .Item("IOF") = wn_iof
                .Item("descontocorretor") = 0
                .Item("premiorebradesco") = wn_premiorebradesco
                ' Same rule as the other layout: "T" unless the line above "Cidade / UF:" yields a
                ' non-empty last block, whose first letter is used.
                .Item("tipoclientebradesco") = "T"

                ix = verifica_linha_texto(TextBox1, "Cidade / UF:")
                If ix <> 0 Then
                    wc_conteudo_premios = conteudo_linha(TextBox1, ix - 1)
                    wc_conteudo_premios = UCase(Trim(wc_conteudo_premios))
                    wc_conteudo_premios = ultimo_bloco(wc_conteudo_premios)
                    If wc_conteudo_premios <> "" Then
                        .Item("tipoclientebradesco") = Mid(wc_conteudo_premios, 1, 1)
                    End If
                End If
            End With
            ' As before, only the premios row is accepted. The header and installment rows remain
            ' in the Added state.
            dsImportaMemoria.premios.AcceptChanges()

            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function


End Class
