' Reads an endorsement proposal held as text in TextBox1 and loads it into the in-memory dataset
' dsImportaMemoria: one row of vehicle and policy data in the seguro table, plus one row per
' coverage found in the coverages table. Each value is found by searching for a label line and
' then reading a line at a fixed offset from it (above, below, or the label line itself), so any
' change in the document layout shifts these offsets. stImporta supplies the insured-item
' description and the proposal type, which change how some labels are matched, and receives the
' confirma flag on success. The function returns True only when every step completes; any
' exception returns False.
Imports DevExpress.XtraEditors.Mask.MaskSettings
Imports System.Runtime.Remoting

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_proposta_06190_endosso_2019() As Boolean
        Try
            Dim posicao1 As Integer
            Dim conteudo1 As String
            conteudo1 = ""


            ' A new row is appended and then written through Rows(0), so this expects the seguro
            ' table to be empty on entry; otherwise the earlier first row is the one filled.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)

                'vigencia endosso 
                Dim validade_inicio_ As String
                Dim validade_final_ As String
                ' A nonzero position means the label was found; the date line is read from just
                ' above it, and the plain search is used only when the "segunda" variant returns
                ' 0.
                posicao1 = verifica_linha_texto_segunda(TextBox1, "Vigência do Endosso")
                If posicao1 <> 0 Then
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 - 1))
                Else
                    posicao1 = verifica_linha_texto(TextBox1, "Vigência do Endosso")
                    If posicao1 <> 0 Then conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 - 1))
                End If
                If posicao1 <> 0 Then
                    ' Blocks 1 and 3 of the line are taken as start and end, skipping block 2;
                    ' each date is stored only if IsDate accepts it, so an unreadable date leaves
                    ' that column unset.
                    validade_inicio_ = bloco_da_linha(conteudo1, 1)
                    If IsDate(validade_inicio_) Then .Item("dtiniciovig") = CDate(validade_inicio_)
                    validade_final_ = bloco_da_linha(conteudo1, 3)
                    If IsDate(validade_final_) Then .Item("dtfinalvig") = CDate(validade_final_)
                End If

                ' Every proposal loaded here is stored with tipoproposta 3, whatever the text
                ' says.
                .Item("tipoproposta") = 3

                'numero proposta "nproposta" - sempre muito preciso com uma palavra e a linha de baixo com o numero 
                posicao1 = verifica_linha_texto(TextBox1, "Negócio")
                If posicao1 <> 0 Then
                    ' The proposal number is the first block of the line below the label, and it
                    ' is dropped when longer than 25 characters.
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 + 1))
                    conteudo1 = bloco_da_linha(conteudo1, 1)
                    If Len(conteudo1) <= 25 Then .Item("nproposta") = conteudo1
                End If


                .Item("napolice") = ""
                .Item("nendosso") = ""

                ''Proposta "NENDOSSO" vai estar vazio
                ''tipoproposta marretar =  3 

                .Item("descr") = stImporta.descricaoseguro
                'chassi/placa/anomod/anofab
                'incluir placa e chassi
                posicao1 = verifica_linha_texto(TextBox1, "Chassi")
                If posicao1 <> 0 Then
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 + 1))
                    ' The chassis sits on the line below the label and is kept only at exactly 17
                    ' characters.
                    If Len(conteudo1) = 17 Then .Item("chassi") = conteudo1
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 - 1))
                    If conteudo1 <> "AAVISAR" Then
                        ' The plate comes from the line above the label; a 7-character value gets
                        ' a hyphen after the third character, e.g. "ABC1234" becomes "ABC-1234",
                        ' while "AAVISAR" or any other length leaves the plate unset.
                        If Len(conteudo1) = 7 Then .Item("placa") = Mid(conteudo1, 1, 3) & "-" & Mid(conteudo1, 4, 4)
                    End If
                    ' Three lines above the label, characters 1 to 4 give the manufacture year and
                    ' 6 to 9 the model year, e.g. "2018/2019" gives 2018 and 2019; each is stored
                    ' only when numeric.
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 - 3))
                    Dim ano_ As String
                    ano_ = Mid(conteudo1, 1, 4)
                    If IsNumeric(ano_) Then .Item("anofab") = ano_
                    ano_ = Mid(conteudo1, 6, 4)
                    If IsNumeric(ano_) Then .Item("anomod") = ano_
                End If

                'zerovf
                posicao1 = verifica_linha_texto(TextBox1, "Zero Km")
                If posicao1 <> 0 Then
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 - 1))
                    ' Only values of at least 3 characters are judged: "SIM" in upper, lower or
                    ' title case sets True, any other such value sets False, and anything shorter
                    ' leaves zerovf unset.
                    If Len(conteudo1) >= 3 Then
                        If conteudo1 = "SIM" Or conteudo1 = "Sim" Or conteudo1 = "sim" Then
                            .Item("zerovf") = True
                        Else
                            .Item("zerovf") = False
                        End If
                    End If
                End If

                'portas
                conteudo1 = my_trim(stImporta.descricaoseguro)
                ' Doors come from the insured-item description, not the document; the tests run in
                ' the order 4P, 2P, 5P, 3P and the first match wins, so a description with none of
                ' them leaves portas unset.
                If verificar_texto_existe_string(conteudo1, "4P") Then
                    .Item("portas") = 4
                Else
                    If verificar_texto_existe_string(conteudo1, "2P") Then
                        .Item("portas") = 2
                    Else
                        If verificar_texto_existe_string(conteudo1, "5P") Then
                            .Item("portas") = 5
                        Else
                            If verificar_texto_existe_string(conteudo1, "3P") Then
                                .Item("portas") = 3
                            End If

                        End If

                    End If

                End If

                'codigofipe varia pela maneira q é inserida....vcs tem q me pedir 
                If stImporta.tipoproposta = "NR" Then
                    posicao1 = verifica_linha_texto(TextBox1, "Código Fipe")
                    If posicao1 <> 0 Then
                        conteudo1 = conteudo_linha_caracteres_validos(TextBox1, posicao1 + 1, "0123456789")
                        If IsNumeric(conteudo1) Then .Item("codigofipe") = conteudo1
                    End If
                Else
                    posicao1 = verifica_linha_texto(TextBox1, "Código FIPE")
                    If posicao1 <> 0 Then
                        conteudo1 = conteudo_linha_caracteres_validos(TextBox1, posicao1 + 1, "0123456789")
                        If IsNumeric(conteudo1) Then .Item("codigofipe") = conteudo1
                    End If
                End If

                'combustivel
                If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                    .Item("combustivel") = 8
                Else
                    posicao1 = verifica_linha_texto(TextBox1, "Combustível")
                    If posicao1 <> 0 Then
                        conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 + 2))
                        If verificar_texto_existe_string(conteudo1, "Gasolina") Then
                            .Item("combustivel") = 2
                        Else
                            If verificar_texto_existe_string(conteudo1, "Álcool") Then
                                .Item("combustivel") = 1
                            Else
                                If verificar_texto_existe_string(conteudo1, "Alcool") Then
                                    .Item("combustivel") = 1
                                Else
                                    If verificar_texto_existe_string(conteudo1, "Diesel") Then .Item("combustivel") = 3
                                End If
                            End If
                        End If
                    End If
                End If

                'bonus
                posicao1 = verifica_linha_texto(TextBox1, "Classe de Bônus")
                If posicao1 <> 0 Then
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 + 1))
                    conteudo1 = my_trim(conteudo1)
                    If IsNumeric(conteudo1) Then
                        ' Only numeric classes up to 10 are stored, e.g. "7" gives 7 while "12" is
                        ' ignored and bonus stays unset.
                        If Val(conteudo1) <= 10 Then .Item("bonus") = Val(conteudo1)
                    End If
                End If

                ' Defaults of type 1 and value 0 apply when no deductible line is found or nothing
                ' on it matches.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                'franquiav
                posicao1 = verifica_linha_texto(TextBox1, "Franquias")
                If posicao1 <> 0 Then
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 + 1))
                    ' BÁSICA maps to 1 and REDUZIDA to 11; otherwise the percentage text picks 2
                    ' to 8, with Select Case True taking the first case that matches, e.g. "1,50"
                    ' gives 6.
                    If verificar_texto_existe_string(conteudo1, "BÁSICA") Then
                        .Item("tipofranquia") = 1
                    Else
                        If verificar_texto_existe_string(conteudo1, "REDUZIDA") Then
                            .Item("tipofranquia") = 11
                        Else
                            Select Case True
                                Case verificar_texto_existe_string(conteudo1, "0,25")
                                    .Item("tipofranquia") = 2
                                Case verificar_texto_existe_string(conteudo1, "0,50")
                                    .Item("tipofranquia") = 3
                                Case verificar_texto_existe_string(conteudo1, "0,75")
                                    .Item("tipofranquia") = 4
                                Case verificar_texto_existe_string(conteudo1, "1,25")
                                    .Item("tipofranquia") = 5
                                Case verificar_texto_existe_string(conteudo1, "1,50")
                                    .Item("tipofranquia") = 6
                                Case verificar_texto_existe_string(conteudo1, "1,75")
                                    .Item("tipofranquia") = 7
                                Case verificar_texto_existe_string(conteudo1, "2,00")
                                    .Item("tipofranquia") = 8
                            End Select

                        End If
                    End If
                    ' The deductible value is the final block of that same line, kept only when
                    ' numeric, so the 0 default remains otherwise.
                    conteudo1 = ultimo_bloco(conteudo1)
                    If IsNumeric(conteudo1) Then .Item("vlfranquia") = conteudo1
                End If

                ' Armoring defaults to False and the gas kit to code 1, so a missing label or a
                ' value not starting with S or s keeps these defaults.
                .Item("blindadovf") = False
                .Item("kitgas") = 1
                'Blindagem
                posicao1 = verifica_linha_texto(TextBox1, "Veículo Blindado")
                If posicao1 <> 0 Then
                    ' The armoring answer is two lines below its label, while the gas kit answer
                    ' is read from the line above its own label.
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 + 2))
                    Dim texto_teste As String = my_trim(conteudo1)
                    If Mid(texto_teste, 1, 1) = "S" Or Mid(texto_teste, 1, 1) = "s" Then
                        .Item("blindadovf") = True
                    End If
                End If

                'Kit gás
                posicao1 = verifica_linha_texto(TextBox1, "Veículo com kit Gás")
                If posicao1 <> 0 Then
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 - 1))
                    Dim texto_teste As String = my_trim(conteudo1)
                    If Mid(texto_teste, 1, 1) = "S" Or Mid(texto_teste, 1, 1) = "s" Then
                        ' A gas kit is recorded as code 2, not as a Boolean.
                        .Item("kitgas") = 2
                    End If
                End If

                'passageiros
                posicao1 = verifica_linha_texto(TextBox1, "Lotação")
                If posicao1 <> 0 Then
                    conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 + 1))
                    conteudo1 = my_trim(conteudo1)
                    ' Occupancy is stored only when the line below the label is numeric.
                    If IsNumeric(conteudo1) Then .Item("passageiros") = Val(conteudo1)
                End If

                ' Usage type is always cleared and the tracker code is fixed at 1.
                .Item("tipouso") = ""
                .Item("rastreador") = 1

            End With

            Dim valor_casco As String
            'CASCO
            valor_casco = "100,00"
            posicao1 = verifica_linha_texto(TextBox1, "valor de mercado referenciado")
            If posicao1 <> 0 Then
                Dim texto_obtido As String
                ' The value is taken from the label line itself: the text after "corresponde a",
                ' then the leading run of digits, commas and dots.
                texto_obtido = my_trim(conteudo_linha(TextBox1, posicao1))
                texto_obtido = my_trim(conteudo_linha_apostexto(texto_obtido, "corresponde a"))
                texto_obtido = my_trim(conteudo_linha_enquanto_cadeia(texto_obtido, "0123456789,."))
                If my_trim(texto_obtido) <> "" Then
                    If IsNumeric(texto_obtido) Then valor_casco = texto_obtido
                End If
            End If


            ' "NR" proposals look for "Coberturas" and read two lines below; other types look for
            ' "Cobertura" and read one line below.
            If stImporta.tipoproposta = "NR" Then
                posicao1 = verifica_linha_texto(TextBox1, "Coberturas")
                If posicao1 <> 0 Then conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 + 2))
            Else
                posicao1 = verifica_linha_texto(TextBox1, "Cobertura")
                If posicao1 <> 0 Then conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1 + 1))
            End If
            If posicao1 <> 0 Then
                ' Exactly one hull coverage row is added when the label is found: id 1 when the
                ' line mentions "Colisão", otherwise id 3, both carrying the hull value.
                If verificar_texto_existe_string(conteudo1, "Colisão") Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_casco
                Else
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_casco
                End If
            End If


            'RCF-V Danos Materiais
            posicao1 = verifica_linha_texto(TextBox1, "RCF-V - Danos materiais")
            If posicao1 <> 0 Then
                conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1))
                conteudo1 = my_trim(conteudo_linha_apostexto(conteudo1, "R$"))
                conteudo1 = bloco_da_linha(conteudo1, 1)
                If conteudo1 <> "" And conteudo1 <> "0,00" Then
                    If IsNumeric(conteudo1) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        ' Material damage is stored under id 5.
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo1
                    End If
                End If
            End If

            'RCF-V Danos Corporal
            posicao1 = verifica_linha_texto(TextBox1, "RCF-V - Danos corporais")
            If posicao1 <> 0 Then
                conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1))
                conteudo1 = my_trim(conteudo_linha_apostexto(conteudo1, "R$"))
                conteudo1 = bloco_da_linha(conteudo1, 1)
                If conteudo1 <> "" And conteudo1 <> "0,00" Then
                    If IsNumeric(conteudo1) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        ' Bodily injury is stored under id 6.
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo1
                    End If
                End If
            End If

            'RCF-V MORAL
            posicao1 = verifica_linha_texto(TextBox1, "RCF-V - Danos morais")
            If posicao1 <> 0 Then
                conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1))
                conteudo1 = my_trim(conteudo_linha_apostexto(conteudo1, "R$"))
                conteudo1 = bloco_da_linha(conteudo1, 1)
                If conteudo1 <> "" And conteudo1 <> "0,00" Then
                    If IsNumeric(conteudo1) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        ' Moral damage is stored under id 10.
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo1
                    End If
                End If
            End If

            'APP Morte
            posicao1 = verifica_linha_texto(TextBox1, "APP - Morte")
            If posicao1 <> 0 Then
                conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1))
                conteudo1 = my_trim(conteudo_linha_apostexto(conteudo1, "R$"))
                conteudo1 = bloco_da_linha(conteudo1, 1)
                If conteudo1 <> "" And conteudo1 <> "0,00" Then
                    If IsNumeric(conteudo1) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        ' Accidental death is stored under id 7.
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo1
                    End If
                End If
            End If

            'APP INVALIDEZ
            posicao1 = verifica_linha_texto(TextBox1, "APP - Invalidez")
            If posicao1 <> 0 Then
                conteudo1 = my_trim(conteudo_linha(TextBox1, posicao1))
                conteudo1 = my_trim(conteudo_linha_apostexto(conteudo1, "R$"))
                conteudo1 = bloco_da_linha(conteudo1, 1)
                If conteudo1 <> "" And conteudo1 <> "0,00" Then
                    If IsNumeric(conteudo1) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        ' Disability is stored under id 8.
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo1
                    End If
                End If
            End If

            ' The confirmation flag is set only after every field and coverage has been processed,
            ' so it stays unchanged if any step throws.
            stImporta.confirma = True


            carregar_proposta_06190_endosso_2019 = True

        Catch ex As Exception
            ' Any exception ends the load with False; rows already added to seguro or coberturas
            ' before the failure remain in the dataset.
            carregar_proposta_06190_endosso_2019 = False
        End Try

    End Function
End Class
