' Reads an insurance proposal from the plain text in TextBox1 and loads it into the in-memory
' import dataset. It fills one row of dsImportaMemoria.seguro with contract and vehicle data, then
' adds one row to dsImportaMemoria.coberturas for each coverage it finds. Each field is located by
' a label on its line, cut out of that line with the shared text helpers, checked (numeric, date,
' length), and written only if it passes. Fuel and door count come from stImporta.descricaoseguro,
' which is then rewritten in upper case. It returns True and sets stImporta.confirma on success,
' and False if anything throws.
Imports DevExpress.Utils.Serialization
Imports System.Data.OleDb.OleDbParameter
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rows added before an exception stay in the dataset, because the Catch only returns False and
    ''' rolls nothing back.
    ''' </summary>
    Public Function carregar_proposta_05177_2019() As Boolean
        Try
            ' The field values go into Rows(0), so the seguro table must be empty on entry.
            ' Otherwise the row added here stays blank and the first existing row is overwritten.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                'primeiro vou carregar o Tipo de proposta
                Select Case stImporta.tipoproposta
                    ' Proposal type codes: "N" becomes 1, "R" becomes 2, "E" becomes 3. Any other
                    ' letter, or an empty one, falls back to 1.
                    Case "N"
                        .Item("tipoproposta") = 1
                    Case "R"
                        .Item("tipoproposta") = 2
                    Case "E"
                        .Item("tipoproposta") = 3
                    Case Else
                        .Item("tipoproposta") = 1
                End Select

                'TENHO QUE VER ONDE ESTA A VALIDADE DA PROPOSTA
                'VIGENCIA:                      DE  31/05/2021 24H ATE  31/05/2021 24H
                Dim i As Integer
                Dim strAux As String
                Dim strAux2 As String
                Dim t1 As String
                Dim t2 As String
                ' A return of 0 means no line matched. Every block below uses 0 as "not found" and
                ' leaves the column untouched in that case.
                i = verifica_linha_texto(Me.TextBox1, "VIGÊNCIA:")
                If i <> 0 Then
                    strAux = conteudo_linha(TextBox1, i)
                    strAux = Trim(strAux)
                    ' The line is upper-cased before the searches because the markers "DAS 24H DE"
                    ' and "ÀS 24H DE" are upper case. Only the first block after each marker is
                    ' kept as the date.
                    strAux = UCase(strAux)
                    t1 = conteudo_linha_apostexto(strAux, "DAS 24H DE")
                    t1 = bloco_da_linha(t1, 1)
                    t2 = conteudo_linha_apostexto(strAux, "ÀS 24H DE")
                    t2 = bloco_da_linha(t2, 1)
                    'agora converto para data 
                    If IsDate(t1) Then
                        .Item("dtiniciovig") = CType(t1, Date)
                    End If
                    If IsDate(t2) Then
                        .Item("dtfinalvig") = CType(t2, Date)
                    End If
                End If

                'NÓ. DA PROPOSTA:
                strAux = Nothing
                strAux2 = Nothing
                i = verifica_linha_texto_2(Me.TextBox1, "No. da Proposta:", "Nº. da Proposta:")
                ' Here the Integer is tested as a Boolean, so any nonzero line number counts as
                ' found, the same as "<> 0" elsewhere.
                If i Then
                    strAux = conteudo_linha(TextBox1, i)
                    strAux = Trim(strAux)
                    ' The proposal number is taken as the last block on the line and stored only
                    ' if it is numeric.
                    strAux2 = ultimo_bloco(strAux)
                    If IsNumeric(strAux2) Then
                        .Item("nproposta") = strAux2
                    End If
                End If
                'No. da Apólice:
                strAux = Nothing
                strAux2 = Nothing
                i = verifica_linha_texto_2(Me.TextBox1, "No. da Apólice:", "Nº. da Apólice:")
                If i <> 0 Then
                    strAux = conteudo_linha(TextBox1, i)
                    strAux = Trim(strAux)
                    strAux2 = ultimo_bloco(strAux)
                    ' The policy number gets no numeric check. Its last block is cut to at most 20
                    ' characters.
                    .Item("napolice") = Mid(strAux2, 1, 20)
                End If

                'ANO FABRICACAO E MODELO
                strAux = Nothing
                i = verifica_linha_texto(Me.TextBox1, "ANO/MODELO:")
                If i <> 0 Then
                    strAux = conteudo_linha(TextBox1, i)
                    strAux = conteudo_linha_apostexto(strAux, "ANO/MODELO:")
                    strAux = Trim(strAux)
                    strAux = bloco_da_linha(strAux, 1)
                    ' A year is accepted only if it has exactly 4 characters and is numeric. The
                    ' same value goes into both the model and the manufacture year, because only
                    ' one year is read.
                    If Len(strAux) = 4 Then
                        If IsNumeric(strAux) Then
                            .Item("anomod") = strAux
                            .Item("anofab") = strAux
                        End If
                    End If
                End If

                'VEICULO 0 KM?
                strAux = Nothing
                i = verifica_linha_texto(Me.TextBox1, "ZERO KM:")
                If i <> 0 Then
                    strAux = conteudo_linha(TextBox1, i)
                    strAux = conteudo_linha_apostexto(strAux, "ZERO KM:")
                    strAux = Trim(strAux)
                    strAux = UCase(strAux)
                    ' Only an answer starting with "S" sets zerovf, so any other answer leaves the
                    ' column unset rather than False.
                    If Mid(strAux, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    End If
                End If

                'COMBUSTIVEL
                strAux = stImporta.descricaoseguro
                ' The order of the fuel checks matters. FLEX, or both GASO and COOL, gives 8. COOL
                ' alone gives 1, and it is tested before GASOLINA so that an alcohol-only car
                ' isn't read as petrol. GASOLINA or "GAS." gives 2, DIESEL gives 3, and no match
                ' leaves the column unset.
                If verificar_texto_existe_string(strAux, "FLEX") = True Then
                    .Item("combustivel") = 8
                Else
                    If verificar_texto_existe_string(strAux, "GASO") = True And verificar_texto_existe_string(strAux, "COOL") = True Then
                        .Item("combustivel") = 8
                    Else
                        If verificar_texto_existe_string(strAux, "COOL") = True Then
                            .Item("combustivel") = 1
                        Else
                            If verificar_texto_existe_string_2(strAux, "GASOLINA", "GAS.") = True Then
                                .Item("combustivel") = 2
                            Else
                                If verificar_texto_existe_string(strAux, "DIESEL") = True Then
                                    .Item("combustivel") = 3
                                End If
                            End If
                        End If
                    End If
                End If

                'COD FIPE
                'veiculo:COD. FIPE:              016220-8
                strAux = Nothing
                i = verifica_linha_texto(Me.TextBox1, "COD. FIPE:")
                If i <> 0 Then
                    strAux = conteudo_linha(TextBox1, i)
                    strAux = conteudo_linha_apostexto(strAux, "COD. FIPE:")
                    strAux = Trim(strAux)
                    strAux = bloco_da_linha(strAux, 1)
                    ' The FIPE code keeps its first block as text, cut to 10 characters. For
                    ' example, "016220-8" is stored unchanged.
                    .Item("codigofipestring") = Mid(strAux, 1, 10)
                End If

                'PLACA
                strAux = Nothing
                i = verifica_linha_texto(Me.TextBox1, "PLACA:")
                If i <> 0 Then
                    strAux = conteudo_linha(TextBox1, i)
                    strAux = conteudo_linha_apostexto(strAux, "PLACA:")
                    strAux = Trim(strAux)
                    strAux = bloco_da_linha(strAux, 1)
                    ' A first block starting with "PRODUTO" is skipped. An 8-character plate is
                    ' kept as it is, and a 7-character plate gets a hyphen after the third
                    ' character, so "ABC1234" becomes "ABC-1234". Any other length stores nothing.
                    If Mid(strAux, 1, 7) <> "PRODUTO" Then
                        If Len(strAux) = 8 Then
                            .Item("placa") = strAux
                        Else
                            If Len(strAux) = 7 Then
                                .Item("placa") = Mid(strAux, 1, 3) + "-" + Mid(strAux, 4, 4)
                            End If
                        End If
                    End If
                End If

                'CHASSI
                strAux = Nothing
                i = verifica_linha_texto(Me.TextBox1, "CHASSI:")
                If i <> 0 Then
                    strAux = conteudo_linha(TextBox1, i)
                    strAux = conteudo_linha_apostexto(strAux, "CHASSI:")
                    strAux = Trim(strAux)
                    strAux = bloco_da_linha(strAux, 1)
                    ' A chassis number is stored only when its first block is exactly 17
                    ' characters long.
                    If Len(strAux) = 17 Then
                        .Item("chassi") = strAux
                    End If

                End If

                'numero de portas
                strAux = stImporta.descricaoseguro
                ' The door count starts at 4. MOTO in the description gives 0. Otherwise the first
                ' match in the order 4P, 2P, 5P, 3P wins, and a description with none of them
                ' keeps 4.
                .Item("portas") = 4
                If verificar_texto_existe_string(strAux, "MOTO") Then
                    .Item("portas") = 0
                Else  'acredito que nesse caso o veiculo em questao e um automovel e nao uma moto ou onibus...
                    'ou um caminhao ou van. nao tem arquivo de imporatao para eses tipos de itens
                    strAux = my_trim(stImporta.descricaoseguro)
                    If verificar_texto_existe_string(strAux, "4P") Then
                        .Item("portas") = 4
                    Else
                        If verificar_texto_existe_string(strAux, "2P") Then
                            .Item("portas") = 2
                        Else
                            If verificar_texto_existe_string(strAux, "5P") Then
                                .Item("portas") = 5
                            Else
                                If verificar_texto_existe_string(strAux, "3P") Then
                                    .Item("portas") = 3
                                End If
                            End If
                        End If
                    End If
                End If
                ' This rewrites the shared stImporta.descricaoseguro in place, after the fuel and
                ' door checks have already read the original text. Code that reads it after this
                ' method sees the trimmed upper-case version.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro

                ' The deductible defaults are type 1 and value 0, so they hold when no deductible
                ' line is found.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                i = verifica_linha_texto(Me.TextBox1, "Franquia Casco")
                If i = 0 Then
                    i = verifica_linha_texto(Me.TextBox1, "FRANQUIAS (R$)")
                    If i Then
                        ' In the fallback layout the deductible values sit on the line after the
                        ' "FRANQUIAS (R$)" header, so the index moves down one line.
                        i = i + 1
                    End If
                End If
                If i <> 0 Then
                    'TIPO DE FRANQUIA:
                    strAux = conteudo_linha(TextBox1, i)
                    ' "Reduzida" switches the type to 11. The amount is the text after "R$",
                    ' stored only when IsNumeric accepts the whole trimmed remainder.
                    If verificar_texto_existe_string(strAux, "Reduzida") = True Then
                        .Item("tipofranquia") = 11
                    End If
                    If verificar_texto_existe_string(strAux, "R$") Then
                        strAux = conteudo_linha_apostexto(strAux, "R$")
                        strAux = Trim(strAux)
                        If IsNumeric(strAux) Then
                            .Item("vlfranquia") = strAux
                        End If
                    End If
                End If

                'CLASSE BONUS
                ''''NAO TENHO UM EXEMPLO, MAS VEREI COM ESPERANCA!!!
                i = verifica_linha_texto(Me.TextBox1, "CLASSE BÔNUS:")
                If i <> 0 Then
                    strAux = conteudo_linha(TextBox1, i)
                    strAux = conteudo_linha_apostexto(strAux, "CLASSE BÔNUS:")
                    strAux = Trim(strAux)
                    ' "BÔNUS DA RENOVAÇÃO:" is tried only when the "CLASSE BÔNUS:" value is empty.
                    ' A non-empty value that isn't numeric sets no bonus and skips the fallback.
                    If strAux <> "" Then
                        If IsNumeric(strAux) = True Then
                            .Item("bonus") = Val(strAux)
                        End If
                    Else
                        i = verifica_linha_texto(Me.TextBox1, "BÔNUS DA RENOVAÇÃO:")
                        If i <> 0 Then
                            strAux = conteudo_linha(TextBox1, i)
                            strAux = conteudo_linha_apostexto(strAux, "BÔNUS DA RENOVAÇÃO:")
                            strAux = Trim(strAux)
                            If strAux <> "" Then
                                If IsNumeric(strAux) = True Then
                                    .Item("bonus") = Val(strAux)
                                End If
                            End If
                        End If
                    End If
                End If

                ' These three columns get fixed values on every import, because this proposal
                ' layout doesn't supply them.
                .Item("blindadovf") = False
                .Item("tipouso") = ""

                .Item("rastreador") = 1

            End With
            Dim tipo_cobertura As Integer
            Dim valor_cobertura As Single
            Dim linha_buscar_variavel2 As Integer
            Dim valor_aux2 As String
            Dim aux As String
            'INICIALIZACOES
            tipo_cobertura = 1
            valor_cobertura = 100

            'vou colocar os adicionais
            'Casco - Básica Compreensiva - Colisão, Incêndio, Roubo
            'Casco - Básica Compreensiva - Colisão, Incêndio, Roubo        R$
            '1.925.000,00        R$
            '55.000,00 1,00%*
            linha_buscar_variavel2 = verifica_linha_texto(Me.TextBox1, "Casco - Básica Compreensiva - Colisão")
            If linha_buscar_variavel2 <> 0 Then
                tipo_cobertura = 1
                valor_aux2 = conteudo_linha(TextBox1, linha_buscar_variavel2)
                valor_aux2 = UCase(valor_aux2)
                'vou ter que ir atras do * que fica depois do 1,00%*
                valor_aux2 = conteudo_linha_apostexto(valor_aux2, "ROUBO")
                valor_aux2 = Trim(valor_aux2)
                valor_aux2 = bloco_da_linha(valor_aux2, 1)
                ' The percentage is taken as the text before "%" in the first block after "ROUBO".
                ' For a block "1,00%*", that gives "1,00", which CType turns into 1 under a
                ' comma-decimal culture. A non-numeric result keeps the default 100.
                valor_aux2 = conteudo_linha_antestexto(valor_aux2, "%", False)
                valor_aux2 = Trim(valor_aux2)
                If IsNumeric(valor_aux2) Then
                    valor_cobertura = CType(valor_aux2, Single)
                End If
            Else
                'caso nao encontre "casco basico"
                linha_buscar_variavel2 = verifica_linha_texto(Me.TextBox1, "PACOTE CONTRATADO")
                If linha_buscar_variavel2 <> 0 Then
                    'PACOTE CONTRATADO:                        Básica c/colisão
                    valor_aux2 = conteudo_linha(TextBox1, linha_buscar_variavel2 + 3)
                    valor_aux2 = UCase(valor_aux2)
                    If verificar_texto_existe_string_2(valor_aux2, "COLISÃO", "COMPREENSIVA") Then
                        tipo_cobertura = 1
                    Else
                        tipo_cobertura = 3
                    End If
                    'vou ter que ir atras do % que vem antes do *
                    valor_aux2 = conteudo_linha_antestexto(valor_aux2, "%", False)
                    valor_aux2 = Trim(valor_aux2)
                    If valor_aux2 <> "" Then
                        'aqui pode ser que tenha mais de um porcento nessa mesma linha
                        aux = ultimo_bloco(valor_aux2)
                        If IsNumeric(aux) Then
                            valor_cobertura = CType(aux, Single)
                        End If
                    End If
                End If
            End If
            ' The coverage row is skipped only when the parsed percentage is exactly 0. With the
            ' default of 100, a row is otherwise always added.
            If valor_cobertura <> 0 Then
                'car
                dsImportaMemoria.coberturas.Rows.Add()
                ' Each new coverage row is the last row of the table, so it is addressed as Count
                ' - 1 right after Rows.Add.
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = tipo_cobertura
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_cobertura
            End If

            'RCFV - Danos Materiais        R$
            '          100.000,00 0,7196%
            'RCFV* - Danos Materiais      R$          100.000,00                          1.537,96


            '                TALVEZ A FRENTE COMA * OU SEM O *:
            linha_buscar_variavel2 = verifica_linha_texto_2(Me.TextBox1, "RCFV - Danos Materiais", "RCFV* - Danos Materiais")
            If linha_buscar_variavel2 <> 0 Then
                valor_aux2 = conteudo_linha(TextBox1, linha_buscar_variavel2)
                If verificar_texto_existe_string(valor_aux2, "R$") = True Then
                    valor_aux2 = conteudo_linha_apostexto(valor_aux2, "R$")
                    valor_aux2 = Trim(valor_aux2)
                    valor_aux2 = bloco_da_linha(valor_aux2, 1)
                    If IsNumeric(valor_aux2) Then
                        'coloquei a condicao de x doze vezes para poder aceitar os casos em que nao tem essa cobertura
                        'ela vem vazio ao inves de 0,00

                        If valor_aux2 <> "00,00" And valor_aux2 <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_aux2
                        End If
                    End If
                End If
            End If

            '            RCFV - Danos Corporais        R$
            '          100.000,00 0,7937%
            'RCFV* - Danos Corporais      R$          100.000,00                          1.696,81
            '                TALVEZ A FRENTE COMA * OU SEM O *:
            linha_buscar_variavel2 = verifica_linha_texto_2(Me.TextBox1, "RCFV - Danos Corporais", "RCFV* - Danos Corporais")
            If linha_buscar_variavel2 <> 0 Then
                valor_aux2 = conteudo_linha(TextBox1, linha_buscar_variavel2)
                If verificar_texto_existe_string(valor_aux2, "R$") = True Then
                    valor_aux2 = conteudo_linha_apostexto(valor_aux2, "R$")
                    valor_aux2 = Trim(valor_aux2)
                    valor_aux2 = bloco_da_linha(valor_aux2, 1)
                    If IsNumeric(valor_aux2) Then
                        'coloquei a condicao de x doze vezes para poder aceitar os casos em que nao tem essa cobertura
                        'ela vem vazio ao inves de 0,00

                        If valor_aux2 <> "00,00" And valor_aux2 <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_aux2
                        End If
                    End If
                End If
            End If

            '            RCFV - Danos Morais        R$
            '          100.000,00 0,0793%
            'RCFV* - Danos Morais         R$          100.000,00                        169,68
            '                TALVEZ A FRENTE COMA * OU SEM O *:
            linha_buscar_variavel2 = verifica_linha_texto_2(Me.TextBox1, "RCFV - Danos Morais", "RCFV* - Danos Morais")
            If linha_buscar_variavel2 <> 0 Then
                valor_aux2 = conteudo_linha(TextBox1, linha_buscar_variavel2)
                If verificar_texto_existe_string(valor_aux2, "R$") = True Then
                    valor_aux2 = conteudo_linha_apostexto(valor_aux2, "R$")
                    valor_aux2 = Trim(valor_aux2)
                    valor_aux2 = bloco_da_linha(valor_aux2, 1)
                    If IsNumeric(valor_aux2) Then
                        'coloquei a condicao de x doze vezes para poder aceitar os casos em que nao tem essa cobertura
                        'ela vem vazio ao inves de 0,00
                        If valor_aux2 <> "00,00" And valor_aux2 <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_aux2
                        End If
                    End If
                End If
            End If

            '            APP - Morte        R$
            '          20.000,00 0,2290%
            'APP* - Morte                           R$          20.000,00                            45,80
            '                TALVEZ A FRENTE COMA * OU SEM O *:
            linha_buscar_variavel2 = verifica_linha_texto_2(Me.TextBox1, "APP - Morte", "APP* - Morte")
            If linha_buscar_variavel2 <> 0 Then
                valor_aux2 = conteudo_linha(TextBox1, linha_buscar_variavel2)
                If verificar_texto_existe_string(valor_aux2, "R$") = True Then
                    valor_aux2 = conteudo_linha_apostexto(valor_aux2, "R$")
                    valor_aux2 = Trim(valor_aux2)
                    valor_aux2 = bloco_da_linha(valor_aux2, 1)
                    If IsNumeric(valor_aux2) Then
                        'coloquei a condicao de x doze vezes para poder aceitar os casos em que nao tem essa cobertura
                        'ela vem vazio ao inves de 0,00

                        If valor_aux2 <> "00,00" And valor_aux2 <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_aux2
                        End If
                    End If
                End If
            End If

            '            APP - Invalidez        R$
            'APP* - Invalidez                       R$          20.000,00                            45,80
            '                TALVEZ A FRENTE COMA * OU SEM O *:
            linha_buscar_variavel2 = verifica_linha_texto_2(Me.TextBox1, "APP - Invalidez", "APP* - Invalidez")
            If linha_buscar_variavel2 <> 0 Then
                valor_aux2 = conteudo_linha(TextBox1, linha_buscar_variavel2)
                If verificar_texto_existe_string(valor_aux2, "R$") = True Then
                    valor_aux2 = conteudo_linha_apostexto(valor_aux2, "R$")
                    valor_aux2 = Trim(valor_aux2)
                    valor_aux2 = bloco_da_linha(valor_aux2, 1)
                    If IsNumeric(valor_aux2) Then
                        'coloquei a condicao de x doze vezes para poder aceitar os casos em que nao tem essa cobertura
                        'ela vem vazio ao inves de 0,00

                        If valor_aux2 <> "00,00" And valor_aux2 <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_aux2
                        End If
                    End If
                End If
            End If

            ' confirma is set only on this success path, after every field and coverage has been
            ' written.
            stImporta.confirma = True
            Return True
        Catch erro As Exception
            ' Any exception, such as a failed conversion or a column missing from the dataset,
            ' ends the import with False. stImporta.confirma is not set in that case.
            Return False
        End Try
    End Function

End Class
