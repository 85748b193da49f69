' Reads one kind of insurance proposal, already loaded as plain text into TextBox1, into the
' in-memory dataset dsImportaMemoria. carregar_proposta_05321 finds each field by its label with
' the shared line helpers (verifica_linha_texto, conteudo_linha, conteudo_linha_apostexto,
' bloco_da_linha, ultimo_bloco). It writes policy, vehicle and deductible data into one row of the
' seguro table, then adds one row per coverage to the coberturas table. It also reads stImporta,
' which is shared form state: versao picks the label spelling, descricaoseguro supplies the
' description, door count and fuel hints, and confirma is set to True only when parsing ends
' without an exception.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_proposta_05321() As Boolean
        Try
            Dim pos As Integer, txt As String, txt1 As String, sem_acento As Boolean

            sem_acento = True
            ' sem_acento stays True, and the accented labels are searched, unless versao is
            ' exactly "SEMACENTO"; then the unaccented spellings are used. Each IIf below picks
            ' between the two spellings with this flag.
            If stImporta.versao = "SEMACENTO" Then sem_acento = False

            dsImportaMemoria.seguro.Rows.Add()
            ' Every field is written to Rows(0), so the method expects the seguro table to be
            ' empty before the call; the row added just above must be the first one.
            With dsImportaMemoria.seguro.Rows(0)

                ' 1 is the default proposal type and stays in place when the label is missing or
                ' its text matches neither case below.
                .Item("tipoproposta") = 1

                'Tipo de Proposta
                pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "Tipo de Emissão :", "Tipo de Emissao :"))
                If pos Then
                    txt = my_trim(conteudo_linha(TextBox1, pos))
                    txt = my_trim(conteudo_linha_apostexto(txt, IIf(sem_acento, "Tipo de Emissão :", "Tipo de Emissao :")))
                    ' Only the first six characters are compared, so any text starting with
                    ' "Renova" gives 2 and any starting with "Aditam" gives 3; text shorter than
                    ' six characters is left as type 1.
                    If Len(txt) >= 6 Then
                        txt = Mid(txt, 1, 6)
                        Select Case txt
                            Case "Renova"
                                .Item("tipoproposta") = 2
                            Case "Aditam"
                                .Item("tipoproposta") = 3
                        End Select
                    End If
                End If

                'Início da Vigência
                pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "Início da Vigência :", "Inicio da Vigencia :"))
                If pos Then
                    txt = my_trim(conteudo_linha(TextBox1, pos))
                    txt = my_trim(conteudo_linha_apostexto(txt, IIf(sem_acento, "Início da Vigência :", "Inicio da Vigencia :")))
                    ' When the value has the form "24h00 de <date> ...", only the text after
                    ' "24h00 de" is kept, so the first block is the date itself. If the block does
                    ' not pass IsDate, dtiniciovig is left unset.
                    If verificar_texto_existe_string(txt, "24h00 de") Then txt = my_trim(conteudo_linha_apostexto(txt, "24h00 de"))

                    txt = bloco_da_linha(txt, 1)
                    If IsDate(txt) Then .Item("dtiniciovig") = CDate(txt)
                End If

                'Término da Vigência
                pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "Término da Vigência :", "Termino da Vigencia :"))
                If pos Then
                    txt = my_trim(conteudo_linha(TextBox1, pos))
                    txt = my_trim(conteudo_linha_apostexto(txt, IIf(sem_acento, "Término da Vigência :", "Termino da Vigencia :")))
                    ' Same handling as the start date: drop the "24h00 de" prefix, take the first
                    ' block, and store it only if IsDate accepts it.
                    If verificar_texto_existe_string(txt, "24h00 de") Then txt = my_trim(conteudo_linha_apostexto(txt, "24h00 de"))
                    txt = bloco_da_linha(txt, 1)
                    If IsDate(txt) Then .Item("dtfinalvig") = CDate(txt)
                End If

                'Número da Proposta
                pos = verifica_linha_texto_2(TextBox1, "Proposta nº :", "Proposta no :")
                If pos Then
                    txt = my_trim(conteudo_linha(TextBox1, pos))
                    txt = my_trim(conteudo_linha_apostexto_2(txt, "Proposta nº :", "Proposta no :"))
                    txt = bloco_da_linha(txt, 1)
                    .Item("nproposta") = txt
                End If

                ' Only type 3 proposals, those whose emission type starts with "Aditam", get a
                ' policy number and the fixed endorsement type. Other types leave both fields
                ' untouched.
                If .Item("tipoproposta") = 3 Then
                    'Apólice
                    pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "Apólice :", "Apolice :"))
                    If pos Then
                        txt = my_trim(conteudo_linha(TextBox1, pos))
                        txt = my_trim(conteudo_linha_apostexto(txt, IIf(sem_acento, "Apólice :", "Apolice :")))
                        txt = bloco_da_linha(txt, 1)
                        .Item("napolice") = txt
                    End If

                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"

                End If

                .Item("descr") = stImporta.descricaoseguro

                'Ano de Fabricação e Modelo
                pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "Fabricação :", "Fabricacao :"))
                If pos Then
                    txt = my_trim(conteudo_linha(TextBox1, pos))
                    txt = my_trim(conteudo_linha_apostexto(txt, IIf(sem_acento, "Fabricação :", "Fabricacao :")))
                    ' The first block is stored as the manufacture year and the last block as the
                    ' model year. Each is stored only if it is exactly 4 characters long and
                    ' numeric; otherwise that field is left unset.
                    txt1 = bloco_da_linha(txt, 1)
                    If Len(txt1) = 4 Then
                        If IsNumeric(txt1) Then
                            .Item("anofab") = Val(txt1)
                        End If
                    End If
                    txt1 = ultimo_bloco(txt)
                    If Len(txt1) = 4 Then
                        If IsNumeric(txt1) Then
                            .Item("anomod") = Val(txt1)
                        End If
                    End If
                End If

                'Cor
                pos = verifica_linha_texto(TextBox1, "Cor :")
                If pos Then
                    ' The value is read from the line after the "Cor :" label (pos + 1), not from
                    ' the label line. zerovf is set only when that line starts with "Zero" and is
                    ' otherwise left unset.
                    txt = my_trim(conteudo_linha(TextBox1, pos + 1))
                    If Mid(txt, 1, 4) = "Zero" Then .Item("zerovf") = True

                End If

                'Código FIPE
                pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "Código Veículo - FIPE :", "Codigo Veiculo - FIPE :"))
                If pos Then
                    txt = my_trim(conteudo_linha(TextBox1, pos))
                    txt = my_trim(conteudo_linha_apostexto(txt, IIf(sem_acento, "Código Veículo - FIPE :", "Codigo Veiculo - FIPE :")))
                    ' Only an 8-character code is accepted. Character 7 is dropped and characters
                    ' 1-6 are joined to character 8; for example "001234-5" becomes "0012345", and
                    ' Val stores 12345.
                    If Len(txt) = 8 Then
                        txt = Mid(txt, 1, 6) & Mid(txt, 8, 1)
                        If IsNumeric(txt) Then
                            .Item("codigofipe") = Val(txt)
                        End If
                    End If
                End If

                ' The door count comes from the description, not from the document. "4P / 5P" is
                ' checked first and wins; if neither pattern appears, portas is left unset.
                If verificar_texto_existe_string(stImporta.descricaoseguro, "4P / 5P") Then
                    .Item("portas") = 4
                Else
                    If verificar_texto_existe_string(stImporta.descricaoseguro, "2P / 3P") Then .Item("portas") = 2
                End If

                'Chassi e Placa
                pos = verifica_linha_texto(TextBox1, "Chassis :")
                If pos Then
                    txt = my_trim(conteudo_linha(TextBox1, pos))
                    txt = my_trim(conteudo_linha_apostexto(txt, "Chassis :"))

                    'Chassi
                    txt1 = bloco_da_linha(txt, 1)
                    ' The first block is taken as the chassis only when it is exactly 17
                    ' characters long.
                    If Len(txt1) = 17 Then
                        .Item("chassi") = my_trim(txt1)
                    End If

                    txt1 = ultimo_bloco(txt)
                    ' The last block is taken as the plate only when it is exactly 7 characters
                    ' long and is neither placeholder value. The code then inserts a hyphen after
                    ' the third character, so "ABC1234" becomes "ABC-1234".
                    If Len(txt1) = 7 Then
                        'Placa
                        If txt1 <> "AAVISAR" And txt1 <> "AVI0000" Then
                            .Item("placa") = Mid(txt1, 1, 3) & "-" & Mid(txt1, 4, 4)
                        End If
                    End If
                End If

                'Renavam
                .Item("renavam") = ""

                ' When "FLEX" appears in the description, fuel is set to 8 and the Combustível
                ' label is never read. Otherwise an unlisted fuel word leaves combustivel unset.
                If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                    'FLEX
                    .Item("combustivel") = 8
                Else
                    'Combustivel
                    pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "Combustível :", "Combustivel :"))
                    If pos Then
                        txt = my_trim(conteudo_linha(TextBox1, pos))
                        txt = my_trim(conteudo_linha_apostexto(txt, IIf(sem_acento, "Combustível :", "Combustivel :")))
                        txt = bloco_da_linha(txt, 1)
                        Select Case txt
                            Case "ÁLCOOL", "ALCOOL"
                                .Item("combustivel") = 1
                            Case "GASOLINA"
                                .Item("combustivel") = 2
                            Case "DIESEL"
                                .Item("combustivel") = 3
                        End Select
                    End If
                End If

                'Bônus
                pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "Classe de Bônus :", "Classe de Bonus :"))
                If pos Then
                    txt = my_trim(conteudo_linha(TextBox1, pos))
                    ' The line is found by its full label, but the value is cut after the word
                    ' "CLASSE". Numeric classes above 10 are capped at 10, so 12 is stored as 10
                    ' and 5 is stored as 5.
                    txt = my_trim(conteudo_linha_apostexto(txt, "CLASSE"))
                    If IsNumeric(txt) Then
                        If Val(txt) > 10 Then
                            .Item("bonus") = 10
                        Else
                            .Item("bonus") = Val(txt)
                        End If

                    End If
                End If

                'Franquia

                .Item("tipofranquia") = 1
                ' These defaults, type 1 with value 0, remain whenever any step of the deductible
                ' search below fails.
                .Item("vlfranquia") = 0

                pos = verifica_linha_texto(TextBox1, "FRANQUIA")
                ' The second search covers the heading when its letters are split by a space.
                If pos = 0 Then pos = verifica_linha_texto(TextBox1, "FRA NQUIA")
                If pos Then
                    ' The first "Tabela FIPE" line at or after the heading is passed over. The
                    ' search restarts one line later, and the data is read from the second
                    ' occurrence.
                    pos = verifica_linha_texto_apartirdalinha(TextBox1, "Tabela FIPE", pos)
                    If pos Then
                        pos = verifica_linha_texto_apartirdalinha(TextBox1, "Tabela FIPE", pos + 1)
                        If pos Then
                            Dim contador As Integer
                            txt = my_trim(conteudo_linha(TextBox1, pos))
                            txt = my_trim(conteudo_linha_apostexto(txt, "Tabela FIPE"))
                            txt1 = bloco_da_linha(txt, 1)
                            ' When nothing follows "Tabela FIPE" on that line, both txt and the
                            ' type token are taken from the next line. The value lookups with
                            ' contador = 1 then read that same line.
                            If my_trim(txt1) = "" Then
                                txt = my_trim(conteudo_linha(TextBox1, pos + 1))
                                txt1 = bloco_da_linha(txt, 1)
                            End If


                            ' contador records the layout. 1 means the value follows the type
                            ' token on the same line. 2 means only a bare percentage is there, so
                            ' the value must be searched for in the following lines. A token
                            ' matching no case keeps type 1 and layout 1.
                            contador = 1
                            Select Case txt1
                                Case "NORMAL"
                                    .Item("tipofranquia") = 1
                                    contador = 1
                                Case "REDUZ.25%"
                                    .Item("tipofranquia") = 2
                                    contador = 1
                                Case "REDUZ.50%"
                                    .Item("tipofranquia") = 3
                                    contador = 1
                                Case "REDUZ.75%"
                                    .Item("tipofranquia") = 4
                                    contador = 1
                                Case "25%"
                                    .Item("tipofranquia") = 2
                                    contador = 2
                                Case "50%"
                                    .Item("tipofranquia") = 3
                                    contador = 2
                                Case "75%"
                                    .Item("tipofranquia") = 4
                                    contador = 2

                            End Select

                            'Franquia
                            If contador = 1 Then
                                ' The value is block 2, or block 3 when block 2 is the "R$" sign.
                                ' For example, "NORMAL R$ 1.500,00" stores "1.500,00". A
                                ' non-numeric or empty block leaves vlfranquia at 0.
                                txt1 = bloco_da_linha(txt, 2)
                                If txt1 = "R$" Then
                                    txt1 = bloco_da_linha(txt, 3)
                                End If
                                If my_trim(txt1) <> "" Then
                                    If IsNumeric(txt1) Then
                                        .Item("vlfranquia") = txt1
                                    End If
                                End If
                            Else
                                ' For the bare-percentage layout, the next three lines are
                                ' appended to txt so that the text starting with "OBRI" can be
                                ' found even when it sits on a later line.
                                txt1 = my_trim(conteudo_linha(TextBox1, pos + 1))
                                txt = txt & " " & txt1
                                txt1 = my_trim(conteudo_linha(TextBox1, pos + 2))
                                txt = txt & " " & txt1
                                txt1 = my_trim(conteudo_linha(TextBox1, pos + 3))
                                txt = txt & " " & txt1
                                ' Everything before "OBRI" is taken and then removed from txt, so
                                ' that txt starts at "OBRI". The value is expected to be its
                                ' second block, or its third block when the second is "R$".
                                txt1 = conteudo_linha_antestexto(txt, "OBRI", False)
                                txt1 = my_trim(txt1)
                                txt = conteudo_linha_apostexto(txt, txt1)
                                txt = my_trim(txt)
                                If Mid(my_trim(txt), 1, 4) = "OBRI" Then
                                    txt1 = bloco_da_linha(txt, 2)
                                    If txt1 = "R$" Then
                                        txt1 = bloco_da_linha(txt, 3)
                                        If IsNumeric(txt1) Then .Item("vlfranquia") = txt1
                                    Else
                                        ' When no "R$" follows the OBRI word, the value is read
                                        ' instead from the line two below the "Tabela FIPE" line:
                                        ' its first block, or its second block when the first is
                                        ' "R$".
                                        txt = my_trim(conteudo_linha(TextBox1, pos + 2))
                                        txt1 = bloco_da_linha(txt, 1)
                                        If txt1 = "R$" Then txt1 = bloco_da_linha(txt, 2)
                                        If IsNumeric(txt1) Then .Item("vlfranquia") = txt1
                                    End If
                                End If

                            End If

                        End If
                    End If
                End If

                ' These vehicle fields are not read from the document and are always filled with
                ' fixed values.
                .Item("kitgas") = 1
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = 1

            End With

            'Coberturas
            pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "INDENIZAÇÃO INTEGRAL", "INDENIZACAO INTEGRAL"))
            ' The second label handles the heading when its words are broken by spaces. Without
            ' this heading, the theft and fire coverage is not imported at all.
            If pos = 0 Then
                pos = verifica_linha_texto(TextBox1, IIf(sem_acento, "INDENIZA ÇÃ O INTEGRA L", "INDENIZA CA O INTEGRA L"))
            End If

            If pos Then
                ' "ROUBO,INC):" is searched from the top of the text, not from the heading found
                ' above. The heading only acts as a gate.
                pos = verifica_linha_texto(TextBox1, "ROUBO,INC):")
                If pos Then
                    txt = my_trim(conteudo_linha(TextBox1, pos))
                    txt = my_trim(conteudo_linha_apostexto(txt, "ROUBO,INC):"))
                    If txt <> "" Then
                        txt = bloco_da_linha(txt, 1)
                    Else
                        txt = my_trim(conteudo_linha(TextBox1, pos + 1))
                        txt = bloco_da_linha(txt, 1)
                    End If
                    ' Only a percentage is accepted. It is reduced to the characters in
                    ' "0123456789.," before the numeric check, so a value like "100%" yields a
                    ' plain number.
                    If verificar_texto_existe_string(txt, "%") Then
                        txt = my_trim(conteudo_linha_enquanto_cadeia(txt, "0123456789.,"))
                        If IsNumeric(txt) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            ' Each coverage is stored as a new row in the coberturas table; the
                            ' row at Count - 1 is the one just added. id_importacao is the fixed
                            ' code for this coverage, and valor keeps the text exactly as parsed.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt

                        End If
                    End If
                End If

            End If

            ' The same fallback to the space-broken label is used here. The amount is cut after
            ' "TERCEIROS:", which both spellings share.
            pos = verifica_linha_texto(TextBox1, "DANOS MATERIAIS A TERCEIROS:")
            If pos = 0 Then
                pos = verifica_linha_texto(TextBox1, "DA NOS MA TERIA IS A TERCEIROS:")
            End If

            If pos Then
                txt = my_trim(conteudo_linha(TextBox1, pos))
                txt = my_trim(conteudo_linha_apostexto(txt, "TERCEIROS:"))
                ' When the "R$" sign is present, the amount is the second block; otherwise it is
                ' the first. Empty or "0,00" amounts add no row, which keeps zero coverages out of
                ' the table.
                If verificar_texto_existe_string(txt, "R$") Then
                    txt = bloco_da_linha(txt, 2)
                Else
                    txt = bloco_da_linha(txt, 1)
                End If
                If txt <> "" And txt <> "0,00" Then
                    If IsNumeric(txt) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                    End If
                End If
            End If

            ' This block follows the same steps as property damage to third parties, but stores
            ' the amount under code 6.
            pos = verifica_linha_texto(TextBox1, "DANOS CORPORAIS A TERCEIROS:")
            If pos = 0 Then
                pos = verifica_linha_texto(TextBox1, "DA NOS CORPORA IS A TERCEIROS:")
            End If

            If pos Then
                txt = my_trim(conteudo_linha(TextBox1, pos))
                txt = my_trim(conteudo_linha_apostexto(txt, "TERCEIROS:"))
                If verificar_texto_existe_string(txt, "R$") Then
                    txt = bloco_da_linha(txt, 2)
                Else
                    txt = bloco_da_linha(txt, 1)
                End If
                If txt <> "" And txt <> "0,00" Then
                    If IsNumeric(txt) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                    End If
                End If
            End If

            ' This label has no space-broken variant. Its amount follows the same "R$" and zero
            ' rules and is stored under code 10.
            pos = verifica_linha_texto(TextBox1, "DANOS MORAIS:")
            If pos Then
                txt = my_trim(conteudo_linha(TextBox1, pos))
                txt = my_trim(conteudo_linha_apostexto(txt, "MORAIS:"))
                If verificar_texto_existe_string(txt, "R$") Then
                    txt = bloco_da_linha(txt, 2)
                Else
                    txt = bloco_da_linha(txt, 1)
                End If
                If txt <> "" And txt <> "0,00" Then
                    If IsNumeric(txt) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                    End If
                End If
            End If

            pos = verifica_linha_texto(TextBox1, "PASSAGEIRO:")
            If pos Then
                txt = my_trim(conteudo_linha(TextBox1, pos))
                txt = my_trim(conteudo_linha_apostexto(txt, "PASSAGEIRO:"))
                ' When nothing follows the label on its own line, the amount is read from the next
                ' line.
                If txt = "" Then
                    txt = my_trim(conteudo_linha(TextBox1, pos + 1))
                End If
                If verificar_texto_existe_string(txt, "R$") Then
                    txt = bloco_da_linha(txt, 2)
                Else
                    txt = bloco_da_linha(txt, 1)
                End If
                If txt <> "" And txt <> "0,00" Then
                    If IsNumeric(txt) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                        ' One passenger amount produces two coverage rows with the same value,
                        ' under codes 7 and 8.
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt

                    End If
                End If
            End If


            ' confirma is set only after every field has been parsed without an exception.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            ' Any exception ends the parse with False and leaves confirma untouched. Rows already
            ' added to seguro or coberturas before the failure stay in the dataset.
            Return False
        End Try

    End Function

End Class
