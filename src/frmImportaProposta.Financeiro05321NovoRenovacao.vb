' Reads a plain-text insurance proposal from TextBox1 and fills the in-memory import dataset with
' its payment schedule and premium figures. Labels are located line by line with
' verifica_linha_texto, the text after each label is cut with conteudo_linha_apostexto, and single
' tokens are picked with bloco_da_linha. The function first collects a base due date, a preferred
' day, the number of instalments, their values and payment-form codes, and bank and CPF/CNPJ
' details when a code is 1. It then writes one header row, one row per instalment and one premium
' row. It returns True on success and False if any exception is raised.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm


    Public Function carregar_financeiro_05321_novorenovacao() As Boolean
        Try
            Dim j, k As Integer

            Dim wc_texto As String

            ' The IOF percentage is read once from the other form's field and used only for the
            ' IOF calculation near the end.
            Dim wn_iofpadrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao

            ' These defaults survive when a label is missing: value 0, payment form 3, and today
            ' as the first due date.
            Dim wn_val_parcela1 As Single = 0
            Dim wn_val_parcela2 As Single = 0
            Dim wn_formapag_parcela1 As Integer = 3
            Dim wn_formapag_parcela2 As Integer = 3
            Dim wn_diavencimento As String = ""
            Dim wd_data_vcto As Date = Today

            Dim wc_vencto_dia As String = ""
            Dim wc_vencto_mes As String = ""
            Dim wc_vencto_ano As String = ""

            ' -1 means no preferred day was read, so instalments after the first keep the first
            ' instalment's day of month.
            Dim wn_melhordia As Integer = -1

            Dim wc_juros As String = ""

            Dim wb_flag_boleto As Boolean = False

            Dim l_semacento As Boolean = True
            ' The flag name reads inverted: it is True by default and False only when versao is
            ' "SEMACENTO", in which case every accented label below is searched in its unaccented
            ' spelling.
            If stImporta.versao = "SEMACENTO" Then l_semacento = False

            ' The start of cover gives the default first due date; a nonzero k is taken as the
            ' line that was found and zero as not found.
            k = verifica_linha_texto(TextBox1, IIf(l_semacento, "Início da Vigência :", "Inicio da Vigencia :"))
            If k <> 0 Then
                wc_texto = my_trim(conteudo_linha(TextBox1, k))
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, IIf(l_semacento, "Início da Vigência :", "Inicio da Vigencia :")))

                ' When the text reads like "24h00 de <date>", only the part after that phrase is
                ' kept, so the first token becomes the date.
                If verificar_texto_existe_string(wc_texto, "24h00 de") Then wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "24h00 de"))

                wc_texto = bloco_da_linha(wc_texto, 1)
                If IsDate(wc_texto) Then wd_data_vcto = wc_texto
            End If

            k = verifica_linha_texto(TextBox1, "Forma de Pagamento")
            If k <> 0 Then
                ' The due-date label is searched only from the "Forma de Pagamento" line onward,
                ' and a valid date there overrides the start-of-cover date.
                k = verifica_linha_texto_apartirdalinha(TextBox1, "Data de Vencimento :", k)
                If k <> 0 Then
                    wc_texto = my_trim(conteudo_linha(TextBox1, k))
                    wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "Vencimento :"))
                    If IsDate(wc_texto) Then wd_data_vcto = wc_texto

                End If

            End If

            'Vencimento
            k = verifica_linha_texto(TextBox1, "Dia do Vencimento das demais parcelas :")
            ' Only numeric values up to 31 are accepted; anything else leaves wn_melhordia at -1.
            If k <> 0 Then

                wc_texto = my_trim(conteudo_linha(TextBox1, k))
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "demais parcelas :"))
                wc_texto = bloco_da_linha(wc_texto, 1)
                If IsNumeric(wc_texto) Then
                    If Val(wc_texto) <= 31 Then
                        wn_melhordia = Val(wc_texto)
                    End If
                End If
            End If

            ' All later code addresses Rows(0), so cab_parcelas is expected to be empty when this
            ' runs, or an older row would be updated instead.
            dsImportaMemoria.cab_parcelas.Rows.Add()

            dsImportaMemoria.cab_parcelas.Rows(0)("tipomovimento") = 1
            dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas") = 1

            k = verifica_linha_texto(TextBox1, "PAGAMENTO :")
            ' A spaced-out variant of the label is also accepted, and cutting after "MENTO :"
            ' works for both spellings.
            If k = 0 Then k = verifica_linha_texto(TextBox1, "PA GA MENTO :")
            If k <> 0 Then
                wc_texto = my_trim(conteudo_linha(TextBox1, k))
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "MENTO :"))

                ' A leading digit marks the instalment plan; otherwise the Else branch treats the
                ' proposal as a single payment.
                If IsNumeric(Mid(wc_texto, 1, 1)) Then
                    ' A plan starting with 0 pushes the first due date one month later, and the
                    ' instalment count below is then not incremented.
                    If Mid(wc_texto, 1, 1) = 0 Then
                        wd_data_vcto = wd_data_vcto.AddMonths(1)
                    End If

                    ' Example: "1 + 9" has a "+", token 3 is "9" and the first digit is 1, so
                    ' qtdparcelas becomes 10; "0 + 10" gives 10. Counts above 12 are ignored and
                    ' the count stays 1.
                    If verificar_texto_existe_string(wc_texto, "+") = False Then
                        dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas") = 1
                    Else
                        Dim wc_qtd As String

                        wc_qtd = bloco_da_linha(wc_texto, 3)
                        If IsNumeric(wc_qtd) Then
                            If Val(wc_qtd) <= 12 Then
                                If Mid(wc_texto, 1, 1) = 0 Then
                                    dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas") = Val(wc_qtd)
                                Else
                                    dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas") = Val(wc_qtd) + 1
                                End If
                            End If
                        End If
                    End If

                    ' The first-instalment line is searched from the payment line onward, and k
                    ' then moves to it so "Demais" is searched after it.
                    k = verifica_linha_texto_apartirdalinha(TextBox1, "Primeira", k)
                    If k <> 0 Then
                        wc_texto = my_trim(conteudo_linha(TextBox1, k))

                        ' The payment form is chosen by the first keyword found, in order FICHA
                        ' (3), DÉBITO (1), CARTÃO (5); with none, the default 3 stays.
                        If verificar_texto_existe_string(wc_texto, "FICHA") = True Then
                            wn_formapag_parcela1 = 3
                        Else
                            If verificar_texto_existe_string(wc_texto, IIf(l_semacento, "DÉBITO", "DEBITO")) = True Then
                                wn_formapag_parcela1 = 1
                            Else
                                If verificar_texto_existe_string(wc_texto, IIf(l_semacento, "CARTÃO", "CARTAO")) = True Then
                                    wn_formapag_parcela1 = 5
                                End If
                            End If
                        End If
                        wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "Primeira"))

                        ' A "R$" token before the amount shifts it from token 1 to token 2.
                        If verificar_texto_existe_string(wc_texto, "R$") Then
                            wc_texto = bloco_da_linha(wc_texto, 2)
                        Else
                            wc_texto = bloco_da_linha(wc_texto, 1)
                        End If
                        If IsNumeric(wc_texto) Then wn_val_parcela1 = wc_texto
                    End If

                    k = verifica_linha_texto_apartirdalinha(TextBox1, "Demais", k)
                    If k <> 0 Then
                        wc_texto = my_trim(conteudo_linha(TextBox1, k))

                        If verificar_texto_existe_string(wc_texto, "FICHA") = True Then
                            wn_formapag_parcela2 = 3
                        Else
                            If verificar_texto_existe_string(wc_texto, IIf(l_semacento, "DÉBITO", "DEBITO")) = True Then
                                wn_formapag_parcela2 = 1
                            Else
                                If verificar_texto_existe_string(wc_texto, IIf(l_semacento, "CARTÃO", "CARTAO")) = True Then
                                    wn_formapag_parcela2 = 5
                                End If
                            End If
                        End If
                        ' The amount for the remaining instalments is token 3 after "Demais", or
                        ' token 4 when "R$" is present.
                        wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "Demais"))
                        If verificar_texto_existe_string(wc_texto, "R$") Then
                            wc_texto = bloco_da_linha(wc_texto, 4)
                        Else
                            wc_texto = bloco_da_linha(wc_texto, 3)
                        End If

                        If IsNumeric(wc_texto) Then wn_val_parcela2 = wc_texto
                    End If
                Else
                    ' In the single-payment branch the count is forced to 1 and only the
                    ' first-instalment value and form are set.
                    dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas") = 1
                    k = verifica_linha_texto(TextBox1, IIf(l_semacento, "Única", "Unica"))
                    If k <> 0 Then
                        Dim wc_aux, wc_forma As String

                        wc_texto = my_trim(conteudo_linha(TextBox1, k))
                        wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, IIf(l_semacento, "Única", "Unica")))

                        wc_aux = bloco_da_linha(wc_texto, 1)
                        If wc_aux = "R$" Then wc_aux = bloco_da_linha(wc_texto, 2)
                        If IsNumeric(wc_aux) Then wn_val_parcela1 = wc_aux

                        ' The payment form is the token after the amount, so its position is 3
                        ' when "R$" leads and 2 otherwise.
                        wc_aux = bloco_da_linha(wc_texto, IIf(bloco_da_linha(wc_texto, 1) = "R$", 3, 2)) 'forma de pagamento
                        ' Comparing only the first five characters lets accented and unaccented
                        ' words match the same case; "QUITA" also maps to form 1, and an unknown
                        ' word keeps the default.
                        wc_forma = Mid(wc_aux, 1, 5)

                        Select Case wc_forma
                            Case "FICHA"
                                wn_formapag_parcela1 = 3
                            Case "QUITA", "DÉBIT", "DEBIT"
                                wn_formapag_parcela1 = 1
                            Case "CARTÃ", "CARTA"
                                wn_formapag_parcela1 = 5
                        End Select

                    End If
                End If
            End If


            ' Bank and tax-ID data are read only when one of the payment forms is 1. These
            ' variables are not local, so when a label is absent they keep whatever value they
            ' held before this call.
            If wn_formapag_parcela1 = 1 Or wn_formapag_parcela2 = 1 Then
                k = verifica_linha_texto(TextBox1, "Dados para Pagamento")
                If k <> 0 Then
                    ' The bank is expected on the line after the label and the agency and account
                    ' together on the line after that.
                    wc_texto = my_trim(conteudo_linha(TextBox1, k + 1))
                    wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "Banco :"))
                    wc_banco = bloco_da_linha(wc_texto, 1)

                    wc_texto = my_trim(conteudo_linha(TextBox1, k + 2))
                    wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, IIf(l_semacento, "gência :", "gencia :")))
                    wc_agencia = bloco_da_linha(wc_texto, 1)
                    ' A trailing hyphen left when the check digit is split off is removed, and the
                    ' length test avoids calling Mid on an empty string.
                    If Len(wc_agencia) > 0 AndAlso Mid(wc_agencia, Len(wc_agencia), 1) = "-" Then wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)

                    ' The account is cut from the remainder of the same agency line, after "Conta
                    ' :".
                    wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "Conta :"))
                    wc_conta = bloco_da_linha(wc_texto, 1)

                End If

                ' The person type comes from the import settings, not from the text; it decides
                ' whether the CPF or the CNPJ label is searched.
                If stImporta.pessoa = "F" Then
                    wc_pessoa = "F"
                    k = verifica_linha_texto(TextBox1, "CPF :")

                    If k <> 0 Then
                        wc_texto = my_trim(conteudo_linha(TextBox1, k))
                        Dim wc_cpfcnpj1 As String = my_trim(conteudo_linha_apostexto(wc_texto, "CPF :"))
                        wc_cpfcnpj1 = bloco_da_linha(wc_cpfcnpj1, 1)

                        wc_cpfcnpj = wc_cpfcnpj1
                    End If
                Else
                    wc_pessoa = "J"
                    k = verifica_linha_texto(TextBox1, "CNPJ :")

                    If k <> 0 Then
                        wc_texto = my_trim(conteudo_linha(TextBox1, k))
                        Dim wc_cpfcnpj1 As String = my_trim(conteudo_linha_apostexto(wc_texto, "CNPJ :"))
                        wc_cpfcnpj1 = bloco_da_linha(wc_cpfcnpj1, 1)

                        wc_cpfcnpj = wc_cpfcnpj1
                    End If
                End If
            End If

            ' One parcelas row is added for each instalment counted above, and With always targets
            ' the row just added.
            For j = 1 To dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If j = 1 Then
                        .Item("valor") = wn_val_parcela1
                        .Item("id_formapag") = wn_formapag_parcela1
                        .Item("vencimento") = wd_data_vcto
                        ' The first instalment's day is kept so later instalments can reuse it
                        ' when no preferred day was read.
                        wc_vencto_dia = wd_data_vcto.Day

                        If wn_formapag_parcela1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If

                    Else
                        .Item("valor") = wn_val_parcela2
                        .Item("id_formapag") = wn_formapag_parcela2
                        ' Each later instalment moves one month past the previous one.
                        wd_data_vcto = wd_data_vcto.AddMonths(1)

                        wc_vencto_dia = IIf(wn_melhordia = -1, wc_vencto_dia, wn_melhordia)

                        ' Only month and year are taken from wd_data_vcto, so AddMonths clamping
                        ' its day (31 Jan to 28 Feb) never skips or repeats a month; the day
                        ' always comes from wn_melhordia or the first instalment.
                        wc_vencto_mes = strzeron(Month(wd_data_vcto), 2)
                        wc_vencto_ano = strzeron(Year(wd_data_vcto), 4)


                        ' The date string is tested with IsDate; an impossible combination such as
                        ' day 31 in a 30-day month is handed to retorna_data_melhor_dia to
                        ' resolve.
                        wc_juros = wc_vencto_dia & "/" & wc_vencto_mes & "/" & wc_vencto_ano
                        If IsDate(wc_juros) Then
                            .Item("vencimento") = CDate(wc_juros)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(wc_vencto_dia, wc_vencto_mes, wc_vencto_ano)
                        End If


                        ' Bank data are copied to an instalment only when its own payment form is
                        ' 1, so the first and later instalments can differ.
                        If wn_formapag_parcela2 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next

            ' As with the header, premios is expected to be empty so that Rows(0) is the row added
            ' here; its amounts start at 0 in case labels are missing.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                k = verifica_linha_texto(TextBox1, IIf(l_semacento, "Preço Total do Seguro :", "Preco Total do Seguro :"))
                If k <> 0 Then

                    wc_texto = my_trim(conteudo_linha(TextBox1, k))
                    wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, IIf(l_semacento, "Preço Total do Seguro :", "Preco Total do Seguro :")))
                    ' An optional "R$" in front of the amount is skipped before the first token is
                    ' taken; the same pattern is used for the other amounts.
                    If bloco_da_linha(wc_texto, 1) = "R$" Then wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "R$"))
                    wc_texto = bloco_da_linha(wc_texto, 1)

                    If IsNumeric(wc_texto) Then
                        .Item("premioliquido") = wc_texto
                    End If
                End If

                k = verifica_linha_texto(TextBox1, IIf(l_semacento, "Custo de Emissão :", "Custo de Emissao :"))
                If k <> 0 Then
                    wc_texto = my_trim(conteudo_linha(TextBox1, k))
                    wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, IIf(l_semacento, "Custo de Emissão :", "Custo de Emissao :")))

                    If bloco_da_linha(wc_texto, 1) = "R$" Then wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "R$"))
                    wc_texto = bloco_da_linha(wc_texto, 1)

                    If IsNumeric(wc_texto) Then
                        .Item("custoapolice") = wc_texto
                    End If
                End If

                Dim wc_juros_aux As String

                wc_juros_aux = "Juros :"
                ' "Juros :" is tried first, and "Adic. de Fracionamento :" only when it is absent;
                ' whichever label matched is used to cut the line.
                k = verifica_linha_texto(TextBox1, wc_juros_aux)
                If k = 0 Then
                    wc_juros_aux = "Adic. de Fracionamento :"
                    k = verifica_linha_texto(TextBox1, wc_juros_aux)
                End If

                If k <> 0 Then
                    wc_texto = my_trim(conteudo_linha(TextBox1, k))
                    wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_juros_aux))
                    If bloco_da_linha(wc_texto, 1) = "R$" Then wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, "R$"))
                    wc_texto = bloco_da_linha(wc_texto, 1)

                    If IsNumeric(wc_texto) Then
                        ' Amounts of 1 or less are ignored, so a charge such as 0,50 leaves
                        ' adicional at 0.
                        If CDbl(wc_texto) > 1 Then .Item("adicional") = wc_texto
                    End If
                End If
                ' Example: premium 1000, cost 50 and adicional 0 with a rate of 7.38 give (1050 ×
                ' 7.38) / 100 = 77.49.
                .Item("IOF") = ((.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * wn_iofpadrao) / 100

                .Item("descontocorretor") = 0
                k = verifica_linha_texto(TextBox1, "Desconto Especial")
                If k <> 0 Then
                    ' The discount amount sits on the line after the label, as its first token.
                    wc_texto = my_trim(conteudo_linha(TextBox1, k + 1))
                    wc_texto = my_trim(bloco_da_linha(wc_texto, 1))
                    ' "0,00" is skipped; a non-numeric token falls back to Val, which keeps only
                    ' the leading number it can read.
                    If wc_texto <> "0,00" Then .Item("descontocorretor") = If(IsNumeric(wc_texto), CDbl(wc_texto), Val(wc_texto))
                End If

            End With
            ' Only premios has its changes accepted here; the header and instalment rows keep
            ' their added state.
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True
            carregar_financeiro_05321_novorenovacao = True

        Catch ex As Exception
            ' Any exception ends with False, and rows added before the failure stay in the
            ' dataset.
            carregar_financeiro_05321_novorenovacao = False
        End Try

    End Function


End Class
