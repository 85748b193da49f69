' Both functions read a proposal or endorsement pasted as text into TextBox1 and fill the first
' row of dsImportaMemoria.seguro with dates, proposal number, vehicle data, deductible and extras.
' The first function can also add rows to dsImportaMemoria.coberturas. Each function searches
' either the whole text, flattened by tira_enter, between two markers, or a single line found by
' verify_linha_texto and read with conteudo_linha. The two functions expect different layouts: the
' first reads labels on the same line, while the SET2018 variant often reads the line after a
' label and its last block. A run that finishes sets stImporta.confirma to True and returns True;
' any exception returns False.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fields that cannot be found or fail their format checks are simply left unset, so the row
    ''' keeps whatever defaults the dataset gives it. The early return at the adjustment-factor step
    ''' leaves the coverage table untouched.
    ''' </summary>
    Public Function carregar_proposta_05312_endosso() As Boolean
        Try
            ' A new row is added, but every later write targets Rows(0). The values land in the
            ' new row only when the table was empty before the call.
            dsImportaMemoria.seguro.Rows.Add()

            'carrega inicio e fim de vigencia
            Dim tem_vigencia As Integer
            Dim texto_copia As String
            Dim pega_vigencia As String
            Dim pega_inicio As String
            Dim pega_fator As String
            Dim pega_porcentagem As String
            Dim pega_professor As String
            Dim final As Double

            ' hm_copia is the text flattened by tira_enter and is used for searches between two
            ' markers. TextBox1 itself is still passed to the line-based helpers, which work by
            ' line number.
            Dim hm_copia As String = TextBox1.Text
            hm_copia = tira_enter(hm_copia, True)

            With dsImportaMemoria.seguro.Rows(0)

                ' The validity text is the part between the start marker and "Suc:". The start
                ' date is read before "às" and the end date after "24h", and each is stored only
                ' if IsDate accepts it.
                pega_vigencia = conteudo_linha_entretexto(hm_copia, "Vigência: das 24h de", "Suc:")
                pega_vigencia = Trim(pega_vigencia)

                pega_inicio = conteudo_linha_antestexto(pega_vigencia, "às", True)
                If IsDate(pega_inicio) Then .Item("dtiniciovig") = CDate(pega_inicio)

                pega_inicio = conteudo_linha_apostexto(pega_vigencia, "24h")
                If IsDate(pega_inicio) Then .Item("dtfinalvig") = CDate(pega_inicio)

                ' Proposal type defaults to 1 (new) and becomes 2 only when the text after
                ' "Renovação?" on its line starts with "Sim".
                .Item("tipoproposta") = 1
                '1.01 -  Novo
                '1.02 -  Renovação
                tem_vigencia = verifica_linha_texto(TextBox1, "Renovação?")
                If tem_vigencia <> 0 Then
                    pega_vigencia = conteudo_linha(TextBox1, tem_vigencia)
                    pega_inicio = my_trim(conteudo_linha_apostexto(pega_vigencia, "Renovação?"))
                    If Mid(pega_inicio, 1, 3) = "Sim" Then .Item("tipoproposta") = 2
                End If

                'carrega numero da cotação
                Dim carrega_proposta As String
                carrega_proposta = conteudo_linha_entretexto(hm_copia, "Proposta:", "Processo")
                carrega_proposta = Trim(carrega_proposta)
                If carrega_proposta <> "" Then
                    .Item("nproposta") = carrega_proposta
                End If

                'limpo o numero da apolice e renovação
                .Item("napolice") = ""
                .Item("nendosso") = ""
                .Item("descr") = stImporta.descricaoseguro

                ' A year of manufacture is accepted only as a four-character numeric string. The
                ' model year below follows the same rule.
                carrega_proposta = conteudo_linha_entretexto(hm_copia, "Fab.:", "/")
                carrega_proposta = Trim(carrega_proposta)
                If carrega_proposta <> "" Then
                    If IsNumeric(carrega_proposta) Then
                        If Len(carrega_proposta) = 4 Then
                            .Item("anofab") = carrega_proposta
                        End If
                    End If
                End If

                carrega_proposta = conteudo_linha_entretexto(hm_copia, "Mod.:", "Código")
                carrega_proposta = Trim(carrega_proposta)
                If carrega_proposta <> "" Then
                    If IsNumeric(carrega_proposta) Then
                        If Len(carrega_proposta) = 4 Then
                            .Item("anomod") = carrega_proposta
                        End If
                    End If
                End If

                tem_vigencia = verifica_linha_texto(TextBox1, "Zero Km:")

                If tem_vigencia <> 0 Then
                    pega_vigencia = conteudo_linha(TextBox1, tem_vigencia)
                    pega_inicio = my_trim(conteudo_linha_apostexto(pega_vigencia, "Zero Km:"))
                    ' Only a value whose first character is "N" gives False; anything else,
                    ' including an empty value, marks the vehicle as zero km.
                    If Mid(pega_inicio, 1, 1) = "N" Then .Item("zerovf") = False Else .Item("zerovf") = True
                    've quantas portas
                    pega_inicio = my_trim(conteudo_linha_apostexto(pega_vigencia, "Portas:"))
                    If IsNumeric(pega_inicio) = True Then
                        ' Only the first character is converted once the whole value passes
                        ' IsNumeric, so "4" gives 4 doors and "12" would give 1.
                        .Item("portas") = Val(Mid(pega_inicio, 1, 1))
                    End If
                End If

                tem_vigencia = verifica_linha_texto(TextBox1, "Código FIPE:")

                If tem_vigencia <> 0 Then
                    pega_vigencia = conteudo_linha(TextBox1, tem_vigencia)

                    'pega o codigo fipe
                    pega_inicio = my_trim(conteudo_linha_apostexto(pega_vigencia, "Código FIPE:"))
                    'temos que tirar pois vem com. no final as vezes
                    pega_inicio = conteudo_linha_enquanto_cadeia(pega_inicio, "0123456789")
                    If IsNumeric(pega_inicio) Then
                        .Item("codigofipe") = pega_inicio
                    End If

                    'pega combustivel
                    pega_inicio = my_trim(conteudo_linha_entretexto(pega_vigencia, "Combustível:", "Chassi"))
                    ' Matching is exact and case-sensitive. Any other fuel text leaves combustivel
                    ' unset, and the mixed-fuel option maps to code 8.
                    Select Case (pega_inicio)
                        Case "Alcool"
                            .Item("combustivel") = 1
                        Case "Gasolina"
                            .Item("combustivel") = 2
                        Case "Diesel"
                            .Item("combustivel") = 3
                        Case "Gasolina / Alcool"
                            .Item("combustivel") = 8
                    End Select

                End If

                'carrega a placa
                carrega_proposta = conteudo_linha_entretexto(hm_copia, "Licença:", "Combustível:")
                carrega_proposta = Trim(carrega_proposta)
                ' A plate is kept only when it is 7 characters long and verifica_placa_no_padrao
                ' accepts it. It is stored with a hyphen after the third character, so "ABC1234"
                ' becomes "ABC-1234".
                If carrega_proposta <> "" Then
                    If Len(carrega_proposta) = 7 Then
                        If verifica_placa_no_padrao(carrega_proposta) Then
                            .Item("placa") = Mid(carrega_proposta, 1, 3) + "-" + Mid(carrega_proposta, 4, 4)
                        End If
                    End If
                End If

                'carrega o chassi

                carrega_proposta = conteudo_linha_entretexto(hm_copia, "Chassi:", "Licença:")
                carrega_proposta = Trim(carrega_proposta)
                If carrega_proposta <> "" Then
                    ' The chassis is accepted only when it is exactly 17 characters; shorter or
                    ' longer text leaves the field unset.
                    If Len(carrega_proposta) = 17 Then
                        .Item("chassi") = carrega_proposta
                    End If
                End If

                'carregar a classo de bonus

                tem_vigencia = verifica_linha_texto(TextBox1, "Classe Bônus:")
                If tem_vigencia <> 0 Then
                    pega_vigencia = conteudo_linha(TextBox1, tem_vigencia)
                    pega_inicio = my_trim(conteudo_linha_apostexto(pega_vigencia, "Classe Bônus:"))
                    If IsNumeric(pega_inicio) Then
                        .Item("bonus") = Val(pega_inicio)
                    End If
                End If

                ' These defaults of type 1, value 0 and no gas kit apply when the franchise
                ' section is missing or cannot be read.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                .Item("kitgas") = 1


                'carrega a franquia da tela e em qual tipo

                tem_vigencia = verifica_linha_texto(TextBox1, "FRANQUIAS (R$) DESCONTOS")
                If tem_vigencia <> 0 Then
                    ' The line number only confirms that the header exists; the section text
                    ' itself is taken from the flattened copy after the header.
                    pega_vigencia = conteudo_linha_apostexto(hm_copia, "FRANQUIAS (R$) DESCONTOS")
                    pega_vigencia = Trim(pega_vigencia)

                    'buscar que franquia é essa, reduzida, comum ou excendente

                    pega_inicio = conteudo_linha_entretexto(pega_vigencia, "Veículo:", "Kit")

                    pega_inicio = Trim(pega_inicio)
                    pega_inicio = UCase(pega_inicio)

                    ' The checks run in order and later ones overwrite earlier ones. Because
                    ' "FACULTATIVA II" also contains "FACULTATIVA I", a text with II first sets 9
                    ' and then 10, and REDUZIDA, checked last, wins over both.
                    If verificar_texto_existe_string(pega_inicio, "FACULTATIVA I") Then
                        .Item("tipofranquia") = 9
                    End If
                    If verificar_texto_existe_string(pega_inicio, "FACULTATIVA II") Then
                        .Item("tipofranquia") = 10
                    End If
                    If verificar_texto_existe_string(pega_inicio, "REDUZIDA") Then
                        .Item("tipofranquia") = 11
                    End If

                    ' The same helper is applied twice with digits, comma and dot to narrow the
                    ' uppercased text to the deductible amount. The amount is stored only if the
                    ' result is non-empty and numeric.
                    pega_inicio = conteudo_linha_enquanto_cadeia_inverso(pega_inicio, "0123456789,.")
                    pega_inicio = conteudo_linha_enquanto_cadeia_inverso(pega_inicio, "0123456789,.")

                    If my_trim(pega_inicio) <> "" Then
                        If IsNumeric(pega_inicio) Then
                            .Item("vlfranquia") = pega_inicio
                        End If
                    End If

                    'carrega o kit gás
                    pega_inicio = conteudo_linha_entretexto(pega_vigencia, "Gás:", "AUTO:")
                    pega_inicio = Trim(pega_inicio)
                    If my_trim(pega_inicio) <> "" Then
                        If IsNumeric(pega_inicio) Then
                            ' Any non-zero numeric value read between "Gás:" and "AUTO:" marks the
                            ' gas kit as present (2). Zero, blank or non-numeric text keeps the
                            ' default of 1.
                            If Val(pega_inicio) <> 0 Then
                                .Item("kitgas") = 2
                            End If
                        End If
                    End If


                End If

                'tipodeuso
                .Item("tipouso") = ""

                'blindadovf
                .Item("blindadovf") = False

                ' Armour is checked twice, once across the flattened text and once on the single
                ' line holding "Blindagem:". Either non-zero number sets True, and nothing sets it
                ' back to False after the default.
                pega_vigencia = conteudo_linha_entretexto(hm_copia, "Blindagem:", "Acessórios:")

                pega_vigencia = Trim(pega_vigencia)

                If pega_vigencia <> "" Then
                    If IsNumeric(pega_vigencia) Then
                        If Val(pega_vigencia) <> 0 Then
                            .Item("blindadovf") = True
                        End If
                    End If
                End If

                tem_vigencia = verifica_linha_texto(TextBox1, "Blindagem:")

                If tem_vigencia <> 0 Then
                    pega_vigencia = my_trim(conteudo_linha(TextBox1, tem_vigencia))
                    pega_inicio = my_trim(conteudo_linha_entretexto(pega_vigencia, "Blindagem:", "Acessórios:"))
                    If my_trim(pega_inicio) <> "" Then
                        If IsNumeric(pega_inicio) Then
                            If Val(pega_inicio) <> 0 Then
                                .Item("blindadovf") = True
                            End If
                        End If
                    End If
                End If

                'inseri o rastreador padrão sem bloqueador
                .Item("rastreador") = 1

                'se tiver antifurto e rastread o coloca com bloqueador
                tem_vigencia = verifica_linha_texto(TextBox1, "Antifurto em Comodato (008)")
                If tem_vigencia <> 0 Then
                    .Item("rastreador") = 2
                Else
                    tem_vigencia = verifica_linha_texto(TextBox1, "Veículo com Rastreador/Bloqueador (079)")
                    If tem_vigencia <> 0 Then
                        .Item("rastreador") = 3
                    End If
                End If
            End With

            'carregar os ajustes

            'pega o texto entre 'Fator de Ajuste:' até 'FRANQUIAS (R$) DESCONTOS'
            Dim texto_fator As String
            Dim pega_fator_ajustes As String
            ' The adjustment block runs from "Fator de Ajuste:" up to the franchise header. All
            ' coverage values below come from it or from the vehicle value in the full text.
            texto_fator = conteudo_linha_entretexto(hm_copia, "Fator de Ajuste:", "FRANQUIAS (R$)")
            texto_fator = Trim(texto_fator)

            ' final is a Double, so the string "0,00" is converted using the current culture. The
            ' later comparisons with "0,00" are therefore numeric tests against that converted
            ' value.
            pega_fator_ajustes = "100,00"
            final = "0,00"
            'coberturas a seguir ....

            If texto_fator = "" Then stImporta.confirma = True : Return True

            'verifica o valor da tabela
            'Valor Tabela Depreciado: * Não é preciso, se necessário coloquei em 'Coberturas'
            pega_vigencia = conteudo_linha_entretexto(hm_copia, "AUTO Veículo:", "Blindagem:")
            pega_vigencia = Trim(pega_vigencia)
            If my_trim(pega_vigencia) <> "" Then
                If IsNumeric(pega_vigencia) Then
                    final = pega_vigencia
                End If
            End If

            'tenta pegar o percentual da tabela com pega_fator_ajustes

            pega_vigencia = conteudo_linha_antestexto(texto_fator, "%", True)

            If my_trim(pega_vigencia) <> "" Then
                If IsNumeric(pega_vigencia) Then
                    pega_fator_ajustes = pega_vigencia
                End If
            End If

            ' Comprehensive coverage (001) takes precedence over fire and theft (002), and only
            ' one of the two is ever added. For example, a vehicle value of 45000 adds code 2 with
            ' 45000, while a missing value adds code 1 with the percentage.
            If verificar_texto_existe_string(hm_copia, "Cobertura Compreensiva (001)") Then

                If final <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 2
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = final
                Else
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = pega_fator_ajustes
                End If
            Else
                ' This branch mirrors the one above for fire and theft: code 4 carries the fixed
                ' vehicle value and code 3 carries the percentage.
                If verificar_texto_existe_string(hm_copia, "Cobertura Incendio e Roubo (002)") Then
                    If final <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 4
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = final
                    Else
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = pega_fator_ajustes
                    End If
                End If
            End If

            'verifica as demais coberturas
            If verificar_texto_existe_string(texto_fator, "D.M.:") Then
                pega_inicio = my_trim(conteudo_linha_entretexto(texto_fator, "D.M.:", "D.C.:"))

                If pega_inicio <> "" And pega_inicio <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = pega_inicio
                End If

                ' Each coverage is read between its own label and the next label in the block, so
                ' the order of these labels in the text matters. If a label is missing, that
                ' coverage's search is affected.
                pega_inicio = my_trim(conteudo_linha_entretexto(texto_fator, "D.C.:", "G.U.:"))

                If pega_inicio <> "" And pega_inicio <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = pega_inicio
                End If

                ' Moral damages are stored under code 10, and passenger death and disability below
                ' use codes 7 and 8.
                pega_inicio = my_trim(conteudo_linha_entretexto(texto_fator, "Morais:", "APP"))

                If pega_inicio <> "" And pega_inicio <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = pega_inicio
                End If

                pega_inicio = my_trim(conteudo_linha_entretexto(texto_fator, "Morte p/ Passageiro:", "Invalidez p/ Passageiro:"))

                If pega_inicio <> "" And pega_inicio <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = pega_inicio
                End If

                pega_inicio = my_trim(conteudo_linha_entretexto(texto_fator, "Invalidez p/ Passageiro:", "Lotação"))
                If pega_inicio <> "" And pega_inicio <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = pega_inicio
                End If

            End If

            ' Confirmation is set only on a full run; the earlier return sets it on its own path.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function


    ''' <summary>
    ''' This variant reads a different layout in which many values sit on the line after their label
    ''' or in the last block of the line. It never adds coverages and never sets the franchise type,
    ''' gas kit or tracker.
    ''' </summary>
    Public Function carregar_proposta_05312_endosso_SET2018() As Boolean
        Try

            ' As in the other variant, every write targets Rows(0), so the table needs to be empty
            ' beforehand for the new row to receive the data.
            dsImportaMemoria.seguro.Rows.Add()

            With dsImportaMemoria.seguro.Rows(0)

                'carrega inicio e fim de vigencia
                Dim tem_vigencia As Integer
                Dim texto_copia As String
                Dim pega_vigencia As String
                Dim pega_inicio As String
                Dim pega_fim As String
                Dim pega_fator As String
                Dim pega_porcentagem As String
                Dim pega_professor As String

                tem_vigencia = verifica_linha_texto(TextBox1, "DADOS NOVOS")

                ' The line after "DADOS NOVOS" holds the validity. Its last block is the end date;
                ' after the last two blocks are removed, the new last block is the start date.
                ' This fits a line ending with start date, one separator block, then end date.
                If tem_vigencia <> 0 Then
                    pega_vigencia = conteudo_linha(TextBox1, tem_vigencia + 1)
                    pega_inicio = ultimo_bloco(pega_vigencia)
                    If IsDate(pega_inicio) Then .Item("dtfinalvig") = CDate(pega_inicio)
                    pega_vigencia = tirar_ultimo_bloco(pega_vigencia)
                    pega_vigencia = tirar_ultimo_bloco(pega_vigencia)
                    pega_inicio = ultimo_bloco(pega_vigencia)
                    If IsDate(pega_inicio) Then .Item("dtiniciovig") = CDate(pega_inicio)
                End If


                ' This layout is always treated as an endorsement, type 3, with no renewal check.
                .Item("tipoproposta") = 3
                '1.03 -  endosso

                'carrega numero da cotação

                tem_vigencia = verifica_linha_texto(TextBox1, "Nº Cotação:")

                Dim carrega_proposta As String

                If tem_vigencia <> 0 Then
                    ' The quotation number is the whole next line, kept only if numeric and cut to
                    ' its first 30 characters.
                    carrega_proposta = conteudo_linha(TextBox1, tem_vigencia + 1)
                    If IsNumeric(carrega_proposta) Then
                        .Item("nproposta") = Mid(carrega_proposta, 1, 30)
                    End If
                End If

                'limpo o numero da apolice e renovação
                .Item("napolice") = ""
                .Item("nendosso") = ""
                .Item("descr") = stImporta.descricaoseguro


                'carrega a placa
                tem_vigencia = verifica_linha_texto(TextBox1, "Placa:")

                If tem_vigencia <> 0 Then
                    ' The plate is the last block of the "Placa:" line, and the chassis is the
                    ' last block of the line right after it. Both use the same length checks as
                    ' the other variant.
                    carrega_proposta = conteudo_linha(TextBox1, tem_vigencia)
                    carrega_proposta = ultimo_bloco(carrega_proposta)
                    If Len(carrega_proposta) = 7 Then
                        If verifica_placa_no_padrao(carrega_proposta) Then
                            .Item("placa") = Mid(carrega_proposta, 1, 3) + "-" + Mid(carrega_proposta, 4, 4)
                        End If
                    End If
                    carrega_proposta = conteudo_linha(TextBox1, tem_vigencia + 1)
                    carrega_proposta = ultimo_bloco(carrega_proposta)
                    If carrega_proposta <> "" Then
                        If Len(carrega_proposta) = 17 Then
                            .Item("chassi") = carrega_proposta
                        End If
                    End If
                End If

                'carrega ano fab/mod

                tem_vigencia = verifica_linha_texto(TextBox1, "Ano Fab/Mod:")
                Dim texto_ano As String
                Dim texto_carrega As String
                If tem_vigencia <> 0 Then
                    carrega_proposta = conteudo_linha(TextBox1, tem_vigencia)
                    texto_ano = ultimo_bloco(carrega_proposta)
                    texto_ano = Trim(texto_ano)
                    ' The year text must be 9 characters, such as "2018/2019". Characters 1–4 give
                    ' the manufacture year "2018" and characters 6–9 give the model year "2019",
                    ' each kept only if numeric.
                    If Len(texto_ano) = 9 Then
                        texto_carrega = Mid(texto_ano, 1, 4)
                        If IsNumeric(texto_carrega) Then .Item("anofab") = texto_carrega
                        texto_carrega = Mid(texto_ano, 6, 4)
                        If IsNumeric(texto_carrega) Then .Item("anomod") = texto_carrega
                    End If

                End If

                'carregar a franquia

                tem_vigencia = verifica_linha_texto(TextBox1, "Franquia:")

                If tem_vigencia <> 0 Then
                    ' The deductible amount is the last block of the "Franquia:" line, stored only
                    ' when numeric. No franchise type is derived here.
                    carrega_proposta = conteudo_linha(TextBox1, tem_vigencia)
                    carrega_proposta = Trim(carrega_proposta)
                    carrega_proposta = ultimo_bloco(carrega_proposta)
                    If my_trim(carrega_proposta) <> "" Then
                        If IsNumeric(carrega_proposta) Then
                            .Item("vlfranquia") = carrega_proposta
                        End If
                    End If
                End If


                'tipodeuso
                .Item("tipouso") = ""

                'blindadovf
                .Item("blindadovf") = False

            End With

            ' The import is confirmed with only the seguro row filled; the coverage table is not
            ' touched by this variant.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
