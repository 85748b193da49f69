' Reads a proposal held as plain text in TextBox1 and fills the dsImportaMemoria tables: one
' header row in cab_parcelas, one row per instalment in parcelas, and one premium row in premios.
' It works by finding lines through their labels and then taking blocks from those lines. The
' order of steps matters. The first due date, the amounts, the instalment count and the payment
' methods are read first. Form-level fields wc_banco, wc_agencia, wc_conta, wc_pessoa and
' wc_cpfcnpj are filled next, before the instalment loop copies them into rows. On success
' stImporta.confirma is set to True and True is returned; any exception returns False.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_financeiro_05118_nova() As Boolean
        Try
            ' Instalment count. It stays 1 when no "Pagamento Entrada:" line is found or when the
            ' entry is paid "vista"; otherwise it is set from the entry line.
            Dim wi_x As Integer = 1
            Dim pos As Integer
            Dim ws_linha As String
            Dim ws_maisum As String
            Dim med2 As String
            Dim med1 As String
            ' IOF percentage read from the other form. It is only used to build FATOR for the
            ' adicional calculation at the end.
            Dim iof_padrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            'se de fato existir numeros informados após parcela da entrada e demais parcelas vai usar este numéro
            Dim custo_apolice As Single = 60 'vai usar o valor que vem do frm_FinanceiroSeguroPL
            Dim entrada_f As Single = 0 'vai usar o valor da entrada que vier aqui
            Dim demais_f As Single = 0 'vai usar o valor das demais parcelas que vier aqui
            Dim wm_id_formapagE As Integer = 3 'IDENTIFICAR A FORMA DE PAGAMENTO ENTRADA
            Dim wm_id_FormapagD As Integer = 3 'IDENTIFICAR A FORMA DE PAGAMENTO DAS DEMAIS PARCELAS
            Dim wm_mvtoE As String = ""
            Dim wm_vencE As Date = Today
            Dim wm_dia As String = ""
            Dim wm_mes As String = ""
            Dim wm_ano As String = ""
            ' The value -1 means no valid best day was read, so later instalments keep the first
            ' instalment's day.
            Dim melhor_dia As Integer = -1
            Dim wm_datacrua As String = ""
            Dim wm_ntotalparc As Integer
            Dim wm_ncartao As String = ""
            'PREMIOS ======================
            Dim preco_liquido As Single
            Dim adicional As Single
            Dim TOTAL_FINANCIADO As Single
            Dim FATOR As Single
            ' The 60 default is kept when the calendar value on frmFinanceiroSeguroPL is DBNull.
            If Not IsDBNull(frmFinanceiroSeguroPL.CalCustoApolice.Value) Then
                custo_apolice = CSng(frmFinanceiroSeguroPL.CalCustoApolice.Value)
            End If

            ' A position of 0 is treated as "label not found" throughout. Here the second block of
            ' the Vigência line becomes the first due date when it parses as a date; otherwise
            ' Today is kept.
            pos = verifica_linha_texto(TextBox1, "Vigência:") '6
            If pos <> 0 Then
                ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                ws_maisum = bloco_da_linha(ws_linha, 2)
                If IsDate(ws_maisum) Then
                    wm_vencE = ws_maisum
                End If '24/05/2024 é o necessário aqui
            End If
            'se não existe data poderia tentar pegar na linha de cima
            pos = verifica_linha_texto(TextBox1, "Pagamento Entrada:") '6
            If pos <> 0 Then
                'dados da entrada
                ws_linha = my_trim(conteudo_linha(TextBox1, pos - 1))
                ws_maisum = ultimo_bloco(ws_linha)
                If IsNumeric(ws_maisum) Then
                    ws_maisum = ws_linha
                Else
                    'alternativa
                    pos = verifica_linha_texto(TextBox1, "Modo de Cálculo:")
                    ws_linha = my_trim(conteudo_linha(TextBox1, pos - 1))
                    ws_maisum = ultimo_bloco(ws_linha)
                    If IsNumeric(ws_maisum) Then
                        ws_maisum = ws_linha
                    Else
                        pos = verifica_linha_texto_apartirdalinha(TextBox1, "COBERTURAS E GARANTIAS", 90)
                        If pos <> 0 Then
                            ws_linha = my_trim(conteudo_linha(TextBox1, pos + 4))
                            ws_maisum = ws_linha
                        End If
                    End If
                End If

                'a entrada é vista?=============================================
                If verificar_texto_existe_string(ws_maisum, "vista") Then
                    med1 = my_trim(conteudo_linha_apostexto(ws_maisum, "vista"))
                    med1 = bloco_da_linha(med1, 1)
                    If IsNumeric(med1) Then
                        entrada_f = med1
                    End If
                    demais_f = 0
                    wi_x = 1
                Else
                    'na entrada encontrei os dois valores
                    'verificar se tem uma palavrqa que separa as parcelas
                    If bloco_da_linha(ws_maisum, 6) = "" Then
                        ws_maisum = tirar_ultimo_bloco(ws_maisum)
                        med1 = ultimo_bloco(ws_maisum)
                        entrada_f = med1
                        demais_f = med1
                    Else
                        ws_maisum = tirar_ultimo_bloco(ws_maisum)
                        med1 = ultimo_bloco(ws_maisum)
                        ws_maisum = tirar_ultimo_bloco(ws_maisum)
                        med2 = ultimo_bloco(ws_maisum)
                        entrada_f = med2
                        demais_f = med1
                    End If

                    ' The count is the first block plus the third block of the source line, and
                    ' both must be numeric and under 13. For example, "1 + 9 ..." gives 10
                    ' instalments. Otherwise wi_x stays 1.
                    ws_maisum = bloco_da_linha(ws_linha, 1)
                    med1 = bloco_da_linha(ws_linha, 3)
                    If IsNumeric(ws_maisum) And IsNumeric(med1) Then
                        If Val(ws_maisum) < 13 And Val(med1) < 13 Then
                            wi_x = CInt(ws_maisum) + CInt(med1)
                        End If
                    End If
                End If 'ENDIF A ENTRADA É EM VISTA?
                ' The line is searched again because pos may have been moved by the fallbacks
                ' above. The entry method is taken from the text after "Entrada:".
                pos = verifica_linha_texto(TextBox1, "Pagamento Entrada:")
                ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "Entrada:"))

                If Len(ws_linha) >= 3 Then
                    ' The first three characters choose the method: "FCA" gives 3, "CAR" gives 5,
                    ' and anything else gives 1. If the label was not found at all, the default of
                    ' 3 remains.
                    Select Case Mid(ws_linha, 1, 3)
                        Case "FCA"
                            wm_id_formapagE = 3
                        Case "CAR"
                            wm_id_formapagE = 5
                        Case Else
                            wm_id_formapagE = 1
                    End Select
                Else
                    'VAI VASCULHAR A LINHA DE CIMA PARA TENTAR DESCOBRIR
                    ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                    If verificar_texto_existe_string(ws_linha, "DÉBITO") Then
                        wm_id_formapagE = 1
                    Else
                        If verificar_texto_existe_string(ws_linha, "FCA") Then
                            wm_id_formapagE = 3
                        Else
                            If verificar_texto_existe_string(ws_linha, "CARTÃO") Then
                                wm_id_formapagE = 5
                            Else
                                wm_id_formapagE = 1
                            End If
                        End If
                    End If
                End If
            End If

            ' Several instalments: the other instalments' method is CARTÃO (5) when that word
            ' appears anywhere. It is CARNÊ (3) when the last block starts with it. Anything else
            ' gives 1, and only that case reads the bank data.
            If wi_x > 1 Then
                pos = verifica_linha_texto(TextBox1, "Dados de Cobrança Demais Parcelas:") '6
                If pos <> 0 Then
                    ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                    If verificar_texto_existe_string(ws_linha, "CARTÃO") Then
                        wm_id_FormapagD = 5
                    Else
                        ws_linha = ultimo_bloco(ws_linha)
                        If Mid(ws_linha, 1, 5) = "CARNÊ" Then
                            wm_id_FormapagD = 3
                        Else
                            wm_id_FormapagD = 1
                            'ver os dados bancários
                            pos = verifica_linha_texto(TextBox1, "Banco:") '6
                            If pos <> 0 Then
                                ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                                ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "Banco:"))
                                ws_linha = bloco_da_linha(ws_linha, 1)
                                If IsNumeric(ws_linha) Then
                                    ' Only a numeric first block after "Banco:" is stored, so
                                    ' wc_banco keeps its earlier value otherwise.
                                    wc_banco = Val(ws_linha)
                                End If
                            End If
                            pos = verifica_linha_texto(TextBox1, "Agência:") '6
                            If pos <> 0 Then
                                ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                                ' Agency and account are both cut from the "Agência:" line,
                                ' between fixed labels. Values longer than 10 and 15 characters
                                ' are rejected, which leaves the previous field values in place.
                                ws_maisum = my_trim(conteudo_linha_entretexto(ws_linha, "Agência:", "Conta"))
                                If ws_maisum <> "" Then
                                    If Not Len(ws_maisum) > 10 Then
                                        wc_agencia = ws_maisum
                                    End If
                                End If

                                ws_maisum = my_trim(conteudo_linha_entretexto(ws_linha, " Corrente:", "Melhor"))
                                If ws_maisum <> "" Then
                                    If Not Len(ws_maisum) > 15 Then
                                        wc_conta = ws_maisum
                                    End If
                                End If
                            End If
                            wc_pessoa = stImporta.pessoa
                            ' The "F" in stImporta.pessoa selects the CPF line; any other value
                            ' selects the CNPJ line. The first block after the label is kept in
                            ' either case.
                            If stImporta.pessoa = "F" Then
                                pos = verifica_linha_texto(TextBox1, "CPF:") '6
                                If pos <> 0 Then
                                    ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                                    ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "CPF:"))
                                    ws_linha = bloco_da_linha(ws_linha, 1)
                                    wc_cpfcnpj = ws_linha
                                End If
                            Else
                                pos = verifica_linha_texto(TextBox1, "CNPJ:") '6
                                If pos <> 0 Then
                                    ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                                    ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "CNPJ:"))
                                    ws_linha = bloco_da_linha(ws_linha, 1)
                                    wc_cpfcnpj = ws_linha
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' Single instalment: bank data is read only when the entry is paid by method 1,
                ' using the same steps as the branch above.
                If wm_id_formapagE = 1 Then
                    'ver os dados bancários
                    pos = verifica_linha_texto(TextBox1, "Banco:") '6
                    If pos <> 0 Then
                        ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                        ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "Banco:"))
                        ws_linha = bloco_da_linha(ws_linha, 1)
                        If IsNumeric(ws_linha) Then
                            wc_banco = Val(ws_linha)
                        End If
                    End If
                    pos = verifica_linha_texto(TextBox1, "Agência:") '6
                    If pos <> 0 Then
                        ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                        ws_maisum = my_trim(conteudo_linha_entretexto(ws_linha, "Agência:", "Conta"))
                        If ws_maisum <> "" Then
                            If Not Len(ws_maisum) > 10 Then
                                wc_agencia = ws_maisum
                            End If
                        End If

                        ws_maisum = my_trim(conteudo_linha_entretexto(ws_linha, " Corrente:", "Melhor"))
                        If ws_maisum <> "" Then
                            If Not Len(ws_maisum) > 15 Then
                                wc_conta = ws_maisum
                            End If
                        End If
                    End If
                    wc_pessoa = stImporta.pessoa
                    If stImporta.pessoa = "F" Then
                        pos = verifica_linha_texto(TextBox1, "CPF:") '6
                        If pos <> 0 Then
                            ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                            ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "CPF:"))
                            ws_linha = bloco_da_linha(ws_linha, 1)
                            wc_cpfcnpj = ws_linha
                        End If
                    Else
                        pos = verifica_linha_texto(TextBox1, "CNPJ:") '6
                        If pos <> 0 Then
                            ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                            ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "CNPJ:"))
                            ws_linha = bloco_da_linha(ws_linha, 1)
                            wc_cpfcnpj = ws_linha
                        End If
                    End If
                End If
            End If
            'DESCOBRIR O MELHOR DIA
            pos = verifica_linha_texto(TextBox1, "Melhor dia:") '6
            If pos <> 0 Then
                ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                ws_linha = ultimo_bloco(ws_linha)
                If IsNumeric(ws_linha) Then
                    ' The best day is the last block of the line, accepted only from 1 to 31.
                    If Val(ws_linha) < 32 And Val(ws_linha) > 0 Then
                        melhor_dia = CInt(ws_linha)
                    End If
                End If
            End If

            ' Any nonzero count counts as True here. The header row is written through Rows(0), so
            ' the table is expected to be empty beforehand. If no row was added, Rows(0) in the
            ' loop below throws and the function returns False.
            If wi_x Then
                'CRIA A LINHA NO CABLINE
                dsImportaMemoria.cab_parcelas.Rows.Add()
                With dsImportaMemoria.cab_parcelas.Rows(0)
                    .Item("tipomovimento") = 1 'TODAS AS PARCELAS SÃO DE VENDA MESMO
                    .Item("qtdparcelas") = wi_x
                End With
            End If
            'SE FOR TODAS NO CARTÃO DE CRÉDITO PRECISA SABER O NUMERO DO CARTÃO DE CRÉDITO
            If wm_id_formapagE = 5 Or wm_id_FormapagD = 5 Then
                pos = verifica_linha_texto(TextBox1, "Número do Cartão de Crédito:") '6
                If pos <> 0 Then
                    ws_linha = conteudo_linha(TextBox1, pos)
                    ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "Crédito:"))
                    wm_ncartao = Mid(ws_linha, 1, 20)
                End If
            End If

            'CRIAÇÃO DAS PARCELAS
            For wm_ntotalparc = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                'CRIA A LINHA NO CABLINE
                dsImportaMemoria.parcelas.Rows.Add()
                ' The row just added is always the last one, so writing to Count - 1 fills the new
                ' instalment.
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first instalment carries the entry amount, the entry method and the
                    ' Vigência date. Its day is stored in wm_dia as text so that later instalments
                    ' can reuse it.
                    If wm_ntotalparc = 1 Then
                        .Item("valor") = entrada_f
                        .Item("id_formapag") = wm_id_formapagE
                        .Item("vencimento") = wm_vencE
                        wm_dia = wm_vencE.Day
                        'APENAS UMA PARCELA VAI DIZER AQUI OS DADOS DE COBRANÇA 
                        Select Case wm_id_formapagE
                            Case 1
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5
                                .Item("ncartao") = wm_ncartao
                                .Item("codbandeira") = 6
                        End Select
                    Else
                        .Item("valor") = demais_f
                        .Item("id_formapag") = wm_id_FormapagD
                        ' The month advances from the previous due date. The day is then replaced
                        ' by the best day, or by the first instalment's day when none was read, so
                        ' the month sequence does not drift when a day is clamped.
                        wm_vencE = wm_vencE.AddMonths(1)
                        ' For example, with a stored day of 31 and no best day, a following month
                        ' of 02 builds "31/02/..." and fails IsDate. The date is then left to
                        ' retorna_data_melhor_dia.
                        wm_dia = IIf(melhor_dia = -1, wm_dia, melhor_dia)
                        wm_mes = strzeron(Month(wm_vencE), 2)
                        wm_ano = strzeron(Year(wm_vencE), 4)
                        wm_datacrua = wm_dia + "/" + wm_mes + "/" + wm_ano
                        If IsDate(wm_datacrua) Then
                            .Item("vencimento") = CDate(wm_datacrua)
                        Else
                            'se for fevereiro ajuda a mudar os dias sempre
                            .Item("vencimento") = retorna_data_melhor_dia(wm_dia, wm_mes, wm_ano)
                        End If
                        'AQUI VOU DIZER OS DADOS DA FORMA DE PAGAMENTO DAS DEMAIS PARCELAS
                        Select Case wm_id_FormapagD
                            Case 1
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5
                                .Item("ncartao") = wm_ncartao
                                .Item("codbandeira") = 6
                        End Select
                    End If
                End With
            Next
            ''________________________________________________________________
            preco_liquido = 0
            adicional = 0
            TOTAL_FINANCIADO = 0
            ' The IOF factor: a 7.38 percent rate gives 1.0738.
            FATOR = 1 + iof_padrao / 100
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                ' All columns start at 0, so a label missing from the text leaves its column at 0.
                ' The IOF column is set only when its label is found.
                .Item("premioliquido") = 0 'premio_tarifa
                .Item("custoapolice") = 0
                .Item("adicional") = 0 'premio_tarifa
                .Item("descontocorretor") = 0 'VALOR EM DINHEIRO DO DESCONTO DO CORRETOR
                ''________________________________________________________
                pos = verifica_linha_texto(TextBox1, "Valor Líquido:")
                If pos <> 0 Then
                    ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                    ' Each amount is the first block after its "R$" label and is stored only when
                    ' numeric.
                    ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "Valor Líquido: R$"))
                    ws_linha = bloco_da_linha(ws_linha, 1)
                    If IsNumeric(ws_linha) Then
                        .Item("premioliquido") = ws_linha
                        preco_liquido = ws_linha
                    End If
                End If
                pos = verifica_linha_texto(TextBox1, "Custo de Apólice:")
                If pos <> 0 Then
                    ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                    ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "Custo de Apólice: R$"))
                    ws_linha = bloco_da_linha(ws_linha, 1)
                    If IsNumeric(ws_linha) Then
                        .Item("custoapolice") = ws_linha
                    End If
                End If
                pos = verifica_linha_texto(TextBox1, "IOF:")
                If pos <> 0 Then
                    ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                    ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "IOF: R$"))
                    ws_linha = bloco_da_linha(ws_linha, 1)
                    If IsNumeric(ws_linha) Then
                        .Item("IOF") = ws_linha
                    End If
                End If
                '_______________________________________________________
                'obter o total financiado
                pos = verifica_linha_texto(TextBox1, "Valor Total à vista:")
                If pos <> 0 Then
                    ws_linha = my_trim(conteudo_linha(TextBox1, pos))
                    ws_linha = my_trim(conteudo_linha_apostexto(ws_linha, "Valor Total à vista: R$"))
                    ws_linha = bloco_da_linha(ws_linha, 1)
                    If IsNumeric(ws_linha) Then
                        TOTAL_FINANCIADO = ws_linha
                    End If
                End If
                ' The formula equals total / FATOR minus net price minus policy cost. For example,
                ' a total of 1073.80 with net 900, cost 60 and FATOR 1.0738 gives 1000 - 900 - 60
                ' = 40.
                adicional = (TOTAL_FINANCIADO - preco_liquido * FATOR - custo_apolice * FATOR) / FATOR

                ' Results of 10 or less become 0. This includes negative results, such as those
                ' produced when the total line is absent and TOTAL_FINANCIADO stays 0.
                If adicional <= 10 Then
                    adicional = 0
                End If
                .Item("adicional") = adicional
            End With

            ' Only premios is accepted here; the cab_parcelas and parcelas rows keep their Added
            ' state.
            dsImportaMemoria.premios.AcceptChanges()
            ''________________________________________________________________
            stImporta.confirma = True
            carregar_financeiro_05118_nova = True
        Catch ex As Exception
            ' Rows added before the exception stay in the tables, and stImporta.confirma is left
            ' unchanged.
            carregar_financeiro_05118_nova = False
        End Try
    End Function

End Class
