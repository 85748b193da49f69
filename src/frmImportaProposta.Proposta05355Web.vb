' Reads a proposal pasted as text into TextBox1 and loads it into the in-memory dataset. It fills
' one row of dsImportaMemoria.seguro with the validity dates, proposal type and number, vehicle
' data, deductible and gas-kit fields. It then appends rows to dsImportaMemoria.coberturas, each
' holding a numeric id_importacao and the amount text that was captured. Each field is found by
' locating a label line and reading that line or a line at a fixed offset from it, so any change
' in the text layout changes what gets captured. A field whose label is missing keeps its default
' or stays unset, and any exception makes the function return False.
Imports DevExpress.XtraEditors
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only after every section has run. The work happens inside the With block, which
    ''' edits Rows(0), so the seguro table must be empty on entry for the row added just before it
    ''' to be the one that gets filled.
    ''' </summary>
    Public Function carregar_proposta_05355_web() As Boolean

        Try
            Dim f As Integer
            Dim g As Integer
            Dim valor As String
            Dim valor1 As String
            ' Set when the expected chassis block is not exactly 17 characters long. It triggers a
            ' second search for the chassis on other lines further down.
            Dim renavem_com_erro As Boolean
            renavem_com_erro = False

            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)

                ' The code treats a result of 0 as label not found. The start date is read five
                ' lines below the VIGÊNCIA label and the end date six lines below. Each is stored
                ' only when IsDate accepts the text left after filtering to digits and slashes.
                f = verifica_linha_texto(TextBox1, "VIGÊNCIA")
                If f <> 0 Then
                    f = f + 5
                    valor = conteudo_linha_caracteres_validos(TextBox1, f, "0123456789/")
                    If IsDate(valor) Then
                        .Item("dtiniciovig") = CDate(valor)
                    End If
                    valor = conteudo_linha_caracteres_validos(TextBox1, f + 1, "0123456789/")
                    If IsDate(valor) Then
                        .Item("dtfinalvig") = CDate(valor)
                    End If
                End If

                ' Defaults to 1. It becomes 2 only when the line right after "Tipo de Operação"
                ' contains RENOVAÇÃO.
                .Item("tipoproposta") = 1
                f = verifica_linha_texto(TextBox1, "Tipo de Operação")
                If f <> 0 Then
                    valor = conteudo_linha(TextBox1, f + 1)
                    If verificar_texto_existe_string(valor, "RENOVAÇÃO") Then
                        .Item("tipoproposta") = 2
                    End If
                End If

                ' Three labels are tried in order, each in both the "Nº" and "No" spellings. "Nº
                ' da Proposta de" is a prefix of the renewal label, so it has to come last, or the
                ' text after the shorter label would still include "Renovação". The value is the
                ' rest of the label line, cut to 25 characters: a 30-character number keeps its
                ' first 25.
                f = verifica_linha_texto_2(TextBox1, "Nº da Proposta na CIA", "No da Proposta na CIA")
                If f <> 0 Then
                    valor = conteudo_linha(TextBox1, f)
                    valor = my_trim(conteudo_linha_apostexto_2(valor, "Nº da Proposta na CIA", "No da Proposta na CIA"))
                    If my_trim(valor) <> "" Then
                        If Len(valor) > 25 Then
                            valor = Mid(valor, 1, 25)
                        End If
                        .Item("nproposta") = valor
                    End If
                Else

                    f = verifica_linha_texto_2(TextBox1, "Nº da Proposta de Renovação", "No da Proposta de Renovação")
                    If f <> 0 Then
                        valor = conteudo_linha(TextBox1, f)
                        valor = my_trim(conteudo_linha_apostexto_2(valor, "Nº da Proposta de Renovação", "No da Proposta de Renovação"))
                        If my_trim(valor) <> "" Then
                            If Len(valor) > 25 Then
                                valor = Mid(valor, 1, 25)
                            End If
                            .Item("nproposta") = valor
                        End If
                    Else

                        f = verifica_linha_texto_2(TextBox1, "Nº da Proposta de", "No da Proposta de")
                        If f <> 0 Then
                            valor = conteudo_linha(TextBox1, f)
                            valor = my_trim(conteudo_linha_apostexto_2(valor, "Nº da Proposta de", "No da Proposta de"))
                            If my_trim(valor) <> "" Then
                                If Len(valor) > 25 Then
                                    valor = Mid(valor, 1, 25)
                                End If
                                .Item("nproposta") = valor
                            End If
                        End If
                    End If
                End If

                ' Policy, endorsement and endorsement-type fields are always blank for this
                ' import, and zerovf is always False.
                .Item("napolice") = ""
                .Item("nendosso") = ""
                .Item("tipoendosso") = ""
                .Item("zerovf") = False

                ' This label line anchors the whole vehicle block. Line f+2 holds year,
                ' passengers, plate, chassis and renavam. Line f+1 holds the FIPE code, fuel and
                ' doors. Line f+6 holds the bonus class.
                f = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora da impressão")
                If f <> 0 Then
                    valor = conteudo_linha(TextBox1, f + 2)
                    ' The year of manufacture comes from characters 1 to 4 and the model year from
                    ' characters 6 to 9, with character 5 as the separator. Val returns 0 for
                    ' non-numeric text.
                    .Item("anofab") = Val(Mid(valor, 1, 4))
                    .Item("anomod") = Val(Mid(valor, 6, 4))
                    valor1 = bloco_da_linha(valor, 2)
                    If IsNumeric(valor1) Then
                        ' The passenger count is accepted only below 100, which rejects a block
                        ' that holds some other number.
                        If Val(valor1) < 100 Then
                            .Item("passageiros") = Val(valor1)
                        End If
                    End If
                    valor1 = bloco_da_linha(valor, 3)
                    ' A 7-character block 3 is taken as the plate and gets a hyphen after its
                    ' third character, so ABC1234 becomes ABC-1234. The chassis is then expected
                    ' in block 4 and the renavam in block 5.
                    If Len(valor1) = 7 Then
                        .Item("placa") = Mid(valor1, 1, 3) & "-" & Mid(valor1, 4, 5)
                        valor1 = bloco_da_linha(valor, 4)
                        If Len(valor1) = 17 Then
                            .Item("chassi") = valor1
                            valor1 = bloco_da_linha(valor, 5)
                            If IsNumeric(valor1) Then
                                .Item("renavam") = Val(valor1)
                            End If
                        Else
                            ' Block 4 was not a 17-character chassis. The flag is raised, and that
                            ' same block is still stored as renavam if it is numeric.
                            renavem_com_erro = True
                            If IsNumeric(valor1) Then
                                .Item("renavam") = Val(valor1)
                            End If
                        End If
                    Else
                        ' Without a 7-character plate, the layout is taken to be shifted one block
                        ' left: the chassis is expected in block 3 and the renavam in block 4.
                        If Len(valor1) = 17 Then
                            .Item("chassi") = valor1
                            valor1 = bloco_da_linha(valor, 4)
                            If IsNumeric(valor1) Then
                                .Item("renavam") = Val(valor1)
                            End If
                        Else
                            renavem_com_erro = True
                            If IsNumeric(valor1) Then
                                .Item("renavam") = Val(valor1)
                            End If
                        End If
                    End If

                    'corrige erro de postagem do arquivo
                    If renavem_com_erro Then
                        ' Fallback chassis search. The trimmed line after the first marker is kept
                        ' only if it is exactly 17 characters long. The second marker is searched
                        ' only when the first marker exists but its next line has the wrong
                        ' length; if the first marker is absent, the chassis stays unset.
                        g = verifica_linha_texto(TextBox1, "indenização e região de contratação")
                        If g <> 0 Then
                            valor1 = my_trim(conteudo_linha(TextBox1, g + 1))
                            If Len(valor1) = 17 Then
                                .Item("chassi") = valor1
                            Else
                                g = verifica_linha_texto(TextBox1, "www.molicar.com.br")
                                If g <> 0 Then
                                    valor1 = my_trim(conteudo_linha(TextBox1, g + 1))
                                    If Len(valor1) = 17 Then
                                        .Item("chassi") = valor1
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ' Line f+1 is trimmed. Its block 2 is the FIPE code when numeric. Its last
                    ' block is the door count, accepted only below 10.
                    valor = my_trim(conteudo_linha(TextBox1, f + 1))
                    valor1 = bloco_da_linha(valor, 2)
                    If IsNumeric(valor1) Then
                        .Item("codigofipe") = Val(valor1)
                    End If

                    valor1 = ultimo_bloco(valor)
                    If IsNumeric(valor1) Then
                        If Val(valor1) < 10 Then
                            .Item("portas") = Val(valor1)
                        End If
                    End If

                    ' Dropping the last block (the doors) makes the fuel name the new last block.
                    ' Only the four listed names map, to codes 1, 2, 3 and 8; any other text
                    ' leaves combustivel unset.
                    valor = tirar_ultimo_bloco(valor)
                    valor1 = ultimo_bloco(valor)
                    valor1 = my_trim(valor1)

                    Select Case valor1
                        Case "Álcool"
                            .Item("combustivel") = 1
                        Case "Gasolina"
                            .Item("combustivel") = 2
                        Case "Diesel"
                            .Item("combustivel") = 3
                        Case "Gasolina/Álcool"
                            .Item("combustivel") = 8
                    End Select

                    ' The bonus class is the text after "Classe" on line f+6. It is stored only
                    ' when numeric and at most 10.
                    valor = my_trim(conteudo_linha(TextBox1, f + 6))
                    If verificar_texto_existe_string(valor, "Classe") Then
                        valor = my_trim(conteudo_linha_apostexto(valor, "Classe"))
                        If IsNumeric(valor) Then
                            If Val(valor) <= 10 Then
                                .Item("bonus") = Val(valor)
                            End If
                        End If
                    End If
                End If

                ' The description comes uppercased from stImporta. The deductible type starts at
                ' 1, so a missing label or an unmapped digit leaves it at 1.
                .Item("descr") = UCase(stImporta.descricaoseguro)
                .Item("tipofranquia") = 1
                ' Only the first character of the number found on the "Franquia:" line counts. The
                ' digits 1 to 8 map to 1, 8, 3, 2, 4, 5, 6, 7 respectively. A line giving "12" is
                ' therefore read as 1, and a 0 or 9 keeps the default.
                f = verifica_linha_texto(TextBox1, "Franquia:")
                If f <> 0 Then
                    valor = conteudo_linha(TextBox1, f)
                    valor = conteudo_linha_numero(valor)
                    valor = Mid(valor, 1, 1)
                    If my_trim(valor) <> "" Then
                        If IsNumeric(valor) Then
                            Select Case valor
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

                ' The amount defaults to 0. With "Franquia Casco" found, the line above the label
                ' is tried first, and the label line itself is used only when that gives blank
                ' text. Each line goes through the same filter twice before the IsNumeric check.
                .Item("vlfranquia") = 0
                f = verifica_linha_texto(TextBox1, "Franquia Casco")
                If f <> 0 Then
                    valor = conteudo_linha(TextBox1, f - 1)
                    valor = conteudo_linha_enquanto_cadeia_inverso(valor, "0123456789.,")
                    valor = conteudo_linha_enquanto_cadeia_inverso(valor, "0123456789.,")
                    If my_trim(valor) <> "" Then
                        If IsNumeric(valor) Then
                            .Item("vlfranquia") = valor
                        End If
                    Else
                        valor = conteudo_linha(TextBox1, f)
                        valor = conteudo_linha_enquanto_cadeia_inverso(valor, "0123456789.,")
                        valor = conteudo_linha_enquanto_cadeia_inverso(valor, "0123456789.,")
                        If my_trim(valor) <> "" Then
                            If IsNumeric(valor) Then
                                .Item("vlfranquia") = valor
                            End If
                        End If
                    End If
                Else
                    ' Used only when "Franquia Casco" is not found. The amount is the last block
                    ' of the "Franquia R$ Casco" line, stored only if numeric.
                    f = verifica_linha_texto(TextBox1, "Franquia R$ Casco")
                    If f <> 0 Then
                        valor = conteudo_linha(TextBox1, f)
                        valor = ultimo_bloco(valor)
                        If my_trim(valor) <> "" Then
                            If IsNumeric(valor) Then
                                .Item("vlfranquia") = valor
                            End If
                        End If
                    End If
                End If

                ' The first matching label wins, checked in this order: kitgas 1 for no kit, 2 for
                ' a kit with cover, 3 for a kit without cover. If none matches, kitgas stays
                ' unset.
                f = verifica_linha_texto(TextBox1, "Veículo sem Kit gás")
                If f <> 0 Then
                    .Item("kitgas") = 1
                Else
                    f = verifica_linha_texto(TextBox1, "Veículo com Kit gás e com a contratação da cobertura")
                    If f <> 0 Then
                        .Item("kitgas") = 2
                    Else
                        f = verifica_linha_texto(TextBox1, "Veículo com Kit gás sem a contratação da cobertura")
                        If f <> 0 Then
                            .Item("kitgas") = 3
                        End If
                    End If
                End If

                'seta campos defaut
                .Item("tipouso") = "PARTICULAR"
                ' These are fixed defaults and are not read from the text.
                .Item("blindadovf") = False
                .Item("rastreador") = 1
            End With

            ' The hull cover type comes from two tests. "Colisão" is looked for on line f+1, and
            ' "Determinado" on line f+1 or f+2. Both present gives 2, Colisão only gives 1,
            ' Determinado only gives 4, and neither gives 3.
            f = verifica_linha_texto(TextBox1, "Cobertura do veículo Franquia")
            If f <> 0 Then
                Dim id_importacao As Integer
                If verificar_texto_existe(TextBox1, "Colisão", f + 1) Then
                    If verificar_texto_existe(TextBox1, "Determinado", f + 1) Or verificar_texto_existe(TextBox1, "Determinado", f + 2) Then
                        id_importacao = 2
                    Else
                        id_importacao = 1
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Determinado", f + 1) Or verificar_texto_existe(TextBox1, "Determinado", f + 2) Then
                        id_importacao = 4
                    Else
                        id_importacao = 3
                    End If
                End If

                ' Types 1 and 3 take the number after "fator de ajuste contratado de". Types 2 and
                ' 4 take the number after "Determinado ( R$". A row is added only when the trimmed
                ' number is not blank.
                If id_importacao = 1 Or id_importacao = 3 Then
                    f = verifica_linha_texto(TextBox1, "fator de ajuste contratado de")
                    If f <> 0 Then
                        valor = conteudo_linha(TextBox1, f)
                        valor = conteudo_linha_apostexto(valor, "fator de ajuste contratado de")
                        valor = conteudo_linha_enquanto_cadeia(valor, "01234567890.,")
                        valor = my_trim(valor)
                        If valor <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            ' The row just added is always the last one, so it is reached through
                            ' Rows.Count - 1. Every coverage block below uses the same pattern.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = id_importacao
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                        End If
                    End If
                Else
                    f = verifica_linha_texto(TextBox1, "Determinado ( R$")
                    If f <> 0 Then
                        valor = conteudo_linha(TextBox1, f)
                        valor = conteudo_linha_apostexto(valor, "Determinado ( R$")
                        valor = conteudo_linha_enquanto_cadeia(valor, "01234567890.,")
                        valor = my_trim(valor)
                        If valor <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = id_importacao
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                        End If
                    End If
                End If
            End If

            ' Material third-party damage becomes id 5. Its amount comes from the line after the
            ' label and is skipped when blank or exactly "0,00".
            f = verifica_linha_texto(TextBox1, "RCF-V Danos Materiais")
            If f <> 0 Then
                valor = conteudo_linha_caracteres_validos(TextBox1, f + 1, "01234567890.,")
                If valor <> "" And valor <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                End If
            End If

            ' Bodily damage becomes id 6. When the full label is found, the amount is read from
            ' the line above it (f - 1). Otherwise the first line containing "Corporais" is used,
            ' and the amount is read from that same line.
            f = verifica_linha_texto(TextBox1, "RCF-V Danos Corporais")
            If f = 0 Then
                f = verifica_linha_texto(TextBox1, "Corporais")
            Else
                f = f - 1
            End If

            If f <> 0 Then
                valor = conteudo_linha_caracteres_validos(TextBox1, f, "01234567890,")
                If valor <> "" And valor <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                End If
            End If

            ' Three sources are tried for the death cover amount. First, the label line itself,
            ' when it starts with a digit. Next, the filtered characters of that line. Last, if
            ' the filtered text still doesn't start with a digit, the leading number of the line
            ' above.
            f = verifica_linha_texto(TextBox1, "APP-Morte")
            If f <> 0 Then
                valor = my_trim(conteudo_linha(TextBox1, f))
                If IsNumeric(Mid(valor, 1, 1)) Then
                    valor = conteudo_linha_enquanto_cadeia(valor, "01234567890.,")
                Else
                    valor = conteudo_linha_caracteres_validos(TextBox1, f, "01234567890,")
                    If Not IsNumeric(Mid(valor, 1, 1)) Then
                        valor = my_trim(conteudo_linha(TextBox1, f - 1))
                        valor = conteudo_linha_enquanto_cadeia(valor, "01234567890.,")
                    End If
                End If

                ' One amount produces two coverage rows, id 7 and id 8, both with the same value,
                ' unless it is blank or "0,00".
                If valor <> "" And valor <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor

                End If
            End If

            ' Moral damages become id 10. The value is the number following the label on the same
            ' line, skipped when blank or "0,00".
            f = verifica_linha_texto(TextBox1, "Danos morais - Cobertura até R$")
            If f <> 0 Then
                valor = conteudo_linha(TextBox1, f)
                valor = conteudo_linha_apostexto(valor, "Danos morais - Cobertura até R$")
                valor = conteudo_linha_enquanto_cadeia(valor, "01234567890.,")
                valor = my_trim(valor)
                If valor <> "" And valor <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                End If
            End If

            ' confirma is set only on this success path. A failure above skips it.
            stImporta.confirma = True
            carregar_proposta_05355_web = True

        Catch ex As Exception
            ' Any exception ends the import here with False. Seguro and coverage rows added before
            ' the failure are not removed.
            carregar_proposta_05355_web = False
        End Try
    End Function

End Class
