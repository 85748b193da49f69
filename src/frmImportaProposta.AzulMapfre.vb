' Fills the shared stImporta record with automobile proposal data read from the text in TextBox1,
' with one parser per insurer print layout. Each parser first sets fixed fields (line of business,
' insurer code, insurer name and sometimes a layout tag). It then finds anchor labels by line
' number, reads nearby lines, and cuts out the customer name, the person type (F or J) and a
' vehicle description. The caller must load TextBox1 and pick the parser that matches the layout.
' Fields a parser cannot locate keep whatever stImporta held before, and every parser returns True
' even after an error.
Imports SyteLio.DM
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraRichEdit.Model

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Parses one layout in three steps: proposal type (R or E), then client name and person type
    ''' from the block under a client heading, then manufacturer and model around "Fabricante:".
    ''' </summary>
    Public Function importar_auto_azul_kitazul()

        Try

            ' tipoproposta is cleared so that the test before the endosso check can tell whether
            ' renewal detection succeeded.
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05355"
            stImporta.versao = "WINDOWS"
            stImporta.seguradora = "AZUL SEGUROS"
            stImporta.tipoproposta = ""

            Dim linha As Integer
            Dim res_texto As String

            ' A renewal counts only when "Individual" or "individual" sits on the "Renovação" line
            ' itself or on the line just above it.
            linha = verifica_linha_texto(TextBox1, "Renovação")
            If linha <> 0 Then
                res_texto = conteudo_linha(TextBox1, linha)
                If verificar_texto_existe_string_2(res_texto, "Individual", "individual") Then
                    stImporta.tipoproposta = "R"
                Else
                    res_texto = conteudo_linha(TextBox1, linha - 1)
                    If verificar_texto_existe_string_2(res_texto, "Individual", "individual") Then
                        stImporta.tipoproposta = "R"
                    End If
                End If
            End If

            ' Without that renewal match, any "Endosso" in the text makes the proposal E, and
            ' otherwise it defaults to R, so this block always leaves R or E.
            If stImporta.tipoproposta = "" Then
                linha = verifica_linha_texto(TextBox1, "Endosso")
                If linha <> 0 Then
                    stImporta.tipoproposta = "E"
                Else
                    stImporta.tipoproposta = "R"
                End If
            End If

            ' Three client headings are tried in order, and a later one is searched only while the
            ' earlier ones gave 0, which this code treats as not found.
            linha = verifica_linha_texto(TextBox1, "Dados do Segurado / Proponente:")
            If linha = 0 Then
                linha = verifica_linha_texto(TextBox1, "Dados do Cliente:")
            End If

            If linha = 0 Then
                linha = verifica_linha_texto(TextBox1, "Cliente:")
            End If

            ' The layout is detected by where the "Pessoa" line sits: right after the heading, two
            ' lines below it, or nowhere. In the last case the client is taken as F with the name
            ' after "Proponente:".
            If linha <> 0 Then
                res_texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                ' Only the first six characters are compared, so "Pessoa" must start the trimmed
                ' line.
                If Mid(res_texto, 1, 6) = "Pessoa" Then
                    res_texto = my_trim(conteudo_linha_apostexto(res_texto, "Pessoa:"))
                    ' Only the first letter after "Pessoa:" decides the type: J gives a company,
                    ' and anything else, including an empty value, gives F.
                    If Mid(res_texto, 1, 1) = "J" Then
                        stImporta.pessoa = "J"
                        ' For a company in this layout, the name comes from the heading line after
                        ' its first colon. Trailing "Atualiza…" or "Nascimento:" text is then cut,
                        ' so "Cliente: ACME LTDA Atualiza dados" becomes "ACME LTDA".
                        res_texto = my_trim(conteudo_linha(TextBox1, linha))
                        res_texto = my_trim(conteudo_linha_apostexto(res_texto, ":"))
                        If verificar_texto_existe_string(res_texto, "Atualiza") Then
                            res_texto = conteudo_linha_antestexto(res_texto, "Atualiza", False)
                        End If
                        If verificar_texto_existe_string(res_texto, "Nascimento:") Then
                            res_texto = conteudo_linha_antestexto(res_texto, "Nascimento:", False)
                        End If
                        stImporta.nomecliente = res_texto
                    Else
                        stImporta.pessoa = "F"
                        res_texto = my_trim(conteudo_linha(TextBox1, linha))
                        ' For an individual, the name is the text between the first colon and
                        ' "Nascimento:" on the heading line.
                        res_texto = my_trim(conteudo_linha_entretexto(res_texto, ":", "Nascimento:"))
                        stImporta.nomecliente = res_texto

                    End If
                Else
                    res_texto = my_trim(conteudo_linha(TextBox1, linha + 2))
                    If Mid(res_texto, 1, 6) = "Pessoa" Then
                        res_texto = my_trim(conteudo_linha_apostexto(res_texto, "Pessoa:"))
                        If Mid(res_texto, 1, 1) = "J" Then
                            stImporta.pessoa = "J"
                            res_texto = my_trim(conteudo_linha(TextBox1, linha))
                            res_texto = my_trim(conteudo_linha_apostexto(res_texto, "Proponente:"))
                            ' When nothing follows "Proponente:" on the heading line, the company
                            ' name has wrapped onto the next line and is read before "Nascimento:"
                            ' there.
                            If res_texto = "" Then
                                res_texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                                res_texto = my_trim(conteudo_linha_antestexto(res_texto, "Nascimento:", True))
                            End If
                            stImporta.nomecliente = res_texto

                        Else
                            stImporta.pessoa = "F"
                            res_texto = my_trim(conteudo_linha(TextBox1, linha))
                            res_texto = my_trim(conteudo_linha_entretexto(res_texto, "Proponente:", "Nascimento:"))

                            ' Same wrap handling for individuals, but the "Nascimento:" cut is
                            ' applied only when that label is actually on the next line.
                            If res_texto = "" Then
                                res_texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                                If verificar_texto_existe_string(res_texto, "Nascimento:") Then
                                    res_texto = my_trim(conteudo_linha_antestexto(res_texto, "Nascimento:", False))
                                End If
                            End If

                            stImporta.nomecliente = res_texto

                        End If
                    Else
                        ' With no "Pessoa" line at all, the client defaults to F and only the text
                        ' after "Proponente:" is used.
                        stImporta.pessoa = "F"
                        res_texto = my_trim(conteudo_linha(TextBox1, linha))
                        res_texto = my_trim(conteudo_linha_apostexto(res_texto, "Proponente:"))
                        If verificar_texto_existe_string(res_texto, "Nascimento:") Then
                            res_texto = my_trim(conteudo_linha_antestexto(res_texto, "Nascimento:", False))
                        End If
                        stImporta.nomecliente = res_texto

                    End If
                End If

            End If

            ' Every branch puts the text after "Fabricante:" first and the model text second. For
            ' example "Modelo: GOL 1.0 Fabricante: VW" gives "VW GOL 1.0", and it is uppercased
            ' below.
            linha = verifica_linha_texto(TextBox1, "Fabricante:")
            If linha <> 0 Then
                Dim strmarca As String
                Dim strmodelo As String
                strmodelo = my_trim(conteudo_linha(TextBox1, linha))
                If verificar_texto_existe_string(strmodelo, "Modelo:") Then
                    strmarca = my_trim(conteudo_linha_entretexto(strmodelo, "Modelo:", "Fabricante:"))
                    strmodelo = my_trim(conteudo_linha_apostexto(strmodelo, "Fabricante:"))
                    strmodelo = strmodelo & " " & strmarca
                Else
                    strmarca = my_trim(conteudo_linha_apostexto(strmodelo, "Fabricante:"))
                    ' With no "Modelo:" on the same line, the model is looked for on the line
                    ' above.
                    strmodelo = my_trim(conteudo_linha(TextBox1, linha - 1))
                    If verificar_texto_existe_string(strmodelo, "Modelo:") Then
                        strmodelo = my_trim(conteudo_linha_apostexto(strmodelo, "Modelo:"))
                        strmodelo = strmarca & " " & strmodelo
                    Else
                        ' As a last resort, the whole text between the labels is used, since the
                        ' model may span several lines; tira_enter runs before the final Trim.
                        strmodelo = my_trim(conteudo_linha_entretexto(TextBox1.Text, "Modelo:", "Fabricante:"))
                        strmodelo = tira_enter(strmodelo, True)
                        strmodelo = Trim(strmodelo)
                        strmodelo = strmarca & " " & strmodelo
                    End If

                End If


                ' descricaoseguro is set only when "Fabricante:" was found, so otherwise it keeps
                ' its previous value.
                stImporta.descricaoseguro = UCase(strmodelo)
            End If

        Catch ex As Exception
            ' An exception abandons the remaining steps, but fields already written to stImporta
            ' stay set.
            erro_comum(Err.Description)
        End Try
        ' The result is True on every path, so callers must not use it to detect a failed parse.
        Return True

    End Function

    ''' <summary>
    ''' Web layout: the name and person type are read from lines just below "PROPONENTE", and the
    ''' vehicle from the line after a print-timestamp header.
    ''' </summary>
    Public Function importar_auto_azul_web()

        Try

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05355"
            stImporta.versao = "WEB"
            stImporta.seguradora = "AZUL SEGUROS"

            Dim linha As Integer
            Dim res_texto As String

            ' Checks run in order: "Fisica" two lines below, "Juridica" two lines below, then
            ' "Fisica" one line below. The name is the text before the type word, or between
            ' "Correspondência para" and "Fisica" in the third case.
            linha = verifica_linha_texto(TextBox1, "PROPONENTE")
            If verificar_texto_existe(TextBox1, "Fisica", linha + 2) Then
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(linha + 2), "Fisica", True))
            Else
                If verificar_texto_existe(TextBox1, "Juridica", linha + 2) Then
                    stImporta.pessoa = "J"
                    stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(linha + 2), "Juridica", True))
                Else
                    If verificar_texto_existe(TextBox1, "Fisica", linha + 1) Then
                        res_texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        res_texto = my_trim(conteudo_linha_entretexto(res_texto, "Correspondência para", "Fisica"))
                        stImporta.pessoa = "F"
                        stImporta.nomecliente = UCase(res_texto)
                    Else
                        ' If no type word is found, the client is taken as F and the whole line
                        ' two below the anchor becomes the name.
                        stImporta.pessoa = "F"
                        stImporta.nomecliente = UCase(conteudo_linha(TextBox1, linha + 2))
                    End If
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora da impressão")
            If linha <> 0 Then
                ' The vehicle line goes through conteudo_linha_alfa, and then tirar_ultimo_bloco
                ' is applied twice, so two trailing pieces are removed.
                res_texto = conteudo_linha_alfa(TextBox1.Lines(linha + 1))
                res_texto = tirar_ultimo_bloco(res_texto)
                res_texto = tirar_ultimo_bloco(res_texto)
                stImporta.descricaoseguro = UCase(res_texto)
            End If


        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Layout tagged "2021": a client block under "Proponente / Segurado(a)", then a vehicle block
    ''' starting at "Portas/Combustível".
    ''' </summary>
    Public Function importar_auto_azul_2021()

        Try

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05355"
            stImporta.versao = "2021"
            stImporta.seguradora = "AZUL SEGUROS"

            Dim linha As Integer
            Dim res_texto As String

            linha = verifica_linha_texto(TextBox1, "Proponente / Segurado(a)")
            If linha <> 0 Then
                ' "CNPJ" on the heading line marks a company. Its next line carries an extra
                ' trailing block, which is dropped before storing the name.
                If verificar_texto_existe(TextBox1, "CNPJ", linha) Then
                    stImporta.pessoa = "J"
                    res_texto = UCase(conteudo_linha(TextBox1, linha + 1))
                    res_texto = tirar_ultimo_bloco(res_texto)
                    stImporta.nomecliente = res_texto
                Else
                    stImporta.pessoa = "F"
                    ' For individuals, the whole next line is the name, uppercased with no
                    ' trimming of blocks.
                    stImporta.nomecliente = UCase(conteudo_linha(TextBox1, linha + 1))
                End If
            End If


            linha = verifica_linha_texto(TextBox1, "Portas/Combustível")
            If linha <> 0 Then
                ' The anchor line and the five after it are joined with spaces, so a description
                ' wrapped over up to six lines is read as one string.
                res_texto = conteudo_linha(TextBox1, linha)
                res_texto = res_texto & " " & conteudo_linha(TextBox1, linha + 1)
                res_texto = res_texto & " " & conteudo_linha(TextBox1, linha + 2)
                res_texto = res_texto & " " & conteudo_linha(TextBox1, linha + 3)
                res_texto = res_texto & " " & conteudo_linha(TextBox1, linha + 4)
                res_texto = res_texto & " " & conteudo_linha(TextBox1, linha + 5)
                ' The order matters: cut between the labels, keep the text before the first "/",
                ' drop the last block, then keep the text after "-".
                res_texto = conteudo_linha_entretexto(res_texto, "Portas/Combustível", "Placa Chassi")
                res_texto = conteudo_linha_antestexto(res_texto, "/", True)
                res_texto = Trim(res_texto)
                res_texto = tirar_ultimo_bloco(res_texto)
                res_texto = conteudo_linha_apostexto(res_texto, "-")
                res_texto = Trim(res_texto)
                stImporta.descricaoseguro = UCase(res_texto)

            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True

    End Function



    ''' <summary>
    ''' First layout for this insurer: the name and person type come from "Nome do Segurado:", and
    ''' the vehicle from a "Veículo" line under "Dados do Veículo".
    ''' </summary>
    Public Function importar_auto_mapfre()

        Try

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05665"
            stImporta.seguradora = "MAPFRE"

            Dim linha As Integer
            Dim res_texto As String

            linha = verifica_linha_texto(TextBox1, "Nome do Segurado:")
            If linha <> 0 Then
                res_texto = my_trim(conteudo_linha(TextBox1, linha))
                ' When "Tipo Pessoa:" shares the name line, the name lies between the two labels.
                ' The accented "Física" anywhere on that line gives F, and otherwise J.
                If verificar_texto_existe_string(res_texto, "Tipo Pessoa:") Then
                    stImporta.nomecliente = my_trim(UCase(conteudo_linha_entretexto(res_texto, "Nome do Segurado:", "Tipo Pessoa:")))
                    If verificar_texto_existe(TextBox1, "Física", linha) Then
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                Else
                    'verificar se tem o "CPF/CGC:" na linha seguinte
                    res_texto = my_trim(conteudo_linha_apostexto(res_texto, "Segurado:"))
                    ' Otherwise the name runs after "Segurado:", and any "CPF/CGC" text on the
                    ' same line is removed from it.
                    If verificar_texto_existe_string(res_texto, "CPF/CGC") Then
                        res_texto = conteudo_linha_antestexto(res_texto, "CPF/CGC", False)
                        stImporta.nomecliente = UCase(res_texto)
                    Else
                        stImporta.nomecliente = UCase(res_texto)
                    End If

                    linha = verifica_linha_texto(TextBox1, "CPF/CGC:")
                    If linha <> 0 Then
                        res_texto = my_trim(conteudo_linha(TextBox1, linha))
                        res_texto = conteudo_linha_apostexto(res_texto, "CPF/CGC:")
                        res_texto = bloco_da_linha(res_texto, 1)
                        ' The type comes from the length of the formatted document number.
                        ' "123.456.789-00" has 14 characters and gives F, and "12.345.678/0001-90"
                        ' has 18 and gives J. Any other length leaves pessoa unchanged.
                        If Len(res_texto) = 14 Then
                            stImporta.pessoa = "F"
                        Else
                            If Len(res_texto) = 18 Then
                                stImporta.pessoa = "J"
                            End If
                        End If
                    End If
                End If

                ' The vehicle is read only inside the branch where "Nome do Segurado:" was found.
                ' linha is reused here after the CPF search overwrote it.
                linha = verifica_linha_texto(TextBox1, "Dados do Veículo")
                If linha <> 0 Then
                    ' The search starts on the line after the section header, so the header's own
                    ' "Veículo" is not matched.
                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Veículo", linha + 1)
                    If linha <> 0 Then
                        res_texto = my_trim(conteudo_linha(TextBox1, linha))
                        ' The fifth block of the line is used as a marker, and the description is
                        ' whatever follows it.
                        Dim modelo As String = bloco_da_linha(res_texto, 5)
                        res_texto = my_trim(conteudo_linha_apostexto(res_texto, modelo))
                        stImporta.descricaoseguro = UCase(res_texto)
                    End If

                End If

            End If


        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Newer layout for the same insurer. Three name sources are tried in order ("Nome Social:",
    ''' "Nome do Segurado:", "Dados do Segurado"), and the vehicle is read relative to "Chassi:".
    ''' </summary>
    Public Function importar_auto_mapfre_2021()

        Try

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05665"
            stImporta.seguradora = "MAPFRE"

            Dim linha As Integer
            Dim res_texto As String

            linha = verifica_linha_texto(TextBox1, "Nome Social:")
            If linha <> 0 Then
                ' The name is cut from the full text, not one line, so it may span lines. It is
                ' stored only when it contains "Tipo Pessoa:"; otherwise both fields stay
                ' untouched.
                res_texto = conteudo_linha_entretexto(TextBox1.Text, "Nome do Segurado:", "Nome Social:")
                If res_texto <> "" Then
                    If verificar_texto_existe_string(res_texto, "Tipo Pessoa:") Then
                        stImporta.nomecliente = my_trim(UCase(conteudo_linha_antestexto(res_texto, "Tipo Pessoa:", False)))
                        ' Both "FISICA" and "FÍSICA" are accepted for F, and anything else gives
                        ' J.
                        If verificar_texto_existe_string_2(res_texto, "FISICA", "FÍSICA") Then
                            stImporta.pessoa = "F"
                        Else
                            stImporta.pessoa = "J"
                        End If
                    End If
                End If
            Else
                linha = verifica_linha_texto(TextBox1, "Nome do Segurado:")
                If linha <> 0 Then

                    res_texto = my_trim(conteudo_linha(TextBox1, linha))
                    If verificar_texto_existe_string(res_texto, "Tipo Pessoa:") Then
                        stImporta.nomecliente = my_trim(UCase(conteudo_linha_entretexto(res_texto, "Nome do Segurado:", "Tipo Pessoa:")))
                        If verificar_texto_existe_string_2(res_texto, "FISICA", "FÍSICA") Then
                            stImporta.pessoa = "F"
                        Else
                            stImporta.pessoa = "J"
                        End If
                    Else
                        ' If the name has wrapped backwards, the code looks up to four lines above
                        ' for a line starting with "Modalidade". The name then starts on the line
                        ' after it and ends on the label line.
                        Dim pos_inicial As Integer = -1
                        res_texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                        If Mid(res_texto, 1, 10) = "Modalidade" Then
                            pos_inicial = linha
                        Else
                            res_texto = my_trim(conteudo_linha(TextBox1, linha - 2))
                            If Mid(res_texto, 1, 10) = "Modalidade" Then
                                pos_inicial = linha - 1
                            Else
                                res_texto = my_trim(conteudo_linha(TextBox1, linha - 3))
                                If Mid(res_texto, 1, 10) = "Modalidade" Then
                                    pos_inicial = linha - 2
                                Else
                                    res_texto = my_trim(conteudo_linha(TextBox1, linha - 4))
                                    If Mid(res_texto, 1, 10) = "Modalidade" Then
                                        pos_inicial = linha - 3
                                    End If
                                End If
                            End If
                        End If

                        ' With no "Modalidade" within four lines, a placeholder name and type F
                        ' are stored so the fields are never left unset on this path.
                        If pos_inicial = -1 Then
                            stImporta.nomecliente = "NÃO IDENTIFICADO"
                            stImporta.pessoa = "F"
                        Else
                            res_texto = ""
                            For i = pos_inicial To linha
                                res_texto = res_texto & " " & my_trim(conteudo_linha(TextBox1, i))
                            Next
                            res_texto = Trim(res_texto)
                            ' The person type is tested on the joined text before it is cut at
                            ' "Tipo Pessoa:", because the type word lies after that label and is
                            ' discarded by the cut.
                            If verificar_texto_existe_string_2(res_texto, "FISICA", "FÍSICA") Then
                                stImporta.pessoa = "F"
                            Else
                                stImporta.pessoa = "J"
                            End If
                            res_texto = conteudo_linha_antestexto(res_texto, "Tipo Pessoa:", False)
                            res_texto = Trim(res_texto)
                            stImporta.nomecliente = res_texto
                        End If

                    End If

                Else
                    linha = verifica_linha_texto(TextBox1, "Dados do Segurado")
                    If linha <> 0 Then
                        Dim resto_da_linha As String
                        res_texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        ' Fallback layout: the fields are on the line after "Dados do Segurado".
                        ' The name is kept only when the text between "Nome:" and "Tipo Pessoa" is
                        ' non-empty, but the person type is always set.
                        resto_da_linha = conteudo_linha_entretexto(res_texto, "Nome:", "Tipo Pessoa")
                        If resto_da_linha <> "" Then
                            stImporta.nomecliente = Trim(UCase(resto_da_linha))
                        End If
                        If verificar_texto_existe_string_2(res_texto, "FISICA", "FÍSICA") Then
                            stImporta.pessoa = "F"
                        Else
                            stImporta.pessoa = "J"
                        End If
                    End If

                End If


            End If

            linha = verifica_linha_texto(TextBox1, "Chassi:")
            If linha <> 0 Then

                ' The line above "Chassi:" decides where the description line is: three lines up
                ' after a "Passageiros" or "Data" line, and otherwise two lines up.
                res_texto = conteudo_linha(TextBox1, linha - 1)
                res_texto = Trim(res_texto)
                If verificar_texto_existe_string(res_texto, "Passageiros") Then
                    res_texto = conteudo_linha(TextBox1, linha - 3)
                    ' The first two blocks are removed by cutting after each in turn. For example
                    ' "A B FIAT UNO" becomes "FIAT UNO".
                    Dim strbloco As String = bloco_da_linha(res_texto, 1)
                    res_texto = conteudo_linha_apostexto(res_texto, strbloco)
                    res_texto = Trim(res_texto)
                    strbloco = bloco_da_linha(res_texto, 1)
                    res_texto = conteudo_linha_apostexto(res_texto, strbloco)
                    res_texto = Trim(res_texto)
                    ' Only this branch turns semicolons into spaces before storing.
                    res_texto = res_texto.Replace(";", " ")
                    stImporta.descricaoseguro = UCase(res_texto)
                Else
                    If Mid(res_texto, 1, 4) = "Data" Then
                        res_texto = conteudo_linha(TextBox1, linha - 3)
                    Else
                        res_texto = conteudo_linha(TextBox1, linha - 2)
                    End If
                    Dim strbloco As String = bloco_da_linha(res_texto, 1)
                    res_texto = conteudo_linha_apostexto(res_texto, strbloco)
                    res_texto = Trim(res_texto)
                    strbloco = bloco_da_linha(res_texto, 1)
                    res_texto = conteudo_linha_apostexto(res_texto, strbloco)
                    res_texto = Trim(res_texto)
                    stImporta.descricaoseguro = UCase(res_texto)
                End If

            End If


        Catch ex As Exception
            ' Partial results written before an exception remain in stImporta.
            erro_comum(Err.Description)
        End Try
        ' Returns True regardless of outcome, like the other parsers here.
        Return True

    End Function

End Class
