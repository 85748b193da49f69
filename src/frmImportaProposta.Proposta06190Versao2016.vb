' Reads a pasted insurance proposal from TextBox1 by finding label lines and taking values from
' lines at fixed offsets around them. It fills one row of dsImportaMemoria.seguro and appends rows
' to dsImportaMemoria.coberturas. The layout depends on stImporta.tipoproposta: "NR" uses one set
' of labels and offsets, and any other value uses the endorsement layout. verifica_linha_texto
' returns the position that conteudo_linha reads from, and 0 means the label was not found, so
' each field is written only when its label exists. Success sets stImporta.confirma and returns
' True; an exception returns False and leaves any rows already added in place.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Extensions
Imports DevExpress.Utils.Filtering
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.Utils.Svg

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once every field has been tried, whether or not each label was found. Values
    ''' that fail their length, date or numeric checks are left unset rather than raising an error.
    ''' TextBox1 and stImporta must be filled before the call, since both are read throughout.
    ''' </summary>
    Public Function carregar_proposta_06190_todas_2016() As Boolean
        Try
            ' pos is reused for every lookup, so each If that tests it refers only to the most
            ' recent search.
            Dim pos As Integer
            Dim tst As String = ""
            Dim tst2 As String
            Dim valor As String

            Dim drproposta As DataRow

            ' Adds an empty row and then writes through Rows(0), so the row filled is the one just
            ' added only when seguro was empty before this call.
            dsImportaMemoria.seguro.Rows.Add()
            drproposta = dsImportaMemoria.seguro.Rows(0)


            'DATAS
            If stImporta.tipoproposta = "NR" Then
                ' New policies have the validity line two lines below this heading; endorsements
                ' have it on the line just above their own heading.
                pos = verifica_linha_texto(TextBox1, "Informações do Seguro")
                If pos <> 0 Then
                    tst = conteudo_linha(TextBox1, pos + 2)
                    tst = my_trim(tst)
                End If
            Else
                pos = verifica_linha_texto(TextBox1, "Vigência do Endosso")
                If pos <> 0 Then
                    tst = conteudo_linha(TextBox1, pos - 1)
                    tst = my_trim(tst)
                End If
            End If
            ' pos here comes from whichever of the two searches above ran, so the dates are parsed
            ' only when that layout's label was found. The start date comes from block 1 and the
            ' end date from block 3, and each is kept only when IsDate accepts it.
            If pos <> 0 Then
                tst2 = bloco_da_linha(tst, 1)
                If IsDate(tst2) Then
                    drproposta("dtiniciovig") = CDate(tst2)
                End If
                tst2 = bloco_da_linha(tst, 3)
                If IsDate(tst2) Then
                    drproposta("dtfinalvig") = CDate(tst2)
                End If
            End If


            'TIPO PROPOSTA
            If stImporta.tipoproposta = "NR" Then
                ' Type 2 marks a renewal, detected when the next line, after upper-casing, begins
                ' with "RENOVA"; any other text gives 1. Every non-NR import is stored as 3
                ' without reading the text. If the label is missing in NR mode, the column stays
                ' unset.
                pos = verifica_linha_texto(TextBox1, "Tipo de Seguro")
                If pos <> 0 Then
                    tst = conteudo_linha(TextBox1, pos + 1)
                    tst = my_trim(tst)
                    tst = UCase(tst)
                    If Mid(tst, 1, 6) = "RENOVA" Then
                        drproposta("tipoproposta") = 2
                    Else
                        drproposta("tipoproposta") = 1
                    End If
                End If
            Else
                drproposta("tipoproposta") = 3
            End If

            'NUMERO PROPOSTA
            pos = verifica_linha_texto(TextBox1, "Negócio")
            ' Only the first block of the line after "Negócio" is kept, and only when it fits in
            ' 25 characters.
            If pos <> 0 Then
                tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                tst = bloco_da_linha(tst, 1)
                If Len(tst) <= 25 Then
                    drproposta("nproposta") = tst
                End If
            End If

            'NUMERO APOLICE E ENDOSSO
            drproposta("napolice") = ""
            ' The endorsement number is blanked like the policy number, and the description is
            ' copied from stImporta rather than read from the text.
            drproposta("nendosso") = ""

            'DESCRICAO DO SEGURO
            drproposta("descr") = stImporta.descricaoseguro

            'CHASSI - PLACA Decodificado
            If stImporta.tipoproposta = "NR" Then
                ' In the NR layout the chassis is on the line before its label, and it is accepted
                ' only when it is exactly 17 characters long.
                pos = verifica_linha_texto(TextBox1, "Chassi Decodificado")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos - 1))
                    tst = my_trim(tst)
                    If Len(tst) = 17 Then
                        drproposta("chassi") = tst
                    End If
                End If
                pos = verifica_linha_texto(TextBox1, "Placa")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    ' The line after "Placa" is ignored when it is one of these words. A
                    ' 7-character plate gets a hyphen after its third character, so "ABC1234"
                    ' becomes "ABC-1234". An 8-character value is stored unchanged, and any other
                    ' length leaves the column unset.
                    If tst <> "AAVISAR" And tst <> "SIM" And tst <> "NÃO" And tst <> "Chassi" Then
                        If Len(tst) = 7 Then
                            drproposta("placa") = Mid(tst, 1, 3) & "-" & Mid(tst, 4, 4)
                        ElseIf Len(tst) = 8 Then
                            drproposta("placa") = tst
                        End If
                    End If
                End If
                pos = verifica_linha_texto(TextBox1, "Zero Km")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    ' Only the first character is tested: anything starting with S or s sets
                    ' zerovf True, and everything else, including an empty line, sets it False.
                    If Mid(tst, 1, 1) = "S" Or Mid(tst, 1, 1) = "s" Then
                        drproposta("zerovf") = True
                    Else
                        drproposta("zerovf") = False
                    End If
                End If
                ' Either spelling of the label is accepted. A slash at position 5 means two years
                ' are present, so "2015/2016" gives anofab "2015" and anomod "2016". Otherwise a
                ' four-character first block fills both years with the same value. Any other first
                ' block becomes the manufacture year, with block 3 used as the model year.
                pos = verifica_linha_texto_2(TextBox1, "Ano / Modelo", "Ano Modelo")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    If Mid(tst, 5, 1) = "/" Then
                        tst2 = Mid(tst, 1, 4)
                        If IsNumeric(tst2) Then
                            drproposta("anofab") = tst2
                        End If
                        tst2 = Mid(tst, 6, 4)
                        If IsNumeric(tst2) Then
                            drproposta("anomod") = tst2
                        End If
                    Else
                        tst2 = bloco_da_linha(tst, 1)
                        If Len(tst2) = 4 Then
                            If IsNumeric(tst2) Then
                                drproposta("anofab") = tst2
                                drproposta("anomod") = tst2
                            End If
                        Else
                            If IsNumeric(tst2) Then
                                drproposta("anofab") = tst2
                            End If
                            tst2 = bloco_da_linha(tst, 3)
                            If IsNumeric(tst2) Then
                                drproposta("anomod") = tst2
                            End If
                        End If
                    End If
                End If
            Else
                ' The endorsement layout reads everything around the "Chassi" label. The chassis
                ' is on the next line (17 characters), the plate is on the previous line (7
                ' characters only, hyphenated as in the NR path), and the years are three lines
                ' above at positions 1–4 and 6–9.
                pos = verifica_linha_texto(TextBox1, "Chassi")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    If Len(tst) = 17 Then
                        drproposta("chassi") = tst
                    End If
                    tst = my_trim(conteudo_linha(TextBox1, pos - 1))
                    If tst <> "AAVISAR" Then
                        If Len(tst) = 7 Then
                            drproposta("placa") = Mid(tst, 1, 3) & "-" & Mid(tst, 4, 4)
                        End If
                    End If
                    tst = my_trim(conteudo_linha(TextBox1, pos - 3))
                    tst2 = Mid(tst, 1, 4)
                    If IsNumeric(tst2) Then
                        drproposta("anofab") = tst2
                    End If
                    tst2 = Mid(tst, 6, 4)
                    If IsNumeric(tst2) Then
                        drproposta("anomod") = tst2
                    End If
                End If
                pos = verifica_linha_texto(TextBox1, "Zero Km")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos - 1))
                    ' Lines shorter than three characters leave zerovf unset; longer lines set it
                    ' True only for the exact words SIM, Sim or sim.
                    If Len(tst) >= 3 Then
                        If tst = "SIM" Or tst = "Sim" Or tst = "sim" Then
                            drproposta("zerovf") = True
                        Else
                            drproposta("zerovf") = False
                        End If
                    End If
                End If
            End If

            'PORTAS
            tst = my_trim(stImporta.descricaoseguro)
            ' The door count comes from the description, not the text. The checks run in this
            ' order and the first match wins, so a description containing both "4P" and "2P" gives
            ' 4. No match leaves portas unset.
            If verificar_texto_existe_string(tst, "4P") Then
                drproposta("portas") = 4
            ElseIf verificar_texto_existe_string(tst, "2P") Then
                drproposta("portas") = 2
            ElseIf verificar_texto_existe_string(tst, "5P") Then
                drproposta("portas") = 5
            ElseIf verificar_texto_existe_string(tst, "3P") Then
                drproposta("portas") = 3
            End If

            'CODIGO FIPE
            If stImporta.tipoproposta = "NR" Then
                ' The label differs only in letter case between layouts. Only the digits of the
                ' following line are kept before the numeric check.
                pos = verifica_linha_texto(TextBox1, "Código Fipe")
                If pos <> 0 Then
                    tst = conteudo_linha_caracteres_validos(TextBox1, pos + 1, "0123456789")
                    If IsNumeric(tst) Then
                        drproposta("codigofipe") = tst
                    End If
                End If
            Else
                pos = verifica_linha_texto(TextBox1, "Código FIPE")
                If pos <> 0 Then
                    tst = conteudo_linha_caracteres_validos(TextBox1, pos + 1, "0123456789")
                    If IsNumeric(tst) Then
                        drproposta("codigofipe") = tst
                    End If
                End If
            End If
            'COMBUSTIVEL
            If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                drproposta("combustivel") = 8
            Else
                pos = verifica_linha_texto(TextBox1, "Combustível")
                If pos <> 0 Then
                    tst = conteudo_linha(TextBox1, pos + 1)
                    tst = my_trim(tst)
                    If verificar_texto_existe_string(tst, "Gasolina") Then
                        drproposta("combustivel") = 2
                    ElseIf verificar_texto_existe_string(tst, "Álcool") Then
                        drproposta("combustivel") = 1
                    ElseIf verificar_texto_existe_string(tst, "Alcool") Then
                        drproposta("combustivel") = 1
                    ElseIf verificar_texto_existe_string(tst, "Diesel") Then
                        drproposta("combustivel") = 3
                    End If
                End If
            End If

            'CLASSE DE BONUS
            If stImporta.tipoproposta = "NR" Then
                pos = verifica_linha_texto(TextBox1, "Classe de Bônus")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    tst = my_trim(tst)
                    If IsNumeric(tst) Then
                        ' The bonus class is stored only when it is numeric and Val gives at most
                        ' 10.
                        If Val(tst) <= 10 Then
                            drproposta("bonus") = Val(tst)
                        End If
                    End If
                End If
            Else
                pos = verifica_linha_texto(TextBox1, "Cl. Bônus")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    If IsNumeric(tst) Then
                        If Val(tst) <= 10 Then
                            drproposta("bonus") = Val(tst)
                        End If
                    End If
                End If
            End If

            'FRANQUIA
            drproposta("tipofranquia") = 1
            ' The deductible defaults to type 1 with value 0, so both columns are set even if no
            ' deductible line is found.
            drproposta("vlfranquia") = 0
            ' When this label exists, its preceding line gives the type (BÁSICA 1, REDUZIDA 11)
            ' and block 2 gives the value. Otherwise the coverage line is read instead.
            pos = verifica_linha_texto(TextBox1, "Isenção Primeira Franquia")
            If pos <> 0 Then
                tst = my_trim(conteudo_linha(TextBox1, pos - 1))
                If verificar_texto_existe_string(tst, "BÁSICA") Then
                    drproposta("tipofranquia") = 1
                ElseIf verificar_texto_existe_string(tst, "REDUZIDA") Then
                    drproposta("tipofranquia") = 11
                End If
                tst = bloco_da_linha(tst, 2)
                If IsNumeric(tst) Then
                    drproposta("vlfranquia") = tst
                End If
            Else
                If stImporta.tipoproposta = "NR" Then
                    pos = verifica_linha_texto(TextBox1, "Coberturas")
                    If pos <> 0 Then
                        ' For the deductible, the NR coverage line is read three lines below
                        ' "Coberturas", while the market-value step further down reads two lines
                        ' below.
                        tst = conteudo_linha(TextBox1, pos + 3)
                        tst = my_trim(tst)
                    End If
                Else
                    pos = verifica_linha_texto(TextBox1, "Cobertura")
                    If pos <> 0 Then
                        tst = conteudo_linha(TextBox1, pos + 1)
                        tst = my_trim(tst)
                    End If
                End If
                If pos <> 0 Then
                    ' The first match wins: BÁSICA and REDUZIDA are tested before the percentage
                    ' strings, which map "0,25" through "2,00" to types 2 through 8.
                    If verificar_texto_existe_string(tst, "BÁSICA") Then
                        drproposta("tipofranquia") = 1
                    ElseIf verificar_texto_existe_string(tst, "REDUZIDA") Then
                        drproposta("tipofranquia") = 11
                    ElseIf VERIFICAR_TEXTO_EXISTE_STRING(tst, "0,25") Then
                        drproposta("tipofranquia") = 2
                    ElseIf VERIFICAR_TEXTO_EXISTE_STRING(tst, "0,50") Then
                        drproposta("tipofranquia") = 3
                    ElseIf VERIFICAR_TEXTO_EXISTE_STRING(tst, "0,75") Then
                        drproposta("tipofranquia") = 4
                    ElseIf VERIFICAR_TEXTO_EXISTE_STRING(tst, "1,25") Then
                        drproposta("tipofranquia") = 5
                    ElseIf VERIFICAR_TEXTO_EXISTE_STRING(tst, "1,50") Then
                        drproposta("tipofranquia") = 6
                    ElseIf VERIFICAR_TEXTO_EXISTE_STRING(tst, "1,75") Then
                        drproposta("tipofranquia") = 7
                    ElseIf VERIFICAR_TEXTO_EXISTE_STRING(tst, "2,00") Then
                        drproposta("tipofranquia") = 8
                    End If
                    ' Here the value is the last block of the coverage line, unlike the exemption
                    ' branch, which reads block 2. It is stored only when numeric.
                    tst = ultimo_bloco(tst)
                    If IsNumeric(tst) Then
                        drproposta("vlfranquia") = tst
                    End If

                End If
            End If

            'BLINDADO VF
            'KIT GAS

            If stImporta.tipoproposta = "NR" Then
                ' The defaults are not armoured and kit code 1. The NR layout reads each answer
                ' from the line after its own label, and only Sim, SIM or sim changes a default.
                drproposta("blindadovf") = False
                drproposta("kitgas") = 1
                pos = verifica_linha_texto(TextBox1, "Veículo Blindado")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    tst2 = my_trim(tst)
                    If tst2 = "Sim" Or tst2 = "SIM" Or tst2 = "sim" Then
                        drproposta("blindadovf") = True
                    End If
                End If
                pos = verifica_linha_texto(TextBox1, "Kit Gás")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    tst2 = my_trim(tst)
                    If tst2 = "Sim" Or tst2 = "SIM" Or tst2 = "sim" Then
                        drproposta("kitgas") = 2
                    End If
                End If
            Else
                drproposta("blindadovf") = False
                drproposta("kitgas") = 1
                pos = verifica_linha_texto(TextBox1, "Veículo Blindado")
                If pos <> 0 Then
                    ' The endorsement layout has both answers on the second line after "Veículo
                    ' Blindado": block 1 for the armour and block 2 for the gas kit.
                    tst = conteudo_linha(TextBox1, pos + 2)
                    tst = my_trim(tst)
                    tst2 = bloco_da_linha(tst, 1)
                    If tst2 = "Sim" Or tst2 = "SIM" Or tst2 = "sim" Then
                        drproposta("blindadovf") = True
                    End If
                    tst2 = bloco_da_linha(tst, 2)
                    If tst2 = "Sim" Or tst2 = "SIM" Or tst2 = "sim" Then
                        drproposta("kitgas") = 2
                    End If
                End If
            End If

            'PASSAGEIROS
            If stImporta.tipoproposta = "NR" Then
                pos = verifica_linha_texto(TextBox1, "Lotação")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    tst = my_trim(tst)
                    ' The passenger count is stored through Val, so the numeric string "5" becomes
                    ' 5. Both layouts read the line after "Lotação".
                    If IsNumeric(tst) Then
                        drproposta("passageiros") = Val(tst)
                    End If
                End If
            Else
                pos = verifica_linha_texto(TextBox1, "Lotação")
                If pos <> 0 Then
                    tst = my_trim(conteudo_linha(TextBox1, pos + 1))
                    If IsNumeric(tst) Then
                        drproposta("passageiros") = Val(tst)
                    End If
                End If
            End If

            'TIPOUSO = ""
            drproposta("tipouso") = ""

            'RASTREADOR
            drproposta("rastreador") = 1

            ' Only the local reference is released; the seguro row stays in the table with its
            ' values, and the remaining steps write only to coberturas.
            drproposta = Nothing

            'VALOR DE MERCADO REFERENCIADO

            valor = "100,00"
            ' valor starts as "100,00". It is replaced only when the text after "corresponde a" on
            ' the market-value line, passed through conteudo_linha_enquanto_cadeia with digits,
            ' comma and period, is non-empty and numeric.
            pos = verifica_linha_texto(TextBox1, "valor de mercado referenciado")
            If pos <> 0 Then
                tst = conteudo_linha(TextBox1, pos)
                tst = my_trim(tst)
                tst = conteudo_linha_apostexto(tst, "corresponde a")
                tst = my_trim(tst)
                tst = conteudo_linha_enquanto_cadeia(tst, "0123456789,.")
                tst = my_trim(tst)
                If my_trim(tst) <> "" Then
                    If IsNumeric(tst) Then
                        valor = tst
                    End If
                End If
            End If

            ' The coverage line is two lines below "Coberturas" for NR and one line below
            ' "Cobertura" otherwise. The pos test after this block depends on which of these
            ' searches ran.
            If stImporta.tipoproposta = "NR" Then
                pos = verifica_linha_texto(TextBox1, "Coberturas")
                If pos <> 0 Then
                    tst = conteudo_linha(TextBox1, pos + 2)
                    tst = my_trim(tst)
                End If
            Else
                pos = verifica_linha_texto(TextBox1, "Cobertura")
                If pos <> 0 Then
                    tst = conteudo_linha(TextBox1, pos + 1)
                    tst = my_trim(tst)
                End If
            End If
            ' One market-value coverage row is added whenever the coverage line was found:
            ' id_importacao 1 when the line mentions "Colisão", otherwise 3, and both use valor.
            ' If the label is missing, no row is added.
            If pos <> 0 Then
                If verificar_texto_existe_string(tst, "Colisão") Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                Else
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                End If
            End If

            'COBERTURAS VARIADAS
            pos = verifica_linha_texto(TextBox1, "RCF-V - Danos materiais")
            ' Each optional coverage below follows the same steps on its own label line: take the
            ' text after "R$", keep its first block, and add a row only when that block is
            ' non-empty, not "0,00" and numeric. The ids are 5 for material damage, 6 for bodily
            ' injury, 10 for moral damage, 7 for death and 8 for disability.
            If pos <> 0 Then
                tst = conteudo_linha(TextBox1, pos)
                tst = my_trim(tst)
                tst = conteudo_linha_apostexto(tst, "R$")
                tst = my_trim(tst)
                tst = bloco_da_linha(tst, 1)
                If tst <> "" And tst <> "0,00" Then
                    If IsNumeric(tst) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        ' Rows.Add appends at the end, so Count - 1 addresses the new row for both
                        ' assignments.
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = tst
                    End If
                End If
            End If
            pos = verifica_linha_texto(TextBox1, "RCF-V - Danos corporais")
            If pos <> 0 Then
                tst = conteudo_linha(TextBox1, pos)
                tst = my_trim(tst)
                tst = conteudo_linha_apostexto(tst, "R$")
                tst = my_trim(tst)
                tst = bloco_da_linha(tst, 1)
                If tst <> "" And tst <> "0,00" Then
                    If IsNumeric(tst) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = tst
                    End If
                End If
            End If
            pos = verifica_linha_texto(TextBox1, "RCF-V - Danos morais")
            If pos <> 0 Then
                tst = conteudo_linha(TextBox1, pos)
                tst = my_trim(tst)
                tst = conteudo_linha_apostexto(tst, "R$")
                tst = my_trim(tst)
                tst = bloco_da_linha(tst, 1)
                If tst <> "" And tst <> "0,00" Then
                    If IsNumeric(tst) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = tst
                    End If
                End If
            End If
            ' The APP entries use the same steps as the RCF-V entries above; only the label and
            ' the id_importacao value change.
            pos = verifica_linha_texto(TextBox1, "APP - Morte")
            If pos <> 0 Then
                tst = conteudo_linha(TextBox1, pos)
                tst = my_trim(tst)
                tst = conteudo_linha_apostexto(tst, "R$")
                tst = my_trim(tst)
                tst = bloco_da_linha(tst, 1)
                If tst <> "" And tst <> "0,00" Then
                    If IsNumeric(tst) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = tst
                    End If
                End If
            End If
            pos = verifica_linha_texto(TextBox1, "APP - Invalidez")
            If pos <> 0 Then
                tst = conteudo_linha(TextBox1, pos)
                tst = my_trim(tst)
                tst = conteudo_linha_apostexto(tst, "R$")
                tst = my_trim(tst)
                tst = bloco_da_linha(tst, 1)
                If tst <> "" And tst <> "0,00" Then
                    If IsNumeric(tst) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = tst
                    End If
                End If
            End If


            ' confirma is set only when every step above has run without an exception.
            stImporta.confirma = True
            Return True
        Catch EX As Exception
            ' An exception stops parsing at that point. Rows already added to seguro and
            ' coberturas are not removed, and confirma keeps its previous value.
            Return False
        End Try
    End Function

End Class
