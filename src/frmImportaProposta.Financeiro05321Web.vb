' Reads an insurance proposal held as plain text in TextBox1 and fills three tables of
' dsImportaMemoria: one header row in cab_parcelas, one row per installment in parcelas, and one
' row in premios. Fixed labels are searched in the text, and values are read at fixed line offsets
' from them. The installment heading gives the product code and installment count, and the product
' then decides the payment form, due dates and bank or card fields of each installment. The
' variable linha_inicial is reused as the anchor for every search, so each block depends on the
' value the block before it left. On success stImporta.confirma is set and True is returned; any
' exception returns False.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs top to bottom with no early exits. The whole body sits inside one Try, so a bad cast, a
    ''' failed late-bound comparison or a row index that does not exist ends the import with False
    ''' instead of an exception.
    ''' </summary>
    Public Function carregar_financeiro_05321_web() As Boolean

        Try

            Dim I As Integer
            Dim linha_inicial As Integer
            Dim linha_parcelas As Integer
            Dim i_linha As Integer
            Dim teste_linha As String
            Dim bloco1 As String
            Dim dia As Date
            Dim produto As String
            Dim percentual_iof As Single

            ' This percentage is used only on the product "97" path, where net premium and IOF are
            ' calculated instead of read from the text.
            percentual_iof = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wl_iof As Single
            Dim wl_adicional As Single
            Dim premio_total As Single
            Dim iof As Single
            Dim premioliquido As Single
            ' Set when the first "RESIDENCIAL SIMPLIFICADO" line is not the combined auto and
            ' residential text. The installment, policy cost and net premium searches then use the
            ' second occurrence of their label instead of the first.
            Dim wc_primeira_linha As Boolean
            wc_primeira_linha = False
            ' Starts as 1 and becomes 2 when the alternative installment heading is the one found.
            ' Later it is overwritten and reused as a Mid start column for products "11" and "53".
            Dim wc_caixa_linha As Integer
            wc_caixa_linha = 1
            wl_iof = 0
            wl_adicional = 0
            premio_total = 0
            iof = 0
            premioliquido = 0

            ' A result of 0 is treated as not found throughout, so a real match is always a
            ' nonzero line number.
            linha_inicial = verifica_linha_texto(TextBox1, "RESIDENCIAL SIMPLIFICADO")
            If linha_inicial <> 0 Then
                teste_linha = conteudo_linha(TextBox1, linha_inicial)
                If verificar_texto_existe_string(teste_linha, "Auto + Residencial Simplificado") = False Then
                    wc_primeira_linha = True
                End If
            End If

            ' The header row is always addressed as row 0, so the values written here are the ones
            ' read later only if cab_parcelas starts empty. The defaults are movement type 1 with
            ' one installment, and parsing below may overwrite both.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows.Item(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
            End With
            ' This default product stays in place only when neither installment heading is found.
            produto = "11"
            linha_inicial = verifica_linha_texto(TextBox1, "VALOR DAS PARCELAS")
            If linha_inicial = 0 Then
                ' This is the fallback heading. Recording 2 makes the second-occurrence search
                ' below look for the same text that was found here.
                linha_inicial = verifica_linha_texto(TextBox1, "VALORES EM REAIS PARCELAS")
                wc_caixa_linha = 2
            End If

            If linha_inicial <> 0 Then
                ' If no second occurrence exists after the first, the first heading is kept as the
                ' anchor.
                If wc_primeira_linha = True Then
                    If wc_caixa_linha = 1 Then
                        i_linha = verifica_linha_texto_apartirdalinha(TextBox1, "VALOR DAS PARCELAS", linha_inicial + 1)
                    Else
                        i_linha = verifica_linha_texto_apartirdalinha(TextBox1, "VALORES EM REAIS PARCELAS", linha_inicial + 1)
                    End If

                    If i_linha <> 0 Then
                        linha_inicial = i_linha
                    End If
                End If
                ' The line two below the heading has two layouts. If its first block is numeric,
                ' that block is the product code and the leading digits of the second block are
                ' the installment count. If it is not, the first block supplies the count and the
                ' product becomes "81".
                teste_linha = conteudo_linha(TextBox1, linha_inicial + 2)
                bloco1 = bloco_da_linha(teste_linha, 1)
                If IsNumeric(bloco1) = True Then
                    produto = bloco1
                    bloco1 = bloco_da_linha(teste_linha, 2)
                    bloco1 = conteudo_linha_enquanto_cadeia(bloco1, "0123456789")
                    If IsNumeric(bloco1) = True Then
                        dsImportaMemoria.cab_parcelas.Rows.Item(0)("qtdparcelas") = bloco1
                    End If
                Else
                    bloco1 = conteudo_linha_enquanto_cadeia(bloco1, "0123456789")
                    If IsNumeric(bloco1) = True Then
                        dsImportaMemoria.cab_parcelas.Rows.Item(0)("qtdparcelas") = bloco1
                    End If
                    ' Assigning the number 81 to the String variable stores "81", which the Select
                    ' Case below matches.
                    produto = 81
                End If
            End If

            ' The "Parcela Tipo" table header is the base line for the per-installment rows that
            ' products "11" and "53" read. When it is missing, the line two below the installment
            ' anchor is used instead.
            i_linha = verifica_linha_texto(TextBox1, "Parcela Tipo")
            If i_linha = 0 Then
                i_linha = linha_inicial + 2
            End If

            teste_linha = conteudo_linha(TextBox1, linha_inicial + 2)
            bloco1 = ultimo_bloco(teste_linha)
            If IsNumeric(bloco1) = False Then
                linha_inicial = linha_inicial + 1
                teste_linha = conteudo_linha(TextBox1, linha_inicial + 2)
                bloco1 = ultimo_bloco(teste_linha)
                If IsNumeric(bloco1) = False Then
                    linha_inicial = linha_inicial + 1
                End If
            End If

            ' Scans 21 lines, offsets 0 to 20, for a line that is exactly "I.O.F." after trimming,
            ' and takes the last block of the next line. The loop stops at the first numeric value
            ' found; if there is none, iof stays 0.
            For I = 0 To 20
                teste_linha = conteudo_linha(TextBox1, linha_inicial + I)
                teste_linha = my_trim(teste_linha)
                If teste_linha = "I.O.F." Then
                    teste_linha = conteudo_linha(TextBox1, linha_inicial + I + 1)
                    teste_linha = my_trim(teste_linha)
                    teste_linha = ultimo_bloco(teste_linha)
                    If IsNumeric(teste_linha) = True Then
                        iof = teste_linha
                        Exit For
                    End If
                End If
            Next

            ' With one installment, the value read after "I.O.F." becomes the first installment's
            ' value. Otherwise the last number on the line two below the anchor is given to the
            ' first installment and to every later one alike.
            If dsImportaMemoria.cab_parcelas.Rows.Item(0)("qtdparcelas") = 1 Then
                If wl_adicional < 0 Then
                    wl_adicional = wl_adicional * -1
                End If
                premio_total = iof
                wl_iof = 0
            Else
                teste_linha = conteudo_linha(TextBox1, linha_inicial + 2)
                teste_linha = my_trim(teste_linha)
                teste_linha = ultimo_bloco(teste_linha)
                If IsNumeric(teste_linha) = True Then
                    premio_total = teste_linha
                    wl_iof = teste_linha
                End If

            End If

            ' The bound is evaluated once, so the count read from the header decides how many rows
            ' are added. A count of 0 adds none.
            For I = 1 To dsImportaMemoria.cab_parcelas.Rows.Item(0).Item("qtdparcelas")

                dsImportaMemoria.parcelas.Rows.Add()
                ' The row is addressed as Count - 1 so each new row is appended after any rows
                ' already in parcelas.
                With dsImportaMemoria.parcelas.Rows.Item(dsImportaMemoria.parcelas.Rows.Count - 1)

                    If I = 1 Then
                        .Item("valor") = premio_total
                    Else
                        .Item("valor") = wl_iof
                    End If

                    ' Product codes are compared as strings. Codes not listed fall to Case Else,
                    ' which sets only payment form 3.
                    Select Case produto
                        Case "97"
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5
                            .Item("ncartao") = ""
                            .Item("validadecartao") = ""
                        Case "11"

                            .Item("id_formapag") = 3
                            ' A due date is read only when the base line really starts with
                            ' "Parcela". Otherwise installments of this product get no due date.
                            If linha_inicial <> 0 Then
                                teste_linha = conteudo_linha(TextBox1, i_linha)
                                teste_linha = my_trim(teste_linha)
                                If Mid(teste_linha, 1, 7) = "Parcela" Then
                                    teste_linha = conteudo_linha(TextBox1, i_linha + I)
                                    teste_linha = my_trim(teste_linha)
                                    ' The date is ten characters long, and its start column
                                    ' depends on the width of the installment number. Installment
                                    ' 3 gives a trimmed line starting "3 ", so the date is read
                                    ' from column 10. Installment 12 starts "12", so it is read
                                    ' from column 11.
                                    If Mid(teste_linha, 2, 1) = " " Then
                                        wc_caixa_linha = 10
                                    Else
                                        wc_caixa_linha = 11
                                    End If

                                    teste_linha = Mid(teste_linha, wc_caixa_linha, 10)
                                    If IsDate(teste_linha) Then
                                        .Item("vencimento") = teste_linha
                                    End If
                                End If
                            End If
                        Case "51"

                            ' Only the first installment takes its bank data from the text. Each
                            ' later installment gets form 3 and a due date I - 1 months after
                            ' today.
                            If I = 1 Then
                                .Item("id_formapag") = 1
                                ' This overwrites linha_inicial, so linha_parcelas in the premium
                                ' section holds this label line rather than the installment
                                ' anchor.
                                linha_inicial = verifica_linha_texto(TextBox1, "Tipo Banco Agência Conta")
                                If linha_inicial <> 0 Then
                                    teste_linha = conteudo_linha(TextBox1, linha_inicial + 1)
                                    teste_linha = my_trim(teste_linha)
                                    ' On the line after the bank header, block 2 is the bank code
                                    ' (kept only if numeric) and block 3 is the agency. The rest
                                    ' after the agency text is then parsed from the right.
                                    bloco1 = bloco_da_linha(teste_linha, 2)
                                    If IsNumeric(bloco1) = True Then
                                        .Item("codbanco") = bloco1
                                    End If
                                    bloco1 = bloco_da_linha(teste_linha, 3)
                                    .Item("agencia") = bloco1
                                    teste_linha = conteudo_linha_apostexto(teste_linha, bloco1)
                                    bloco1 = ultimo_bloco(teste_linha)
                                    bloco1 = Trim(bloco1)
                                    ' A length of 14 matches a formatted CPF such as
                                    ' 000.000.000-00 and is marked as person "F". Any other
                                    ' length, including a formatted CNPJ, is marked "J".
                                    If Len(bloco1) = 14 Then
                                        .Item("pessoa") = "F"
                                        .Item("cpfcnpj") = bloco1
                                    Else
                                        .Item("pessoa") = "J"
                                        .Item("cpfcnpj") = bloco1
                                    End If
                                    ' With the document removed, the first block is the account
                                    ' and the last block the check digit. "12345 6" gives
                                    ' "12345-6", while a single block such as "123456" compares
                                    ' equal to itself and is stored alone.
                                    teste_linha = tirar_ultimo_bloco(teste_linha)
                                    teste_linha = Trim(teste_linha)
                                    bloco1 = bloco_da_linha(teste_linha, 1)
                                    teste_linha = ultimo_bloco(teste_linha)
                                    bloco1 = Trim(bloco1)
                                    teste_linha = Trim(teste_linha)
                                    If teste_linha <> bloco1 Then
                                        .Item("conta") = bloco1 & "-" & teste_linha
                                    Else
                                        .Item("conta") = teste_linha
                                    End If
                                    .Item("vencimento") = Today.AddMonths(I - 1)
                                End If
                            Else
                                .Item("id_formapag") = 3
                                .Item("vencimento") = Today.AddMonths(I - 1)
                            End If

                        Case "52"

                            ' Every installment of this product gets form 1 and the same bank
                            ' fields, because the same label line is found again on each pass.
                            ' Only the due date differs, stepping one month per installment.
                            .Item("id_formapag") = 1
                            linha_inicial = verifica_linha_texto(TextBox1, "Tipo Banco Agência Conta")
                            If linha_inicial <> 0 Then
                                teste_linha = conteudo_linha(TextBox1, linha_inicial + 1)
                                teste_linha = my_trim(teste_linha)
                                bloco1 = bloco_da_linha(teste_linha, 2)
                                If IsNumeric(bloco1) = True Then
                                    .Item("codbanco") = bloco1
                                End If
                                bloco1 = bloco_da_linha(teste_linha, 3)
                                .Item("agencia") = bloco1
                                teste_linha = conteudo_linha_apostexto(teste_linha, bloco1)
                                bloco1 = ultimo_bloco(teste_linha)
                                bloco1 = Trim(bloco1)
                                If Len(bloco1) = 14 Then
                                    .Item("pessoa") = "F"
                                    .Item("cpfcnpj") = bloco1
                                Else
                                    .Item("pessoa") = "J"
                                    .Item("cpfcnpj") = bloco1
                                End If
                                teste_linha = tirar_ultimo_bloco(teste_linha)
                                teste_linha = Trim(teste_linha)
                                bloco1 = bloco_da_linha(teste_linha, 1)
                                teste_linha = ultimo_bloco(teste_linha)
                                bloco1 = Trim(bloco1)
                                teste_linha = Trim(teste_linha)
                                If teste_linha <> bloco1 Then
                                    .Item("conta") = bloco1 & "-" & teste_linha
                                Else
                                    .Item("conta") = teste_linha
                                End If
                                .Item("vencimento") = Today.AddMonths(I - 1)
                            End If

                        Case "53"

                            ' The first installment uses form 2 and is due today. Later
                            ' installments use form 1 and read line i_linha + I - 1, so
                            ' installment 2 reads the line directly below the base line.
                            If I = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 1
                            End If
                            If I = 1 Then
                                .Item("vencimento") = Today
                            Else
                                teste_linha = conteudo_linha(TextBox1, i_linha + I - 1)
                                teste_linha = my_trim(teste_linha)
                                ' Same width rule as product "11" but for a different layout: the
                                ' date starts at column 7 after a one-digit installment number and
                                ' at column 8 after a two-digit one.
                                If Mid(teste_linha, 2, 1) = " " Then
                                    wc_caixa_linha = 7
                                Else
                                    wc_caixa_linha = 8
                                End If
                                bloco1 = Mid(teste_linha, wc_caixa_linha, 10)
                                If IsDate(bloco1) Then
                                    .Item("vencimento") = bloco1
                                End If
                                ' Bank fields are copied from the wc_ values only when
                                ' extrair_dados_conta_05886 returns True for this installment
                                ' line.
                                If extrair_dados_conta_05886(teste_linha) Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If

                        Case "62"

                            .Item("id_formapag") = 5
                            ' The card number is whatever follows the fixed text "485005500" on
                            ' the first line containing it. If that text is absent, no card fields
                            ' are set.
                            i_linha = verifica_linha_texto(TextBox1, "485005500")
                            If i_linha <> 0 Then
                                teste_linha = conteudo_linha(TextBox1, i_linha)
                                teste_linha = my_trim(teste_linha)
                                bloco1 = conteudo_linha_apostexto(teste_linha, "485005500")
                                ' The first digit picks the brand code and the grouping. A number
                                ' starting with "3" keeps 15 digits as 4.6.5. Numbers starting
                                ' with "4" or "5" keep 16 digits, so "4111222233334444" becomes
                                ' "4111.2222.3333.4444". Any other first digit leaves the brand
                                ' unset and stores the rest of the line unchanged.
                                Select Case Mid(bloco1, 1, 1)
                                    Case "3"
                                        .Item("codbandeira") = 3
                                        bloco1 = Mid(bloco1, 1, 15)
                                        bloco1 = Mid(bloco1, 1, 4) & "." & Mid(bloco1, 5, 6) & "." & Mid(bloco1, 11, 5)
                                    Case "4"
                                        .Item("codbandeira") = 1
                                        bloco1 = Mid(bloco1, 1, 16)
                                        bloco1 = Mid(bloco1, 1, 4) & "." & Mid(bloco1, 5, 4) & "." & Mid(bloco1, 9, 4) & "." & Mid(bloco1, 13, 4)
                                    Case "5"
                                        .Item("codbandeira") = 2
                                        bloco1 = Mid(bloco1, 1, 16)
                                        bloco1 = Mid(bloco1, 1, 4) & "." & Mid(bloco1, 5, 4) & "." & Mid(bloco1, 9, 4) & "." & Mid(bloco1, 13, 4)
                                End Select
                                .Item("ncartao") = bloco1
                                .Item("validadecartao") = ""
                            End If

                        Case "81"
                            ' No due date or bank data is set for this product, only the payment
                            ' form.
                            If I = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 3
                            End If
                        Case "25"
                            If I = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 3
                            End If
                            ' The first date is read from the line six below the anchor after two
                            ' passes of the right-to-left digit and slash filter. Each installment
                            ' falls due I - 1 months after it.
                            teste_linha = conteudo_linha(TextBox1, linha_inicial + 6)
                            teste_linha = my_trim(teste_linha)
                            teste_linha = conteudo_linha_enquanto_cadeia_inverso(teste_linha, "0123456789/")
                            teste_linha = conteudo_linha_enquanto_cadeia_inverso(teste_linha, "0123456789/")
                            If IsDate(teste_linha) Then
                                dia = teste_linha
                                .Item("vencimento") = dia.AddMonths(I - 1)
                            End If
                        Case "21"
                            .Item("id_formapag") = 6
                            ' Every installment rewrites the header's movement type, so the value
                            ' of the last installment decides it: 3 when that value is 0,
                            ' otherwise 2.
                            If .Item("valor") = 0 Then
                                dsImportaMemoria.cab_parcelas.Rows.Item(0)("tipomovimento") = 3
                            Else
                                dsImportaMemoria.cab_parcelas.Rows.Item(0)("tipomovimento") = 2
                            End If
                        Case Else
                            .Item("id_formapag") = 3
                    End Select

                End With

            Next


            '*****************************PREMIOS****************************************************
            Dim wc_nconta_administrador As Integer
            wc_nconta_administrador = 1
            ' Premium figures go into a single row 0. Each figure is first reset to 0 and is
            ' replaced only by a numeric value that is not "0,00".
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows.Item(0)

                .Item("adicional") = 0
                ' This keeps the anchor before it is reused below. Only the product "97" interest
                ' path reads it.
                linha_parcelas = linha_inicial


                ' Interest is first taken from the second-to-last block of the line after the
                ' label. The number after "Juros" on the label line itself is then checked and, if
                ' numeric and not "0,00", overrides it.
                linha_inicial = verifica_linha_texto(TextBox1, "Demais Parcelas Juros")
                If linha_inicial <> 0 Then
                    teste_linha = conteudo_linha(TextBox1, linha_inicial + 1)
                    teste_linha = my_trim(teste_linha)
                    teste_linha = tirar_ultimo_bloco(teste_linha)
                    teste_linha = ultimo_bloco(teste_linha)
                    If teste_linha <> "0,00" Then
                        If IsNumeric(teste_linha) = True Then
                            .Item("adicional") = my_trim(teste_linha)
                        End If
                    End If

                    bloco1 = conteudo_linha(TextBox1, linha_inicial)
                    teste_linha = my_trim(conteudo_linha_apostexto(bloco1, "Juros"))

                    If teste_linha <> "0,00" Then
                        If IsNumeric(teste_linha) = True Then
                            .Item("adicional") = my_trim(teste_linha)
                        End If
                    End If
                Else    'analisar se é 97 seguro Auto
                    ' Without the "Demais Parcelas Juros" label, product "97" reads interest from
                    ' the installment line two below linha_parcelas, and all other products look
                    ' for "Juros Prêmio Total".
                    If produto = "97" Then
                        teste_linha = conteudo_linha(TextBox1, linha_parcelas + 2)
                        teste_linha = my_trim(teste_linha)
                        teste_linha = tirar_ultimo_bloco(teste_linha)
                        teste_linha = ultimo_bloco(teste_linha)
                        If teste_linha <> "0,00" Then
                            If IsNumeric(teste_linha) = True Then
                                .Item("adicional") = my_trim(teste_linha)
                            End If
                        End If
                    Else
                        linha_inicial = verifica_linha_texto(TextBox1, "Juros Prêmio Total")
                        If linha_inicial <> 0 Then
                            teste_linha = conteudo_linha(TextBox1, linha_inicial + 1)
                            teste_linha = my_trim(teste_linha)
                            teste_linha = tirar_ultimo_bloco(teste_linha)
                            teste_linha = ultimo_bloco(teste_linha)
                            If teste_linha <> "0,00" Then
                                If IsNumeric(teste_linha) = True Then
                                    .Item("adicional") = my_trim(teste_linha)
                                End If
                            End If
                        End If
                    End If

                End If
                Dim wc_caixa_premio As Integer
                ' The offset from each premium label to its value is 8 only when the policy cost
                ' label is missing. Otherwise it is fixed from the line nine below that label and
                ' then reused for net premium and IOF.
                wc_caixa_premio = 8
                .Item("custoapolice") = 0
                linha_inicial = verifica_linha_texto(TextBox1, "Custo de Apólice")
                If linha_inicial <> 0 Then
                    If wc_primeira_linha = True Then
                        i_linha = verifica_linha_texto_apartirdalinha(TextBox1, "Custo de Apólice", linha_inicial + 1)
                        If i_linha <> 0 Then
                            linha_inicial = i_linha
                        End If
                    End If
                    teste_linha = my_trim(conteudo_linha(TextBox1, linha_inicial + 9))
                    ' If the line at offset 9 starts with "R$" or is numeric, the values sit nine
                    ' lines below their labels; otherwise seven.
                    If Mid(teste_linha, 1, 2) = "R$" Then
                        wc_caixa_premio = 9
                    Else
                        If IsNumeric(teste_linha) = True Then
                            wc_caixa_premio = 9
                        Else
                            wc_caixa_premio = 7
                        End If
                    End If

                    teste_linha = my_trim(conteudo_linha(TextBox1, linha_inicial + wc_caixa_premio))
                    teste_linha = tirar_cifrao(teste_linha)
                    If teste_linha <> "0,00" Then
                        If IsNumeric(teste_linha) = True Then
                            .Item("custoapolice") = my_trim(teste_linha)
                        End If
                    End If
                End If

                .Item("premioliquido") = 0
                linha_inicial = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If linha_inicial <> 0 Then
                    If wc_primeira_linha = True Then
                        i_linha = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido Total", linha_inicial + 1)
                        If i_linha <> 0 Then
                            linha_inicial = i_linha
                        End If
                    End If

                    teste_linha = my_trim(conteudo_linha(TextBox1, linha_inicial + wc_caixa_premio))
                    teste_linha = tirar_cifrao(teste_linha)
                    If teste_linha <> "0,00" Then
                        If IsNumeric(teste_linha) = True Then
                            .Item("premioliquido") = my_trim(teste_linha)
                        End If
                    End If
                End If

                ' For product "97" the net premium read above is replaced by a calculated one.
                ' Take the "I.O.F." figure 1000, policy cost 50, no interest and a 10 percent
                ' rate. Removing cost plus its tax gives 1000 - 55 = 945, and 945 / 1.1 rounds to
                ' 859.09.
                If produto = "97" Then
                    premioliquido = iof
                    premioliquido = premioliquido - (.Item("custoapolice") + (.Item("custoapolice") * percentual_iof / 100))
                    If .Item("adicional") <> 0 Then
                        premioliquido = premioliquido - (.Item("adicional") + (.Item("adicional") * percentual_iof / 100))
                    End If
                    premioliquido = premioliquido / (1 + (percentual_iof / 100))
                    .Item("premioliquido") = Math.Round(premioliquido, 2)
                End If

                .Item("iof") = 0
                If produto = "97" Then
                    ' Continuing that example, IOF is (859.09 + 50 + 0) * 10 / 100 = 90.909.
                    ' Unlike the net premium, this value is not rounded.
                    .Item("iof") = ((.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * percentual_iof) / 100
                Else
                    ' Other products read the value at the shared offset below the first "I.O.F."
                    ' line, without the second-occurrence step used for the other labels.
                    linha_inicial = verifica_linha_texto(TextBox1, "I.O.F.")
                    If linha_inicial <> 0 Then
                        teste_linha = my_trim(conteudo_linha(TextBox1, linha_inicial + wc_caixa_premio))
                        teste_linha = tirar_cifrao(teste_linha)
                        If teste_linha <> "0,00" Then
                            If IsNumeric(teste_linha) = True Then
                                .Item("iof") = my_trim(teste_linha)
                            End If
                        End If
                    End If
                End If

                .Item("descontocorretor") = 0
                linha_inicial = verifica_linha_texto(TextBox1, "Desconto Emissão Especial")
                If linha_inicial <> 0 Then
                    teste_linha = conteudo_linha(TextBox1, linha_inicial)
                    bloco1 = conteudo_linha_apostexto(teste_linha, "Desconto Emissão Especial")
                    bloco1 = my_trim(bloco1)
                    ' Only digits, dots and commas are kept from the text after the label before
                    ' the numeric check.
                    teste_linha = conteudo_string_caracteres_validos(bloco1, "0123456789.,")
                    If IsNumeric(teste_linha) = True Then
                        .Item("descontocorretor") = my_trim(teste_linha)
                    End If
                End If

            End With
            ' Only premios is committed here. The header and installment rows remain in the Added
            ' state for whatever reads them next.
            dsImportaMemoria.premios.AcceptChanges()

            ' The confirmation flag is set only on this success path.
            stImporta.confirma = True

            Return True

        Catch ex As Exception

            ' Rows added before the failure stay in the tables, and confirma is left as it was.
            Return False

        End Try

    End Function
End Class
