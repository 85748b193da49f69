' Reads a vehicle insurance proposal from the plain text in TextBox1 and fills the first row of
' dsImportaMemoria.seguro and new rows of dsImportaMemoria.coberturas. It finds each label's line
' with the verifica_linha_texto helpers, where a result of 0 means the label was not found. It
' then reads lines at fixed offsets above or below that label and trims or filters them into
' numbers, dates and codes. Most fields get a default before their label is searched, so a missing
' label leaves that default in place. On success stImporta.confirma is set and True is returned;
' any exception returns False, and rows already added stay in place.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when every section runs without throwing. Sections run in order on the
    ''' same TextBox1 text and reuse linha and texto, so each section must set linha before using
    ''' it.
    ''' </summary>
    Public Function carregar_proposta_05355() As Boolean
        Try
            ' The With block below writes to index 0, so the fields land in this new row only when
            ' the seguro table is empty on entry.
            dsImportaMemoria.seguro.Rows.Add()
            Dim linha As Integer
            Dim texto As String
            Dim texto_2 As String

            Dim diferenca_linha As Integer

            With dsImportaMemoria.seguro(0)

                'Tipo da proposta
                .Item("tipoproposta") = 1
                ' tipoproposta stays 1 unless the line right after "Tipo de Operação" starts with
                ' "RENOVA", for example "RENOVACAO", which sets it to 2.
                linha = verifica_linha_texto(TextBox1, "Tipo de Operação")
                If linha <> 0 Then

                    texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                    If Mid(texto, 1, 6) = "RENOVA" Then
                        .Item("tipoproposta") = 2
                    End If
                End If

                'vigência
                linha = verifica_linha_texto(TextBox1, "DO DIA")
                If linha <> 0 Then

                    ' Start and end dates are read two and three lines below "DO DIA", keeping
                    ' only digits and slashes, so "Início xx/xx/xxxx" becomes "xx/xx/xxxx"; if
                    ' IsDate rejects the result, the date field is left unset.
                    texto = conteudo_linha_caracteres_validos(TextBox1, linha + 2, "0123456789/")
                    If IsDate(texto) Then
                        .Item("dtiniciovig") = CDate(texto)
                    End If

                    texto = conteudo_linha_caracteres_validos(TextBox1, linha + 3, "0123456789/")
                    If IsDate(texto) Then
                        .Item("dtfinalvig") = CDate(texto)
                    End If

                End If

                'número da proposta
                linha = verifica_linha_texto_2(TextBox1, "Nº Proposta:", "No Proposta:")
                If linha <> 0 Then

                    ' Both label spellings are accepted, with the ordinal sign or with "No". The
                    ' number is taken from the same line after the label and cut before the first
                    ' "(".
                    texto = my_trim(conteudo_linha(TextBox1, linha))
                    texto = my_trim(conteudo_linha_apostexto_2(texto, "Nº Proposta:", "No Proposta:"))
                    texto = my_trim(conteudo_linha_antestexto(texto, "(", True))

                    ' Longer values are skipped, so nproposta stays unset when more than 25
                    ' characters remain.
                    If Len(texto) <= 25 Then
                        .Item("nproposta") = texto
                    End If
                End If

                ' Policy and endorsement numbers are always cleared for this layout.
                .Item("napolice") = ""
                .Item("nendosso") = ""

                'dados do veículo ...

                diferenca_linha = 0
                linha = verifica_linha_texto(TextBox1, "Código FIPE Veículo")

                ' Picks the layout. When the line after "Código FIPE Veículo" is numeric the
                ' offset is 0, so the description line is linha+2 and the year line is linha+3.
                ' Otherwise both move up one, to linha+1 and linha+2.
                If IsNumeric(conteudo_linha(TextBox1, linha + 1)) = True Then
                    'a diferença é =0 pois na posição esperada está o código
                    'já na modelagem de outro cliente, que não possui linha separadora
                    'traz o código apenas na linha (linha+2)
                    diferenca_linha = 0
                Else
                    diferenca_linha = 1
                End If


                If linha <> 0 Then

                    texto = conteudo_linha(TextBox1, linha + 3 - diferenca_linha)

                    texto = my_trim(texto)

                    Dim texto_1 As String = ""
                    Dim texto_2_ As String = ""
                    Dim texto_3 As String = ""

                    Dim ano_fab_modelo_temp As String = ""
                    Dim passageiros_temp As String = ""
                    Dim zero_km_temp As String = ""


                    ' Lines of 15 or more characters are split into three blocks, shorter lines
                    ' into two. Each block is sorted by length: longer than 3 means model years, 2
                    ' or less means passengers, "0KM" means new vehicle. A later block overrides
                    ' an earlier match.
                    If Len(texto) >= 15 Then

                        ' For example, blocks "2019/2020", "5" and "0KM" give ano_fab_modelo_temp
                        ' "2019/2020", passengers_temp "5" and zero_km_temp "0KM"; "0KM" has
                        ' length 3, so it matches neither length rule.
                        texto_1 = my_trim(bloco_da_linha(texto, 1))
                        texto_2_ = my_trim(bloco_da_linha(texto, 2))
                        texto_3 = my_trim(bloco_da_linha(texto, 3))

                        If Len(texto_1) > 3 Then
                            ano_fab_modelo_temp = texto_1
                        End If
                        If Len(texto_2_) > 3 Then
                            ano_fab_modelo_temp = texto_2_
                        End If
                        If Len(texto_3) > 3 Then
                            ano_fab_modelo_temp = texto_3
                        End If


                        If Len(texto_1) <= 2 Then
                            passageiros_temp = texto_1
                        End If
                        If Len(texto_2_) <= 2 Then
                            passageiros_temp = texto_2_
                        End If
                        If Len(texto_3) <= 2 Then
                            passageiros_temp = texto_3
                        End If

                        If my_trim(texto_1) = "0KM" Then
                            zero_km_temp = texto_1
                        End If
                        If my_trim(texto_2_) = "0KM" Then
                            zero_km_temp = texto_2_
                        End If
                        If my_trim(texto_3) = "0KM" Then
                            zero_km_temp = texto_3
                        End If


                    Else

                        texto_1 = my_trim(bloco_da_linha(texto, 1))
                        texto_2_ = my_trim(bloco_da_linha(texto, 2))


                        If Len(texto_1) > 3 Then
                            ano_fab_modelo_temp = texto_1
                        End If
                        If Len(texto_2_) > 3 Then
                            ano_fab_modelo_temp = texto_2_
                        End If


                        If Len(texto_1) <= 2 Then
                            passageiros_temp = texto_1
                        End If
                        If Len(texto_2_) <= 2 Then
                            passageiros_temp = texto_2_
                        End If
                    End If


                    ' Fixed positions: characters 1-4 are the manufacture year and 6-9 the model
                    ' year, so "2019/2020" gives 2019 and 2020. If no year block was found, Val of
                    ' an empty string stores 0 in both.
                    .Item("anofab") = Val(Mid(ano_fab_modelo_temp, 1, 4))
                    .Item("anomod") = Val(Mid(ano_fab_modelo_temp, 6, 4))

                    ' The passengers field is written only when the chosen block is numeric; an
                    ' empty block fails IsNumeric and leaves it unset.
                    If IsNumeric(passageiros_temp) Then
                        .Item("passageiros") = Val(passageiros_temp)
                    End If


                    ' zerovf is only ever set to True here; when there is no "0KM" block the
                    ' column is not touched.
                    If my_trim(zero_km_temp) <> "" Then
                        .Item("zerovf") = True
                    End If

                    'primeira linha
                    texto = conteudo_linha(TextBox1, linha + 2 - diferenca_linha)

                    ' The FIPE code is the word after the first space of the description line,
                    ' taken up to the next space. For a line "A 12345 MODELO", texto_2 is "12345",
                    ' so codigofipe is 12345.
                    texto_2 = conteudo_linha_apostexto(texto, " ")
                    texto_2 = my_trim(texto_2)
                    texto_2 = conteudo_linha_antestexto(texto_2, " ", True)
                    .Item("codigofipe") = Val(texto_2)

                    ' A code of "0" is searched with spaces around it, so the split happens at the
                    ' standalone code and not at a zero inside another word. Otherwise the
                    ' description is the text after the code.
                    If my_trim(texto_2) = "0" Then
                        .Item("descr") = conteudo_linha_apostexto(texto, " " + texto_2 + " ")
                    Else
                        .Item("descr") = conteudo_linha_apostexto(texto, texto_2)
                    End If


                End If

                linha = verifica_linha_texto(TextBox1, "Portas")
                If linha <> 0 Then
                    ' Doors are on the line after "Portas"; Val reads the leading digits and gives
                    ' 0 when there are none.
                    texto = conteudo_linha(TextBox1, linha + 1)
                    .Item("portas") = Val(texto)
                End If


                ' Plate starts blank so the check below can tell whether the same-line attempt
                ' worked.
                .Item("placa") = ""

                linha = verifica_linha_texto(TextBox1, "Licença")
                If linha <> 0 Then

                    texto = my_trim(conteudo_linha(TextBox1, linha))
                    texto = my_trim(conteudo_linha_apostexto(texto, "Licença"))
                    ' First try: the text after "Licença" on the same line must be exactly 7
                    ' characters and pass verifica_placa_no_padrao. For example, "ABC1234" is
                    ' stored as "ABC-1234".
                    If texto <> "" And Len(texto) = 7 Then
                        If verifica_placa_no_padrao(texto) Then
                            .Item("placa") = Mid(texto, 1, 3) + "-" + Mid(texto, 4, 4)
                        End If
                    End If

                    If .Item("placa") = "" Then
                        ' Second try: the next line only needs at least 7 characters, and its
                        ' first 7 are formatted the same way.
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        If Len(texto) >= 7 Then
                            If verifica_placa_no_padrao(texto) Then
                                texto = Mid(texto, 1, 7)
                                .Item("placa") = Mid(texto, 1, 3) + "-" + Mid(texto, 4, 4)
                            End If
                        End If
                    End If
                End If

                'Chassi sobe uma linha quando na modelagem não tem linha separadora
                linha = verifica_linha_texto_2(TextBox1, "Chassi Nº", "Chassi No")
                If linha <> 0 Then
                    ' The chassis is read from the line after either label spelling.
                    texto = my_trim(conteudo_linha(TextBox1, linha + 1))

                    'para diminuir o texto no caso de tipo de blindagem e kit gás com texto depois do letreiro
                    If Mid(texto, 3, 1) = " " Then
                        texto = my_trim(conteudo_linha_apostexto(texto, " "))
                    End If

                    .Item("chassi") = my_trim(texto)
                End If


                linha = verifica_linha_texto(TextBox1, "PRÊMIOS ANUAIS")

                If linha <> 0 Then
                    ' renavam is stored only when the whole line after "PRÊMIOS ANUAIS" is
                    ' numeric; otherwise it stays unset.
                    texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                    If IsNumeric(texto) Then
                        .Item("renavam") = Val(texto)
                    End If
                End If

                linha = verifica_linha_texto(TextBox1, "Renavam")

                If linha <> 0 Then
                    ' Fuel is read from the line after "Renavam" and mapped to codes 1, 2, 3 and
                    ' 8; any other text, including different accents or case, leaves combustivel
                    ' unset.
                    texto = conteudo_linha(TextBox1, linha + 1)
                    texto = my_trim(texto)
                    Select Case texto
                        Case "Álcool"
                            .Item("combustivel") = 1
                        Case "Gasolina"
                            .Item("combustivel") = 2
                        Case "Diesel"
                            .Item("combustivel") = 3
                        Case "Gasolina/Álcool"
                            .Item("combustivel") = 8
                    End Select
                End If

                linha = verifica_linha_texto(TextBox1, "Bônus Único")
                If linha <> 0 Then
                    ' The bonus class is two lines above "Bônus Único", taken after the word
                    ' "Classe"; Val stores 0 when no number follows.
                    texto = conteudo_linha(TextBox1, linha - 2)
                    texto = conteudo_linha_apostexto(texto, "Classe")
                    .Item("bonus") = Val(texto)
                End If


                .Item("tipofranquia") = 1
                linha = verifica_linha_texto_apartirdalinha(TextBox1, "Franquia:", 100)

                If linha <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, linha))
                    texto = my_trim(conteudo_linha_apostexto(texto, "Franquia:"))
                    ' Only the first character after the label is used, then remapped: 1→1, 2→8,
                    ' 3→3, 4→2, 5→4, 6→5, 7→6, 8→7. A non-digit, "0" or "9" keeps the default 1.
                    texto = Mid(texto, 1, 1)

                    If my_trim(texto) <> "" Then
                        If IsNumeric(texto) Then
                            Select Case texto
                                Case "1"
                                    .Item("tipofranquia") = 1
                                Case "2"
                                    .Item("tipofranquia") = 8
                                Case "3"
                                    .Item("tipofranquia") = 3
                                Case "4"
                                    .Item("tipofranquia") = 2
                                Case "5"
                                    .Item("tipofranquia") = 4
                                Case "6"
                                    .Item("tipofranquia") = 5
                                Case "7"
                                    .Item("tipofranquia") = 6
                                Case "8"
                                    .Item("tipofranquia") = 7
                            End Select
                        End If
                    End If

                End If


                .Item("vlfranquia") = 0
                linha = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")
                If linha <> 0 Then
                    ' The deductible value is taken from two lines above "Cobertura do Veículo
                    ' Franquia", filtered to digits, dots and commas.
                    texto = conteudo_linha(TextBox1, linha - 2)

                    texto = conteudo_linha_enquanto_cadeia_inverso(texto, "0123456789.,")
                    texto = conteudo_linha_enquanto_cadeia_inverso(texto, "0123456789.,")

                    ' vlfranquia stays 0 unless the filtered text is non-blank and IsNumeric
                    ' accepts it.
                    If my_trim(texto) <> "" Then
                        If IsNumeric(texto) Then
                            .Item("vlfranquia") = texto
                        End If
                    End If
                End If

                ' Kit gas, armour and tracker are fixed values for this layout and are not read
                ' from the text.
                .Item("kitgas") = 1

                .Item("tipouso") = ""
                linha = verifica_linha_texto(TextBox1, "PRÊMIOS ANUAIS")
                If linha <> 0 Then
                    ' The usage type is the line just above "PRÊMIOS ANUAIS", in upper case. Any
                    ' line starting with "PARTICULAR" is cut to that word, and other text is kept
                    ' whole.
                    texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                    texto = UCase(texto)
                    If Mid(texto, 1, 10) = "PARTICULAR" Then
                        texto = "PARTICULAR"
                    End If
                    .Item("tipouso") = texto
                End If

                .Item("blindadovf") = False
                .Item("rastreador") = 1

            End With

            'coberturas

            linha = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")
            If linha <> 0 Then

                Dim id_tipo As Integer
                ' The cover type comes from whether "Colisão" and "Determinado" appear, checked
                ' from one line past the label: both give 2, only "Colisão" gives 1, only
                ' "Determinado" gives 4, neither gives 3.
                If verificar_texto_existe(TextBox1, "Colisão", linha + 1) Then
                    If verificar_texto_existe(TextBox1, "Determinado", linha + 1) Then
                        id_tipo = 2
                    Else
                        'Agregado
                        id_tipo = 1
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Determinado", linha + 1) Then
                        'Determinado
                        id_tipo = 4
                    Else
                        'Agregado
                        id_tipo = 3
                    End If
                End If

                ' Types 1 and 3 take the amount from the "Em caso de indenização integral" line;
                ' types 2 and 4 take it from the line with "Determinado ( R$". No cover row is
                ' added when no digits follow the label.
                If id_tipo = 1 Or id_tipo = 3 Then
                    linha = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")
                    If linha <> 0 Then
                        texto = conteudo_linha(TextBox1, linha)
                        texto = conteudo_linha_apostexto(texto, "Em caso de indenização integral, a mesma, será de")
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)
                        If texto <> "" Then

                            ' Each cover is appended as a new row and then addressed at Count - 1,
                            ' so earlier rows are never overwritten. The value is stored as the
                            ' extracted text, for example "75.000,00".
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = id_tipo
                            dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto

                        End If

                    End If

                Else

                    linha = verifica_linha_texto(TextBox1, "Determinado ( R$")
                    If linha <> 0 Then
                        texto = conteudo_linha(TextBox1, linha)
                        texto = conteudo_linha_apostexto(texto, "Determinado ( R$")
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)
                        If texto <> "" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = id_tipo
                            dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto

                        End If

                    End If

                End If

            End If


            'coberturas padrões

            linha = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")
            If linha <> 0 Then

                'Roubo e Furto A.I.
                texto = conteudo_linha(TextBox1, linha - 8)

                'Cobertura do Veículo Franquia     (Por veículo)
                '        Roubo e Furto R.O.D.   (Regra Ordenada de Distribuição)          2.500,00
                '        Colisão e/ou Incêndio                                            2.500,00
                '        *Casco - A.I. Parcial (Roubo e/ou Furto                          Não
                '        Indenização Integral                                            75.000,00
                '        Limite por Ocorrência (Por Veículo / Maior Prejuízo)             Sim
                '        Colisão e/ou Incêndio                                           75.000,00
                '        Em caso de indenização integral, a mesma, será de

                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                texto = my_trim(texto)
                ' Blank or "0,00" amounts add no row, so covers not contracted are skipped.
                If texto <> "" And texto <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If


                texto = conteudo_linha(TextBox1, linha - 4)
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                texto = my_trim(texto)
                ' Same rule for id 6: an empty or "0,00" amount on that line adds nothing.
                If texto <> "" And texto <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If


                texto = conteudo_linha(TextBox1, linha - 7)
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                texto = my_trim(texto)
                ' Same rule for id 7.
                If texto <> "" And texto <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If


                texto = conteudo_linha(TextBox1, linha - 5)
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                texto = my_trim(texto)
                ' Same rule for id 8.
                If texto <> "" And texto <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If

            End If

            ' Moral damages are read from the same line after the label and stored as cover id 10,
            ' skipping blank and "0,00".
            linha = verifica_linha_texto(TextBox1, "Danos Morais - Cobertura até R$")
            If linha <> 0 Then

                texto = my_trim(conteudo_linha(TextBox1, linha))
                texto = my_trim(conteudo_linha_apostexto(texto, "Danos Morais - Cobertura até R$"))
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                texto = my_trim(texto)
                If texto <> "" And texto <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If

            End If

            ' confirma is set only here, after every section has run.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Any exception ends the import with False. Rows already added to seguro and
            ' coberturas are not removed.
            Return False
        End Try
    End Function
End Class
