' Parses the plain text of a proposal held in TextBox1 into the in-memory dataset
' dsImportaMemoria. carregar_proposta_05665_2021 fills one seguro row with the proposal type,
' validity dates, proposal number, vehicle data, deductible, fuel and bonus, then appends coverage
' rows keyed by id_importacao. carregar_financeiro_05665_2021 fills cab_parcelas, parcelas and
' premios with the installment plan, due dates and premium breakdown. Both find labels with
' verifica_linha_texto, treat a zero result as "label not found", and then read the found line or
' a line a fixed offset away. Each adds a row and then writes through Rows(0), so the target
' tables must be empty before the call. Both set stImporta.confirma and return True only when
' parsing finishes; any exception returns False and leaves the rows already added in place.
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' True means every step ran without an exception, not that every field was found. A missing
    ''' label, or a value that fails its IsDate or IsNumeric check, leaves the column at its default
    ''' or unset.
    ''' </summary>
    Public Function carregar_proposta_05665_2021() As Boolean
        Try
            Dim ln As Integer
            Dim texto As String
            Dim texto2 As String

            ' The row is added but written through Rows(0). This is only the new row when seguro
            ' was empty beforehand; otherwise an older row is overwritten and the new one stays
            ' blank.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                ' Defaults to 1, and stImporta.tipoproposta "E" forces 3. Otherwise a "Tipo de
                ' Seguro:" value beginning with "RENOVA" keeps 1 and any other value gives 2. For
                ' example, "RENOVAÇÃO" stays 1 and "SEGURO NOVO" becomes 2. If the label is
                ' absent, the value stays 1.
                .Item("tipoproposta") = 1
                If stImporta.tipoproposta = "E" Then
                    .Item("tipoproposta") = 3
                Else
                    ln = verifica_linha_texto(TextBox1, "Tipo de Seguro:")
                    If ln <> 0 Then
                        texto = Trim(conteudo_linha(TextBox1, ln))
                        texto = Trim(conteudo_linha_apostexto(texto, "Tipo de Seguro:"))
                        ' The empty Then branch is deliberate: a renewal keeps the default of 1
                        ' set above.
                        If Mid(texto, 1, 6) = "RENOVA" Then
                        Else
                            .Item("tipoproposta") = 2
                        End If
                    End If
                End If

                ' First layout: the line after this label carries the start and end dates as its
                ' first two blocks, and the line after that holds the proposal number in its first
                ' block. The financial parser reads the same first block as the first due date.
                ln = verifica_linha_texto(TextBox1, "Proposta: Data Proposta - Hora")
                If ln <> 0 Then
                    texto = Trim(conteudo_linha(TextBox1, ln + 1))
                    texto2 = bloco_da_linha(texto, 1)
                    If IsDate(texto2) = True Then .Item("dtiniciovig") = CDate(texto2)
                    texto2 = bloco_da_linha(texto, 2)
                    If IsDate(texto2) = True Then .Item("dtfinalvig") = CDate(texto2)
                    texto = Trim(conteudo_linha(TextBox1, ln + 2))
                    texto2 = bloco_da_linha(texto, 1)
                    .Item("nproposta") = texto2
                Else
                    ' Fallback layout: the start date sits between "das 24 horas do dia" and "até
                    ' as 24 horas", and the end date is the last block of the same line. The
                    ' proposal number follows "Proposta:" on the next line. If neither label
                    ' exists, the dates and nproposta stay unset.
                    ln = verifica_linha_texto(TextBox1, "Dados do Seguro Vigência")
                    If ln <> 0 Then
                        texto = Trim(conteudo_linha(TextBox1, ln))
                        texto2 = conteudo_linha_entretexto(texto, "das 24 horas do dia", "até as 24 horas")
                        texto2 = Trim(texto2)
                        If IsDate(texto2) = True Then .Item("dtiniciovig") = CDate(texto2)
                        texto2 = ultimo_bloco(texto)
                        texto2 = Trim(texto2)
                        If IsDate(texto2) = True Then .Item("dtfinalvig") = CDate(texto2)
                        texto = Trim(conteudo_linha(TextBox1, ln + 1))
                        texto = conteudo_linha_apostexto(texto, "Proposta:")
                        texto = Trim(texto)
                        texto = bloco_da_linha(texto, 1)
                        .Item("nproposta") = texto
                    End If
                End If

                .Item("napolice") = ""
                .Item("nendosso") = ""

                ' Single-line layout: only the text after "Ano Modelo:" is used. Its first block
                ' is stored as both the model year and the manufacture year. The 0Km flag is read
                ' from the same remainder. A leading "S" sets zerovf, and any other value leaves
                ' zerovf untouched rather than False.
                ln = verifica_linha_texto(TextBox1, "Ano Fabricação / Ano Modelo:")
                If ln <> 0 Then
                    texto = Trim(conteudo_linha(TextBox1, ln))
                    texto = conteudo_linha_apostexto(texto, "Ano Modelo:")
                    texto2 = bloco_da_linha(texto, 1)
                    If IsNumeric(texto2) = True Then
                        .Item("anomod") = texto2
                        .Item("anofab") = texto2
                    End If
                    texto2 = conteudo_linha_apostexto(texto, "0Km:")
                    texto2 = Trim(texto2)
                    If Mid(texto2, 1, 1) = "S" Then .Item("zerovf") = True
                Else
                    ' Split layout: the year sits on the line above "Qtde Passageiros:". If the
                    ' line below is exactly "Ano Modelo:", the same year is also used as the
                    ' manufacture year. Otherwise anofab comes from the first block of the line
                    ' after "Tipo Cálculo:".
                    ln = verifica_linha_texto(TextBox1, "Qtde Passageiros:")
                    If ln <> 0 Then
                        texto = Trim(conteudo_linha(TextBox1, ln - 1))
                        If IsNumeric(texto) = True Then .Item("anomod") = texto
                        texto2 = Trim(conteudo_linha(TextBox1, ln + 1))
                        If texto2 = "Ano Modelo:" Then
                            .Item("anofab") = texto
                        Else
                            ln = verifica_linha_texto(TextBox1, "Tipo Cálculo:")
                            If ln <> 0 Then
                                texto = Trim(conteudo_linha(TextBox1, ln + 1))
                                texto = bloco_da_linha(texto, 1)
                                If IsNumeric(texto) = True Then .Item("anofab") = texto
                            End If
                        End If
                    End If

                    ' In this layout the 0Km label is searched on its own, whether or not the year
                    ' labels were found.
                    ln = verifica_linha_texto(TextBox1, "0Km:")
                    If ln <> 0 Then
                        texto = Trim(conteudo_linha(TextBox1, ln))
                        texto = Trim(conteudo_linha_apostexto(texto, "0Km:"))
                        If Mid(texto, 1, 1) = "S" Then .Item("zerovf") = True

                    End If
                End If

                ' The chassis is the text between "Chassi:" and "Placa:" on one line. The plate is
                ' stored only when verifica_placa_no_padrao accepts it, and a hyphen is inserted
                ' after the third character, so "ABC1234" becomes "ABC-1234".
                ln = verifica_linha_texto(TextBox1, "Chassi:")
                If ln <> 0 Then
                    texto = Trim(conteudo_linha(TextBox1, ln))
                    texto2 = conteudo_linha_entretexto(texto, "Chassi:", "Placa:")
                    texto2 = Trim(texto2)
                    .Item("chassi") = texto2
                    If verificar_texto_existe_string(texto, "Placa:") = True Then
                        texto = Trim(conteudo_linha_apostexto(texto, "Placa:"))
                        If verifica_placa_no_padrao(texto) = True Then
                            .Item("placa") = Mid(texto, 1, 3) & "-" & Mid(texto, 4, 4)
                        End If
                    End If
                    ' The passenger count is read from the line above "Chassi:". When that line
                    ' starts with "Data", the count is taken from two lines above instead.
                    texto = Trim(conteudo_linha(TextBox1, ln - 1))
                    If Mid(texto, 1, 4) = "Data" Then texto = Trim(conteudo_linha(TextBox1, ln - 2))
                    If IsNumeric(texto) = True Then .Item("passageiros") = Val(texto)
                End If

                ' The FIPE code is the text after ")(" on the line naming the FIPE site.
                ' Characters 1–6 and 8 are joined, skipping the seventh, and converted with Val.
                ' For example, "001234-5" becomes "0012345", which is stored as 12345, so leading
                ' zeros are dropped.
                ln = verifica_linha_texto(TextBox1, "www.fipe.org.br")
                If ln <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, ln))
                    texto = my_trim(conteudo_linha_apostexto(texto, ")("))
                    texto = Mid(texto, 1, 6) & Mid(texto, 8, 1)
                    If IsNumeric(texto) = True Then .Item("codigofipe") = Val(texto)
                End If


                ' The normalised description is written back into stImporta, so the door and fuel
                ' checks below, and any later reader, see the uppercase trimmed text.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro

                ' Two backward passes over digits and "P", then a forward pass over digits,
                ' isolate the door count from the description. When the result is not numeric,
                ' portas stays unset.
                texto = conteudo_linha_enquanto_cadeia_inverso(stImporta.descricaoseguro, "0123456789P")
                texto = conteudo_linha_enquanto_cadeia_inverso(texto, "0123456789P")
                texto = conteudo_linha_enquanto_cadeia(texto, "0123456789")
                If IsNumeric(texto) = True Then .Item("portas") = Val(texto)

                ' Defaults are type 1 with value 0. Without the "Franquia(s) Valor" header the
                ' type becomes 0. With the header but no "Casco" on the next line, the defaults
                ' stay. NORMAL is tested first, so a line containing both NORMAL and REDUZI gives
                ' 1. REDUZI alone gives 11, and anything else gives 9.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                ln = verifica_linha_texto(TextBox1, "Franquia(s) Valor")
                If ln <> 0 Then
                    If verificar_texto_existe(TextBox1, "Casco", ln + 1) = True Then
                        texto = my_trim(conteudo_linha(TextBox1, ln + 1))
                        If verificar_texto_existe_string(texto, "NORMAL") Then
                            .Item("tipofranquia") = 1
                        Else
                            If verificar_texto_existe_string(texto, "REDUZI") Then
                                .Item("tipofranquia") = 11
                            Else
                                .Item("tipofranquia") = 9
                            End If
                        End If

                        ' The deductible amount is isolated by two backward passes over digits,
                        ' comma and period. It is stored as text only if IsNumeric accepts it, and
                        ' otherwise stays 0.
                        texto = conteudo_linha_enquanto_cadeia_inverso(texto, "0123456789,.")
                        texto = conteudo_linha_enquanto_cadeia_inverso(texto, "0123456789,.")
                        If IsNumeric(texto) = True Then .Item("vlfranquia") = texto
                    End If
                Else
                    .Item("tipofranquia") = 0
                End If

                ' The order of the tests decides ties: "A/G" is tested before "GAS.", so a
                ' description with both gives 8. Matching is against uppercase markers because the
                ' description was uppercased above. With no marker, combustivel is left unset.
                If verificar_texto_existe_string(stImporta.descricaoseguro, "A/G") Then
                    .Item("combustivel") = 8
                Else
                    If verificar_texto_existe_string(stImporta.descricaoseguro, "GAS.") Then
                        .Item("combustivel") = 2
                    Else
                        If verificar_texto_existe_string(stImporta.descricaoseguro, "ALC.") Then
                            .Item("combustivel") = 1
                        Else
                            If verificar_texto_existe_string(stImporta.descricaoseguro, "DIES.") Then
                                .Item("combustivel") = 3
                            End If
                        End If
                    End If
                End If

                ' The bonus class appears under two spellings, and the accented one is tried
                ' first. Only the digits that conteudo_linha_enquanto_cadeia keeps from the text
                ' after the label are used. For example, "Classe de Bônus: 5" stores 5.
                ln = verifica_linha_texto(TextBox1, "Classe de Bônus:")
                If ln <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, ln))
                    texto = my_trim(conteudo_linha_apostexto(texto, "Classe de Bônus:"))
                    texto = conteudo_linha_enquanto_cadeia(texto, "0123456789")
                    If IsNumeric(texto) = True Then .Item("bonus") = Val(texto)
                Else
                    ln = verifica_linha_texto(TextBox1, "Classe do Bonus:")
                    If ln <> 0 Then
                        texto = my_trim(conteudo_linha(TextBox1, ln))
                        texto = my_trim(conteudo_linha_apostexto(texto, "Classe do Bonus:"))
                        texto = conteudo_linha_enquanto_cadeia(texto, "0123456789")
                        If IsNumeric(texto) = True Then .Item("bonus") = Val(texto)
                    End If
                End If

                ' These three columns get fixed values whatever the document says.
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = 1
            End With

            ' Each coverage found is appended at the end of the coverages table with an
            ' id_importacao code and its value as text. Casco (code 1) comes from the line after
            ' the header: the last block before "FIPE", reduced to digits and separators. It is
            ' stored whenever it is non-empty, without the zero or IsNumeric checks the other
            ' coverages use.
            ln = verifica_linha_texto_2(TextBox1, "Coberturas Lim. Máx", "Coberturas Lim: Máx")
            If ln <> 0 Then
                texto = conteudo_linha(TextBox1, ln + 1)
                If verificar_texto_existe_string(texto, "Casco") Then
                    texto = my_trim(conteudo_linha_antestexto(texto, "FIPE", True))
                    texto = ultimo_bloco(texto)
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                    texto = my_trim(texto)
                    If texto <> "" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                    End If
                End If
            End If

            ' Both the "RCF" and "RCFA" label variants are accepted. Material damage is stored as
            ' code 5 and is skipped when empty, equal to "0,00" or not numeric. Bodily, moral,
            ' death and disability coverages below follow the same pattern with codes 6, 10, 7 and
            ' 8.
            ln = verifica_linha_texto_2(TextBox1, "RCF - Danos Materiais", "RCFA - Danos Materiais")
            If ln <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, ln))
                texto = my_trim(conteudo_linha_apostexto(texto, "Danos Materiais"))
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                If texto <> "" And texto <> "0,00" And IsNumeric(texto) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If
            End If

            ' Bodily damage uses code 6, read from the text after "Danos Corporais".
            ln = verifica_linha_texto_2(TextBox1, "RCF - Danos Corporais", "RCFA - Danos Corporais")
            If ln <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, ln))
                texto = my_trim(conteudo_linha_apostexto(texto, "Danos Corporais"))
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                If texto <> "" And texto <> "0,00" And IsNumeric(texto) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If
            End If

            ' Moral and aesthetic damage uses code 10.
            ln = verifica_linha_texto_2(TextBox1, "RCF - Danos Morais / Estéticos", "RCFA - Danos Morais / Estéticos")
            If ln <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, ln))
                texto = my_trim(conteudo_linha_apostexto(texto, "Danos Morais / Estéticos"))
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                If texto <> "" And texto <> "0,00" And IsNumeric(texto) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If
            End If

            ' Occupant death uses code 7. It has a single label with no "RCFA"-style variant, so
            ' it uses verifica_linha_texto.
            ln = verifica_linha_texto(TextBox1, "APO - Morte ( por Ocupante )")
            If ln <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, ln))
                texto = my_trim(conteudo_linha_apostexto(texto, "APO - Morte ( por Ocupante )"))
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                If texto <> "" And texto <> "0,00" And IsNumeric(texto) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If
            End If

            ' Occupant disability uses code 8.
            ln = verifica_linha_texto(TextBox1, "APO - Invalidez (por Ocupante)")
            If ln <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, ln))
                texto = my_trim(conteudo_linha_apostexto(texto, "APO - Invalidez (por Ocupante)"))
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                If texto <> "" And texto <> "0,00" And IsNumeric(texto) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If
            End If

            ' confirma is set only when the whole parse reaches this point.
            stImporta.confirma = True
            carregar_proposta_05665_2021 = True
        Catch erro As Exception
            carregar_proposta_05665_2021 = False
        End Try
    End Function


    ''' <summary>
    ''' Builds the installment plan and premium breakdown from the same text in TextBox1. Returns
    ''' False on any exception, keeping the rows already added.
    ''' </summary>
    Public Function carregar_financeiro_05665_2021() As Boolean
        Try
            Dim cc2 As Integer
            Dim ln As Integer
            Dim texto As String
            Dim texto2 As String
            Dim texto3 As String

            Dim p_valoriof As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim p_valor As Single = 0
            Dim p_valorparc As Single = 0
            Dim p_formapag As Integer = 3
            Dim p_formapagparc As Integer = 3
            Dim p_ntransacao As String = ""
            ' The first due date defaults to today when the proposal date cannot be found below.
            Dim p_vencimento As Date = Today
            Dim p_ano As String = ""
            Dim p_mes As String = ""
            Dim p_dia As String = ""
            Dim diavencimento As Integer = -1
            Dim texto_data As String = ""

            ' The first due date is block 1 of the line after this label, the same value the
            ' proposal parser stores as dtiniciovig.
            ln = verifica_linha_texto(TextBox1, "Proposta: Data Proposta - Hora")
            If ln <> 0 Then
                texto = Trim(conteudo_linha(TextBox1, ln + 1))
                texto2 = bloco_da_linha(texto, 1)
                If IsDate(texto2) = True Then p_vencimento = CDate(texto2)
            End If

            ' As with seguro, the new row is written through Rows(0), so cab_parcelas must start
            ' empty.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
                ' The installment count comes from the line two below the label. In the "+" form,
                ' the digits after "+" give the count and the digits after "-" decide whether one
                ' is added. For example, if the digits after "+" are 9 and those after "-" are 1,
                ' the count is 10; if those after "-" are "0", it is 9.
                ln = verifica_linha_texto(TextBox1, "Condições de Pagamento: Código do Plano:")
                If ln <> 0 Then
                    texto = Trim(conteudo_linha(TextBox1, ln + 2))
                    If verificar_texto_existe_string(texto, "+") Then
                        texto2 = Trim(conteudo_linha_apostexto(texto, "+"))
                        texto2 = conteudo_linha_enquanto_cadeia(texto2, "0123456789")
                        texto3 = Trim(conteudo_linha_apostexto(texto, "-"))
                        texto3 = conteudo_linha_enquanto_cadeia(texto3, "0123456789")
                        If texto3 = "0" Then
                            .Item("qtdparcelas") = Val(texto2)
                        Else
                            .Item("qtdparcelas") = Val(texto2) + 1
                        End If
                    Else
                        ' Without "+", the last block before "parc" is used when numeric and at
                        ' most 12. For example, "10 parc" gives 10, while 15 leaves the default of
                        ' 1.
                        If verificar_texto_existe_string(texto, "parc") Then
                            texto2 = Trim(conteudo_linha_antestexto(texto, "parc", False))
                            texto2 = Trim(texto2)
                            texto2 = ultimo_bloco(texto2)
                            If my_isnumeric(texto2) Then
                                If Val(texto2) <= 12 Then
                                    .Item("qtdparcelas") = Val(texto2)
                                End If
                            End If
                        End If
                    End If
                    ' The last block of the first plan line is the first installment's value. The
                    ' last block of the following line is the value of every later installment.
                    ' CSng parses them with the current culture.
                    texto = Trim(conteudo_linha(TextBox1, ln + 2))
                    texto2 = ultimo_bloco(texto)
                    If IsNumeric(texto2) Then p_valor = CSng(texto2)
                    texto = Trim(conteudo_linha(TextBox1, ln + 3))
                    texto2 = ultimo_bloco(texto)
                    If IsNumeric(texto2) Then p_valorparc = CSng(texto2)
                End If
            End With

            p_formapag = 3
            p_formapagparc = 3
            Dim p_ncartao As String = ""
            Dim p_validadecartao As String = ""
            Dim p_codbandeira As Integer = 1

            ' An explicit due day overrides the day used for later installments. A value of -1
            ' means none was found, so they keep the first due date's day.
            ln = verifica_linha_texto(TextBox1, "Dia de Vencimento:")
            If ln <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, ln))
                texto = my_trim(conteudo_linha_apostexto(texto, "Vencimento:"))
                If IsNumeric(texto) Then diavencimento = Val(texto)
            End If

            ' Runs once per installment. The first installment uses p_valor and the parsed date.
            ' Each later one advances p_vencimento one month and builds the date from a day, that
            ' month and that year. Only the month and year of p_vencimento are used, so AddMonths
            ' clamping its day does not shift later days.
            For cc2 = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If cc2 = 1 Then
                        .Item("valor") = p_valor
                        .Item("id_formapag") = p_formapag
                        .Item("vencimento") = p_vencimento
                        ' The first installment's day is kept as the default day for all later
                        ' installments.
                        p_dia = p_vencimento.Day
                        If p_formapag = 5 Then
                            .Item("codbandeira") = p_codbandeira
                            .Item("ncartao") = p_ncartao
                            .Item("validadecartao") = p_validadecartao
                        End If
                        If p_formapag = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = p_valorparc
                        .Item("id_formapag") = p_formapagparc
                        If p_formapagparc = 5 Then
                            .Item("codbandeira") = p_codbandeira
                            .Item("ncartao") = p_ncartao
                            .Item("validadecartao") = p_validadecartao
                        End If
                        p_vencimento = p_vencimento.AddMonths(1)
                        ' When the built text is not a valid date, retorna_data_melhor_dia
                        ' resolves it. For example, with day 31 and a February month, "31/02/yyyy"
                        ' fails IsDate and is passed to that helper.
                        p_dia = IIf(diavencimento = -1, p_dia, diavencimento)
                        p_mes = strzeron(Month(p_vencimento), 2)
                        p_ano = strzeron(Year(p_vencimento), 4)
                        texto_data = p_dia & "/" & p_mes & "/" & p_ano

                        If IsDate(texto_data) = True Then
                            .Item("vencimento") = CDate(texto_data)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(p_dia, p_mes, p_ano)
                        End If

                        If p_formapagparc = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next

            ' p_ntransacao holds the line after the premium header. Its blocks 1, 2 and 3 become
            ' net premium, additional and IOF. If the header is missing, all three stay 0. "IOF"
            ' and "iof" address the same column because DataTable column lookup by name ignores
            ' case when unambiguous.
            p_ntransacao = ""
            ln = verifica_linha_texto(TextBox1, "Prêmio Líquido Encargos IOF")
            If ln <> 0 Then p_ntransacao = conteudo_linha(TextBox1, ln + 1)

            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                If p_ntransacao <> "" Then
                    .Item("premioliquido") = bloco_da_linha(p_ntransacao, 1)
                    .Item("adicional") = bloco_da_linha(p_ntransacao, 2)
                    .Item("iof") = bloco_da_linha(p_ntransacao, 3)
                End If
                .Item("descontocorretor") = 0
            End With

            ' Only premios is marked unchanged, so its row no longer reports as Added to change
            ' tracking, while the parcelas and cab_parcelas rows do.
            dsImportaMemoria.premios.AcceptChanges()

            ' confirma is set only when the whole financial parse completes.
            stImporta.confirma = True
            carregar_financeiro_05665_2021 = True
        Catch erro As Exception
            carregar_financeiro_05665_2021 = False
        End Try
    End Function


End Class
