' Parses a client record from the proposal text already loaded into TextBox1 and stores it in the
' shared in-memory import dataset, VariaveisPublicas.dsImportaMemoria. Each loader finds a
' labelled line with verifica_linha_texto, cuts the value out with the conteudo_linha helpers, and
' writes it to the cliente, endereco, fones or internet tables. The first two loaders also look up
' the postal code through RotinasWeb.popular_tabela_cep to fill the address. All three read pessoa
' and nomecliente from VariaveisPublicas.stImporta, so those must be set before the call, and each
' sets stImporta.confirma on success.
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the client, address, phone and email tables from TextBox1. Any exception that escapes
    ''' the inner address Try returns False, and rows added before the failure stay in the dataset.
    ''' On success it returns True after setting confirma.
    ''' </summary>
    Public Function carregar_cliente_05312() As Boolean

        ' For every label lookup in this method, verifica_linha_texto returning 0 is treated as
        ' "label not found", and that field is skipped.
        Try
            Dim regcliente As DataRow
            Dim linha As Integer
            Dim nome As String
            Dim texto As String
            Dim data As String

            ' Adds a row and then always fills Rows(0) of cliente, so the values go into the
            ' table's first row.
            VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()
            regcliente = VariaveisPublicas.dsImportaMemoria.cliente.Rows(0)
            regcliente.Item("pessoa") = VariaveisPublicas.stImporta.pessoa
            regcliente.Item("nome") = VariaveisPublicas.stImporta.nomecliente

            ' "F" selects the person branch (cpf, birth, marital status, identity document). Any
            ' other value goes to the branch that fills only cnpj.
            If VariaveisPublicas.stImporta.pessoa = "F" Then

                linha = verifica_linha_texto(TextBox1, "Nome:")
                If linha <> 0 Then
                    nome = my_trim(conteudo_linha(TextBox1, linha))

                    ' If the Nome line also carries "Tipo", the number is taken from the segment
                    ' between "CNPJ:" and "Tipo". Otherwise it falls back to the last block of the
                    ' trimmed line.
                    If verificar_texto_existe_string(nome, "Tipo") = True Then
                        regcliente.Item("cpf") = conteudo_linha_entretexto(TextBox1.Lines(linha), "CNPJ:", "Tipo")
                    Else
                        regcliente.Item("cpf") = ultimo_bloco(nome)
                    End If

                End If

                ' Birth date is the segment between "Nasc.:" and "Est." on the same line. It is
                ' stored only when IsDate accepts it, so unreadable text leaves nascimento unset
                ' rather than raising.
                linha = verifica_linha_texto(TextBox1, "Data Nasc.:")
                If linha <> 0 Then
                    data = conteudo_linha_entretexto(TextBox1.Lines(linha), "Nasc.:", "Est.")
                    If IsDate(data) = True Then
                        regcliente.Item("nascimento") = CDate(data)
                    End If
                End If

                ' -1 is the default marital-status code. Only an upper-cased value of exactly
                ' "CASADO" changes it to 2, and every other text keeps -1.
                regcliente.Item("ecivil") = -1
                linha = verifica_linha_texto(TextBox1, "Est. Civil:")
                If linha <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, linha))
                    texto = my_trim(conteudo_linha_apostexto(texto, "Est. Civil:"))

                    If texto <> "" Then
                        ' UCase makes the match case-insensitive, so "Casado" and "casado" both
                        ' give 2.
                        Select Case UCase(texto)
                            Case "CASADO"
                                regcliente.Item("ecivil") = 2
                        End Select
                    End If
                End If

                ' Number, document type and issuer all come from the single "Doc. Ident.:" line,
                ' each cut between different labels on it.
                linha = verifica_linha_texto(TextBox1, "Doc. Ident.:")
                If linha <> 0 Then
                    regcliente.Item("numerodoc") = conteudo_linha_entretexto(TextBox1.Lines(linha), "Ident.:", "Natureza")

                    texto = conteudo_linha_entretexto(TextBox1.Lines(linha), "Doc.:", "Órgão")

                    ' The type text between "Doc.:" and "Órgão" maps to codes. The four
                    ' class-document spellings give 3 and both RNE spellings give 2. Anything
                    ' else, including an empty segment, gives 1.
                    Select Case UCase(texto)
                        Case "CLASSE", "DOC.CLASSE", "DOC CLASSE", "DOCUMENTO D"
                            regcliente.Item("tipodoc") = 3
                        Case "RNE", "R.N.E."
                            regcliente.Item("tipodoc") = 2
                        Case Else
                            regcliente.Item("tipodoc") = 1
                    End Select
                    ' The issuer is everything after "Exp.:" on the document line.
                    regcliente.Item("orgaodoc") = conteudo_linha_apostexto(TextBox1.Lines(linha), "Exp.:")
                End If

                ' The "Data Exp.:" line carries both the issue date (after "Exp.:") and the sex
                ' (between "Sexo:" and "Data"). The sex is stored even when the date fails IsDate.
                linha = verifica_linha_texto(TextBox1, "Data Exp.:")
                If linha <> 0 Then
                    data = conteudo_linha_apostexto(TextBox1.Lines(linha), "Exp.:")
                    If IsDate(data) = True Then
                        ' Unlike nascimento, the issue date is assigned as the string, not
                        ' converted with CDate.
                        regcliente.Item("emissaodoc") = data
                    End If
                    regcliente.Item("sexo") = conteudo_linha_entretexto(TextBox1.Lines(linha), "Sexo:", "Data")
                End If

                ' The licence number is always reset to an empty string for a person.
                regcliente.Item("numerocnh") = ""

            Else

                ' For a company, only cnpj is filled, using the same "Tipo" test and fallback as
                ' the cpf above.
                linha = verifica_linha_texto(TextBox1, "Nome:")
                If linha <> 0 Then
                    nome = my_trim(conteudo_linha(TextBox1, linha))

                    If verificar_texto_existe_string(nome, "Tipo") = True Then
                        regcliente.Item("cnpj") = conteudo_linha_entretexto(TextBox1.Lines(linha), "CNPJ:", "Tipo")
                    Else
                        regcliente.Item("cnpj") = ultimo_bloco(nome)
                    End If

                End If

            End If

            ' Only the local reference is released. The filled row stays in the cliente table.
            regcliente = Nothing

            'CEP
            linha = verifica_linha_texto(TextBox1, "CEP:")
            ' No check of linha here. If "CEP:" is missing, the helpers still run on whatever
            ' linha 0 yields, and the resulting text goes to the lookup.
            texto = my_trim(conteudo_linha(TextBox1, linha))
            texto = my_trim(conteudo_linha_apostexto(texto, "CEP:"))
            Dim logradouro As String = ""
            Dim bairro As String = ""
            Dim numero As String = ""
            Dim complemento As String = ""


            ' The inner Try has an empty Catch, so a failed lookup or parse leaves the address
            ' incomplete but does not make the method return False.
            Try
                DsComunicacao.completa_cep.Rows.Clear()
                ' The table is cleared first so that Rows(0) below can only be a result of this
                ' lookup.
                RotinasWeb.popular_tabela_cep(texto, 2, DsComunicacao.completa_cep)


                ' An endereco row is added only when the lookup returned at least one row. An
                ' unknown CEP therefore adds no address at all.
                If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                    Dim registro As DataRow
                    registro = DsComunicacao.completa_cep.Rows(0)
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = texto
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = registro.Item("tipologradouro")
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = registro.Item("logradouro")
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = registro.Item("bairro")
                    ' Mid keeps at most the first 40 characters of the city name.
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(registro.Item("cidade"), 1, 40)
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = registro.Item("estado")

                    ' Number and complement are read from the line just above the CEP line. That
                    ' line is upper-cased and cut between the accent-processed street name from
                    ' the lookup and "BAIRRO".
                    texto = my_trim(conteudo_linha(TextBox1, (linha) - 1))
                    texto = conteudo_linha_entretexto(UCase(texto), acentos(registro.Item("logradouro")), "BAIRRO")
                    texto = my_trim(texto)
                    ' Splits the remainder at a space. For example, "123 APTO 4" gives numero
                    ' "123", and the complement is what follows "123", trimmed to "APTO 4".
                    numero = conteudo_linha_antestexto(texto, " ", True)

                    ' If the helper finds nothing before a space, the whole remainder becomes the
                    ' number and the complement is left empty.
                    If numero = "" Then
                        numero = texto
                        complemento = ""
                    Else
                        complemento = conteudo_linha_apostexto(texto, numero)
                        complemento = my_trim(complemento)
                    End If

                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numero
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = complemento
                    registro = Nothing
                End If
            Catch ex As Exception
            End Try


            'TELEFONES
            linha = verifica_linha_texto(TextBox1, "Tel. Resid.:")
            ' Each phone label is handled the same way and gets its own tipo code: residential 1,
            ' commercial 2, mobile 3. A missing label or an empty value adds no row.
            If linha <> 0 Then
                texto = conteudo_linha_apostexto(TextBox1.Lines(linha), "Tel. Resid.:")
                texto = my_trim(texto)
                If texto <> "" Then
                    ' Keeps the part of the value that the helper accepts from the character set
                    ' of digits, space, parentheses and hyphen. If nothing passes, no row is
                    ' added.
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")
                    If texto <> "" Then
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(texto)
                    End If
                End If
            End If
            linha = verifica_linha_texto(TextBox1, "Tel. Com.:")
            If linha <> 0 Then
                texto = conteudo_linha_apostexto(TextBox1.Lines(linha), "Tel. Com.:")
                texto = my_trim(texto)
                If texto <> "" Then
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")
                    If texto <> "" Then
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(texto)
                    End If
                End If
            End If
            linha = verifica_linha_texto(TextBox1, "Tel. Cel.:")
            If linha <> 0 Then
                texto = conteudo_linha_apostexto(TextBox1.Lines(linha), "Tel. Cel.:")
                texto = my_trim(texto)
                If texto <> "" Then
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")
                    If texto <> "" Then
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(texto)
                    End If
                End If
            End If

            'EMAILS
            linha = verifica_linha_texto(TextBox1, "Email:")
            If linha <> 0 Then
                texto = conteudo_linha_apostexto(TextBox1.Lines(linha), "Email:")
                texto = my_trim(texto)
                Dim subtexto As String
                ' When the Email value is empty, the next field on the line starts with "UF:".
                ' Checking the first three characters prevents that field from being stored as an
                ' address.
                subtexto = Mid(texto, 1, 3)
                If subtexto <> "UF:" Then
                    ' Only the first space-delimited token is kept, dropping any other field that
                    ' follows on the same line.
                    texto = conteudo_linha_antestexto(texto, " ", True)
                    If my_trim(texto) <> "" Then
                        ' A token of one or two characters is rejected, so only values longer than
                        ' 2 become an internet row.
                        If Len(texto) > 2 Then
                            VariaveisPublicas.dsImportaMemoria.internet.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.internet.Rows(VariaveisPublicas.dsImportaMemoria.internet.Rows.Count - 1).Item("email") = texto
                        End If
                    End If
                End If


            End If

            ' Signals to the caller that a client was loaded. It is reached only when no exception
            ' escaped the outer Try.
            VariaveisPublicas.stImporta.confirma = True

            Return True


        Catch ex As Exception
            ' Returns False but leaves in place any rows already added to the shared dataset.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Same flow as carregar_cliente_05312, with two differences. The birth date is taken as
    ''' everything after "Nasc.:", and the street number is searched in the whole TextBox1 text
    ''' instead of the line above the CEP line.
    ''' </summary>
    Public Function carregar_cliente_05312_endosso() As Boolean

        Try
            Dim regcliente As DataRow
            Dim linha As Integer
            Dim nome As String
            Dim texto As String
            Dim data As String

            VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()
            regcliente = VariaveisPublicas.dsImportaMemoria.cliente.Rows(0)
            regcliente.Item("pessoa") = VariaveisPublicas.stImporta.pessoa
            regcliente.Item("nome") = VariaveisPublicas.stImporta.nomecliente

            If VariaveisPublicas.stImporta.pessoa = "F" Then

                linha = verifica_linha_texto(TextBox1, "Nome:")
                If linha <> 0 Then
                    nome = my_trim(conteudo_linha(TextBox1, linha))

                    If verificar_texto_existe_string(nome, "Tipo") = True Then
                        regcliente.Item("cpf") = conteudo_linha_entretexto(TextBox1.Lines(linha), "CNPJ:", "Tipo")
                    Else
                        regcliente.Item("cpf") = ultimo_bloco(nome)
                    End If

                End If

                linha = verifica_linha_texto(TextBox1, "Data Nasc.:")
                If linha <> 0 Then
                    ' There is no closing label here, so the value runs to the end of the line.
                    ' Trim is applied so that IsDate sees only the date text.
                    data = conteudo_linha_apostexto(TextBox1.Lines(linha), "Nasc.:")
                    data = Trim(data)
                    If IsDate(data) = True Then
                        regcliente.Item("nascimento") = CDate(data)
                    End If
                End If

                regcliente.Item("ecivil") = -1
                linha = verifica_linha_texto(TextBox1, "Est. Civil:")
                If linha <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, linha))
                    texto = my_trim(conteudo_linha_apostexto(texto, "Est. Civil:"))

                    If texto <> "" Then
                        Select Case UCase(texto)
                            Case "CASADO"
                                regcliente.Item("ecivil") = 2
                        End Select
                    End If
                End If

                linha = verifica_linha_texto(TextBox1, "Doc. Ident.:")
                If linha <> 0 Then
                    regcliente.Item("numerodoc") = conteudo_linha_entretexto(TextBox1.Lines(linha), "Ident.:", "Natureza")

                    texto = conteudo_linha_entretexto(TextBox1.Lines(linha), "Doc.:", "Órgão")

                    Select Case UCase(texto)
                        Case "CLASSE", "DOC.CLASSE", "DOC CLASSE", "DOCUMENTO D"
                            regcliente.Item("tipodoc") = 3
                        Case "RNE", "R.N.E."
                            regcliente.Item("tipodoc") = 2
                        Case Else
                            regcliente.Item("tipodoc") = 1
                    End Select
                    regcliente.Item("orgaodoc") = conteudo_linha_apostexto(TextBox1.Lines(linha), "Exp.:")
                End If

                linha = verifica_linha_texto(TextBox1, "Data Exp.:")
                If linha <> 0 Then
                    data = conteudo_linha_apostexto(TextBox1.Lines(linha), "Exp.:")
                    If IsDate(data) = True Then
                        regcliente.Item("emissaodoc") = data
                    End If
                    regcliente.Item("sexo") = conteudo_linha_entretexto(TextBox1.Lines(linha), "Sexo:", "Data")
                End If

                regcliente.Item("numerocnh") = ""

            Else

                linha = verifica_linha_texto(TextBox1, "Nome:")
                If linha <> 0 Then
                    nome = my_trim(conteudo_linha(TextBox1, linha))

                    If verificar_texto_existe_string(nome, "Tipo") = True Then
                        regcliente.Item("cnpj") = conteudo_linha_entretexto(TextBox1.Lines(linha), "CNPJ:", "Tipo")
                    Else
                        regcliente.Item("cnpj") = ultimo_bloco(nome)
                    End If

                End If

            End If

            regcliente = Nothing

            'CEP
            Dim logradouro As String = ""
            Dim bairro As String = ""
            Dim numero As String = ""
            Dim complemento As String = ""

            linha = verifica_linha_texto(TextBox1, "CEP:")
            texto = my_trim(conteudo_linha(TextBox1, linha))
            texto = my_trim(conteudo_linha_apostexto(texto, "CEP:"))

            Try
                DsComunicacao.completa_cep.Rows.Clear()
                RotinasWeb.popular_tabela_cep(texto, 2, DsComunicacao.completa_cep)


                If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                    Dim registro As DataRow
                    registro = DsComunicacao.completa_cep.Rows(0)
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = texto
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = registro.Item("tipologradouro")
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = registro.Item("logradouro")
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = registro.Item("bairro")
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(registro.Item("cidade"), 1, 40)
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = registro.Item("estado")

                    ' The whole text box is upper-cased before cutting, so the street name and
                    ' "BAIRRO" are matched across the full document, not just one line.
                    texto = UCase(TextBox1.Text)
                    logradouro = acentos(registro.Item("logradouro"))
                    texto = conteudo_linha_entretexto(texto, logradouro, "BAIRRO")
                    ' The cut segment can span line breaks. tira_enter is applied before the
                    ' number/complement split so that the space search works on a single line of
                    ' text.
                    texto = tira_enter(texto, False)
                    numero = conteudo_linha_antestexto(texto, " ", True)

                    If numero = "" Then
                        numero = texto
                        complemento = ""
                    Else
                        complemento = conteudo_linha_apostexto(texto, numero)
                        complemento = my_trim(complemento)
                    End If

                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numero
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = complemento
                    registro = Nothing
                End If
            Catch ex As Exception
            End Try


            'TELEFONES
            linha = verifica_linha_texto(TextBox1, "Tel. Resid.:")
            If linha <> 0 Then
                texto = conteudo_linha_apostexto(TextBox1.Lines(linha), "Tel. Resid.:")
                texto = my_trim(texto)
                If texto <> "" Then
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")
                    If texto <> "" Then
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(texto)
                    End If
                End If
            End If
            linha = verifica_linha_texto(TextBox1, "Tel. Com.:")
            If linha <> 0 Then
                texto = conteudo_linha_apostexto(TextBox1.Lines(linha), "Tel. Com.:")
                texto = my_trim(texto)
                If texto <> "" Then
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")
                    If texto <> "" Then
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(texto)
                    End If
                End If
            End If
            linha = verifica_linha_texto(TextBox1, "Tel. Cel.:")
            If linha <> 0 Then
                texto = conteudo_linha_apostexto(TextBox1.Lines(linha), "Tel. Cel.:")
                texto = my_trim(texto)
                If texto <> "" Then
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")
                    If texto <> "" Then
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(texto)
                    End If
                End If
            End If

            'EMAILS
            linha = verifica_linha_texto(TextBox1, "Email:")
            If linha <> 0 Then
                texto = conteudo_linha_apostexto(TextBox1.Lines(linha), "Email:")
                texto = my_trim(texto)
                Dim subtexto As String
                subtexto = Mid(texto, 1, 3)
                If subtexto <> "UF:" Then
                    texto = conteudo_linha_antestexto(texto, " ", True)
                    If my_trim(texto) <> "" Then
                        If Len(texto) > 2 Then
                            VariaveisPublicas.dsImportaMemoria.internet.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.internet.Rows(VariaveisPublicas.dsImportaMemoria.internet.Rows.Count - 1).Item("email") = texto
                        End If
                    End If
                End If


            End If

            VariaveisPublicas.stImporta.confirma = True

            Return True


        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds a minimal client: it fills only pessoa, nome and cpf or cnpj from the "Proponente:"
    ''' line. It adds no address, phone or email rows. It returns True even when no proponent line
    ''' is found, in which case no cliente row is added.
    ''' </summary>
    Public Function carregar_cliente_05312_endosso_SET2018() As Boolean

        Try
            Dim regcliente As DataRow
            Dim linha As Integer
            Dim texto As String
            Dim cpf As String

            'Nome:
            texto = my_trim(conteudo_linha(TextBox1, 0))
            If Not verificar_texto_existe_string(texto, "Proponente:") = True Then
                linha = verifica_linha_texto(TextBox1, "Proponente:")
                If linha <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, linha))
                Else
                    texto = ""
                End If
            End If

            If texto <> "" Then
                ' Rereads the line at linha, which is either 0 or the line the search found, and
                ' then keeps the text after "Proponente:".
                texto = my_trim(conteudo_linha(TextBox1, linha))
                texto = Trim(conteudo_linha_apostexto(texto, "Proponente:"))
                cpf = ultimo_bloco(texto)
                cpf = Trim(cpf)
                ' Only a last block of 14 or 18 characters is kept in stImporta.cpfcnpj. For
                ' example, "123.456.789-09" has 14 characters and passes. Any other length stores
                ' an empty string.
                If Len(cpf) = 14 Or Len(cpf) = 18 Then
                    VariaveisPublicas.stImporta.cpfcnpj = cpf
                Else
                    VariaveisPublicas.stImporta.cpfcnpj = ""
                End If


                ' As in the other loaders, the values go into Rows(0) of cliente after a row is
                ' added.
                VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()
                regcliente = VariaveisPublicas.dsImportaMemoria.cliente.Rows(0)
                regcliente.Item("pessoa") = VariaveisPublicas.stImporta.pessoa
                regcliente.Item("nome") = VariaveisPublicas.stImporta.nomecliente

                ' A person gets ecivil -1, an empty licence number and the cpf. Any other pessoa
                ' value stores the same string in cnpj.
                If VariaveisPublicas.stImporta.pessoa = "F" Then

                    regcliente.Item("ecivil") = -1

                    regcliente.Item("numerocnh") = ""
                    regcliente.Item("cpf") = VariaveisPublicas.stImporta.cpfcnpj

                Else

                    regcliente.Item("cnpj") = VariaveisPublicas.stImporta.cpfcnpj

                End If

                regcliente = Nothing

            End If

            ' confirma is set even when no "Proponente:" line existed and no client row was
            ' written.
            VariaveisPublicas.stImporta.confirma = True

            Return True


        Catch ex As Exception
            Return False
        End Try

    End Function


End Class
