' Reads the plain text of an insurance proposal from TextBox1 and loads it into the in-memory
' dataset: one row of dsImportaMemoria.seguro for the policy and vehicle, plus zero or more rows
' of dsImportaMemoria.coberturas for coverages. Every field follows the same pattern.
' verifica_linha_texto finds the line holding a label and returns 0 when the label is absent.
' conteudo_linha and conteudo_linha_apostexto then take the text after the label, and a block,
' character-set or fixed-position helper narrows it to the value. stImporta supplies the proposal
' type and vehicle description, and receives the normalized description and the confirma flag.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when every step runs without an exception. Fields whose label is missing,
    ''' or whose text fails the IsDate or IsNumeric checks, are left unset rather than causing a
    ''' failure. Because each coverage adds a new row, calling this twice on the same dataset
    ''' appends duplicate coverage rows.
    ''' </summary>
    Public Function carregar_proposta_05665() As Boolean

        Try
            ' A new row is added, but all later writes target row 0. The seguro table is therefore
            ' expected to be empty on entry; if it already holds rows, the first existing row
            ' receives the values and the new row stays blank.
            dsImportaMemoria.seguro.Rows.Add()
            Dim i, i2 As Integer, texto_linha, conteudo As String

            With dsImportaMemoria.seguro.Rows.Item(0)
                .Item("tipoproposta") = 1 :

                ' Type 3 is the only value that enables the policy number and endorsement parsing
                ' further down. When stImporta.tipoproposta is "E", the "Tipo Seguro:" line is
                ' never examined.
                If stImporta.tipoproposta = "E" Then
                    .Item("tipoproposta") = 3
                Else

                    i = verifica_linha_texto(TextBox1, "Tipo Seguro:")
                    If i <> 0 Then
                        texto_linha = my_trim(conteudo_linha(TextBox1, i))

                        texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Tipo Seguro:"))
                        ' When the "Tipo Seguro:" value does not start with "S", the rest of the
                        ' same line is searched for "Corretor:". Only a value there starting with
                        ' "S" changes the type to 2; every other case keeps the default of 1.
                        If Mid(texto_linha, 1, 1) <> "S" Then
                            texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Corretor:"))
                            If texto_linha <> "" Then
                                If Mid(texto_linha, 1, 1) = "S" Then
                                    .Item("tipoproposta") = 2
                                End If
                            End If
                        End If

                    End If

                End If
                ' The validity line comes in two layouts. With the "24 horas" wording, each date
                ' is the first block after its own phrase. Otherwise the start date is block 1 and
                ' the end date block 3, with one block between them.
                i = verifica_linha_texto(TextBox1, "Vigência:")

                If i <> 0 Then
                    texto_linha = my_trim(conteudo_linha(TextBox1, i))
                    texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Vigência:"))
                    If verificar_texto_existe_string(texto_linha, "24 horas") = True Then
                        conteudo = my_trim(conteudo_linha_apostexto(texto_linha, "das 24 horas do dia"))
                        conteudo = bloco_da_linha(conteudo, 1)
                        ' IsDate guards the CDate conversion. Text that is not a date leaves
                        ' dtiniciovig or dtfinalvig unset instead of throwing, which would make
                        ' the function return False.
                        If IsDate(conteudo) Then
                            .Item("dtiniciovig") = CDate(conteudo)
                        End If
                        conteudo = my_trim(conteudo_linha_apostexto(texto_linha, "até às 24 horas do dia"))
                        conteudo = bloco_da_linha(conteudo, 1)
                        If IsDate(conteudo) Then
                            .Item("dtfinalvig") = CDate(conteudo)
                        End If
                    Else
                        conteudo = bloco_da_linha(texto_linha, 1)
                        If IsDate(conteudo) Then
                            .Item("dtiniciovig") = CDate(conteudo)
                        End If
                        conteudo = bloco_da_linha(texto_linha, 3)
                        If IsDate(conteudo) Then
                            .Item("dtfinalvig") = CDate(conteudo)
                        End If
                    End If
                End If

                ' The proposal number is the first block after "Proposta:", stored as text. Any
                ' words that follow on the line are ignored.
                i = verifica_linha_texto(TextBox1, "Proposta:")
                If i <> 0 Then
                    texto_linha = my_trim(conteudo_linha(TextBox1, i))
                    texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Proposta:"))
                    .Item("nproposta") = bloco_da_linha(texto_linha, 1)
                End If

                ' Policy and endorsement numbers start as empty strings, so proposals that are not
                ' of type 3 still carry non-null values in these columns.
                .Item("napolice") = ""
                .Item("nendosso") = ""
                If .Item("tipoproposta") = 3 Then
                    i = verifica_linha_texto(TextBox1, "Nr. Apólice:")
                    If i <> 0 Then
                        texto_linha = my_trim(conteudo_linha(TextBox1, i))
                        texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Nr. Apólice:"))
                        ' The policy number is filtered through conteudo_linha_enquanto_cadeia
                        ' with a digit set. Only that result is stored, and no numeric check
                        ' follows.
                        texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "01234567890")
                        .Item("napolice") = texto_linha
                    End If
                    i = verifica_linha_texto(TextBox1, "Substituição de Veículo")
                    If i <> 0 Then
                        .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                    End If
                End If

                i = verifica_linha_texto(TextBox1, "Ano/Modelo:")
                If i <> 0 Then
                    texto_linha = my_trim(conteudo_linha(TextBox1, i))
                    texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Ano/Modelo:"))
                    ' Years are read by fixed position. For "2019 / 2020 0Km: S", Mid(1,4) gives
                    ' "2019" as anofab and Mid(8,4) gives "2020" as anomod. The text after "0Km:"
                    ' starting with "S" then sets zerovf. A layout with a different separator
                    ' width would shift anomod.
                    conteudo = Mid(texto_linha, 1, 4)
                    If IsNumeric(conteudo) Then
                        .Item("anofab") = conteudo
                    End If
                    conteudo = Mid(texto_linha, 8, 4)
                    If IsNumeric(conteudo) Then
                        .Item("anomod") = conteudo
                    End If

                    texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "0Km:"))

                    If Mid(texto_linha, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    End If

                Else
                    ' This is a fallback label for the same fields, parsed with the identical
                    ' fixed positions. It is only consulted when "Ano/Modelo:" is absent.
                    i = verifica_linha_texto(TextBox1, "Ano Fabricação / Ano Modelo:")
                    If i <> 0 Then
                        texto_linha = my_trim(conteudo_linha(TextBox1, i))
                        texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Ano Fabricação / Ano Modelo:"))
                        conteudo = Mid(texto_linha, 1, 4)
                        If IsNumeric(conteudo) Then
                            .Item("anofab") = conteudo
                        End If
                        conteudo = Mid(texto_linha, 8, 4)
                        If IsNumeric(conteudo) Then
                            .Item("anomod") = conteudo
                        End If

                        texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "0Km:"))

                        If Mid(texto_linha, 1, 1) = "S" Then
                            .Item("zerovf") = True
                        End If
                    End If
                End If

                ' Two spellings of the passenger label are accepted, and the first one found wins.
                ' The count is converted with Val only after the filtered text passes IsNumeric.
                i = verifica_linha_texto(TextBox1, "Qtde.Passageiros:")
                If i <> 0 Then
                    texto_linha = my_trim(conteudo_linha(TextBox1, i))
                    texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Qtde.Passageiros:"))
                    texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "01234567890")

                    If IsNumeric(texto_linha) Then
                        .Item("passageiros") = Val(texto_linha)
                    End If
                Else
                    i = verifica_linha_texto(TextBox1, "Qtde: Passageiros")
                    If i <> 0 Then
                        texto_linha = my_trim(conteudo_linha(TextBox1, i))
                        texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Qtde: Passageiros"))
                        texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "01234567890")

                        If IsNumeric(texto_linha) Then
                            .Item("passageiros") = Val(texto_linha)
                        End If
                    End If

                End If


                ' The FIPE code sits after ") (" on the line carrying the FIPE site reference.
                ' Position 7 is skipped: "001234-5)" becomes "001234" & "5" = "0012345", and Val
                ' stores 12345.
                i = verifica_linha_texto(TextBox1, "www.fipe.org.br")
                If i <> 0 Then
                    texto_linha = my_trim(conteudo_linha(TextBox1, i))

                    texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, ") ("))
                    conteudo = Mid(texto_linha, 1, 6) & Mid(texto_linha, 8, 1)
                    If IsNumeric(conteudo) Then
                        .Item("codigofipe") = Val(conteudo)
                    End If

                End If

                ' The description is trimmed, uppercased and written back to stImporta before
                ' anything else uses it. The door count and the uppercase fuel markers checked
                ' later rely on this normalized form.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro

                ' The door count comes from the description. Two reverse passes with the
                ' digits-and-P set, then one forward digit pass, reduce it to a number. Only a
                ' numeric result is stored in portas.
                conteudo = conteudo_linha_enquanto_cadeia_inverso(stImporta.descricaoseguro, "0123456789P")
                conteudo = conteudo_linha_enquanto_cadeia_inverso(conteudo, "0123456789P")
                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "0123456789")
                If IsNumeric(conteudo) Then
                    .Item("portas") = Val(conteudo)
                End If

                i = verifica_linha_texto(TextBox1, "Chassi:")
                If i <> 0 Then
                    texto_linha = my_trim(conteudo_linha(TextBox1, i))
                    texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Chassi:"))
                    .Item("chassi") = bloco_da_linha(texto_linha, 1)
                    ' If the chassis line also holds "Placa:", the plate is taken from the text
                    ' already cut after "Chassi:". Otherwise a separate "Placa:" line is searched.
                    ' Either way the plate is stored only when verifica_placa_no_padrao accepts
                    ' it, formatted as the first 3 characters, a dash and the next 4, e.g.
                    ' "ABC1234" becomes "ABC-1234".
                    If verificar_texto_existe(TextBox1, "Placa:", i) = True Then
                        texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Placa:"))
                        If verifica_placa_no_padrao(texto_linha) = True Then
                            .Item("placa") = Mid(texto_linha, 1, 3) & "-" & Mid(texto_linha, 4, 4)
                        End If
                    Else
                        i = verifica_linha_texto(TextBox1, "Placa:")
                        If i <> 0 Then
                            texto_linha = my_trim(conteudo_linha(TextBox1, i))
                            texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Placa:"))
                            texto_linha = bloco_da_linha(texto_linha, 1)
                            If verifica_placa_no_padrao(texto_linha) = True Then
                                .Item("placa") = Mid(texto_linha, 1, 3) & "-" & Mid(texto_linha, 4, 4)
                            End If
                        End If
                    End If
                End If

                ' Deductible defaults are type 1 with value 0. A missing "Franquia(s)" header
                ' overrides the type to 0 further down.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0

                Dim base_de_texto As String = "Casco:"

                ' The hull label is looked for on the line after the header, i + 1. The colon form
                ' is preferred and the bare "Casco" is the fallback. If neither is present, the
                ' defaults set above remain.
                i = verifica_linha_texto(TextBox1, "Franquia(s)")
                If i <> 0 Then
                    If verificar_texto_existe(TextBox1, "Casco:", i + 1) = True Then
                        base_de_texto = "Casco:"
                    Else
                        If verificar_texto_existe(TextBox1, "Casco", i + 1) = True Then
                            base_de_texto = "Casco"
                        End If
                    End If
                    If verificar_texto_existe(TextBox1, base_de_texto, i + 1) = True Then
                        texto_linha = my_trim(conteudo_linha(TextBox1, i + 1))
                        texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, base_de_texto))

                        ' The first six letters decide the type: NORMAL gives 1 and REDUZI gives
                        ' 11. If neither word starts the text, the whole text is searched, REDUZI
                        ' first. When neither word appears anywhere, the type is 9.
                        Select Case UCase(Mid(texto_linha, 1, 6))
                            Case "NORMAL"
                                .Item("tipofranquia") = 1
                            Case "REDUZI"
                                .Item("tipofranquia") = 11
                            Case Else
                                texto_linha = UCase(texto_linha)
                                If verificar_texto_existe_string(texto_linha, "REDUZI") Then
                                    .Item("tipofranquia") = 11
                                Else
                                    If verificar_texto_existe_string(texto_linha, "NORMAL") Then
                                        .Item("tipofranquia") = 1
                                    Else
                                        .Item("tipofranquia") = 9
                                    End If
                                End If
                        End Select

                        ' The amount is taken from the end of the text using digits, comma and
                        ' dot, in two reverse passes. It is stored as the extracted string only
                        ' when IsNumeric accepts it.
                        texto_linha = conteudo_linha_enquanto_cadeia_inverso(texto_linha, "0123456789,.")
                        texto_linha = conteudo_linha_enquanto_cadeia_inverso(texto_linha, "0123456789,.")

                        If IsNumeric(texto_linha) Then
                            .Item("vlfranquia") = texto_linha
                        End If
                    End If
                Else
                    .Item("tipofranquia") = 0
                End If


                ' The Renavam is the first block after its label. It is stored only when that
                ' block is fully numeric.
                i = verifica_linha_texto(TextBox1, "Renavam:")
                If i <> 0 Then
                    texto_linha = my_trim(conteudo_linha(TextBox1, i))
                    texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Renavam:"))
                    texto_linha = bloco_da_linha(texto_linha, 1)

                    If IsNumeric(texto_linha) = True Then
                        .Item("renavam") = bloco_da_linha(texto_linha, 1)
                    End If
                End If

                ' Fuel type is decided from the uppercase description. "A/G" is checked first, so
                ' it wins even when GAS. or ALC. also appear. If no marker matches, combustivel
                ' stays unset.
                If verificar_texto_existe_string(stImporta.descricaoseguro, "A/G") = True Then
                    .Item("combustivel") = 8
                Else
                    If verificar_texto_existe_string(stImporta.descricaoseguro, "GAS.") = True Then
                        .Item("combustivel") = 2
                    Else
                        If verificar_texto_existe_string(stImporta.descricaoseguro, "ALC.") = True Then
                            .Item("combustivel") = 1
                        Else
                            If verificar_texto_existe_string(stImporta.descricaoseguro, "DIES.") = True Then
                                .Item("combustivel") = 3
                            End If
                        End If
                    End If
                End If

                ' "Bônus: Classe" is tried before the shorter "Bônus:". That way the text after
                ' the label begins at the class number, so the digit filter has a number to keep.
                ' The shorter label is used only when the longer one is absent.
                i = verifica_linha_texto(TextBox1, "Bônus: Classe")
                If i <> 0 Then
                    texto_linha = my_trim(conteudo_linha(TextBox1, i))
                    texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Bônus: Classe"))
                    texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "0123456789")

                    If IsNumeric(texto_linha) Then
                        .Item("bonus") = Val(texto_linha)
                    End If
                Else
                    i = verifica_linha_texto(TextBox1, "Bônus:")
                    If i <> 0 Then
                        texto_linha = my_trim(conteudo_linha(TextBox1, i))
                        texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Bônus:"))
                        texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "0123456789")

                        If IsNumeric(texto_linha) Then
                            .Item("bonus") = Val(texto_linha)
                        End If
                    End If
                End If

                ' These values are fixed defaults rather than values read from the text: empty use
                ' type, not armored, and tracker code 1.
                .Item("tipouso") = ""

                .Item("blindadovf") = False
                .Item("rastreador") = 1

            End With

            ' i2 keeps its default of 0 unless the line after the coverage header mentions Casco.
            ' It becomes 1 when "Mercado" is also there and 2 otherwise. The same i2 is then
            ' stored as id_importacao, so only case 1 produces the adjustment-factor row.
            i = verifica_linha_texto(TextBox1, "Coberturas Lim. Máx")
            If i <> 0 Then
                If verificar_texto_existe(TextBox1, "Casco", i + 1) = True Then
                    If verificar_texto_existe(TextBox1, "Mercado", i + 1) = True Then
                        i2 = 1
                    Else
                        i2 = 2
                    End If
                End If
                If i2 = 1 Then
                    i = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
                    If i <> 0 Then
                        texto_linha = my_trim(conteudo_linha(TextBox1, i))
                        texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "Fator de Ajuste:"))
                        ' The factor keeps only digits, dot and comma after the label. Unlike the
                        ' liability amounts, it is added whenever non-empty, without an IsNumeric
                        ' check or a zero test.
                        texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "01234567890.,")
                        texto_linha = my_trim(texto_linha)
                        If texto_linha <> "" Then
                            ' Rows.Add appends at the end, so Count - 1 addresses the row just
                            ' added. The same pattern is used for every coverage below.
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = i2
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_linha
                        End If
                    End If
                End If
            End If

            ' Each coverage label maps to a fixed id_importacao: 5 here, then 6, 10, 7 and 8 in
            ' the blocks below. Empty, "0,00" or non-numeric amounts add no row, so zero-value
            ' coverages are left out.
            i = verifica_linha_texto(TextBox1, "RCF - Danos Materiais")
            If i <> 0 Then
                texto_linha = my_trim(conteudo_linha(TextBox1, i))
                texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "RCF - Danos Materiais"))
                texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "01234567890.,")
                If texto_linha <> "" And texto_linha <> "0,00" And IsNumeric(texto_linha) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_linha
                End If
            End If

            ' The bodily-injury amount follows the same extraction and filters as the
            ' material-damage block, stored under id 6.
            i = verifica_linha_texto(TextBox1, "RCF - Danos Corporais")
            If i <> 0 Then
                texto_linha = my_trim(conteudo_linha(TextBox1, i))
                texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "RCF - Danos Corporais"))
                texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "01234567890.,")
                If texto_linha <> "" And texto_linha <> "0,00" And IsNumeric(texto_linha) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_linha
                End If
            End If

            ' The moral and aesthetic damage amount is stored under id 10 with the same zero and
            ' numeric filters.
            i = verifica_linha_texto(TextBox1, "RCF - Danos Morais / Estéticos")
            If i <> 0 Then
                texto_linha = my_trim(conteudo_linha(TextBox1, i))
                texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "RCF - Danos Morais / Estéticos"))
                texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "01234567890.,")
                If texto_linha <> "" And texto_linha <> "0,00" And IsNumeric(texto_linha) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_linha
                End If
            End If

            ' The occupant death coverage is stored under id 7. The label must match exactly,
            ' including the spaces inside the parentheses.
            i = verifica_linha_texto(TextBox1, "APO - Morte ( por Ocupante )")
            If i <> 0 Then
                texto_linha = my_trim(conteudo_linha(TextBox1, i))
                texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "APO - Morte ( por Ocupante )"))
                texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "01234567890.,")
                If texto_linha <> "" And texto_linha <> "0,00" And IsNumeric(texto_linha) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_linha
                End If
            End If

            ' The occupant disability coverage is stored under id 8. This label has no spaces
            ' inside its parentheses, unlike the death label above.
            i = verifica_linha_texto(TextBox1, "APO - Invalidez (por Ocupante)")
            If i <> 0 Then
                texto_linha = my_trim(conteudo_linha(TextBox1, i))
                texto_linha = my_trim(conteudo_linha_apostexto(texto_linha, "APO - Invalidez (por Ocupante)"))
                texto_linha = conteudo_linha_enquanto_cadeia(texto_linha, "01234567890.,")
                If texto_linha <> "" And texto_linha <> "0,00" And IsNumeric(texto_linha) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_linha
                End If
            End If

            ' confirma is set only on this success path. A failure anywhere above leaves it
            ' unchanged.
            stImporta.confirma = True
            carregar_proposta_05665 = True

        Catch ex As Exception
            ' Any exception returns False without removing the seguro or coverage rows already
            ' added, so the dataset may be left partly filled.
            carregar_proposta_05665 = False
        End Try

    End Function

End Class
