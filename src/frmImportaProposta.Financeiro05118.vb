' Reads an insurance proposal or endorsement held as text in TextBox1 and loads its financial data
' into the in-memory dataset dsImportaMemoria. Each function finds a labelled line and reads
' values from lines at fixed offsets from it. It then writes one header row to cab_parcelas, one
' row per instalment to parcelas, and one row to premios. Both functions take the IOF rate and
' policy cost from frmFinanceiroSeguroPL, and they share form-level fields (the wc_ bank fields
' and stImporta) with the rest of the class. Both write to Rows(0), so they expect cab_parcelas
' and premios to be empty when called.
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.Import.OpenXml
Imports Google.Apis.Drive.v3.Data

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the proposal layout. The start date comes from the line after "vigência de a". Under
    ''' "entrada ajustável" it reads the instalment count (offset 2), the entry line (offset 3), the
    ''' instalment line (offset 5) and, for non-debit instalments, the debit day (offset 6). It then
    ''' builds the instalment rows and the premium row. Any exception returns False, and rows added
    ''' before the failure stay in the tables.
    ''' </summary>
    Public Function carregar_financeiro_05118() As Boolean
        Try
            Dim i As Integer, l_pos As Integer, l_pos1 As Integer
            Dim x_coluna As String
            Dim x_linha As String, x_bloco_texto As String
            Dim n_valorentrada, n_valorrestante, n_valorcustoapolice As Single
            Dim n_iof_padrao As Single
            Dim v_opcao_pagamento_entrada As Integer, v_opcao_pagamento_parcelas As Integer
            Dim v_beneficiario1 As String
            Dim v_data As Date
            Dim v_mes As String, v_ano As String, v_parcela As String
            Dim v_diadebito As Integer
            Dim v_numdebito As String
            Dim v_nparcelas As Integer

            ' These values must already be set on the other form. The percentage drives both the
            ' grossing factor n_Percentual and the IOF column.
            n_iof_padrao = frmFinanceiroSeguroPL.wn_iofpadrao
            n_valorcustoapolice = frmFinanceiroSeguroPL.CalCustoApolice.Value

            n_valorentrada = 0
            n_valorrestante = 0

            ' Form-of-payment code 3 is the default for the entry and the later instalments. Only
            ' a line starting with "Débito" switches one of them to 1, and 1 is the only code for
            ' which bank details are copied into a row.
            v_opcao_pagamento_entrada = 3
            v_opcao_pagamento_parcelas = 3

            v_beneficiario1 = ""

            v_data = Today
            v_mes = ""
            v_ano = ""
            v_parcela = ""

            ' -1 means no debit day was found. The due-date loop then reuses the first
            ' instalment's day of the month.
            v_diadebito = -1
            v_numdebito = ""
            ' Starting at one means an entry row is produced even when no plan block is found.
            v_nparcelas = 1

            'identifica o dia a cair a entrada

            l_pos = verifica_linha_texto(TextBox1, "vigência de a")
            If l_pos <> 0 Then

                x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 1))

                ' Only a value that IsDate accepts replaces the default, so otherwise the entry
                ' falls due today.
                x_coluna = bloco_da_linha(x_linha, 1)
                If IsDate(x_coluna) Then
                    v_data = CDate(x_coluna)
                End If

            End If

            'Se houver PLANO = ENTRADA AJUSTÁVEL
            l_pos = verifica_linha_texto(TextBox1, "entrada ajustável")

            If l_pos <> 0 Then

                x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 3))
                ' When the entry line starts with "FCA", block 3 holds the amount and block 4
                ' holds a date that overrides the validity date.
                If Mid(x_linha, 1, 3) = "FCA" Then

                    v_opcao_pagamento_entrada = 3 'latin card

                    x_coluna = bloco_da_linha(x_linha, 4)
                    If IsDate(x_coluna) Then
                        v_data = CDate(x_coluna)
                    End If

                    x_coluna = bloco_da_linha(x_linha, 3)

                    If IsNumeric(x_coluna) Then
                        n_valorentrada = CSng(x_coluna)
                        ' The same amount also seeds the later instalments, so with no other
                        ' source every instalment equals the entry.
                        n_valorrestante = CSng(x_coluna)
                    End If

                Else

                    If Mid(x_linha, 1, 6) = "Débito" Then

                        v_opcao_pagamento_entrada = 1

                        ' The amount comes from two successive calls to the helper with digits and
                        ' separators. It is used only if IsNumeric accepts the result; otherwise
                        ' the entry stays at zero.
                        x_coluna = conteudo_linha_enquanto_cadeia_inverso(x_linha, "0123456789.,")
                        x_coluna = conteudo_linha_enquanto_cadeia_inverso(x_coluna, "0123456789.,")

                        If IsNumeric(x_coluna) Then
                            n_valorentrada = CSng(x_coluna)
                            n_valorrestante = CSng(x_coluna)
                        End If
                    Else
                        'para evitar débito automático na entrada
                        v_opcao_pagamento_entrada = 3
                    End If

                End If

                ' When the instalment line starts with "Débito", the text after "Corrente" holds
                ' three blocks: bank number, branch and account.
                x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 5))
                If Mid(x_linha, 1, 6) = "Débito" Then

                    v_opcao_pagamento_parcelas = 1

                    x_coluna = my_trim(conteudo_linha_apostexto(x_linha, "Corrente"))

                    x_bloco_texto = bloco_da_linha(x_coluna, 1)
                    If IsNumeric(x_bloco_texto) Then
                        ' A non-numeric block leaves wc_banco at whatever value it already held.
                        wc_banco = Val(x_bloco_texto)
                    End If

                    x_bloco_texto = bloco_da_linha(x_coluna, 2)

                    ' The length test matters because Mid with a start of zero throws on an empty
                    ' block. Only a trailing hyphen is removed from the branch.
                    If Len(x_bloco_texto) > 0 AndAlso Mid(x_bloco_texto, Len(x_bloco_texto), 1) = "-" Then
                        x_bloco_texto = Mid(x_bloco_texto, 1, Len(x_bloco_texto) - 1)
                    End If
                    wc_agencia = x_bloco_texto

                    wc_conta = bloco_da_linha(x_coluna, 3)

                    wc_pessoa = stImporta.pessoa
                    ' The person type chooses the expected digit count: "F" needs 11 digits and
                    ' any other value needs 14. Both read block 2 of the third line after the
                    ' correspondence-address label.
                    If stImporta.pessoa = "F" Then
                        l_pos1 = verifica_linha_texto(TextBox1, "logradouro de correspondência")
                        If l_pos1 <> 0 Then
                            x_coluna = my_trim(conteudo_linha(TextBox1, l_pos1 + 3))

                            x_coluna = bloco_da_linha(x_coluna, 2)

                            ' For example, 12345678901 becomes 123.456.789-01. Any other length
                            ' leaves wc_cpfcnpj unchanged.
                            If Len(x_coluna) = 11 Then
                                wc_cpfcnpj = Mid(x_coluna, 1, 3) & "." & Mid(x_coluna, 4, 3) & "." & Mid(x_coluna, 7, 3) & "-" & Mid(x_coluna, 10, 2)
                            End If
                        End If
                    Else
                        l_pos1 = verifica_linha_texto(TextBox1, "logradouro de correspondência")
                        If l_pos1 <> 0 Then
                            x_coluna = my_trim(conteudo_linha(TextBox1, l_pos1 + 3))

                            x_coluna = bloco_da_linha(x_coluna, 2)

                            ' For example, 12345678000199 becomes 12.345.678/0001-99.
                            If Len(x_coluna) = 14 Then
                                wc_cpfcnpj = Mid(x_coluna, 1, 2) & "." & Mid(x_coluna, 3, 3) & "." & Mid(x_coluna, 6, 3) & "/" & Mid(x_coluna, 9, 4) & "-" & Mid(x_coluna, 13, 2)
                            End If
                        End If
                    End If

                    ' The debit day is read from the same instalment line and accepted only in the
                    ' range 1 to 31. A value such as 0 or 45 keeps -1.
                    x_coluna = conteudo_linha_enquanto_cadeia_inverso(x_linha, "0123456789")

                    If IsNumeric(x_coluna) Then
                        If Val(x_coluna) < 32 And Val(x_coluna) > 0 Then
                            v_diadebito = CInt(x_coluna)
                        End If
                    End If

                Else

                    ' Without a "Débito" line, the day is looked for on the following line
                    ' instead.
                    v_opcao_pagamento_parcelas = 3

                    x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 6))

                    x_coluna = conteudo_linha_enquanto_cadeia_inverso(x_linha, "0123456789")

                    If IsNumeric(x_coluna) Then
                        If Val(x_coluna) < 32 And Val(x_coluna) > 0 Then
                            v_diadebito = CInt(x_coluna)
                        End If
                    End If

                End If

                ' The count is block 2 of the line two below the label. Only 1 to 12 is accepted;
                ' anything else keeps the default of 1.
                x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 2))

                x_coluna = bloco_da_linha(x_linha, 2)

                If IsNumeric(x_coluna) Then
                    If Val(x_coluna) < 13 And Val(x_coluna) > 0 Then
                        v_nparcelas = CInt(x_coluna)
                    End If
                End If


            End If


            'insere na tabela de parcelas se há parcelas a serem geradas

            If v_nparcelas <> 0 Then

                ' Rows(0) is the row just added only if cab_parcelas was empty beforehand.
                ' tipomovimento is always 1 in this function.
                dsImportaMemoria.cab_parcelas.Rows.Add() 'adiciona em cab_parcelas uma linha com as informações sobre parcelamento
                With dsImportaMemoria.cab_parcelas.Rows(0)
                    .Item("tipomovimento") = 1
                    .Item("qtdparcelas") = v_nparcelas
                End With

            End If

            'insere as parcelas com valores em memória, que serão usadas na geração dos recibos.
            Dim n_adicional As Single
            Dim n_Percentual As Single
            Dim n_premioliquido As Single, n_parcela As Single

            ' The loop bound is read back from the header row. Row 1 is the entry with its own
            ' date, and each later row steps one month on.
            For i = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")

                dsImportaMemoria.parcelas.Rows.Add()

                If i = 1 Then

                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("valor") = n_valorentrada
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = v_opcao_pagamento_entrada
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = v_data
                    v_parcela = v_data.Day
                    If v_opcao_pagamento_entrada = 1 Then 'ativa dados bancários apenas em parcelas com opcao_pagamento = 1
                        ' The wc_ fields are written only in the instalment debit branch above.
                        ' The entry row therefore takes whatever values these form fields hold at
                        ' this point.
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbanco") = wc_banco
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("agencia") = wc_agencia
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("conta") = wc_conta
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("pessoa") = wc_pessoa
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("cpfcnpj") = wc_cpfcnpj
                    End If

                Else
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("valor") = n_valorrestante
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = v_opcao_pagamento_parcelas
                    ' Only the month and year of v_data are used. AddMonths clamps a day such as
                    ' 31 to the month's last day, but v_parcela still keeps the first row's day.
                    v_data = v_data.AddMonths(1)

                    ' The due day is the debit day when one was found, otherwise the first
                    ' instalment's day of the month.
                    v_parcela = IIf(v_diadebito = -1, v_parcela, v_diadebito)

                    v_mes = Rotinas.strzeron(Month(v_data), 2)
                    v_ano = Rotinas.strzeron(Year(v_data), 4)

                    ' The string is built as day/month/year, so IsDate and CDate depend on a
                    ' culture that reads that order. When the day does not exist in the month,
                    ' such as 31 in a 30-day month, IsDate fails and retorna_data_melhor_dia
                    ' supplies the date.
                    Dim data As String = v_parcela & "/" & v_mes & "/" & v_ano

                    If IsDate(data) Then
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = CDate(data)
                    Else
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = retorna_data_melhor_dia(v_parcela, v_mes, v_ano)
                    End If
                    If v_opcao_pagamento_parcelas = 1 Then 'ativa dados bancários apenas em parcelas com opcao_pagamento = 1
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbanco") = wc_banco
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("agencia") = wc_agencia
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("conta") = wc_conta
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("pessoa") = wc_pessoa
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("cpfcnpj") = wc_cpfcnpj
                    End If

                End If

            Next

            n_premioliquido = 0
            n_adicional = 0
            n_parcela = 0

            ' Grossing factor: an IOF of 5 gives 1.05.
            n_Percentual = 1 + (n_iof_padrao / 100)

            'calcula valor do adicional
            dsImportaMemoria.premios.Rows.Add()

            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = n_valorcustoapolice
                .Item("adicional") = 0

                ' The net premium is on the line after the label, and the gross instalment is two
                ' lines above it.
                l_pos = verifica_linha_texto(TextBox1, "prêmio líquido")
                If l_pos <> 0 Then

                    x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 1))
                    If IsNumeric(x_linha) Then
                        ' The text is stored as is, and the DataTable converts it to the column's
                        ' type.
                        .Item("premioliquido") = x_linha
                        n_premioliquido = CSng(x_linha)
                    End If

                    x_linha = my_trim(conteudo_linha(TextBox1, l_pos - 2))
                    x_linha = conteudo_linha_enquanto_cadeia_inverso(x_linha, "0123456789.,")
                    x_linha = conteudo_linha_enquanto_cadeia_inverso(x_linha, "0123456789.,")

                    If IsNumeric(x_linha) Then
                        n_parcela = CSng(x_linha)

                    End If

                    ' Worked example: instalment 200, net 150, cost 10 and IOF 5 give (200 - 157.5
                    ' - 10.5) / 1.05 ≈ 30.48. Any result of 10 or less, including a negative one,
                    ' is set to zero.
                    n_adicional = (n_parcela - (n_premioliquido * n_Percentual) - (n_valorcustoapolice * n_Percentual)) / n_Percentual

                    If n_adicional <= 10 Then
                        n_adicional = 0
                    End If
                    .Item("adicional") = n_adicional
                    ' The IOF is computed from the values stored in the row. Continuing the
                    ' example, (150 + 10 + 30.48) × 5 / 100 ≈ 9.52. The IOF column is written only
                    ' when the net-premium label is found.
                    .Item("IOF") = (.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * n_iof_padrao / 100

                End If

                .Item("descontocorretor") = 0
                l_pos = verifica_linha_texto(TextBox1, "Parentesco / Vínculo:")


                If l_pos <> 0 Then

                    ' The discount is taken from the same line as its label, from the text that
                    ' follows the label.
                    x_linha = my_trim(conteudo_linha(TextBox1, l_pos))
                    x_linha = my_trim(conteudo_linha_apostexto(x_linha, "Parentesco / Vínculo:"))
                    x_linha = conteudo_linha_enquanto_cadeia(x_linha, "0123456789,.")
                    If IsNumeric(x_linha) Then
                        .Item("descontocorretor") = CSng(x_linha)
                    End If

                End If
            End With

            ' Only premios is committed here. The parcelas and cab_parcelas rows keep their Added
            ' state.
            dsImportaMemoria.premios.AcceptChanges()

            ' The flag is set only on the success path.
            stImporta.confirma = True

            Return True

        Catch ex As Exception
            ' On failure the flag keeps its previous value.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reads the endorsement layout. The validity start date can be overridden by "Data (FCA)", and
    ''' the gross total premium decides the movement type and the amounts. The payment code is
    ''' always 3 and no bank data is written. Returns False on any exception.
    ''' </summary>
    Public Function carregar_financeiro_05118_endosso() As Boolean
        Try
            Dim i As Integer, l_pos As Integer
            Dim x_coluna As String
            Dim x_linha As String
            Dim valor_total_parcela_primeira, valor_total_parcela_g, n_valorcustoapolice As Single
            Dim n_iof_padrao As Single
            Dim v_opcao_pagamento_entrada As Integer, v_opcao_pagamento_parcelas As Integer
            Dim v_beneficiario1 As String
            Dim v_data As Date
            Dim v_mes As String, v_ano As String, v_parcela As String
            Dim v_diadebito As Integer
            Dim v_numdebito As String
            Dim v_nparcelas As Integer

            n_iof_padrao = frmFinanceiroSeguroPL.wn_iofpadrao
            n_valorcustoapolice = frmFinanceiroSeguroPL.CalCustoApolice.Value

            valor_total_parcela_primeira = 0
            valor_total_parcela_g = 0

            v_opcao_pagamento_entrada = 3
            v_opcao_pagamento_parcelas = 3

            v_beneficiario1 = ""

            v_data = Today
            v_mes = ""
            v_ano = ""
            v_parcela = ""

            v_diadebito = -1
            v_numdebito = ""
            v_nparcelas = 1

            Dim valor_total_premio_g As Single

            valor_total_premio_g = 0

            'identifica o dia a cair a entrada

            l_pos = verifica_linha_texto(TextBox1, "Início de Vigência")
            If l_pos <> 0 Then

                ' The first block of the line after the label becomes the entry date if IsDate
                ' accepts it.
                x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 1))

                x_coluna = bloco_da_linha(x_linha, 1)
                If IsDate(x_coluna) Then
                    v_data = CDate(x_coluna)
                End If

            End If

            ' Both codes are fixed at 3 in this function, so no row here ever gets bank details.
            v_opcao_pagamento_entrada = 3 'latin card
            v_opcao_pagamento_parcelas = 3

            'data de entrada 
            l_pos = verifica_linha_texto(TextBox1, "Data (FCA)")

            If l_pos <> 0 Then

                ' A valid date on this line overrides the validity start date.
                x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 1))

                If IsDate(x_linha) Then
                    v_data = CDate(x_linha)
                End If

            End If

            l_pos = verifica_linha_texto(TextBox1, "Prêmio Bruto Total")
            If l_pos <> 0 Then

                ' The sign of this total chooses the movement type below and the branch of the
                ' premium split.
                x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 1))

                If IsNumeric(x_linha) Then
                    valor_total_premio_g = CSng(x_linha)
                End If

            End If

            ' Both spellings of the label are searched.
            l_pos = verifica_linha_texto_2(TextBox1, "Nº de Prestações", "No de Prestações")
            If l_pos <> 0 Then

                x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 1))

                If IsNumeric(x_linha) Then
                    ' Values outside 1 to 12 keep the default of 1.
                    If Val(x_linha) <= 12 And Val(x_linha) > 0 Then
                        v_nparcelas = Val(x_linha)
                    End If
                End If

            End If


            'insere na tabela de parcelas se há parcelas a serem geradas

            If v_nparcelas <> 0 Then

                dsImportaMemoria.cab_parcelas.Rows.Add() 'adiciona em cab_parcelas uma linha com as informações sobre parcelamento

                With dsImportaMemoria.cab_parcelas.Rows(0)

                    ' A positive total gives type 1. Zero or a negative total gives type 2.
                    If valor_total_premio_g > 0 Then
                        .Item("tipomovimento") = 1
                    Else
                        .Item("tipomovimento") = 2
                    End If

                    .Item("qtdparcelas") = v_nparcelas

                End With

            End If

            'insere as parcelas com valores em memória, que serão usadas na geração dos recibos.
            Dim n_adicional As Single
            Dim n_Percentual As Single
            Dim n_premioliquido As Single, n_parcela As Single

            ' Example: a total of -300 gives a first instalment of 300. Later instalments stay at
            ' zero because valor_total_parcela_g is never set on this path.
            If dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2 Then
                'endosso de cancelamento, o valor já foi definido em endosso.valor_total_parcela
                'o valor está negativo
                valor_total_parcela_primeira = valor_total_premio_g * -1
            Else
                'é endosso de acréscimo, o valor está positivo
                'tipomovimento = 1
                'Entrada ajustável não é definida por igualdade.

                l_pos = verifica_linha_texto(TextBox1, "Entrada Ajustável Valor")
                ' For type 1, this value becomes both the entry and every later instalment. If the
                ' label is missing, both stay at zero.
                If l_pos <> 0 Then

                    x_linha = my_trim(conteudo_linha(TextBox1, l_pos + 1))

                    If IsNumeric(x_linha) Then
                        valor_total_parcela_primeira = CSng(x_linha)
                        valor_total_parcela_g = CSng(x_linha)
                    End If

                End If

            End If

            For i = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")

                dsImportaMemoria.parcelas.Rows.Add()

                If i = 1 Then

                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("valor") = valor_total_parcela_primeira
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = v_opcao_pagamento_entrada
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = v_data
                    v_parcela = v_data.Day
                    'não há dados bancários para endosso

                Else
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("valor") = valor_total_parcela_g
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = v_opcao_pagamento_parcelas
                    v_data = v_data.AddMonths(1)

                    ' v_diadebito is never changed in this function, so every later instalment
                    ' falls on the first instalment's day of the month.
                    v_parcela = IIf(v_diadebito = -1, v_parcela, v_diadebito)

                    v_mes = Rotinas.strzeron(Month(v_data), 2)
                    v_ano = Rotinas.strzeron(Year(v_data), 4)

                    Dim data As String = v_parcela & "/" & v_mes & "/" & v_ano

                    If IsDate(data) Then
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = CDate(data)
                    Else
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = retorna_data_melhor_dia(v_parcela, v_mes, v_ano)
                    End If
                    'sem dados bancários

                End If

            Next

            n_premioliquido = 0
            n_adicional = 0
            n_parcela = 0

            n_Percentual = 1 + (n_iof_padrao / 100)

            'calcula valor do adicional
            dsImportaMemoria.premios.Rows.Add()

            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = n_valorcustoapolice
                .Item("adicional") = 0

                ' Totals of at least 644.28 keep the form's policy cost and derive the net premium
                ' from it. Smaller totals, including every negative one, split the total with
                ' fixed ratios instead.
                If valor_total_premio_g >= 644.28 Then
                    ' Example with IOF 5 and cost 20: a total of 1050 gives 1050 / 1.05 - 20 =
                    ' 980. The IOF is then (980 + 20) × 0.05 = 50, which brings the sum back to
                    ' 1050.
                    n_premioliquido = ((valor_total_premio_g) / n_Percentual) - (n_valorcustoapolice) 'o adicional fica zerado para não acrescentar segunda parcela
                Else
                    'n_premioliquido aproximado.
                    If n_Percentual <> 0 Then
                        ' Example with IOF 5: a total of 126 gives 126 / 1.26 = 100 net, a cost of
                        ' 20 and an IOF of 6, which together come back to 126.
                        n_premioliquido = valor_total_premio_g / ((1.2) * n_Percentual)
                    End If
                    n_valorcustoapolice = n_premioliquido * 0.2
                    .Item("custoapolice") = n_valorcustoapolice
                End If

                .Item("premioliquido") = n_premioliquido

                ' This uses the local cost, which the lower branch has replaced with 20% of the
                ' net premium.
                .Item("IOF") = (n_premioliquido + n_valorcustoapolice) * n_iof_padrao / 100

                .Item("descontocorretor") = 0

            End With

            ' As in the proposal import, only premios is committed.
            dsImportaMemoria.premios.AcceptChanges()

            stImporta.confirma = True

            Return True

        Catch ex As Exception
            ' Rows added before an exception remain, and the confirm flag is not set.
            Return False
        End Try
    End Function

End Class
