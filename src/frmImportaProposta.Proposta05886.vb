' Reads a proposal printed as plain text in TextBox1 and copies its fields into the in-memory
' dataset dsImportaMemoria: one seguro row with dates, proposal type, proposal and policy numbers,
' vehicle data, deductible and usage, plus one coberturas row for each coverage amount found. Each
' field is found by searching for a label text and then reading lines at fixed distances above or
' below the matched line, so results depend on the exact line layout of the source text. The
' proposal type is worked out first as 1, 2 or 3. That type later decides which number fields are
' read and which line offsets apply to the deductible and coverages. A further layout check picks
' between two sets of coverage offsets, and only a run that ends without an exception sets
' stImporta.confirma and returns True.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once every field has been read. Any exception is caught and turned into False,
    ''' but rows already added to seguro and coberturas before the failure stay in the dataset, and
    ''' stImporta.confirma is left unchanged.
    ''' </summary>
    Function carregar_proposta_05886() As Boolean
        Try
            ' wcont holds the line index returned by the label searches, with 0 treated as not
            ' found throughout, and is briefly reused as a 1/0 flag. wlinhaiz is reused for three
            ' unrelated things: the vigência line index, a one-line shift for the FIPE block and
            ' the coverage id written for the basic coverage.
            Dim wcont, wlinhaiz As Integer
            Dim wlinha, wlinha2, wcampo As String

            ' Every seguro field below is written to Rows(0), so the method expects the seguro
            ' table to be empty on entry; only then is the new row the one being filled.
            dsImportaMemoria.seguro.Rows.Add()

            With dsImportaMemoria.seguro.Rows(0)

                ' The type starts at 1; the checks further down only ever raise it to 2 or 3.
                .Item("tipoproposta") = 1
                wlinhaiz = 0
                'data vigencia 
                wcont = verifica_linha_texto(TextBox1, "DO DIA")

                ' All the vigência and type checks run only when the label is found; otherwise
                ' dates stay unset and the type stays 1.
                If wcont <> 0 Then
                    wlinhaiz = wcont

                    ' The start date is first looked for on the matched line itself, keeping only
                    ' digits and slashes; when that gives a valid date, the following line is read
                    ' the same way for the end date.
                    wlinha = conteudo_linha_caracteres_validos(TextBox1, wcont, "0123456789/")
                    If IsDate(wlinha) Then
                        .Item("dtiniciovig") = CDate(wlinha)
                        wlinha = conteudo_linha_caracteres_validos(TextBox1, wcont + 1, "0123456789/")
                        If IsDate(wlinha) Then .Item("dtfinalvig") = CDate(wlinha)
                    Else
                        ' Otherwise the label may stand alone on one or two lines in a row; at
                        ' most two such lines are skipped and the next line is parsed as the start
                        ' date. wlinhaiz keeps the first match so the type checks below still
                        ' search from the original spot.
                        wlinha = my_trim(conteudo_linha(TextBox1, wcont))
                        If wlinha = "DO DIA" Then
                            wcont += 1
                            wlinha = my_trim(conteudo_linha(TextBox1, wcont))
                            If wlinha = "DO DIA" Then
                                wcont += 1
                                wlinha = my_trim(conteudo_linha(TextBox1, wcont))
                            End If
                        End If
                        ' The end date is read only when a start date was found, always from the
                        ' line right after it.
                        If IsDate(wlinha) Then
                            .Item("dtiniciovig") = CDate(wlinha)
                            wcont += 1
                            wlinha = my_trim(conteudo_linha(TextBox1, wcont))
                            If IsDate(wlinha) Then .Item("dtfinalvig") = CDate(wlinha)
                        End If
                    End If

                    ' Renova and Endossa are searched from the line before the vigência label,
                    ' giving type 2 or 3. The Boolean result is turned into 1 or 0 and tested as
                    ' an Integer, where any nonzero value counts as True.
                    wcont = If(verificar_texto_existe(TextBox1, "Renova", wlinhaiz - 1) = True, 1, 0)
                    If wcont Then
                        .Item("tipoproposta") = 2
                    Else
                        wcont = If(verificar_texto_existe(TextBox1, "Endossa", wlinhaiz - 1) = True, 1, 0)
                        If wcont Then
                            .Item("tipoproposta") = 3
                        Else
                            ' Fallback when neither word is found: the Tipo de Operação block
                            ' decides. Two lines above the match are checked for Endossa Apólice,
                            ' then the matched index itself for SUBSTITUIÇÃO (type 3) or RENOVA
                            ' (type 2); if nothing fits, the type stays 1.
                            wcont = verifica_linha_texto(TextBox1, "Tipo de Operação")
                            If wcont <> 0 Then
                                'linha anterior Tipo de operação
                                wlinha = my_trim(conteudo_linha(TextBox1, wcont - 2))
                                If verificar_texto_existe_string(wlinha, "Endossa Apólice") Then
                                    .Item("tipoproposta") = 3
                                Else
                                    'proxima linha Tipo de operação
                                    wlinha = my_trim(conteudo_linha(TextBox1, wcont))
                                    If verificar_texto_existe_string(wlinha, "SUBSTITUIÇÃO") Then
                                        .Item("tipoproposta") = 3
                                    Else
                                        If verificar_texto_existe_string(wlinha, "RENOVA") Then
                                            .Item("tipoproposta") = 2
                                        End If
                                    End If
                                End If

                            End If

                        End If
                    End If

                End If

                'n proposta
                wcont = verifica_linha_texto_2(TextBox1, "Nº da Proposta na CIA", "No da Proposta na CIA")

                ' The proposal number is the text after na CIA, cut at the first character that is
                ' not a digit, space, slash, dash or dot, then trimmed. Both spellings of the
                ' label (º and o) are accepted.
                If wcont <> 0 Then
                    wlinha = my_trim(conteudo_linha(TextBox1, wcont))
                    wlinha = my_trim(conteudo_linha_apostexto(wlinha, "na CIA"))
                    wlinha = my_trim(conteudo_linha_enquanto_cadeia(wlinha, "0123456789 /-."))
                    ' Values longer than 25 characters are dropped, leaving nproposta unset rather
                    ' than truncated.
                    If Len(wlinha) <= 25 Then .Item("nproposta") = wlinha
                Else
                    ' Only tried when no CIA proposal label exists; the number then follows the
                    ' word Renovação and gets the same cut and length limit.
                    wcont = verifica_linha_texto_2(TextBox1, "Nº da Proposta de Renovação", "No da Proposta de Renovação")
                    If wcont <> 0 Then
                        wlinha = my_trim(conteudo_linha(TextBox1, wcont))
                        wlinha = my_trim(conteudo_linha_apostexto(wlinha, "Renovação"))
                        wlinha = my_trim(conteudo_linha_enquanto_cadeia(wlinha, "0123456789 /-."))
                        If Len(wlinha) <= 25 Then .Item("nproposta") = wlinha
                    End If
                End If

                ' Both start as empty text, so they hold empty strings when no matching label is
                ' found below.
                .Item("napolice") = ""
                .Item("nendosso") = ""

                ' Types 1 and 2 read only a policy number; type 3 reads a combined
                ' policy/endorsement number and splits it into two fields.
                If .Item("tipoproposta") <> 3 Then
                    'apolice renovada
                    wcont = verifica_linha_texto_2(TextBox1, "Sob a sucursal/apólice nº", "Sob a sucursal/apólice no")
                    If wcont <> 0 Then
                        ' The number is the text after either spelling of the label, cut to
                        ' digits, spaces, slashes, dashes and dots, then trimmed.
                        wlinha = conteudo_linha_apostexto_2(TextBox1.Lines(wcont), "Sob a sucursal/apólice nº", "Sob a sucursal/apólice no")
                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890 /-.")
                        wlinha = my_trim(wlinha)
                        .Item("napolice") = wlinha

                    End If
                Else

                    wcont = verifica_linha_texto_2(TextBox1, "Sob a sucursal/apólice/endosso nº", "Sob a sucursal/apólice/endosso no")
                    If wcont <> 0 Then
                        wlinha = conteudo_linha_apostexto_2(TextBox1.Lines(wcont), "Sob a sucursal/apólice/endosso nº", "Sob a sucursal/apólice/endosso no")
                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890 /-.")
                        wlinha = my_trim(wlinha)
                        ' The combined number is split on dots: for 12.3456789.10 the leading
                        ' digits 12 plus a dot give 12., the digits after that prefix give
                        ' 3456789, so napolice becomes 12.3456789 and nendosso is whatever follows
                        ' 12.3456789., here 10.
                        wlinha2 = conteudo_linha_enquanto_cadeia(wlinha, "0123456789")
                        wlinha2 = wlinha2 + "."
                        wcampo = conteudo_linha_apostexto(wlinha, wlinha2)
                        wcampo = conteudo_linha_enquanto_cadeia(wcampo, "0123456789")
                        wlinha2 = wlinha2 + wcampo
                        wcampo = conteudo_linha_apostexto(wlinha, wlinha2 + ".")

                        .Item("napolice") = wlinha2
                        .Item("nendosso") = wcampo
                    End If

                End If

                'tipo endosso
                wcont = verifica_linha_texto(TextBox1, "Tipo de Operação")
                ' tipoendosso is set only when the line after Tipo de Operação starts with this
                ' exact 23-character text; in every other case the column is not touched.
                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont + 1)
                    If Mid(wlinha, 1, 23) = "SUBSTITUIÇÃO DE VEÍCULO" Then .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If

                'ano  modelo fabricação
                wcont = verifica_linha_texto(TextBox1, "Código FIPE Veículo")

                ' The line after the FIPE label sets a one-line shift: when it is numeric the FIPE
                ' and year lines keep their normal offsets (shift 0), otherwise they sit one line
                ' higher (shift 1). The shift is worked out even when the label is missing, but it
                ' is only used inside the If below.
                If IsNumeric(conteudo_linha(TextBox1, wcont + 1)) Then
                    wlinhaiz = 0
                Else
                    wlinhaiz = 1
                End If

                If wcont <> 0 Then
                    ' The year, passenger and 0KM blocks are on line +3 from the label, or +2 with
                    ' the shift.
                    wlinha = conteudo_linha(TextBox1, (wcont + 3) - wlinhaiz)
                    wlinha = my_trim(wlinha)


                    Dim campo1, campo2, campo3, ano, anodois As String


                    campo1 = ""
                    campo2 = ""
                    campo3 = ""
                    ano = ""
                    anodois = ""

                    Dim wpass As String

                    wpass = ""

                    ' Lines of at least 15 characters are read as three blocks, shorter ones as
                    ' two. A block longer than 3 characters is taken as the year pair, one of 2
                    ' characters or fewer as the passenger count, and a block equal to 0KM marks a
                    ' new vehicle. Later blocks override earlier ones, and a 3-character block
                    ' other than 0KM is ignored. Example: 2019/2020 5 0KM gives ano 2019/2020,
                    ' wpass 5 and anodois 0KM.
                    If Len(wlinha) >= 15 Then
                        campo1 = my_trim(bloco_da_linha(wlinha, 1))
                        campo2 = my_trim(bloco_da_linha(wlinha, 2))

                        campo3 = my_trim(bloco_da_linha(wlinha, 3))

                        If Len(campo1) > 3 Then ano = campo1
                        If Len(campo2) > 3 Then ano = campo2
                        If Len(campo3) > 3 Then ano = campo3

                        If Len(campo1) <= 2 Then wpass = campo1
                        If Len(campo2) <= 2 Then wpass = campo2
                        If Len(campo3) <= 2 Then wpass = campo3

                        If my_trim(campo1) = "0KM" Then anodois = campo1
                        If my_trim(campo2) = "0KM" Then anodois = campo2
                        If my_trim(campo3) = "0KM" Then anodois = campo3
                    Else

                        ' Short lines get no 0KM check, so zerovf is never set from them.
                        campo1 = my_trim(bloco_da_linha(wlinha, 1))
                        campo2 = my_trim(bloco_da_linha(wlinha, 2))

                        If Len(campo1) > 3 Then ano = campo1
                        If Len(campo2) > 3 Then ano = campo2

                        If Len(campo1) <= 2 Then wpass = campo1
                        If Len(campo2) <= 2 Then wpass = campo2


                    End If


                    ' Characters 1 to 4 and 6 to 9 of the year pair give the fabrication and model
                    ' years: 2019/2020 gives 2019 and 2020. When no year block was found, ano is
                    ' empty and Val returns 0 for both.
                    .Item("anofab") = Val(Mid(ano, 1, 4))
                    .Item("anomod") = Val(Mid(ano, 6, 4))

                    ' The passenger count is stored only when the short block is numeric; an empty
                    ' wpass leaves the column unset.
                    If IsNumeric(wpass) Then
                        .Item("passageiros") = Val(wpass)
                    End If


                    ' zerovf is only ever set to True here; it is never written False.
                    If my_trim(anodois) <> "" Then .Item("zerovf") = True




                    'codigo fipe
                    wlinha2 = conteudo_linha(TextBox1, wcont + 2 - wlinhaiz)
                    wlinha = conteudo_linha_apostexto(wlinha2, " ")
                    wlinha = my_trim(wlinha)
                    wlinha = conteudo_linha_antestexto(wlinha, " ", True)


                    ' Val returns 0 when the word does not start with digits, and that case takes
                    ' the spaced search below.
                    .Item("codigofipe") = Val(wlinha)

                    ' For a code of 0 the search text gets a space on each side, so a 0 inside an
                    ' earlier word cannot cut the description at the wrong place.
                    If my_trim(wlinha) = "0" Then
                        .Item("descr") = conteudo_linha_apostexto(wlinha2, " " + wlinha + " ")
                    Else
                        .Item("descr") = conteudo_linha_apostexto(wlinha2, wlinha)
                    End If

                End If


                'portas
                wcont = verifica_linha_texto(TextBox1, "Portas")
                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont + 1)
                    If IsNumeric(wlinha) Then
                        .Item("portas") = Val(wlinha)
                    Else
                        wlinha = conteudo_linha(TextBox1, wcont + 20)
                        wlinha = ultimo_bloco(wlinha)
                        If IsNumeric(wlinha) Then .Item("portas") = Val(wlinha)
                    End If

                End If

                'placa
                wcont = verifica_linha_texto(TextBox1, "Licença")

                ' The plate is on the line after Licença. A line starting with * is skipped, so no
                ' plate is stored.
                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont + 1)
                    wlinha = my_trim(wlinha)
                    If Mid(wlinha, 1, 1) <> "*" Then
                        wlinha = bloco_da_linha(wlinha, 1)
                        ' Only a 7-character first block that passes verifica_placa_no_padrao is
                        ' kept. It is stored with a dash after the third character, so ABC1234
                        ' becomes ABC-1234.
                        If Len(wlinha) = 7 Then
                            If verifica_placa_no_padrao(wlinha) Then
                                .Item("placa") = Mid(wlinha, 1, 3) + "-" + Mid(wlinha, 4, 4)
                            End If
                        End If
                    End If
                End If

                'chassi
                wcont = verifica_linha_texto(TextBox1, "Chassi")

                ' The chassis is the whole trimmed line after the label, stored without any format
                ' check.
                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont + 1)
                    .Item("chassi") = my_trim(wlinha)
                End If

                'renavam
                wcont = verifica_linha_texto(TextBox1, "Licença")
                ' The same line after Licença is read again. When it has a second block, its last
                ' block is taken as the renavam if it is 8 to 20 characters long.
                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont + 1)
                    wlinha = my_trim(wlinha)

                    If bloco_da_linha(wlinha, 2) <> "" Then
                        wlinha = ultimo_bloco(wlinha)
                        If Len(wlinha) >= 8 And Len(wlinha) <= 20 Then
                            .Item("renavam") = Val(wlinha)
                        End If
                    Else
                        ' With a single block on that line, the renavam is looked for under
                        ' Franquia:. If the two following lines are both numeric, the first one is
                        ' taken only when it is 8 to 20 characters long and has no dot or comma,
                        ' which keeps amounts such as 1.500,00 out.
                        wcont = verifica_linha_texto(TextBox1, "Franquia:")
                        If wcont <> 0 Then
                            wlinha = my_trim(conteudo_linha(TextBox1, wcont + 1))
                            wlinha2 = my_trim(conteudo_linha(TextBox1, wcont + 2))
                            If IsNumeric(wlinha) And IsNumeric(wlinha2) Then
                                If Len(wlinha) >= 8 And Len(wlinha) <= 20 Then
                                    If verificar_texto_existe_string(wlinha, ".") Or verificar_texto_existe_string(wlinha, ",") Then
                                    Else
                                        .Item("renavam") = Val(wlinha)
                                    End If
                                End If
                            Else
                                ' When those two lines are not both numeric, the first one is
                                ' stored without a length check, but only if a further marker text
                                ' is absent. Val turns text that does not start with digits into
                                ' 0.
                                wcont = verifica_linha_texto(TextBox1, "Trânsito + Gentil")
                                If wcont = 0 Then
                                    .Item("renavam") = Val(wlinha)
                                End If
                            End If
                        End If
                    End If

                End If

                'combustivel
                wcont = verifica_linha_texto(TextBox1, "Renavam")

                ' The fuel is the line after the Renavam label. Exact names map to the codes 1, 2,
                ' 3 and 8.
                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont + 1)
                    wlinha = my_trim(wlinha)

                    Select Case wlinha
                        Case "Álcool"
                            .Item("combustivel") = 1
                        Case "Gasolina"
                            .Item("combustivel") = 2
                        Case "Diesel"
                            .Item("combustivel") = 3
                        Case "Gasolina/Álcool"
                            .Item("combustivel") = 8
                        Case Else

                            ' With no exact match the whole text is searched. The combined
                            ' Gasolina/Álcool text is tested before its parts so that it wins over
                            ' them, and if nothing matches, combustivel is left unset.
                            If verifica_linha_texto(TextBox1, "Gasolina/Álcool") <> 0 Then
                                .Item("combustivel") = 8
                            ElseIf verifica_linha_texto(TextBox1, "Gasolina") <> 0 Then
                                .Item("combustivel") = 2
                            ElseIf verifica_linha_texto(TextBox1, "Álcool") <> 0 Then
                                .Item("combustivel") = 1
                            ElseIf verifica_linha_texto(TextBox1, "Diesel") <> 0 Then
                                .Item("combustivel") = 3
                            End If

                    End Select
                End If

                'bonus
                wcont = verifica_linha_texto(TextBox1, "Bônus Único")
                ' The bonus class is read two lines above Bônus Único, from the text after Classe;
                ' Val takes the leading number and gives 0 when there is none.
                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont - 2)
                    wlinha = conteudo_linha_apostexto(wlinha, "Classe")
                    .Item("bonus") = Val(wlinha)
                End If

                'tipo franquia
                .Item("tipofranquia") = 1
                ' tipofranquia defaults to 1. Only the first character of what
                ' conteudo_linha_numero returns for the Franquia: line is used, so a two-digit
                ' number counts as its first digit.
                wcont = verifica_linha_texto(TextBox1, "Franquia:")
                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont)
                    wlinha = conteudo_linha_numero(wlinha)
                    wlinha = Mid(wlinha, 1, 1)

                    If my_trim(wlinha) <> "" Then
                        If IsNumeric(wlinha) Then
                            ' The digit is mapped to a different stored code rather than copied: 2
                            ' becomes 8, 4 becomes 2, 5 to 8 become 4 to 7, and 1 and 3 keep their
                            ' value. A 0 or 9 leaves the default of 1.
                            Select Case wlinha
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


                '*****************************************

                'colisão 
                .Item("vlfranquia") = 0

                'valor franquia 

                wcont = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")

                ' The deductible sits 5 lines above the coverage header for type 3 and 3 lines
                ' above for the other types.
                If wcont <> 0 Then
                    If .Item("tipoproposta") = 3 Then
                        wlinha = conteudo_linha(TextBox1, wcont - 5)
                    Else
                        wlinha = conteudo_linha(TextBox1, wcont - 3)
                    End If

                    ' That line is used only when it has at least two blocks and its last block is
                    ' numeric; the trailing run of digits, dots and commas is then kept when it is
                    ' numeric.
                    If bloco_da_linha(wlinha, 2) <> "" And IsNumeric(ultimo_bloco(wlinha)) Then
                        wlinha = conteudo_linha_enquanto_cadeia_inverso(wlinha, "0123456789.,")
                        wlinha = conteudo_linha_enquanto_cadeia_inverso(wlinha, "0123456789.,")
                        If My_Trim(wlinha) <> "" Then
                            If IsNumeric(wlinha) Then
                                .Item("vlfranquia") = wlinha
                            End If
                        End If
                    Else
                        wcont = verifica_linha_texto(TextBox1, "Kit Gás")
                        If wcont <> 0 Then
                            wlinha = conteudo_linha(TextBox1, wcont - 3)
                            If bloco_da_linha(wlinha, 3) <> "" Then
                                wlinha = ultimo_bloco(wlinha)
                            Else
                                wlinha = conteudo_linha(TextBox1, wcont - 4)
                                If bloco_da_linha(wlinha, 3) <> "" Then
                                    wlinha = ultimo_bloco(wlinha)
                                Else
                                    wlinha = conteudo_linha(TextBox1, wcont - 5)
                                    If bloco_da_linha(wlinha, 3) <> "" Then
                                        wlinha = ultimo_bloco(wlinha)
                                    Else
                                        wlinha = conteudo_linha(TextBox1, wcont - 6)
                                        If bloco_da_linha(wlinha, 3) <> "" Then
                                            wlinha = ultimo_bloco(wlinha)
                                        End If
                                    End If
                                End If
                            End If

                        End If

                        ' The amount is stored as text in the form found; when nothing numeric
                        ' turns up, the 0 set above remains.
                        If My_Trim(wlinha) <> "" Then
                            If IsNumeric(wlinha) Then
                                .Item("vlfranquia") = wlinha
                            End If
                        End If
                    End If

                End If

                '*****************************************
                'kit gás
                wcont = verifica_linha_texto(TextBox1, "Veículo sem Kit gás")
                ' The three kit gas phrases are checked in this order and stored as 1, 2 or 3;
                ' when none is present, kitgas is left unset.
                If wcont <> 0 Then
                    .Item("kitgas") = 1
                Else
                    wcont = verifica_linha_texto(TextBox1, "Veículo com Kit gás e com a contratação da cobertura")
                    If wcont <> 0 Then
                        .Item("kitgas") = 2
                    Else
                        wcont = verifica_linha_texto(TextBox1, "Veículo com Kit gás sem a contratação da cobertura")
                        If wcont <> 0 Then .Item("kitgas") = 3
                    End If
                End If
                '*****************************************

                'tipo uso
                .Item("tipouso") = ""

                wcont = verifica_linha_texto(TextBox1, "CLÁUSULAS")
                ' The usage type is the line just before CLÁUSULAS, upper-cased.
                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont - 1)
                    wlinha = UCase(wlinha)

                    ' Any text starting with PARTICULAR is cut to that word; other values are
                    ' stored in full, and the empty default remains when the label is missing.
                    If Mid(wlinha, 1, 10) = "PARTICULAR" Then wlinha = "PARTICULAR"
                    .Item("tipouso") = wlinha
                End If


                'blindado
                .Item("blindadovf") = False
                ' A single line found with Blindado is enough to set True; otherwise the False set
                ' above remains.
                wcont = verifica_linha_texto(TextBox1, "Blindado")
                If wcont <> 0 Then
                    .Item("blindadovf") = True
                End If

                ' rastreador is always 1, whatever the text contains.
                .Item("rastreador") = 1
            End With

            'coberturas basicas
            wcont = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")

            ' The basic coverage id comes from two searches after the coverage header: Colisão
            ' present gives 1, or 2 when Determinado is also present; without Colisão it is 3, or
            ' 4 with Determinado.
            If wcont <> 0 Then

                If verificar_texto_existe(TextBox1, "Colisão", wcont + 1) Then
                    If verificar_texto_existe(TextBox1, "Determinado", wcont + 1) Then wlinhaiz = 2 Else wlinhaiz = 1
                Else
                    If verificar_texto_existe(TextBox1, "Determinado", wcont + 1) Then wlinhaiz = 4 Else wlinhaiz = 3

                End If
                ' Ids 1 and 3 read the amount after the full-indemnity sentence, while ids 2 and 4
                ' read it after Determinado ( R$; no row is added when the amount comes out empty.
                If wlinhaiz = 1 Or wlinhaiz = 3 Then

                    wcont = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")
                    If wcont <> 0 Then
                        wlinha = conteudo_linha(TextBox1, wcont)
                        wlinha = conteudo_linha_apostexto(wlinha, "Em caso de indenização integral, a mesma, será de")
                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        If wlinha <> "" Then
                            ' Each coverage is appended as a new coberturas row and then filled
                            ' through Rows.Count - 1, the index of that new row. The amount is
                            ' kept as text, for example 45.000,00.
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = wlinhaiz
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha

                        End If
                    End If
                Else
                    wcont = verifica_linha_texto(TextBox1, "Determinado ( R$")
                    If wcont <> 0 Then
                        wlinha = conteudo_linha(TextBox1, wcont)
                        wlinha = conteudo_linha_apostexto(wlinha, "Determinado ( R$")
                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        If wlinha <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = wlinhaiz
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha

                        End If


                    End If

                End If

            End If

            'coberturas
            If Not verifica_proposta_nova_portoseguro_windows() Then

                'danos corporais
                wcont = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")

                ' In the layout where the check above is False, the four amounts are read at fixed
                ' distances above the coverage header, and no coverage rows are added when the
                ' header is missing.
                If wcont <> 0 Then

                    ' The seguro row is read again through Rows(0) because the With block has
                    ' ended. Type 3 reads two lines further up and accepts the word Inalterada;
                    ' the other types do not.
                    If dsImportaMemoria.seguro.Rows(0).Item("tipoproposta") <> 3 Then

                        'danos pessoais
                        wlinha = conteudo_linha(TextBox1, wcont - 7)
                        ' Ids are written in the order read: 5 from 7 lines above, 6 from 3 above,
                        ' 7 from 6 above and 8 from 4 above.
                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        ' Amounts that are empty or exactly 0,00 are skipped; other spellings of
                        ' zero such as 0 or 0.00 still add a row.
                        If wlinha <> "" And wlinha <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                        End If

                        'danos materiais
                        wlinha = conteudo_linha(TextBox1, wcont - 3)
                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        If wlinha <> "" And wlinha <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                        End If

                        'morte 
                        wlinha = conteudo_linha(TextBox1, wcont - 6)
                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        If wlinha <> "" And wlinha <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                        End If

                        'invalidez
                        wlinha = conteudo_linha(TextBox1, wcont - 4)
                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        If wlinha <> "" And wlinha <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                        End If



                    Else

                        '*********************************************************
                        'endosso

                        'danos pessoais
                        wlinha = conteudo_linha(TextBox1, wcont - 9)
                        ' For type 3 the offsets become 9, 5, 8 and 6 lines above the header for
                        ' ids 5, 6, 7 and 8.
                        wlinha = my_trim(wlinha)

                        ' A line starting with Inalterada is stored with valor -1 instead of an
                        ' amount; otherwise the same digit extraction and 0,00 filter apply.
                        If Mid(wlinha, 1, 10) = "Inalterada" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = -1

                        Else

                            wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                            wlinha = my_trim(wlinha)
                            If wlinha <> "" And wlinha <> "0,00" Then

                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                            End If

                        End If

                        'danos materiais
                        wlinha = conteudo_linha(TextBox1, wcont - 5)
                        wlinha = my_trim(wlinha)

                        If Mid(wlinha, 1, 10) = "Inalterada" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = -1

                        Else

                            wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                            wlinha = my_trim(wlinha)
                            If wlinha <> "" And wlinha <> "0,00" Then

                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                            End If

                        End If

                        'morte 
                        wlinha = conteudo_linha(TextBox1, wcont - 8)
                        wlinha = my_trim(wlinha)

                        If Mid(wlinha, 1, 10) = "Inalterada" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = -1

                        Else

                            wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                            wlinha = my_trim(wlinha)
                            If wlinha <> "" And wlinha <> "0,00" Then

                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                            End If

                        End If

                        'invalidez
                        wlinha = conteudo_linha(TextBox1, wcont - 6)
                        wlinha = my_trim(wlinha)

                        If Mid(wlinha, 1, 10) = "Inalterada" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = -1

                        Else

                            wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                            wlinha = my_trim(wlinha)
                            If wlinha <> "" And wlinha <> "0,00" Then

                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                            End If

                        End If


                    End If


                End If
            Else

                wcont = verifica_linha_texto(TextBox1, "Kit Gás")

                If wcont <> 0 Then
                    wlinha = conteudo_linha(TextBox1, wcont - 3)
                    If bloco_da_linha(wlinha, 3) <> "" Then
                        wcont = wcont - 3
                    Else
                        wlinha = conteudo_linha(TextBox1, wcont - 4)
                        If bloco_da_linha(wlinha, 3) <> "" Then
                            wcont = wcont - 4
                        Else
                            wlinha = conteudo_linha(TextBox1, wcont - 5)
                            If bloco_da_linha(wlinha, 3) <> "" Then
                                wcont = wcont - 5
                            Else
                                wlinha = conteudo_linha(TextBox1, wcont - 6)
                                If bloco_da_linha(wlinha, 3) <> "" Then
                                    wcont = wcont - 6
                                End If
                            End If
                        End If
                    End If



                    'danos pessoais
                    wlinha = conteudo_linha(TextBox1, wcont - 4)
                    ' Counted from that line, id 5 is 4 lines up, id 6 is the line itself, id 7 is
                    ' 3 lines up and id 8 is 1 line up.
                    wlinha = my_trim(wlinha)

                    ' Inalterada gives valor -1 as in the type 3 branch, for every proposal type
                    ' in this layout.
                    If Mid(wlinha, 1, 10) = "Inalterada" Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = -1

                    Else

                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        If wlinha <> "" And wlinha <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                        End If

                    End If

                    'danos materiais
                    wlinha = conteudo_linha(TextBox1, wcont)
                    wlinha = my_trim(wlinha)

                    If Mid(wlinha, 1, 10) = "Inalterada" Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = -1

                    Else

                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        If wlinha <> "" And wlinha <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                        End If

                    End If

                    'morte 
                    wlinha = conteudo_linha(TextBox1, wcont - 3)
                    wlinha = my_trim(wlinha)

                    If Mid(wlinha, 1, 10) = "Inalterada" Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = -1

                    Else

                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        If wlinha <> "" And wlinha <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                        End If

                    End If

                    'invalidez
                    wlinha = conteudo_linha(TextBox1, wcont - 1)
                    wlinha = my_trim(wlinha)

                    If Mid(wlinha, 1, 10) = "Inalterada" Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = -1

                    Else

                        wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                        wlinha = my_trim(wlinha)
                        If wlinha <> "" And wlinha <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                        End If

                    End If

                End If



            End If

            'danos morais
            wcont = verifica_linha_texto(TextBox1, "DANOS MORAIS - COBERTURA ATÉ R$")

            ' The moral-damages amount follows its label on the same line and is read in both
            ' layouts, stored with id 10.
            If wcont <> 0 Then
                wlinha = conteudo_linha(TextBox1, wcont)
                wlinha = conteudo_linha_apostexto(wlinha, "DANOS MORAIS - COBERTURA ATÉ R$")
                wlinha = conteudo_linha_enquanto_cadeia(wlinha, "01234567890.,")
                wlinha = my_trim(wlinha)
                ' The same empty and 0,00 filter applies here as for the other coverages.
                If wlinha <> "" And wlinha <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wlinha
                End If
            End If


            ' The confirmation flag is set only after every read above completed without an
            ' exception.
            stImporta.confirma = True

            ' Assigning to the function name sets the return value; the Catch below sets False and
            ' discards the exception details.
            carregar_proposta_05886 = True
        Catch er As Exception
            carregar_proposta_05886 = False
        End Try
    End Function

End Class
