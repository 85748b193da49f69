' Loads a proposal that has been pasted as text into TextBox1 into the in-memory dataset
' dsImportaMemoria: one seguro row with policy, vehicle and deductible data, and a coberturas row
' for each coverage value found. Each field is located by searching for a label line, where a
' result of zero means the label is missing, and then reading lines at fixed offsets from it, so
' the layout of the text decides which line holds which value. Read text is trimmed, stripped of
' spaces or uppercased before it is tested, and a column is written only when its test passes. The
' method reads stImporta for the proposal kind and vehicle description, and writes back the
' normalized description and the confirma flag.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once every section has been read, and False if any step throws; the exception
    ''' is discarded. Sections run independently, so a missing label skips only its own fields.
    ''' </summary>
    Public Function carregar_proposta_05118_2018() As Boolean
        Try
            ' The new row is filled through Rows(0), so it is the row being written only when
            ' seguro was empty before this call.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                .Item("tipoproposta") = 1 ' 1-NOVA LINHA 2-RENOVAÇÃO 3- ENDOSSO
                If stImporta.tipoproposta = "NR" Then
                    ' Only new ("NR") proposals look at the type line: the text below the "Tipo"
                    ' label decides between 1 and 2, and any other proposal kind is recorded as an
                    ' endorsement.
                    Dim contlinha_tipo As Integer = verifica_linha_texto_segunda(TextBox1, "Tipo")
                    If contlinha_tipo <> 0 Then
                        Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha_tipo + 1))
                        auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                        auxstring = UCase(auxstring)
                        ' Spaces are removed and the text is uppercased before testing, so "Novo"
                        ' or "N O V O" still keeps the value 1, while anything else, including an
                        ' empty line, turns it into 2.
                        If Not verificar_texto_existe_string(auxstring, "NOVO") Then
                            .Item("tipoproposta") = 2 ' 1-NOVA LINHA 2-RENOVAÇÃO 3- ENDOSSO
                        End If
                    End If
                Else
                    .Item("tipoproposta") = 3 ' 1-NOVA LINHA 2-RENOVAÇÃO 3- ENDOSSO
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If
                ' The label is matched in two spellings, one with stray spaces inside it. The
                ' start date is read from the line after it and the end date from the line after
                ' that.
                Dim contlinha As Integer = verifica_linha_texto_2(TextBox1, "Vi gênci a", "Vigência")
                If contlinha <> 0 Then
                    Dim auxstring As String
                    auxstring = my_trim(conteudo_linha(TextBox1, contlinha + 1))
                    auxstring = conteudo_linha_enquanto_cadeia(auxstring, "0123456789 /")
                    auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                    ' The cleaned text must pass IsDate before it is converted, so an unreadable
                    ' date leaves the column unset instead of throwing.
                    If IsDate(auxstring) Then
                        .Item("dtiniciovig") = CDate(auxstring)
                    End If
                    auxstring = my_trim(conteudo_linha(TextBox1, contlinha + 2))
                    auxstring = conteudo_linha_enquanto_cadeia(auxstring, "0123456789 /")
                    auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                    If IsDate(auxstring) Then
                        .Item("dtfinalvig") = CDate(auxstring)
                    End If
                End If
                If stImporta.tipoproposta = "NR" Then 'SE FOR PROPOSTA NOVA
                    ' The proposal number follows "Auto:" on the label line itself and is stored
                    ' only if it is numeric once spaces are removed; for example "Nº da proposta
                    ' Auto: 12 345" gives "12345".
                    Dim contlinha_prop_n As Integer = verifica_linha_texto(TextBox1, "da proposta Auto:")
                    If contlinha_prop_n <> 0 Then
                        Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha_prop_n))
                        auxstring = my_trim(conteudo_linha_apostexto(auxstring, "Auto:"))
                        auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                        If IsNumeric(auxstring) Then
                            .Item("nproposta") = auxstring
                        End If
                    End If
                    ' For a new proposal the policy number is cleared, and the endorsement number
                    ' below is cleared for every kind.
                    .Item("napolice") = ""
                End If
                .Item("nendosso") = ""
                ' The lines after "Ano/" are read at offsets 1, 3 and 5, giving the year, the
                ' zero-km answer and the fuel.
                contlinha = verifica_linha_texto(TextBox1, "Ano/")
                If contlinha <> 0 Then
                    Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha + 1))
                    auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                    ' Only a four-digit numeric year is accepted, and the same value goes into
                    ' both the model year and the manufacturing year.
                    If Len(auxstring) = 4 Then
                        If IsNumeric(auxstring) Then
                            .Item("anomod") = auxstring
                            .Item("anofab") = auxstring
                        End If
                    End If
                    auxstring = my_trim(conteudo_linha(TextBox1, contlinha + 3))
                    auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                    auxstring = UCase(auxstring)
                    ' Any answer starting with "S" sets zerovf; other answers leave the column
                    ' untouched.
                    If Mid(auxstring, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    End If
                    auxstring = my_trim(conteudo_linha(TextBox1, contlinha + 5))
                    auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                    auxstring = UCase(auxstring)
                    ' The combined case is tested first because a gasoline-and-alcohol line also
                    ' contains "COOL" and would otherwise become 1. For example "Gasolina e
                    ' Álcool" becomes "GASOLINAEÁLCOOL", which contains both markers, so the code
                    ' is 8. "COOL" matches "ÁLCOOL" with or without the accent. A line matching
                    ' none of the markers leaves the fuel unset.
                    If verificar_texto_existe_string(auxstring, "GASO") And verificar_texto_existe_string(auxstring, "COOL") Then
                        .Item("combustivel") = 8 '1-ETANOL  2-GASOLINA 3-DIESEL 4-GE 5-HIBRIDO 6-ELETRICO 7-FLEX 8-GASOLINA E ALCOOL
                    Else
                        If verificar_texto_existe_string(auxstring, "COOL") Then
                            .Item("combustivel") = 1 '1-ETANOL  2-GASOLINA 3-DIESEL 4-GE 5-HIBRIDO 6-ELETRICO 7-FLEX 8-GASOLINA E ALCOOL
                        Else
                            If verificar_texto_existe_string(auxstring, "GASOLINA") Then
                                .Item("combustivel") = 2 '1-ETANOL  2-GASOLINA 3-DIESEL 4-GE 5-HIBRIDO 6-ELETRICO 7-FLEX 8-GASOLINA E ALCOOL
                            Else
                                If verificar_texto_existe_string(auxstring, "DIESEL") Then
                                    .Item("combustivel") = 3 '1-ETANOL  2-GASOLINA 3-DIESEL 4-GE 5-HIBRIDO 6-ELETRICO 7-FLEX 8-GASOLINA E ALCOOL
                                End If
                            End If
                        End If
                    End If
                End If
                ' ChrW(243) is "ó", so both spellings are of the FIPE code label. The FIPE code,
                ' plate, chassis and vehicle-type line sit at offsets 1, 3, 5 and 7 after it.
                contlinha = verifica_linha_texto_2(TextBox1, "C" & ChrW(243) & "digo FIPE", "Códi go FIPE")
                If contlinha <> 0 Then
                    Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha + 1))
                    ' Only the first ten characters of the line are kept as the FIPE code string.
                    .Item("codigofipestring") = Mid(auxstring, 1, 10)
                    auxstring = my_trim(conteudo_linha(TextBox1, contlinha + 3))
                    ' Only the first block of the line is taken as the plate.
                    auxstring = bloco_da_linha(auxstring, 1)
                    If Len(auxstring) = 8 Then
                        ' "AVI-0000" is turned into an empty plate. A block shorter than eight
                        ' characters stores no plate at all.
                        .Item("placa") = IIf(auxstring = "AVI-0000", "", auxstring)
                    ElseIf Len(auxstring) > 8 Then
                        auxstring = Mid(auxstring, 1, 8)
                        ' A longer block is cut to eight characters. If the eighth is "/", the
                        ' plate was written without a hyphen: "ABC1234/..." is cut to "ABC1234",
                        ' and if its last four characters pass verifica_sulfixo_placa_no_padrao it
                        ' is stored as "ABC-1234".
                        If Mid(auxstring, Len(auxstring), 1) = "/" Then
                            auxstring = Mid(auxstring, 1, 7)
                            If verifica_sulfixo_placa_no_padrao(Mid(auxstring, 4, 4)) Then ' AAA0000
                                .Item("placa") = Mid(auxstring, 1, 3) & "-" & Mid(auxstring, 4, 4)
                            End If

                        Else
                            ' Otherwise the eight characters are taken as an already hyphenated
                            ' plate, for example "ABC-1234", and the suffix check runs on
                            ' positions 5 to 8.
                            If verifica_sulfixo_placa_no_padrao(Mid(auxstring, 5, 4)) Then
                                If auxstring = "AVI-0000" Then
                                    .Item("placa") = ""
                                Else
                                    .Item("placa") = auxstring
                                End If
                            End If
                        End If
                    End If
                    auxstring = my_trim(conteudo_linha(TextBox1, contlinha + 5))
                    auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                    ' The chassis is kept only when it is exactly 17 characters long after spaces
                    ' are removed.
                    If Len(auxstring) = 17 Then
                        .Item("chassi") = auxstring
                    End If
                    auxstring = my_trim(conteudo_linha(TextBox1, contlinha + 7))
                    auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                    auxstring = UCase(auxstring)
                    ' The door count defaults to 4 and becomes 0 when the vehicle-type line
                    ' mentions "MOTO". Otherwise it is taken from the first of "4P", "2P", "5P"
                    ' and "3P" found in the description, in that order.
                    .Item("portas") = 4
                    If verificar_texto_existe_string(auxstring, "MOTO") Then '2023
                        .Item("portas") = 0
                    Else
                        ' This reads descricaoseguro as it stands, before it is trimmed and
                        ' uppercased a few lines below.
                        auxstring = my_trim(stImporta.descricaoseguro)
                        If verificar_texto_existe_string(auxstring, "4P") Then '2023
                            .Item("portas") = 4
                        ElseIf verificar_texto_existe_string(auxstring, "2P") Then
                            .Item("portas") = 2
                        ElseIf verificar_texto_existe_string(auxstring, "5P") Then
                            .Item("portas") = 5
                        ElseIf verificar_texto_existe_string(auxstring, "3P") Then
                            .Item("portas") = 3
                        End If
                    End If
                End If

                ' The normalized description is written back to stImporta as well as to descr, so
                ' later readers of stImporta see the uppercased text.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro

                ' The deductible type is always 1, and its value stays 0 unless the line after
                ' "Franquia" yields a number.
                .Item("tipofranquia") = 1 '1- reduzida 2- normal 3- compreensiva
                .Item("vlfranquia") = 0
                contlinha = verifica_linha_texto(TextBox1, "Franquia")
                If contlinha <> 0 Then
                    Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha + 1))
                    ' The value is taken from the remainder after tirar_ultimo_bloco, not from the
                    ' line's own last block.
                    auxstring = tirar_ultimo_bloco(auxstring)
                    auxstring = ultimo_bloco(auxstring)

                    If IsNumeric(auxstring) Then
                        .Item("vlfranquia") = auxstring
                    End If
                End If

                ' ChrW(244) is "ô". The class number is read after "CLASSE" on the next line, and
                ' Val turns it into the numeric bonus.
                contlinha = verifica_linha_texto(TextBox1, "B" & ChrW(244) & "nus Atual")
                If contlinha <> 0 Then
                    Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha + 1))
                    auxstring = UCase(auxstring)
                    auxstring = my_trim(conteudo_linha_apostexto(auxstring, "CLASSE"))
                    auxstring = conteudo_linha_enquanto_cadeia(auxstring, "0123456789")
                    If IsNumeric(auxstring) Then
                        .Item("bonus") = Val(auxstring)
                    End If
                End If
                ' Armoring defaults to False and becomes True only when the line after either
                ' spelling of the label starts with "SIM".
                .Item("blindadovf") = False
                contlinha = verifica_linha_texto_2(TextBox1, "Blindado", "Bli ndado")
                If contlinha <> 0 Then
                    Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha + 1))
                    auxstring = UCase(auxstring)
                    If Mid(auxstring, 1, 3) = "SIM" Then
                        .Item("blindadovf") = True
                    End If
                End If

                .Item("tipouso") = "" '0 - SEM RESPOSTA 1-PARTICULAR 2-APP 3-ALUGUEL 4-ESCOLAR 5-TRANSPORTE ESCOLAR 6-TAXI 7-EXPORTAÇÃO MERCOSUL  8-EXPORTAÇÃO PARAGUAI 9-USO ESPECIAL/NECESSIDADES ESPECIAIS 10-OUTROS
                .Item("rastreador") = 1 '0 SALA 1 12 2 24
            End With
            ' These defaults feed the first coverage row: id_importacao 1 with value 100, unless
            ' the lines below change them.
            Dim idseguradora As Integer = 1
            Dim perfranquia As Single = 100
            Dim contlinha_perfranquia As Integer = verifica_linha_texto(TextBox1, "Franquia")
            If contlinha_perfranquia <> 0 Then
                Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha_perfranquia + 1))
                auxstring = conteudo_linha_fora_caracter_string(auxstring, " ")
                ' The test runs on the space-stripped line without uppercasing, and any deductible
                ' line lacking "COMPREENSIVA" switches the row's id_importacao to 3.
                If Not verificar_texto_existe_string(auxstring, "COMPREENSIVA") Then
                    idseguradora = 3
                End If

            End If

            ' The adjustment factor is read from the last block of the label line itself. "0,00"
            ' and non-numeric text keep the default of 100, so for example "Fator de Ajuste
            ' 105,00" gives a value of 105.
            Dim contlinha_perfranquia_2 As Integer = verifica_linha_texto_2(TextBox1, "Fator de Ajuste", "Fator de Aj uste")
            Dim auxstring2 As String = my_trim(conteudo_linha(TextBox1, contlinha_perfranquia_2))
            auxstring2 = ultimo_bloco(auxstring2)
            If auxstring2 <> "0,00" Then
                If IsNumeric(auxstring2) Then
                    perfranquia = CSng(auxstring2)
                End If
            End If
            ' The row is added whenever the factor is nonzero, so a text without an adjustment
            ' factor still produces a row with the value 100.
            If perfranquia <> 0 Then
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = idseguradora
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = perfranquia
            End If

            ' The two lines after "Franquia" are tested for material damage (id 5) and bodily
            ' damage (id 6). Spaces are removed first, which is why the labels are matched as
            ' single words.
            Dim contlinha2 As Integer = verifica_linha_texto(TextBox1, "Franquia")
            If contlinha2 <> 0 Then
                Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha2 + 2))
                Dim auxstring_converte As String

                auxstring_converte = conteudo_linha_fora_caracter_string(auxstring, " ")
                auxstring_converte = UCase(auxstring_converte)
                If verificar_texto_existe_string(auxstring_converte, "DANOSMATERIAIS") Then
                    auxstring = tirar_ultimo_bloco(auxstring)
                    auxstring_converte = ultimo_bloco(auxstring)
                    If IsNumeric(auxstring_converte) Then
                        ' Zero amounts written as "0,00" or "00,00" add no row. Values are stored
                        ' as the text read, not converted.
                        If auxstring_converte <> "00,00" And auxstring_converte <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = auxstring_converte
                        End If
                    End If
                End If

                auxstring = my_trim(conteudo_linha(TextBox1, contlinha2 + 3))
                auxstring_converte = conteudo_linha_fora_caracter_string(auxstring, " ")
                auxstring_converte = UCase(auxstring_converte)
                If verificar_texto_existe_string(auxstring_converte, "DANOSCORPORAIS") Then
                    auxstring = tirar_ultimo_bloco(auxstring)
                    auxstring_converte = ultimo_bloco(auxstring)
                    If IsNumeric(auxstring_converte) Then
                        If auxstring_converte <> "00,00" And auxstring_converte <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = auxstring_converte
                        End If
                    End If
                End If
            End If

            ' Death (id 7) is read from the "CS APP" line itself and disability (id 8) from the
            ' next one, while moral damages (id 10) come from two lines above the label.
            contlinha2 = verifica_linha_texto(TextBox1, "CS APP")
            If contlinha2 <> 0 Then
                Dim auxstring As String = my_trim(conteudo_linha(TextBox1, contlinha2))
                Dim auxstring_converte As String
                auxstring_converte = conteudo_linha_fora_caracter_string(auxstring, " ")
                auxstring_converte = UCase(auxstring_converte)
                If verificar_texto_existe_string(auxstring_converte, "MORTE") Then
                    auxstring = tirar_ultimo_bloco(auxstring)
                    auxstring_converte = ultimo_bloco(auxstring)
                    If IsNumeric(auxstring_converte) Then
                        If auxstring_converte <> "00,00" And auxstring_converte <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = auxstring_converte
                        End If
                    End If
                End If
                auxstring = my_trim(conteudo_linha(TextBox1, contlinha2 + 1))
                auxstring_converte = conteudo_linha_fora_caracter_string(auxstring, " ")
                auxstring_converte = UCase(auxstring_converte)
                If verificar_texto_existe_string(auxstring_converte, "INVALIDEZ") Then
                    auxstring = tirar_ultimo_bloco(auxstring)
                    auxstring_converte = ultimo_bloco(auxstring)
                    If IsNumeric(auxstring_converte) Then
                        If auxstring_converte <> "00,00" And auxstring_converte <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = auxstring_converte
                        End If
                    End If
                End If

                auxstring = my_trim(conteudo_linha(TextBox1, contlinha2 - 2))
                auxstring_converte = conteudo_linha_fora_caracter_string(auxstring, " ")
                auxstring_converte = UCase(auxstring_converte)
                If verificar_texto_existe_string(auxstring_converte, "MORAIS") Then
                    auxstring = tirar_ultimo_bloco(auxstring)
                    auxstring_converte = ultimo_bloco(auxstring)
                    If IsNumeric(auxstring_converte) Then
                        If auxstring_converte <> "00,00" And auxstring_converte <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = auxstring_converte
                        End If
                    End If
                End If
            End If

            ' confirma is set only after every section has run, so a failure leaves it unchanged.
            ' Rows added before the failure stay in dsImportaMemoria.
            stImporta.confirma = True
            carregar_proposta_05118_2018 = True
        Catch ex As Exception
            ' Exception details are dropped; the caller sees only False.
            carregar_proposta_05118_2018 = False
        End Try

    End Function

End Class
