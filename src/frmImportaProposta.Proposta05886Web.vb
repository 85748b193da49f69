' Fills the in-memory seguro row and the coberturas table from the proposal text held in TextBox1.
' It finds label lines, reads values on the label line or at fixed line offsets from it, and
' filters each value down to the characters it expects. Each section looks up its own label,
' treats a line position of zero as not found, and is skipped on its own without affecting the
' others. Vehicle and contract fields go into one seguro row, and each coverage found is appended
' as a coberturas row holding an id_importacao code and a value string. The method returns True
' and sets stImporta.confirma only when every step finishes; any exception returns False and
' leaves the rows already added in place.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs the sections in a fixed order, but each reads the text on its own, so only the seguro
    ''' writes before row_seguro is cleared and the coberturas appends after it depend on position.
    ''' </summary>
    Public Function carregar_proposta_05886_web() As Boolean
        Try

            dsImportaMemoria.seguro.Rows.Add()
            ' Rows(0) is the row just added only when the seguro table was empty beforehand;
            ' otherwise the fields below go into an earlier row.
            Dim row_seguro As DataRow = dsImportaMemoria.seguro.Rows(0)
            Dim cont As Integer
            Dim reg, aux_bloco As String
            ' The start date is read five lines below the label and the end date six lines below;
            ' both lines are filtered to digits and slashes first.
            cont = verifica_linha_texto(TextBox1, "VIGÊNCIA")

            If cont <> 0 Then
                reg = my_trim(conteudo_linha(TextBox1, cont))
                ' When the first match carries extra text on its line, the search restarts on the
                ' next line; its result replaces cont and may be zero, which skips the dates.
                If reg <> "VIGÊNCIA" Then
                    cont = verifica_linha_texto_apartirdalinha(TextBox1, "VIGÊNCIA", cont + 1)
                End If
                If cont <> 0 Then
                    cont += 5
                    reg = conteudo_linha_caracteres_validos(TextBox1, cont, "0123456789/")
                    ' A line that does not filter down to a valid date leaves the column
                    ' untouched; IsDate and CDate follow the current culture's date order.
                    If IsDate(reg) Then
                        row_seguro("dtiniciovig") = CDate(reg)
                    End If
                    reg = conteudo_linha_caracteres_validos(TextBox1, cont + 1, "0123456789/")
                    If IsDate(reg) Then
                        row_seguro("dtfinalvig") = CDate(reg)
                    End If
                End If
            End If

            'tipo proposta
            row_seguro("tipoproposta") = 1
            ' tipoproposta stays 1 unless the line after "Tipo de Operação" names a renewal (2) or
            ' a substitution (3); if both words appear, 3 wins because it is checked last.
            cont = verifica_linha_texto(TextBox1, "Tipo de Operação")
            If cont <> 0 Then
                reg = conteudo_linha(TextBox1, cont + 1)
                If verificar_texto_existe_string(reg, "RENOVAÇÃO") Then
                    row_seguro("tipoproposta") = 2
                End If
                If verificar_texto_existe_string(reg, "Substituição") Then
                    row_seguro("tipoproposta") = 3
                End If
            End If

            ' Two spellings of the label are accepted, and the value is the rest of the same line
            ' after the label.
            cont = verifica_linha_texto_2(TextBox1, "Nº da Proposta na CIA", "No da Proposta na CIA")
            If cont <> 0 Then
                reg = conteudo_linha(TextBox1, cont)
                reg = my_trim(conteudo_linha_apostexto_2(reg, "Nº da Proposta na CIA", "No da Proposta na CIA"))
                If my_trim(reg) <> "" Then
                    If verificar_texto_existe_string(reg, "Tarifa") Then
                        reg = conteudo_linha_antestexto(reg, "Tarifa", False)
                    End If
                    ' A value prefixed with "(Auto)" keeps only what follows the prefix.
                    If Mid(reg, 1, 6) = "(Auto)" Then
                        reg = conteudo_linha_apostexto(reg, "(Auto)")
                    End If
                    ' If the label occurs a second time on the line, only the text before that
                    ' second occurrence is kept.
                    If verificar_texto_existe_string_2(reg, "Nº da Proposta na CIA", "No da Proposta na CIA") Then
                        reg = conteudo_linha_antestexto_2(reg, "Nº da Proposta na CIA", "No da Proposta na CIA", False)
                    End If
                    ' The proposal number is capped at 25 characters, so a 30-character value
                    ' keeps its first 25.
                    If Len(reg) > 25 Then
                        reg = Mid(reg, 1, 25)
                    End If
                    row_seguro("nproposta") = reg
                End If
            Else
                ' The renewal label is tried only when the CIA label is absent; if the CIA label
                ' exists with an empty value, nproposta stays unset and this fallback does not
                ' run.
                cont = verifica_linha_texto_2(TextBox1, "Nº da Proposta de Renovação", "No da Proposta de Renovação")
                If cont <> 0 Then
                    reg = conteudo_linha(TextBox1, cont)
                    reg = my_trim(conteudo_linha_apostexto_2(reg, "Nº da Proposta de Renovação", "No da Proposta de Renovação"))
                    If my_trim(reg) <> "" Then
                        If verificar_texto_existe_string(reg, "Tarifa") Then
                            reg = conteudo_linha_antestexto(reg, "Tarifa", False)
                        End If
                        If Len(reg) > 25 Then
                            reg = Mid(reg, 1, 25)
                        End If
                        row_seguro("nproposta") = reg
                    End If
                End If
            End If

            ' Policy, endorsement and endorsement type start empty; only napolice can be filled
            ' below.
            row_seguro("napolice") = ""
            row_seguro("nendosso") = ""
            row_seguro("tipoendosso") = ""

            cont = verifica_linha_texto(TextBox1, "Documento EMITIDO eletronicamente")
            If cont <> 0 Then
                reg = my_trim(conteudo_linha(TextBox1, cont))
                ' From the text after "apólice", the run of digits, spaces, slashes, hyphens and
                ' dots is kept and then trimmed, so "apólice 123.456-7 em" gives "123.456-7".
                reg = conteudo_linha_apostexto(reg, "apólice")
                reg = conteudo_linha_enquanto_cadeia(reg, "01234567890 /-.")
                reg = my_trim(reg)
                row_seguro("napolice") = reg
            End If
            row_seguro("zerovf") = False
            ' zerovf is True when the matched line is exactly "0Km". Otherwise it is True unless
            ' the line also holds a longer mileage ending in zero. "100km" contains "00km" and so
            ' gives False.
            cont = verifica_linha_texto(TextBox1, "0Km") 'manter  0Km espaco
            If cont <> 0 Then
                reg = my_trim(conteudo_linha(TextBox1, cont))
                If reg = "0Km" Then
                    row_seguro("zerovf") = True
                Else
                    Dim teste As Boolean
                    teste = True
                    If verificar_texto_existe_string(reg, "00km") Then
                        teste = False
                    End If
                    If verificar_texto_existe_string(reg, "90km") Then
                        teste = False
                    End If
                    If verificar_texto_existe_string(reg, "80km") Then
                        teste = False
                    End If
                    If verificar_texto_existe_string(reg, "70km") Then
                        teste = False
                    End If
                    If verificar_texto_existe_string(reg, "60km") Then
                        teste = False
                    End If
                    If verificar_texto_existe_string(reg, "50km") Then
                        teste = False
                    End If
                    If verificar_texto_existe_string(reg, "40km") Then
                        teste = False
                    End If
                    If verificar_texto_existe_string(reg, "30km") Then
                        teste = False
                    End If
                    If verificar_texto_existe_string(reg, "20km") Then
                        teste = False
                    End If
                    If verificar_texto_existe_string(reg, "10km") Then
                        teste = False
                    End If
                    row_seguro("zerovf") = teste
                End If
            End If

            ' Vehicle data sits at fixed offsets from this label: year, plate, chassis and RENAVAM
            ' two lines below, FIPE, doors and fuel one line below, and the class six lines below.
            cont = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora")
            If cont <> 0 Then
                reg = conteudo_linha(TextBox1, cont + 2)
                ' Years come from fixed columns. A line starting "2019 2020" gives 2019 and 2020,
                ' and text that is not numeric makes Val return 0.
                row_seguro("anofab") = Val(Mid(reg, 1, 4))
                row_seguro("anomod") = Val(Mid(reg, 6, 4))
                aux_bloco = bloco_da_linha(reg, 2)
                If IsNumeric(aux_bloco) Then
                    ' The passenger count is stored only when numeric and below 100, so a stray
                    ' larger number in that block is ignored.
                    If Val(aux_bloco) < 100 Then
                        row_seguro("passageiros") = Val(aux_bloco)
                    End If
                End If
                aux_bloco = bloco_da_linha(reg, 3)
                ' A seven-character third block is taken as the plate and gets a hyphen after
                ' three characters, so "ABC1D23" becomes "ABC-1D23"; chassis and RENAVAM then
                ' follow in blocks 4 and 5.
                If Len(aux_bloco) = 7 Then
                    row_seguro("placa") = Mid(aux_bloco, 1, 3) & "-" & Mid(aux_bloco, 4, 4)
                    aux_bloco = bloco_da_linha(reg, 4)
                    If Len(aux_bloco) = 17 Then
                        row_seguro("chassi") = aux_bloco
                    End If
                    aux_bloco = bloco_da_linha(reg, 5)
                    If IsNumeric(aux_bloco) Then
                        row_seguro("renavam") = Val(aux_bloco)
                    End If
                Else
                    ' Without a seven-character plate, everything shifts left by one: block 3 is
                    ' checked as a 17-character chassis and block 4 as RENAVAM.
                    If Len(aux_bloco) = 17 Then
                        row_seguro("chassi") = aux_bloco
                    End If
                    aux_bloco = bloco_da_linha(reg, 4)
                    If IsNumeric(aux_bloco) Then
                        row_seguro("renavam") = Val(aux_bloco)
                    End If
                End If

                reg = my_trim(conteudo_linha(TextBox1, cont + 1))
                aux_bloco = bloco_da_linha(reg, 2)
                If IsNumeric(aux_bloco) Then
                    row_seguro("codigofipe") = Val(aux_bloco)
                End If
                ' Doors come from the last block only when numeric and below 10. That block is
                ' then removed so the fuel name becomes the last block.
                aux_bloco = CStr(ultimo_bloco(reg))
                If IsNumeric(aux_bloco) Then
                    If Val(aux_bloco) < 10 Then
                        row_seguro("portas") = Val(aux_bloco)
                    End If
                End If
                reg = tirar_ultimo_bloco(reg)
                aux_bloco = CStr(ultimo_bloco(reg))
                aux_bloco = my_trim(aux_bloco)
                ' Only these four exact fuel texts set a code, and "Gasolina/Álcool" must form a
                ' single block; any other fuel leaves combustivel unset.
                Select Case aux_bloco
                    Case "Álcool"
                        row_seguro("combustivel") = 1
                    Case "Gasolina"
                        row_seguro("combustivel") = 2
                    Case "Diesel"
                        row_seguro("combustivel") = 3
                    Case "Gasolina/Álcool"
                        row_seguro("combustivel") = 8
                End Select

                ' The bonus class is read after "Classe" six lines below the label and stored only
                ' when numeric and at most 10.
                reg = my_trim(conteudo_linha(TextBox1, cont + 6))
                If verificar_texto_existe_string(reg, "Classe") Then
                    reg = my_trim(conteudo_linha_apostexto(reg, "Classe"))
                    If IsNumeric(reg) Then
                        If Val(reg) <= 10 Then
                            row_seguro("bonus") = Val(reg)
                        End If
                    End If
                End If
            End If

            ' The description comes from stImporta, not from the text, and is upper-cased.
            row_seguro("descr") = UCase(stImporta.descricaoseguro)
            row_seguro("tipofranquia") = 1
            ' tipofranquia defaults to 1. The first digit of the number on the "Franquia:" line is
            ' then mapped to a different code, so "2" gives 8 and "4" gives 2, while 0 and 9 keep
            ' the default.
            cont = verifica_linha_texto(TextBox1, "Franquia:")
            If cont <> 0 Then
                reg = conteudo_linha(TextBox1, cont)
                reg = conteudo_linha_numero(reg)
                reg = Mid(reg, 1, 1)
                If my_trim(reg) <> "" Then
                    If IsNumeric(reg) Then
                        Select Case reg
                            Case "1"
                                row_seguro("tipofranquia") = 1
                            Case "2"
                                row_seguro("tipofranquia") = 8
                            Case "3"
                                row_seguro("tipofranquia") = 3
                            Case "4"
                                row_seguro("tipofranquia") = 2
                            Case "5"
                                row_seguro("tipofranquia") = 4
                            Case "6"
                                row_seguro("tipofranquia") = 5
                            Case "7"
                                row_seguro("tipofranquia") = 6
                            Case "8"
                                row_seguro("tipofranquia") = 7
                        End Select
                    End If
                End If
            End If

            ' vlfranquia defaults to 0. Two layouts are handled: with "Franquia R$ Casco" the last
            ' block of the line is the value, and otherwise the trailing run of digits, dots and
            ' commas is used.
            row_seguro("vlfranquia") = 0
            cont = verifica_linha_texto(TextBox1, "Franquia Casco")
            If cont = 0 Then
                cont = verifica_linha_texto(TextBox1, "Franquia R$ Casco")
                If cont <> 0 Then
                    reg = conteudo_linha(TextBox1, cont)
                    reg = Trim(reg)
                    reg = CStr(ultimo_bloco(reg))
                    If my_trim(reg) <> "" Then
                        If IsNumeric(reg) Then
                            row_seguro("vlfranquia") = reg
                        End If
                    End If
                End If
            Else
                reg = conteudo_linha(TextBox1, cont)
                reg = my_trim(reg)
                ' When "Franquia Casco" stands alone on its line, the amount is read from the line
                ' above it.
                If reg = "Franquia Casco" Then
                    reg = conteudo_linha(TextBox1, cont - 1)
                End If
                reg = conteudo_linha_enquanto_cadeia_inverso(reg, "0123456789.,")
                reg = conteudo_linha_enquanto_cadeia_inverso(reg, "0123456789.,")
                If my_trim(reg) <> "" Then
                    If IsNumeric(reg) Then
                        row_seguro("vlfranquia") = reg
                    End If
                End If
            End If

            ' The three kit-gas phrases are tried in order and the first one found sets the code;
            ' if none is found, kitgas stays unset.
            cont = verifica_linha_texto(TextBox1, "Veículo sem Kit gás")
            If cont <> 0 Then
                row_seguro("kitgas") = 1
            Else
                cont = verifica_linha_texto(TextBox1, "Veículo com Kit gás e com a contratação da cobertura")
                If cont <> 0 Then
                    row_seguro("kitgas") = 2
                Else
                    cont = verifica_linha_texto(TextBox1, "Veículo com Kit gás sem a contratação da cobertura")
                    If cont <> 0 Then
                        row_seguro("kitgas") = 3
                    End If
                End If
            End If

            ' Use type, armour and tracker are written as fixed values, not read from the text.
            ' After row_seguro is cleared, only the coberturas table is written.
            row_seguro("tipouso") = "PARTICULAR"
            row_seguro("blindadovf") = False
            row_seguro("rastreador") = 1
            row_seguro = Nothing

            ' The main coverage type depends on the line after this label: "Colisão" selects 1 or
            ' 2, and otherwise 3 or 4. "Determinado" on either of the next two lines selects the
            ' even code.
            cont = verifica_linha_texto(TextBox1, "Cobertura do veículo Franquia")
            If cont <> 0 Then
                Dim id_cobertura As Integer
                If verificar_texto_existe(TextBox1, "Colisão", cont + 1) Then
                    If verificar_texto_existe(TextBox1, "Determinado", cont + 1) Or verificar_texto_existe(TextBox1, "Determinado", cont + 2) Then
                        id_cobertura = 2
                    Else
                        id_cobertura = 1
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Determinado", cont + 1) Or verificar_texto_existe(TextBox1, "Determinado", cont + 2) Then
                        id_cobertura = 4
                    Else
                        id_cobertura = 3
                    End If
                End If
                ' Types 1 and 3 take their amount from the integral-indemnity sentence, and types
                ' 2 and 4 from "Determinado ( R$". At most one row is added, and only for a
                ' non-empty amount.
                If id_cobertura = 1 Or id_cobertura = 3 Then
                    cont = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")
                    If cont <> 0 Then
                        reg = conteudo_linha(TextBox1, cont)
                        reg = conteudo_linha_apostexto(reg, "Em caso de indenização integral, a mesma, será de")
                        reg = conteudo_linha_enquanto_cadeia(reg, "01234567890.,")
                        reg = my_trim(reg)
                        If reg <> "" Then
                            ' Rows.Add() with no arguments appends a blank row, and the Count - 1
                            ' index then addresses that new row for both column writes.
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = id_cobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = reg
                        End If
                    End If
                Else
                    cont = verifica_linha_texto(TextBox1, "Determinado ( R$")
                    If cont <> 0 Then
                        reg = conteudo_linha(TextBox1, cont)
                        reg = conteudo_linha_apostexto(reg, "Determinado ( R$")
                        reg = conteudo_linha_enquanto_cadeia(reg, "01234567890.,")
                        reg = my_trim(reg)
                        If reg <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = id_cobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = reg
                        End If
                    End If
                End If
            End If
            ' When the full RCF-V label is found, the amount is on the next line. Otherwise any
            ' line containing "Materiais" is read as it stands.
            cont = verifica_linha_texto(TextBox1, "RCF-V Danos Materiais")
            If cont = 0 Then
                cont = verifica_linha_texto(TextBox1, "Materiais")
            Else
                cont = cont + 1
            End If

            If cont <> 0 Then
                reg = conteudo_linha(TextBox1, cont)
                reg = Trim(reg)
                ' On lines containing "usulas", the last block is dropped before filtering so its
                ' digits don't merge into the amount.
                If verificar_texto_existe_string(reg, "usulas") Then
                    reg = tirar_ultimo_bloco(reg)
                End If
                ' Only digits, dots and commas are kept, so "R$ 50.000,00" gives "50.000,00".
                ' Empty, "0,00" or non-numeric results add no row.
                reg = conteudo_string_caracteres_validos(reg, "01234567890.,")
                If reg <> "" And reg <> "0,00" Then
                    If IsNumeric(reg) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = reg
                    End If
                End If
            End If
            ' For bodily damage the amount is on the line above the full label, unlike material
            ' damage. The fallback reads the "Corporais" line itself, and the row gets code 6.
            cont = verifica_linha_texto(TextBox1, "RCF-V Danos Corporais")
            If cont = 0 Then
                cont = verifica_linha_texto(TextBox1, "Corporais")
            Else
                cont = cont - 1
            End If

            If cont <> 0 Then
                reg = conteudo_linha(TextBox1, cont)
                reg = Trim(reg)
                If verificar_texto_existe_string(reg, "usulas") Then
                    reg = tirar_ultimo_bloco(reg)
                End If

                reg = conteudo_string_caracteres_validos(reg, "01234567890.,")
                If reg <> "" And reg <> "0,00" Then
                    If IsNumeric(reg) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = reg
                    End If
                End If
            End If
            cont = verifica_linha_texto(TextBox1, "APP-Morte/Invalidez")
            If cont <> 0 Then
                reg = my_trim(conteudo_linha(TextBox1, cont))
                ' An amount that starts the line is read as its leading run. Otherwise the line is
                ' filtered to digits and commas, which drops dots, so "10.000,00" gives
                ' "10000,00".
                If IsNumeric(Mid(reg, 1, 1)) Then
                    reg = conteudo_linha_enquanto_cadeia(reg, "01234567890.,")
                Else
                    reg = conteudo_linha_caracteres_validos(TextBox1, cont, "01234567890,")
                    ' If the filtered line still does not start with a digit, the leading run of
                    ' the line above is used instead.
                    If Not IsNumeric(Mid(reg, 1, 1)) Then
                        reg = my_trim(conteudo_linha(TextBox1, cont - 1))
                        reg = conteudo_linha_enquanto_cadeia(reg, "01234567890.,")
                    End If
                End If
                If reg <> "" And reg <> "0,00" Then
                    If IsNumeric(reg) Then
                        ' The same APP amount is written twice, as code 7 and code 8.
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7 'appm
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = reg

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8 'appi
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = reg
                    End If
                End If
            End If

            ' The moral-damage amount follows the label on the same line and is stored as code 10
            ' under the same empty and "0,00" checks.
            cont = verifica_linha_texto(TextBox1, "Danos morais - Cobertura até R$")
            If cont <> 0 Then
                reg = conteudo_linha(TextBox1, cont)
                reg = conteudo_linha_apostexto(reg, "Danos morais - Cobertura até R$")
                reg = conteudo_linha_enquanto_cadeia(reg, "01234567890.,")
                reg = my_trim(reg)
                If reg <> "" And reg <> "0,00" Then
                    If IsNumeric(reg) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = reg
                    End If
                End If
            End If

            ' confirma is set only after every section has run without an exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' An exception from any helper, conversion or column write returns False; rows already
            ' added stay in the dataset and confirma is not set.
            Return False
        End Try
    End Function


End Class
