' Fills the in-memory import dataset from the raw proposal text held in TextBox1. Every value is
' found by locating a label line with verifica_linha_texto and then reading a line at a fixed
' offset above or below it. One policy row is filled in dsImportaMemoria.seguro, then one row per
' recognised coverage is appended to dsImportaMemoria.coberturas. The shared stImporta structure
' steers the work: tipoproposta "NR" selects one set of labels and offsets, any other value
' selects the endorsement layout, and descricaoseguro must already be filled because doors and
' fuel are derived from it. On completion stImporta.confirma is set and True returned; any
' exception returns False.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    'extrai as informações da proposta, decodificando as informações a partir do texto extraido do PDF original.
    Public Function carregar_proposta_06190_todas() As Boolean
        ' Any exception below lands in the Catch, which returns False; rows already added to
        ' seguro or coberturas before the failure stay in the dataset, and stImporta.confirma is
        ' left untouched.
        Try
            'esta função extrai as informações de uma proposta completa da marca porto, a partir do texto bruto do documento pdf original.
            'aqui foram incluidas verificações de erro durante a extração de dados, para que favorecer a manutenção da estabilidade do ssitema.
            Dim linha_inicial As Integer
            ' Reused as the working text for every field; it keeps its last value when a label is
            ' not found, which is why each read is guarded by linha_inicial <> 0.
            Dim s_tabela As String = ""

            ' Rows(0) below is the row just added only if the seguro table was empty before this
            ' call; with rows already present, the fields are written into the first existing row.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                Dim texto1 As String

                '---- PREENCHENDO AS INFORMAÇÕES DA TABELA SEGURO 
                ' informações da linha vigência 
                ' data inicial
                ' data final
                If stImporta.tipoproposta = "NR" Then
                    ' For "NR" the validity dates sit on the line after the label; a result of 0
                    ' from verifica_linha_texto is treated throughout as label not found.
                    linha_inicial = verifica_linha_texto(TextBox1, "Informações do Seguro") 'secção
                    If linha_inicial <> 0 Then
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1))
                    End If
                Else
                    ' In the other layout the dates sit on the line before the label instead of
                    ' after it.
                    linha_inicial = verifica_linha_texto(TextBox1, "Vigência do Endosso") 'secção
                    If linha_inicial <> 0 Then
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial - 1))
                    End If
                End If

                '' data inical
                '' data final
                If linha_inicial <> 0 Then
                    ' Block 1 is the start date and block 3 the end date, block 2 being skipped;
                    ' each is stored only if IsDate accepts it under the current culture, so an
                    ' unparsable block leaves that column unset.
                    texto1 = bloco_da_linha(s_tabela, 1)  'data inical
                    If (IsDate(texto1)) Then
                        .Item("dtiniciovig") = CDate(texto1)
                    End If

                    texto1 = bloco_da_linha(s_tabela, 3) 'data final
                    If (IsDate(texto1)) Then
                        .Item("dtfinalvig") = CDate(texto1)
                    End If
                End If

                ' Only "NR" reads the new-or-renewal label; every other type takes the fixed value
                ' in the Else branch.
                If stImporta.tipoproposta = "NR" Then
                    linha_inicial = verifica_linha_texto(TextBox1, "Tipo de Seguro") 'tipo de proposta novo ou renovação
                    If linha_inicial <> 0 Then
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1))
                        ' Only the first six characters are compared, so any text beginning with
                        ' "RENOVA" gives 2 and any other text found gives 1; if the label is
                        ' missing the column is not set at all.
                        If Mid(s_tabela, 1, 6) = "RENOVA" Then
                            .Item("tipoproposta") = 2
                        Else
                            .Item("tipoproposta") = 1
                        End If
                    End If
                Else
                    ' Every non-"NR" proposal is stored as type 3 without reading the text.
                    .Item("tipoproposta") = 3
                End If

                linha_inicial = verifica_linha_texto(TextBox1, "Negócio") 'secção
                If linha_inicial <> 0 Then
                    s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1)) 'extrai a linha 
                    ' Only the first block of the line after the label is kept as the proposal
                    ' number.
                    s_tabela = bloco_da_linha(s_tabela, 1)                          'extrai o bloco 1 ( a proposta)

                    ' Values longer than 25 characters are dropped, leaving nproposta unset.
                    If Len(s_tabela) <= 25 Then
                        .Item("nproposta") = s_tabela 'NÚMERO DA PROPOSTA
                    End If


                End If

                ' Policy and endorsement numbers are always blanked here, for every proposal type.
                .Item("napolice") = ""
                .Item("nendosso") = ""

                '---- PREENCHENDO AS INFORMAÇÕES DA TABELA VEÍCULO
                ' chassi
                ' anofab
                ' anomod
                ' placa 
                ' combustivel 
                ' zerovf 
                '' descrição do seguro
                .Item("descr") = stImporta.descricaoseguro

                ' Vehicle fields come from two layouts: "NR" reads around the "Chassi
                ' Decodificado", "Chassi Remarcado" and "Zero Km" labels, while every other type
                ' reads offsets around a single "Chassi" label.
                If stImporta.tipoproposta = "NR" Then
                    ' CHASSI
                    linha_inicial = verifica_linha_texto(TextBox1, "Chassi Decodificado") 'secção 'chassi
                    If linha_inicial <> 0 Then
                        ' The chassis is taken as the last block three lines below the label and
                        ' accepted only at exactly 17 characters.
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 3))
                        s_tabela = CStr(ultimo_bloco(s_tabela))

                        If Len(s_tabela) = 17 Then
                            .Item("chassi") = s_tabela
                        End If
                    End If
                    'placa e zero km
                    linha_inicial = verifica_linha_texto(TextBox1, "Chassi Remarcado") 'secção 'chassi
                    If linha_inicial <> 0 Then
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1)) ' placa

                        ' When the line after the label holds AAVISAR, SIM or NÃO there is no
                        ' plate on it, and the Else branch reads that same line as the zero-km
                        ' flag.
                        If s_tabela <> "AAVISAR" And s_tabela <> "SIM" And s_tabela <> "NÃO" Then
                            If Len(s_tabela) = 7 Then
                                ' A 7-character plate is split after its third character, so
                                ' "ABC1234" is stored as "ABC-1234"; the zero-km answer is then
                                ' read from the following line.
                                .Item("placa") = Mid(s_tabela, 1, 3) + "-" + Mid(s_tabela, 4, 4)

                                s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 2)) 'zero km 
                                If s_tabela = "SIM" Or s_tabela = "Sim" Or s_tabela = "sim" Then
                                    .Item("zerovf") = True
                                Else
                                    .Item("zerovf") = False
                                End If
                            Else
                                ' An 8-character value is stored unchanged; any other length
                                ' leaves both placa and zerovf unset.
                                If Len(s_tabela) = 8 Then
                                    .Item("placa") = s_tabela

                                    s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 2)) 'zero km 
                                    If s_tabela = "SIM" Or s_tabela = "Sim" Or s_tabela = "sim" Then
                                        .Item("zerovf") = True
                                    Else
                                        .Item("zerovf") = False
                                    End If
                                End If
                            End If
                        Else
                            ' Only SIM in the three spellings shown counts as True; NÃO and
                            ' AAVISAR both give False.
                            If s_tabela = "SIM" Or s_tabela = "Sim" Or s_tabela = "sim" Then
                                .Item("zerovf") = True
                            Else
                                .Item("zerovf") = False
                            End If

                        End If
                    End If
                    'zero km
                    linha_inicial = verifica_linha_texto(TextBox1, "Zero Km")
                    If linha_inicial <> 0 Then
                        ' The line after this label carries the manufacture and model years, not
                        ' the zero-km flag.
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1)) 'zero km 

                        ' With a slash at position 5, fixed positions are read: "2019/2020" gives
                        ' anofab "2019" and anomod "2020". Otherwise blocks 1 and 3 are used,
                        ' skipping block 2. Each year is stored only if IsNumeric accepts it.
                        If Mid(s_tabela, 5, 1) = "/" Then
                            texto1 = Mid(s_tabela, 1, 4)
                            If IsNumeric(texto1) Then .Item("anofab") = texto1
                            texto1 = Mid(s_tabela, 6, 4)
                            If IsNumeric(texto1) Then .Item("anomod") = texto1
                        Else
                            texto1 = bloco_da_linha(s_tabela, 1)
                            If IsNumeric(texto1) Then .Item("anofab") = texto1
                            texto1 = bloco_da_linha(s_tabela, 3)
                            If IsNumeric(texto1) Then .Item("anomod") = texto1
                        End If
                    End If
                Else
                    ' CHASSI E PLACA
                    linha_inicial = verifica_linha_texto(TextBox1, "Chassi") 'secção 'chassi
                    If linha_inicial <> 0 Then
                        ' In this layout the chassis is on the line after the label, the plate on
                        ' the line before it and the years three lines before it.
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1)) 'chassi
                        If Len(s_tabela) = 17 Then .Item("chassi") = s_tabela

                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial - 1))
                        ' Only 7-character plates are reformatted and stored here; 8-character
                        ' values are not stored in this layout, unlike the "NR" branch.
                        If s_tabela <> "AAVISAR" Then
                            If Len(s_tabela) = 7 Then
                                .Item("placa") = Mid(s_tabela, 1, 3) + "-" + Mid(s_tabela, 4, 4)

                            End If
                        End If

                        ' ANO MODELO E FABRICAÇÃO
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial - 3))

                        ' Years come from fixed positions 1–4 and 6–9, matching a "yyyy/yyyy"
                        ' shape; the separator character is not checked in this branch.
                        texto1 = Mid(s_tabela, 1, 4)
                        If IsNumeric(texto1) Then .Item("anofab") = texto1
                        texto1 = Mid(s_tabela, 6, 4)
                        If IsNumeric(texto1) Then .Item("anomod") = texto1

                    End If

                    ' ZERO KM

                    linha_inicial = verifica_linha_texto(TextBox1, "Zero Km")
                    If linha_inicial <> 0 Then
                        ' The zero-km answer sits on the line before the label. Text shorter than
                        ' three characters leaves zerovf unset, while any longer text other than
                        ' SIM, Sim or sim sets False.
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial - 1))
                        If Len(s_tabela) >= 3 Then
                            If s_tabela = "SIM" Or s_tabela = "Sim" Or s_tabela = "sim" Then
                                .Item("zerovf") = True
                            Else
                                .Item("zerovf") = False
                            End If

                        End If
                    End If

                End If

                ' Doors are inferred from the description, checked in the order 4P, 2P, 5P, 3P, so
                ' the first check that succeeds wins; with no hit, portas is left unset.
                s_tabela = my_trim(stImporta.descricaoseguro)
                If verificar_texto_existe_string(s_tabela, "4P") Then
                    .Item("portas") = 4
                Else
                    If verificar_texto_existe_string(s_tabela, "2P") Then
                        .Item("portas") = 2
                    Else
                        If verificar_texto_existe_string(s_tabela, "5P") Then
                            .Item("portas") = 5
                        Else
                            If verificar_texto_existe_string(s_tabela, "3P") Then
                                .Item("portas") = 3
                            End If
                        End If
                    End If
                End If

                ' tabela fipe
                If stImporta.tipoproposta = "NR" Then
                    linha_inicial = verifica_linha_texto(TextBox1, "Cep Pernoite do veículo")
                    If linha_inicial <> 0 Then
                        ' For "NR" the FIPE code is on the line before "Cep Pernoite do veículo",
                        ' read through conteudo_linha_caracteres_validos with the digits 0–9 as
                        ' allowed characters. It is stored only if IsNumeric accepts it, so an
                        ' empty result leaves codigofipe unset.
                        s_tabela = conteudo_linha_caracteres_validos(TextBox1, linha_inicial - 1, "0123456789")

                        If IsNumeric(s_tabela) Then
                            .Item("codigofipe") = s_tabela
                        End If
                    End If
                Else
                    linha_inicial = verifica_linha_texto(TextBox1, "Código FIPE") 'secção
                    If linha_inicial <> 0 Then
                        ' In the other layout the code is read from the line after "Código FIPE",
                        ' with the same digit filter and check.
                        s_tabela = conteudo_linha_caracteres_validos(TextBox1, linha_inicial + 1, "0123456789")

                        If IsNumeric(s_tabela) Then
                            .Item("codigofipe") = s_tabela

                        End If
                    End If
                End If

                'PROCURAR NO SEGURO A PALAVRA FLEX  SE FOR FLEX é O COMBUSTIVEL = 8 DE OUTRA FORMA EXTRAI DE PROPOSTA 
                If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                    .Item("combustivel") = 8
                Else
                    If stImporta.tipoproposta = "NR" Then
                        ' The label differs by layout, but in both layouts the fuel text is on the
                        ' line before it.
                        linha_inicial = verifica_linha_texto(TextBox1, "Código Fipe Lotação") 'secção
                    Else
                        linha_inicial = verifica_linha_texto(TextBox1, "Combustível") 'secção
                    End If

                    If linha_inicial <> 0 Then
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial - 1))
                        'defini se é FLEX COMO combustivel 1 ALCOOL 2 - gasolina 3 - diesel 8 outros
                        If verificar_texto_existe_string(s_tabela, "Gasolina") Then
                            .Item("combustivel") = 2
                        Else
                            If verificar_texto_existe_string(s_tabela, "Álcool") Then
                                .Item("combustivel") = 1
                            Else
                                If verificar_texto_existe_string(s_tabela, "Alcool") Then
                                    .Item("combustivel") = 1
                                Else
                                    If verificar_texto_existe_string(s_tabela, "Diesel") Then
                                        .Item("combustivel") = 3
                                    End If
                                End If
                            End If
                        End If

                    End If

                End If

                '' classe de bonus
                If stImporta.tipoproposta = "NR" Then
                    linha_inicial = verifica_linha_texto(TextBox1, "Classe de Bônus") 'secção 

                    If linha_inicial <> 0 Then


                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1))


                        ' In the "NR" layout the bonus class is the last block of the line after
                        ' the label.
                        s_tabela = CStr(ultimo_bloco(s_tabela))

                        If IsNumeric(s_tabela) Then
                            ' Values above 10 are discarded and bonus stays unset; for example "7"
                            ' passes and stores 7 through Val.
                            If Val(s_tabela) <= 10 Then
                                .Item("bonus") = Val(s_tabela)
                            End If
                        End If


                    End If
                Else
                    linha_inicial = verifica_linha_texto(TextBox1, "Cl. Bônus") 'secção 
                    If linha_inicial <> 0 Then
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1))
                        ' In the other layout the whole line after the label must be numeric, not
                        ' just a block of it.
                        If IsNumeric(s_tabela) Then
                            If Val(s_tabela) <= 10 Then
                                .Item("bonus") = Val(s_tabela)
                            End If
                        End If

                    End If
                End If

                ' These defaults remain when the coverage label is missing: type 1 and value 0.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0

                ' The coverage line is two lines after "Coberturas" for "NR" and one line after
                ' "Cobertura" otherwise; the coverage rows further down use the same offsets.
                If stImporta.tipoproposta = "NR" Then
                    linha_inicial = verifica_linha_texto(TextBox1, "Coberturas") 'secção 
                    If linha_inicial <> 0 Then
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 2))
                    End If
                Else
                    linha_inicial = verifica_linha_texto(TextBox1, "Cobertura") 'secção 
                    If linha_inicial <> 0 Then
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1))
                    End If
                End If

                If linha_inicial <> 0 Then
                    ' BÁSICA gives 1 and REDUZIDA gives 11. Failing both, Select Case True takes
                    ' the first listed factor found in the line, mapping 0,25 to 2 and so on up to
                    ' 2,00 to 8. With no match, tipofranquia keeps its default 1.
                    If verificar_texto_existe_string(s_tabela, "BÁSICA") Then
                        .Item("tipofranquia") = 1
                    Else
                        If verificar_texto_existe_string(s_tabela, "REDUZIDA") Then
                            .Item("tipofranquia") = 11
                        Else
                            Select Case True
                                Case verificar_texto_existe_string(s_tabela, "0,25")
                                    .Item("tipofranquia") = 2
                                Case verificar_texto_existe_string(s_tabela, "0,50")
                                    .Item("tipofranquia") = 3
                                Case verificar_texto_existe_string(s_tabela, "0,75")
                                    .Item("tipofranquia") = 4
                                Case verificar_texto_existe_string(s_tabela, "1,25")
                                    .Item("tipofranquia") = 5
                                Case verificar_texto_existe_string(s_tabela, "1,50")
                                    .Item("tipofranquia") = 6
                                Case verificar_texto_existe_string(s_tabela, "1,75")
                                    .Item("tipofranquia") = 7
                                Case verificar_texto_existe_string(s_tabela, "2,00")
                                    .Item("tipofranquia") = 8

                            End Select

                        End If

                    End If
                    ' The deductible value is the last block of the same coverage line, stored as
                    ' text only when IsNumeric accepts it; otherwise vlfranquia stays 0.
                    s_tabela = CStr(ultimo_bloco(s_tabela))

                    If IsNumeric(s_tabela) Then
                        .Item("vlfranquia") = s_tabela
                    End If

                End If

                '---- PREENCHENDO AS INFORMAÇÕES K M E O GASOLINA
                ' blindadovf
                ' kitgas

                If stImporta.tipoproposta = "E" Then
                    ' Only type "E" sets these defaults, armour False and gas kit 1, before
                    ' reading the text; "NR" and any other type leave both columns unset.
                    .Item("blindadovf") = False
                    .Item("kitgas") = 1

                    'Veículo Blindado
                    linha_inicial = verifica_linha_texto(TextBox1, "Veículo Blindado") 'secção 
                    If linha_inicial <> 0 Then
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 2))

                        ' Block 1 of the line two below the label answers "armoured", and block 2
                        ' answers "gas kit"; only SIM, Sim or sim changes a default, and for the
                        ' gas kit that turns kitgas into 2.
                        texto1 = bloco_da_linha(s_tabela, 1)
                        If texto1 = "Sim" Or texto1 = "SIM" Or texto1 = "sim" Then
                            .Item("blindadovf") = True
                        End If
                        texto1 = bloco_da_linha(s_tabela, 2)
                        If texto1 = "Sim" Or texto1 = "SIM" Or texto1 = "sim" Then
                            .Item("kitgas") = 2
                        End If

                    End If

                End If

                '' LEITURA DE PASSAGEIROS VEICULO BLINDAODO
                If stImporta.tipoproposta = "NR" Then
                    ' The "NR" label is searched with a trailing question mark, unlike the "E"
                    ' search above.
                    linha_inicial = verifica_linha_texto(TextBox1, "Veículo Blindado?") 'secção 

                    If linha_inicial <> 0 Then


                        ' For "NR" the passenger count is the first block two lines above the
                        ' label.
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial - 2))
                        s_tabela = bloco_da_linha(s_tabela, 1)
                        If IsNumeric(s_tabela) Then
                            .Item("passageiros") = Val(s_tabela)

                        End If
                    End If
                Else
                    linha_inicial = verifica_linha_texto(TextBox1, "Lotação") 'secção 
                    If linha_inicial <> 0 Then
                        ' Otherwise it is the whole line after "Lotação"; Val turns the numeric
                        ' text into the stored count.
                        s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1))

                        If IsNumeric(s_tabela) Then
                            .Item("passageiros") = Val(s_tabela)
                        End If
                    End If

                End If


                ' Use type and tracker are fixed values, not read from the text.
                .Item("tipouso") = ""
                .Item("rastreador") = 1
            End With

            'lendo as informações dos coberturas

            Dim lVmercadoaut As String

            'FIXANDO UM VALOR QUALQUER 100 REAIS PARA O VM AUTOMOVEL
            lVmercadoaut = "100,00"
            ' lVmercadoaut starts at "100,00" and values the main coverage row unless this step
            ' yields an amount. The amount is read on the label line itself: the text after
            ' "corresponde a" is taken and passed through conteudo_linha_enquanto_cadeia with
            ' digits, comma and dot.
            linha_inicial = verifica_linha_texto(TextBox1, "valor de mercado referenciado") 'secção 
            If linha_inicial <> 0 Then
                s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial))
                s_tabela = my_trim(conteudo_linha_apostexto(s_tabela, "corresponde a"))
                s_tabela = my_trim(conteudo_linha_enquanto_cadeia(s_tabela, "0123456789,."))
                ' An empty result keeps the placeholder, and IsNumeric must also accept the text
                ' under the current culture's separators.
                If my_trim(s_tabela) <> "" Then
                    If IsNumeric(s_tabela) Then
                        lVmercadoaut = s_tabela
                    End If
                End If
            End If

            ' The coverage line is located again with the same offsets as in the deductible
            ' section, because s_tabela has been overwritten since then.
            If stImporta.tipoproposta = "NR" Then
                linha_inicial = verifica_linha_texto(TextBox1, "Coberturas") 'secção 
                If linha_inicial <> 0 Then
                    s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 2))
                End If
            Else
                linha_inicial = verifica_linha_texto(TextBox1, "Cobertura") 'secção 
                If linha_inicial <> 0 Then
                    s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial + 1))
                End If
            End If

            If linha_inicial <> 0 Then
                ' One main coverage row is added whenever the line is found: id_importacao 1 if it
                ' mentions "Colisão", otherwise 3, both valued at lVmercadoaut. No row is added if
                ' the label is missing.
                If verificar_texto_existe_string(s_tabela, "Colisão") Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    ' Rows.Count - 1 addresses the row just added, since Rows.Add() appends it at
                    ' the end.
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = lVmercadoaut
                Else
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = lVmercadoaut
                End If
            End If

            ' RCF-V - Danos materiais
            linha_inicial = verifica_linha_texto(TextBox1, "RCF-V - Danos materiais") 'secção 
            ' Each liability and accident block reads the label line itself, keeps the first block
            ' after "R$", and adds a row only for a non-empty, non-"0,00", numeric amount; this
            ' one uses id_importacao 5.
            If linha_inicial <> 0 Then
                s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial))
                s_tabela = my_trim(conteudo_linha_apostexto(s_tabela, "R$"))
                s_tabela = bloco_da_linha(s_tabela, 1)
                If s_tabela <> "" And s_tabela <> "0,00" Then
                    If IsNumeric(s_tabela) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s_tabela
                    End If
                End If
            End If

            ' RCF-V - Danos corporais
            linha_inicial = verifica_linha_texto(TextBox1, "RCF-V - Danos corporais") 'secção 
            ' Same pattern, giving id_importacao 6; a missing label or a zero amount adds no row.
            If linha_inicial <> 0 Then
                s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial))
                s_tabela = my_trim(conteudo_linha_apostexto(s_tabela, "R$"))
                s_tabela = bloco_da_linha(s_tabela, 1)
                If s_tabela <> "" And s_tabela <> "0,00" Then
                    If IsNumeric(s_tabela) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s_tabela
                    End If
                End If
            End If

            ' RCF-V - Danos morais
            linha_inicial = verifica_linha_texto(TextBox1, "RCF-V - Danos morais") 'secção 
            ' Same pattern, giving id_importacao 10.
            If linha_inicial <> 0 Then
                s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial))
                s_tabela = my_trim(conteudo_linha_apostexto(s_tabela, "R$"))
                s_tabela = bloco_da_linha(s_tabela, 1)
                If s_tabela <> "" And s_tabela <> "0,00" Then
                    If IsNumeric(s_tabela) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s_tabela
                    End If
                End If
            End If

            ' APP - Morte
            linha_inicial = verifica_linha_texto(TextBox1, "APP - Morte") 'secção 
            ' Same pattern, giving id_importacao 7.
            If linha_inicial <> 0 Then
                s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial))
                s_tabela = my_trim(conteudo_linha_apostexto(s_tabela, "R$"))
                s_tabela = bloco_da_linha(s_tabela, 1)
                If s_tabela <> "" And s_tabela <> "0,00" Then
                    If IsNumeric(s_tabela) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s_tabela
                    End If
                End If
            End If

            ' APP - Invalidez
            linha_inicial = verifica_linha_texto(TextBox1, "APP - Invalidez") 'secção 
            ' Same pattern, giving id_importacao 8; as in the other blocks, valor receives the
            ' extracted text rather than a converted number.
            If linha_inicial <> 0 Then
                s_tabela = my_trim(conteudo_linha(TextBox1, linha_inicial))
                s_tabela = my_trim(conteudo_linha_apostexto(s_tabela, "R$"))
                s_tabela = bloco_da_linha(s_tabela, 1)
                If s_tabela <> "" And s_tabela <> "0,00" Then
                    If IsNumeric(s_tabela) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s_tabela
                    End If
                End If
            End If


            ' Reached only when no step above threw, so confirma marks a completed extraction even
            ' when many fields stayed unset.
            stImporta.confirma = True

            Return True
        Catch ex As Exception
            ' The exception itself is discarded, so callers see only False.
            Return False
        End Try
    End Function
End Class
