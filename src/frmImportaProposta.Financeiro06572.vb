' Reads a proposal pasted into TextBox1 and fills the in-memory dataset dsImportaMemoria with one
' installment header, one row per installment and one premium row. carregar_financeiro_06572 finds
' label lines in the text and takes the text after or between labels. A value is used only when
' IsDate or IsNumeric accepts it, so an absent label falls back to a default instead of stopping
' the import. The start date is read first, then the installment count, amount and payment type,
' and those values drive the loop that writes the installment rows. Premium totals, fees and a
' discount come last, and stImporta.confirma is set only when the whole run ends without an
' exception.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after writing all rows, or False when any step throws; rows already added to
    ''' cab_parcelas, parcelas or premios before the exception stay in the dataset. The header row
    ''' and the premium row are read back through Rows(0), so the method relies on both tables being
    ''' empty when it starts.
    ''' </summary>
    Public Function carregar_financeiro_06572() As Boolean
        Try
            Dim ln_qtd_parcelas As Integer
            Dim wn_linha_texto As Integer
            Dim wn_encontrou As Integer
            Dim wc_conteudo As String
            Dim wc_conteudo2 As String
            Dim wc_conteudo3 As String
            Dim wn_iof_padrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wc_primeira_parcela As Single = 0
            Dim wf_demais_parcelas As Single = 0
            ' Both payment ids start at 3, the same id the 'Carnê' branch sets, so a text with no
            ' recognizable charge type still gets installments with id_formapag 3.
            Dim wn_id_formapag_1 As Integer = 3
            Dim wn_id_formapag_demais_parcelas As Integer = 3
            Dim wc_mensagem As String = ""
            ' Installments fall back to today's date when neither date label yields a value IsDate
            ' accepts.
            Dim wd_data_base As Date = Today
            'proposta de cartão social
            Dim wc_observa As String = ""
            Dim wc_observa2 As String = ""
            Dim wc_observa3 As String = ""
            Dim wc_mandato As Integer = -1
            Dim wc_tipomandato As String = ""

            'processa vencimento inicsial
            wn_linha_texto = verifica_linha_texto(TextBox1, "Vencimento:")
            ' A zero result from verifica_linha_texto is treated as no match, so the label is
            ' tried without and then with a space before the colon.
            If wn_linha_texto = 0 Then
                wn_linha_texto = verifica_linha_texto(TextBox1, "Vencimento :")
            End If
            If wn_linha_texto <> 0 Then
                wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                ' The line found may carry either spelling, so the label actually present decides
                ' which one the value is cut after.
                If verificar_texto_existe_string(wc_conteudo, "Vencimento:") Then
                    wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "Vencimento:"))
                Else
                    wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "Vencimento :"))
                End If
                If IsDate(wc_conteudo) Then
                    wd_data_base = wc_conteudo
                End If
            Else
                ' Without a due-date label, the start of the coverage period is used: the date
                ' sits on the line below 'Período de Vigência', between the phrases 'Das 24 hs do
                ' dia' and 'às 24 hs do dia'.
                wn_linha_texto = verifica_linha_texto(TextBox1, "Período de Vigência")
                If wn_linha_texto <> 0 Then
                    wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 1))
                    wc_conteudo2 = my_trim(conteudo_linha_entretexto(wc_conteudo, "Das 24 hs do dia", "às 24 hs do dia"))
                    If IsDate(wc_conteudo2) Then
                        wd_data_base = wc_conteudo2
                    End If
                End If
            End If

            'cabeçalho das parcelas
            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' qtdparcelas starts at 1, so a text where no later rule sets a count still gets a
            ' single installment.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
            End With

            'processa as parcelas
            wn_linha_texto = verifica_linha_texto(TextBox1, "Dados de Cobrança")
            ' All charge parsing hangs on the 'Dados de Cobrança' line; without it the count stays
            ' 1, the amounts stay 0 and both payment ids stay 3.
            If wn_linha_texto <> 0 Then
                wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 1))

                ' The installment line is expected within the four lines after the label, skipping
                ' blank ones. Each check compares only the first seven characters with 'Parcela',
                ' and after the third check wc_conteudo holds line +4 even when that line does not
                ' match.
                If Mid(wc_conteudo, 1, 7) <> "Parcela" Then
                    'possivel que esta linha venha vazia ou com text em espaço
                    wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 2))
                End If

                If Mid(wc_conteudo, 1, 7) <> "Parcela" Then
                    'possivel que esta linha venha vazia ou com text em espaço
                    wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 3))
                End If

                If Mid(wc_conteudo, 1, 7) <> "Parcela" Then
                    'possivel que esta linha venha vazia ou com text em espaço
                    wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 4))
                End If

                ' The amount is the text after 'Parcela:' or 'Parcela :', passed through
                ' conteudo_linha_enquanto_cadeia with the digits, dot and comma set. IsNumeric and
                ' the conversion to Single follow the current culture, so under a Brazilian
                ' culture '1.234,56' becomes 1234.56.
                If verificar_texto_existe_string(wc_conteudo, "Parcela:") Then
                    wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo, "Parcela:"))
                Else
                    wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo, "Parcela :"))
                End If
                wc_conteudo2 = conteudo_linha_enquanto_cadeia(wc_conteudo2, "0123456789.,")
                If IsNumeric(wc_conteudo2) Then
                    ' Every installment gets the same amount, because the first and the later
                    ' values are both set from the one parsed figure.
                    wc_primeira_parcela = wc_conteudo2
                    wf_demais_parcelas = wc_conteudo2
                End If

                ' A value still at zero means the nearby line gave no number, so the whole text is
                ' searched for the label; when nothing follows the label on its own line, the
                ' amount is taken from the next line.
                If wc_primeira_parcela = 0 Then
                    wn_encontrou = verifica_linha_texto(TextBox1, "Parcela :")
                    If wn_encontrou = 0 Then
                        wn_encontrou = verifica_linha_texto(TextBox1, "Parcela:")
                    End If
                    If wn_encontrou <> 0 Then
                        wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_encontrou))
                        If verificar_texto_existe_string(wc_conteudo2, "Parcela:") Then
                            wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo2, "Parcela:"))
                        Else
                            wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo2, "Parcela :"))
                        End If
                        If wc_conteudo2 <> "" Then
                            wc_conteudo2 = conteudo_linha_enquanto_cadeia(wc_conteudo2, "0123456789.,")
                            If IsNumeric(wc_conteudo2) Then
                                wc_primeira_parcela = wc_conteudo2
                                wf_demais_parcelas = wc_conteudo2
                            End If
                        Else
                            wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_encontrou + 1))
                            wc_conteudo2 = conteudo_linha_enquanto_cadeia(wc_conteudo2, "0123456789.,")
                            If IsNumeric(wc_conteudo2) Then
                                wc_primeira_parcela = wc_conteudo2
                                wf_demais_parcelas = wc_conteudo2
                            End If
                        End If
                    End If

                End If


                ' The payment form is looked for on the installment line first, in either
                ' spelling, and only when that line lacks it is the whole text searched. If
                ' neither search finds it, wc_conteudo keeps the installment line for the checks
                ' below.
                If verificar_texto_existe_string(wc_conteudo, "Forma de Pagamento :") Then
                    wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "Forma de Pagamento :"))
                Else
                    If verificar_texto_existe_string(wc_conteudo, "Forma de Pagamento:") Then
                        wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "Forma de Pagamento:"))
                    Else
                        'possivel que esta linha venha vazia ou com text em espaço
                        wn_encontrou = verifica_linha_texto(TextBox1, "Forma de Pagamento:")
                        If wn_encontrou <> 0 Then
                            wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_encontrou))
                            wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "Forma de Pagamento:"))
                        Else
                            wn_encontrou = verifica_linha_texto(TextBox1, "Forma de Pagamento :")
                            If wn_encontrou <> 0 Then
                                wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_encontrou))
                                wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "Forma de Pagamento :"))
                            End If
                        End If
                    End If
                End If

                ' Select Case True runs the first case whose test is True, so a text holding both
                ' '+' and 'x' is handled as the '+' form.
                Select Case True

                    ' A split plan is counted from the first and third blocks: if they read 1 and
                    ' 9, qtdparcelas becomes 10. Blocks that are not numeric leave the count at 1.
                    Case verificar_texto_existe_string(wc_conteudo, "+")

                        wc_conteudo2 = bloco_da_linha(wc_conteudo, 1)
                        wc_conteudo3 = bloco_da_linha(wc_conteudo, 3)

                        If IsNumeric(wc_conteudo2) And IsNumeric(wc_conteudo3) Then
                            dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = Val(wc_conteudo2) + Val(wc_conteudo3)
                        End If
                    ' With 'x' the first block alone is the count, so a first block of 10 gives 10
                    ' installments.
                    Case verificar_texto_existe_string(wc_conteudo, "x")

                        wc_conteudo2 = bloco_da_linha(wc_conteudo, 1)

                        If IsNumeric(wc_conteudo2) Then
                            dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = Val(wc_conteudo2)
                        End If
                    ' A lump-sum payment keeps a single installment.
                    Case verificar_texto_existe_string(wc_conteudo, "à Vista")
                        dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1
                    ' With no recognizable form, the count is 'Prêmio Total :' divided by the
                    ' installment amount and rounded to a whole number: 1500 over 150 gives 10,
                    ' and 1000 over 300 gives 3.33, which rounds to 3. Math.Round rounds half to
                    ' even, so 2.5 gives 2. The division is skipped when no amount was found,
                    ' which leaves the count at 1.
                    Case Else
                        wn_encontrou = verifica_linha_texto(TextBox1, "Prêmio Total :")

                        If wn_encontrou <> 0 Then
                            wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_encontrou))
                            wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo2, "Prêmio Total :"))
                            If IsNumeric(wc_conteudo2) Then
                                If wc_primeira_parcela <> 0 Then
                                    dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = Math.Round(wc_conteudo2 / wc_primeira_parcela, 0)
                                End If
                            End If
                        End If
                End Select

                ' The line after 'Dados de Cobrança' is read again because wc_conteudo was
                ' overwritten above; the charge type is taken from it only when it carries 'Tipo
                ' de Cobrança:'.
                wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 1))

                If verificar_texto_existe_string(wc_conteudo, "Tipo de Cobrança:") Then
                    wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "Tipo de Cobrança:"))
                    'pode ser "/ Cartão de Crédito / "Carne" ou "Cheque " a vista / "Débito em Conta"

                    If Mid(wc_conteudo, 1, 5) = "Carnê" Then
                        ' The charge type is matched on its leading characters: 'Carnê' gives id
                        ' 3, 'Cheque' gives 2 and 'Débito' gives 1. The installment loop writes
                        ' these ids to id_formapag, and only id 1 gets bank data there.
                        wn_id_formapag_1 = 3
                        wn_id_formapag_demais_parcelas = 3
                    End If
                    If Mid(wc_conteudo, 1, 6) = "Cheque" Then
                        wn_id_formapag_1 = 2
                        wn_id_formapag_demais_parcelas = 2
                    End If
                    If Mid(wc_conteudo, 1, 6) = "Débito" Then
                        wn_id_formapag_1 = 1
                        wn_id_formapag_demais_parcelas = 1

                        ' The bank code is the text after 'Banco:' on the same charge line, passed
                        ' through conteudo_linha_enquanto_cadeia with a digits-only set.
                        wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 1))
                        wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo2, "Banco:"))
                        ' wc_banco, wc_agencia, wc_conta, wc_pessoa and wc_cpfcnpj are not locals
                        ' of this method. A value set here outlives the call, and a search that
                        ' finds nothing leaves the previous value in place.
                        wc_banco = conteudo_linha_enquanto_cadeia(wc_conteudo2, "0123456789")

                        ' When the text after 'Banco:' has no 'Agência', the agency is read from
                        ' two lines below the label; otherwise wc_conteudo still holds the charge
                        ' line, which carries it.
                        If verificar_texto_existe_string(wc_conteudo2, "Agência") = False Then
                            wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 2))
                        End If

                        wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo, "Agência"))
                        ' After 'Agência', block 1 is the agency and block 3 is the account; an
                        ' empty block 3 means the account is taken whole from the line two below
                        ' the label.
                        wc_agencia = bloco_da_linha(wc_conteudo2, 1)
                        wc_conteudo3 = bloco_da_linha(wc_conteudo2, 3)

                        If wc_conteudo3 = "" Then
                            wc_conteudo3 = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 2))
                            ' A trailing ')' is dropped from the account, so '12345-6)' is stored
                            ' as '12345-6'; the length check keeps Mid from running on an empty
                            ' line.
                            If Len(wc_conteudo3) > 0 AndAlso Mid(wc_conteudo3, Len(wc_conteudo3), 1) = ")" Then
                                wc_conteudo3 = Mid(wc_conteudo3, 1, Len(wc_conteudo3) - 1)
                            End If
                            wc_conta = wc_conteudo3
                        Else
                            If Mid(wc_conteudo3, Len(wc_conteudo3), 1) = ")" Then
                                wc_conteudo3 = Mid(wc_conteudo3, 1, Len(wc_conteudo3) - 1)
                            End If
                            wc_conta = wc_conteudo3
                        End If



                        'para débito em conta não tem pessoa ou cpfcnpj por estarem em cadastro propriedades, só consigo pegar cpfcnpj.

                        wc_pessoa = stImporta.pessoa

                        ' The person type comes from stImporta.pessoa, not from the charge text.
                        ' For 'F' the CPF is kept only when it is 14 characters long, and
                        ' character 12 is replaced with a hyphen, so 'AAA.BBB.CCC/DD' becomes
                        ' 'AAA.BBB.CCC-DD'. Any other type takes the CNPJ only when it is exactly
                        ' 18 characters. A wrong length leaves wc_cpfcnpj untouched.
                        If stImporta.pessoa = "F" Then
                            wn_linha_texto = verifica_linha_texto(TextBox1, "CPF :")
                            If wn_linha_texto <> 0 Then
                                wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                                wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "CPF :"))
                                If Len(wc_conteudo) = 14 Then
                                    wc_cpfcnpj = Mid(wc_conteudo, 1, 11) & "-" & Mid(wc_conteudo, 13, 2)
                                End If
                            End If
                        Else
                            wn_linha_texto = verifica_linha_texto(TextBox1, "CNPJ :")
                            If wn_linha_texto <> 0 Then
                                wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                                wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "CNPJ :"))
                                If Len(wc_conteudo) = 18 Then
                                    wc_cpfcnpj = wc_conteudo
                                End If
                            End If

                        End If


                    End If
                Else
                    ' Without a 'Tipo de Cobrança:' line, the whole text decides the charge type:
                    ' 'Cheque Pré-datado' gives id 2, 'Débito Em Conta' gives id 1, and anything
                    ' else keeps id 3.
                    If verificar_texto_existe_string(TextBox1.Text, "Cheque Pré-datado") Then
                        wn_id_formapag_1 = 2
                        wn_id_formapag_demais_parcelas = 2
                    Else
                        If verificar_texto_existe_string(TextBox1.Text, "Débito Em Conta") Then
                            wn_id_formapag_1 = 1
                            wn_id_formapag_demais_parcelas = 1

                            ' wc_conteudo carries the spelling of the bank label that matched, so
                            ' the value is cut after the same label the search found.
                            wc_conteudo = "Banco :"
                            wn_linha_texto = verifica_linha_texto(TextBox1, "Banco :")
                            If wn_linha_texto = 0 Then
                                wn_linha_texto = verifica_linha_texto(TextBox1, "Banco:")
                                wc_conteudo = "Banco:"
                            End If
                            If wn_linha_texto <> 0 Then
                                wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                                wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo2, wc_conteudo))
                                wc_banco = conteudo_linha_enquanto_cadeia(wc_conteudo2, "0123456789")
                            End If

                            ' The agency line is found by '(Agência'. When that line has no
                            ' 'Conta', the account is the first block after 'Conta' on the next
                            ' line, and if that is still empty the next line is taken whole.
                            wn_linha_texto = verifica_linha_texto(TextBox1, "(Agência")
                            If wn_linha_texto <> 0 Then
                                wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                                wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo2, "Agência"))
                                wc_agencia = bloco_da_linha(wc_conteudo2, 1)
                                If verificar_texto_existe_string(wc_conteudo2, "Conta") Then
                                    wc_conteudo3 = bloco_da_linha(wc_conteudo2, 3)

                                Else
                                    wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 1))
                                    wc_conteudo2 = my_trim(conteudo_linha_apostexto(wc_conteudo2, "Conta"))
                                    wc_conteudo3 = bloco_da_linha(wc_conteudo2, 1)

                                End If
                                If wc_conteudo3 = "" Then
                                    wc_conteudo3 = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 1))
                                End If
                                If Len(wc_conteudo3) > 0 AndAlso Mid(wc_conteudo3, Len(wc_conteudo3), 1) = ")" Then
                                    wc_conteudo3 = Mid(wc_conteudo3, 1, Len(wc_conteudo3) - 1)
                                End If
                                wc_conta = wc_conteudo3

                                'para débito em conta não tem pessoa ou cpfcnpj por estarem em cadastro propriedades, só consigo pegar cpfcnpj.

                                wc_pessoa = stImporta.pessoa

                                ' The CPF and CNPJ rules here are the same as in the 'Tipo de
                                ' Cobrança' branch, and this code runs only when the agency line
                                ' was found.
                                If stImporta.pessoa = "F" Then
                                    wn_linha_texto = verifica_linha_texto(TextBox1, "CPF :")
                                    If wn_linha_texto <> 0 Then
                                        wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                                        wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "CPF :"))
                                        If Len(wc_conteudo) = 14 Then
                                            wc_cpfcnpj = Mid(wc_conteudo, 1, 11) & "-" & Mid(wc_conteudo, 13, 2)
                                        End If
                                    End If
                                Else
                                    wn_linha_texto = verifica_linha_texto(TextBox1, "CNPJ :")
                                    If wn_linha_texto <> 0 Then
                                        wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                                        wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "CNPJ :"))
                                        If Len(wc_conteudo) = 18 Then
                                            wc_cpfcnpj = wc_conteudo
                                        End If
                                    End If

                                End If


                            End If


                        End If
                    End If

                End If

            End If

            'atribuindo as parcelas
            For ln_qtd_parcelas = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                ' One row is added per installment, counted from 1 to qtdparcelas, so a count of 0
                ' from the rounded premium ratio adds none. Each new row is reached as the last
                ' row, so rows already in the table are left as they are.
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first installment takes the start date itself, and bank fields are
                    ' written only when its payment id is 1.
                    If ln_qtd_parcelas = 1 Then
                        .Item("valor") = wc_primeira_parcela
                        .Item("id_formapag") = wn_id_formapag_1
                        .Item("vencimento") = wd_data_base
                        If wn_id_formapag_1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = wf_demais_parcelas
                        .Item("id_formapag") = wn_id_formapag_demais_parcelas
                        ' Each later installment falls one month after the previous one, chained
                        ' through wd_data_base. AddMonths clamps to the end of the month, so a
                        ' start on 31 January gives 28 or 29 February, and the third installment
                        ' falls on the 28th or 29th of March, not the 31st.
                        wd_data_base = wd_data_base.AddMonths(1)
                        .Item("vencimento") = wd_data_base
                        If wn_id_formapag_demais_parcelas = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If

                End With
            Next

            'processa os prêmios
            dsImportaMemoria.premios.Rows.Add()
            ' All four amounts start at 0, so an absent label leaves a zero rather than a null and
            ' the += steps below have a number to add to.
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                ' nk holds the line of the section heading, and most searches below start from it
                ' so that earlier lines with the same labels are not picked up.
                Dim nk As Integer = 0
                'prêmios total
                wn_linha_texto = verifica_linha_texto(TextBox1, "Cálculo do Prêmio")
                If wn_linha_texto = 0 Then
                    wn_linha_texto = verifica_linha_texto(TextBox1, "Conta Prêmio da Apólice")
                End If
                ' In this layout the net premium is the sum of the vehicle, residential and plain
                ' 'Prêmio Líquido :' values, each taken from the last block of its line.
                If wn_linha_texto <> 0 Then
                    nk = wn_linha_texto
                    wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido de Automóvel :", nk)
                    If wn_linha_texto <> 0 Then
                        wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                        wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                        If IsNumeric(wc_conteudo2) Then
                            .Item("premioliquido") += wc_conteudo2
                        End If
                    Else
                        ' When the vehicle label with a colon is absent, the value is read two
                        ' lines below the shorter 'Prêmio Líquido de' label.
                        wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido de", nk)
                        If wn_linha_texto <> 0 Then
                            wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 2))
                            wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                            If IsNumeric(wc_conteudo2) Then
                                .Item("premioliquido") += wc_conteudo2
                            End If
                        End If
                    End If

                    wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido de Residencial :", nk)
                    If wn_linha_texto <> 0 Then
                        wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                        wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                        If IsNumeric(wc_conteudo2) Then
                            .Item("premioliquido") += wc_conteudo2
                        End If
                    Else
                        ' The residential fallback searches with verifica_linha_texto_segunda,
                        ' which is not passed nk, and also reads the value two lines down.
                        wn_linha_texto = verifica_linha_texto_segunda(TextBox1, "Prêmio Líquido de")
                        If wn_linha_texto <> 0 Then
                            wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto + 2))
                            wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                            If IsNumeric(wc_conteudo2) Then
                                .Item("premioliquido") += wc_conteudo2
                            End If
                        End If
                    End If

                    wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido :", nk)
                    If wn_linha_texto <> 0 Then
                        wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                        wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                        If IsNumeric(wc_conteudo2) Then
                            .Item("premioliquido") += wc_conteudo2
                        End If
                    End If
                    ' The fee is the sum of the installment surcharge and the value on the 'Melhor
                    ' Data :' line; for example, 12.5 and 3 store 15.5. The surcharge comes from
                    ' 'Adicional de Parcelamento :' after nk, or else from 'Adicional / Juros :'
                    ' anywhere in the text.
                    Dim wn_valor_adicional As Single = 0
                    wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Adicional de Parcelamento :", nk)
                    If wn_linha_texto = 0 Then
                        wn_linha_texto = verifica_linha_texto(TextBox1, "Adicional / Juros :")
                    End If

                    If wn_linha_texto <> 0 Then
                        wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                        wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                        If IsNumeric(wc_conteudo2) Then
                            wn_valor_adicional += wc_conteudo2

                        End If
                    End If

                    wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Melhor Data :", nk)
                    If wn_linha_texto <> 0 Then
                        wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                        wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                        If IsNumeric(wc_conteudo2) Then
                            wn_valor_adicional += wc_conteudo2
                        End If
                    End If
                    .Item("adicional") = wn_valor_adicional

                    ' Policy cost and IOF replace the zero instead of adding to it, so only one
                    ' line's value is kept for each.
                    wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Custo de Apólice :", nk)
                    If wn_linha_texto <> 0 Then
                        wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                        wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                        If IsNumeric(wc_conteudo2) Then
                            .Item("custoapolice") = wc_conteudo2
                        End If
                    End If

                    wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "I.O.F. :", nk)
                    If wn_linha_texto <> 0 Then
                        wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                        wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                        If IsNumeric(wc_conteudo2) Then
                            .Item("iof") = wc_conteudo2
                        End If
                    End If

                Else
                    ' The other layout is anchored at 'Prêmio da Apólice'. It takes each amount
                    ' from a single label without a colon and assigns it rather than adding.
                    wn_linha_texto = verifica_linha_texto(TextBox1, "Prêmio da Apólice")
                    If wn_linha_texto <> 0 Then
                        nk = wn_linha_texto
                        wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido", nk)
                        If wn_linha_texto <> 0 Then
                            wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                            wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                            If IsNumeric(wc_conteudo2) Then
                                .Item("premioliquido") = wc_conteudo2
                            End If
                        End If

                        wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Adicional de parcelamento", nk)
                        If wn_linha_texto <> 0 Then
                            wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                            wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                            If IsNumeric(wc_conteudo2) Then
                                .Item("adicional") = wc_conteudo2
                            End If
                        End If

                        wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "Custo de Apólice", nk)
                        If wn_linha_texto <> 0 Then
                            wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                            wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                            If IsNumeric(wc_conteudo2) Then
                                .Item("custoapolice") = wc_conteudo2
                            End If
                        End If

                        wn_linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "I.O.F.", nk)
                        If wn_linha_texto <> 0 Then
                            wc_conteudo2 = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                            wc_conteudo2 = my_trim(ultimo_bloco(wc_conteudo2))
                            If IsNumeric(wc_conteudo2) Then
                                .Item("iof") = wc_conteudo2
                            End If
                        End If
                    End If
                End If


                ' The discount defaults to 0 and changes only when the 'Sist.Proteção' line yields
                ' a number below 2500.
                .Item("descontocorretor") = 0
                'prêmio parcela
                wn_linha_texto = verifica_linha_texto(TextBox1, "Sist.Proteção :")
                If wn_linha_texto = 0 Then
                    wn_linha_texto = verifica_linha_texto(TextBox1, "Sist.Proteção:")
                    wc_conteudo3 = "Sist.Proteção:"
                End If
                ' The value comes from the text after 'H-': block 2, or block 3 when block 2 has
                ' two characters or fewer, then reduced to its digits.
                If wn_linha_texto <> 0 Then
                    wc_conteudo = my_trim(conteudo_linha(TextBox1, wn_linha_texto))
                    wc_conteudo = my_trim(conteudo_linha_apostexto(wc_conteudo, "H-"))
                    wc_conteudo2 = bloco_da_linha(wc_conteudo, 2)
                    If Len(wc_conteudo2) <= 2 Then
                        wc_conteudo2 = bloco_da_linha(wc_conteudo, 3)
                    End If
                    wc_conteudo = wc_conteudo2
                    wc_conteudo = conteudo_linha_enquanto_cadeia(wc_conteudo, "0123456789")
                    If IsNumeric(wc_conteudo) Then
                        ' The discount is 25 minus the number divided by 100: 1500 gives 10 and
                        ' 250 gives 22.5, while 2500 and above leave it at 0.
                        If Val(wc_conteudo) < 2500 Then
                            .Item("descontocorretor") = 25 - (Val(wc_conteudo) / 100)
                        End If
                    End If

                End If

            End With

            ' AcceptChanges marks the premium row as unchanged, while the rows in the other tables
            ' keep their Added state.
            dsImportaMemoria.premios.AcceptChanges()


            ' confirma is set only here, after every table has been written, so a failure above
            ' leaves it as it was.
            stImporta.confirma = True


            Return True

        Catch ex As Exception
            ' Any exception ends the import with False and no message, so the caller decides what
            ' to show.
            Return False
        End Try

    End Function

End Class
