' Reads the plain text of an imported insurance proposal from TextBox1 and fills the in-memory
' import dataset with one instalment header, the instalment rows and one premium row. Each value
' is found by searching for a label line with the RotinasImportacao helpers, then reading the line
' after or before it and picking blocks from it. The proposal date, preferred payment day,
' instalment count and amount, payment form and bank or card details gathered first are then used
' by a loop that writes one parcelas row per instalment, with due dates one month apart. Bank data
' pass through the form-level fields wc_banco, wc_agencia, wc_conta, wc_cpfcnpj and wc_pessoa,
' which this method writes and then copies into the rows. The method returns True and sets
' stImporta.confirma only when every step ran without an exception.
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Any exception makes the Catch return False. Rows already added to cab_parcelas, parcelas or
    ''' premios before the failure stay in the dataset, and stImporta.confirma is left unchanged.
    ''' The method reads Rows(0) of cab_parcelas and premios after adding a row, so it edits the row
    ''' it just added only when those tables start empty.
    ''' </summary>
    Public Function carregar_financeiro_05185() As Boolean

        Try

            Dim i, w_linha_coducao As Integer
            Dim w_texto_linha As String
            Dim w_texto_bloco1, w_texto_bloco2, w_inteiro As String

            Dim w_IOF As Single
            ' The IOF percentage is read once here. It is used only in the second premium layout,
            ' where IOF is computed rather than read from the text.
            w_IOF = frmFinanceiroSeguroPL.wn_iofpadrao

            Dim valorparcela1, valorparcela2 As Single
            Dim w_qtd_parcelas As Integer
            Dim w_id_formapag, w_id_formapag_normal As Integer
            Dim w_linha As DataRow
            Dim wc_dttoday As Date
            Dim w_parc1, w_mesvenc1, w_anovenc1, w_vencto_parc1, w_vencto_parc2 As String

            Dim w_parcelafixadanodia As Integer
            Dim w_contacorrente As String
            Dim w_vencfixo_1, w_texto As String, w_texto1 As String

            Dim w_parcsubseq_vencfixo As Boolean

            Dim w_ncartao, w_validadecartao As String
            Dim w_codbandeira As Integer

            valorparcela1 = 0
            valorparcela2 = 0
            ' Both payment-form codes default to 3, the same code chosen for CARNÊ, so a missing
            ' or unrecognised Tipo de Cobrança line yields that form. w_id_formapag_normal goes to
            ' the first instalment and w_id_formapag to the rest, and every branch below sets both
            ' to the same value.
            w_id_formapag = 3
            w_id_formapag_normal = 3
            w_inteiro = ""
            ' Starts as today and becomes the proposal date when one is found. The instalment loop
            ' then advances it, so it serves as the running due date.
            wc_dttoday = Today
            w_parc1 = "" : w_mesvenc1 = "" : w_anovenc1 = ""
            ' -1 marks that no preferred payment day was read. Any other value replaces the day of
            ' month in the due dates.
            w_parcelafixadanodia = -1
            w_contacorrente = ""
            ' Set when the Tipo de Cobrança text has the compact "N+M" form. It switches the value
            ' lookup and the bank or card lookups to read around the "Dia Preferencial" label.
            w_parcsubseq_vencfixo = False
            w_ncartao = "" : w_validadecartao = "" : w_codbandeira = 1

            ' Procurar na linha da Proposta / Vigência em digitalização:

            w_linha_coducao = RotinasImportacao.verifica_linha_texto_2(TextBox1, "Proposta Nº Vigência", "Proposta No Vigência")
            ' A result of 0 is treated as label not found. The date is the second block of the
            ' line after the label.
            If w_linha_coducao <> 0 Then
                w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 1))

                w_texto_bloco1 = RotinasImportacao.bloco_da_linha(w_texto_linha, 2)
                ' A trailing "a" glued to the date, as in "dd/mm/yyyya", is dropped so that IsDate
                ' can accept the text.
                If Len(w_texto_bloco1) > 0 AndAlso Mid(w_texto_bloco1, Len(w_texto_bloco1), 1) = "a" Then
                    w_texto_bloco1 = Mid(w_texto_bloco1, 1, Len(w_texto_bloco1) - 1)
                End If


                If IsDate(w_texto_bloco1) Then
                    ' The string is converted implicitly to Date using the current culture.
                    wc_dttoday = w_texto_bloco1
                End If
            End If

            ' Procurar na linha Dia Preferencial para Pagamento em digitalização:

            w_linha_coducao = RotinasImportacao.verifica_linha_texto(TextBox1, "Dia Preferencial para Pagamento")
            If w_linha_coducao <> 0 Then
                w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 1))

                If IsNumeric(w_texto_linha) Then
                    ' Only numeric values up to 31 are kept, and larger ones leave the -1 marker
                    ' in place. Val returns a Double, which is narrowed to Integer on assignment.
                    If Val(w_texto_linha) <= 31 Then
                        w_parcelafixadanodia = Val(w_texto_linha)
                    End If
                End If
            End If
            ' The header starts with one instalment, so a proposal without a Tipo de Cobrança line
            ' still gets a single parcelas row.
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
            w_linha = VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0)

            w_linha.Item("tipomovimento") = 1
            w_linha.Item("qtdparcelas") = 1

            Dim w_achou_parcpos_vencfixo As Boolean
            ' Becomes True when the count before the "+" is zero. In that case the first due date
            ' is moved one month past the proposal date.
            w_achou_parcpos_vencfixo = False

            ' Procurar na linha Tipo de Cobrança em digitalização:

            w_linha_coducao = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo de Cobrança")
            If w_linha_coducao <> 0 Then


                w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 1))


                ' Comparing the first seven characters accepts both "À VISTA" and a parenthesised
                ' "(À VISTA", and each gives a single instalment.
                If Mid(w_texto_linha, 1, 7) = "À VISTA" Or Mid(w_texto_linha, 1, 7) = "(À VIST" Then
                    w_linha.Item("qtdparcelas") = 1

                Else

                    ' In this layout the counts come from blocks 1 and 3. A leading "(" is
                    ' stripped from the first, and the second is cut before ")", so "(00" gives
                    ' "00" and "04)" gives "04".
                    If VariaveisPublicas.stImporta.versao = "Affinity" Then
                        w_texto_bloco1 = RotinasImportacao.bloco_da_linha(w_texto_linha, 1)
                        w_texto_bloco2 = RotinasImportacao.bloco_da_linha(w_texto_linha, 3)

                        If Mid(w_texto_bloco1, 1, 1) = "(" Then   ' (00 +04)
                            w_texto_bloco1 = RotinasImportacao.conteudo_linha_apostexto(w_texto_bloco1, "(")
                        End If

                        If RotinasImportacao.verificar_texto_existe_string(w_texto_bloco2, ")") Then   ' (00 +04)
                            w_texto_bloco2 = RotinasImportacao.conteudo_linha_antestexto(w_texto_bloco2, ")", False)
                        End If
                    Else
                        ' 04+2
                        If Mid(w_texto_linha, 2, 1) = "+" Then
                            ' With the "+" in column 2, the first count is column 1 and the second
                            ' is one or two digits after the "+". For "4+12", column 4 is a digit,
                            ' so "12" is taken and the total is 16. For "4+2 " only "2" is taken,
                            ' giving 6.
                            w_parcsubseq_vencfixo = True
                            w_texto_bloco1 = Mid(w_texto_linha, 1, 1)

                            If IsNumeric(Mid(w_texto_linha, 4, 1)) Then
                                w_texto_bloco2 = Mid(w_texto_linha, 3, 2)
                            Else
                                w_texto_bloco2 = Mid(w_texto_linha, 3, 1)
                            End If
                        Else
                            ' With the "+" in column 3, the first count is column 1 and the second
                            ' is column 5 alone. For "4 + 2" these are 4 and 2.
                            If Mid(w_texto_linha, 3, 1) = "+" Then   ' 04 +2
                                w_parcsubseq_vencfixo = True
                                w_texto_bloco1 = Mid(w_texto_linha, 1, 1)
                                w_texto_bloco2 = Mid(w_texto_linha, 5, 1)
                            Else
                                ' Otherwise the first and third blocks of the line are read as the
                                ' two counts.
                                w_texto_bloco1 = RotinasImportacao.bloco_da_linha(w_texto_linha, 1)
                                w_texto_bloco2 = RotinasImportacao.bloco_da_linha(w_texto_linha, 3)
                            End If


                        End If
                    End If


                    ' Both parts must be numeric, or qtdparcelas keeps 1. The total is their sum:
                    ' "00" and "04" give 0 + 4 = 4 rows, and the zero first part sets
                    ' w_achou_parcpos_vencfixo.
                    If IsNumeric(w_texto_bloco1) And IsNumeric(w_texto_bloco2) Then
                        w_linha.Item("qtdparcelas") = Val(w_texto_bloco1) + Val(w_texto_bloco2)

                        If Val(w_texto_bloco1) = 0 Then
                            w_achou_parcpos_vencfixo = True
                        End If
                    End If

                End If

                ' In the compact form the instalment value comes from the line just above "Dia
                ' Preferencial". The whole trimmed line is used if it is numeric, otherwise its
                ' last block. The same value is used for the first and the later instalments.
                If w_parcsubseq_vencfixo Then

                    ' Procurar na linha Dia Preferencial em digitalização:

                    w_linha_coducao = RotinasImportacao.verifica_linha_texto(TextBox1, "Dia Preferencial")
                    If w_linha_coducao <> 0 Then

                        w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao - 1))

                        If Not IsNumeric(w_texto_bloco1) Then
                            w_texto_bloco1 = RotinasImportacao.ultimo_bloco(w_texto_bloco1)
                        End If

                        If IsNumeric(w_texto_bloco1) Then
                            ' Assigning the string to a Single converts it with the current
                            ' culture. Text that is not numeric leaves both values at 0.
                            valorparcela1 = w_texto_bloco1
                            valorparcela2 = w_texto_bloco1
                        End If

                    End If
                Else
                    ' Otherwise the amount is searched in a window built from the charging-type
                    ' text and the lines after the label. The window is cut at "Dia Preferencial",
                    ' and the last block before that label is taken as the amount.
                    w_texto_bloco1 = ""

                    w_texto_bloco1 = w_texto_bloco1 + " " + w_texto_linha
                    w_texto_bloco1 = w_texto_bloco1 + " " + RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 1)
                    w_texto_bloco1 = w_texto_bloco1 + " " + RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 2)
                    w_texto_bloco1 = w_texto_bloco1 + " " + RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 3)   ' 11/04/2023
                    w_texto_bloco1 = w_texto_bloco1 + " " + RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 4)   ' 11/04/2023

                    w_texto_bloco1 = Trim(w_texto_bloco1)
                    ' DIA PREFERENCIAL

                    w_texto_bloco1 = RotinasImportacao.conteudo_linha_antestexto(w_texto_bloco1, "Dia Preferencial", False)

                    w_texto_bloco1 = Trim(w_texto_bloco1)

                    w_texto_bloco1 = RotinasImportacao.ultimo_bloco(w_texto_bloco1)


                    If IsNumeric(w_texto_bloco1) Then

                        valorparcela1 = w_texto_bloco1
                        valorparcela2 = w_texto_bloco1
                    End If

                End If

                ' The payment form is chosen from keywords in the charging-type text, checked in
                ' this order: CHEQUE gives 2, CARNÊ 3, CARTÃO 5 and DÉBITO 1. The first match
                ' wins, and with no match the default 3 stays.
                w_id_formapag = 3
                w_id_formapag_normal = 3

                If RotinasImportacao.verificar_texto_existe_string(w_texto_linha, "CHEQUE") Then
                    w_id_formapag = 2
                    w_id_formapag_normal = 2
                ElseIf RotinasImportacao.verificar_texto_existe_string(w_texto_linha, "CARNÊ") Then
                    w_id_formapag = 3
                    w_id_formapag_normal = 3
                ElseIf RotinasImportacao.verificar_texto_existe_string(w_texto_linha, "CARTÃO") Then
                    w_id_formapag = 5
                    w_id_formapag_normal = 5
                    ' For card payments in the compact form, the line after "Dia Preferencial"
                    ' holds the card number in block 1, a brand word in block 3 and the validity
                    ' in block 5. Only the brand's first letter is used: A gives 3, V gives 1, M
                    ' gives 2, and any other letter keeps the default 1.
                    If w_parcsubseq_vencfixo Then

                        ' Procurar na linha Dia Preferencial em digitalização:

                        w_linha_coducao = RotinasImportacao.verifica_linha_texto(TextBox1, "Dia Preferencial")
                        If w_linha_coducao <> 0 Then

                            w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 1))

                            w_texto_bloco1 = RotinasImportacao.bloco_da_linha(w_texto_linha, 1)
                            w_ncartao = w_texto_bloco1

                            w_texto_bloco1 = RotinasImportacao.bloco_da_linha(w_texto_linha, 3)

                            Select Case Mid(w_texto_bloco1, 1, 1)
                                Case "A"
                                    w_codbandeira = 3
                                Case "V"
                                    w_codbandeira = 1
                                Case "M"
                                    w_codbandeira = 2
                            End Select

                            w_texto_bloco1 = RotinasImportacao.bloco_da_linha(w_texto_linha, 5)
                            w_validadecartao = w_texto_bloco1
                        End If

                    End If
                Else
                    If RotinasImportacao.verificar_texto_existe_string(w_texto_linha, "DÉBITO") Then
                        w_id_formapag = 1
                        w_id_formapag_normal = 1
                        ' "C/C" in the text turns the compact-form lookup off. The bank data are
                        ' then taken from the joined-text branch below.
                        If RotinasImportacao.verificar_texto_existe_string(w_texto_linha, "C/C") Then
                            w_parcsubseq_vencfixo = False

                        End If

                        If w_parcsubseq_vencfixo Then
                            w_linha_coducao = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo de Cobrança")
                            If w_linha_coducao <> 0 Then

                                ' In the compact form the bank line is the third line after "Tipo
                                ' de Cobrança". The bank code is taken from its digits, and the
                                ' agency from the last block between the first two "-". For "123 -
                                ' NOME 4567 - ..." these give "123" and "4567". Each is stored
                                ' only if it is numeric.
                                w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 3))

                                w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia(w_texto_linha, "0123456789"))
                                If IsNumeric(w_texto_bloco1) Then
                                    wc_banco = w_texto_bloco1
                                End If

                                w_texto_bloco1 = RotinasImportacao.conteudo_linha_apostexto(w_texto_linha, "-")
                                w_texto_bloco1 = RotinasImportacao.conteudo_linha_antestexto(w_texto_bloco1, "-", False)
                                w_texto_bloco1 = RotinasImportacao.my_trim(w_texto_bloco1)
                                w_texto_bloco1 = RotinasImportacao.ultimo_bloco(w_texto_bloco1)

                                If IsNumeric(w_texto_bloco1) Then
                                    wc_agencia = w_texto_bloco1
                                End If


                                ' Procurar na linha Dia Preferencial em digitalização:

                                w_linha_coducao = RotinasImportacao.verifica_linha_texto(TextBox1, "Dia Preferencial")
                                If w_linha_coducao <> 0 Then

                                    ' The account is read from the line above "Dia Preferencial"
                                    ' with its last block removed. If space-separated blocks
                                    ' remain, only the last of them is kept.
                                    w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao - 1))

                                    w_texto_bloco1 = RotinasImportacao.tirar_ultimo_bloco(w_texto_bloco1)


                                    w_texto_bloco1 = RotinasImportacao.my_trim(w_texto_bloco1)
                                    If RotinasImportacao.verificar_texto_existe_string(w_texto_bloco1, " ") Then
                                        w_texto_bloco1 = RotinasImportacao.ultimo_bloco(w_texto_bloco1)
                                    End If

                                    w_texto_bloco1 = RotinasImportacao.my_trim(w_texto_bloco1)
                                    wc_conta = w_texto_bloco1
                                End If

                            End If
                        Else
                            ' Without the compact form, the charging-type text, the label line and
                            ' the four lines after it are joined and cut at "Dia Preferencial".
                            ' The bank data are then read from the text after "CORRENTE", or after
                            ' "EM CONTA" when "CORRENTE" is absent.
                            w_texto_bloco1 = ""
                            w_texto_bloco1 = w_texto_bloco1 + " " + w_texto_linha
                            w_texto_bloco1 = w_texto_bloco1 + " " + RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 0)
                            w_texto_bloco1 = w_texto_bloco1 + " " + RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 1)   ' 11/04/2023
                            w_texto_bloco1 = w_texto_bloco1 + " " + RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 2)   ' 11/04/2023
                            w_texto_bloco1 = w_texto_bloco1 + " " + RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 3)   ' 11/04/2023
                            w_texto_bloco1 = w_texto_bloco1 + " " + RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 4)   ' 11/04/2023

                            w_texto_bloco1 = Trim(w_texto_bloco1)
                            ' DIA PREFERENCIAL

                            w_texto_bloco1 = RotinasImportacao.conteudo_linha_antestexto(w_texto_bloco1, "Dia Preferencial", False)

                            w_texto_bloco1 = Trim(w_texto_bloco1)
                            If RotinasImportacao.verificar_texto_existe_string(w_texto_bloco1, "CORRENTE") Then
                                w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(w_texto_bloco1, "CORRENTE"))
                            Else
                                w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(w_texto_bloco1, "EM CONTA"))
                            End If
                            w_texto_bloco2 = w_texto_bloco1
                            ' wc_banco is assigned here without a numeric check, so it can end up
                            ' empty.
                            w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia(w_texto_bloco1, "0123456789"))
                            wc_banco = w_texto_bloco1

                            ' When "C/C" is present, the text after it, minus its last block, has
                            ' the agency in block 1 and the account in block 2. Otherwise the
                            ' agency is the last block between two "-", and the account is the
                            ' next-to-last block of the whole text.
                            If RotinasImportacao.verificar_texto_existe_string(w_texto_bloco2, "C/C") Then
                                w_texto_bloco1 = RotinasImportacao.conteudo_linha_apostexto(w_texto_bloco2, "C/C")

                                w_texto_bloco1 = Trim(w_texto_bloco1)
                                w_texto_bloco1 = RotinasImportacao.tirar_ultimo_bloco(w_texto_bloco1)  ' vai tirar a linha cadeira  / "CORRENTE"
                                w_texto_bloco1 = Trim(w_texto_bloco1)
                                wc_agencia = RotinasImportacao.bloco_da_linha(w_texto_bloco1, 1)
                                wc_conta = RotinasImportacao.bloco_da_linha(w_texto_bloco1, 2)

                            Else
                                w_texto_bloco1 = RotinasImportacao.conteudo_linha_apostexto(w_texto_bloco2, "-")
                                w_texto_bloco1 = Trim(w_texto_bloco1)
                                w_texto_bloco1 = RotinasImportacao.conteudo_linha_antestexto(w_texto_bloco1, "-", False)
                                w_texto_bloco1 = Trim(w_texto_bloco1)
                                w_texto_bloco1 = RotinasImportacao.ultimo_bloco(w_texto_bloco1)
                                wc_agencia = w_texto_bloco1

                                w_texto_bloco1 = RotinasImportacao.tirar_ultimo_bloco(w_texto_bloco2)
                                w_texto_bloco1 = RotinasImportacao.ultimo_bloco(w_texto_bloco1)
                                wc_conta = w_texto_bloco1
                            End If

                        End If

                        ' The holder's document is the last block of the line after "Nome do
                        ' Correntista". A 14-character value sets pessoa to F and an 18-character
                        ' one to J. Other lengths leave wc_cpfcnpj and wc_pessoa unchanged.
                        w_linha_coducao = RotinasImportacao.verifica_linha_texto(TextBox1, "Nome do Correntista")
                        If w_linha_coducao <> 0 Then

                            w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 1))

                            w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.ultimo_bloco(w_texto_linha))

                            If Len(w_texto_linha) = 14 Or Len(w_texto_linha) = 18 Then

                                wc_cpfcnpj = RotinasImportacao.my_trim(w_texto_linha)

                                If Len(wc_cpfcnpj) = 14 Then
                                    wc_pessoa = "F"
                                Else
                                    wc_pessoa = "J"
                                End If
                            End If


                        End If
                    End If

                End If

            End If

            w_linha = Nothing

            ' The upper bound is read once when the loop starts. Each iteration adds one parcelas
            ' row and fills the last row of the table.
            For w_qtd_parcelas = 1 To VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")

                VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Add()
                w_linha = VariaveisPublicas.dsImportaMemoria.parcelas.Rows(VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Count - 1)

                If w_qtd_parcelas = 1 Then

                    w_linha.Item("valor") = valorparcela1
                    w_linha.Item("id_formapag") = w_id_formapag_normal
                    ' The first due date is the proposal date, or one month later when the first
                    ' count was zero. A preferred day then replaces the day if the result is a
                    ' valid date. Starting on day 15 with preferred day 10 gives day 10 of the
                    ' next month, while preferred day 31 in a 30-day month fails IsDate and keeps
                    ' day 15.
                    If w_achou_parcpos_vencfixo Then
                        If w_parcelafixadanodia = -1 Then
                            wc_dttoday = wc_dttoday.AddMonths(1)
                        Else
                            wc_dttoday = wc_dttoday.AddMonths(1)

                            w_texto_bloco1 = Rotinas.strzeron(w_parcelafixadanodia, 2) & "/" & Rotinas.strzeron(Month(wc_dttoday), 2) & "/" & Rotinas.strzeron(Year(wc_dttoday), 4)


                            If IsDate(w_texto_bloco1) Then
                                wc_dttoday = w_texto_bloco1
                            End If

                        End If
                    End If

                    w_linha.Item("vencimento") = wc_dttoday
                    ' The first due day is kept as text so later dates can reuse it when no
                    ' preferred day exists.
                    w_parc1 = wc_dttoday.Day

                    If w_id_formapag_normal = 1 Then   ' Débito em C/C
                        w_linha.Item("codbanco") = wc_banco
                        w_linha.Item("agencia") = wc_agencia
                        ' An account number starting with "**" is stored as empty.
                        w_linha.Item("conta") = IIf(Mid(wc_conta, 1, 2) <> "**", wc_conta, "")
                        w_linha.Item("pessoa") = wc_pessoa
                        w_linha.Item("cpfcnpj") = wc_cpfcnpj
                    End If

                    If w_id_formapag_normal = 5 Then   ' Cartao de credito

                        w_linha.Item("codbandeira") = w_codbandeira
                        w_linha.Item("ncartao") = w_ncartao
                        w_linha.Item("validadecartao") = w_validadecartao

                    End If


                Else
                    w_linha.Item("valor") = valorparcela2
                    w_linha.Item("id_formapag") = w_id_formapag
                    ' wc_dttoday moves ahead one month for each later instalment. AddMonths clamps
                    ' to the month's length: day 31 becomes 28 or 29 in February and then stays
                    ' there. The date text below is therefore rebuilt from w_parc1, which brings
                    ' day 31 back in the months that have it.
                    wc_dttoday = wc_dttoday.AddMonths(1)

                    ' Without a preferred day, later instalments use the day of the month of the
                    ' first instalment's due date.
                    w_parc1 = IIf(w_parcelafixadanodia = -1, w_parc1, w_parcelafixadanodia)

                    w_mesvenc1 = Rotinas.strzeron(Month(wc_dttoday), 2)
                    w_anovenc1 = Rotinas.strzeron(Year(wc_dttoday), 4)

                    w_vencto_parc1 = w_parc1 + "/" + w_mesvenc1 + "/" + w_anovenc1
                    ' Card instalments take the advanced, possibly clamped, date as it is. Other
                    ' forms use the built "dd/mm/yyyy" text, and when that day does not exist in
                    ' the month, retorna_data_melhor_dia is called with the day, month and year
                    ' strings instead.
                    If w_id_formapag = 5 Then
                        w_linha.Item("vencimento") = wc_dttoday
                    Else
                        If IsDate(w_vencto_parc1) Then
                            w_linha.Item("vencimento") = CDate(w_vencto_parc1)
                        Else
                            w_linha.Item("vencimento") = retorna_data_melhor_dia(w_parc1, w_mesvenc1, w_anovenc1)
                        End If
                    End If

                    If w_id_formapag = 1 Then   ' Débito em C/C
                        w_linha.Item("codbanco") = wc_banco
                        w_linha.Item("agencia") = wc_agencia
                        w_linha.Item("conta") = IIf(Mid(wc_conta, 1, 2) <> "**", wc_conta, "")
                        w_linha.Item("pessoa") = wc_pessoa
                        w_linha.Item("cpfcnpj") = wc_cpfcnpj
                    End If

                    If w_id_formapag = 5 Then   ' Cartao de credito

                        w_linha.Item("codbandeira") = w_codbandeira
                        w_linha.Item("ncartao") = w_ncartao
                        w_linha.Item("validadecartao") = w_validadecartao

                    End If


                End If

                w_linha = Nothing

            Next

            ' Pegando prêmio do seguro:


            VariaveisPublicas.dsImportaMemoria.premios.Rows.Add()
            ' All premium amounts start at zero, so each one stays 0 when the label or its block
            ' is missing or not numeric.
            With VariaveisPublicas.dsImportaMemoria.premios.Rows(0)

                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0


                ' Procurar DEMONSTRATIVO DE PREMIO

                w_linha_coducao = RotinasImportacao.verifica_linha_texto(TextBox1, "DEMONSTRATIVO DE PRÊMIO")

                If w_linha_coducao <> 0 Then

                    ' The amounts are on the second line after the label. When block 1 is exactly
                    ' "R$", blocks 2, 5 and 7 hold the net premium, the additional amount and the
                    ' IOF, and custoapolice stays 0.
                    w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 2))

                    w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(w_texto_linha, 1))

                    If w_texto_bloco1 = "R$" Then
                        w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(w_texto_linha, 2))
                        If IsNumeric(w_texto_bloco1) Then
                            .Item("premioliquido") = w_texto_bloco1
                        End If
                        w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(w_texto_linha, 5))
                        If IsNumeric(w_texto_bloco1) Then
                            .Item("adicional") = w_texto_bloco1
                        End If

                        .Item("custoapolice") = 0
                        w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(w_texto_linha, 7))
                        If IsNumeric(w_texto_bloco1) Then
                            .Item("iof") = w_texto_bloco1
                        End If

                    Else

                        ' Se o bloco começar com R$, ficam apenas os dígitos e separadores
                        If Mid(w_texto_bloco1, 1, 2) = "R$" Then
                            w_texto_bloco1 = RotinasImportacao.conteudo_string_caracteres_validos(w_texto_bloco1, "0123456789.,")
                        End If

                        If IsNumeric(w_texto_bloco1) Then
                            .Item("premioliquido") = w_texto_bloco1
                        End If

                        w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(w_texto_linha, 2))
                        If IsNumeric(w_texto_bloco1) Then
                            .Item("adicional") = w_texto_bloco1
                        End If

                        w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(w_texto_linha, 3))
                        If IsNumeric(w_texto_bloco1) Then
                            .Item("custoapolice") = 0
                        End If

                        w_texto_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(w_texto_linha, 4))
                        If IsNumeric(w_texto_bloco1) Then
                            ' Here IOF is computed rather than read, as (premioliquido +
                            ' custoapolice) × w_IOF / 100. A net premium of 1000, a policy cost of
                            ' 0 and a rate of 5 give 50. Block 4 only has to be numeric for the
                            ' calculation to run.
                            .Item("iof") = (.Item("premioliquido") + .Item("custoapolice")) * w_IOF / 100
                        End If
                    End If
                End If

                ' Desconto especial e bonus

                .Item("descontocorretor") = 0

                ' The discount is read from the line after "Desconto Especial", unless the label
                ' line itself mentions DESCONTO PROMOCIONAL (checked in upper case), in which case
                ' it stays 0. Lines starting with BONUS or BÔNUS carry the value in block 3, and
                ' other lines in block 2.
                w_linha_coducao = RotinasImportacao.verifica_linha_texto(TextBox1, "Desconto Especial")

                If w_linha_coducao <> 0 Then

                    w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao))
                    w_texto_linha = UCase(w_texto_linha)

                    If Not RotinasImportacao.verificar_texto_existe_string(w_texto_linha, "DESCONTO PROMOCIONAL") Then

                        w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, w_linha_coducao + 1))

                        If UCase(Mid(w_texto_linha, 1, 5)) = "BONUS" Or UCase(Mid(w_texto_linha, 1, 5)) = "BÔNUS" Then
                            w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(w_texto_linha, 3))
                        Else
                            w_texto_linha = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(w_texto_linha, 2))
                        End If

                        ' The literal "0,00" is skipped. Numeric text goes through CDec under the
                        ' current culture, and anything else through Val, which reads only the
                        ' leading number.
                        If w_texto_linha <> "0,00" Then
                            .Item("descontocorretor") = If(IsNumeric(w_texto_linha), CDec(w_texto_linha), Val(w_texto_linha))
                        End If

                    End If

                End If

            End With


            ' AcceptChanges is called only on premios here, so the rows added to cab_parcelas and
            ' parcelas keep their Added state.
            VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()

            ' confirma is set only on this success path, after all three tables have been filled.
            VariaveisPublicas.stImporta.confirma = True

            carregar_financeiro_05185 = True

        Catch ex As Exception
            carregar_financeiro_05185 = False
        End Try


    End Function
End Class
