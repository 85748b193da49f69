' Parses the plain text of an auto insurance proposal held in TextBox1 into the in-memory dataset
' dsImportaMemoria. It writes one row of policy and vehicle data to the seguro table and one row
' to coberturas for each coverage amount it finds. Each field is found the same way:
' verifica_linha_texto locates a label line, then lines at fixed offsets from it are read and
' split into blocks. A returned index of 0 is treated as "label absent", so that field keeps its
' default or stays unset. The shared stImporta structure is both read (tipoproposta,
' descricaoseguro) and written (descricaoseguro, confirma).
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills dsImportaMemoria from the text in TextBox1 and returns True when every step completes.
    ''' Any exception returns False. The Catch does not remove rows already added to seguro or
    ''' coberturas before the failure.
    ''' </summary>
    Public Function carregar_proposta_05720() As Boolean

        Try

            ' Every later field is written to Rows(0), so this relies on the seguro table being
            ' empty on entry. If a row already existed, the newly added row would not be the one
            ' filled.
            dsImportaMemoria.seguro.Rows.Add()

            Dim i As Integer
            Dim texto1 As String
            Dim bloco As String
            Dim id_importacao As Integer
            Dim valor As Decimal

            With dsImportaMemoria.seguro.Rows(0)

                ' Type 1 is the default. It is replaced by 2 when the text shows "RENOVAÇÃO" and
                ' by 3 when it shows an endorsement.
                .Item("tipoproposta") = 1

                If stImporta.tipoproposta = "NR" Then

                    ' The label may appear as "Tipo de Negócio" or only "Negócio". The value sits
                    ' on one of the lines after it.
                    i = verifica_linha_texto(TextBox1, "Tipo de Negócio")
                    If i = 0 Then
                        i = verifica_linha_texto(TextBox1, "Negócio")
                    End If
                    If i <> 0 Then
                        texto1 = my_trim(conteudo_linha(TextBox1, i + 1))
                        texto1 = UCase(texto1)
                        If verificar_texto_existe_string(texto1, "RENOVAÇÃO") Then
                            .Item("tipoproposta") = 2
                        Else
                            ' "ENDOSSO" is looked for only on the first line after the label. This
                            ' test runs after the renewal test on that line, so a line containing
                            ' both words counts as a renewal.
                            If verificar_texto_existe_string(texto1, "ENDOSSO") Then
                                .Item("tipoproposta") = 3
                                .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                            Else
                                ' The value can wrap or be preceded by other text. Lines i+2 to
                                ' i+4 are scanned for "RENOVAÇÃO" only, and the first hit wins.
                                texto1 = my_trim(conteudo_linha(TextBox1, i + 2))
                                texto1 = UCase(texto1)
                                If verificar_texto_existe_string(texto1, "RENOVAÇÃO") Then
                                    .Item("tipoproposta") = 2
                                Else
                                    texto1 = my_trim(conteudo_linha(TextBox1, i + 3))
                                    texto1 = UCase(texto1)
                                    If verificar_texto_existe_string(texto1, "RENOVAÇÃO") Then
                                        .Item("tipoproposta") = 2
                                    Else
                                        texto1 = my_trim(conteudo_linha(TextBox1, i + 4))
                                        texto1 = UCase(texto1)
                                        If verificar_texto_existe_string(texto1, "RENOVAÇÃO") Then
                                            .Item("tipoproposta") = 2
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                Else

                    ' Every proposal whose tipoproposta is not "NR" is imported as type 3, a
                    ' vehicle-substitution endorsement, with no text inspected.
                    .Item("tipoproposta") = 3
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"

                End If

                ' The validity period is read from the line after "Vigência". Three layouts are
                ' handled: one starting "24 HORAS", one starting "DE", and one using "DIA"
                ' markers. A date that fails IsDate leaves its column unset.
                i = verifica_linha_texto(TextBox1, "Vigência")
                If i <> 0 Then

                    texto1 = my_trim(conteudo_linha(TextBox1, i + 1))
                    texto1 = UCase(texto1)

                    ' The two dates can straddle two lines, so line i+2 is appended before
                    ' searching. With text like "24 HORAS DE d1 ÀS 24 HORAS DE d2", the first cut
                    ' after "24 HORAS DE" leaves d1 as block 1. The second cut of the remaining
                    ' text leaves d2 as block 1.
                    If Mid(texto1, 1, 8) = "24 HORAS" Then

                        bloco = my_trim(conteudo_linha(TextBox1, i + 2))
                        bloco = UCase(bloco)

                        texto1 = texto1 + " " + bloco

                        texto1 = conteudo_linha_apostexto(texto1, "24 HORAS DE")
                        texto1 = Trim(texto1)

                        bloco = bloco_da_linha(texto1, 1)
                        If IsDate(bloco) Then
                            .Item("dtiniciovig") = CDate(bloco)
                        End If

                        texto1 = conteudo_linha_apostexto(texto1, "24 HORAS DE")
                        texto1 = Trim(texto1)

                        bloco = bloco_da_linha(texto1, 1)
                        If IsDate(bloco) Then
                            .Item("dtfinalvig") = CDate(bloco)
                        End If

                    Else

                        ' This is the "DE d1 A d2" layout: block 2 is the start date and block 4
                        ' is the end date.
                        If Mid(texto1, 1, 2) = "DE" Then

                            bloco = bloco_da_linha(texto1, 2)
                            If IsDate(bloco) Then
                                .Item("dtiniciovig") = CDate(bloco)
                            End If

                            bloco = bloco_da_linha(texto1, 4)
                            If IsDate(bloco) Then
                                .Item("dtfinalvig") = CDate(bloco)
                            End If

                            ' Here bloco still holds block 4. If it is empty, the end date did not
                            ' fit on the line and is expected alone on line i+2.
                            If bloco = "" Then

                                texto1 = my_trim(conteudo_linha(TextBox1, i + 2))
                                texto1 = Trim(texto1)

                                If IsDate(texto1) Then
                                    .Item("dtfinalvig") = CDate(texto1)
                                End If

                            End If

                        Else

                            ' In the fallback layout, the start date follows the first "DIA". A
                            ' second cut of the remainder exposes the end date.
                            texto1 = conteudo_linha_apostexto(texto1, "DIA")
                            texto1 = Trim(texto1)

                            bloco = bloco_da_linha(texto1, 1)
                            If IsDate(bloco) Then
                                .Item("dtiniciovig") = CDate(bloco)
                            End If

                            texto1 = conteudo_linha_apostexto(texto1, "DIA")
                            texto1 = Trim(texto1)

                            ' If nothing follows the second "DIA", the end date moved to line i+2.
                            ' That line gets the same uppercase-and-cut treatment.
                            If texto1 <> "" Then
                                bloco = bloco_da_linha(texto1, 1)
                                If IsDate(bloco) Then
                                    .Item("dtfinalvig") = CDate(bloco)
                                End If
                            Else
                                texto1 = my_trim(conteudo_linha(TextBox1, i + 2))
                                texto1 = UCase(texto1)
                                texto1 = conteudo_linha_apostexto(texto1, "DIA")
                                texto1 = Trim(texto1)

                                bloco = bloco_da_linha(texto1, 1)
                                If IsDate(bloco) Then
                                    .Item("dtfinalvig") = CDate(bloco)
                                End If
                            End If

                        End If

                    End If

                End If

                ' Only "NR" proposals take the proposal number, from the text after "PROPOSTA" on
                ' the label line itself, and clear the policy number. Other types leave both
                ' columns untouched.
                If stImporta.tipoproposta = "NR" Then

                    i = verifica_linha_texto(TextBox1, "No PROPOSTA")
                    If i <> 0 Then
                        texto1 = my_trim(conteudo_linha(TextBox1, i))
                        texto1 = my_trim(conteudo_linha_apostexto(texto1, "PROPOSTA"))
                        texto1 = bloco_da_linha(texto1, 1)
                        .Item("nproposta") = texto1
                    End If

                    .Item("napolice") = ""

                End If

                .Item("nendosso") = ""

                ' The "Placa Chassi" label sits between two data lines. The line before it holds
                ' years, passengers and fuel; the line after it holds plate and chassis.
                i = verifica_linha_texto(TextBox1, "Placa Chassi")
                If i <> 0 Then

                    texto1 = my_trim(conteudo_linha(TextBox1, i - 1))

                    bloco = bloco_da_linha(texto1, 1)
                    ' Block 1 counts as the manufacture year only when it is exactly four numeric
                    ' characters.
                    If Len(bloco) = 4 Then
                        If IsNumeric(bloco) Then
                            .Item("anofab") = bloco
                        End If
                    End If

                    ' The model year comes from block 3 under the same four-digit rule. Otherwise
                    ' it copies anofab, which may itself be unset if block 1 failed.
                    bloco = bloco_da_linha(texto1, 3)
                    If Len(bloco) = 4 Then
                        If IsNumeric(bloco) Then
                            .Item("anomod") = bloco
                        Else
                            .Item("anomod") = .Item("anofab")
                        End If
                    Else
                        .Item("anomod") = .Item("anofab")
                    End If

                    ' The passenger count is the second-to-last block: the last block is dropped
                    ' first, then the new last block is taken.
                    bloco = tirar_ultimo_bloco(texto1)
                    bloco = ultimo_bloco(bloco)
                    If IsNumeric(bloco) Then
                        If Val(CDbl(bloco) < 99) Then
                            .Item("passageiros") = Val(bloco)
                        End If
                    End If

                    ' L05720 records whether any fuel marker matched the line. The order matters:
                    ' the bi-fuel markers "BI-COMBUST" and "ETA./GAS" are tested before "GASOL"
                    ' and "GAS.". This keeps a bi-fuel line from being classed as code 2.
                    Dim L05720 As Boolean

                    L05720 = False
                    texto1 = UCase(texto1)
                    If verificar_texto_existe_string(texto1, "BI-COMBUST") Then
                        .Item("combustivel") = 8
                        L05720 = True
                    Else
                        If verificar_texto_existe_string(texto1, "ETA./GAS") Then
                            .Item("combustivel") = 8
                            L05720 = True
                        Else
                            If verificar_texto_existe_string(texto1, "COOL") Then
                                .Item("combustivel") = 1
                                L05720 = True
                            Else
                                If verificar_texto_existe_string(texto1, "GASOL") Then
                                    .Item("combustivel") = 2
                                    L05720 = True
                                Else
                                    If verificar_texto_existe_string(texto1, "DIESEL") Then
                                        .Item("combustivel") = 3
                                        L05720 = True
                                    Else
                                        If verificar_texto_existe_string(texto1, "GAS.") Then
                                            .Item("combustivel") = 2
                                            L05720 = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ' When no marker is on the line, a description containing "FLEX" still yields
                    ' code 8. At this point the description has not yet been uppercased.
                    If L05720 = False Then
                        If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                            .Item("combustivel") = 8
                        End If
                    End If

                    ' On the line after the label, block 1 is accepted as the plate only if it has
                    ' 8 characters.
                    texto1 = my_trim(conteudo_linha(TextBox1, i + 1))

                    bloco = bloco_da_linha(texto1, 1)
                    If Len(bloco) = 8 Then
                        .Item("placa") = bloco
                    End If

                    ' The chassis is accepted only at exactly 17 characters. When block 2 is
                    ' missing, the chassis was wrapped below the label.
                    bloco = bloco_da_linha(texto1, 2)
                    If Len(bloco) = 17 Then
                        .Item("chassi") = bloco
                    Else

                        If bloco = "" Then
                            ' Line i+2 alone may hold the full chassis. Otherwise lines i+2 and
                            ' i+3 are joined. For example, 16 characters plus a 1-character line
                            ' gives 17 and is stored; any other pair is stored only if the joined
                            ' length is 17.
                            texto1 = my_trim(conteudo_linha(TextBox1, i + 2))
                            If Len(texto1) = 17 Then
                                .Item("chassi") = texto1
                            Else
                                bloco = my_trim(conteudo_linha(TextBox1, i + 3))
                                If Len(texto1) = 16 And Len(bloco) = 1 Then
                                    .Item("chassi") = texto1 + bloco
                                Else
                                    texto1 = texto1 + bloco
                                    If Len(texto1) = 17 Then
                                        .Item("chassi") = texto1
                                    End If
                                End If
                            End If
                        End If

                    End If

                End If

                ' Door count comes from the description, not the proposal text. Markers are tested
                ' in the order 4P, 2P, 5P, 3P and the first match wins. With no match, portas
                ' stays unset.
                texto1 = my_trim(stImporta.descricaoseguro)
                If verificar_texto_existe_string(texto1, "4P") Then
                    .Item("portas") = 4
                Else
                    If verificar_texto_existe_string(texto1, "2P") Then
                        .Item("portas") = 2
                    Else
                        If verificar_texto_existe_string(texto1, "5P") Then
                            .Item("portas") = 5
                        Else
                            If verificar_texto_existe_string(texto1, "3P") Then
                                .Item("portas") = 3
                            End If
                        End If
                    End If
                End If

                i = verifica_linha_texto(TextBox1, "CARACTERÍSTICA DO VEÍCULO")
                If i <> 0 Then
                    ' The code sits two lines below the label as the last block of that line. Only
                    ' its first 10 characters are kept, and Mid returns fewer if the block is
                    ' shorter.
                    texto1 = UCase(Trim(conteudo_linha(TextBox1, i + 2)))

                    texto1 = ultimo_bloco(texto1)

                    .Item("codigofipestring") = Mid(texto1, 1, 10)

                End If

                ' Normalising writes back into stImporta, so callers see the uppercased
                ' description afterwards. This runs after the fuel and door checks, which used it
                ' un-uppercased.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro

                ' Franchise type 1 with value 0 stands whenever the "FRANQUIAS" section or its
                ' markers are absent.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0

                i = verifica_linha_texto(TextBox1, "FRANQUIAS")
                If i <> 0 Then

                    ' The hull franchise is taken from the whole text between "Casco" and
                    ' "Vidros", not from a single line. Its last block is the amount when numeric.
                    texto1 = conteudo_linha_entretexto(TextBox1.Text, "Casco", "Vidros")
                    texto1 = my_trim(texto1)
                    texto1 = UCase(texto1)

                    bloco = ultimo_bloco(texto1)

                    If IsNumeric(bloco) Then
                        .Item("vlfranquia") = bloco
                    End If

                    ' "FACULTATIVA II" must be tested before "FACULTATIVA I", because the shorter
                    ' marker is contained in the longer one and would otherwise claim code 9. The
                    ' percentage markers accept the value with or without a space.
                    If verificar_texto_existe_string(texto1, "FACULTATIVA II") Then
                        .Item("tipofranquia") = 10
                    Else
                        If verificar_texto_existe_string(texto1, "FACULTATIVA I") Then
                            .Item("tipofranquia") = 9
                        Else
                            If verificar_texto_existe_string_2(texto1, "20%", "20 %") Then
                                .Item("tipofranquia") = 11
                            Else
                                If verificar_texto_existe_string_2(texto1, "50%", "50 %") Then
                                    .Item("tipofranquia") = 3
                                Else
                                    If verificar_texto_existe_string(texto1, "EXCLUSIVA DE RCF") Then
                                        .Item("tipofranquia") = 0
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Both spellings of the bonus label are searched. Three sources are tried in turn:
                ' digits after "CLASSE" on the next line, then the first block after "Classe="
                ' anywhere, then the last block of the next line.
                i = verifica_linha_texto_2(TextBox1, "Bonûs", "Bônus")
                If i <> 0 Then

                    texto1 = my_trim(conteudo_linha(TextBox1, i + 1))
                    texto1 = UCase(texto1)

                    ' The untouched next line is kept in bloco so the last-resort step can still
                    ' take its last block after texto1 has been cut.
                    bloco = texto1

                    texto1 = my_trim(conteudo_linha_apostexto(texto1, "CLASSE"))
                    texto1 = conteudo_linha_enquanto_cadeia(texto1, "0123456789")
                    If IsNumeric(texto1) Then
                        .Item("bonus") = Val(texto1)
                    Else

                        ' Reusing i discards the bonus label position. This is harmless because
                        ' nothing below reads it before the coverage search reassigns i.
                        i = verifica_linha_texto(TextBox1, "Classe=")
                        If i <> 0 Then
                            texto1 = Trim(conteudo_linha(TextBox1, i))
                            texto1 = conteudo_linha_apostexto(texto1, "Classe=")
                            texto1 = bloco_da_linha(texto1, 1)
                            If IsNumeric(texto1) Then
                                ' The two fallback sources accept only values up to 10. The
                                ' "CLASSE" digits are stored without that bound.
                                If Val(texto1) <= 10 Then
                                    .Item("bonus") = Val(texto1)
                                End If
                            End If
                        Else
                            bloco = ultimo_bloco(bloco)
                            If IsNumeric(bloco) Then
                                If Val(bloco) <= 10 Then
                                    .Item("bonus") = Val(bloco)
                                End If
                            End If
                        End If
                    End If
                End If

                ' Usage type is always blank and tracker is always 1 for this layout. Nothing in
                ' the text is consulted.
                .Item("tipouso") = ""
                .Item("rastreador") = 1

            End With

            ' The collision coverage row uses id_importacao 1. Valor starts at 100 so that a
            ' non-numeric amount still produces a row with that value.
            id_importacao = 1
            valor = 100.0

            i = verifica_linha_texto(TextBox1, "COBERTURAS E LIMITES")
            If i <> 0 Then

                ' The coverage line is the second line after the section title. It is used only if
                ' it mentions "COLISÃO", and the amount is the first block after "FURTO".
                texto1 = my_trim(conteudo_linha(TextBox1, i + 2))
                texto1 = UCase(texto1)

                If verificar_texto_existe_string(texto1, "COLISÃO") Then
                    texto1 = conteudo_linha_apostexto(texto1, "FURTO")
                    texto1 = Trim(texto1)

                    texto1 = bloco_da_linha(texto1, 1)

                    ' Only the exact text "0,00" suppresses the row. Any other text, numeric or
                    ' not, adds one.
                    If texto1 <> "0,00" Then
                        If IsNumeric(texto1) Then
                            valor = texto1
                        End If
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = id_importacao
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                    End If

                End If

            End If

            ' The three RCF-V coverages map to id_importacao 5, 6 and 10. Each amount follows its
            ' label word on the same line. For "... Danos Materiais R$ 50.000,00", the text after
            ' "Materiais" starts with "R$", so block 2, "50.000,00", is taken.
            i = verifica_linha_texto(TextBox1, "RCF-V - Danos Materiais")
            If i <> 0 Then

                texto1 = my_trim(conteudo_linha(TextBox1, i))
                texto1 = Trim(conteudo_linha_apostexto(texto1, "Materiais"))

                bloco = bloco_da_linha(texto1, 1)
                If bloco = "R$" Then
                    texto1 = bloco_da_linha(texto1, 2)
                Else
                    texto1 = bloco
                End If

                If IsNumeric(texto1) Then
                    ' Rows are added only for numeric amounts other than "00,00" and "0,00". The
                    ' value is assigned as text, leaving conversion to the column.
                    If texto1 <> "00,00" And texto1 <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto1
                    End If
                End If

            End If

            i = verifica_linha_texto(TextBox1, "RCF-V - Danos Corporais")
            If i <> 0 Then

                texto1 = my_trim(conteudo_linha(TextBox1, i))
                texto1 = Trim(conteudo_linha_apostexto(texto1, "Corporais"))

                bloco = bloco_da_linha(texto1, 1)
                If bloco = "R$" Then
                    texto1 = bloco_da_linha(texto1, 2)
                Else
                    texto1 = bloco
                End If

                If IsNumeric(texto1) Then
                    If texto1 <> "00,00" And texto1 <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto1
                    End If
                End If

            End If

            i = verifica_linha_texto(TextBox1, "RCF-V - Danos Morais")
            If i <> 0 Then

                texto1 = my_trim(conteudo_linha(TextBox1, i))
                texto1 = Trim(conteudo_linha_apostexto(texto1, "Morais"))

                bloco = bloco_da_linha(texto1, 1)
                If bloco = "R$" Then
                    texto1 = bloco_da_linha(texto1, 2)
                Else
                    texto1 = bloco
                End If

                If IsNumeric(texto1) Then
                    If texto1 <> "00,00" And texto1 <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto1
                    End If
                End If

            End If


            Dim texto2 As String
            texto2 = "(p/passageiro)"

            ' The APP label appears with "(p/passageiro)" or "(por passageiro)". texto2 tracks
            ' which form was searched last so the amount is cut after the matching suffix. Death
            ' maps to id_importacao 7.
            i = verifica_linha_texto(TextBox1, "APP - Morte (p/passageiro)")
            If i = 0 Then
                i = verifica_linha_texto(TextBox1, "APP - Morte (por passageiro)")
                texto2 = "(por passageiro)"
            End If
            If i <> 0 Then

                texto1 = my_trim(conteudo_linha(TextBox1, i))
                texto1 = Trim(conteudo_linha_apostexto(texto1, texto2))

                bloco = bloco_da_linha(texto1, 1)
                If bloco = "R$" Then
                    texto1 = bloco_da_linha(texto1, 2)
                Else
                    texto1 = bloco
                End If

                If IsNumeric(texto1) Then
                    If texto1 <> "00,00" And texto1 <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto1
                    End If
                End If

            End If

            ' texto2 must be reset because the death search may have left it set to "(por
            ' passageiro)". Disability follows the same pattern with id_importacao 8.
            texto2 = "(p/passageiro)"

            i = verifica_linha_texto(TextBox1, "APP - Invalidez (p/passageiro)")
            If i = 0 Then
                i = verifica_linha_texto(TextBox1, "APP - Invalidez (por passageiro)")
                texto2 = "(por passageiro)"
            End If
            If i <> 0 Then

                texto1 = my_trim(conteudo_linha(TextBox1, i))
                texto1 = Trim(conteudo_linha_apostexto(texto1, texto2))

                bloco = bloco_da_linha(texto1, 1)
                If bloco = "R$" Then
                    texto1 = bloco_da_linha(texto1, 2)
                Else
                    texto1 = bloco
                End If

                If IsNumeric(texto1) Then
                    If texto1 <> "00,00" And texto1 <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto1
                    End If
                End If

            End If

            ' The import is flagged as confirmed only on this success path. When an exception
            ' occurs, confirma is never set here.
            stImporta.confirma = True

            carregar_proposta_05720 = True

        Catch ex As Exception
            ' Any parsing or conversion error, such as a CDate or column type failure, ends the
            ' import with False and leaves partially filled rows in place.
            carregar_proposta_05720 = False
        End Try

    End Function

End Class
