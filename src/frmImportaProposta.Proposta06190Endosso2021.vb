' Turns the proposal text pasted into TextBox1 into in-memory rows: one row in
' dsImportaMemoria.seguro for the policy and vehicle, plus rows in dsImportaMemoria.coberturas for
' the coverages found. The method finds anchor lines by searching for fixed phrases. It then reads
' the lines at fixed offsets below each anchor and picks fields out by block position with the
' shared text helpers. It also reads stImporta.descricaoseguro and stImporta.tipoproposta, so
' stImporta must be filled before the call. It sets stImporta.confirma and returns True on
' success; any exception makes it return False.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

            Public Function carregar_proposta_06190_2021_Endosso() As Boolean

        Try
            Dim le_linha As Integer
            Dim texto_linha As String = ""
            Dim linha_bloco As String
            Dim bloco As String
            ' The new row is then edited as Rows(0), so the seguro table must be empty beforehand;
            ' otherwise the fields land on an older first row and the new row stays blank.
            dsImportaMemoria.seguro.Rows.Add()

            With dsImportaMemoria.seguro.Rows(0)

                '        Endosso Proposta Contratada
                'Renovação Congênere - Proposta contratada
                'Seguro Novo - Proposta contratada
                'Renovação Tokio - Proposta contratada
                '----- início aqui
                ' SEGURO NOVO 

                le_linha = verifica_linha_texto(TextBox1, "Renovação Tokio")

                ' The anchors are tried in order "Renovação Tokio", "Renovação Congênere", "Seguro
                ' Novo", and the first one found wins. A return of 0 is treated as not found. If
                ' the line contains "Sinistro", only the text after that word is kept; otherwise
                ' only the text after the anchor's last word is kept.
                If le_linha <> 0 Then
                    texto_linha = Trim(conteudo_linha(TextBox1, le_linha))
                    If verificar_texto_existe_string(texto_linha, "Sinistro") Then
                        texto_linha = conteudo_linha_apostexto(texto_linha, "Sinistro")
                    Else
                        texto_linha = conteudo_linha_apostexto(texto_linha, "Tokio")
                    End If
                Else
                    le_linha = verifica_linha_texto(TextBox1, "Renovação Congênere")
                    If le_linha <> 0 Then
                        texto_linha = Trim(conteudo_linha(TextBox1, le_linha))
                        If verificar_texto_existe_string(texto_linha, "Sinistro") Then
                            texto_linha = conteudo_linha_apostexto(texto_linha, "Sinistro")
                        Else
                            texto_linha = conteudo_linha_apostexto(texto_linha, "Congênere")
                        End If
                    Else
                        le_linha = verifica_linha_texto(TextBox1, "Seguro Novo")
                        If le_linha <> 0 Then
                            texto_linha = Trim(conteudo_linha(TextBox1, le_linha))
                            If verificar_texto_existe_string(texto_linha, "Sinistro") Then
                                texto_linha = conteudo_linha_apostexto(texto_linha, "Sinistro")
                            Else
                                texto_linha = conteudo_linha_apostexto(texto_linha, "Novo")
                            End If

                        End If
                    End If
                End If

                ' When no anchor was found, the whole vehicle section is skipped, but the proposal
                ' type, number, doors, deductible and coverage sections below still run.
                If le_linha <> 0 Then
                    'aqui começa a tratar a string de dados
                    ' Período de vigência  	31/03/2021 às 24hs 	31/03/2022 às 24hs
                    linha_bloco = bloco_da_linha(texto_linha, 1)
                    ' Following the sample line in the comment above, block 1 is read as the start
                    ' date and block 3 as the end date. Each date is stored only if IsDate accepts
                    ' it, so a bad date leaves its column untouched.
                    If IsDate(linha_bloco) Then
                        !dtiniciovig = CDate(linha_bloco)
                    End If
                    linha_bloco = bloco_da_linha(texto_linha, 3)
                    If IsDate(linha_bloco) Then
                        !dtfinalvig = CDate(linha_bloco)
                    End If
                    ' Block 5 decides the layout. A length of 7 or 8 counts as a plate, which puts
                    ' the chassis in block 6 and the year in block 7. Any other length means there
                    ' is no plate, so each later field sits one block earlier.
                    linha_bloco = bloco_da_linha(texto_linha, 5)
                    linha_bloco = Trim(linha_bloco)
                    If Len(linha_bloco) = 7 Or Len(linha_bloco) = 8 Then
                        If Len(linha_bloco) = 7 Then
                            ' A 7-character plate gets a hyphen after its third character, so
                            ' "ABC1234" becomes "ABC-1234"; an 8-character value is stored as is.
                            linha_bloco = Mid(linha_bloco, 1, 3) & "-" & Mid(linha_bloco, 4, 4)
                        End If
                        !placa = linha_bloco
                        linha_bloco = bloco_da_linha(texto_linha, 6)
                        linha_bloco = Trim(linha_bloco)
                        If Len(linha_bloco) = 17 Then
                            !chassi = linha_bloco
                        End If
                        linha_bloco = bloco_da_linha(texto_linha, 7)
                        linha_bloco = Trim(linha_bloco)
                        ' Only a 4-character numeric year is accepted, and it is written to both
                        ' anofab and anomod.
                        If Len(linha_bloco) = 4 Then
                            If IsNumeric(linha_bloco) Then
                                !anofab = linha_bloco
                                !anomod = linha_bloco
                            End If
                        End If
                    Else
                        ' In the no-plate layout, block 5 itself is tested as a 17-character
                        ' chassis.
                        If Len(linha_bloco) = 17 Then
                            !chassi = linha_bloco
                        End If
                        linha_bloco = bloco_da_linha(texto_linha, 6)
                        linha_bloco = Trim(linha_bloco)
                        If Len(linha_bloco) = 4 Then
                            If IsNumeric(linha_bloco) Then
                                !anofab = linha_bloco
                                !anomod = linha_bloco
                            End If
                        End If

                    End If

                    '3/22                  1,6 	77 CV 	4 TOTAL FLEX 	Flex 	16V 5P 	4 	1.6 FLEX 16v MECÂNICO 	1,6 	Flex 	Manual 	5 	4 
                    texto_linha = Trim(conteudo_linha(TextBox1, le_linha + 2))
                    ' Reads the line two below the anchor. If block 3 starts with "S" after
                    ' upper-casing, zerovf is True; otherwise it is False, and an empty block also
                    ' gives False.
                    linha_bloco = bloco_da_linha(texto_linha, 3)
                    linha_bloco = UCase(linha_bloco)
                    If Mid(linha_bloco, 1, 1) = "S" Then
                        !zerovf = True
                    Else
                        !zerovf = False
                    End If
                    ' Block 2 of the same line is taken as the passenger count, through Val, and
                    ' only when it is numeric.
                    linha_bloco = bloco_da_linha(texto_linha, 2)
                    linha_bloco = my_trim(linha_bloco)
                    If IsNumeric(linha_bloco) Then
                        !passageiros = Val(linha_bloco)
                    End If

                    ' A description containing "FLEX" forces combustivel 8 without reading the
                    ' line. Otherwise the same line is searched in the order Gasolina, Álcool,
                    ' Alcool, Diesel, and the first match wins. A line holding "Gasolina, Álcool"
                    ' therefore gives 2, and a line with none of these leaves combustivel unset.
                    If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                        !combustivel = 8
                    Else
                        'completo
                        linha_bloco = bloco_da_linha(texto_linha, 2)
                        linha_bloco = my_trim(linha_bloco)
                        '                       Gasolina, Álcool
                        texto_linha = my_trim(conteudo_linha(TextBox1, le_linha + 2))
                        If verificar_texto_existe_string(texto_linha, "Gasolina") Then
                            !combustivel = 2
                        Else
                            If verificar_texto_existe_string(texto_linha, "Álcool") Then
                                !combustivel = 1
                            Else
                                If verificar_texto_existe_string(texto_linha, "Alcool") Then
                                    !combustivel = 1
                                Else
                                    If verificar_texto_existe_string(texto_linha, "Diesel") Then
                                        !combustivel = 3
                                    End If
                                End If
                            End If
                        End If

                    End If

                    ' Keeps only the digits of the last block, so a block like "12345-6" becomes
                    ' "123456" before the numeric check. On the non-FLEX path texto_linha was
                    ' re-read with my_trim, so the last block comes from that version of the line.
                    linha_bloco = ultimo_bloco(texto_linha)
                    linha_bloco = conteudo_string_caracteres_validos(linha_bloco, "0123456789")
                    If IsNumeric(linha_bloco) Then
                        !codigofipe = linha_bloco
                    End If
                    'bônus
                    If stImporta.tipoproposta = "R" Then
                        ' Only for tipoproposta "R": the bonus is read from the line five below
                        ' the anchor.
                        texto_linha = Trim(conteudo_linha(TextBox1, le_linha + 5))
                        'aqui quando mais de um bloco
                        '" 	65% 	Faixa A 	   	"
                        linha_bloco = ultimo_bloco(texto_linha)
                        linha_bloco = Trim(linha_bloco)
                        ' Cuts the last block off the line and takes the block before it, so a
                        ' trailing label or empty block is skipped. The value is stored only if it
                        ' is numeric and at most 10: "5" sets bonus 5, while "12" or a letter
                        ' leaves it unset.
                        linha_bloco = conteudo_linha_antestexto(texto_linha, linha_bloco, True)
                        ' 	65% 	Faixa A 
                        linha_bloco = Trim(linha_bloco)
                        linha_bloco = ultimo_bloco(linha_bloco)
                        ' A 
                        If IsNumeric(linha_bloco) Then
                            If Val(linha_bloco) <= 10 Then
                                !bonus = Val(linha_bloco)
                            End If

                        End If
                    End If

                    !blindadovf = False
                    !kitgas = 1
                    ' Both flags first get their default values (blindadovf False, kitgas 1). The
                    ' line four below the anchor is then read, and a block starting with "S" or
                    ' "s" switches a flag on: block 2 for blindadovf, block 3 for kitgas, which
                    ' becomes 2.
                    texto_linha = Trim(conteudo_linha(TextBox1, le_linha + 4))
                    ' 	 	S 	Sim 		No 	Não

                    linha_bloco = bloco_da_linha(texto_linha, 2)
                    If Mid(linha_bloco, 1, 1) = "S" Or Mid(linha_bloco, 1, 1) = "s" Then
                        !blindadovf = True
                    End If

                    linha_bloco = bloco_da_linha(texto_linha, 3)
                    If Mid(linha_bloco, 1, 1) = "S" Or Mid(linha_bloco, 1, 1) = "s" Then
                        !kitgas = 2
                    End If

                    End If
                ' Maps N to 1, R to 2 and E to 3. Any other value, including an empty one, leaves
                ' the tipoproposta column as it was.
                Select Case stImporta.tipoproposta
                    Case "N"
                        !tipoproposta = 1
                    Case "R"
                        !tipoproposta = 2
                    Case "E"
                        !tipoproposta = 3
                End Select

                ' The proposal number is the last block of the "Negócio:" line. It is stored only
                ' when it is at most 25 characters long.
                le_linha = verifica_linha_texto(TextBox1, "Negócio:")

                'LINHA TEXTO "Negócio:" 		 		Número da proposta 	  	

                If le_linha <> 0 Then
                    texto_linha = my_trim(conteudo_linha(TextBox1, le_linha))
                    texto_linha = ultimo_bloco(texto_linha)
                    ' Longer text usually means the block was not the number, so it is dropped
                    ' rather than written.
                    If Len(texto_linha) <= 25 Then
                        !nproposta = texto_linha
                    End If
                End If

                !napolice = ""
                !nendosso = ""
                !descr = stImporta.descricaoseguro

                'aqui atribur portas
                texto_linha = my_trim(stImporta.descricaoseguro)

                ' Door counts are tested in the order 4P, 2P, 5P, 3P against the description, and
                ' the first match wins. With no match, portas stays unset.
                If verificar_texto_existe_string(texto_linha, "4P") Then
                    !portas = 4
                Else
                    If verificar_texto_existe_string(texto_linha, "2P") Then
                        !portas = 2
                    Else
                        If verificar_texto_existe_string(texto_linha, "5P") Then
                            !portas = 5
                        Else
                            If verificar_texto_existe_string(texto_linha, "3P") Then
                                !portas = 3
                            End If
                        End If
                    End If

                End If


                !tipofranquia = 1
                !vlfranquia = 0

                'aqui franquia
                le_linha = verifica_linha_texto(TextBox1, "(VMR)")
                ' The deductible is read from the line two below the "(VMR)" anchor. Its defaults
                ' of tipofranquia 1 and vlfranquia 0 stay in place when the anchor is missing.
                If le_linha <> 0 Then
                    '                    BÁSICA R$  2.800,00

                    texto_linha = my_trim(conteudo_linha(TextBox1, le_linha + 2))
                    ' BÁSICA is checked both with and without the accent. In that case the value
                    ' extraction below is skipped, so vlfranquia keeps 0.
                    If verificar_texto_existe_string_2(texto_linha, "BÁSICA", "BASICA") Then
                        !tipofranquia = 1
                    Else
                        If verificar_texto_existe_string(texto_linha, "REDUZIDA") Then
                            !tipofranquia = 11
                        Else
                            linha_bloco = ultimo_bloco(texto_linha)
                            linha_bloco = Trim(linha_bloco)
                            ' "---" as the last block or as the whole line gives type 9. Otherwise
                            ' the multiplier strings are tested from "0,25" up to "2,00" and
                            ' mapped to 2 through 8. A line matching none of them keeps the
                            ' default of 1.
                            If linha_bloco = "---" Or Trim(texto_linha) = "---" Then
                                !tipofranquia = 9
                            Else
                                Select Case True
                                    Case verificar_texto_existe_string(texto_linha, "0,25")
                                        !tipofranquia = 2
                                    Case verificar_texto_existe_string(texto_linha, "0,50")
                                        !tipofranquia = 3
                                    Case verificar_texto_existe_string(texto_linha, "0,75")
                                        !tipofranquia = 4
                                    Case verificar_texto_existe_string(texto_linha, "1,25")
                                        !tipofranquia = 5
                                    Case verificar_texto_existe_string(texto_linha, "1,50")
                                        !tipofranquia = 6
                                    Case verificar_texto_existe_string(texto_linha, "1,75")
                                        !tipofranquia = 7
                                    Case verificar_texto_existe_string(texto_linha, "2,00")
                                        !tipofranquia = 8
                                End Select
                            End If
                        End If

                        ' The value is the last block, or the block before it when the last block
                        ' is text. For "REDUZIDA R$ 1.400,00" the last block "1.400,00" is taken
                        ' directly, and it is stored only if IsNumeric accepts it.
                        bloco = ultimo_bloco(texto_linha)
                        bloco = Trim(bloco)
                        If Not IsNumeric(bloco) Then
                            'trata agora bloco anterior se só texto
                            '"Franquia indenitária "
                            bloco = conteudo_linha_antestexto(texto_linha, bloco, True) 'retira o ultimo bloco
                            bloco = Trim(bloco)
                            bloco = ultimo_bloco(bloco) 'pega o ultimo bloco
                        End If
                        If IsNumeric(bloco) Then
                            !vlfranquia = bloco
                        End If
                    End If
                End If

                !tipouso = ""
                '        Aonde LINHA TEXTO "Proposta" Indica o tipo da importação:                  
                '"Endosso Proposta Contratada"

                !rastreador = 1
            End With
            ' "100,00" is the default adjustment, used when the "(VMR)" line is found but carries
            ' no usable number.
            Dim ajuste As String
            ajuste = "100,00"
            '		LINHA TEXTO "(VMR)" 		Ajuste do Preço de Mercado Referenciado (VMR)aplicado: R$  8.652,00
            le_linha = verifica_linha_texto(TextBox1, "(VMR)")
            If le_linha <> 0 Then

                texto_linha = Trim(conteudo_linha(TextBox1, le_linha))
                ' The "(VMR)" text may sit on a line without "Ajuste", in which case the next line
                ' is used. The row offsets +3 to +7 used below count from this corrected line.
                If Not verificar_texto_existe_string(texto_linha, "Ajuste") Then le_linha = le_linha + 1
                texto_linha = Trim(conteudo_linha(TextBox1, le_linha))
                bloco = conteudo_linha_apostexto(texto_linha, "Ajuste") ' "Ajuste do Preço de Mercado Referenciado (VMR)aplicado: R$  8.652,00"
                ' Keeps only digits, commas and dots from the text after "Ajuste".
                ' "…(VMR)aplicado: R$  8.652,00" gives "8.652,00", since "(VMR)" contains none of
                ' those characters.
                bloco = Trim(conteudo_string_caracteres_validos(bloco, "0123456789,."))

                If Trim(bloco) <> "" Then
                    If IsNumeric(bloco) Then
                        ajuste = bloco
                    End If
                End If

                ' Coverage rows are created only inside this branch, so without a "(VMR)" line the
                ' coverages table gets no rows at all. The adjustment row with id 1 is always the
                ' first one added here.
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 1
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = ajuste


                ' Lines three to seven below pair with coverage ids 5, 6, 10, 7 and 8 in that
                ' order. A line is skipped when it starts with "Não", or when its block 2 is
                ' empty, "0,00" or not numeric.
                bloco = Trim(conteudo_linha(TextBox1, le_linha + 3))
                If Not (Mid(bloco, 1, 3) = "Não") Then
                    bloco = bloco_da_linha(bloco, 2)
                    If Trim(bloco) <> "" And bloco <> "0,00" Then
                        If IsNumeric(bloco) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = bloco
                        End If
                    End If
                End If

                bloco = Trim(conteudo_linha(TextBox1, le_linha + 4))
                If Not (Mid(bloco, 1, 3) = "Não") Then
                    bloco = bloco_da_linha(bloco, 2)
                    If Trim(bloco) <> "" And bloco <> "0,00" Then
                        If IsNumeric(bloco) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = bloco
                        End If
                    End If
                End If

                bloco = Trim(conteudo_linha(TextBox1, le_linha + 5))
                If Not (Mid(bloco, 1, 3) = "Não") Then
                    bloco = bloco_da_linha(bloco, 2)
                    If Trim(bloco) <> "" And bloco <> "0,00" Then
                        If IsNumeric(bloco) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = bloco
                        End If
                    End If

                End If
                '              Mantidas as coberturas da apólice anterior:    Franquia reduzida


                '                   Não           Não            X  R$  4.590,00         Incluso

                '              Casco (CASCO)   Danos a terceiros (DT)  Incêndio, roubo ou furto (IR/F)  Vidros




                bloco = Trim(conteudo_linha(TextBox1, le_linha + 6))
                If Not (Mid(bloco, 1, 3) = "Não") Then
                    bloco = bloco_da_linha(bloco, 2)
                    If Trim(bloco) <> "" And bloco <> "0,00" Then
                        If IsNumeric(bloco) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = bloco
                        End If
                    End If
                End If

                bloco = Trim(conteudo_linha(TextBox1, le_linha + 7))
                If Not (Mid(bloco, 1, 3) = "Não") Then
                    bloco = bloco_da_linha(bloco, 2)
                    If Trim(bloco) <> "" And bloco <> "0,00" Then
                        If IsNumeric(bloco) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = bloco
                        End If
                    End If
                End If

            End If
            ' This is reached only when no exception was raised. Rows added before a failure stay
            ' in the dataset even though the method then returns False.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Any exception ends the import here and returns False. stImporta.confirma is then
            ' left at whatever value it had before the call.
            Return False
        End Try
            End Function

End Class
