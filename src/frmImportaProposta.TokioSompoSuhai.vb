' Parses proposal text pasted into TextBox1 for Tokio Marine, Sompo and Suhai auto insurance and
' fills the shared stImporta record with branch, insurer code and name, version, client name,
' person type (F or J) and a description field. Each function finds an anchor label with
' verifica_linha_texto, treats a returned position of zero as not found, and reads neighbouring
' lines by fixed offsets through conteudo_linha. Results depend on stImporta.tipoproposta, and for
' the 2021 layout on stImporta.tokiocaminhao, being set before the call. Exceptions go to
' erro_comum, and every function returns True whatever happened.
Imports SyteLio.Rotinas
Imports SyteLio.VariaveisPublicas
Imports SyteLio.RotinasImportacao

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Older Tokio layout. Client lookup and the vigência lookup both branch on tipoproposta, and
    ''' "NR" takes a different label chain from every other value.
    ''' </summary>
    Function importar_auto_tokio() As Object

        Try

            Dim posicao_encontrada As Integer
            Dim linha_texto_encontrada As String = ""
            Dim linha_texto_segura_trabalho As String = ""
            Dim texto_encontrado As String = ""
            Dim linha_proxima As Boolean = True
            Dim layout_novo_tokio As Boolean = False

            ' These insurer constants are written before any parsing, so they stay set even when a
            ' later lookup fails or throws.
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "06190"
            stImporta.seguradora = "TOKIO MARINE"
            stImporta.versao = "AUTO"
            '--------------------------------------------------------------------------------
            '   IDENTIFICA O NOME DO CLIENTE
            '--------------------------------------------------------------------------------
            posicao_encontrada = verifica_linha_texto(TextBox1, "Proponente")
            ' The Integer is used as a condition, so any nonzero line number counts as found and
            ' zero skips the whole client block.
            If posicao_encontrada Then
                If stImporta.tipoproposta = "NR" Then
                    linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                    ' Cargo proposals read the name from a different place. The version becomes
                    ' CARGA and the name is taken from the line just before "Vigência (*)", not
                    ' from the line after Proponente.
                    If propostas_tokio_carga() Then
                        stImporta.versao = "CARGA"
                        ' A formatted CPF such as 000.000.000-00 is 14 characters and a formatted
                        ' CNPJ is 18, so a length of 15 or more is treated as a company.
                        If Len(linha_texto_encontrada) > 14 Then   ' pessoa juridica
                            stImporta.pessoa = "J"
                        Else
                            stImporta.pessoa = "F"
                        End If
                        posicao_encontrada = verifica_linha_texto(TextBox1, "Vigência (*)")
                        If posicao_encontrada Then
                            linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada - 1))
                            stImporta.nomecliente = UCase(linha_texto_encontrada)
                        End If
                    Else
                        ' The line above Proponente decides the layout. If it contains "Sinistro",
                        ' the line after Proponente holds the name with the document number as its
                        ' last block.
                        linha_texto_segura_trabalho = my_trim(conteudo_linha(TextBox1, posicao_encontrada - 1))
                        If verificar_texto_existe_string(linha_texto_segura_trabalho, "Sinistro") Then
                            ' The document is taken from linha_texto_encontrada, the line after
                            ' Proponente, not from the "Sinistro" line just read into the work
                            ' variable.
                            linha_texto_segura_trabalho = my_trim(ultimo_bloco(linha_texto_encontrada))
                            If Len(linha_texto_segura_trabalho) > 14 Then   ' pessoa juridica
                                stImporta.pessoa = "J"
                            Else
                                stImporta.pessoa = "F"
                            End If
                            linha_texto_encontrada = tirar_ultimo_bloco(linha_texto_encontrada)
                            stImporta.nomecliente = UCase(linha_texto_encontrada)
                        Else
                            ' With no "Sinistro" line, the name is only set when the line after
                            ' the label starts with "Endereço". In that case the name is two lines
                            ' below Proponente and the document is on the line above it. Any other
                            ' layout leaves name and pessoa unchanged.
                            linha_texto_segura_trabalho = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                            If bloco_da_linha(linha_texto_segura_trabalho, 1) = "Endereço" Then
                                linha_texto_segura_trabalho = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 2))
                                stImporta.nomecliente = UCase(linha_texto_segura_trabalho)
                                linha_texto_segura_trabalho = my_trim(conteudo_linha(TextBox1, posicao_encontrada - 1))
                                If Len(linha_texto_segura_trabalho) > 14 Then   ' pessoa juridica
                                    stImporta.pessoa = "J"
                                Else
                                    stImporta.pessoa = "F"
                                End If
                            End If
                        End If
                    End If
                Else
                    ' For non-NR proposals the name is the untrimmed line above Proponente, and
                    ' the person type comes from the third line below it.
                    linha_texto_encontrada = conteudo_linha(TextBox1, posicao_encontrada - 1)
                    stImporta.nomecliente = UCase(linha_texto_encontrada)
                    linha_texto_encontrada = conteudo_linha(TextBox1, posicao_encontrada + 3)
                    ' Only a line beginning with "CNP" marks a company; any other text, including
                    ' an empty line, gives F.
                    If Mid(my_trim(linha_texto_encontrada), 1, 3) = "CNP" Then   ' pessoa juridica
                        stImporta.pessoa = "J"
                    Else
                        stImporta.pessoa = "F"
                    End If
                End If
            End If
            '--------------------------------------------------------------------------------
            '   IDENTIFICA A VIGENCIA 
            '--------------------------------------------------------------------------------
            linha_texto_encontrada = ""
            linha_texto_segura_trabalho = ""
            If stImporta.tipoproposta = "NR" Then
                If layout_novo_tokio Then
                    wl_tokionovocomformatoendosso = True
                    posicao_encontrada = verifica_linha_texto(TextBox1, "Vigência")
                    linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                Else
                    ' The NR vigência search tries four labels in order and stops at the first
                    ' that is found. A miss leaves posicao_encontrada at zero, which both drives
                    ' the next fallback and blocks the final assignment.
                    posicao_encontrada = verifica_linha_texto(TextBox1, "Veículo com kit Gás? Veículo Blindado?")
                    If posicao_encontrada Then
                        linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 3))
                        ' In this variant a "Cobertura" heading can sit three lines below the
                        ' gas-kit question, pushing the value down to the fifth line.
                        If linha_texto_encontrada = "Cobertura" Then
                            linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 5))
                        End If
                    Else
                        posicao_encontrada = verifica_linha_texto(TextBox1, "Veículo com Kit Gás?")
                        If posicao_encontrada Then
                            linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada - 1))
                        Else
                            posicao_encontrada = verifica_linha_texto(TextBox1, "Código Fipe Lotação")
                            If posicao_encontrada Then
                                linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                            Else
                                posicao_encontrada = verifica_linha_texto(TextBox1, "Vigência")
                                If posicao_encontrada Then
                                    linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' Endorsements read the line right after "Vigência do Endosso" without checking
                ' the search result first. A zero position is then caught by the check below, so
                ' nothing is stored.
                posicao_encontrada = verifica_linha_texto(TextBox1, "Vigência do Endosso")
                linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
            End If
            ' posicao_encontrada holds only the last search made, so the description is written
            ' only if the final label lookup in the branch taken succeeded.
            If posicao_encontrada Then
                ' Trimmed, uppercased and cut to at most 100 characters before storage.
                stImporta.descricaoseguro = Mid(my_trim(UCase(linha_texto_encontrada)), 1, 100)
            End If
        Catch ex As Exception
            ' Errors are reported through erro_comum and not rethrown. Fields set before the
            ' failure keep their values.
            erro_comum(Err.Description)
        End Try

        ' The result is always True, so a caller cannot tell from it whether anything was found.
        Return True
    End Function
    ''' <summary>
    ''' Tokio layout in which the name and document share the line after Proponente, and the
    ''' description is the make and model line above "Código Fipe".
    ''' </summary>
    Function importar_auto_tokio_Julho2016() As Object

        Try

            Dim posicao_encontrada As Integer
            Dim linha_texto_encontrada As String = ""
            Dim linha_texto_segura_trabalho As String = ""
            Dim texto_encontrado As String = ""
            Dim linha_proxima As Boolean = True
            Dim layout_novo_tokio As Boolean = False

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "06190"
            stImporta.seguradora = "TOKIO MARINE"
            stImporta.versao = "AUTO"
            '--------------------------------------------------------------------------------
            '   IDENTIFICA O NOME DO CLIENTE
            '--------------------------------------------------------------------------------
            posicao_encontrada = verifica_linha_texto(TextBox1, "Proponente")
            If posicao_encontrada Then
                linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                linha_texto_encontrada = Trim(linha_texto_encontrada)
                ' The last whitespace-separated block is tested. If its first two characters are
                ' numeric, it is taken as the CPF or CNPJ and not as part of the name.
                linha_texto_segura_trabalho = ultimo_bloco(linha_texto_encontrada)
                If IsNumeric(Mid(linha_texto_segura_trabalho, 1, 2)) Then
                    ' The test is the reverse of the others: exactly 14 characters means F, and
                    ' any other length means J. For example, an 18-character CNPJ gives J.
                    If Len(linha_texto_segura_trabalho) = 14 Then   ' pessoa fisica
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                    ' The document block is removed, so nomecliente holds only the name,
                    ' uppercased.
                    linha_texto_encontrada = tirar_ultimo_bloco(linha_texto_encontrada)
                    stImporta.nomecliente = UCase(linha_texto_encontrada)
                Else
                    stImporta.nomecliente = UCase(linha_texto_encontrada)
                    ' When the line has no numeric tail, the whole line is the name and the
                    ' document is read from three lines below Proponente, where more than 14
                    ' characters means J.
                    linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 3))
                    If Len(linha_texto_encontrada) > 14 Then   ' pessoa juridica
                        stImporta.pessoa = "J"
                    Else
                        stImporta.pessoa = "F"
                    End If
                End If
            End If
            '--------------------------------------------------------------------------------
            '   IDENTIFICA A MARCA E MODELO
            '--------------------------------------------------------------------------------
            posicao_encontrada = verifica_linha_texto(TextBox1, "Código Fipe")
            ' The line directly above "Código Fipe" is used as the vehicle description, cut to 100
            ' characters.
            If posicao_encontrada Then
                linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada - 1))
                stImporta.descricaoseguro = Mid(my_trim(UCase(linha_texto_encontrada)), 1, 100)
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Tokio 2019 endorsement layout. The version becomes "2019", the client is found exactly as in
    ''' the July 2016 layout, and the description holds the endorsement period.
    ''' </summary>
    Function importar_auto_tokio_Endosso2019() As Object

        Try

            Dim posicao_encontrada As Integer
            Dim linha_texto_encontrada As String = ""
            Dim linha_texto_segura_trabalho As String = ""
            Dim texto_encontrado As String = ""
            Dim linha_proxima As Boolean = True
            Dim layout_novo_tokio As Boolean = False

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "06190"
            stImporta.seguradora = "TOKIO MARINE"
            stImporta.versao = "2019"

            '--------------------------------------------------------------------------------
            '   IDENTIFICA O NOME DO CLIENTE
            '--------------------------------------------------------------------------------
            posicao_encontrada = verifica_linha_texto(TextBox1, "Proponente")
            If posicao_encontrada Then
                linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                linha_texto_encontrada = Trim(linha_texto_encontrada)
                linha_texto_segura_trabalho = ultimo_bloco(linha_texto_encontrada)
                ' Same rule as the 2016 layout: a numeric-leading last block of exactly 14
                ' characters is F, and any other length is J.
                If IsNumeric(Mid(linha_texto_segura_trabalho, 1, 2)) Then

                    If Len(linha_texto_segura_trabalho) = 14 Then   ' pessoa fisica
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                    linha_texto_encontrada = tirar_ultimo_bloco(linha_texto_encontrada)
                    stImporta.nomecliente = UCase(linha_texto_encontrada)
                Else
                    stImporta.nomecliente = UCase(linha_texto_encontrada)
                    linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 3))
                    If Len(linha_texto_encontrada) > 14 Then   ' pessoa juridica
                        stImporta.pessoa = "J"
                    Else
                        stImporta.pessoa = "F"
                    End If
                End If
            End If

            '--------------------------------------------------------------------------------
            '   IDENTIFICA A VIGENCIA DO ENDOSSO
            '--------------------------------------------------------------------------------
            posicao_encontrada = verifica_linha_texto_segunda(TextBox1, "Vigência do Endosso")
            ' verifica_linha_texto_segunda is tried first. Only when it returns zero does the
            ' plain verifica_linha_texto search for the same label run. Either way the value is
            ' the next line, cut to 100 characters.
            If posicao_encontrada Then
                linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                stImporta.descricaoseguro = Mid(my_trim(UCase(linha_texto_encontrada)), 1, 100)
            Else
                posicao_encontrada = verifica_linha_texto(TextBox1, "Vigência do Endosso")
                If posicao_encontrada Then
                    linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                    stImporta.descricaoseguro = Mid(my_trim(UCase(linha_texto_encontrada)), 1, 100)
                End If
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Tokio 2021 layout. A base line is located first, with a different method for each case, and
    ''' the name is then read two lines below it. Renewal labels then rewrite tipoproposta and
    ''' supply the vigência line.
    ''' </summary>
    Function importar_auto_tokio_2021() As Object

        Try

            Dim posicao_encontrada As Integer
            Dim linha_texto_encontrada As String = ""
            Dim linha_texto_segura_trabalho As String = ""
            Dim texto_encontrado As String = ""
            Dim linha_proxima As Boolean = True
            Dim layout_novo_tokio As Boolean = False

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "06190"
            stImporta.seguradora = "TOKIO MARINE"
            stImporta.versao = "AUTO"

            If stImporta.tipoproposta = "NR" Then
                ' Only tokiocaminhao = "N" uses the pipe-marker search. Any other value anchors on
                ' the garage question, or on "CEP de pernoite Qual" when that question is absent.
                If stImporta.tokiocaminhao = "N" Then
                    posicao_encontrada = verifica_linha_texto(TextBox1, "|")
                    If posicao_encontrada Then
                        If posicao_encontrada <= 10 Then
                            posicao_encontrada = verifica_linha_texto_apartirdalinha(TextBox1, "|", 10)
                            If posicao_encontrada Then

                                linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada))
                                ' A line containing "|" but other text as well is skipped, and the
                                ' next "|" after it is used.
                                If Not linha_texto_encontrada = "|" Then
                                    posicao_encontrada = verifica_linha_texto_apartirdalinha(TextBox1, "|", posicao_encontrada + 1)
                                End If
                                If posicao_encontrada Then
                                    posicao_encontrada = posicao_encontrada - 1
                                End If
                            End If
                        End If
                    End If
                Else

                    posicao_encontrada = verifica_linha_texto(TextBox1, "O veículo segurado possui estacionamento ou garagem fechada")
                    If posicao_encontrada = 0 Then
                        posicao_encontrada = verifica_linha_texto(TextBox1, "CEP de pernoite Qual")
                    End If
                End If
            Else
                posicao_encontrada = verifica_linha_texto(TextBox1, "Próprio Segurado")
                If posicao_encontrada Then
                    posicao_encontrada = posicao_encontrada - 6
                End If
            End If

            '--------------------------------------------------------------------------------
            '   IDENTIFICA O NOME DO CLIENTE
            '--------------------------------------------------------------------------------
            If posicao_encontrada Then
                ' posicao_encontrada is still zero if no anchor matched, and then the name and
                ' person type are left unchanged.
                linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 2))
                linha_texto_encontrada = Trim(linha_texto_encontrada)
                linha_texto_segura_trabalho = ultimo_bloco(linha_texto_encontrada)
                ' Same name and document split as the other Tokio layouts: a numeric-leading
                ' 14-character tail is F, other lengths are J, and a non-numeric tail sends the
                ' document lookup three lines down.
                If IsNumeric(Mid(linha_texto_segura_trabalho, 1, 2)) Then

                    If Len(linha_texto_segura_trabalho) = 14 Then   ' pessoa fisica
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                    linha_texto_encontrada = tirar_ultimo_bloco(linha_texto_encontrada)
                    stImporta.nomecliente = UCase(linha_texto_encontrada)
                Else
                    stImporta.nomecliente = UCase(linha_texto_encontrada)
                    linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 3))
                    If Len(linha_texto_encontrada) > 14 Then   ' pessoa juridica
                        stImporta.pessoa = "J"
                    Else
                        stImporta.pessoa = "F"
                    End If
                End If
            End If

            ' tipoproposta is overwritten here. An NR value becomes R for either renewal label or
            ' N for "Seguro Novo", while "E" is always kept as E.
            posicao_encontrada = verifica_linha_texto(TextBox1, "Renovação Tokio")
            If posicao_encontrada Then
                stImporta.tipoproposta = IIf(stImporta.tipoproposta <> "E", "R", "E")
            Else
                posicao_encontrada = verifica_linha_texto(TextBox1, "Renovação Congênere")
                If posicao_encontrada Then
                    stImporta.tipoproposta = IIf(stImporta.tipoproposta <> "E", "R", "E")
                Else
                    posicao_encontrada = verifica_linha_texto(TextBox1, "Seguro Novo")
                    If posicao_encontrada Then
                        stImporta.tipoproposta = IIf(stImporta.tipoproposta <> "E", "N", "E")
                    End If
                End If
            End If

            '--------------------------------------------------------------------------------
            '   IDENTIFICA A VIGENCIA 
            '--------------------------------------------------------------------------------
            If posicao_encontrada Then
                ' The vigência is taken from the line right after whichever renewal or new-policy
                ' label matched. When none matched, descricaoseguro keeps its previous value.
                linha_texto_encontrada = my_trim(conteudo_linha(TextBox1, posicao_encontrada + 1))
                stImporta.descricaoseguro = Mid(my_trim(UCase(linha_texto_encontrada)), 1, 100)

            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Sompo proposals. Only the NR type is parsed; any other value sets just the insurer constants
    ''' and a blank version.
    ''' </summary>
    Function importar_auto_sompo() As Object

        Try

            Dim posicao_encontrada As Integer
            Dim linha_texto_encontrada As String = ""
            Dim campo As String = ""
            Dim texto_encontrado As String = ""
            Dim texto_encontrado2 As String = ""
            Dim contador_linha_inicio As Integer

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05720"
            stImporta.seguradora = "SOMPO SEGUROS"
            stImporta.versao = ""

            If stImporta.tipoproposta = "NR" Then
                posicao_encontrada = verifica_linha_texto(TextBox1, "Tipo Pessoa")
                If posicao_encontrada Then
                    ' The line after "Tipo Pessoa" is uppercased before the test, so "Física" in
                    ' any case gives F. Anything else, including an empty line, gives J.
                    linha_texto_encontrada = UCase(Trim(conteudo_linha(TextBox1, posicao_encontrada + 1)))
                    If Mid(linha_texto_encontrada, 1, 6) = "FÍSICA" Then
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                    linha_texto_encontrada = UCase(Trim(conteudo_linha(TextBox1, posicao_encontrada - 1)))
                    ' A trailing block of exactly "NENHUMA" on the name line is removed. Any other
                    ' last block stays in the stored name, which is already uppercase.
                    campo = Trim(ultimo_bloco(linha_texto_encontrada))
                    If campo = "NENHUMA" Then
                        linha_texto_encontrada = tirar_ultimo_bloco(linha_texto_encontrada)
                    End If
                    stImporta.nomecliente = linha_texto_encontrada
                End If

                posicao_encontrada = verifica_linha_texto(TextBox1, "CARACTERÍSTICA DO VEÍCULO")
                If posicao_encontrada Then
                    'marca / modelo / ano / classe

                    linha_texto_encontrada = UCase(Trim(conteudo_linha(TextBox1, posicao_encontrada + 2)))
                    ' When the line two below the vehicle heading has both "CÓDIGO" and "FIPE",
                    ' the description line is taken from just above "Ano Fab./ Modelo". If that
                    ' label is missing, posicao_encontrada becomes zero and no description is
                    ' stored.
                    If verificar_texto_existe_string_2(linha_texto_encontrada, "CÓDIGO", "FIPE") Then
                        posicao_encontrada = verifica_linha_texto(TextBox1, "Ano Fab./ Modelo")
                        If posicao_encontrada Then
                            linha_texto_encontrada = UCase(Trim(conteudo_linha(TextBox1, posicao_encontrada - 1)))
                        End If
                    End If

                    If posicao_encontrada Then

                        ' A line starting with three digits is treated as having a leading code,
                        ' and only the text after "-" is kept.
                        If IsNumeric(Mid(linha_texto_encontrada, 1, 3)) Then
                            linha_texto_encontrada = conteudo_linha_apostexto(linha_texto_encontrada, "-")
                        End If
                        ' The last block is removed before storage. Unlike Tokio, the result is
                        ' not cut to 100 characters.
                        linha_texto_encontrada = tirar_ultimo_bloco(linha_texto_encontrada)
                        linha_texto_encontrada = Trim(linha_texto_encontrada)
                        stImporta.descricaoseguro = linha_texto_encontrada
                    End If
                End If

            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try


        Return True
    End Function

    ''' <summary>
    ''' Suhai proposals are read by fixed line numbers rather than by labels, so the name and person
    ''' type are correct only if the pasted text keeps that exact line order.
    ''' </summary>
    Function importar_auto_suhai() As Object

        Try

            Dim posicao_encontrada As Integer

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "04952"
            stImporta.versao = ""
            stImporta.seguradora = "SUHAI SEGURADORA"

            Dim linha_texto_encontrada As String
            linha_texto_encontrada = Trim(conteudo_linha(TextBox1, 2))

            stImporta.nomecliente = linha_texto_encontrada

            linha_texto_encontrada = Trim(conteudo_linha(TextBox1, 4))
            stImporta.pessoa = Mid(linha_texto_encontrada, 1, 1)

            posicao_encontrada = verifica_linha_texto(TextBox1, "Marca/Modelo do Veículo")
            If posicao_encontrada Then
                linha_texto_encontrada = Trim(conteudo_linha(TextBox1, posicao_encontrada + 1))

                ' The "Marca/Modelo do Veículo" value is split at "/". The text before it and the
                ' text after it are each trimmed, joined with one space and then uppercased.
                Dim campo_marca As String = Trim(conteudo_linha_antestexto(linha_texto_encontrada, "/", True))
                Dim campo_modelo As String = Trim(conteudo_linha_apostexto(linha_texto_encontrada, "/"))
                stImporta.descricaoseguro = campo_marca + " " + campo_modelo
                stImporta.descricaoseguro = UCase(stImporta.descricaoseguro)
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

        Return True
    End Function

End Class
