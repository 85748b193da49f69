' Reads the plain text of a proposal report held in TextBox1 and turns it into rows of the
' in-memory dataset dsImportaMemoria: an installment header, one row per installment and a single
' premiums row. Each value is found by searching for a fixed label, then reading either the
' labeled line or a line at a fixed offset below it, and a value is kept only if it passes
' IsNumeric. The first line under the billing heading sets the payment type of the first
' installment, and the second line sets it for the later installments. Bank details go through the
' form fields wc_banco, wc_agencia, wc_conta, wc_pessoa and wc_cpfcnpj before being copied into
' the rows.
Imports System.Data.SqlClient

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Leitura Relatório "

    ''' <summary>
    ''' Returns True after filling the tables and setting stImporta.confirma. Any exception makes it
    ''' return False, and rows added before the failure stay in the tables. Values are written to
    ''' Rows(0) of cab_parcelas and premios, so they land in the newly added row only when those
    ''' tables start empty.
    ''' </summary>
    Public Function carregar_financeiro_05312_web() As Boolean
        'v1.20

        Try

            Dim wiof As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            ' wpremio1 holds the first installment's value and wpremio2 the value of every later
            ' installment; each stays 0 when its label is missing or not numeric.
            Dim wpremio1, wpremio2 As Single

            wpremio1 = 0.00
            wpremio2 = 0.00

            ' tipomov is the payment type of the first installment and Formapagto that of the
            ' others. Both stay 3 when the billing section is absent; the checks below set 1 for
            ' debit and 5 for credit card.
            Dim tipomov As Integer = 3
            Dim Formapagto As Integer = 3
            ' Records whether the installment count was found on its own labeled line, which later
            ' decides whether IOF is read 3 or 5 lines below its label.
            Dim flag_add_parcelas As Boolean = False

            ' The header starts with a count of 1, so the installment loop still creates one row
            ' when no count is found in the text.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
            End With

            Dim linha As Integer
            ' The count is taken from the last block of the labeled line, so "Quant. Parcelas: 4"
            ' gives 4. If that block is not numeric, the line two below is tried instead, and
            ' flag_add_parcelas stays False.
            linha = verifica_linha_texto(TextBox1, "Quant. Parcelas:")
            If linha <> 0 Then
                Dim CONTEUDO As String
                CONTEUDO = my_trim(conteudo_linha(TextBox1, linha))
                CONTEUDO = ultimo_bloco(CONTEUDO)
                If IsNumeric(CONTEUDO) Then
                    dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas") = CONTEUDO
                    flag_add_parcelas = True
                Else
                    CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 2))
                    If IsNumeric(CONTEUDO) Then
                        dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas") = CONTEUDO
                    End If
                End If
            End If

            ' Both the ordinal-sign spelling and the plain "a" spelling of the label are tried,
            ' and the value is read after whichever one is found.
            linha = verifica_linha_texto(TextBox1, "1ª Parcela:")
            If linha = 0 Then
                linha = verifica_linha_texto(TextBox1, "1a Parcela:")
                If linha <> 0 Then
                    Dim CONTEUDO As String
                    CONTEUDO = my_trim(conteudo_linha(TextBox1, linha))
                    CONTEUDO = my_trim(conteudo_linha_apostexto(CONTEUDO, "1a Parcela:"))
                    If IsNumeric(CONTEUDO) Then
                        wpremio1 = CONTEUDO
                    End If
                End If
            Else
                Dim CONTEUDO As String
                CONTEUDO = my_trim(conteudo_linha(TextBox1, linha))
                CONTEUDO = my_trim(conteudo_linha_apostexto(CONTEUDO, "1ª Parcela:"))
                If IsNumeric(CONTEUDO) Then
                    wpremio1 = CONTEUDO
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Demais:")
            If linha <> 0 Then
                Dim CONTEUDO As String
                Dim wnumpar As String

                CONTEUDO = my_trim(conteudo_linha(TextBox1, linha))
                CONTEUDO = my_trim(conteudo_linha_apostexto(CONTEUDO, "Demais:"))

                ' Block 1 of the text after "Demais:" is read as the number of remaining
                ' installments and block 3 as their value. A count of zero forces wpremio2 to 0,
                ' and a non-numeric count leaves it unchanged.
                wnumpar = bloco_da_linha(CONTEUDO, 1)

                If IsNumeric(wnumpar) Then
                    If Val(wnumpar) = 0 Then
                        wpremio2 = 0
                    Else
                        wnumpar = bloco_da_linha(CONTEUDO, 3)
                        If IsNumeric(wnumpar) Then
                            wpremio2 = wnumpar
                        End If
                    End If
                End If

            End If

            ' The text is uppercased before the checks, so "DEBITO" and "DÉBITO" match regardless
            ' of the case used in the report.
            linha = verifica_linha_texto(TextBox1, "FORMAS DE COBRANÇA")
            If linha <> 0 Then
                Dim CONTEUDO As String
                CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 1))
                'v1.23 INICIO
                CONTEUDO = UCase(CONTEUDO)
                'v1.23 FIM

                If verificar_texto_existe_string(CONTEUDO, "DEBITO") Or verificar_texto_existe_string(CONTEUDO, "DÉBITO") Then

                    ''v1.32
                    tipomov = 1

                    Dim wbanco As String
                    ' The bank code is read after "BANCO:" on the same uppercased line and stored
                    ' only if numeric.
                    wbanco = my_trim(conteudo_linha_apostexto(CONTEUDO, "BANCO:"))
                    If IsNumeric(wbanco) Then
                        wc_banco = Val(wbanco)
                    End If
                Else
                    If verificar_texto_existe_string_2(CONTEUDO, "CARTAO DE CREDITO", "CARTÃO DE CRÉDITO") Then
                        tipomov = 5
                    Else
                        tipomov = 3
                    End If

                End If


                CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 2))
                'v1.23 INICIO
                CONTEUDO = UCase(CONTEUDO)
                'v1.23 FIM
                If verificar_texto_existe_string(CONTEUDO, "DEBITO") Or verificar_texto_existe_string(CONTEUDO, "DÉBITO") Then

                    Formapagto = 1

                    ' The second line is searched for a bank code only when none was stored from
                    ' the first line. That line is read again without uppercasing, which is why
                    ' both case spellings of the label are passed.
                    If wc_banco = "" Or Not IsNumeric(wc_banco) Then
                        CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 2))
                        Dim wbanco As String
                        wbanco = my_trim(conteudo_linha_apostexto_2(CONTEUDO, "BANCO:", "Banco:"))
                        If IsNumeric(wbanco) Then
                            wc_banco = Val(wbanco)
                        End If
                    End If

                    Dim wagencia As String
                    ' The layout is fixed relative to the billing heading: agency at +4, account
                    ' at +5, agency digit at +6, account digit at +7. A non-empty digit is joined
                    ' with a hyphen, so agency "1234" and digit "5" become "1234-5".
                    CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 4))
                    wagencia = ultimo_bloco(CONTEUDO)
                    If IsNumeric(wagencia) Then
                        wc_agencia = wagencia
                        CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 6))
                        CONTEUDO = my_trim(conteudo_linha_apostexto(CONTEUDO, "Díg.:"))
                        If CONTEUDO <> "" Then
                            wc_agencia = wc_agencia & "-" & CONTEUDO
                        End If
                    End If

                    Dim wconta As String
                    CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 5))
                    wconta = ultimo_bloco(CONTEUDO)
                    If IsNumeric(wconta) Then
                        wc_conta = wconta
                        CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 7))
                        CONTEUDO = my_trim(conteudo_linha_apostexto(CONTEUDO, "Díg.:"))
                        If CONTEUDO <> "" Then
                            wc_conta = wc_conta & "-" & CONTEUDO
                        End If
                    End If

                    ' The holder's document number and person type come from stImporta, not from
                    ' the report text.
                    wc_cpfcnpj = stImporta.cpfcnpj
                    wc_pessoa = stImporta.pessoa

                Else
                    If verificar_texto_existe_string_2(CONTEUDO, "CARTAO DE CREDITO", "CARTÃO DE CRÉDITO") Then
                        Formapagto = 5
                    Else
                        Formapagto = 3
                    End If
                End If
            End If

            'carrega dados cartao
            Dim wbandeira As Integer = 1
            Dim wncartao As String = ""
            Dim wvalidadecartao As String = ""

            ' Card data is read only when either payment type is card. The brand code is 1 for
            ' Visa, 2 for Master and 3 for Amex/American, and stays 1 when no name matches.
            If tipomov = 5 Or Formapagto = 5 Then
                linha = verifica_linha_texto(TextBox1, "DADOS DO CARTÃO DE CRÉDITO")
                If linha <> 0 Then
                    Dim CONTEUDO As String
                    CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 1))
                    If verificar_texto_existe_string(CONTEUDO, "VISA") Then
                        wbandeira = 1
                    Else
                        If verificar_texto_existe_string(CONTEUDO, "MASTER") Then
                            wbandeira = 2
                        Else
                            If verificar_texto_existe_string_2(CONTEUDO, "AMEX", "AMERICAN") Then
                                wbandeira = 3
                            End If
                        End If
                    End If
                    Dim wncartao_aux As String
                    ' The card number is the text between "CARTÃO:" and "VALIDADE", and it is kept
                    ' only if it has 20 characters or fewer.
                    wncartao_aux = conteudo_linha_entretexto(CONTEUDO, "CARTÃO:", "VALIDADE")
                    wncartao_aux = Trim(wncartao_aux)
                    If Len(wncartao_aux) <= 20 Then
                        wncartao = wncartao_aux
                    End If
                    ' The expiry is the last block on the line and is kept only if it is exactly
                    ' seven characters long, such as a month/year pair in MM/AAAA form.
                    wncartao_aux = ultimo_bloco(CONTEUDO)
                    wncartao_aux = Trim(wncartao_aux)
                    If Len(wncartao_aux) = 7 Then
                        wvalidadecartao = wncartao_aux
                    End If
                End If
            End If

            ' The header count is converted to Integer here. A count that does not convert throws,
            ' and the method returns False.
            Dim numParcelas As Integer = dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas")
            Dim per As Integer

            ' Installment 1 gets wpremio1 and tipomov; every later one gets wpremio2 and
            ' Formapagto. Bank columns are filled only for type 1 and card columns only for type
            ' 5.
            For per = 1 To numParcelas

                dsImportaMemoria.parcelas.Rows.Add()
                ' Each new row is reached through Count - 1, which is the row just added.
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)

                    If per = 1 Then
                        .Item("valor") = wpremio1
                        .Item("id_formapag") = tipomov

                        If tipomov = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If tipomov = 5 Then
                            .Item("codbandeira") = wbandeira
                            .Item("ncartao") = wncartao
                            .Item("validadecartao") = wvalidadecartao
                        End If
                    Else
                        .Item("valor") = wpremio2
                        .Item("id_formapag") = Formapagto

                        If Formapagto = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If Formapagto = 5 Then
                            .Item("codbandeira") = wbandeira
                            .Item("ncartao") = wncartao
                            .Item("validadecartao") = wvalidadecartao
                        End If
                    End If
                End With

            Next

            ' Each premium field is set to a default before its label is searched, so a missing or
            ' non-numeric value leaves the default in place.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)

                .Item("adicional") = 0
                linha = verifica_linha_texto(TextBox1, "Adic. Fracionamento:")
                If linha <> 0 Then
                    Dim CONTEUDO As String
                    CONTEUDO = my_trim(conteudo_linha(TextBox1, linha))
                    CONTEUDO = my_trim(conteudo_linha_apostexto(CONTEUDO, "Fracionamento:"))
                    ' The helper is given a set of digits, comma and dot so that only the amount
                    ' is passed to IsNumeric.
                    CONTEUDO = conteudo_linha_enquanto_cadeia(CONTEUDO, "0123456789,.")
                    If IsNumeric(CONTEUDO) Then
                        .Item("adicional") = my_trim(CONTEUDO)
                    End If
                End If

                .Item("custoapolice") = 0
                linha = verifica_linha_texto(TextBox1, "Custo de Emissão:")
                If linha <> 0 Then
                    Dim CONTEUDO As String
                    CONTEUDO = my_trim(conteudo_linha(TextBox1, linha))
                    CONTEUDO = my_trim(conteudo_linha_apostexto(CONTEUDO, "Emissão:"))
                    CONTEUDO = conteudo_linha_enquanto_cadeia(CONTEUDO, "0123456789,.")
                    If IsNumeric(CONTEUDO) Then
                        .Item("custoapolice") = my_trim(CONTEUDO)
                    End If
                End If

                ' "Custo de Apólice:" is used only as a fallback when no emission cost set the
                ' field to a nonzero value.
                If (.Item("custoapolice") = 0) Then
                    linha = verifica_linha_texto(TextBox1, "Custo de Apólice:")
                    If linha <> 0 Then
                        Dim CONTEUDO As String
                        CONTEUDO = my_trim(conteudo_linha(TextBox1, linha))
                        CONTEUDO = my_trim(conteudo_linha_apostexto(CONTEUDO, "Apólice:"))
                        CONTEUDO = conteudo_linha_enquanto_cadeia(CONTEUDO, "0123456789,.")
                        If IsNumeric(CONTEUDO) Then
                            .Item("custoapolice") = my_trim(CONTEUDO)
                        End If
                    End If
                End If

                .Item("premioliquido") = 0
                'v1.22
                linha = verifica_linha_texto(TextBox1, "LIQUIDO (AUTO+RCF+APP):")
                ' The label is tried without the accent first and then with it.
                If linha = 0 Then
                    linha = verifica_linha_texto(TextBox1, "LÍQUIDO (AUTO+RCF+APP):")

                End If
                'fim v1.22

                If linha <> 0 Then
                    Dim CONTEUDO As String
                    CONTEUDO = my_trim(conteudo_linha(TextBox1, linha))
                    CONTEUDO = my_trim(conteudo_linha_apostexto(CONTEUDO, "(AUTO+RCF+APP):"))
                    CONTEUDO = conteudo_linha_enquanto_cadeia(CONTEUDO, "0123456789,.")
                    If IsNumeric(CONTEUDO) Then
                        .Item("premioliquido") = my_trim(CONTEUDO)
                    End If
                End If


                .Item("IOF") = 0

                linha = verifica_linha_texto(TextBox1, "IOF:")
                If linha <> 0 Then
                    Dim CONTEUDO As String


                    ' The IOF value sits 3 lines below its label when the count was on its own
                    ' labeled line, and 5 lines below otherwise. This two-line shift matches the
                    ' count being read two lines lower at the start of the method.
                    If flag_add_parcelas = True Then
                        CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 3))
                    Else
                        CONTEUDO = my_trim(conteudo_linha(TextBox1, linha + 5))
                    End If


                    If IsNumeric(CONTEUDO) Then
                        .Item("IOF") = my_trim(CONTEUDO)
                    End If
                End If

                .Item("descontocorretor") = 0
                ' The broker discount is taken from the line after the heading, from the amount
                ' that follows "AUTO:".
                linha = verifica_linha_texto(TextBox1, "FRANQUIAS (R$) DESCONTOS")
                If linha <> 0 Then
                    Dim CONTEUDO As String

                    CONTEUDO = conteudo_linha(TextBox1, linha + 1)

                    Dim CONT2 As String
                    CONT2 = conteudo_linha_apostexto(CONTEUDO, "AUTO:")
                    CONT2 = my_trim(CONT2)

                    CONTEUDO = conteudo_linha_enquanto_cadeia(CONT2, "0123456789.,")
                    If IsNumeric(CONTEUDO) Then
                        .Item("descontocorretor") = my_trim(CONTEUDO)
                    End If
                End If

                .Item("premiorebradesco") = 0
                linha = verifica_linha_texto(TextBox1, "Prêmio Residencial:")
                If linha <> 0 Then
                    Dim CONTEUDO As String

                    CONTEUDO = conteudo_linha(TextBox1, linha)

                    Dim CONT2 As String
                    CONT2 = conteudo_linha_apostexto(CONTEUDO, "Residencial:")
                    CONT2 = my_trim(CONT2)

                    CONTEUDO = conteudo_linha_enquanto_cadeia(CONT2, "0123456789.,")
                    If IsNumeric(CONTEUDO) Then
                        .Item("premiorebradesco") = my_trim(CONTEUDO)
                    End If
                End If

                ' The default is "T", replaced by the first character of the value after "Tipo de
                ' Cliente:" when that value is not empty.
                .Item("tipoclientebradesco") = "T"
                linha = verifica_linha_texto(TextBox1, "Tipo de Cliente:")
                If linha <> 0 Then
                    Dim CONTEUDO As String

                    CONTEUDO = conteudo_linha(TextBox1, linha)

                    Dim CONT2 As String
                    CONT2 = conteudo_linha_apostexto(CONTEUDO, "Tipo de Cliente:")
                    CONT2 = my_trim(CONT2)
                    If CONT2 <> "" Then
                        .Item("tipoclientebradesco") = Mid(CONT2, 1, 1)
                    End If

                End If


            End With

            ' Only the premiums table has its changes accepted; the header and installment rows
            ' stay in their added state.
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True

            Return True
        Catch ex As Exception
            ' The exception is swallowed, so callers only see False, with no message.
            Return False
        End Try

    End Function

#End Region



End Class
