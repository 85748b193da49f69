' Reads a renewal proposal pasted into TextBox1 and fills the in-memory dataset dsImportaMemoria
' with an instalment header, one row per instalment and one premium row. It first finds the
' payment block by anchor phrases, choosing debit (form 1) or bank slip (form 3) and pulling the
' instalment count, value, first due date and an optional fixed payment day; a second layout,
' found by the word "Banco", is used when the first anchor is absent. For debit, bank, agency,
' account and CPF/CNPJ go into the form-level fields wc_banco, wc_agencia, wc_conta, wc_pessoa and
' wc_cpfcnpj, which are then copied onto the debit instalments. Premium figures come from labelled
' lines, and the function returns False on any exception, leaving rows already added in place.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm
    Public Function carregar_financeiro_06190_novorenovacao() As Boolean
        Try
            Dim wn_vezes As Integer
            Dim wn_buscalinha As Integer
            Dim im_vi As String
            Dim im_ms As String
            Dim wn_iofpadrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wn_parcela_valor As Single = 0
            Dim wn_parcela_valorent As Single = 0
            ' Both forms start at 3, so text with neither payment block yields slip instalments.
            Dim wn_formapag As Integer = 3 'veio boleto com variacao
            Dim wn_formarep As Integer = 3 ' boleto com variação
            Dim wa_linha As String = ""
            ' Stays today when no due date can be parsed from the text.
            Dim wd_vencimento As Date = Today
            Dim e_dia_venc As String = ""
            Dim e_mes_venc As String = ""
            Dim e_ano_venc As String = ""
            ' -1 means no payment day was found, so later instalments keep the first instalment's
            ' day of the month. 1 to 31 is the day read from the text.
            Dim wn_ivaliber As Integer = -1 ' iva -1 = tomou valor do arquivo, qq outro é o iva liberado para fazer a estimativa...(alteracao 18.12.14)
            ' Stays 1 when no numeric instalment count is found, so at least one instalment row is
            ' always built.
            Dim wi_qtdeparcela As Integer = 1

            'buscar qtde de parcelas
            wn_buscalinha = verifica_linha_texto(TextBox1, "Banco Agência Conta Cobrança")
            ' A result of 0 is taken as the phrase not being found; otherwise the lines around it
            ' are read by their offset from it.
            If wn_buscalinha <> 0 Then
                wa_linha = my_trim(conteudo_linha(TextBox1, wn_buscalinha + 1))
                wa_linha = UCase(wa_linha)
                ' The line was uppercased, so both the accented and unaccented spellings of the
                ' word are checked.
                If verificar_texto_existe_string(wa_linha, "DÉBITO") Or verificar_texto_existe_string(wa_linha, "DEBITO") Then
                    wn_formapag = 1
                    wn_formarep = 1
                    '5000.00 (1x) R$ 5000.00 com vencimento em 09/02/2016 
                    wa_linha = my_trim(conteudo_linha(TextBox1, wn_buscalinha + 4))
                    ' 1x < aqi
                    im_ms = bloco_da_linha(wa_linha, 1)
                    ' A missing or non-numeric first block keeps the default count of 1.
                    If im_ms <> "" And IsNumeric(im_ms) Then
                        wi_qtdeparcela = Val(im_ms)
                    End If
                    ' R$ 5000.00 antes do vencimento
                    im_ms = conteudo_linha_apostexto(wa_linha, "R$")
                    ' Keeps only the run of digits, dots and commas that follows "R$", so trailing
                    ' words such as the due-date phrase are dropped.
                    im_ms = conteudo_linha_enquanto_cadeia(im_ms, "0123456789.,")
                    ' Drops a comma caught after the amount, since the character set allows
                    ' commas. An empty amount is left as it is.
                    If Len(im_ms) > 0 AndAlso Mid(im_ms, Len(im_ms), 1) = "," Then
                        im_ms = Mid(im_ms, 1, Len(im_ms) - 1)
                    End If
                    If IsNumeric(im_ms) Then
                        ' In this layout the first and the later instalments get the same value.
                        wn_parcela_valor = CSng(im_ms)
                        wn_parcela_valorent = CSng(im_ms)
                    End If
                    ' com vencimento em 09/02/2016 
                    im_ms = conteudo_linha_apostexto(wa_linha, "com vencimento em")
                    ' Takes the date run after the phrase; if it is not a valid date, the due date
                    ' stays today.
                    im_ms = conteudo_linha_enquanto_cadeia(im_ms, "0123456789/")
                    If IsDate(im_ms) Then
                        wd_vencimento = CDate(im_ms)
                    End If
                Else
                    'boleto
                    wn_formapag = 3
                    wn_formarep = 3
                    '250.70 (11x) + R$ 250.80 vencendo em : 08 / 01 / 2021
                    wa_linha = my_trim(conteudo_linha(TextBox1, wn_buscalinha + 3))
                    ' 11x < aqi
                    im_ms = bloco_da_linha(wa_linha, 1)
                    If im_ms <> "" And IsNumeric(im_ms) Then
                        wi_qtdeparcela = Val(im_ms)
                    End If
                    ' R$ 250.70 antes do vencimento
                    im_ms = conteudo_linha_apostexto(wa_linha, "R$")
                    im_ms = conteudo_linha_enquanto_cadeia(im_ms, "0123456789.,")
                    If Len(im_ms) > 0 AndAlso Mid(im_ms, Len(im_ms), 1) = "," Then
                        im_ms = Mid(im_ms, 1, Len(im_ms) - 1)
                    End If
                    If IsNumeric(im_ms) Then
                        wn_parcela_valor = CSng(im_ms)
                        wn_parcela_valorent = CSng(im_ms)
                    End If
                    ' 08/01/2021
                    im_ms = conteudo_linha_apostexto(wa_linha, "vencendo em")
                    im_ms = conteudo_linha_enquanto_cadeia(im_ms, "0123456789/")
                    If IsDate(im_ms) Then
                        wd_vencimento = CDate(im_ms)
                    End If
                End If
                'Dia de Debito
                'Debitar dia:
                'Dia de Pagamento
                'Pagar em;
                wn_buscalinha = verifica_linha_texto(TextBox1, "Dia de Pagamento")
                If wn_buscalinha <> 0 Then
                    wa_linha = my_trim(conteudo_linha(TextBox1, wn_buscalinha + 1))
                    If IsNumeric(wa_linha) Then
                        If Val(wa_linha) >= 1 And Val(wa_linha) <= 31 Then
                            wn_ivaliber = Val(wa_linha)
                        End If
                    End If
                End If
            Else
                ' modelo carga  buscar tipo forma de pagamento
                wn_buscalinha = verifica_linha_texto(TextBox1, "Banco")
                If wn_buscalinha <> 0 Then
                    wa_linha = my_trim(conteudo_linha(TextBox1, wn_buscalinha + 1))
                    wa_linha = UCase(wa_linha)
                    If verificar_texto_existe_string(wa_linha, "DÉBITO") Or verificar_texto_existe_string(wa_linha, "DEBITO") Then
                        wn_formapag = 1
                        wn_formarep = 1
                    Else
                        wn_formapag = 3
                        wn_formarep = 3
                    End If
                    im_ms = bloco_da_linha(wa_linha, 1)
                    If IsNumeric(im_ms) Then
                        ' Only a day from 1 to 31 is accepted; other numbers keep -1.
                        If Val(im_ms) >= 1 And Val(im_ms) <= 31 Then
                            wn_ivaliber = Val(im_ms)
                        End If
                    End If
                    'verificar se na descricao ja possui quem faz a parcela.
                    ' buscar se existe forma de pagamento
                    wn_buscalinha = verifica_linha_texto(TextBox1, "Forma de Pagamento")
                    ' The instalment line is expected just above "Forma de Pagamento"; if its
                    ' first block is not numeric, the next occurrence of the label is searched
                    ' from the following line and the line above that one is used instead.
                    If wn_buscalinha <> 0 Then
                        wa_linha = my_trim(conteudo_linha(TextBox1, wn_buscalinha - 1))
                        im_ms = bloco_da_linha(wa_linha, 1)
                        If Not IsNumeric(im_ms) Then
                            wn_buscalinha = verifica_linha_texto_apartirdalinha(TextBox1, "Forma de Pagamento", wn_buscalinha + 1)
                            ' If no second occurrence exists, the first candidate line is kept.
                            If wn_buscalinha <> 0 Then
                                wa_linha = my_trim(conteudo_linha(TextBox1, wn_buscalinha - 1))
                            End If
                        End If
                    End If
                    im_ms = wa_linha
                    ' 11x
                    im_ms = bloco_da_linha(wa_linha, 1)
                    If im_ms <> "" And IsNumeric(im_ms) Then
                        wi_qtdeparcela = Val(im_ms)
                    End If
                    im_ms = conteudo_linha_apostexto(wa_linha, "R$")
                    im_ms = conteudo_linha_enquanto_cadeia(im_ms, "0123456789.,")
                    If Len(im_ms) > 0 AndAlso Mid(im_ms, Len(im_ms), 1) = "," Then
                        im_ms = Mid(im_ms, 1, Len(im_ms) - 1)
                    End If
                    If IsNumeric(im_ms) Then
                        wn_parcela_valor = CSng(im_ms)
                        wn_parcela_valorent = CSng(im_ms)
                    End If
                    ' com vencimento em 09/02/2016 
                    If verificar_texto_existe_string(wa_linha, "vencimento em") Then
                        im_ms = conteudo_linha_apostexto(wa_linha, "vencimento em")
                        im_ms = conteudo_linha_enquanto_cadeia(im_ms, "0123456789/")
                        If IsDate(im_ms) Then
                            wd_vencimento = CDate(im_ms)
                        End If
                    Else
                        If verificar_texto_existe_string(wa_linha, "vencendo dia") Then
                            im_ms = conteudo_linha_apostexto(wa_linha, "vencendo dia")
                            im_ms = conteudo_linha_enquanto_cadeia(im_ms, "0123456789/")
                            If IsDate(im_ms) Then
                                wd_vencimento = CDate(im_ms)
                            End If

                        End If
                    End If
                End If
            End If

            ' Bank details are gathered only for debit; the forms are always set together, so
            ' either test matches the same cases.
            If wn_formapag = 1 Or wn_formarep = 1 Then
                wn_buscalinha = verifica_linha_texto(TextBox1, "Autorização de débito")
                If wn_buscalinha <> 0 Then
                    ' The bank code is looked for after "banco" on the authorization line itself,
                    ' and on the next line when no digits follow there or the word is absent from
                    ' it.
                    wa_linha = conteudo_linha(TextBox1, wn_buscalinha)
                    If verificar_texto_existe_string(wa_linha, "banco") Then
                        wa_linha = conteudo_linha_apostexto(wa_linha, "banco")
                        wa_linha = conteudo_linha_enquanto_cadeia(wa_linha, "0123456789")
                        If wa_linha <> "" Then
                            If IsNumeric(wa_linha) Then
                                wc_banco = wa_linha
                            End If
                        Else
                            wa_linha = conteudo_linha(TextBox1, wn_buscalinha + 1)
                            wa_linha = conteudo_linha_enquanto_cadeia(wa_linha, "0123456789")
                            If wa_linha <> "" Then
                                If IsNumeric(wa_linha) Then
                                    wc_banco = wa_linha
                                End If
                            End If
                        End If
                    Else
                        wa_linha = conteudo_linha(TextBox1, wn_buscalinha + 1)
                        If verificar_texto_existe_string(wa_linha, "banco") Then
                            wa_linha = conteudo_linha_apostexto(wa_linha, "banco")
                            wa_linha = conteudo_linha_enquanto_cadeia(wa_linha, "0123456789")
                            If wa_linha <> "" Then
                                If IsNumeric(wa_linha) Then
                                    wc_banco = wa_linha
                                End If
                            End If

                        End If
                    End If
                    ' Agency and account are both read from the line after the authorization
                    ' header, matching either the "nº" or the "no" spelling.
                    wa_linha = conteudo_linha(TextBox1, wn_buscalinha + 1)
                    im_ms = my_trim(conteudo_linha_apostexto_2(wa_linha, "agência nº", "agência no"))
                    im_ms = bloco_da_linha(im_ms, 1)
                    ' An empty agency is left as it is.
                    If Len(im_ms) > 0 AndAlso Mid(im_ms, Len(im_ms), 1) = "," Then im_ms = Mid(im_ms, 1, Len(im_ms) - 1)
                    wc_agencia = im_ms

                    wa_linha = conteudo_linha(TextBox1, wn_buscalinha + 1)
                    im_ms = my_trim(conteudo_linha_apostexto_2(wa_linha, "conta corrente nº", "conta corrente no"))
                    im_ms = bloco_da_linha(im_ms, 1)
                    ' An account number caught with a trailing comma loses it; an empty one is
                    ' stored as empty.
                    If Len(im_ms) > 0 AndAlso Mid(im_ms, Len(im_ms), 1) = "," Then im_ms = Mid(im_ms, 1, Len(im_ms) - 1)
                    wc_conta = im_ms
                End If
                wn_buscalinha = verifica_linha_texto(TextBox1, "portador do CPF/CNPJ")
                If wn_buscalinha <> 0 Then
                    wa_linha = my_trim(conteudo_linha(TextBox1, wn_buscalinha))
                    wa_linha = my_trim(conteudo_linha_apostexto(wa_linha, "portador do CPF/CNPJ"))
                    wa_linha = bloco_da_linha(wa_linha, 1)
                    ' Person type is chosen by the length of the formatted number: 14 characters
                    ' as in 123.456.789-01 gives "F", 18 as in 12.345.678/0001-95 gives "J", and
                    ' any other length leaves both fields unchanged.
                    If Len(wa_linha) = 14 Then
                        wc_pessoa = "F"
                        wc_cpfcnpj = wa_linha
                    Else
                        If Len(wa_linha) = 18 Then
                            wc_pessoa = "J"
                            wc_cpfcnpj = wa_linha
                        End If
                    End If
                End If
            End If
            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' Writes to row 0, so the header just added is the one filled only when the table
            ' starts empty.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1 ' 1=renovacao  2=endosso 3=sinistro
                .Item("qtdparcelas") = wi_qtdeparcela
            End With

            ' The loop bound is read back from the header row; a count of 1 builds only the first
            ' instalment.
            For wn_vezes = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If wn_vezes = 1 Then
                        .Item("valor") = wn_parcela_valor
                        .Item("id_formapag") = wn_formapag
                        .Item("vencimento") = wd_vencimento
                        ' Keeps the first due date's day, for example "8" from 08/01/2021, for
                        ' reuse on later instalments when no fixed payment day was found.
                        e_dia_venc = wd_vencimento.Day
                        If wn_formapag = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = wn_parcela_valorent
                        .Item("id_formapag") = wn_formarep
                        ' The running date moves one month per instalment and supplies only month
                        ' and year; AddMonths clamps to the month's end, so 31/01 becomes the last
                        ' day of February.
                        wd_vencimento = wd_vencimento.AddMonths(1)
                        ' With no fixed day, 08/01/2021 gives 8/02/2021, then 8/03/2021; with a
                        ' fixed day of 15, the second is 15/02/2021.
                        e_dia_venc = IIf(wn_ivaliber = -1, e_dia_venc, wn_ivaliber)
                        e_mes_venc = strzeron(Month(wd_vencimento), 2)
                        e_ano_venc = strzeron(Year(wd_vencimento), 4)
                        im_vi = e_dia_venc & "/" & e_mes_venc & "/" & e_ano_venc
                        ' A day that does not exist in the month, such as 31 with month 02, fails
                        ' IsDate and the date is worked out by retorna_data_melhor_dia instead.
                        If IsDate(im_vi) Then
                            .Item("vencimento") = CDate(im_vi)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(e_dia_venc, e_mes_venc, e_ano_venc)
                        End If
                        ' Later instalments get bank details only when their own form is debit.
                        If wn_formarep = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next

            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                ' All amounts start at 0, so a label missing from the text leaves that amount at
                ' zero.
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                wn_buscalinha = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If wn_buscalinha <> 0 Then
                    wa_linha = conteudo_linha(TextBox1, wn_buscalinha)
                    ' The amount is the last block of the label line; if that is not numeric, the
                    ' CARGA version takes the whole line above "(*)Valor ajustado:", and any other
                    ' version takes the last block of the line after the label.
                    im_ms = ultimo_bloco(wa_linha)
                    If IsNumeric(im_ms) Then
                        .Item("premioliquido") = im_ms
                    Else
                        If stImporta.versao = "CARGA" Then
                            ' se tiver (*) ajustado
                            wn_buscalinha = verifica_linha_texto(TextBox1, "(*)Valor ajustado:")
                            If wn_buscalinha <> 0 Then
                                ' pega o valor de cima
                                wa_linha = conteudo_linha(TextBox1, wn_buscalinha - 1)
                                ' Only a line that is wholly numeric is accepted here; otherwise
                                ' the premium stays 0.
                                If IsNumeric(wa_linha) Then
                                    .Item("premioliquido") = wa_linha
                                End If
                            End If
                        Else
                            wa_linha = conteudo_linha(TextBox1, wn_buscalinha + 1)
                            im_ms = ultimo_bloco(wa_linha)
                            If IsNumeric(im_ms) Then
                                .Item("premioliquido") = im_ms
                            End If
                        End If
                    End If
                End If
                wn_buscalinha = verifica_linha_texto(TextBox1, "Custo de Emissão")
                If wn_buscalinha <> 0 Then
                    ' The emission cost is the last block of the line after its label.
                    wa_linha = conteudo_linha(TextBox1, wn_buscalinha + 1)
                    im_ms = ultimo_bloco(wa_linha)
                    If IsNumeric(im_ms) Then
                        .Item("custoapolice") = im_ms
                    End If
                End If
                wn_buscalinha = verifica_linha_texto(TextBox1, "Juros")
                If wn_buscalinha <> 0 Then
                    ' Unlike the other amounts, interest is read from the line above its label and
                    ' stored as the additional charge.
                    wa_linha = conteudo_linha(TextBox1, wn_buscalinha - 1)
                    im_ms = ultimo_bloco(wa_linha)
                    If IsNumeric(im_ms) Then
                        .Item("adicional") = im_ms
                    End If
                End If
                wn_buscalinha = verifica_linha_texto(TextBox1, "IOF")
                If wn_buscalinha <> 0 Then
                    wa_linha = conteudo_linha(TextBox1, wn_buscalinha + 1)
                    ' IOF is the second block of the line after the label, not the last.
                    im_ms = bloco_da_linha(wa_linha, 2)
                    If IsNumeric(im_ms) Then
                        .Item("IOF") = im_ms
                    End If
                End If
                ' The broker discount is never read from the text and is always 0.
                .Item("descontocorretor") = 0
            End With
            ' Marks the premium rows as unchanged; the instalment tables are left with their added
            ' state.
            dsImportaMemoria.premios.AcceptChanges()

            ' Reached only when every step above ran without an exception.
            stImporta.confirma = True

            Return True
        Catch ex As Exception
            ' Any exception returns False without removing rows already added to the dataset, and
            ' confirma is left as it was.
            Return False

        End Try
    End Function
End Class
