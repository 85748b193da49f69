' Parses the plain-text proposal in TextBox1 and loads its financial data into dsImportaMemoria:
' one cab_parcelas header row, one parcelas row per installment and one premios row. Labels are
' found with verifica_linha_texto, and values are read at fixed line offsets or character
' positions from those labels. A plan code read from the installment table decides each
' installment's payment form, due date and bank or card data. The start date from the VIGÊNCIA
' line drives monthly schedules for some plans. On success the function sets stImporta.confirma
' and returns True; any exception makes it return False.
Imports DevExpress.XtraEditors
Imports System.Net.Mail
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraSplashScreen
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rows(0) of cab_parcelas and premios is the row this method adds only when those tables start
    ''' empty. The wc_ fields filled by extrair_dados_conta_05886 are shared across installments.
    ''' </summary>
    Public Function carregar_financeiro_05355_web() As Boolean
        Try
            Dim wi_linha As Integer
            Dim wi_linha2 As Integer
            Dim wi_linhafin As Integer
            Dim ws_linha As String
            Dim ws_bloco As String
            Dim ws_data1 As String
            Dim wd1 As Date
            Dim ws_valor As String
            Dim i As Integer
            Dim whora As String = ""
            Dim wopcao_tabela As String
            ' IOF percentage, used only by plan 97 to split a total into premium and tax; other
            ' plans read the IOF amount from the text.
            Dim wiof As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            ' Last block of the line that follows a line reading exactly "I.O.F.". It becomes the
            ' single installment's value and, for plan 97, the total that is broken down.
            Dim wiof_pelo_arquivo As Single = 0
            Dim wvalor_parcela1 As Single = 0
            Dim wvalor_parcelas As Single = 0
            Dim wadiantamento As Single = 0
            Dim wc1 As String = ""
            Dim wc2 As String = ""
            Dim wc3 As String = ""
            Dim arq_naolocado As Boolean = False
            Dim i_tabela As Integer = 1
            ' Base date for the plan 52 and 53 schedules. It stays today's date unless the line
            ' five below "VIGÊNCIA" reduces to a valid date.
            Dim wd_principal As Date = Today

            wi_linha = verifica_linha_texto(TextBox1, "VIGÊNCIA")
            If wi_linha <> 0 Then
                ' The date sits five lines below the label, and only digits and slashes are kept
                ' before the IsDate check.
                wi_linha += 5
                ws_valor = conteudo_linha_caracteres_validos(TextBox1, wi_linha, "0123456789/")
                If IsDate(ws_valor) Then
                    wd_principal = CDate(ws_valor)
                End If
            End If

            ' The header starts as a one-installment movement of type 1 under plan 11, which is
            ' what remains when no installment table is found.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
                wopcao_tabela = "11" '520110005 plano para Boleto com Proposta e Parcela Única
                ' Tries the second heading when the first is absent. If neither exists, wi_linha
                ' stays 0, which later turns off every line read guarded by wi_linha <> 0.
                wi_linha = verifica_linha_texto(TextBox1, "VALOR DAS PARCELAS")
                If wi_linha = 0 Then
                    wi_linha = verifica_linha_texto(TextBox1, "VALORES EM REAIS PARCELAS")
                    i_tabela = 2
                End If

                If wi_linha <> 0 Then
                    ' The row two lines below the heading either starts with a plan code followed
                    ' by the count, or starts directly with the count.
                    ws_linha = conteudo_linha(TextBox1, (wi_linha + 2))
                    ws_bloco = bloco_da_linha(ws_linha, 1)
                    ' A numeric first block is the plan code, and the count is the digit run of
                    ' the second block. Otherwise the first block gives the count and the plan is
                    ' forced to 81.
                    If IsNumeric(ws_bloco) Then
                        wopcao_tabela = ws_bloco
                        ws_bloco = bloco_da_linha(ws_linha, 2)
                        ws_bloco = conteudo_linha_enquanto_cadeia(ws_bloco, "0123456789")
                        If IsNumeric(ws_bloco) Then
                            .Item("qtdparcelas") = ws_bloco
                        End If
                    Else
                        ws_bloco = conteudo_linha_enquanto_cadeia(ws_bloco, "0123456789")
                        If IsNumeric(ws_bloco) Then
                            .Item("qtdparcelas") = ws_bloco
                        End If
                        wopcao_tabela = CStr(81)
                    End If
                End If
            End With

            ' Detail lines are addressed as wi_linhafin + i, so the "Parcela Tipo" line is the
            ' zero point. Without it, the row two below the table heading is used.
            wi_linhafin = verifica_linha_texto(TextBox1, "Parcela Tipo")
            If wi_linhafin = 0 Then
                wi_linhafin = wi_linha + 2
            End If

            ' Scans up to 21 lines from the table heading for a line equal to "I.O.F." and keeps
            ' the first numeric last block found on the following line. If nothing matches, the
            ' value stays 0.
            For i = 0 To 20
                ws_linha = conteudo_linha(TextBox1, wi_linha + i)
                ws_linha = my_trim(ws_linha)
                If ws_linha = "I.O.F." Then
                    ws_linha = conteudo_linha(TextBox1, wi_linha + i + 1)
                    ws_linha = my_trim(ws_linha)
                    ws_linha = CStr(ultimo_bloco(ws_linha))
                    If IsNumeric(ws_linha) Then
                        wiof_pelo_arquivo = CSng(ws_linha)
                        Exit For
                    End If
                End If
            Next

            ' With one installment, its value is the figure found under "I.O.F.". With several,
            ' every installment gets the same value: the 4th block of the first detail line for
            ' plan 52, or the last block of the line two below the heading for other plans.
            If dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1 Then
                If wadiantamento < 0 Then
                    wadiantamento *= -1
                End If
                wvalor_parcela1 = wiof_pelo_arquivo
                wvalor_parcelas = 0
            Else
                If wopcao_tabela = "52" Then
                    ws_linha = conteudo_linha(TextBox1, wi_linhafin + 1)
                    ws_linha = my_trim(ws_linha)
                    ws_linha = bloco_da_linha(ws_linha, 4)
                    If IsNumeric(ws_linha) Then
                        wvalor_parcela1 = CSng(ws_linha)
                        wvalor_parcelas = CSng(ws_linha)
                    End If

                Else
                    ws_linha = conteudo_linha(TextBox1, wi_linha + 2)
                    ws_linha = my_trim(ws_linha)
                    ws_linha = CStr(ultimo_bloco(ws_linha))
                    If IsNumeric(ws_linha) Then
                        wvalor_parcela1 = CSng(ws_linha)
                        wvalor_parcelas = CSng(ws_linha)
                    End If
                End If

            End If

            ' Adds one parcelas row per installment. qtdparcelas is read late-bound from the
            ' header row, so a count of 0 adds no rows.
            For i = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                ' Rows(Count - 1) is the row just added.
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)

                    If i = 1 Then
                        .Item("valor") = wvalor_parcela1
                    Else
                        .Item("valor") = wvalor_parcelas
                    End If

                    ' The plan code decides the payment form and which extra fields each row
                    ' receives. Branches that set nothing else leave the row with only valor and
                    ' id_formapag.
                    Select Case wopcao_tabela
                        Case "97"
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5
                            .Item("ncartao") = ""
                            .Item("validadecartao") = ""
                        Case "11" 'plano para Boleto com Proposta e Parcela Única
                            .Item("id_formapag") = 2
                            ' The date is read only when the line at wi_linhafin starts with
                            ' "Parcela". It is taken from position 10, or from 11 when the
                            ' installment number has two digits: "1 ..." has a space at position
                            ' 2, while "10..." does not.
                            If wi_linha <> 0 Then
                                ws_linha = conteudo_linha(TextBox1, wi_linhafin)
                                ws_linha = my_trim(ws_linha)
                                If Mid$(ws_linha, 1, 7) = "Parcela" Then
                                    ws_linha = conteudo_linha(TextBox1, wi_linhafin + i)
                                    ws_linha = my_trim(ws_linha)
                                    If Mid$(ws_linha, 2, 1) = " " Then
                                        wi_linha2 = 10
                                    Else
                                        wi_linha2 = 11
                                    End If
                                    ws_linha = Mid$(ws_linha, wi_linha2, 10)
                                    If IsDate(ws_linha) Then
                                        .Item("vencimento") = ws_linha
                                    End If
                                End If
                            End If
                            Exit Select

                        Case "51" ' plano pagamento com entrada + parcelas seguindo no segflex
                            If i = 1 Then
                                .Item("id_formapag") = 1
                            Else
                                .Item("id_formapag") = 3
                            End If
                            ' Only the first installment gets a due date and bank data; later rows
                            ' keep form 3 with no date. The date starts at position 7, or at 8 for
                            ' a two-digit installment number.
                            If i = 1 Then
                                If wi_linha <> 0 Then
                                    ws_linha = conteudo_linha(TextBox1, wi_linhafin + i)
                                    ws_linha = my_trim(ws_linha)
                                    If Mid$(ws_linha, 2, 1) = " " Then
                                        wi_linha2 = 7
                                    Else
                                        wi_linha2 = 8
                                    End If
                                    ws_data1 = Mid$(ws_linha, wi_linha2, 10)
                                    If IsDate(ws_data1) Then
                                        .Item("vencimento") = ws_data1
                                    End If
                                    ' extrair_dados_conta_05886 fills the shared wc_ fields, and
                                    ' they are copied to the row only when it reports success.
                                    If extrair_dados_conta_05886(ws_linha) Then
                                        .Item("codbanco") = wc_banco
                                        .Item("agencia") = wc_agencia
                                        .Item("conta") = wc_conta
                                        .Item("pessoa") = wc_pessoa
                                        .Item("cpfcnpj") = wc_cpfcnpj
                                    End If
                                End If
                            End If
                            Exit Select

                        Case "52" 'plano pagamento com entrada + parcelas - estruturado no segflex
                            .Item("id_formapag") = 1
                            If wi_linha <> 0 Then
                                ws_linha = conteudo_linha(TextBox1, wi_linhafin + i)
                                ws_linha = my_trim(ws_linha)
                                If Mid$(ws_linha, 2, 1) = " " Then
                                    wi_linha2 = 7
                                Else
                                    wi_linha2 = 8
                                End If
                                ws_data1 = Mid$(ws_linha, wi_linha2, 10)
                                If IsDate(ws_data1) Then
                                    .Item("vencimento") = ws_data1
                                End If
                                ' The third block replaces the positional date read above. "-"
                                ' puts the installment on wd_principal; any other value is a day
                                ' of the month applied to wd_principal advanced by one month.
                                ws_data1 = my_trim(bloco_da_linha(ws_linha, 3))
                                If ws_data1 = "-" Then
                                    .Item("vencimento") = wd_principal
                                Else
                                    ' wd_principal advances once per non-"-" installment, so
                                    ' consecutive rows move month by month. For example, block
                                    ' "31" in an advanced month of 30 days fails IsDate, so
                                    ' retorna_data_melhor_dia receives day "31" with that month
                                    ' and year.
                                    wd_principal = wd_principal.AddMonths(1)
                                    wc1 = ws_data1
                                    wc2 = strzeron(Month(wd_principal), 2)
                                    wc3 = strzeron(Year(wd_principal), 4)
                                    whora = wc1 & "/" & wc2 & "/" & wc3
                                    ' Assigned first as a fallback, then replaced by the built or
                                    ' adjusted date.
                                    .Item("vencimento") = wd_principal
                                    If IsDate(whora) Then
                                        .Item("vencimento") = CDate(whora)
                                    Else
                                        .Item("vencimento") = retorna_data_melhor_dia(wc1, wc2, wc3)
                                    End If
                                End If

                                ' Bank data is extracted only from the first installment's line.
                                ' Later rows copy whatever the wc_ fields hold at that point,
                                ' which is the first row's data when its extraction succeeded.
                                If i = 1 Then
                                    If extrair_dados_conta_05886(ws_linha) Then
                                        .Item("codbanco") = wc_banco
                                        .Item("agencia") = wc_agencia
                                        .Item("conta") = wc_conta
                                        .Item("pessoa") = wc_pessoa
                                        .Item("cpfcnpj") = wc_cpfcnpj
                                    End If
                                Else
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If
                            Exit Select

                        Case "53" 'cartão mas criado estruturado no segflex
                            If i = 1 Then
                                .Item("id_formapag") = 3
                            Else
                                .Item("id_formapag") = 1
                            End If

                            ' The first installment's date is read at position 10 of its line,
                            ' falling back to wd_principal. Each later one advances wd_principal
                            ' by one more month, so installment 3 lands two months after the base.
                            If i = 1 Then
                                ws_linha = conteudo_linha(TextBox1, (wi_linhafin + i))
                                ws_linha = my_trim(ws_linha)
                                ws_linha = Mid$(ws_linha, 10, 10)
                                If IsDate(ws_linha) Then
                                    .Item("vencimento") = ws_linha
                                Else
                                    .Item("vencimento") = wd_principal
                                End If
                            Else
                                ' Bank data for installment i comes from line wi_linhafin + i - 1,
                                ' so installment 2 reads the first detail line.
                                ws_linha = conteudo_linha(TextBox1, (wi_linhafin + i - 1))
                                ws_linha = my_trim(ws_linha)
                                wd_principal = wd_principal.AddMonths(1)
                                .Item("vencimento") = wd_principal
                                If extrair_dados_conta_05886(ws_linha) Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If
                            Exit Select

                        Case "62" 'planos de associação com parcela única no cartão
                            .Item("id_formapag") = 5
                            ' The card line is found by searching for 485005500. Reassigning
                            ' wi_linhafin here affects only later plan 62 rows, which repeat the
                            ' same search.
                            wi_linhafin = verifica_linha_texto(TextBox1, "485005500")
                            If wi_linhafin <> 0 Then
                                ws_linha = conteudo_linha(TextBox1, (wi_linhafin))
                                ws_linha = my_trim(ws_linha)
                                ws_bloco = conteudo_linha_apostexto(ws_linha, "485005500")
                                Select Case Mid$(ws_bloco, 1, 1)
                                    Case "3" 'american express
                                        .Item("codbandeira") = 3
                                        ws_bloco = Mid$(ws_bloco, 1, 15)
                                        ws_bloco = Mid$(ws_bloco, 1, 4) & "." & Mid$(ws_bloco, 5, 6) & "." & Mid$(ws_bloco, 11, 5)
                                    Case "4" 'visa
                                        .Item("codbandeira") = 1
                                        ws_bloco = Mid$(ws_bloco, 1, 16)
                                        ws_bloco = Mid$(ws_bloco, 1, 4) & "." & Mid$(ws_bloco, 5, 4) & "." & Mid$(ws_bloco, 9, 4) & "." & Mid$(ws_bloco, 13, 4)
                                    Case "5" 'master
                                        .Item("codbandeira") = 2
                                        ws_bloco = Mid$(ws_bloco, 1, 16)
                                        ws_bloco = Mid$(ws_bloco, 1, 4) & "." & Mid$(ws_bloco, 5, 4) & "." & Mid$(ws_bloco, 9, 4) & "." & Mid$(ws_bloco, 13, 4)
                                    Case Else
                                        .Item("codbandeira") = 6 'outros
                                End Select
                                ' Dots are ignored in the length check, so a formatted 16-digit
                                ' number passes. An unformatted block from the other branch is
                                ' stored only if it has at most 16 characters.
                                If Len(Replace(ws_bloco, ".", "")) <= 16 Then
                                    .Item("ncartao") = ws_bloco
                                End If
                                .Item("validadecartao") = ""
                            End If
                            Exit Select

                        Case "81" 'Plano Pagamento com titular debitoem c/c já existente
                            If i = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 3
                            End If
                            Exit Select

                        Case "25" 'no stc, sem análise de credito, pagamento direto com aval
                            .Item("id_formapag") = 3
                            ' The first due date follows "parcela:" on the row two below the
                            ' heading. Installment i is that date plus i - 1 months; for example,
                            ' installment 3 falls two months after the first. No date is set when
                            ' the text is not a valid date.
                            ws_linha = conteudo_linha(TextBox1, wi_linha + 2)
                            ws_linha = my_trim(ws_linha)
                            ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "parcela:"))
                            ws_linha = conteudo_linha_enquanto_cadeia(ws_linha, "0123456789/")
                            If IsDate(ws_linha) Then
                                wd1 = CDate(ws_linha)
                                .Item("vencimento") = wd1.AddMonths(i - 1)
                            End If
                            Exit Select

                        Case "21" 'no stc, sem análise de credito, pagamento com anuidade grátis
                            .Item("id_formapag") = 6
                            ' Every plan 21 row rewrites the header's tipomovimento, so the last
                            ' installment's value decides it: 3 when that value is zero, 2
                            ' otherwise.
                            If .Item("valor") = 0 Then
                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 3
                            Else
                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2
                            End If
                            Exit Select
                        Case Else
                            .Item("id_formapag") = 3
                    End Select
                End With
            Next


            ' Each premium amount defaults to 0. It is replaced only when its label is found and
            ' the value is numeric and not written as "0,00".
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = 0
                ' The additional charge is read from the same line, after the label.
                wi_linha = verifica_linha_texto(TextBox1, "Adic. Frac.:")
                If wi_linha <> 0 Then
                    ws_linha = conteudo_linha(TextBox1, wi_linha)
                    ws_valor = my_trim(conteudo_linha_apostexto(ws_linha, "Adic. Frac.:"))
                    If ws_valor <> "0,00" Then
                        If IsNumeric(ws_valor) Then
                            .Item("adicional") = my_trim(ws_valor)
                        End If
                    End If
                End If

                .Item("custoapolice") = 0
                wi_linha = verifica_linha_texto(TextBox1, "Custo de Apólice")
                If wi_linha <> 0 Then
                    ' The policy cost sits seven lines below its label, with the currency sign
                    ' removed by tirar_cifrao.
                    ws_valor = my_trim(conteudo_linha(TextBox1, wi_linha + 7))
                    ws_valor = tirar_cifrao(ws_valor)
                    If ws_valor <> "0,00" Then
                        If IsNumeric(ws_valor) Then
                            .Item("custoapolice") = my_trim(ws_valor)
                        End If
                    End If
                End If

                .Item("premioliquido") = 0
                wi_linha = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If wi_linha <> 0 Then
                    ' The net premium uses the same seven-line offset and is recomputed below for
                    ' plan 97.
                    ws_valor = my_trim(conteudo_linha(TextBox1, wi_linha + 7))
                    ws_valor = tirar_cifrao(ws_valor)
                    If ws_valor <> "0,00" Then
                        If IsNumeric(ws_valor) Then
                            .Item("premioliquido") = my_trim(ws_valor)
                        End If
                    End If
                End If

                ' Plan 97 derives the net premium from the total. It subtracts the policy cost and
                ' the additional charge, each with its IOF, then divides by 1 + wiof/100. For
                ' example, with wiof 10, a total of 121 and a policy cost of 10: 121 - 11 = 110,
                ' and 110 / 1.1 = 100.
                If wopcao_tabela = "97" Then '520910006 plano boleto anuidade
                    wvalor_parcela1 = wiof_pelo_arquivo
                    wvalor_parcela1 = CType(wvalor_parcela1 - (.Item("custoapolice") + ((.Item("custoapolice") * wiof) / 100)), Single)
                    If .Item("adicional") <> 0 Then
                        wvalor_parcela1 = CType(wvalor_parcela1 - (.Item("adicional") + ((.Item("adicional") * wiof) / 100)), Single)
                    End If
                    wvalor_parcela1 = CType(wvalor_parcela1 / (1 + (wiof / 100)), Single)
                    .Item("premioliquido") = Math.Round(wvalor_parcela1, 2)
                End If

                .Item("iof") = 0
                ' For plan 97, the IOF is the rate applied to net premium plus policy cost plus
                ' additional, which gives 11 in the example above. Other plans read it seven lines
                ' below the "I.O.F." label that verifica_linha_texto locates.
                If wopcao_tabela = "97" Then
                    .Item("iof") = ((.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * wiof) / 100
                Else
                    wi_linha = verifica_linha_texto(TextBox1, "I.O.F.")
                    If wi_linha <> 0 Then
                        ws_linha = my_trim(conteudo_linha(TextBox1, wi_linha + 7))
                        ws_valor = tirar_cifrao(ws_linha)
                        If ws_valor <> "0,00" Then
                            If IsNumeric(ws_valor) Then
                                .Item("iof") = my_trim(ws_valor)
                            End If
                        End If
                    End If
                End If

                .Item("descontocorretor") = 0
                wi_linha = verifica_linha_texto(TextBox1, "Desconto Emissão Especial")
                If wi_linha <> 0 Then
                    ws_linha = conteudo_linha(TextBox1, wi_linha)
                    ws_bloco = conteudo_linha_apostexto(ws_linha, "Desconto Emissão Especial")
                    ws_bloco = my_trim(ws_bloco)
                    ' Only the digits, dots and commas of the text after the label are kept before
                    ' the numeric check.
                    ws_linha = conteudo_string_caracteres_validos(ws_bloco, "0123456789.,")
                    If IsNumeric(ws_linha) Then
                        .Item("descontocorretor") = my_trim(ws_linha)
                    End If
                End If

            End With

            ' Only the premios table is accepted here; the cab_parcelas and parcelas rows are left
            ' as added.
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True
            carregar_financeiro_05355_web = True
        Catch ex As Exception
            ' Rows already added to dsImportaMemoria stay in place, and stImporta.confirma is left
            ' unset.
            carregar_financeiro_05355_web = False
        End Try
    End Function

End Class
