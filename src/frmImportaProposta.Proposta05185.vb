' Reads the plain text of a vehicle insurance proposal from TextBox1 and loads it into the
' in-memory dataset. It writes one row of proposal and vehicle data to dsImportaMemoria.seguro and
' a row in dsImportaMemoria.coberturas for each coverage it recognises. Each value is found by
' locating a header line with the search helpers, then taking whitespace-separated blocks from the
' line below it, or from the line above for some fields. Because of this, every field depends on
' the line layout of the source text. stImporta supplies the proposal kind ("NR", "E" or other)
' and the layout version ("Affinity" or other), which decide the block positions. stImporta also
' receives the normalised description and the confirmation flag. The function returns True on
' success and False if any exception occurs.
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits XtraForm

    ''' <summary>
    ''' Before the call, TextBox1 must hold the proposal text and stImporta.tipoproposta and
    ''' stImporta.versao must be set. Each header search returns a line position, and 0 is treated
    ''' as "header absent". Values are read from lines relative to that position, so a missing
    ''' header leaves the related columns untouched rather than failing.
    ''' </summary>
    Public Function carregar_proposta_05185() As Boolean
        Try
            ' A new row is added, but every write below goes to Rows(0). The seguro table is
            ' therefore expected to be empty on entry; if it already held a row, that earlier row
            ' would receive all the values and the new row would stay blank.
            dsImportaMemoria.seguro.Rows.Add()
            Dim locate As Integer, linha_texto As String, dado As String
            With dsImportaMemoria.seguro.Rows(0)
                .Item("tipoproposta") = 1
                Select Case stImporta.tipoproposta
                    Case "NR"
                        ' The accented and unaccented spellings of the header are both passed, so
                        ' either form in the text is matched. The value checked is on the line
                        ' right after the header.
                        locate = verifica_linha_texto_2(Me.TextBox1, "Renova Apólice", "Renova Apolice")
                        If locate <> 0 Then
                            linha_texto = conteudo_linha(Me.TextBox1, locate + 1)
                            If verificar_texto_existe_string(linha_texto, "Liberty") Then
                                .Item("tipoproposta") = 2
                            Else
                                .Item("tipoproposta") = 1
                            End If
                        End If
                    Case "E"
                        .Item("tipoproposta") = 3
                End Select
                ' For "NR", the line after the "Proposta Nº Vigência" header holds the proposal
                ' number as block 1, followed by the term dates. The block positions of the dates
                ' depend on the layout version.
                If stImporta.tipoproposta = "NR" Then
                    locate = verifica_linha_texto_2(Me.TextBox1, "Proposta Nº Vigência", "Proposta No Vigência")
                    If locate <> 0 Then
                        linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                        dado = bloco_da_linha(linha_texto, 1)
                        .Item("nproposta") = dado
                        ' In the Affinity layout, the start-date block can carry an "a" glued to
                        ' its end. That letter is cut before IsDate, so a block shaped like
                        ' "<date>a" still parses. The end date is then the next block, 3.
                        If stImporta.versao = "Affinity" Then
                            dado = bloco_da_linha(linha_texto, 2)
                            If Len(dado) > 0 AndAlso Mid(dado, Len(dado), 1) = "a" Then
                                dado = Mid(dado, 1, Len(dado) - 1)
                            End If
                            ' IsDate guards every CDate in this method, so a missing or malformed
                            ' date leaves the column unset instead of raising and sending the
                            ' whole import to the Catch.
                            If IsDate(dado) Then
                                .Item("dtiniciovig") = CDate(dado)
                            End If
                            dado = bloco_da_linha(linha_texto, 3)
                            If IsDate(dado) Then
                                .Item("dtfinalvig") = CDate(dado)
                            End If
                        Else
                            ' Other layouts skip block 3 and read the end date from block 4, with
                            ' the start date in block 2.
                            dado = bloco_da_linha(linha_texto, 2)
                            If IsDate(dado) Then
                                .Item("dtiniciovig") = CDate(dado)
                            End If
                            dado = bloco_da_linha(linha_texto, 4)
                            If IsDate(dado) Then
                                .Item("dtfinalvig") = CDate(dado)
                            End If
                        End If

                    End If
                    ' NR rows never carry a policy or endorsement number, so both are cleared
                    ' whether or not the header was found.
                    .Item("napolice") = ""
                    .Item("nendosso") = ""
                Else
                    ' Endorsements and other kinds try the same header first. The value line is
                    ' uppercased, the proposal number is capped at 20 characters with Mid, and the
                    ' dates come from blocks 2 and 4, as in the non-Affinity NR layout.
                    locate = verifica_linha_texto_2(Me.TextBox1, "Proposta Nº Vigência", "Proposta No Vigência")
                    If locate <> 0 Then
                        linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                        linha_texto = UCase(linha_texto)
                        dado = bloco_da_linha(linha_texto, 1)
                        .Item("nproposta") = Mid(dado, 1, 20)
                        dado = bloco_da_linha(linha_texto, 2)
                        If IsDate(dado) Then
                            .Item("dtiniciovig") = CDate(dado)
                        End If
                        dado = bloco_da_linha(linha_texto, 4)
                        If IsDate(dado) Then
                            .Item("dtfinalvig") = CDate(dado)
                        End If
                    Else
                        ' In this fallback layout, the line above "Vigência do Seguro" holds the
                        ' policy number (block 1), the endorsement number (block 2) and the
                        ' proposal number as its last block, each cut to 20 characters.
                        locate = verifica_linha_texto(Me.TextBox1, "Vigência do Seguro")
                        If locate <> 0 Then
                            linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate - 1))
                            dado = ultimo_bloco(linha_texto)
                            .Item("nproposta") = Mid(dado, 1, 20)
                            dado = bloco_da_linha(linha_texto, 1)
                            .Item("napolice") = Mid(dado, 1, 20)
                            dado = bloco_da_linha(linha_texto, 2)
                            .Item("nendosso") = Mid(dado, 1, 20)
                            linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                            ' The line below holds both dates, each after its own marker ("Das
                            ' 24:00hs de" for the start, "às 24:00hs de" for the end). Only the
                            ' first block after each marker is tried as a date.
                            dado = conteudo_linha_apostexto(linha_texto, "Das 24:00hs de")
                            dado = Trim(dado)
                            dado = bloco_da_linha(dado, 1)
                            If IsDate(dado) Then
                                .Item("dtiniciovig") = CDate(dado)
                            End If
                            dado = conteudo_linha_apostexto(linha_texto, "às 24:00hs de")
                            dado = Trim(dado)
                            dado = bloco_da_linha(dado, 1)
                            If IsDate(dado) Then
                                .Item("dtfinalvig") = CDate(dado)
                            End If
                        End If
                    End If
                End If
                If .Item("tipoproposta") = 3 Then
                    locate = verifica_linha_texto_2(Me.TextBox1, "Apólice Tipo de Endosso", "Apolice Tipo de Endosso")
                    If locate <> 0 Then
                        linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                        linha_texto = bloco_da_linha(linha_texto, 1)
                        .Item("napolice") = linha_texto
                    End If
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If
                ' locate is reset so the vehicle lookup starts clean. For endorsements, finding
                ' the "DADOS DO VEÍCULO ATUAL" section adds 1, so the values are read two lines
                ' below the section title. Without that section, the second occurrence of the FIPE
                ' header is preferred, then the first.
                locate = 0
                If stImporta.tipoproposta = "E" Then
                    locate = verifica_linha_texto(Me.TextBox1, "DADOS DO VEÍCULO ATUAL")
                    If locate = 0 Then
                        locate = verifica_linha_texto_segunda(Me.TextBox1, "Código FIPE Marca/Tipo")
                        If locate = 0 Then
                            locate = verifica_linha_texto(Me.TextBox1, "Código FIPE Marca/Tipo")
                        End If
                    Else
                        locate = locate + 1
                    End If
                Else
                    locate = verifica_linha_texto(Me.TextBox1, "Código FIPE Marca/Tipo")
                End If
                If locate <> 0 Then
                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                    ' A trailing "0Km" or "0KM" block, with or without "*", sets zerovf and is
                    ' removed, so the year blocks become the last blocks of the line.
                    If my_trim(ultimo_bloco(linha_texto)) = "0Km" Or my_trim(ultimo_bloco(linha_texto)) = "0KM" Or my_trim(ultimo_bloco(linha_texto)) = "0Km*" Or my_trim(ultimo_bloco(linha_texto)) = "0KM*" Then
                        .Item("zerovf") = True
                        linha_texto = my_trim(tirar_ultimo_bloco(linha_texto))
                    End If

                    ' A lone "-" left at the end is then dropped for the same reason, before the
                    ' last block is read as a year.
                    If my_trim(ultimo_bloco(linha_texto)) = "-" Then
                        linha_texto = my_trim(tirar_ultimo_bloco(linha_texto))
                    End If
                    dado = ultimo_bloco(linha_texto)
                    ' In the Affinity layout, the last block is the model year and the block
                    ' before it is the fabrication year with a trailing "/". For example, blocks
                    ' "1234/ 5678" give anofab "1234" and anomod "5678". Each year is stored only
                    ' when it is numeric and exactly four characters long.
                    If stImporta.versao = "Affinity" Then
                        If IsNumeric(dado) Then
                            If Len(dado) = 4 Then
                                .Item("anomod") = dado
                            End If
                        End If
                        linha_texto = my_trim(tirar_ultimo_bloco(linha_texto))
                        dado = ultimo_bloco(linha_texto)
                        If Len(dado) > 0 AndAlso Mid(dado, Len(dado), 1) = "/" Then
                            dado = Mid(dado, 1, Len(dado) - 1)
                        End If
                        If IsNumeric(dado) Then
                            If Len(dado) = 4 Then
                                .Item("anofab") = dado
                            End If
                        End If
                    Else
                        ' In other layouts, a last block shorter than 8 characters is the model
                        ' year alone. The fabrication year is found by dropping the last two
                        ' blocks and taking the new last block, so one block between the two years
                        ' is skipped.
                        If Len(dado) < 8 Then
                            If IsNumeric(dado) Then
                                If Len(dado) = 4 Then
                                    .Item("anomod") = dado
                                End If
                            End If
                            dado = tirar_ultimo_bloco(linha_texto)
                            dado = tirar_ultimo_bloco(dado)
                            dado = Trim(dado)
                            dado = ultimo_bloco(dado)
                            If IsNumeric(dado) Then
                                If Len(dado) = 4 Then
                                    .Item("anofab") = dado
                                End If
                            End If
                        Else
                            ' A block of 8 or more characters holds both years joined together,
                            ' read as characters 1-4 and 6-9. For example, "1234/5678" gives
                            ' anofab 1234 and anomod 5678, and character 5 is ignored.
                            If IsNumeric(Mid(dado, 1, 4)) Then
                                .Item("anofab") = Mid(dado, 1, 4)
                            End If
                            If IsNumeric(Mid(dado, 6, 4)) Then
                                .Item("anomod") = Mid(dado, 6, 4)
                            End If

                        End If

                    End If
                    ' The FIPE code comes from block 2 for endorsements and block 1 otherwise. The
                    ' trailing blocks removed above do not shift these leading positions.
                    If stImporta.tipoproposta = "E" Then
                        dado = bloco_da_linha(linha_texto, 2)
                    Else
                        dado = bloco_da_linha(linha_texto, 1)
                    End If
                    ' The FIPE code is built from characters 1-6 and 8, skipping character 7. For
                    ' example, a block "001234-5" gives "0012345", and Val turns that into
                    ' 12345, so leading zeros are lost.
                    dado = Mid(dado, 1, 6) & Mid(dado, 8, 1)
                    If IsNumeric(dado) Then
                        .Item("codigofipe") = Val(dado)
                    End If
                End If

                ' Endorsements read chassis and plate from the altered-vehicle section when it
                ' exists, otherwise from the current-vehicle section. In either case "Chassi
                ' Placa" is searched only from that section's line onward. With neither section,
                ' the second "Chassi Placa Capacidade" header is used; other kinds use the first
                ' one.
                If stImporta.tipoproposta = "E" Then
                    locate = verifica_linha_texto(Me.TextBox1, "DADOS DO VEÍCULO ALTERADO")
                    If locate = 0 Then
                        locate = verifica_linha_texto(Me.TextBox1, "DADOS DO VEÍCULO ATUAL")
                    End If
                    If locate <> 0 Then
                        locate = verifica_linha_texto_apartirdalinha(Me.TextBox1, "Chassi Placa", locate)
                    Else
                        locate = verifica_linha_texto_segunda(Me.TextBox1, "Chassi Placa Capacidade")
                    End If
                Else
                    locate = verifica_linha_texto(Me.TextBox1, "Chassi Placa Capacidade")
                End If
                If locate <> 0 Then
                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                    ' "SEM PLACA" takes two blocks where a plate would take one, so the capacity
                    ' moves one block to the right. It is read from block 4 instead of 3 for other
                    ' kinds, and from block 6 instead of 5 for endorsements.
                    If verificar_texto_existe_string(linha_texto, "SEM PLACA") Then
                        .Item("placa") = ""
                        If stImporta.tipoproposta = "E" Then
                            dado = bloco_da_linha(linha_texto, 6)
                        Else
                            dado = bloco_da_linha(linha_texto, 4)
                        End If
                        If IsNumeric(dado) Then
                            .Item("passageiros") = Val(dado)
                        End If
                    Else

                        ' The block expected to hold the plate is block 3 for endorsements (with a
                        ' trailing "*" cut) and block 2 otherwise. Its length decides what it is:
                        ' two characters or fewer means it is the capacity.
                        If stImporta.tipoproposta = "E" Then
                            dado = bloco_da_linha(linha_texto, 3)
                            If Len(dado) > 0 AndAlso Mid(dado, Len(dado), 1) = "*" Then
                                dado = Mid(dado, 1, Len(dado) - 1)
                            End If
                        Else
                            dado = bloco_da_linha(linha_texto, 2)
                        End If
                        dado = Trim(dado)
                        ' When the short block is the capacity, it is stored as passengers and the
                        ' plate candidate is then taken from block 2.
                        If Len(dado) <= 2 Then
                            If IsNumeric(dado) Then
                                .Item("passageiros") = Val(dado)
                            End If
                            dado = bloco_da_linha(linha_texto, 2)


                            ' A block that is only "*" is left unchanged; otherwise a trailing "*"
                            ' is removed. The plate is kept only when verifica_placa_no_padrao
                            ' accepts it. It is written as the first three characters, a hyphen
                            ' and the next four, so "ABC1234" becomes "ABC-1234".
                            If dado <> "*" Then
                                If Len(dado) > 0 AndAlso Mid(dado, Len(dado), 1) = "*" Then
                                    dado = Mid(dado, 1, Len(dado) - 1)
                                End If
                            End If
                            .Item("placa") = ""
                            If verifica_placa_no_padrao(dado) Then
                                .Item("placa") = Mid(dado, 1, 3) & "-" & Mid(dado, 4, 4)
                            End If
                        Else
                            If verifica_placa_no_padrao(dado) Then
                                .Item("placa") = Mid(dado, 1, 3) & "-" & Mid(dado, 4, 4)
                            End If

                            ' When the candidate is longer than two characters it is treated as
                            ' the plate, and the capacity is read from block 5 for endorsements
                            ' and block 3 otherwise.
                            If stImporta.tipoproposta = "E" Then
                                dado = bloco_da_linha(linha_texto, 5)
                            Else
                                dado = bloco_da_linha(linha_texto, 3)
                            End If
                            If IsNumeric(dado) Then
                                .Item("passageiros") = Val(dado)
                            End If
                        End If

                    End If

                    ' The chassis is block 1, with endorsements cutting a trailing "*". It is
                    ' stored only when it is exactly 17 characters; any other length leaves the
                    ' column unset.
                    If stImporta.tipoproposta = "E" Then
                        dado = bloco_da_linha(linha_texto, 1)
                        If Len(dado) > 0 AndAlso Mid(dado, Len(dado), 1) = "*" Then
                            dado = Mid(dado, 1, Len(dado) - 1)
                        End If
                    Else
                        dado = bloco_da_linha(linha_texto, 1)
                    End If
                    If Len(dado) = 17 Then
                        .Item("chassi") = dado
                    End If
                    ' These are endorsement fallbacks for a plate that is still empty or a
                    ' passenger count still at 0. The plate here is formatted from block 2 without
                    ' the pattern check. This also runs after the "SEM PLACA" branch, because that
                    ' branch leaves the plate empty.
                    If stImporta.tipoproposta = "E" Then
                        If Trim(.Item("placa")) = "" Then
                            dado = bloco_da_linha(linha_texto, 2)
                            dado = Trim(dado)
                            .Item("placa") = Mid(dado, 1, 3) & "-" & Mid(dado, 4, 4)
                        End If
                        If .Item("passageiros") = 0 Then
                            dado = bloco_da_linha(linha_texto, 3)
                            dado = Trim(dado)
                            If IsNumeric(dado) Then
                                .Item("passageiros") = Val(dado)
                            End If
                        End If
                    End If

                End If


                ' The description is trimmed and uppercased inside stImporta itself before being
                ' copied to the row, so later readers of stImporta.descricaoseguro see the
                ' normalised text.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro
                linha_texto = my_trim(stImporta.descricaoseguro)
                ' Door count is found by substring, and the first match wins. A description
                ' containing both "4P" and "2P" gets 4; one with none of the four leaves the
                ' column unset.
                If verificar_texto_existe_string(linha_texto, "4P") Then
                    .Item("portas") = 4
                ElseIf verificar_texto_existe_string(linha_texto, "2P") Then
                    .Item("portas") = 2
                ElseIf verificar_texto_existe_string(linha_texto, "5P") Then
                    .Item("portas") = 5
                ElseIf verificar_texto_existe_string(linha_texto, "3P") Then
                    .Item("portas") = 3
                End If
                ' The fuel code is checked in the same first-match way. "FLEX" is tested before
                ' "GAS.", so a flex description that also contains "GAS." still gets 8.
                If verificar_texto_existe_string(linha_texto, "FLEX") Then
                    .Item("combustivel") = 8
                ElseIf verificar_texto_existe_string(linha_texto, "DIESEL") Then
                    .Item("combustivel") = 3
                ElseIf verificar_texto_existe_string(linha_texto, "GAS.") Then
                    .Item("combustivel") = 2
                ElseIf verificar_texto_existe_string(linha_texto, "ALC") Then
                    .Item("combustivel") = 1
                End If
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                locate = verifica_linha_texto(Me.TextBox1, "Tipo de Franquia")
                If locate = 0 Then
                    locate = verifica_linha_texto(Me.TextBox1, "Tipo Franquia")
                End If
                If locate <> 0 Then
                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                    ' The Affinity layout searches the whole value line in a fixed order and stops
                    ' at the first match, with "OBRIGATÓRIA" checked first. A line matching none
                    ' of the tests keeps kind 1.
                    If stImporta.versao = "Affinity" Then

                        If verificar_texto_existe_string(linha_texto, "OBRIGATÓRIA") Then
                            .Item("tipofranquia") = 1
                        ElseIf verificar_texto_existe_string(linha_texto, "0,25") Then
                            .Item("tipofranquia") = 2
                        ElseIf verificar_texto_existe_string(linha_texto, "0,5") Then
                            .Item("tipofranquia") = 3
                        ElseIf verificar_texto_existe_string(linha_texto, "0,75") Then
                            .Item("tipofranquia") = 4
                        ElseIf verificar_texto_existe_string(linha_texto, "1,25") Then
                            .Item("tipofranquia") = 5
                        ElseIf verificar_texto_existe_string(linha_texto, "1,5") Then
                            .Item("tipofranquia") = 6
                        ElseIf verificar_texto_existe_string(linha_texto, "1,75") Then
                            .Item("tipofranquia") = 7
                        End If
                    Else
                        ' Other layouts expect the franchise text in block 3. When block 3 is a
                        ' lone "/", the value is two blocks further, in block 5. Both decimal
                        ' separators are accepted, and "2" maps to 8 only through this exact
                        ' match.
                        dado = bloco_da_linha(linha_texto, 3)
                        If dado = "/" Then
                            dado = bloco_da_linha(linha_texto, 5)

                        End If
                        Select Case dado
                            Case "OBRIGATÓRIA"
                                .Item("tipofranquia") = 1
                            Case "0.25", "0,25" : .Item("tipofranquia") = 2
                            Case "0.5", "0,5" : .Item("tipofranquia") = 3
                            Case "0.75", "0,75" : .Item("tipofranquia") = 4
                            Case "1.25", "1,25" : .Item("tipofranquia") = 5
                            Case "1.5", "1,5" : .Item("tipofranquia") = 6
                            Case "1.75", "1,75" : .Item("tipofranquia") = 7
                            Case "2" : .Item("tipofranquia") = 8

                            Case Else
                                linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                                linha_texto = Trim(linha_texto)
                                If verificar_texto_existe_string(linha_texto, "OBRIGATÓRIA") Then .Item("tipofranquia") = 1
                                If verificar_texto_existe_string_2(linha_texto, "0.25", "0,25") Then .Item("tipofranquia") = 2
                                If verificar_texto_existe_string_2(linha_texto, "0.5", "0,5") Then .Item("tipofranquia") = 3
                                If verificar_texto_existe_string_2(linha_texto, "0.75", "0,75") Then .Item("tipofranquia") = 4
                                If verificar_texto_existe_string_2(linha_texto, "1.25", "1,25") Then .Item("tipofranquia") = 5
                                If verificar_texto_existe_string_2(linha_texto, "1.5", "1,5") Then .Item("tipofranquia") = 6
                                If verificar_texto_existe_string_2(linha_texto, "1.75", "1,75") Then .Item("tipofranquia") = 7
                        End Select
                    End If


                Else
                    .Item("tipofranquia") = 0
                End If
                ' A kind of 0 means no franchise header was found, so no amount is looked for and
                ' vlfranquia stays at 0.
                If .Item("tipofranquia") <> 0 Then
                    ' Endorsements take the amount from the last block of the line above the first
                    ' material-damages coverage line found. If neither of those lines exists, they
                    ' use the line below "Franquia LAP (R$)" instead.
                    If stImporta.tipoproposta = "E" Then
                        linha_texto = ""
                        locate = verifica_linha_texto(Me.TextBox1, "RESP CIVIL DANOS MATERIAIS")
                        If locate <> 0 Then
                            linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate - 1))
                        Else

                            locate = verifica_linha_texto(Me.TextBox1, "RESP CIVIL FACULTATIVO DANOS MATERIAIS")
                            If locate <> 0 Then
                                linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate - 1))
                            Else
                                locate = verifica_linha_texto(Me.TextBox1, "Franquia LAP (R$)")
                                If locate <> 0 Then
                                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                                End If
                            End If
                        End If
                        ' An empty line or an empty last block is skipped before Mid is used. A
                        ' trailing "*" is cut, and the amount is stored only when IsNumeric
                        ' accepts it.
                        If linha_texto <> "" Then
                            linha_texto = ultimo_bloco(linha_texto)
                            If linha_texto <> "" Then
                                If Mid(linha_texto, Len(linha_texto), 1) = "*" Then
                                    linha_texto = Mid(linha_texto, 1, Len(linha_texto) - 1)
                                End If
                                If IsNumeric(linha_texto) Then
                                    .Item("vlfranquia") = linha_texto
                                End If
                            End If
                        End If


                    Else
                        ' Other kinds read the last block of the line below "Franquia (R$)", with
                        ' the same numeric check.
                        locate = verifica_linha_texto(Me.TextBox1, "Franquia (R$)")
                        If locate <> 0 Then
                            linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                            linha_texto = ultimo_bloco(linha_texto)
                            If linha_texto <> "" Then
                                If IsNumeric(linha_texto) Then
                                    .Item("vlfranquia") = linha_texto
                                End If
                            End If
                        End If
                    End If
                End If
                ' Renavam is always written as empty here. The bonus class is read from the line
                ' below the "Classe de Bônus" or "Classe Bônus" header, and its block position
                ' depends on the version and kind.
                .Item("renavam") = ""
                locate = verifica_linha_texto(Me.TextBox1, "Classe de Bônus")
                If locate = 0 Then
                    locate = verifica_linha_texto(Me.TextBox1, "Classe Bônus")
                End If
                If locate <> 0 Then
                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                    ' Affinity checks the header line itself. If it contains "Desconto Especial",
                    ' the class is the first block of the line below; otherwise it is the last
                    ' block.
                    If stImporta.versao = "Affinity" Then
                        dado = my_trim(conteudo_linha(Me.TextBox1, locate))
                        If verificar_texto_existe_string(dado, "Desconto Especial") Then
                            linha_texto = bloco_da_linha(linha_texto, 1)
                        Else
                            linha_texto = ultimo_bloco(linha_texto)
                        End If
                    Else
                        If stImporta.tipoproposta = "E" Then
                            linha_texto = bloco_da_linha(linha_texto, 1)
                        Else
                            ' For other non-endorsement kinds, if the value line contains "Bônus",
                            ' the text after that word is kept only up to the end of its run of
                            ' digits. For example, "Bônus 5 Desconto" gives "5". Otherwise block 1
                            ' is used.
                            If verificar_texto_existe_string(linha_texto, "Bônus") Then
                                linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, "Bônus"))
                                linha_texto = my_trim(conteudo_linha_enquanto_cadeia(linha_texto, "0123456789"))
                            Else
                                linha_texto = bloco_da_linha(linha_texto, 1)
                            End If

                        End If

                    End If

                    ' The class is stored through Val only when IsNumeric accepts it, so a
                    ' non-numeric block leaves bonus unset.
                    If IsNumeric(linha_texto) Then
                        .Item("bonus") = Val(linha_texto)
                    End If

                End If
                ' These are fixed values written for every import, whatever the text contains.
                .Item("tipouso") = ""

                .Item("blindadovf") = False
                .Item("rastreador") = 1

            End With

            'seguros armazenar

            Dim linha_procurada As String
            linha_procurada = ""

            ' Each coverage below follows the same steps. It tries header variants in order until
            ' one is found, takes the text after the matched header on that line, and keeps its
            ' leading run of digits, "." and ",". It then appends a coberturas row with a fixed
            ' id_importacao and that value.
            linha_procurada = "BÁSICA - CASCO VMR FIPE X"

            locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            If locate = 0 Then
                linha_procurada = "BASICA 01-COMPREENSIVA VMR FIPE x"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If

            If locate = 0 Then
                linha_procurada = "BASICA - 01-COMPREENSIVA VMR FIPE x"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate = 0 Then
                linha_procurada = "BASICA 01-COMPREENSIVA VMR x"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            ' The id 1 row is added as soon as a header matches. Its valor of 100 is kept when no
            ' numeric text follows the header. The other coverages, by contrast, are appended only
            ' when they have a usable amount.
            If locate <> 0 Then
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = 100
                linha_texto = conteudo_linha(Me.TextBox1, locate)
                ' linha_procurada holds whichever variant matched, so the text is cut after that
                ' exact header and not after the first spelling tried.
                linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, linha_procurada))
                linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "0123456789.,")
                If linha_texto <> "" Then
                    If IsNumeric(linha_texto) Then
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                    End If
                End If
            End If

            linha_procurada = "RCF-DANOS MATERIAIS"
            locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            If locate = 0 Then
                linha_procurada = "RESP CIVIL DANOS MATERIAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate = 0 Then
                linha_procurada = "RESP CIVIL FACULTATIVO DANOS MATERIAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate = 0 Then
                linha_procurada = "RESP CIVIL FACULTATIVA VEÍCULOS - DANOS MATERIAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate <> 0 Then
                linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate))
                linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, linha_procurada))
                linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                ' An amount is appended only if it is non-empty, numeric and not the literal
                ' "0,00". This keeps zero-valued coverage lines out of the table.
                If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                End If
            Else

                ' When none of the full headers matched, a line containing "MATERIAIS" is used
                ' instead. The amount is then read from the start of the next line rather than
                ' after the header on the same line.
                linha_procurada = "MATERIAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
                If locate <> 0 Then
                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                    linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                    If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                    End If
                End If

            End If

            ' These are the same steps as the material-damages coverage, with the "CORPORAIS"
            ' headers and id 6, including the fallback to the next line.
            linha_procurada = "RCF-DANOS CORPORAIS"
            locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            If locate = 0 Then
                linha_procurada = "RESP CIVIL DANOS CORPORAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate = 0 Then
                linha_procurada = "RESP CIVIL FACULTATIVO DANOS CORPORAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate = 0 Then
                linha_procurada = "RESP CIVIL FACULTATIVA VEÍCULOS - DANOS CORPORAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate <> 0 Then
                linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate))
                linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, linha_procurada))
                linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                End If

            Else
                linha_procurada = "CORPORAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
                If locate <> 0 Then
                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                    linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                    If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                    End If
                End If
            End If

            ' These are the same steps again, with the "MORAIS" headers and id 10.
            linha_procurada = "DANOS MORAIS"
            locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            If locate = 0 Then
                linha_procurada = "RESP CIVIL DANOS MORAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate = 0 Then
                linha_procurada = "RESP CIVIL FACULTATIVO DANOS MORAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate = 0 Then
                linha_procurada = "RESP CIVIL FACULTATIVA VEÍCULOS - DANOS MORAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate <> 0 Then
                linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate))
                linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, linha_procurada))
                linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                End If
            Else

                linha_procurada = "MORAIS"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
                If locate <> 0 Then
                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                    linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                    If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                    End If
                End If

            End If

            locate = verifica_linha_texto(Me.TextBox1, "APP-MORTE")
            linha_procurada = "APP-MORTE"
            locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            If locate = 0 Then
                linha_procurada = "ACIDENTES PESSOAIS PASSAGEIROS MORTE"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate = 0 Then
                linha_procurada = "ACIDENTES PESSOAIS PASSAGEIROS - MORTE"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            ' The amount is taken from after the matched header on the same line and appended with
            ' id 7 when it passes the usual non-empty, non-"0,00" numeric check.
            If locate <> 0 Then
                linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate))
                linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, linha_procurada))
                linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                    ' Only the "ACIDENTES PESSOAIS PASSAGEIROS MORTE" variant also appends an id 8
                    ' row with the same amount. An invalidity line found further down can
                    ' therefore add a second id 8 row.
                    If linha_procurada = "ACIDENTES PESSOAIS PASSAGEIROS MORTE" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                    End If
                End If
            Else

                ' The fallback header is read like the others, with the amount at the start of the
                ' line below.
                linha_procurada = "PASSAGEIRO - MORTE"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
                If locate <> 0 Then
                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                    linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                    If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                    End If
                End If

            End If


            ' The invalidity amount can sit in three places. If the line after the header is
            ' exactly "PERMANENTE", the amount is block 1 of the line after that. With the
            ' "INVALIDEZ PERMANENTE" header, it is block 1 of the next line. Otherwise it follows
            ' the header on the same line.
            linha_procurada = "APP-INVALIDEZ"
            locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            If locate = 0 Then
                linha_procurada = "ACIDENTES PESSOAIS PASSAGEIROS - INVALIDEZ"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate = 0 Then
                linha_procurada = "INVALIDEZ PERMANENTE"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
            End If
            If locate <> 0 Then
                dado = conteudo_linha(Me.TextBox1, locate + 1)
                dado = Trim(dado)
                If dado = "PERMANENTE" Then
                    dado = conteudo_linha(Me.TextBox1, locate + 2)
                    dado = bloco_da_linha(dado, 1)
                    linha_texto = dado
                Else
                    If linha_procurada = "INVALIDEZ PERMANENTE" Then
                        dado = bloco_da_linha(dado, 1)
                        linha_texto = dado
                    Else
                        linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate))
                        linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, linha_procurada))
                        linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                    End If

                End If
                If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                End If
            Else

                ' When no invalidity header matched, the amount is read from the start of the line
                ' below "PASSAGEIRO - INVALIDEZ PERMANENTE".
                linha_procurada = "PASSAGEIRO - INVALIDEZ PERMANENTE"
                locate = verifica_linha_texto(Me.TextBox1, linha_procurada)
                If locate <> 0 Then
                    linha_texto = my_trim(conteudo_linha(Me.TextBox1, locate + 1))
                    linha_texto = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890.,")
                    If linha_texto <> "" And linha_texto <> "0,00" And IsNumeric(linha_texto) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_texto
                    End If
                End If

            End If

            ' confirma is set only when every step above ran without an exception.
            stImporta.confirma = True
            carregar_proposta_05185 = True
        Catch ex As Exception
            ' Any exception returns False and leaves stImporta.confirma unchanged. Rows already
            ' added to seguro and coberturas stay in the dataset.
            carregar_proposta_05185 = False
        End Try
    End Function
End Class
