' Reads the payment and premium details from the proposal text in TextBox1 and loads them into the
' in-memory tables of dsImportaMemoria. Two text layouts are recognised: one with a combined
' "Banco Agência Conta Cobrança" header and one with a lone "Cobrança" label. The function picks a
' payment code, instalment count, amount, first due date and payment day. It then reads bank and
' holder data for debit or a card number for card payment. It writes one header row, one row per
' instalment and one premium row. Most values are read from lines at fixed offsets from a label
' line.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once all three tables are filled; any exception makes it return False instead.
    ''' </summary>
    Public Function carregar_financeiro_06190_novorenovacao_2016() As Boolean

        Try


            Dim wv_iofpadrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wv_totalpremio As Decimal = 0
            Dim wv_totalparcela As Decimal = 0
            ' Both payment codes start at 3, the value left when no debit or card wording is
            ' found. Every branch sets the two codes as a pair, so the first and later instalments
            ' always share a code.
            Dim formapagantecipado As Integer = 3
            Dim formapagparcelas As Integer = 3
            Dim aux_multiplasopcoes As String = ""
            ' The due date defaults to today and is kept when no date phrase parses, so the first
            ' instalment then falls due today and later ones step monthly from today.
            Dim w_vencimento As Date = Today
            Dim w_dia As String = ""
            Dim w_mes As String = ""
            Dim w_ano As String = ""
            Dim w_diapagamento As Integer = -1
            Dim w_valordata As String = ""
            ' One instalment is assumed until a numeric first block is read from the instalment
            ' line.
            Dim wn_qtdparcelas As Integer = 1
            Dim wn_ncartao As String = ""
            Dim wn_bandeira As Integer = 1

            Dim ws_linha As String
            Dim ws_bloco As String
            Dim wn_linha As Integer
            Dim wac_texto As String

            ' In the combined-header layout the payment wording is on the next line. The
            ' instalment line sits four lines below the header for debit and three lines below
            ' otherwise.
            wn_linha = verifica_linha_texto(TextBox1, "Banco Agência Conta Cobrança")
            If wn_linha <> 0 Then


                ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                ws_linha = UCase(ws_linha)


                ' The line was upper-cased just above, so both the accented and plain upper-case
                ' spellings of debit are matched.
                If verificar_texto_existe_string(ws_linha, "DÉBITO") Or verificar_texto_existe_string(ws_linha, "DEBITO") Then
                    formapagantecipado = 1
                    formapagparcelas = 1
                    ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha + 4))
                    ' The first block of the instalment line is the count; a line starting "10 "
                    ' gives 10, and a non-numeric first block keeps the default of 1.
                    ws_bloco = bloco_da_linha(ws_linha, 1)
                    If ws_bloco <> "" And IsNumeric(ws_bloco) = True Then
                        wn_qtdparcelas = Val(ws_bloco)
                    End If

                    wac_texto = conteudo_linha_apostexto(ws_linha, "R$")
                    wac_texto = conteudo_linha_enquanto_cadeia(wac_texto, "0123456789.,")
                    ' The character filter keeps a comma that ends the sentence, so it is stripped
                    ' before IsNumeric. For example "R$ 1.234,56, com" becomes "1.234,56". An
                    ' empty value is left as it is.
                    If Len(wac_texto) > 0 AndAlso Mid(wac_texto, Len(wac_texto), 1) = "," Then
                        wac_texto = Mid(wac_texto, 1, Len(wac_texto) - 1)
                    End If


                    If IsNumeric(wac_texto) = True Then
                        ' IsNumeric and the implicit string-to-Decimal conversion follow the
                        ' current culture, so 1.234,56 becomes 1234.56 only where the comma is the
                        ' decimal separator. The same amount goes to both totals, so the first and
                        ' every later instalment carry it.
                        wv_totalpremio = wac_texto
                        wv_totalparcela = wac_texto
                    End If

                    ' The date is the run of digits and slashes right after the phrase. For "com
                    ' vencimento em dd/mm/aaaa." the final period is dropped.
                    wac_texto = conteudo_linha_apostexto(ws_linha, "com vencimento em")
                    wac_texto = conteudo_linha_enquanto_cadeia(wac_texto, "0123456789/")
                    If IsDate(wac_texto) = True Then
                        w_vencimento = wac_texto
                    End If


                Else
                    formapagantecipado = 3
                    formapagparcelas = 3
                    ' Without debit wording the instalment line is one line nearer the header, and
                    ' the due date follows "vencendo em" instead.
                    ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha + 3))

                    ws_bloco = bloco_da_linha(ws_linha, 1)
                    If ws_bloco <> "" And IsNumeric(ws_bloco) = True Then
                        wn_qtdparcelas = Val(ws_bloco)
                    End If

                    wac_texto = conteudo_linha_apostexto(ws_linha, "R$")
                    wac_texto = conteudo_linha_enquanto_cadeia(wac_texto, "0123456789.,")
                    If Len(wac_texto) > 0 AndAlso Mid(wac_texto, Len(wac_texto), 1) = "," Then
                        wac_texto = Mid(wac_texto, 1, Len(wac_texto) - 1)
                    End If
                    If IsNumeric(wac_texto) = True Then
                        wv_totalpremio = wac_texto
                        wv_totalparcela = wac_texto
                    End If

                    wac_texto = conteudo_linha_apostexto(ws_linha, "vencendo em")
                    wac_texto = conteudo_linha_enquanto_cadeia(wac_texto, "0123456789/")
                    If IsDate(wac_texto) = True Then
                        w_vencimento = wac_texto
                    End If
                End If

                ' Only values 1 to 31 are kept. Otherwise w_diapagamento stays -1, and later
                ' instalments fall back to the first instalment's day.
                wn_linha = verifica_linha_texto(TextBox1, "Dia de Pagamento")
                If wn_linha <> 0 Then
                    ' The whole line after the label must be numeric, so any extra text on that
                    ' line leaves the payment day unset.
                    ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                    If IsNumeric(ws_linha) = True Then
                        If Val(ws_linha) >= 1 And Val(ws_linha) <= 31 Then
                            w_diapagamento = Val(ws_linha)
                        End If
                    End If
                End If

            Else

                ' In the second layout the line after "Cobrança" gives the method, and the line
                ' just before it is read as the payment day.
                wn_linha = verifica_linha_texto(TextBox1, "Cobrança")
                If wn_linha <> 0 Then
                    ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                    ws_linha = UCase(ws_linha)


                    If verificar_texto_existe_string(ws_linha, "DÉBITO") Or verificar_texto_existe_string(ws_linha, "DEBITO") Then
                        formapagantecipado = 1
                        formapagparcelas = 1
                    Else
                        ' Card wording gives code 5; wording that is neither debit nor card gives
                        ' 3.
                        If verificar_texto_existe_string_2(ws_linha, "Cartão", "Cartao") Or verificar_texto_existe_string_2(ws_linha, "CARTÃO", "CARTAO") Then
                            formapagantecipado = 5
                            formapagparcelas = 5
                        Else
                            formapagantecipado = 3
                            formapagparcelas = 3
                        End If
                    End If

                    ' The payment day is taken from the whole line above the label and kept only
                    ' for values 1 to 31.
                    ws_bloco = my_trim(conteudo_linha(TextBox1, wn_linha - 1))
                    If IsNumeric(ws_bloco) = True Then

                        If Val(ws_bloco) >= 1 And Val(ws_bloco) <= 31 Then
                            w_diapagamento = Val(ws_bloco)
                        End If
                    End If

                    Dim w_formaantecipada As Boolean = False
                    ' The search is given the Cobrança line number as its starting point. The line
                    ' after the label is then checked for prepaid phrasing by slip, form, debit or
                    ' card.
                    wn_linha = verifica_linha_texto_apartirdalinha(TextBox1, "Forma de Pagamento", wn_linha)
                    If wn_linha <> 0 Then
                        ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                        If verificar_texto_existe_string_2(ws_linha, "antecipado em boleto", "antecipado em Boleto") = True Then
                            w_formaantecipada = True
                        Else
                            If verificar_texto_existe_string_2(ws_linha, "antecipado em ficha", "antecipado em Ficha") = True Then
                                w_formaantecipada = True
                            Else
                                If verificar_texto_existe_string_2(ws_linha, "antecipado em Débito", "antecipado em Debito") = True Then
                                    w_formaantecipada = True
                                Else
                                    If verificar_texto_existe_string_2(ws_linha, "antecipado no Cartão", "antecipado no Cartao") = True Then
                                        w_formaantecipada = True
                                    Else

                                        ' If the line after the label does not start with a count,
                                        ' the line before the next "Forma de Pagamento" label
                                        ' becomes the instalment line. If there is no such label,
                                        ' the non-numeric line stays and the count remains 1.
                                        ws_bloco = bloco_da_linha(ws_linha, 1)
                                        If IsNumeric(ws_bloco) = False Then
                                            wn_linha = verifica_linha_texto_apartirdalinha(TextBox1, "Forma de Pagamento", wn_linha + 1)
                                            If wn_linha <> 0 Then
                                                ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha - 1))
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ' ws_bloco starts as the payment line, so if "Prêmio Total" is absent the
                    ' check below tests that line. The premium then stays 0 unless the whole line
                    ' is a number.
                    ws_bloco = ws_linha
                    If w_formaantecipada = True Then
                        ' A prepaid payment is always one instalment, and its amount comes from
                        ' the total premium line rather than the payment line.
                        wn_qtdparcelas = 1

                        wn_linha = verifica_linha_texto(TextBox1, "Prêmio Total")
                        If wn_linha <> 0 Then
                            ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                            ws_bloco = conteudo_linha_apostexto(ws_linha, "R$")
                            ws_bloco = conteudo_linha_enquanto_cadeia(ws_bloco, "0123456789.,")
                        End If


                        If Len(ws_bloco) > 0 AndAlso Mid(ws_bloco, Len(ws_bloco), 1) = "," Then
                            ws_bloco = Mid(ws_bloco, 1, Len(ws_bloco) - 1)
                        End If
                        If IsNumeric(ws_bloco) = True Then
                            wv_totalpremio = ws_bloco
                            wv_totalparcela = ws_bloco
                        End If

                        ' Only one instalment row is created on this path, so only wv_totalpremio
                        ' reaches a row and the zeroed later-instalment value is never written.
                        wv_totalparcela = 0


                    Else
                        ws_bloco = bloco_da_linha(ws_linha, 1)
                        If ws_bloco <> "" And IsNumeric(ws_bloco) = True Then
                            wn_qtdparcelas = Val(ws_bloco)
                        End If

                        wac_texto = conteudo_linha_apostexto(ws_linha, "R$")
                        wac_texto = conteudo_linha_enquanto_cadeia(wac_texto, "0123456789.,")
                        If Len(wac_texto) > 0 AndAlso Mid(wac_texto, Len(wac_texto), 1) = "," Then
                            wac_texto = Mid(wac_texto, 1, Len(wac_texto) - 1)
                        End If
                        If IsNumeric(wac_texto) = True Then
                            wv_totalpremio = wac_texto
                            wv_totalparcela = wac_texto
                        End If

                        ' Two phrasings of the due date are tried in turn; if neither is present
                        ' or parses, the due date stays today.
                        If verificar_texto_existe_string(ws_linha, "vencimento em") = True Then
                            wac_texto = conteudo_linha_apostexto(ws_linha, "vencimento em")
                            wac_texto = conteudo_linha_enquanto_cadeia(wac_texto, "0123456789/")
                            If IsDate(wac_texto) = True Then
                                w_vencimento = wac_texto
                            End If
                        Else
                            If verificar_texto_existe_string(ws_linha, "vencendo dia") = True Then
                                wac_texto = conteudo_linha_apostexto(ws_linha, "vencendo dia")
                                wac_texto = conteudo_linha_enquanto_cadeia(wac_texto, "0123456789/")
                                If IsDate(wac_texto) = True Then
                                    w_vencimento = wac_texto
                                End If
                            End If
                        End If
                    End If

                End If

            End If

            ' Bank and holder details are gathered only when a debit code was chosen.
            If formapagantecipado = 1 Or formapagparcelas = 1 Then
                wn_linha = verifica_linha_texto(TextBox1, "Autorização de débito em conta")
                If wn_linha <> 0 Then
                    ' The bank number is first read as the digits after "banco" on the
                    ' authorisation line. If that gives nothing, the leading digits of the next
                    ' line are used. If "banco" is not on the authorisation line, the digits after
                    ' "banco" on the next line are used.
                    ws_linha = conteudo_linha(TextBox1, wn_linha)
                    If verificar_texto_existe_string(ws_linha, "banco") = True Then
                        ws_linha = conteudo_linha_apostexto(ws_linha, "banco")
                        ws_linha = conteudo_linha_enquanto_cadeia(ws_linha, "0123456789")
                        If ws_linha <> "" Then
                            If IsNumeric(ws_linha) Then
                                ' wc_banco and the other wc_ values are not declared in this
                                ' function, so when a label or number is missing the rows receive
                                ' whatever those values already hold.
                                wc_banco = ws_linha
                            End If
                        Else
                            ws_linha = conteudo_linha(TextBox1, wn_linha + 1)
                            ws_linha = conteudo_linha_enquanto_cadeia(ws_linha, "0123456789")
                            If ws_linha <> "" Then
                                If IsNumeric(ws_linha) Then
                                    wc_banco = ws_linha
                                End If
                            End If
                        End If
                    Else
                        ws_linha = conteudo_linha(TextBox1, wn_linha + 1)
                        If verificar_texto_existe_string(ws_linha, "banco") = True Then
                            ws_linha = conteudo_linha_apostexto(ws_linha, "banco")
                            ws_linha = conteudo_linha_enquanto_cadeia(ws_linha, "0123456789")
                            If ws_linha <> "" Then
                                If IsNumeric(ws_linha) Then
                                    wc_banco = ws_linha
                                End If
                            End If
                        End If
                    End If


                    ' Agency and account are always read from the line after the authorisation
                    ' label, wherever the bank number was found.
                    ws_linha = conteudo_linha(TextBox1, wn_linha + 1)

                    ws_bloco = my_trim(conteudo_linha_apostexto_2(ws_linha, "agência nº", "agência no"))
                    ws_bloco = bloco_da_linha(ws_bloco, 1)
                    ' A token such as "1234," read from "agência nº 1234, conta…" loses its
                    ' trailing comma and becomes 1234.
                    If Len(ws_bloco) > 0 AndAlso Mid(ws_bloco, Len(ws_bloco), 1) = "," Then
                        ws_bloco = Mid(ws_bloco, 1, Len(ws_bloco) - 1)
                    End If
                    wc_agencia = ws_bloco

                    ws_linha = conteudo_linha(TextBox1, wn_linha + 1)
                    ws_bloco = my_trim(conteudo_linha_apostexto_2(ws_linha, "conta corrente nº", "conta corrente no"))
                    ws_bloco = bloco_da_linha(ws_bloco, 1)
                    If Len(ws_bloco) > 0 AndAlso Mid(ws_bloco, Len(ws_bloco), 1) = "," Then
                        ws_bloco = Mid(ws_bloco, 1, Len(ws_bloco) - 1)
                    End If
                    wc_conta = ws_bloco
                End If


                wn_linha = verifica_linha_texto(TextBox1, "portador do CPF/CNPJ")
                If wn_linha <> 0 Then
                    ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha))
                    ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "portador do CPF/CNPJ"))
                    ws_bloco = bloco_da_linha(ws_linha, 1)
                    ' The holder type depends only on the length of the first block after the
                    ' label: 14 characters gives "F" and 18 gives "J". Any other length leaves
                    ' wc_pessoa and wc_cpfcnpj unchanged.
                    If Len(ws_bloco) = 14 Then
                        wc_pessoa = "F"
                        wc_cpfcnpj = ws_bloco
                    Else
                        If Len(ws_bloco) = 18 Then
                            wc_pessoa = "J"
                            wc_cpfcnpj = ws_bloco
                        End If
                    End If
                End If
            End If


            If formapagantecipado = 5 Or formapagparcelas = 5 Then
                wn_linha = verifica_linha_texto(TextBox1, "Número do Cartão")
                If wn_linha <> 0 Then
                    ws_linha = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                    ' The card number is kept only if it starts with a digit and is at most 20
                    ' characters, spaces included. Its first digit picks the brand code: 3 gives
                    ' 3, 4 gives 1, 5 gives 2, and any other digit keeps the default 1.
                    If IsNumeric(Mid(ws_linha, 1, 1)) = True Then
                        If Len(ws_linha) <= 20 Then
                            wn_ncartao = ws_linha
                            Select Case Mid(ws_linha, 1, 1)
                                Case "3"
                                    wn_bandeira = 3
                                Case "4"
                                    wn_bandeira = 1
                                Case "5"
                                    wn_bandeira = 2
                            End Select
                        End If
                    End If

                End If

            End If
            ' The new header row is read back as Rows(0), so cab_parcelas is expected to be empty
            ' on entry. The same holds for premios below.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = wn_qtdparcelas
            End With

            ' The loop bound is read back from the header row; a count of 0 parsed from the text
            ' creates no instalment rows.
            For wn As Integer = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first row uses the up-front code and wv_totalpremio, and later rows use
                    ' the instalment code and wv_totalparcela. The two amounts differ only on the
                    ' prepaid path.
                    If wn = 1 Then
                        .Item("valor") = wv_totalpremio
                        .Item("id_formapag") = formapagantecipado
                        .Item("vencimento") = w_vencimento
                        ' The first due day is saved for reuse by later instalments when no
                        ' payment day was read.
                        w_dia = w_vencimento.Day
                        If formapagantecipado = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If formapagantecipado = 5 Then
                            .Item("codbandeira") = wn_bandeira
                            .Item("ncartao") = wn_ncartao
                            .Item("validadecartao") = ""
                        End If
                    Else
                        .Item("valor") = wv_totalparcela
                        .Item("id_formapag") = formapagparcelas
                        ' Each later instalment steps one month from the previous due date, and
                        ' only its month and year are kept. The day is the payment day, or the
                        ' first instalment's day when none was read. When that day does not exist
                        ' in the month, such as 31 in a 30-day month, IsDate fails and
                        ' retorna_data_melhor_dia builds the date instead.
                        w_vencimento = w_vencimento.AddMonths(1)
                        w_dia = IIf(w_diapagamento = -1, w_dia, w_diapagamento)
                        w_mes = strzeron(Month(w_vencimento), 2)
                        w_ano = strzeron(Year(w_vencimento), 4)
                        ' For a first due date of 31 January with no payment day, AddMonths gives
                        ' the end of February, so the string 31/02/… goes to
                        ' retorna_data_melhor_dia. The next AddMonths gives a March date, and
                        ' 31/03/… is valid. IsDate and CDate read this string in the current
                        ' culture's date order.
                        w_valordata = w_dia & "/" & w_mes & "/" & w_ano
                        If IsDate(w_valordata) = True Then
                            .Item("vencimento") = CDate(w_valordata)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(w_dia, w_mes, w_ano)
                        End If
                        If formapagparcelas = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If formapagparcelas = 5 Then
                            .Item("codbandeira") = wn_bandeira
                            .Item("ncartao") = wn_ncartao
                            .Item("validadecartao") = ""
                        End If

                    End If

                End With
            Next

            ' All four amounts start at 0, so a missing label or a non-numeric value leaves 0 in
            ' the row.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0

                wn_linha = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If wn_linha <> 0 Then
                    ws_linha = conteudo_linha(TextBox1, wn_linha)
                    ' The net premium is first taken as the last block of its own label line; if
                    ' that is not numeric, the fallback depends on stImporta.versao.
                    ws_linha = ultimo_bloco(ws_linha)
                    If IsNumeric(ws_linha) = True Then
                        .Item("premioliquido") = ws_linha
                    Else
                        ' In the "CARGA" version the whole line just above "(*)Valor ajustado:"
                        ' must be numeric. Other versions take the last block of the line after
                        ' the label.
                        If stImporta.versao = "CARGA" Then
                            wn_linha = verifica_linha_texto(TextBox1, "(*)Valor ajustado:")
                            If wn_linha <> 0 Then
                                ws_linha = conteudo_linha(TextBox1, wn_linha - 1)
                                If IsNumeric(ws_linha) = True Then
                                    .Item("premioliquido") = ws_linha
                                End If
                            End If
                        Else
                            ws_linha = conteudo_linha(TextBox1, wn_linha + 1)
                            ws_linha = ultimo_bloco(ws_linha)
                            If IsNumeric(ws_linha) = True Then
                                .Item("premioliquido") = ws_linha
                            End If
                        End If

                    End If
                End If

                wn_linha = verifica_linha_texto(TextBox1, "Custo de Emissão")
                If wn_linha <> 0 Then
                    ' Issue cost and interest each take the last block of the line after their
                    ' label, and interest is stored in the adicional column.
                    ws_linha = conteudo_linha(TextBox1, wn_linha + 1)
                    ws_linha = ultimo_bloco(ws_linha)
                    If IsNumeric(ws_linha) = True Then
                        .Item("custoapolice") = ws_linha
                    End If
                End If

                wn_linha = verifica_linha_texto(TextBox1, "Juros")
                If wn_linha <> 0 Then
                    ws_linha = conteudo_linha(TextBox1, wn_linha + 1)
                    ws_linha = ultimo_bloco(ws_linha)
                    If IsNumeric(ws_linha) = True Then
                        .Item("adicional") = ws_linha
                    End If
                End If

                wn_linha = verifica_linha_texto(TextBox1, "IOF")
                If wn_linha <> 0 Then
                    ws_linha = conteudo_linha(TextBox1, wn_linha + 1)
                    ' IOF takes the second block of the line after its label, not the last block.
                    ws_linha = bloco_da_linha(ws_linha, 2)
                    If IsNumeric(ws_linha) = True Then
                        .Item("IOF") = ws_linha
                    End If
                End If


                ' The broker discount is always 0 for this layout.
                .Item("descontocorretor") = 0

            End With

            ' AcceptChanges marks the premios row as unchanged, while the rows added to
            ' cab_parcelas and parcelas keep their added state.
            dsImportaMemoria.premios.AcceptChanges()
            ' The confirmation flag is set only after the whole parse finishes.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            ' The failure path does not set the confirmation flag, and rows already added to the
            ' tables are not removed.
            Return False
        End Try


    End Function
End Class
