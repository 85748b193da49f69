' Parses a proposal held as plain text in TextBox1 into the in-memory dataset dsImportaMemoria: a
' payment header row (cab_parcelas), one row per installment (parcelas) and one premium row
' (premios). carregar_financeiro_05886 first calls verifica_proposta_nova_portoseguro_windows to
' choose between two text layouts. It then finds labelled lines with verifica_linha_texto and
' reads values at fixed line offsets and block positions relative to them. For several payment
' codes, each installment line goes to extrair_dados_conta_05886, which fills shared form fields
' (bank, agency, account, person type, and a CPF/CNPJ padded by completa_cpfcnpj) that the caller
' then copies into the row.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after filling the header, installment and premium tables, and False if any step
    ''' throws. Rows added before the exception are not removed. Most values are read by finding a
    ''' label line and stepping a fixed number of lines from it, so a change in the text layout
    ''' shifts every offset below.
    ''' </summary>
    Function carregar_financeiro_05886() As Boolean

        Try

            Dim wi_linha1, wi_linha2 As Integer
            Dim wi_linha3 As Integer
            Dim wi_coluna1, wi_coluna2 As Integer

            Dim linhalida As String
            Dim blococorrente As String
            Dim datalida As Date

            Dim wc_formapag As String = ""

            Dim wn_cupomdesconto As Single

            ' The default IOF rate comes from another form. It is used only when IOF has to be
            ' computed for payment code "97" in the older layout.
            Dim wn_iofpadrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wc_totalparce As Single = 0
            Dim wc_premioliqparce As Single = 0

            Dim wn_valorprimeiraparce As Single
            Dim wn_sumtotalparce As Single

            Dim wi_tiporow As Integer

            ' This flag picks the layout for the whole method. Every later read branches on it,
            ' and the two branches use different labels and offsets.
            Dim wc_verifica_modelo_windows As Boolean = False
            If verifica_proposta_nova_portoseguro_windows() Then
                wc_verifica_modelo_windows = True
            End If

            ' The header is always addressed as Rows(0), so cab_parcelas must be empty on entry.
            ' Otherwise the values would land on an older row. The defaults are movement type 1
            ' and one installment.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1

                ' verifica_linha_texto returns 0 when the label is missing. Each "If wi_linha1"
                ' therefore means "label found", because a nonzero Integer counts as True.
                wi_linha1 = verifica_linha_texto(Me.TextBox1, "VALOR DAS PARCELAS")
                ' Without the label, wc_formapag stays empty, so every installment falls to Case
                ' Else (form 3) and the count stays 1.
                If wi_linha1 Then
                    wc_formapag = "11"
                    If wc_verifica_modelo_windows Then
                        ' In the newer layout, the second line below the label holds the payment
                        ' code in block 1 and the count in block 2. A count text of "A" is treated
                        ' as a single installment.
                        linhalida = conteudo_linha(Me.TextBox1, wi_linha1 + 2)
                        blococorrente = bloco_da_linha(linhalida, 2)
                        If blococorrente = "A" Then
                            .Item("qtdparcelas") = 1
                        Else
                            ' A non-numeric count other than "A" is stored as is. CInt in the
                            ' installment loop then throws, and the method returns False.
                            .Item("qtdparcelas") = blococorrente
                        End If
                        blococorrente = bloco_da_linha(linhalida, 1)
                        If IsNumeric(blococorrente) Then
                            wc_formapag = blococorrente
                        End If
                    Else
                        ' In the older layout, the count is six lines below the label and the
                        ' payment code is four lines below. The count text is reduced with a
                        ' digit-and-A character set; if the result is not numeric, the count stays
                        ' 1.
                        linhalida = conteudo_linha(Me.TextBox1, wi_linha1 + 6)
                        linhalida = conteudo_linha_enquanto_cadeia(linhalida, "0123456789A")
                        If IsNumeric(linhalida) Then
                            .Item("qtdparcelas") = linhalida
                        End If
                        If wi_linha1 Then
                            wc_formapag = conteudo_linha(Me.TextBox1, wi_linha1 + 4)
                            wc_formapag = conteudo_linha_enquanto_cadeia(wc_formapag, "0123456789")
                        End If
                    End If

                End If
            End With
            ' The "VALOR DAS PARCELAS" line is kept, because wi_linha1 is overwritten below.
            Dim wi_valorparcelas As Integer = wi_linha1

            wi_linha2 = verifica_linha_texto(Me.TextBox1, "Parcela Tipo")
            If wi_linha2 = 0 Then
                wi_linha2 = wi_linha1 + 7
            End If

            wn_valorprimeiraparce = 0
            wn_sumtotalparce = 0

            ' In the newer layout, all amounts come from the "1ª Parcela" block. The block's next
            ' line gives the first installment, and three lines down gives the value for each
            ' later installment. The second value is read only when the count is not 1. Both
            ' labels are tried because the text may carry "1a" instead of "1ª". In the older
            ' layout, wi_linha1 keeps pointing at "VALOR DAS PARCELAS".
            If wc_verifica_modelo_windows = True Then
                wi_linha1 = verifica_linha_texto(Me.TextBox1, "1ª Parcela")
                If wi_linha1 = 0 Then
                    wi_linha1 = verifica_linha_texto(Me.TextBox1, "1a Parcela")
                End If
                If wi_linha1 Then
                    linhalida = conteudo_linha(Me.TextBox1, wi_linha1 + 1)
                    linhalida = bloco_da_linha(linhalida, 1)
                    If IsNumeric(linhalida) Then
                        wn_valorprimeiraparce = linhalida
                    End If
                    If dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") <> 1 Then
                        linhalida = conteudo_linha(Me.TextBox1, wi_linha1 + 3)
                        linhalida = bloco_da_linha(linhalida, 1)
                        If IsNumeric(linhalida) Then
                            wn_sumtotalparce = linhalida
                        End If
                    End If
                End If
            End If

            ' One parcelas row is appended per installment, and each is edited as the last row of
            ' the table. wi_linha3 is the 1-based installment number, and several branches use it
            ' as a line offset below wi_linha2.
            For wi_linha3 = 1 To CInt(dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas"))
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count() - 1)
                    If wc_verifica_modelo_windows = True Then
                        If wi_linha3 = 1 Then
                            .Item("valor") = wn_valorprimeiraparce
                        Else
                            .Item("valor") = wn_sumtotalparce
                        End If
                    Else
                        ' In the older layout, all amounts sit on the line two below "VALOR DAS
                        ' PARCELAS". A minus sign is allowed only for code "21". Installment 1
                        ' takes the first number on that line. Every later installment takes the
                        ' number that follows it, so installments 2..n all get the same value.
                        If wi_linha1 Then
                            linhalida = conteudo_linha(Me.TextBox1, wi_linha1 + 2)
                            linhalida = my_trim(linhalida)
                            If wc_formapag = "21" Then
                                blococorrente = conteudo_linha_enquanto_cadeia(linhalida, "-0123456789.,")
                            Else
                                blococorrente = conteudo_linha_enquanto_cadeia(linhalida, "0123456789.,")
                            End If

                            If wi_linha3 <> 1 Then
                                blococorrente = conteudo_linha_apostexto(linhalida, blococorrente)
                                blococorrente = my_trim(blococorrente)
                                blococorrente = conteudo_linha_enquanto_cadeia(blococorrente, "0123456789.,")
                            End If

                            If IsNumeric(blococorrente) Then
                                ' A negative amount keeps everything but its first character,
                                ' which drops the minus sign. For example, "-150,00" is stored as
                                ' "150,00".
                                If Val(blococorrente) < 0 Then
                                    wi_coluna2 = Len(my_trim(blococorrente)) - 1
                                    .Item("valor") = Mid(blococorrente, 2, wi_coluna2)
                                Else
                                    .Item("valor") = blococorrente
                                End If
                                wc_totalparce = wc_totalparce + .Item("valor")
                            End If
                        End If
                    End If

                    ' The payment code read from the text selects the form code (id_formapag) and
                    ' which extra fields come from the installment's own line at wi_linha2 +
                    ' wi_linha3. Codes not listed here fall to form 3.
                    Select Case wc_formapag
                        ' The card number is block 3 of the installment line, and a lone "." means
                        ' no card is given. For validity, characters 1–3 and 6–7 of the text after
                        ' "Val:" are kept, so a value shaped MM/YYYY becomes MM/YY.
                        Case "97"
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5
                            If wi_linha1 Then
                                linhalida = conteudo_linha(Me.TextBox1, wi_linha2 + wi_linha3)
                                linhalida = my_trim(linhalida)
                                blococorrente = bloco_da_linha(linhalida, 3)
                                blococorrente = my_trim(blococorrente)
                                If blococorrente <> "." Then
                                    .Item("ncartao") = blococorrente
                                    blococorrente = conteudo_linha_apostexto(linhalida, "Val:")
                                    blococorrente = Mid(blococorrente, 1, 3) & Mid(blococorrente, 6, 2)
                                    .Item("validadecartao") = blococorrente
                                End If
                            End If
                        Case "11"
                            .Item("id_formapag") = 2
                            If wi_linha1 Then
                                linhalida = conteudo_linha(Me.TextBox1, wi_linha2)
                                linhalida = my_trim(linhalida)
                                ' A due date is read only when the wi_linha2 line really starts
                                ' with "Parcela", which excludes the fallback offset. The date
                                ' starts at column 10 when the installment number has one digit
                                ' (second character is a space), and at column 11 when it has two
                                ' digits. For example, "1 ..." gives column 10 and "10 ..." gives
                                ' column 11.
                                If Mid(linhalida, 1, 7) = "Parcela" Then
                                    linhalida = conteudo_linha(Me.TextBox1, wi_linha2 + wi_linha3)
                                    linhalida = my_trim(linhalida)
                                    If Mid(linhalida, 2, 1) = " " Then
                                        wi_coluna1 = 10
                                    Else
                                        wi_coluna1 = 11
                                    End If
                                    linhalida = Mid(linhalida, wi_coluna1, 10)
                                    If IsDate(linhalida) Then
                                        .Item("vencimento") = linhalida
                                    End If
                                End If
                            End If
                        ' Only installment 1 uses form 1 and gets a due date and bank data. The
                        ' later installments use form 3 and get neither. The date starts at column
                        ' 7 or 8, depending on whether the installment number has one digit or
                        ' two.
                        Case "51"
                            If wi_linha3 = 1 Then
                                .Item("id_formapag") = 1
                            Else
                                .Item("id_formapag") = 3
                            End If

                            If wi_linha3 = 1 Then
                                If wi_linha1 Then
                                    linhalida = conteudo_linha(Me.TextBox1, wi_linha2 + wi_linha3)
                                    linhalida = my_trim(linhalida)
                                    If Mid(linhalida, 2, 1) = " " Then
                                        wi_coluna1 = 7
                                    Else
                                        wi_coluna1 = 8
                                    End If
                                    blococorrente = Mid(linhalida, wi_coluna1, 10)
                                    If IsDate(blococorrente) Then
                                        .Item("vencimento") = blococorrente
                                    End If
                                    ' The account fields are copied only when parsing succeeds.
                                    ' They come from the shared fields that
                                    ' extrair_dados_conta_05886 has just overwritten, so nothing
                                    ' can run between the call and these assignments.
                                    If extrair_dados_conta_05886(linhalida) = True Then
                                        .Item("codbanco") = wc_banco
                                        .Item("agencia") = wc_agencia
                                        .Item("conta") = wc_conta
                                        .Item("pessoa") = wc_pessoa
                                        .Item("cpfcnpj") = wc_cpfcnpj
                                    End If

                                End If
                            End If
                        ' Every installment uses form 1 and gets its own due date and bank data,
                        ' read from its own line with the same column 7/8 rule as code "51".
                        Case "52"
                            .Item("id_formapag") = 1
                            If wi_linha1 Then
                                linhalida = conteudo_linha(Me.TextBox1, wi_linha2 + wi_linha3)
                                linhalida = my_trim(linhalida)
                                If Mid(linhalida, 2, 1) = " " Then
                                    wi_coluna1 = 7
                                Else
                                    wi_coluna1 = 8
                                End If
                                blococorrente = Mid(linhalida, wi_coluna1, 10)
                                If IsDate(blococorrente) Then
                                    .Item("vencimento") = blococorrente
                                End If
                                If extrair_dados_conta_05886(linhalida) = True Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If
                        ' Installment 1 uses form 2, with its date at a fixed column 10 and no
                        ' bank data. Later installments use form 1, with the date at column 7 or 8
                        ' and bank data from their own lines.
                        Case "53"
                            If wi_linha3 = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 1
                            End If

                            If wi_linha3 = 1 Then
                                linhalida = conteudo_linha(Me.TextBox1, wi_linha2 + wi_linha3)
                                linhalida = my_trim(linhalida)
                                linhalida = Mid(linhalida, 10, 10)
                                If IsDate(linhalida) Then
                                    .Item("vencimento") = linhalida
                                End If
                            Else
                                linhalida = conteudo_linha(Me.TextBox1, wi_linha2 + wi_linha3)
                                linhalida = my_trim(linhalida)
                                If Mid(linhalida, 2, 1) = " " Then
                                    wi_coluna1 = 7
                                Else
                                    wi_coluna1 = 8
                                End If
                                blococorrente = Mid(linhalida, wi_coluna1, 10)
                                If IsDate(blococorrente) Then
                                    .Item("vencimento") = blococorrente
                                End If

                                If extrair_dados_conta_05886(linhalida) = True Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If

                        Case "62"
                            .Item("id_formapag") = 5


                            If wi_linha1 Then
                                linhalida = conteudo_linha(Me.TextBox1, wi_linha2 + wi_linha3)
                                linhalida = my_trim(linhalida)
                                blococorrente = bloco_da_linha(linhalida, 3)
                                blococorrente = my_trim(blococorrente)
                                If blococorrente <> "." Then
                                    .Item("ncartao") = blococorrente
                                    ' The first digit of the card number picks codbandeira. Any
                                    ' other first digit leaves the field unset.
                                    Select Case Mid(blococorrente, 1, 1)
                                        Case "3"
                                            .Item("codbandeira") = 3
                                        Case "4"
                                            .Item("codbandeira") = 1
                                        Case "5"
                                            .Item("codbandeira") = 2
                                    End Select
                                    blococorrente = conteudo_linha_apostexto(linhalida, "Val:")
                                    blococorrente = Mid(blococorrente, 1, 3) & Mid(blococorrente, 6, 2)
                                    .Item("validadecartao") = blococorrente
                                End If
                            End If

                        ' Only the form codes differ between the first installment and the rest;
                        ' no date or bank data is read.
                        Case "81"
                            If wi_linha3 = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 3
                            End If

                        Case "25"
                            If wi_linha3 = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 3
                            End If

                            ' This offset is counted from the "VALOR DAS PARCELAS" line.
                            linhalida = conteudo_linha(Me.TextBox1, wi_valorparcelas + 6)
                            linhalida = my_trim(linhalida)
                            ' The date line is filtered twice with the digit-and-slash set. When
                            ' the result is a valid date, installment n is due n-1 months after
                            ' it. For example, installment 3 gets the read date plus two months.
                            linhalida = conteudo_linha_enquanto_cadeia_inverso(linhalida, "0123456789/")
                            linhalida = conteudo_linha_enquanto_cadeia_inverso(linhalida, "0123456789/")
                            If IsDate(linhalida) Then
                                datalida = linhalida
                                .Item("vencimento") = datalida.AddMonths(wi_linha3 - 1)
                            End If

                        Case "21"
                            .Item("id_formapag") = 6
                            ' The header movement type is rewritten on every pass, so the last
                            ' installment decides it. A zero value gives type 3, and anything else
                            ' gives type 2.
                            If .Item("valor") = 0 Then
                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 3
                            Else
                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2
                            End If
                        Case Else
                            .Item("id_formapag") = 3
                    End Select

                End With

            Next


            wi_tiporow = 1

            ' As with the header, the premium row is addressed as Rows(0), so premios is expected
            ' to be empty on entry.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                If wc_verifica_modelo_windows = True Then
                    wi_linha1 = verifica_linha_texto(Me.TextBox1, "Franquia:")
                    If wi_linha1 Then
                        ' In the newer layout, the net premium is the fourth line below
                        ' "Franquia:", with any minus sign dropped as for installments.
                        linhalida = conteudo_linha(Me.TextBox1, wi_linha1 + 4)
                        If IsNumeric(linhalida) Then
                            If Val(linhalida) < 0 Then
                                wi_coluna2 = Len(my_trim(linhalida)) - 1
                                .Item("premioliquido") = Mid(linhalida, 2, wi_coluna2)
                            Else
                                .Item("premioliquido") = my_trim(linhalida)
                            End If
                            ' For code "97", a percentage found after the discount label reduces
                            ' the net premium. For example, 1000 with 5 becomes 1000 × 95 / 100 =
                            ' 950.
                            If wc_formapag = "97" Then
                                wi_linha2 = verifica_linha_texto(Me.TextBox1, "108-Desconto Cartao Porto Visa")
                                If wi_linha2 Then
                                    linhalida = conteudo_linha(Me.TextBox1, wi_linha2)
                                    blococorrente = conteudo_linha_apostexto(linhalida, "108-Desconto Cartao Porto Visa")
                                    blococorrente = my_trim(blococorrente)
                                    linhalida = conteudo_string_caracteres_validos(blococorrente, "0123456789.,")
                                    If IsNumeric(linhalida) Then
                                        wn_cupomdesconto = my_trim(linhalida)
                                        .Item("premioliquido") = (.Item("premioliquido") * (100 - wn_cupomdesconto)) / 100
                                    End If
                                End If

                            End If
                        End If

                    End If

                    wi_linha1 = verifica_linha_texto(Me.TextBox1, "1ª Parcela")
                    If wi_linha1 = 0 Then
                        wi_linha1 = verifica_linha_texto(Me.TextBox1, "1a Parcela")
                    End If
                    If wi_linha1 Then
                        ' The surcharge is the last block of the line three below "1ª Parcela",
                        ' the same line that gave the later-installment value. Policy cost and IOF
                        ' are the first and second lines below the cash-total label.
                        blococorrente = conteudo_linha(Me.TextBox1, wi_linha1 + 3)
                        blococorrente = ultimo_bloco(blococorrente)
                        If IsNumeric(blococorrente) Then
                            .Item("adicional") = my_trim(blococorrente)
                        End If
                    End If

                    wi_linha1 = verifica_linha_texto(Me.TextBox1, "Prêmio Total À Vista")
                    If wi_linha1 Then
                        blococorrente = conteudo_linha(Me.TextBox1, wi_linha1 + 1)
                        If IsNumeric(blococorrente) Then
                            .Item("custoapolice") = my_trim(blococorrente)
                        End If
                        blococorrente = conteudo_linha(Me.TextBox1, wi_linha1 + 2)
                        If IsNumeric(blococorrente) Then
                            .Item("iof") = my_trim(blococorrente)
                        End If

                    End If
                Else
                    ' In the older layout, the surcharge defaults to 0 and is then read from block
                    ' 3 of the amounts line two below "VALOR DAS PARCELAS".
                    .Item("adicional") = 0
                    wi_linha1 = verifica_linha_texto(Me.TextBox1, "VALOR DAS PARCELAS")
                    If wi_linha1 Then
                        blococorrente = conteudo_linha(Me.TextBox1, wi_linha1 + 2)
                        linhalida = bloco_da_linha(blococorrente, 3)
                        If IsNumeric(linhalida) Then
                            .Item("adicional") = my_trim(linhalida)
                        End If
                    End If
                    wi_linha1 = verifica_linha_texto(Me.TextBox1, "PRÊMIOS ANUAIS")
                    If wi_linha1 Then
                        Dim wi_ajuste_linha As Integer = 0
                        linhalida = my_trim(conteudo_linha(Me.TextBox1, wi_linha1 - 1))
                        blococorrente = my_trim(conteudo_linha(Me.TextBox1, wi_linha1 - 2))
                        If linhalida = blococorrente Then
                            wi_ajuste_linha = 1
                        End If

                        .Item("custoapolice") = 0
                        linhalida = my_trim(conteudo_linha(Me.TextBox1, wi_linha1 - 5 + wi_ajuste_linha))
                        If IsNumeric(linhalida) Then
                            .Item("custoapolice") = my_trim(linhalida)
                        End If

                        .Item("premioliquido") = 0
                        linhalida = my_trim(conteudo_linha(Me.TextBox1, wi_linha1 - 6 + wi_ajuste_linha))
                        If IsNumeric(linhalida) Then
                            If Val(linhalida) < 0 Then
                                wi_coluna2 = Len(my_trim(linhalida)) - 1
                                .Item("premioliquido") = Mid(linhalida, 2, wi_coluna2)
                            Else
                                .Item("premioliquido") = my_trim(linhalida)
                            End If
                            If wc_formapag = "97" Then
                                wi_linha2 = verifica_linha_texto(Me.TextBox1, "108-Desconto Cartao Porto Visa")
                                If wi_linha2 Then
                                    linhalida = conteudo_linha(Me.TextBox1, wi_linha2)
                                    blococorrente = conteudo_linha_apostexto(linhalida, "108-Desconto Cartao Porto Visa")
                                    blococorrente = my_trim(blococorrente)
                                    linhalida = conteudo_string_caracteres_validos(blococorrente, "0123456789.,")
                                    If IsNumeric(linhalida) Then
                                        wn_cupomdesconto = my_trim(linhalida)
                                        .Item("premioliquido") = (.Item("premioliquido") * (100 - wn_cupomdesconto)) / 100
                                    End If

                                End If

                            End If
                        End If

                        .Item("iof") = 0

                        ' For code "97", IOF is not read from the text. It is computed as (net
                        ' premium + policy cost + surcharge) × default rate / 100. For example, a
                        ' base of 1000 at a rate of 7 gives 70. It therefore uses the premium
                        ' after the discount.
                        If wc_formapag = "97" Then
                            .Item("iof") = (((.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * wn_iofpadrao) / 100)
                        Else
                            linhalida = my_trim(conteudo_linha(Me.TextBox1, wi_linha1 - 4 + wi_ajuste_linha))
                            If IsNumeric(linhalida) Then
                                .Item("iof") = my_trim(linhalida)
                            End If
                        End If

                    End If

                End If

                ' The broker discount applies in both layouts. It defaults to 0 and is replaced by
                ' the digits found after its label when they are numeric.
                .Item("descontocorretor") = 0
                wi_linha1 = verifica_linha_texto(Me.TextBox1, "012-Desconto Emissão Especial")
                If wi_linha1 Then
                    linhalida = conteudo_linha(Me.TextBox1, wi_linha1)
                    blococorrente = conteudo_linha_apostexto(linhalida, "012-Desconto Emissão Especial")
                    blococorrente = my_trim(blococorrente)
                    linhalida = conteudo_string_caracteres_validos(blococorrente, "0123456789.,")
                    If IsNumeric(linhalida) Then
                        .Item("descontocorretor") = my_trim(linhalida)
                    End If
                End If

            End With
            ' Only the premium table is marked unchanged. The header and installment rows keep
            ' their added state.
            dsImportaMemoria.premios.AcceptChanges()

            ' This flag tells the caller the import completed. It is set only on the success path,
            ' so a caught exception leaves it untouched.
            stImporta.confirma = True

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Splits an installment line into bank data and stores it in shared form fields rather than
    ''' returning it. Fields are reset first so a failed or partial parse never leaves values from
    ''' the previous installment. Returns False only if something throws.
    ''' </summary>
    Function extrair_dados_conta_05886(wc_linha As String) As Boolean

        Try

            wc_banco = ""
            wc_agencia = ""
            wc_conta = ""
            wc_pessoa = "F"
            wc_cpfcnpj = ""

            ' Block 5 is the bank code and block 6 the agency. When the agency text is longer than
            ' five characters, agency and account are taken as run together, and every later block
            ' position shifts one to the left.
            wc_banco = bloco_da_linha(wc_linha, 5)
            wc_agencia = bloco_da_linha(wc_linha, 6)

            wc_agencia = my_trim(wc_agencia)
            Dim wi_tamagenin As Integer = Len(wc_agencia)
            If wi_tamagenin > 5 Then
                wi_tamagenin = Len(wc_agencia)
                Select Case wc_banco
                    Case "33", "151"
                        ' For bank codes "33" and "151", the last eight characters become the
                        ' account, with block 7 appended after a dash, and the rest becomes the
                        ' agency. For example, "123412345678" splits into agency "1234" and
                        ' account "12345678-" plus block 7. Other banks with a run-together value
                        ' get empty agency and account.
                        wc_conta = Mid(wc_agencia, wi_tamagenin - 7, 8) + "-" + bloco_da_linha(wc_linha, 7)
                        wc_agencia = Mid(wc_agencia, 1, wi_tamagenin - 8)
                    Case Else
                        wc_agencia = ""
                        wc_conta = ""
                End Select

                wc_cpfcnpj = bloco_da_linha(wc_linha, 8)
            Else
                ' In the separated form, blocks 7 and 8 are the account and its check part, and
                ' block 9 is the CPF/CNPJ.
                wc_conta = bloco_da_linha(wc_linha, 7) + "-" + bloco_da_linha(wc_linha, 8)
                wc_cpfcnpj = bloco_da_linha(wc_linha, 9)
            End If

            wc_cpfcnpj = my_trim(wc_cpfcnpj)
            ' A slash in the document number marks a legal entity ("J"); without one, the holder
            ' is a natural person ("F"). The number is then padded to full formatted length.
            If InStr(wc_cpfcnpj, "/") Then
                wc_pessoa = "J"
                wc_cpfcnpj = completa_cpfcnpj(wc_cpfcnpj, "J")
            Else
                wc_pessoa = "F"
                wc_cpfcnpj = completa_cpfcnpj(wc_cpfcnpj, "F")
            End If

            Return True


        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Left-pads a partly printed CPF ("F") or CNPJ (any other type) with a zero-and-dot mask. The
    ''' result has the formatted length of 14 or 18 characters. For example, "6.789-01" (8
    ''' characters) becomes "000.006.789-01", and "1.234/0001-99" (13 characters) becomes
    ''' "00.001.234/0001-99". Lengths outside the handled range return an empty string, and so does
    ''' an exception, after it is reported through erro_comum.
    ''' </summary>
    Function completa_cpfcnpj(wc_cpfcnpjaux As String, wc_pessoaaux As String) As String

        Dim wc_retcpfcnpj As String = ""

        Try

            wc_cpfcnpjaux = my_trim(wc_cpfcnpjaux)
            If wc_pessoaaux = "F" Then
                Select Case Len(wc_cpfcnpjaux)
                    Case 6
                        wc_retcpfcnpj = "000.000." & wc_cpfcnpjaux
                    Case 7
                        wc_retcpfcnpj = "000.000" & wc_cpfcnpjaux
                    Case 8
                        wc_retcpfcnpj = "000.00" & wc_cpfcnpjaux
                    Case 9
                        wc_retcpfcnpj = "000.0" & wc_cpfcnpjaux
                    Case 10
                        wc_retcpfcnpj = "000." & wc_cpfcnpjaux
                    Case 11
                        wc_retcpfcnpj = "000" & wc_cpfcnpjaux
                    Case 12
                        wc_retcpfcnpj = "00" & wc_cpfcnpjaux
                    Case 13
                        wc_retcpfcnpj = "0" & wc_cpfcnpjaux
                    Case 14
                        wc_retcpfcnpj = wc_cpfcnpjaux
                    Case Else

                End Select
            Else
                Select Case Len(wc_cpfcnpjaux)
                    Case 9
                        wc_retcpfcnpj = "00.000.00" & wc_cpfcnpjaux
                    Case 10
                        wc_retcpfcnpj = "00.000.0" & wc_cpfcnpjaux
                    Case 11
                        wc_retcpfcnpj = "00.000." & wc_cpfcnpjaux
                    Case 12
                        wc_retcpfcnpj = "00.000" & wc_cpfcnpjaux
                    Case 13
                        wc_retcpfcnpj = "00.00" & wc_cpfcnpjaux
                    Case 14
                        wc_retcpfcnpj = "00.0" & wc_cpfcnpjaux
                    Case 15
                        wc_retcpfcnpj = "00." & wc_cpfcnpjaux
                    Case 16
                        wc_retcpfcnpj = "00" & wc_cpfcnpjaux
                    Case 17
                        wc_retcpfcnpj = "0" & wc_cpfcnpjaux
                    Case 18
                        wc_retcpfcnpj = wc_cpfcnpjaux
                    Case Else
                End Select

            End If

        Catch ex As Exception
            Rotinas.erro_comum(Err.Description)
        End Try

        Return wc_retcpfcnpj

    End Function


    ''' <summary>
    ''' Returns True only when the "Versão" line contains one particular year text together with one
    ''' of two month-name fragments, and contains none of three other year texts. A missing "Versão"
    ''' line, or any other content, gives False, which selects the older layout.
    ''' </summary>
    Function verifica_proposta_nova_portoseguro_windows() As Boolean

        verifica_proposta_nova_portoseguro_windows = False

        Dim linha_corrente As String
        Dim wi_linha1 As Integer

        wi_linha1 = verifica_linha_texto(Me.TextBox1, "Versão")
        If wi_linha1 Then
            linha_corrente = conteudo_linha(Me.TextBox1, wi_linha1)

            If verificar_texto_existe_string(linha_corrente, "2013") Or verificar_texto_existe_string(linha_corrente, "2014") Or verificar_texto_existe_string(linha_corrente, "2015") Then
                verifica_proposta_nova_portoseguro_windows = False
            ElseIf verificar_texto_existe_string(linha_corrente, "2012") Then
                If verificar_texto_existe_string(linha_corrente, "ovembro") Or verificar_texto_existe_string(linha_corrente, "ezembro") Then
                    verifica_proposta_nova_portoseguro_windows = True
                End If
            End If

        End If

    End Function

End Class
