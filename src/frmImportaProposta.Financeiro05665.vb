' Reads a proposal's plain text from TextBox1 and fills the import dataset with an instalment
' header, one row per instalment, and a premium breakdown row. The text is searched for labelled
' lines in a fixed order: start date, instalment count, first and later instalment values, the
' premium line, and then the payment plan. The plan sets one payment-form code for the first
' instalment and another for the rest, and card or bank-account details are read only when those
' codes call for them. Everything parsed meets in a single loop that writes the instalment rows;
' then the premium row is written and the import is confirmed.
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after setting stImporta.confirma; any exception returns False instead, and rows
    ''' already added to dsImportaMemoria stay there. wc_banco, wc_agencia, wc_conta, wc_cpfcnpj and
    ''' wc_pessoa are declared outside this method, so when the text lacks them they keep whatever
    ''' value they already held.
    ''' </summary>
    Function carregar_financeiro_05665() As Boolean
        Try
            Dim k As Integer
            Dim q As Integer
            Dim wc_conteudo As String
            Dim y, wy As String
            ' wn_premioliquido ends up as the first instalment's value, or as the negative-premium
            ' amount, and wn_encargos as the value of each later instalment. wn_iofpadrao is read
            ' from frmFinanceiroSeguroPL but no later step here uses it.
            Dim wn_premioliquido, wn_encargos, wn_iofpadrao As Single
            wn_iofpadrao = frmFinanceiroSeguroPL.wn_iofpadrao
            wn_premioliquido = 0
            wn_encargos = 0

            ' The code 3 is the default for both payment forms. wn_formapag1 applies only to the
            ' first instalment and wn_formapag to all later ones.
            Dim wn_formapag1 As Integer = 3
            Dim wn_formapag As Integer = 3
            Dim wc_premiototal As String = ""
            ' The first due date defaults to today and is replaced only when the first block after
            ' "Vigência:" passes IsDate.
            Dim wd_vencimento As Date = Today
            Dim wc_ncartao As String
            Dim wc_validadecartao As String
            Dim wc_diavencimento_1 As String = ""
            Dim wc_mesvencimento_1 As String = ""
            Dim wc_anovencimento_1 As String = ""
            ' A value of -1 means no "Dia de Vencimento" was found, so later due dates reuse the
            ' first instalment's day.
            Dim wn_diavencimento As Integer = -1
            Dim wc_datavenc As String = ""

            ' A line index of 0 is treated as label not found throughout this method; any other
            ' value is used with conteudo_linha to fetch that line's text.
            k = verifica_linha_texto(TextBox1, "Vigência:")
            If k <> 0 Then
                wy = my_trim(conteudo_linha(TextBox1, k))
                wy = my_trim(conteudo_linha_apostexto(wy, "Vigência:"))
                y = bloco_da_linha(wy, 1)
                If IsDate(y) Then
                    wd_vencimento = CDate(y)
                End If
            End If

            ' The header row is added empty and then addressed as Rows(0). qtdparcelas starts at 1
            ' and changes only if the payment-plan line matches one of the patterns below.
            dsImportaMemoria.cab_parcelas.Rows.Add()

            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1


                k = verifica_linha_texto(TextBox1, "Condições de Pagamento: Código do Plano:")
                If k <> 0 Then
                    wy = my_trim(conteudo_linha(TextBox1, k))
                    ' In the "+" form, the count is the digits right after "+", plus one unless
                    ' the last block before "+" is "0". For example, "1 + 9" gives 10 and "0 + 4"
                    ' gives 4.
                    If verificar_texto_existe_string(wy, "+") Then
                        y = my_trim(conteudo_linha_apostexto(wy, "+"))
                        y = conteudo_linha_enquanto_cadeia(y, "0123456789")
                        wc_conteudo = my_trim(conteudo_linha_antestexto(wy, "+", True))
                        wc_conteudo = Trim(wc_conteudo)
                        wc_conteudo = ultimo_bloco(wc_conteudo)
                        If wc_conteudo = "0" Then
                            .Item("qtdparcelas") = Val(y)
                        Else
                            .Item("qtdparcelas") = Val(y) + 1
                        End If
                    Else
                        ' Here the last two characters before "parc" are taken, then trimmed, so
                        ' "em 10 parc" gives 10 and "em 5 parc" gives " 5" and then 5.
                        If verificar_texto_existe_string(wy, "parc") Then
                            y = my_trim(conteudo_linha_antestexto(wy, "parc", True))
                            y = Mid(y, Len(y) - 1, 2)
                            y = Trim(y)
                            .Item("qtdparcelas") = Val(y)
                        Else
                            If verificar_texto_existe_string(wy, "Parcelas") Then
                                y = my_trim(conteudo_linha_antestexto(wy, "Parcelas", True))
                                y = Mid(y, Len(y) - 1, 2)
                                y = Trim(y)
                                .Item("qtdparcelas") = Val(y)
                            End If
                        End If
                    End If
                End If
            End With

            ' The amount is taken from the end of the line by two passes of the reverse scan over
            ' digits, comma and dot. It is kept only if IsNumeric accepts it, and the string is
            ' converted to Single under the current culture.
            k = verifica_linha_texto(TextBox1, "Valor da Primeira:")
            If k <> 0 Then
                wy = my_trim(conteudo_linha(TextBox1, k))
                wy = my_trim(conteudo_linha_enquanto_cadeia_inverso(wy, "0123456789,."))
                wy = my_trim(conteudo_linha_enquanto_cadeia_inverso(wy, "0123456789,."))
                If IsNumeric(wy) Then
                    wn_premioliquido = wy
                End If
            Else
                ' A second label spelling is tried only when the first one is absent; the amount
                ' is extracted the same way.
                k = verifica_linha_texto(TextBox1, "Valor da Primera:")
                If k <> 0 Then
                    wy = my_trim(conteudo_linha(TextBox1, k))
                    wy = my_trim(conteudo_linha_enquanto_cadeia_inverso(wy, "0123456789,."))
                    wy = my_trim(conteudo_linha_enquanto_cadeia_inverso(wy, "0123456789,."))
                    If IsNumeric(wy) Then
                        wn_premioliquido = wy
                    End If
                End If
            End If

            ' The value for the remaining instalments is read only when more than one instalment
            ' was found, so a single-instalment proposal leaves wn_encargos at 0.
            If dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") > 1 Then
                k = verifica_linha_texto(TextBox1, "Valor das Demais:")
                If k <> 0 Then
                    wy = my_trim(conteudo_linha(TextBox1, k))
                    wy = my_trim(conteudo_linha_enquanto_cadeia_inverso(wy, "0123456789,."))
                    wy = my_trim(conteudo_linha_enquanto_cadeia_inverso(wy, "0123456789,."))
                    If IsNumeric(wy) Then
                        wn_encargos = wy
                    End If
                End If
            End If

            ' The premium header may appear with its labels separated by spaces or by Chr(1), so
            ' both forms are searched. The values sit on a later line, not on the header itself.
            k = verifica_linha_texto(TextBox1, "Prêmio Líquido: Encargos: Custo: IOF: Prêmio Total:")
            If k = 0 Then
                k = verifica_linha_texto(TextBox1, "Prêmio Líquido: " & Chr(1) & "Encargos: " & Chr(1) & "Custo: " & Chr(1) & "IOF: " & Chr(1) & "Prêmio Total:")
            End If
            If k <> 0 Then
                wc_premiototal = my_trim(conteudo_linha(TextBox1, k + 1))
                ' If the line after the header starts with this fixed page-heading text, the
                ' values are sought three lines below the header instead. If that line starts with
                ' "Codificação", they are four lines below.
                If Mid(wc_premiototal, 1, 21) = "Mapfre Seguros Página" Then
                    wc_premiototal = my_trim(conteudo_linha(TextBox1, k + 3))
                    If Mid(wc_premiototal, 1, 11) = "Codificação" Then
                        wc_premiototal = my_trim(conteudo_linha(TextBox1, k + 4))
                    End If
                End If
                wy = wc_premiototal
                ' A leading minus sign marks a reversal. Form 6 is used for the first instalment,
                ' tipomovimento becomes 2, and the amount at the end of the line replaces the
                ' first instalment's value.
                If Mid(wy, 1, 1) = "-" Then
                    wn_formapag1 = 6
                    dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2 ' baixa
                    wy = my_trim(conteudo_linha_enquanto_cadeia_inverso(wy, "0123456789,."))
                    wy = my_trim(conteudo_linha_enquanto_cadeia_inverso(wy, "0123456789,."))
                    If IsNumeric(wy) Then
                        wn_premioliquido = wy
                    End If
                Else
                    ' The plan line is re-read for the payment form. Blocks are counted after
                    ' "Plano:", so bloco_da_linha(wy, 4) is the fourth block of that remainder.
                    k = verifica_linha_texto(TextBox1, "Condições de Pagamento: Código do Plano:")
                    If k <> 0 Then
                        wy = my_trim(conteudo_linha(TextBox1, k))
                        wy = my_trim(conteudo_linha_apostexto(wy, "Plano:"))
                        ' First-instalment form, checked in this order: block 4 equal to "FCA" or
                        ' the word "fichas" gives 3, "CARTÃO" gives 5, and anything else gives 1.
                        If bloco_da_linha(wy, 4) = "FCA" Then
                            wn_formapag1 = 3
                        Else
                            If verificar_texto_existe_string(wy, "fichas") Then
                                wn_formapag1 = 3
                            Else
                                If verificar_texto_existe_string(wy, "CARTÃO") Then
                                    wn_formapag1 = 5
                                Else
                                    wn_formapag1 = 1
                                End If
                            End If
                        End If
                        ' Later-instalment form, checked in this order: block 7 starting with
                        ' FICHA or the word "fichas" gives 3; "CARTÃO" or block 7 starting with CR
                        ' gives 5. Block 4 "Parcelas" with block 5 starting with CR sets both
                        ' forms to 5; anything else gives 1.
                        If UCase(Mid(bloco_da_linha(wy, 7), 1, 5)) = "FICHA" Then
                            wn_formapag = 3
                        Else
                            If verificar_texto_existe_string(wy, "fichas") Then
                                wn_formapag = 3
                            Else
                                If verificar_texto_existe_string(wy, "CARTÃO") Then
                                    wn_formapag = 5
                                Else
                                    If UCase(Mid(bloco_da_linha(wy, 7), 1, 2)) = "CR" Then
                                        wn_formapag = 5
                                    Else
                                        If bloco_da_linha(wy, 4) = "Parcelas" And UCase(Mid(bloco_da_linha(wy, 5), 1, 2)) = "CR" Then
                                            wn_formapag1 = 5
                                            wn_formapag = 5
                                        Else
                                            wn_formapag = 1
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ' This check runs last, so block 3 equal to "CR" overrides every earlier
                        ' choice and sets both forms to 5.
                        If bloco_da_linha(wy, 3) = "CR" Then
                            wn_formapag1 = 5
                            wn_formapag = 5
                        End If
                    End If
                End If
            End If

            wc_ncartao = ""
            wc_validadecartao = ""
            ' The brand code defaults to 1 and changes only when a card number is read whose first
            ' digit is 3 or 5.
            Dim wn_bandeira As Integer = 1
            ' Card data is read only when the first instalment uses form 5. Later instalments on
            ' form 5 reuse these same values, or blanks if none were read.
            If wn_formapag1 = 5 Then
                k = verifica_linha_texto(TextBox1, "Cartão de Crédito")
                If k <> 0 Then
                    wy = my_trim(conteudo_linha(TextBox1, k))
                    wy = my_trim(conteudo_linha_apostexto(wy, "Crédito"))
                    y = bloco_da_linha(wy, 1)
                    ' Only digits, dots and asterisks are kept, so a masked number still passes.
                    ' Anything longer than 20 characters is dropped, and then the brand stays 1.
                    y = conteudo_linha_enquanto_cadeia(y, "0123456789.*")
                    If Len(y) <= 20 Then
                        wc_ncartao = y
                        ' The first digit maps to a brand code: 3 gives 3, 4 gives 1, 5 gives 2,
                        ' and any other digit keeps the default 1.
                        Select Case Mid(y, 1, 1)
                            Case "3"
                                wn_bandeira = 3
                            Case "4"
                                wn_bandeira = 1
                            Case "5"
                                wn_bandeira = 2
                        End Select
                    End If
                    If verificar_texto_existe_string(wy, "Validade Cartão:") Then
                        wy = my_trim(conteudo_linha_apostexto(wy, "Cartão:"))
                        y = bloco_da_linha(wy, 1)
                        If Len(y) <= 20 Then
                            wc_validadecartao = y
                        End If
                    End If
                End If
            End If

            ' Bank-account data is read when either payment form is 1. Two label styles are tried:
            ' the capitalised "Nº:/No:" form with values on one line, and a lowercase form whose
            ' values may continue on the next line.
            If wn_formapag1 = 1 Or wn_formapag = 1 Then
                k = verifica_linha_texto_2(TextBox1, "conta corrente Nº:", "conta corrente No:")
                If k <> 0 Then
                    wy = my_trim(conteudo_linha(TextBox1, k))
                    wc_banco = my_trim(conteudo_linha_apostexto(wy, "Banco:"))
                    wc_banco = conteudo_linha_enquanto_cadeia(wc_banco, "0123456789")
                    wc_agencia = my_trim(conteudo_linha_entretexto(wy, "agência Nº:", ", junto"))
                    If wc_agencia = "" Then
                        wc_agencia = my_trim(conteudo_linha_entretexto(wy, "agência No:", ", junto"))
                    End If
                    ' A single trailing hyphen is removed from the agency, for example "1234-"
                    ' becomes "1234".
                    If wc_agencia <> "" AndAlso Mid(wc_agencia, Len(wc_agencia), 1) = "-" Then
                        wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                    End If
                    wc_conta = my_trim(conteudo_linha_entretexto(wy, "conta corrente Nº:", "agência"))
                    If wc_conta = "" Then
                        wc_conta = my_trim(conteudo_linha_entretexto(wy, "conta corrente No:", "agência"))
                    End If
                Else
                    k = verifica_linha_texto_2(TextBox1, "conta corrente nº", "conta corrente no")
                    If k <> 0 Then
                        wy = my_trim(conteudo_linha(TextBox1, k))
                        ' When nothing follows the label, the account number is taken from the
                        ' start of the next line, up to "agência".
                        If conteudo_linha_apostexto_2(wy, "conta corrente nº", "conta corrente no") = "" Then
                            wy = my_trim(conteudo_linha(TextBox1, k + 1))
                            wc_conta = my_trim(conteudo_linha_antestexto(wy, "agência", False))
                        Else
                            If verificar_texto_existe_string(wy, "agência") Then
                                wc_conta = my_trim(conteudo_linha_entretexto(wy, "conta corrente nº", "agência"))
                                If wc_conta = "" Then
                                    wc_conta = my_trim(conteudo_linha_entretexto(wy, "conta corrente no", "agência"))
                                End If
                            Else
                                wc_conta = my_trim(conteudo_linha_apostexto_2(wy, "conta corrente nº", "conta corrente no"))
                            End If
                        End If
                        ' This trim runs twice, so up to two trailing "-" or ";" characters are
                        ' removed, for example "12345-;" becomes "12345". A third such character
                        ' would remain.
                        If wc_conta <> "" AndAlso (Mid(wc_conta, Len(wc_conta), 1) = "-" Or Mid(wc_conta, Len(wc_conta), 1) = ";") Then
                            wc_conta = Mid(wc_conta, 1, Len(wc_conta) - 1)
                        End If
                        If wc_conta <> "" AndAlso (Mid(wc_conta, Len(wc_conta), 1) = "-" Or Mid(wc_conta, Len(wc_conta), 1) = ";") Then
                            wc_conta = Mid(wc_conta, 1, Len(wc_conta) - 1)
                        End If
                        ' The agency is read from the same line when it names "agência", otherwise
                        ' from the next line. It is the text between "agência" and "junto",
                        ' trimmed of up to two trailing separators.
                        If Not verificar_texto_existe_string(wy, "agência") Then
                            y = my_trim(conteudo_linha(TextBox1, k + 1))
                        Else
                            y = wy
                        End If
                        wc_agencia = my_trim(conteudo_linha_entretexto(y, "agência", "junto"))
                        If wc_agencia <> "" AndAlso (Mid(wc_agencia, Len(wc_agencia), 1) = "-" Or Mid(wc_agencia, Len(wc_agencia), 1) = ";") Then
                            wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                        End If
                        If wc_agencia <> "" AndAlso (Mid(wc_agencia, Len(wc_agencia), 1) = "-" Or Mid(wc_agencia, Len(wc_agencia), 1) = ";") Then
                            wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                        End If
                        ' The bank code is the digits after "banco", read from the account line or
                        ' failing that the next line. If neither line has it, wc_banco keeps its
                        ' earlier value.
                        If verificar_texto_existe_string(wy, "banco") Then
                            wc_banco = my_trim(conteudo_linha_apostexto(wy, "banco"))
                            wc_banco = conteudo_linha_enquanto_cadeia(wc_banco, "0123456789")
                        Else
                            wy = my_trim(conteudo_linha(TextBox1, k + 1))
                            If verificar_texto_existe_string(wy, "banco") Then
                                wc_banco = my_trim(conteudo_linha_apostexto(wy, "banco"))
                                wc_banco = conteudo_linha_enquanto_cadeia(wc_banco, "0123456789")
                            End If
                        End If
                    End If
                End If

                ' The document number is on the line after the holder label. A length of 14
                ' matches a formatted CPF and sets person type F; a length of 18 matches a
                ' formatted CNPJ and sets J. Any other length leaves both fields unchanged.
                k = verifica_linha_texto(TextBox1, "Correntista:")
                If k <> 0 Then
                    wy = my_trim(conteudo_linha(TextBox1, k + 1))
                    wy = my_trim(conteudo_linha_apostexto(wy, "CGC/CPF:"))
                    If Len(wy) = 14 Or Len(wy) = 18 Then
                        wc_cpfcnpj = wy
                        If Len(wc_cpfcnpj) = 14 Then
                            wc_pessoa = "F"
                        Else
                            wc_pessoa = "J"
                        End If
                    End If
                Else
                    k = verifica_linha_texto(TextBox1, "Nome do correntista e/ou Segurado:")
                    If k <> 0 Then
                        wy = my_trim(conteudo_linha(TextBox1, k + 1))
                        ' In this layout the document number may sit one or two lines below the
                        ' label, so the second line is used when the first lacks "CPF/CNPJ:".
                        If Not verificar_texto_existe_string(wy, "CPF/CNPJ:") Then
                            wy = my_trim(conteudo_linha(TextBox1, k + 2))
                        End If
                        wy = my_trim(conteudo_linha_apostexto(wy, "CPF/CNPJ:"))
                        If Len(wy) = 14 Or Len(wy) = 18 Then
                            wc_cpfcnpj = wy
                            If Len(wc_cpfcnpj) = 14 Then
                                wc_pessoa = "F"
                            Else
                                wc_pessoa = "J"
                            End If
                        End If
                    End If
                End If

            End If

            ' A numeric "Dia de Vencimento" sets the fixed day for every instalment after the
            ' first. The first instalment always uses the start date's own day.
            k = verifica_linha_texto(TextBox1, "Dia de Vencimento:")
            If k <> 0 Then
                wy = my_trim(conteudo_linha(TextBox1, k))
                wy = my_trim(conteudo_linha_apostexto(wy, "Vencimento:"))
                If IsNumeric(wy) Then
                    wn_diavencimento = Val(wy)
                End If
            End If

            ' The loop runs qtdparcelas times and writes to the row it just added (Rows.Count -
            ' 1), so earlier parcelas rows stay as they are.
            For q = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first instalment takes the first value, the first payment form and the
                    ' start date itself. Its day is also saved as the fallback day for the later
                    ' instalments.
                    If q = 1 Then
                        .Item("valor") = wn_premioliquido
                        .Item("id_formapag") = wn_formapag1
                        .Item("vencimento") = wd_vencimento
                        wc_diavencimento_1 = wd_vencimento.Day
                        If wn_formapag1 = 5 Then
                            .Item("codbandeira") = wn_bandeira
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = wc_validadecartao
                        End If
                        If wn_formapag1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        ' Each later instalment takes the remaining-instalment value and the later
                        ' payment form. Card or bank fields are filled only when that form is 5 or
                        ' 1.
                        .Item("valor") = wn_encargos
                        .Item("id_formapag") = wn_formapag
                        If wn_formapag = 5 Then
                            .Item("codbandeira") = wn_bandeira
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = wc_validadecartao
                        End If
                        ' Only the month and year of wd_vencimento are used below, so AddMonths
                        ' clamping a 31st down to the 30th or 28th never carries into the stored
                        ' day. The day always comes from "Dia de Vencimento", or the first
                        ' instalment's day when that is missing.
                        wd_vencimento = wd_vencimento.AddMonths(1)
                        wc_diavencimento_1 = IIf(wn_diavencimento = -1, wc_diavencimento_1, wn_diavencimento)
                        wc_mesvencimento_1 = strzeron(DateAndTime.Month(wd_vencimento), 2)
                        wc_anovencimento_1 = strzeron(DateAndTime.Year(wd_vencimento), 4)
                        ' The date is built as day/month/year with a two-digit month and
                        ' four-digit year, and CDate reads it in the current culture's date order.
                        ' For example, day 31 with April gives "31/04/yyyy", which fails IsDate
                        ' and goes to retorna_data_melhor_dia.
                        wc_datavenc = wc_diavencimento_1 & "/" & wc_mesvencimento_1 & "/" & wc_anovencimento_1
                        If IsDate(wc_datavenc) Then
                            .Item("vencimento") = CDate(wc_datavenc)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(CStr(wc_diavencimento_1), CStr(wc_mesvencimento_1), CStr(wc_anovencimento_1))
                        End If
                        If wn_formapag = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next q

            ' The premium row starts with every amount at zero, so a missing premium line leaves
            ' all of them at 0.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0

                ' A reversal stores only the negative amount as the net premium. Otherwise blocks
                ' 1 to 4 of the values line fill net premium, additional charge, policy cost and
                ' IOF, following the header's column order.
                If wn_formapag1 = 6 Then
                    .Item("premioliquido") = wn_premioliquido
                Else
                    If wc_premiototal <> "" Then
                        .Item("premioliquido") = bloco_da_linha(wc_premiototal, 1)
                        .Item("adicional") = bloco_da_linha(wc_premiototal, 2)
                        .Item("custoapolice") = bloco_da_linha(wc_premiototal, 3)
                        .Item("iof") = bloco_da_linha(wc_premiototal, 4)
                    End If
                End If
                .Item("descontocorretor") = 0

            End With
            ' AcceptChanges marks the premium row as unchanged, while the header and instalment
            ' rows added here keep their added state.
            dsImportaMemoria.premios.AcceptChanges()

            stImporta.confirma = True
            carregar_financeiro_05665 = True
        Catch ex As Exception
            carregar_financeiro_05665 = False
        End Try
    End Function

End Class
