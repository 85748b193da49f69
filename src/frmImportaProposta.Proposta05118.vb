' Fills the import dataset from the proposal text held in TextBox1, locating each field by
' searching for a label line and then reading lines at fixed offsets from it. Vehicle, term,
' deductible and description data go into row 0 of dsImportaMemoria.seguro, while coverages are
' appended as rows of dsImportaMemoria.coberturas. The seguro table should be empty on entry, and
' stImporta.descricaoseguro must be filled before the call because door count and description come
' from it. The method returns True and sets stImporta.confirma on success. Any exception returns
' False, leaving whatever rows were already added in place.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_proposta_05118() As Boolean

        Try

            ' A row is added but all writes target Rows(0), so the values land in the new row only
            ' when the table starts empty; otherwise they overwrite the first existing row.
            dsImportaMemoria.seguro.Rows.Add()
            Dim x As Integer
            Dim s1 As String
            Dim s2 As String
            Dim s3 As String
            With dsImportaMemoria.seguro.Rows(0)
                '*****************
                .Item("tipoproposta") = 1
                ' A result of 0 is treated as label not found, and every lookup below is guarded
                ' this way so missing sections leave their fields unset.
                x = verifica_linha_texto(TextBox1, "produto Convênio")
                If x <> 0 Then
                    s1 = my_trim(conteudo_linha(TextBox1, x + 1))
                    s1 = Mid(s1, 1, 4)
                    If IsNumeric(s1) Then
                        .Item("tipoproposta") = 2
                    End If
                End If
                '*****
                x = verifica_linha_texto(TextBox1, "vigência de a")
                If x <> 0 Then
                    s1 = my_trim(conteudo_linha(TextBox1, x + 1))
                    s2 = bloco_da_linha(s1, 1)
                    If IsDate(s2) Then
                        .Item("dtiniciovig") = CDate(s2)
                    End If
                    ' A block containing a colon is skipped in favour of block 3, so a time value
                    ' next to the end date is never stored as the date.
                    s2 = bloco_da_linha(s1, 2)
                    If IsDate(s2) And verificar_texto_existe_string(s2, ":") = False Then
                        .Item("dtfinalvig") = CDate(s2)
                    Else
                        s2 = bloco_da_linha(s1, 3)
                        If IsDate(s2) Then
                            .Item("dtfinalvig") = CDate(s2)
                        End If
                    End If
                End If
                '************
                x = verifica_linha_texto_2(TextBox1, "proposta nº", "proposta no")
                If x <> 0 Then
                    ' Unlike the other fields, the proposal number is read from the line before
                    ' its label, and it is kept as the trimmed string.
                    s1 = my_trim(conteudo_linha(TextBox1, x - 1))
                    If IsNumeric(s1) = True Then
                        .Item("nproposta") = s1
                    End If
                End If
                ' Policy and endorsement numbers are always cleared, because a proposal carries
                ' neither.
                .Item("napolice") = ""
                .Item("nendosso") = ""
                '**************
                x = verifica_linha_texto(TextBox1, "tipo de carroceria capacidade")
                If x <> 0 Then
                    ' Offsets from this label: x+3 holds FIPE code and fuel, x+4 the year, plate
                    ' letters and chassis, x+6 the zero-km flag, x+8 the plate digits.
                    s1 = my_trim(conteudo_linha(TextBox1, x + 4))
                    s2 = bloco_da_linha(s1, 2)
                    ' Only a four-character numeric block is accepted, and the same value goes to
                    ' both model year and manufacture year.
                    If Len(s2) = 4 Then
                        If IsNumeric(s2) Then
                            .Item("anomod") = s2
                            .Item("anofab") = s2
                        End If
                    End If
                    ' s3 holds the plate letters; resetting it ensures a plate is built only when
                    ' block 3 of this same line is three letters.
                    s3 = ""
                    s2 = bloco_da_linha(s1, 3)
                    If Len(s2) = 3 Then
                        If eh_alfa(Mid(s2, 1, 1)) And eh_alfa(Mid(s2, 2, 1)) And eh_alfa(Mid(s2, 3, 1)) Then
                            s3 = UCase(s2)
                        End If
                    End If
                    s2 = bloco_da_linha(s1, 5)
                    ' Only a block of exactly 17 characters is accepted as the chassis.
                    If Len(s2) = 17 Then
                        .Item("chassi") = UCase(s2)
                    End If
                    '*********************
                    s1 = my_trim(conteudo_linha(TextBox1, x + 6))
                    If s1 = "SIM" Then
                        .Item("zerovf") = True
                    End If
                    '*****************
                    s2 = my_trim(conteudo_linha(TextBox1, x + 8))
                    If Len(s2) = 4 Then
                        If verifica_sulfixo_placa_no_padrao(s2) Then
                            If s3 <> "" Then
                                ' Example: letters "ABC" and suffix "1234" give the plate
                                ' "ABC-1234"; without valid letters no plate is stored.
                                .Item("placa") = s3 + "-" + s2
                            End If
                        End If
                    End If
                    '***********
                    s2 = my_trim(conteudo_linha(TextBox1, x + 3))
                    s2 = conteudo_linha_enquanto_cadeia_inverso(s2, "0123456789-")
                    s2 = conteudo_linha_enquanto_cadeia_inverso(s2, "0123456789-")
                    ' Character 7 is dropped and the rest joined, so a result of "123456-7"
                    ' becomes "1234567" before the numeric check.
                    s2 = Mid(s2, 1, 6) & Mid(s2, 8, 1)
                    If IsNumeric(s2) = True Then
                        .Item("codigofipe") = Val(s2)
                    End If
                    '*****************
                    s2 = my_trim(conteudo_linha(TextBox1, x + 3))
                    ' The first marker found wins, mapping "1 -" to 2, "2 -" to 1, "3 -" to 3 and
                    ' "8 -" to 8; with no marker combustivel stays unset.
                    Select Case True
                        Case verificar_texto_existe_string(s2, "1 -")
                            .Item("combustivel") = 2
                        Case verificar_texto_existe_string(s2, "2 -")
                            .Item("combustivel") = 1
                        Case verificar_texto_existe_string(s2, "3 -")
                            .Item("combustivel") = 3
                        Case verificar_texto_existe_string(s2, "8 -")
                            .Item("combustivel") = 8
                    End Select
                End If
                '****************
                x = verifica_linha_texto(TextBox1, "quantidade de passageiros")
                If x <> 0 Then
                    ' The passenger count sits on the label line itself, after the word
                    ' "passageiros".
                    s1 = my_trim(conteudo_linha(TextBox1, x))
                    s1 = my_trim(conteudo_linha_apostexto(s1, "passageiros"))
                    If IsNumeric(s1) Then
                        .Item("passageiros") = Val(s1)
                    End If
                End If
                '********
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro
                '*********
                s1 = conteudo_linha_enquanto_cadeia_inverso(stImporta.descricaoseguro, "0123456789P")
                s1 = conteudo_linha_enquanto_cadeia_inverso(s1, "0123456789P")
                s1 = conteudo_linha_enquanto_cadeia(s1, "0123456789")
                If IsNumeric(s1) Then
                    If Val(s1) <= 5 Then
                        .Item("portas") = Val(s1)
                    End If
                End If
                '*******************
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                x = verifica_linha_texto(TextBox1, "franquia veículo")
                If x <> 0 Then
                    s1 = my_trim(conteudo_linha(TextBox1, x + 2))
                    s2 = bloco_da_linha(s1, 1)
                    ' "NORMAL" maps to 1, "REDUZIDA" to 11, and any other text, including an empty
                    ' block, to 9.
                    Select Case s2
                        Case "NORMAL"
                            .Item("tipofranquia") = 1
                        Case "REDUZIDA"
                            .Item("tipofranquia") = 11
                        Case Else
                            .Item("tipofranquia") = 9
                    End Select
                    s2 = bloco_da_linha(s1, 2)
                    If IsNumeric(s2) = True Then
                        .Item("vlfranquia") = s2
                    End If
                    ' The bonus class comes from the line after the deductible values, reduced
                    ' twice with the digit set.
                    s1 = my_trim(conteudo_linha(TextBox1, x + 3))
                    s1 = conteudo_linha_enquanto_cadeia_inverso(s1, "0123456789")
                    s1 = conteudo_linha_enquanto_cadeia_inverso(s1, "0123456789")
                    If IsNumeric(s1) Then
                        .Item("bonus") = Val(s1)
                    End If
                Else
                    .Item("tipofranquia") = 0
                End If
                '******************
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = 1
                '*******************
            End With
            '********************************
            '********************************
            x = verifica_linha_texto(TextBox1, "equipamento de segurança")
            ' The coverage section reads line x+1 for the marked option and its value, and lines
            ' x+2 and x+3 for the additional coverages.
            If x <> 0 Then
                Dim id_importacao As Integer = 1
                Dim vl As Decimal = 0
                s1 = my_trim(conteudo_linha(TextBox1, x + 1))
                s2 = my_trim(conteudo_linha(TextBox1, x + 2))
                ' A "(X)" mark with "Compreensiva" gives id 1; a mark without it gives 3; no mark
                ' with "Compreensiva" gives 2; neither gives 4.
                If Mid(s1, 1, 3) = "(X)" Then
                    If Mid(s2, 1, 12) = "Compreensiva" Then
                        id_importacao = 1
                    Else
                        id_importacao = 3
                    End If
                Else
                    If Mid(s2, 1, 12) = "Compreensiva" Then
                        id_importacao = 2
                    Else
                        id_importacao = 4
                    End If
                End If
                s3 = my_trim(conteudo_linha_apostexto(s1, "(X)"))
                s3 = bloco_da_linha(s3, 1)
                ' When no numeric value follows the mark, vl stays 0 and the row is still added.
                If IsNumeric(s3) Then
                    vl = s3
                End If
                '*********************
                dsImportaMemoria.coberturas.Rows.Add()
                ' Rows.Count - 1 addresses the row just added; the same pattern is used for every
                ' coverage row below.
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = id_importacao
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = vl
                '************************************************
                '************************************************
                s1 = my_trim(conteudo_linha(TextBox1, x + 2))
                s2 = my_trim(conteudo_linha_apostexto(s1, "dm:"))
                s2 = bloco_da_linha(s2, 1)
                If IsNumeric(s2) Then
                    ' The zero test compares text with "00,00", and the value is stored as the
                    ' string, leaving conversion to the DataTable column.
                    If s2 <> "00,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = s2
                    End If
                End If
                s2 = my_trim(conteudo_linha_apostexto(s1, "dc:"))
                s2 = bloco_da_linha(s2, 1)
                If IsNumeric(s2) Then
                    If s2 <> "00,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = s2
                    End If
                End If
                '*******
                s1 = my_trim(conteudo_linha(TextBox1, x + 3))
                s2 = my_trim(conteudo_linha_enquanto_cadeia_inverso(s1, "0123456789.,"))
                s2 = my_trim(conteudo_linha_enquanto_cadeia_inverso(s2, "0123456789.,"))
                If IsNumeric(s2) Then
                    If s2 <> "00,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = s2
                    End If
                End If
                s2 = my_trim(conteudo_linha_apostexto(s1, "morte"))
                s2 = bloco_da_linha(s2, 1)
                If IsNumeric(s2) Then
                    If s2 <> "00,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = s2
                    End If
                End If
                s2 = my_trim(conteudo_linha_apostexto(s1, "permanente"))
                s2 = bloco_da_linha(s2, 1)
                If IsNumeric(s2) Then
                    If s2 <> "00,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = s2
                    End If
                End If
            End If
            '****************
            stImporta.confirma = True
            '*********************
            Return True
            '*********************
        Catch ex As Exception
            '*****************
            Return False
        End Try

    End Function


End Class
