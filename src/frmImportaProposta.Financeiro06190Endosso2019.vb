' Reads an endorsement document held as plain text in TextBox1 and fills the in-memory import
' dataset with its payment schedule and premium figures. The function first works out the payment
' method, the instalment count, the instalment amount and the first due date. It tries a layout
' with a "Banco Agência Conta Cobrança" header and otherwise a layout keyed on "Cobrança" and
' "Forma de Pagamento". It then collects bank-account or card details for the chosen method into
' the form's wc_ fields and local variables. Finally it writes one cab_parcelas header row, one
' parcelas row per instalment and one premios row, relying on the form's text helpers to locate
' lines by label and cut values out of them.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_financeiro_06190_endosso_2019() As Boolean
        Try
            ' wlinha holds the line index returned by the search helpers; every lookup treats 0 as
            ' "label not found" and reads neighbouring lines relative to the index.
            Dim wlinha As Integer
            Dim x As Integer
            Dim zvalortxt As String
            Dim swn_iofpadrao As Single
            ' swn_valor is the first instalment's amount and swn_valorparcela the amount of every
            ' later one; they differ only in the anticipated-payment case.
            Dim swn_valor As Decimal
            Dim swn_valorparcela As Decimal
            Dim swn_qtdparcela As Integer
            ' Code 1 is set for debit text, 5 for card text and 3 otherwise; both variables are
            ' always assigned together here, with the first instalment using wn_formapag and later
            ' ones wn_formapag_origen.
            Dim wn_formapag As Integer
            Dim wn_formapag_origen As Integer
            Dim wdata_vencimento As Date
            ' semana is scratch space for whatever line or token is being parsed, and later
            ' carries the day of month used for the generated due dates.
            Dim semana As String, mes_aux As String, ano_aux As String, data_aux As String

            Dim wn_ncartao As String
            Dim wn_codbandeira As Integer
            Dim wn_dia_vencimento As Integer
            ' -1 means no payment day was found, so later instalments fall back to the first
            ' instalment's day of the month.
            wn_dia_vencimento = -1

            swn_iofpadrao = frmFinanceiroSeguroPL.wn_iofpadrao
            swn_valor = 0
            swn_valorparcela = 0
            swn_qtdparcela = 1

            ' The default of 3 stays when neither layout recognises debit or card text.
            wn_formapag = 3
            wn_formapag_origen = 3

            ' Today is the first due date whenever no date can be parsed from the document.
            wdata_vencimento = Today

            wn_ncartao = ""
            wn_codbandeira = 1

            ' First layout: the payment-type text is on the line after the header, and the
            ' instalment summary sits a fixed number of lines further down.
            wlinha = verifica_linha_texto(TextBox1, "Banco Agência Conta Cobrança")
            If wlinha <> 0 Then
                semana = my_trim(conteudo_linha(TextBox1, wlinha + 1))
                semana = UCase(semana)
                ' The text is uppercased first and both accented and unaccented spellings are
                ' tested, so either form selects debit.
                If verificar_texto_existe_string(semana, "DÉBITO") Or verificar_texto_existe_string(semana, "DEBITO") Then
                    wn_formapag = 1
                    wn_formapag_origen = 1

                    ' In the debit variant the instalment summary is four lines below the header;
                    ' in the other variant it is three.
                    semana = my_trim(conteudo_linha(TextBox1, wlinha + 4))

                    ' The first block of the summary line is the instalment count, so a line
                    ' starting with 4 followed by the amount gives 4; a non-numeric first block
                    ' keeps the default of 1.
                    data_aux = bloco_da_linha(semana, 1)
                    If data_aux <> "" And IsNumeric(data_aux) Then
                        swn_qtdparcela = Val(data_aux)
                    End If

                    data_aux = conteudo_linha_apostexto(semana, "R$")
                    data_aux = conteudo_linha_enquanto_cadeia(data_aux, "0123456789.,")
                    ' The character filter also keeps a comma that follows the amount. For
                    ' example, "R$ 1.234,56, com" becomes "1.234,56," and then "1.234,56". The
                    ' later String-to-Decimal assignment uses the current culture, so this reads as
                    ' 1234.56 only where the comma is the decimal separator.
                    If Len(data_aux) > 0 AndAlso Mid(data_aux, Len(data_aux), 1) = "," Then
                        data_aux = Mid(data_aux, 1, Len(data_aux) - 1)
                    End If
                    If IsNumeric(data_aux) Then
                        ' The same amount is stored as both the first and the later instalment
                        ' value, so every generated instalment receives it.
                        swn_valor = data_aux
                        swn_valorparcela = data_aux
                    End If
                    ' Debit summaries carry the date after "com vencimento em", while the
                    ' non-debit variant uses "vencendo em"; a value that IsDate rejects keeps
                    ' Today.
                    data_aux = conteudo_linha_apostexto(semana, "com vencimento em")
                    data_aux = conteudo_linha_enquanto_cadeia(data_aux, "0123456789/")
                    If IsDate(data_aux) Then
                        wdata_vencimento = data_aux
                    End If
                Else
                    wn_formapag = 3
                    wn_formapag_origen = 3

                    semana = my_trim(conteudo_linha(TextBox1, wlinha + 3))

                    data_aux = bloco_da_linha(semana, 1)
                    If data_aux <> "" And IsNumeric(data_aux) Then
                        swn_qtdparcela = Val(data_aux)
                    End If

                    data_aux = conteudo_linha_apostexto(semana, "R$")
                    data_aux = conteudo_linha_enquanto_cadeia(data_aux, "0123456789.,")
                    If Len(data_aux) > 0 AndAlso Mid(data_aux, Len(data_aux), 1) = "," Then
                        data_aux = Mid(data_aux, 1, Len(data_aux) - 1)
                    End If
                    If IsNumeric(data_aux) Then
                        swn_valor = data_aux
                        swn_valorparcela = data_aux
                    End If
                    data_aux = conteudo_linha_apostexto(semana, "vencendo em")
                    data_aux = conteudo_linha_enquanto_cadeia(data_aux, "0123456789/")
                    If IsDate(data_aux) Then
                        wdata_vencimento = data_aux
                    End If
                End If
                'Dia de pagamento
                wlinha = verifica_linha_texto(TextBox1, "Dia de Pagamento")
                If wlinha <> 0 Then
                    semana = my_trim(conteudo_linha(TextBox1, wlinha + 1))
                    If IsNumeric(semana) Then
                        If Val(semana) >= 1 And Val(semana) <= 31 Then
                            wn_dia_vencimento = Val(semana)
                        End If
                    End If
                End If
            Else
                'Forma Fin
                wlinha = verifica_linha_texto_segunda(TextBox1, "Cobrança")
                If wlinha <> 0 Then
                    semana = my_trim(conteudo_linha(TextBox1, wlinha + 1))
                    semana = UCase(semana)
                    If verificar_texto_existe_string(semana, "DÉBITO") Or verificar_texto_existe_string(semana, "DEBITO") Then
                        wn_formapag = 1
                        wn_formapag_origen = 1
                    Else
                        ' Card is recognised only when neither debit spelling matched; any other
                        ' text falls back to 3.
                        If verificar_texto_existe_string_2(semana, "Cartão", "Cartao") Or verificar_texto_existe_string_2(semana, "CARTÃO", "CARTAO") Then
                            wn_formapag = 5
                            wn_formapag_origen = 5
                        Else
                            wn_formapag = 3
                            wn_formapag_origen = 3
                        End If
                    End If
                    'Dia de pagamento
                    data_aux = my_trim(conteudo_linha(TextBox1, wlinha - 1))
                    If IsNumeric(data_aux) Then
                        If Val(data_aux) >= 1 And Val(data_aux) <= 31 Then
                            wn_dia_vencimento = Val(data_aux)
                        End If
                    End If
                    'Forma dePagamento
                    Dim vendas_antecipada As Boolean = False
                    ' The search starts at the "Cobrança" line, so any earlier "Forma de
                    ' Pagamento" label is skipped.
                    wlinha = verifica_linha_texto_apartirdalinha(TextBox1, "Forma de Pagamento", wlinha)
                    If wlinha <> 0 Then
                        semana = my_trim(conteudo_linha(TextBox1, wlinha + 1))
                        ' "antecipado em boleto" or "antecipado em Débito" marks a single up-front
                        ' payment whose amount comes from the total premium instead of the
                        ' instalment line.
                        If verificar_texto_existe_string_2(semana, "antecipado em boleto", "antecipado em Boleto") Then
                            vendas_antecipada = True
                        Else
                            If verificar_texto_existe_string_2(semana, "antecipado em Débito", "antecipado em Debito") Then
                                vendas_antecipada = True
                            Else
                                data_aux = bloco_da_linha(semana, 1)
                                ' If the line after the label does not start with a number, the
                                ' next "Forma de Pagamento" occurrence is tried and the summary is
                                ' read from the line above it. When no further occurrence exists,
                                ' semana keeps the line after the first label.
                                If Not IsNumeric(data_aux) Then
                                    wlinha = verifica_linha_texto_apartirdalinha(TextBox1, "Forma de Pagamento", wlinha + 1)
                                    If wlinha <> 0 Then
                                        semana = my_trim(conteudo_linha(TextBox1, wlinha - 1))
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' data_aux starts as the payment line. So when "Prêmio Total" is missing, the
                    ' amount comes from that line only if the whole line is numeric; otherwise the
                    ' amount stays 0.
                    data_aux = semana
                    If vendas_antecipada Then
                        swn_qtdparcela = 1
                        'Os valores das parcelas não são mais mostradas
                        wlinha = verifica_linha_texto(TextBox1, "Prêmio Total")
                        If wlinha <> 0 Then
                            semana = my_trim(conteudo_linha(TextBox1, wlinha + 1))
                            data_aux = conteudo_linha_apostexto(semana, "R$")
                            data_aux = conteudo_linha_enquanto_cadeia(data_aux, "0123456789.,")
                        End If
                        If Len(data_aux) > 0 AndAlso Mid(data_aux, Len(data_aux), 1) = "," Then
                            data_aux = Mid(data_aux, 1, Len(data_aux) - 1)
                        End If
                        If IsNumeric(data_aux) Then
                            swn_valor = data_aux
                            swn_valorparcela = data_aux
                        End If
                        ' The later-instalment value is zeroed after the fact. If "Endosso de
                        ' cobrança em" later raises the count to 3, for example, instalment 1 gets
                        ' the total and instalments 2 and 3 get 0.
                        swn_valorparcela = 0
                    Else
                        data_aux = bloco_da_linha(semana, 1)
                        If data_aux <> "" And IsNumeric(data_aux) Then
                            swn_qtdparcela = Val(data_aux)
                        End If

                        data_aux = conteudo_linha_apostexto(semana, "R$")
                        data_aux = conteudo_linha_enquanto_cadeia(data_aux, "0123456789.,")
                        If Len(data_aux) > 0 AndAlso Mid(data_aux, Len(data_aux), 1) = "," Then
                            data_aux = Mid(data_aux, 1, Len(data_aux) - 1)
                        End If
                        If IsNumeric(data_aux) Then
                            swn_valor = data_aux
                            swn_valorparcela = data_aux
                        End If
                        ' Two date phrasings are accepted, and "vencimento em" wins when both
                        ' appear on the line.
                        If verificar_texto_existe_string(semana, "vencimento em") Then
                            data_aux = conteudo_linha_apostexto(semana, "vencimento em")
                            data_aux = conteudo_linha_enquanto_cadeia(data_aux, "0123456789/")
                            If IsDate(data_aux) Then
                                wdata_vencimento = data_aux
                            End If
                        Else
                            If verificar_texto_existe_string(semana, "vencendo dia") Then
                                data_aux = conteudo_linha_apostexto(semana, "vencendo dia")
                                data_aux = conteudo_linha_enquanto_cadeia(data_aux, "0123456789/")
                                If IsDate(data_aux) Then
                                    wdata_vencimento = data_aux
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' This applies to every layout and overrides the count found above. Text such as
            ' "Endosso de cobrança em 3 ..." gives 3, while a non-numeric first block keeps the
            ' earlier count.
            wlinha = verifica_linha_texto(TextBox1, "Endosso de cobrança em")
            If wlinha <> 0 Then
                semana = conteudo_linha(TextBox1, wlinha)
                semana = conteudo_linha_apostexto(semana, "Endosso de cobrança em")
                semana = Trim(semana)
                semana = bloco_da_linha(semana, 1)
                If IsNumeric(semana) Then
                    swn_qtdparcela = Val(semana)
                End If
            End If


            ' Both codes hold the same value after every branch above, so this is equivalent to
            ' testing either one.
            If wn_formapag = 1 Or wn_formapag_origen = 1 Then
                wlinha = verifica_linha_texto(TextBox1, "Autorização de débito em conta")
                If wlinha <> 0 Then
                    semana = conteudo_linha(TextBox1, wlinha)
                    ' The bank code is first taken from the digits after "banco" on the
                    ' authorisation line, and if nothing follows there, from the digits of the
                    ' next line. If the authorisation line has no "banco" at all, only a next line
                    ' containing "banco" can supply it. wc_banco keeps its previous value when
                    ' nothing numeric is found.
                    If verificar_texto_existe_string(semana, "banco") Then
                        semana = conteudo_linha_apostexto(semana, "banco")
                        semana = conteudo_linha_enquanto_cadeia(semana, "0123456789")
                        If semana <> "" Then
                            If IsNumeric(semana) Then
                                wc_banco = semana
                            End If
                        Else
                            semana = conteudo_linha(TextBox1, wlinha + 1)
                            semana = conteudo_linha_enquanto_cadeia(semana, "0123456789")
                            If semana <> "" Then
                                If IsNumeric(semana) Then
                                    wc_banco = semana
                                End If
                            End If
                        End If
                    Else
                        semana = conteudo_linha(TextBox1, wlinha + 1)
                        If verificar_texto_existe_string(semana, "banco") Then
                            semana = conteudo_linha_apostexto(semana, "banco")
                            semana = conteudo_linha_enquanto_cadeia(semana, "0123456789")
                            If semana <> "" Then
                                If IsNumeric(semana) Then
                                    wc_banco = semana
                                End If
                            End If
                        End If
                    End If


                    ' Agency and account both come from the line after the authorisation line, as
                    ' the first block after their labels with a trailing comma removed. Unlike the
                    ' bank code, they are assigned even when empty, replacing any previous value.
                    semana = conteudo_linha(TextBox1, wlinha + 1)
                    data_aux = my_trim(conteudo_linha_apostexto_2(semana, "agência nº", "agência no"))
                    data_aux = bloco_da_linha(data_aux, 1)
                    If Len(data_aux) > 0 AndAlso Mid(data_aux, Len(data_aux), 1) = "," Then
                        data_aux = Mid(data_aux, 1, Len(data_aux) - 1)
                    End If
                    wc_agencia = data_aux

                    semana = conteudo_linha(TextBox1, wlinha + 1)
                    data_aux = my_trim(conteudo_linha_apostexto_2(semana, "conta corrente nº", "conta corrente no"))
                    data_aux = bloco_da_linha(data_aux, 1)
                    If Len(data_aux) > 0 AndAlso Mid(data_aux, Len(data_aux), 1) = "," Then
                        data_aux = Mid(data_aux, 1, Len(data_aux) - 1)
                    End If
                    wc_conta = data_aux
                End If
                wlinha = verifica_linha_texto(TextBox1, "portador do CPF/CNPJ")
                If wlinha <> 0 Then
                    semana = my_trim(conteudo_linha(TextBox1, wlinha))
                    semana = my_trim(conteudo_linha_apostexto(semana, "portador do CPF/CNPJ"))
                    semana = bloco_da_linha(semana, 1)
                    ' Length tells the two formatted numbers apart. A CPF written as
                    ' 000.000.000-00 is 14 characters (11 digits plus 3 separators) and gives "F";
                    ' a CNPJ written as 00.000.000/0000-00 is 18 characters and gives "J". Any
                    ' other length leaves wc_pessoa and wc_cpfcnpj unchanged.
                    If Len(semana) = 14 Then
                        wc_pessoa = "F"
                        wc_cpfcnpj = semana
                    Else
                        If Len(semana) = 18 Then
                            wc_pessoa = "J"
                            wc_cpfcnpj = semana
                        End If
                    End If
                End If
            End If

            If wn_formapag = 5 Or wn_formapag_origen = 5 Then
                wlinha = verifica_linha_texto(TextBox1, "Número do Cartão")
                If wlinha <> 0 Then
                    semana = my_trim(conteudo_linha(TextBox1, wlinha + 1))
                    ' The card number is kept as text only if it starts with a digit and is at
                    ' most 20 characters long.
                    If IsNumeric(Mid(semana, 1, 1)) Then
                        If Not Len(semana) > 20 Then
                            wn_ncartao = semana
                            ' The brand code comes from the first digit: 3 gives 3, 4 gives 1, 5
                            ' gives 2, and any other digit keeps the default of 1.
                            Select Case Mid(semana, 1, 1)
                                Case "3"
                                    wn_codbandeira = 3
                                Case "4"
                                    wn_codbandeira = 1
                                Case "5"
                                    wn_codbandeira = 2
                                Case Else
                            End Select
                        End If
                    End If
                End If
            End If

            ' Rows(0) is the row just added only when cab_parcelas is empty on entry; the same
            ' holds for premios below.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = swn_qtdparcela
            End With
            ' The loop bound is read back from the header row, so a count of 0 taken from the
            ' document produces no instalment rows.
            For x = 1 To dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If x = 1 Then
                        .Item("valor") = swn_valor
                        .Item("id_formapag") = wn_formapag
                        .Item("vencimento") = wdata_vencimento
                        ' semana now holds the first due date's day as text, which later
                        ' instalments reuse when no payment day was found.
                        semana = wdata_vencimento.Day
                        If wn_formapag = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wn_formapag = 5 Then
                            .Item("codbandeira") = wn_codbandeira
                            .Item("ncartao") = wn_ncartao
                            .Item("validadecartao") = ""
                        End If
                    Else
                        .Item("valor") = swn_valorparcela
                        .Item("id_formapag") = wn_formapag_origen
                        ' The month advances cumulatively from the previous date, but the day
                        ' comes from semana, so AddMonths clamping does not carry over. With day
                        ' 31, the February instalment goes to retorna_data_melhor_dia, yet March
                        ' is built as day 31 again.
                        wdata_vencimento = wdata_vencimento.AddMonths(1)
                        semana = IIf(wn_dia_vencimento = -1, semana, wn_dia_vencimento)
                        mes_aux = strzeron(Month(wdata_vencimento), 2)
                        ano_aux = strzeron(Year(wdata_vencimento), 4)
                        ' The date text is built as day/month/year and tested with IsDate, so it
                        ' is read through the current culture like the amounts. A combination that
                        ' is not a real date, such as day 31 with month 02, is handed to
                        ' retorna_data_melhor_dia.
                        zvalortxt = semana & "/" & mes_aux & "/" & ano_aux
                        If IsDate(zvalortxt) Then
                            .Item("vencimento") = CDate(zvalortxt)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(semana, mes_aux, ano_aux)
                        End If
                        ' Later instalments take their bank or card fields according to
                        ' wn_formapag_origen, while the first one uses wn_formapag.
                        If wn_formapag_origen = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wn_formapag_origen = 5 Then
                            .Item("codbandeira") = wn_codbandeira
                            .Item("ncartao") = wn_ncartao
                            .Item("validadecartao") = ""
                        End If
                    End If
                End With
            Next x

            'Fins premios

            dsImportaMemoria.premios.Rows.Add()
            ' Each premium field starts at 0, so a missing label leaves a numeric zero rather than
            ' an empty cell.
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                ' The net premium is the last block of the labelled line. If that is not numeric,
                ' the "CARGA" import version reads the whole line above "(*)Valor ajustado:", and
                ' other versions read the last block of the next line.
                wlinha = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If wlinha <> 0 Then
                    semana = conteudo_linha(TextBox1, wlinha)
                    semana = ultimo_bloco(semana)
                    If IsNumeric(semana) Then
                        .Item("premioliquido") = semana
                    Else
                        If VariaveisPublicas.stImporta.versao = "CARGA" Then
                            wlinha = verifica_linha_texto(TextBox1, "(*)Valor ajustado:")
                            If wlinha <> 0 Then
                                semana = conteudo_linha(TextBox1, wlinha - 1)
                                If IsNumeric(semana) Then
                                    .Item("premioliquido") = semana
                                End If
                            End If
                        Else
                            semana = conteudo_linha(TextBox1, wlinha + 1)
                            semana = ultimo_bloco(semana)
                            If IsNumeric(semana) Then
                                .Item("premioliquido") = semana
                            End If
                        End If
                    End If
                End If
                ' The "Custo de Emissão" and "Juros" values are the last block of the line after
                ' each label, and the "Juros" value goes into "adicional".
                wlinha = verifica_linha_texto(TextBox1, "Custo de Emissão")
                If wlinha <> 0 Then
                    semana = conteudo_linha(TextBox1, wlinha + 1)
                    semana = ultimo_bloco(semana)
                    If IsNumeric(semana) Then
                        .Item("custoapolice") = semana
                    End If
                End If
                wlinha = verifica_linha_texto(TextBox1, "Juros")
                If wlinha <> 0 Then
                    semana = conteudo_linha(TextBox1, wlinha + 1)
                    semana = ultimo_bloco(semana)
                    If IsNumeric(semana) Then
                        .Item("adicional") = semana
                    End If
                End If
                ' IOF is searched from the net-premium line onward so an earlier "IOF" mention is
                ' skipped; without that label, the first occurrence anywhere is used. Its value is
                ' the second block of the following line, not the last.
                wlinha = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If wlinha <> 0 Then
                    wlinha = verifica_linha_texto_apartirdalinha(TextBox1, "IOF", wlinha)
                Else
                    wlinha = verifica_linha_texto(TextBox1, "IOF")
                End If
                If wlinha <> 0 Then
                    semana = conteudo_linha(TextBox1, wlinha + 1)
                    semana = bloco_da_linha(semana, 2)
                    If IsNumeric(semana) Then
                        .Item("IOF") = semana
                    End If
                End If
                .Item("descontocorretor") = 0
            End With

            ' Only premios is accepted here, so the cab_parcelas and parcelas rows added above
            ' keep their Added state.
            dsImportaMemoria.premios.AcceptChanges()

            ' confirma is set only on the success path.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
