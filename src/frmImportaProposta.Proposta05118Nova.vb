' Reads a proposal's plain text from TextBox1 and loads it into the in-memory dataset
' dsImportaMemoria: one seguro row with policy and vehicle fields, then one coberturas row for
' each coverage amount found. Each field is found by locating a labelled line, cutting the text
' after the label and checking its shape before it is stored, so a missing or odd label leaves
' that column unset rather than failing. stImporta.tipoproposta decides the branch: "NR" is read
' as a new or renewed proposal, and any other value as a vehicle-substitution endorsement. The
' function also reads stImporta.descricaoseguro, normalises it and writes it back. It sets
' stImporta.confirma only when every step finishes without an exception.
Imports DevExpress.Utils
Imports System.Net.Mail
Imports DevExpress.Pdf
Imports System.IO.IsolatedStorage

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after a full pass and False on any exception; callers can check
    ''' stImporta.confirma to see whether the import finished.
    ''' </summary>
    Public Function carregar_proposta_05118_nova() As Boolean

        Try
            ' The With block below addresses Rows(0), so it only writes to this new row when the
            ' seguro table is empty on entry.
            dsImportaMemoria.seguro.Rows.Add()
            Dim posicao As Integer
            Dim linha_part As String
            Dim cadeia As String
            Dim posi_replace As Integer
            Dim part_4 As String
            Dim valor As Decimal

            With dsImportaMemoria.seguro.Rows(0)

                ' Default 1 stays when the proposal is "NR" but no "Tipo:" line exists; an "NR"
                ' whose Tipo line lacks "Seguro Novo" becomes 2, and every other tipoproposta
                ' becomes 3.
                .Item("tipoproposta") = 1

                If stImporta.tipoproposta = "NR" Then

                    'Verificar o tipo proposta
                    posicao = verifica_linha_texto(TextBox1, "Tipo:")
                    ' Here and below, a zero position from verifica_linha_texto is treated as
                    ' label not found, and the field is skipped.
                    If posicao <> 0 Then
                        cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                        If verificar_texto_existe_string(cadeia, "Seguro Novo") = False Then
                            .Item("tipoproposta") = 2
                        End If
                    End If

                Else
                    .Item("tipoproposta") = 3
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If

                'Carregar Vigência 
                posicao = verifica_linha_texto(TextBox1, "Vigência:")
                If posicao <> 0 Then
                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                    ' The start date is block 2 of the trimmed Vigência line and is stored only if
                    ' IsDate accepts it.
                    linha_part = bloco_da_linha(cadeia, 2)
                    If IsDate(linha_part) Then
                        .Item("dtiniciovig") = CDate(linha_part)
                    End If

                    ' Block 5 is tried only when block 4 is not a date; when neither is a date,
                    ' dtfinalvig stays unset.
                    linha_part = bloco_da_linha(cadeia, 4)
                    If IsDate(linha_part) Then
                        .Item("dtfinalvig") = CDate(linha_part)
                    Else
                        linha_part = bloco_da_linha(cadeia, 5)
                        If IsDate(linha_part) Then
                            .Item("dtfinalvig") = CDate(linha_part)
                        End If

                    End If

                End If
                'Carregar o Proposta
                If stImporta.tipoproposta = "NR" Then
                    'Carregar OO núemro da proposta
                    posicao = verifica_linha_texto_2(TextBox1, "Nº Proposta:", "No Proposta:")
                    ' Both spellings of the label are searched, with "º" and with a plain "o".
                    If posicao <> 0 Then
                        cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                        ' The number is kept only when the whole remainder after the label is
                        ' numeric; on this path there is no retry with the first block.
                        cadeia = my_trim(conteudo_linha_apostexto_2(cadeia, "Nº Proposta:", "No Proposta:"))
                        If IsNumeric(cadeia) Then
                            .Item("nproposta") = cadeia
                        End If
                    Else
                        ' The "Auto" label is searched only when the plain label is absent. If the
                        ' plain label exists but holds a non-numeric value, nproposta stays unset.
                        posicao = verifica_linha_texto_2(TextBox1, "Nº Proposta Auto:", "No Proposta Auto:")
                        If posicao <> 0 Then
                            cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                            cadeia = my_trim(conteudo_linha_apostexto_2(cadeia, "Nº Proposta Auto:", "No Proposta Auto:"))
                            If IsNumeric(cadeia) Then
                                .Item("nproposta") = cadeia
                            Else
                                ' When extra text follows the number, only the first block is
                                ' retried, so "123456 Emitida" still gives 123456.
                                cadeia = bloco_da_linha(cadeia, 1)
                                If IsNumeric(cadeia) Then
                                    .Item("nproposta") = cadeia
                                End If

                            End If
                        End If
                    End If
                    ' New proposals carry no policy number yet, so napolice is cleared.
                    .Item("napolice") = ""
                Else
                    ' For endorsements, nproposta holds the endorsement request number, taken from
                    ' the first block after the label.
                    posicao = verifica_linha_texto_2(TextBox1, "Nº Pedido Endosso:", "No Pedido Endosso:")
                    If posicao <> 0 Then
                        cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                        cadeia = my_trim(conteudo_linha_apostexto_2(cadeia, "Nº Pedido Endosso:", "No Pedido Endosso:"))
                        cadeia = bloco_da_linha(cadeia, 1)
                        If IsNumeric(cadeia) Then
                            .Item("nproposta") = cadeia
                        End If
                    End If

                    posicao = verifica_linha_texto(TextBox1, "Apólice:")
                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                    cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Apólice:"))
                    cadeia = bloco_da_linha(cadeia, 1)
                    ' A value longer than 20 characters is blanked, not truncated.
                    If Len(cadeia) <= 20 Then
                        .Item("napolice") = cadeia
                    Else
                        .Item("napolice") = ""
                    End If
                End If
                ' nendosso is always blank after this import, whatever the branch.
                .Item("nendosso") = ""
                'Carregar o ANO/MODELO
                posicao = verifica_linha_texto(TextBox1, "Ano/Modelo:")
                If posicao <> 0 Then
                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                    cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Ano/Modelo:"))
                    cadeia = bloco_da_linha(cadeia, 1)
                    ' Only a 4-character numeric year is accepted. It fills both anomod and
                    ' anofab, because the text gives a single year.
                    If Len(cadeia) = 4 Then
                        If IsNumeric(cadeia) Then
                            .Item("anomod") = cadeia
                            .Item("anofab") = cadeia
                        End If
                    End If
                End If
                'Carregar a PLACA
                posicao = verifica_linha_texto(TextBox1, "Placa:")
                If posicao <> 0 Then
                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                    cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Placa:"))
                    cadeia = bloco_da_linha(cadeia, 1)
                    ' Exactly 8 characters, e.g. "ABC-1234", is stored as is. "AVI-0000" is stored
                    ' as empty.
                    If Len(cadeia) = 8 Then
                        .Item("placa") = IIf(cadeia = "AVI-0000", "", cadeia)
                    Else
                        ' A longer value is cut to its first 8 characters and kept only if
                        ' characters 5 to 8 pass verifica_sulfixo_placa_no_padrao. For example,
                        ' "ABC-1234X" becomes "ABC-1234", and its suffix "1234" is checked. Values
                        ' shorter than 8 characters leave placa unset.
                        If Len(cadeia) > 8 Then
                            cadeia = Mid(cadeia, 1, 8)
                            If verifica_sulfixo_placa_no_padrao(Mid(cadeia, 5, 4)) = True Then
                                If cadeia = "AVI-0000" Then
                                    .Item("placa") = ""
                                Else
                                    .Item("placa") = cadeia
                                End If
                            End If
                        End If
                    End If
                End If
                'Carregar o Zero KM
                posicao = verifica_linha_texto(TextBox1, "Zero KM:")
                If posicao <> 0 Then
                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                    cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Zero KM:"))
                    ' Only a leading "S" sets zerovf; any other answer leaves the column untouched
                    ' rather than writing False.
                    If Mid(cadeia, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    End If
                End If
                'Carregar o Chassi
                posicao = verifica_linha_texto(TextBox1, "Chassi:")
                If posicao <> 0 Then
                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                    cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Chassi:"))
                    ' A chassis of any length other than 17 characters is ignored.
                    If Len(cadeia) = 17 Then
                        .Item("chassi") = cadeia
                    End If
                End If
                'Carregar o Código Fipe
                posicao = verifica_linha_texto(TextBox1, "Código FIPE:")
                If posicao <> 0 Then
                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                    cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Código FIPE:"))
                    ' Keeps characters 1 to 6 and 8, skipping the 7th. For example, "001234-5"
                    ' becomes "0012345", which Val turns into 12345. Anything after the 8th
                    ' character is dropped.
                    cadeia = Mid(cadeia, 1, 6) & Mid(cadeia, 8, 1)
                    If IsNumeric(cadeia) Then
                        .Item("codigofipe") = Val(cadeia)
                    End If
                End If
                'Carregar o Combustivel
                If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") = True Then
                    .Item("combustivel") = 8

                Else
                    posicao = verifica_linha_texto(TextBox1, "Combustível:")
                    If posicao <> 0 Then
                        cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                        cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Combustível:"))
                        ' The combined test must come first, because "GASOLINA E ALCOOL" also
                        ' contains both "ALCOOL" and "GASOLINA". After it, ALCOOL gives 1,
                        ' GASOLINA 2 and DIESEL 3, and no match leaves combustivel unset.
                        If verificar_texto_existe_string(cadeia, "GASOLINA E ALCOOL") = True Then
                            .Item("combustivel") = 8
                        Else
                            If verificar_texto_existe_string(cadeia, "ALCOOL") = True Then
                                .Item("combustivel") = 1
                            Else
                                If verificar_texto_existe_string(cadeia, "GASOLINA") = True Then
                                    .Item("combustivel") = 2
                                Else
                                    If verificar_texto_existe_string(cadeia, "DIESEL") = True Then
                                        .Item("combustivel") = 3
                                    End If
                                End If

                            End If
                        End If
                    End If
                End If


                'Carregar o Descr 
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                ' The trimmed, uppercased description is also written back to stImporta, so later
                ' readers of stImporta see the normalised value.
                .Item("descr") = stImporta.descricaoseguro
                'Carregar o Portas
                posicao = verifica_linha_texto(TextBox1, "QUATRO PORTAS")

                ' Four doors only when "QUATRO PORTAS" appears anywhere in the text; any other
                ' case is stored as 2.
                If posicao <> 0 Then
                    .Item("portas") = 4
                Else
                    .Item("portas") = 2
                End If

                'Carregar o Tipo Franquia        	
                .Item("tipofranquia") = 1
                ' Defaults of type 1 and amount 0 hold when the franchise line exists but no
                ' amount can be read.
                .Item("vlfranquia") = 0
                posicao = verifica_linha_texto(TextBox1, "Tipo de Franquia:")
                If posicao <> 0 Then
                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                    cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Tipo de Franquia:"))
                    ' An empty franchise type means no franchise: 0/0 is stored and no amount is
                    ' searched.
                    If cadeia = "" Then
                        .Item("tipofranquia") = 0
                        .Item("vlfranquia") = 0
                    Else
                        ' The match is exact after trimming, so any other wording, including a
                        ' different case, falls to code 9.
                        If cadeia = "NORMAL" Then
                            .Item("tipofranquia") = 1
                        Else
                            If cadeia = "REDUZIDA" Then
                                .Item("tipofranquia") = 11
                            Else
                                .Item("tipofranquia") = 9
                            End If

                        End If

                        ' The amount comes from the line after the coverage table header. Its last
                        ' block is dropped and the new last block is taken, i.e. the column just
                        ' before Prêmio. For example, "... 50.000,00 2.500,00 800,00" gives
                        ' 2.500,00.
                        posicao = verifica_linha_texto(TextBox1, "Coberturas e Garantias Tipo LMG Franquia Prêmio")
                        If posicao <> 0 Then
                            cadeia = my_trim(conteudo_linha(TextBox1, posicao + 1))
                            cadeia = tirar_ultimo_bloco(cadeia)
                            cadeia = ultimo_bloco(cadeia)
                            If IsNumeric(cadeia) Then
                                .Item("vlfranquia") = cadeia
                            Else
                                ' The fallback reads the same second-to-last block from the
                                ' "Cobertura COMPREENSIVA" line itself.
                                posicao = verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA")
                                If posicao <> 0 Then
                                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                                    cadeia = tirar_ultimo_bloco(cadeia)
                                    cadeia = ultimo_bloco(cadeia)

                                    If IsNumeric(cadeia) Then
                                        .Item("vlfranquia") = cadeia
                                    End If
                                End If
                            End If
                        End If

                    End If
                Else
                    ' With no "Tipo de Franquia:" line, the type depends only on whether the
                    ' coverage table exists: 1 if it does, 0 if not. The amount is read the same
                    ' way as above.
                    posicao = verifica_linha_texto(TextBox1, "Coberturas e Garantias Tipo LMG Franquia Prêmio")

                    If posicao <> 0 Then
                        cadeia = my_trim(conteudo_linha(TextBox1, posicao + 1))
                        cadeia = tirar_ultimo_bloco(cadeia)
                        cadeia = ultimo_bloco(cadeia)
                        If IsNumeric(cadeia) Then
                            .Item("vlfranquia") = cadeia
                        Else
                            posicao = verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA")
                            If posicao <> 0 Then
                                cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                                cadeia = tirar_ultimo_bloco(cadeia)
                                cadeia = ultimo_bloco(cadeia)

                                If IsNumeric(cadeia) Then
                                    .Item("vlfranquia") = cadeia
                                End If
                            End If
                        End If

                        ' Set to 1 whether or not an amount was found.
                        .Item("tipofranquia") = 1
                    Else
                        .Item("tipofranquia") = 0
                    End If
                End If

                'Carregar  o Bonus	
                posicao = verifica_linha_texto(TextBox1, "Bônus Atual:")
                If posicao <> 0 Then
                    cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                    ' The bonus is taken from the text after "Classe" on the "Bônus Atual:" line,
                    ' reduced against the digit set and stored through Val only when numeric.
                    cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Classe"))

                    cadeia = conteudo_linha_enquanto_cadeia(cadeia, "0123456789")
                    If IsNumeric(cadeia) Then
                        .Item("bonus") = Val(cadeia)
                    End If

                End If

                ' These three columns get fixed values and are never read from the text.
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = 1

            End With

            'Carreagr as coberturas
            'Carregar o LMG

            posi_replace = 1
            ' valor 0 means no LMG coverage row is added. posi_replace becomes that row's
            ' id_importacao.
            valor = 0
            posicao = verifica_linha_texto(TextBox1, "Coberturas e Garantias Tipo LMG Franquia Prêmio")
            If posicao <> 0 Then
                cadeia = my_trim(conteudo_linha(TextBox1, posicao + 1))
                If stImporta.tipoproposta = "NR" Then
                    If verificar_texto_existe_string(cadeia, "Cobertura") = True Then
                        ' In "NR" proposals, block 2 of the line after the header decides the id:
                        ' "COMPREENSIVA" gives 1 and anything else gives 3. The amount then comes
                        ' from the "Fator de Ajuste:" line.
                        cadeia = bloco_da_linha(cadeia, 2)
                        If cadeia = "COMPREENSIVA" Then
                            posi_replace = 1
                        Else
                            posi_replace = 3
                        End If
                        posicao = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
                        If posicao <> 0 Then
                            cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                            ' First the text between "Ajuste:" and "Tipo" is tried. When that is
                            ' empty, the rest of the line after "Ajuste:" is used; the non-NR
                            ' branch below has no such fallback.
                            part_4 = my_trim(conteudo_linha_entretexto(cadeia, "Ajuste:", "Tipo"))
                            If part_4 <> "" Then
                                part_4 = conteudo_linha_enquanto_cadeia(part_4, "0123456789.,")
                                ' "0,00" is skipped, so valor stays 0 and no row is written. Other
                                ' zero spellings rely on the valor <> 0 check further down.
                                If part_4 <> "0,00" Then
                                    If IsNumeric(part_4) Then
                                        ' The string goes to Decimal by implicit conversion, which
                                        ' uses the current culture, so comma decimals such as
                                        ' "1,05" depend on it.
                                        valor = part_4
                                    End If
                                End If
                            Else
                                part_4 = my_trim(conteudo_linha_apostexto(cadeia, "Ajuste:"))
                                If part_4 <> "" Then
                                    part_4 = conteudo_linha_enquanto_cadeia(part_4, "0123456789.,")
                                    If part_4 <> "0,00" Then
                                        If IsNumeric(part_4) Then
                                            valor = part_4
                                        End If
                                    End If
                                End If
                            End If

                        End If
                    Else
                        ' A "Valor Determinado" line gives id 2 when a "Cobertura COMPREENSIVA"
                        ' line exists, and 3 otherwise. The amount is the first block after
                        ' "Valor:".
                        If verificar_texto_existe_string(cadeia, "Valor Determinado") = True Then
                            If verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA") <> 0 Then
                                posi_replace = 2
                            Else
                                posi_replace = 3
                            End If
                            part_4 = my_trim(conteudo_linha_apostexto(cadeia, "Valor:"))
                            part_4 = bloco_da_linha(part_4, 1)
                            If IsNumeric(part_4) Then
                                valor = part_4
                            End If
                        End If
                    End If
                Else
                    ' For endorsements, only the presence of "Cobertura COMPREENSIVA" decides
                    ' between id 1 and 3.
                    If verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA") <> 0 Then
                        posi_replace = 1
                    Else
                        posi_replace = 3
                    End If

                    posicao = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
                    If posicao <> 0 Then
                        cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                        cadeia = my_trim(conteudo_linha_entretexto(cadeia, "Ajuste:", "Tipo"))
                        If cadeia <> "" Then
                            cadeia = conteudo_linha_enquanto_cadeia(cadeia, "0123456789.,")
                            If cadeia <> "0,00" Then
                                If IsNumeric(cadeia) Then
                                    valor = cadeia
                                End If
                            End If
                        End If
                    End If
                End If

            End If

            ' Each new row is the last one in coberturas, so Count - 1 addresses the row just
            ' added.
            If valor <> 0 Then
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = posi_replace
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = valor
            End If

            'Carregar o LMG DM
            posicao = verifica_linha_texto(TextBox1, "LMG DM")
            ' The coverages below all follow one pattern: take the first block after the label and
            ' add a row only if it is numeric and not "0,00" or "00,00". LMG DM uses id 5, LMG DC
            ' 6, Danos Morais 10, Morte 7 and Invalidez 8.
            If posicao <> 0 Then
                cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                cadeia = my_trim(conteudo_linha_apostexto(cadeia, "LMG DM"))
                If cadeia <> "" Then
                    cadeia = bloco_da_linha(cadeia, 1)
                    If IsNumeric(cadeia) Then
                        If cadeia <> "00,00" And cadeia <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                            ' The value is stored as the matched string, so its conversion depends
                            ' on the type of the valor column.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = cadeia
                        End If
                    End If
                End If
            End If
            'Carregar o LMG DC	 
            posicao = verifica_linha_texto(TextBox1, "LMG DC")
            If posicao <> 0 Then
                cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                cadeia = my_trim(conteudo_linha_apostexto(cadeia, "LMG DC"))
                If cadeia <> "" Then
                    cadeia = bloco_da_linha(cadeia, 1)
                    If IsNumeric(cadeia) Then
                        If cadeia <> "00,00" And cadeia <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = cadeia
                        End If
                    End If
                End If
            End If

            'Carregar o Dano Moral
            posicao = verifica_linha_texto(TextBox1, "Danos Morais")
            ' As with every label here, only the first line found is used, so a second "Danos
            ' Morais" line is never read.
            If posicao <> 0 Then
                cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Danos Morais"))
                If cadeia <> "" Then
                    cadeia = bloco_da_linha(cadeia, 1)
                    If IsNumeric(cadeia) Then
                        If cadeia <> "00,00" And cadeia <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = cadeia
                        End If
                    End If
                End If
            End If
            'Carregar o Morte
            posicao = verifica_linha_texto(TextBox1, "Morte:")
            If posicao <> 0 Then
                cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Morte:"))
                If cadeia <> "" Then
                    cadeia = bloco_da_linha(cadeia, 1)
                    If IsNumeric(cadeia) Then
                        If cadeia <> "00,00" And cadeia <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = cadeia
                        End If
                    End If
                End If
            End If

            'Carregar o Invalidez:
            posicao = verifica_linha_texto(TextBox1, "Invalidez:")
            If posicao <> 0 Then
                cadeia = my_trim(conteudo_linha(TextBox1, posicao))
                cadeia = my_trim(conteudo_linha_apostexto(cadeia, "Invalidez:"))
                If cadeia <> "" Then
                    cadeia = bloco_da_linha(cadeia, 1)
                    If IsNumeric(cadeia) Then
                        If cadeia <> "00,00" And cadeia <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = cadeia
                        End If
                    End If
                End If
            End If

            ' Reached only when no step above threw an exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Rows already added to seguro and coberturas stay in the dataset, and confirma is not
            ' set.
            Return False

        End Try


    End Function




End Class
