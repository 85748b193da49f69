' Reads a proposal laid out as lines of text in TextBox1 and fills the in-memory tables of
' dsImportaMemoria: one cliente row, plus endereco, fones and internet rows. Fields are found by
' searching for a label line with verifica_linha_texto (0 means not found) and then reading that
' line or a neighbour at a fixed offset, so each field depends on the layout of the source text.
' The personal-data part picks one of three layouts, and the contact part picks one of three
' formats from where the CEP sits near "País de Nascimento:". The result is True, with
' stImporta.confirma set, when no exception escapes; otherwise it is False.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "cliente_05665_2021"
    Public Function carregar_cliente_05665_2021() As Boolean
        Dim I As Integer
        Try
            ' A row is added, but every field below is written to Rows(0), so the new row is the
            ' one filled only when the cliente table starts empty.
            dsImportaMemoria.cliente.Rows.Add()
            Dim ST, ST2, ST3 As String
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 is the default marital code and is kept when no text below matches SOLTEIRO
                ' (1), CASADO (2) or DIVORCIADO (3).
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then

                    ' Individual: the CPF is taken from the last block of the name line, and only
                    ' a 14-character value is accepted, the length of a punctuated CPF such as
                    ' 000.000.000-00.
                    I = verifica_linha_texto(TextBox1, "Nome do Segurado:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I))
                        ST = ultimo_bloco(ST)
                        If Len(ST) = 14 Then
                            .Item("cpf") = ST
                        Else
                            ' Fallback when the name line does not end in a 14-character value:
                            ' the last block of the line holding "CPF:".
                            I = verifica_linha_texto(TextBox1, "CPF:")
                            If I <> 0 Then
                                ST = Trim(conteudo_linha(TextBox1, I))
                                ST = ultimo_bloco(ST)
                                If Len(ST) = 14 Then
                                    .Item("cpf") = ST
                                End If
                            End If
                        End If
                    Else
                        ' With no "Nome do Segurado:" label, the CPF is read from the line right
                        ' after "Dados do Segurado".
                        I = verifica_linha_texto(TextBox1, "Dados do Segurado")
                        If I <> 0 Then
                            ST = Trim(conteudo_linha(TextBox1, I + 1))
                            ST = ultimo_bloco(ST)
                            If Len(ST) = 14 Then
                                .Item("cpf") = ST
                            End If
                        End If
                    End If


                    ' Three layouts are handled. In the first, "Est.Civil:" and "Data Nasc" share
                    ' one line. In the second, "Est.Civil:" exists without "Data Nasc" and values
                    ' sit on lines beside other labels. In the third, there is no "Est.Civil:" at
                    ' all and the undotted "Est Civil:" is used.
                    I = verifica_linha_texto(TextBox1, "Est.Civil:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I))
                        If verificar_texto_existe_string(ST, "Data Nasc") Then
                            ' Sex is the text between "Sexo:" and "Est.Civil:", and only a leading
                            ' M or F is stored. For example, "Sexo: Masculino Est.Civil:" gives
                            ' "Masculino", which stores "M".
                            ST2 = conteudo_linha_entretexto(ST, "Sexo:", "Est.Civil:")
                            ST2 = Trim(ST2)
                            If Mid(ST2, 1, 1) = "M" Or Mid(ST2, 1, 1) = "F" Then
                                .Item("sexo") = Mid(ST2, 1, 1)
                            End If
                            ST2 = Trim(conteudo_linha_apostexto(ST, "Est.Civil:"))
                            ST2 = UCase(ST2)
                            ' The checks compare fixed-length prefixes of the upper-cased text, so
                            ' "CASADO(A)" matches "CASADO" and gives 2. The three prefixes cannot
                            ' match the same text, so at most one code is set.
                            If Mid(ST2, 1, 8) = "SOLTEIRO" Then
                                .Item("ecivil") = 1
                            End If
                            If Mid(ST2, 1, 6) = "CASADO" Then
                                .Item("ecivil") = 2
                            End If
                            If Mid(ST2, 1, 10) = "DIVORCIADO" Then
                                .Item("ecivil") = 3
                            End If

                            ' The birth date is the text between "Data Nasc.:" and "Sexo", stored
                            ' only when IsDate accepts it.
                            ST2 = conteudo_linha_entretexto(ST, "Data Nasc.:", "Sexo")
                            ST2 = Trim(ST2)
                            If IsDate(ST2) Then
                                .Item("nascimento") = CDate(ST2)
                            End If
                            ' The document number is the last block of the "Tipo de Documento:"
                            ' line, kept when it is 15 characters or fewer. The issuer and issue
                            ' date come from the following line, but only if that line holds
                            ' "Expedidor:".
                            I = verifica_linha_texto(TextBox1, "Tipo de Documento:")
                            If I <> 0 Then
                                .Item("tipodoc") = 1
                                ST = conteudo_linha(TextBox1, I)
                                ST = ultimo_bloco(ST)
                                If Len(ST) <= 15 Then
                                    .Item("numerodoc") = ST
                                End If
                                ST = conteudo_linha(TextBox1, I + 1)
                                If verificar_texto_existe_string(ST, "Expedidor:") Then
                                    ST2 = conteudo_linha_entretexto(ST, "Expedidor:", "Data")
                                    ST2 = Trim(ST2)
                                    .Item("orgaodoc") = ST2
                                    ' The issue date is the last block of the "Expedidor:" line,
                                    ' so it must end that line to pass IsDate.
                                    ST2 = ultimo_bloco(ST)
                                    If IsDate(ST2) Then
                                        .Item("emissaodoc") = ST2
                                    End If
                                End If
                            End If

                        Else
                            ' In this layout, the text after "Sexo:" on the same line is what gets
                            ' matched against the marital-status prefixes.
                            I = verifica_linha_texto(TextBox1, "Sexo:")
                            If I <> 0 Then
                                ST = Trim(conteudo_linha(TextBox1, I))
                                ST = Trim(conteudo_linha_apostexto(ST, "Sexo:"))
                                ST = UCase(ST)
                                If Mid(ST, 1, 8) = "SOLTEIRO" Then
                                    .Item("ecivil") = 1
                                End If
                                If Mid(ST, 1, 6) = "CASADO" Then
                                    .Item("ecivil") = 2
                                End If
                                If Mid(ST, 1, 10) = "DIVORCIADO" Then
                                    .Item("ecivil") = 3
                                End If

                            End If

                            If I <> 0 Then
                                ST = Trim(conteudo_linha(TextBox1, I))
                                ST = bloco_da_linha(ST, 1)
                                If IsDate(ST) Then
                                    .Item("nascimento") = CDate(ST)
                                End If
                            End If

                            ' The document number is the whole line after "Compl.:", untrimmed,
                            ' and is kept only up to 15 characters.
                            I = verifica_linha_texto(TextBox1, "Compl.:")
                            If I <> 0 Then
                                .Item("tipodoc") = 1
                                ST = conteudo_linha(TextBox1, I + 1)
                                If Len(ST) <= 15 Then
                                    .Item("numerodoc") = ST
                                End If
                            End If

                            ' The line after "Bairro:" supplies the sex letter, and the line two
                            ' below supplies the issuer, which is stored without any check.
                            I = verifica_linha_texto(TextBox1, "Bairro:")
                            If I <> 0 Then
                                ST = conteudo_linha(TextBox1, I + 1)
                                If Mid(ST, 1, 1) = "M" Or Mid(ST, 1, 1) = "F" Then
                                    .Item("sexo") = Mid(ST, 1, 1)
                                End If
                                ST = conteudo_linha(TextBox1, I + 2)
                                .Item("orgaodoc") = ST
                            End If

                            ' The line after "Renda Mensal:" is stored as the issue date when
                            ' IsDate accepts it.
                            I = verifica_linha_texto(TextBox1, "Renda Mensal:")
                            If I <> 0 Then
                                ST = conteudo_linha(TextBox1, I + 1)
                                If IsDate(ST) Then
                                    .Item("emissaodoc") = ST
                                End If
                            End If

                        End If
                    Else
                        ' This layout uses the undotted labels "Est Civil:" and "Data Nasc:".
                        ' Otherwise it extracts the same fields the same way as the first layout.
                        I = verifica_linha_texto(TextBox1, "Est Civil:")
                        If I <> 0 Then
                            ST = conteudo_linha(TextBox1, I)
                            ST2 = conteudo_linha_entretexto(ST, "Sexo:", "Est Civil:")
                            ST2 = Trim(ST2)
                            If Mid(ST2, 1, 1) = "M" Or Mid(ST2, 1, 1) = "F" Then
                                .Item("sexo") = Mid(ST2, 1, 1)
                            End If
                            ST2 = Trim(conteudo_linha_apostexto(ST, "Est Civil:"))
                            ST2 = UCase(ST2)
                            If Mid(ST2, 1, 8) = "SOLTEIRO" Then
                                .Item("ecivil") = 1
                            End If
                            If Mid(ST2, 1, 6) = "CASADO" Then
                                .Item("ecivil") = 2
                            End If
                            If Mid(ST2, 1, 10) = "DIVORCIADO" Then
                                .Item("ecivil") = 3
                            End If

                            ST2 = conteudo_linha_entretexto(ST, "Data Nasc:", "Sexo")
                            ST2 = Trim(ST2)
                            If IsDate(ST2) Then
                                .Item("nascimento") = CDate(ST2)
                            End If

                            I = verifica_linha_texto(TextBox1, "Tipo de Documento:")
                            If I <> 0 Then
                                .Item("tipodoc") = 1
                                ST = conteudo_linha(TextBox1, I)
                                ST = ultimo_bloco(ST)
                                If Len(ST) <= 15 Then
                                    .Item("numerodoc") = ST
                                End If
                                ST = conteudo_linha(TextBox1, I + 1)
                                If verificar_texto_existe_string(ST, "Expedidor:") Then
                                    ST2 = conteudo_linha_entretexto(ST, "Expedidor:", "Data")
                                    ST2 = Trim(ST2)
                                    .Item("orgaodoc") = ST2
                                    ST2 = ultimo_bloco(ST)
                                    If IsDate(ST2) Then
                                        .Item("emissaodoc") = ST2
                                    End If
                                End If
                            End If
                        End If
                    End If

                Else
                    ' Company: the CNPJ is the last block of the name line, accepted only at 18
                    ' characters, the punctuated length such as 00.000.000/0000-00.
                    I = verifica_linha_texto(TextBox1, "Nome do Segurado:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I))
                        ST = ultimo_bloco(ST)
                        If Len(ST) = 18 Then
                            .Item("cnpj") = ST
                        End If
                    End If
                End If
            End With

            '' aqui entro na parte de endereco de emalis e de telefones

            ''formatos de contato (con um dos varios formatos que posso ter)
            Dim formatocontato As Integer = 1
            ST2 = ""
            ST3 = ""
            Dim ST4 As String = ""

            I = verifica_linha_texto(TextBox1, "País de Nascimento:")
            If I <> 0 Then
                ST = my_trim(conteudo_linha(TextBox1, I + 1))
                ' A 9-character line right after the label is taken as the CEP, the length of a
                ' hyphenated CEP such as 00000-000, and gives format 1.
                If Len(ST) = 9 Then
                    'neste caso achou o cep proximo a linha do pais de nascimento
                    formatocontato = 1
                    ST2 = ST
                Else
                    ST = my_trim(conteudo_linha(TextBox1, I))
                    If verificar_texto_existe_string(ST, "CEP:") Then
                        'caso o CEP esteja ao lado do pais de nascimento
                        formatocontato = 3
                        ' Format 3: the CEP is the text between "CEP:" and "País" on the label's
                        ' own line.
                        ST3 = conteudo_linha_entretexto(ST, "CEP:", "País")
                        ST2 = ST3
                    Else
                        formatocontato = 2
                        ' Format 2: the CEP follows "CEP:" three lines below the label.
                        ST = my_trim(conteudo_linha(TextBox1, I + 3))
                        ST = conteudo_linha_apostexto(ST, "CEP:")
                        ST = Trim(ST)
                        ST2 = ST
                    End If
                End If
                Dim enderecoAdicionado As Boolean = False
                ' The CEP lookup runs only for a 9-character value. Only the first row returned
                ' into completa_cep is used, and the table is cleared first so rows from an
                ' earlier lookup are not read.
                If Len(ST2) = 9 Then
                    Try
                        DsComunicacao.completa_cep.Rows.Clear()
                        popular_tabela_cep(ST2, 2, DsComunicacao.completa_cep)
                        If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                            With DsComunicacao.completa_cep.Rows(0)
                                dsImportaMemoria.endereco.Rows.Add()
                                enderecoAdicionado = True
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = ST2
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                                ' The city is cut to its first 40 characters before it is stored.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("cidade"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")
                            End With
                        End If
                    Catch ex As Exception

                    End Try
                End If

                ' Number and complement go to the last endereco row, the one just added.
                ' They are written only when an address row was added above.
                If enderecoAdicionado Then
                ' Each format reads the number and complement from its own place, and all of them
                ' write to the endereco row just added.
                Select Case formatocontato
                    Case 1
                        ' Format 1: the house number is the whole line after "E-mail:".
                        I = verifica_linha_texto(TextBox1, "E-mail:")
                        If I <> 0 Then
                            ST = Trim(conteudo_linha(TextBox1, I + 1))
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = ST
                        End If
                        ST = ""
                        ST2 = ""

                        ' The complement is stored only when the line above "Est.Civil:" equals
                        ' the line two below "Data de Expedição:". If "Banco de Maior
                        ' Relacionamento:" sits there, the line three below is used instead. When
                        ' neither label is found, both values stay "" and an empty complement is
                        ' written.
                        I = verifica_linha_texto(TextBox1, "Est.Civil:")
                        If I <> 0 Then
                            ST = Trim(conteudo_linha(TextBox1, I - 1))
                        End If
                        I = verifica_linha_texto(TextBox1, "Data de Expedição:")
                        If I <> 0 Then
                            ST2 = Trim(conteudo_linha(TextBox1, I + 2))
                            If ST2 = "Banco de Maior Relacionamento:" Then
                                ST2 = Trim(conteudo_linha(TextBox1, I + 3))
                            End If
                        End If
                        If ST = ST2 Then
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ST
                        End If
                    Case 2
                        ST = my_trim(conteudo_linha(TextBox1, I + 2))
                        ST2 = conteudo_linha_entretexto(ST, "Nº", "Compl.")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = ST2
                        ST2 = conteudo_linha_apostexto(ST, "Compl.:")
                        ST2 = Trim(ST2)
                        If ST2 <> "." Then
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ST2
                        End If

                    Case 3
                        ' Format 3 reads two lines above the "País de Nascimento:" line, taking
                        ' the number between "Nro." and "Complemento" and the complement after
                        ' "Complemento:". A "." complement is skipped.
                        ST = my_trim(conteudo_linha(TextBox1, I - 2))
                        ST2 = conteudo_linha_entretexto(ST, "Nro.", "Complemento")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = ST2
                        ST2 = conteudo_linha_apostexto(ST, "Complemento:")
                        ST2 = Trim(ST2)
                        If ST2 <> "." Then
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ST2
                        End If
                End Select
                End If
            End If


            ' Phone tipo codes follow the labels used in formats 2 and 3: 3 for a mobile, 1 for a
            ' residential phone and 6 for other phones.
            Select Case formatocontato
                Case 1
                    ' Format 1: a line after "Nr. do Documento:" that starts with "(" is cut
                    ' before "Tel" and stored as a mobile. An empty result adds no row.
                    I = verifica_linha_texto(TextBox1, "Nr. do Documento:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I + 1))
                        If Mid(ST, 1, 1) = "(" Then
                            ST = conteudo_linha_antestexto(ST, "Tel", True)
                            ST = Trim(ST)
                            If ST <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ST
                            End If
                        End If
                    End If
                    I = verifica_linha_texto(TextBox1, "País de Nascimento:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I - 2))
                        If Mid(ST, 1, 1) = "(" Then
                            ST = Trim(ST)
                            If ST <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ST
                            End If
                        End If
                    End If
                    ' A line just above "Atividade:" that starts with "(" is stored as the
                    ' other-phone entry.
                    I = verifica_linha_texto(TextBox1, "Atividade:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I - 1))
                        If Mid(ST, 1, 1) = "(" Then
                            ST = Trim(ST)
                            If ST <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ST
                            End If
                        End If
                    End If
                Case 2
                    ' Formats 2 and 3 take the text after the label on the same line and pass it
                    ' through conteudo_linha_enquanto_cadeia with the phone character set of
                    ' space, parentheses, digits and hyphen. An empty result adds no row.
                    I = verifica_linha_texto(TextBox1, "Tel.Celular:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I))
                        ST = conteudo_linha_apostexto(ST, "Tel.Celular:")
                        ST = conteudo_linha_enquanto_cadeia(ST, " ()1234567890-")
                        If ST <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ST
                        End If
                    End If
                    I = verifica_linha_texto(TextBox1, "Tel.Res.:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I))
                        ST = conteudo_linha_apostexto(ST, "Tel.Res.:")
                        ST = conteudo_linha_enquanto_cadeia(ST, " ()1234567890-")
                        If ST <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ST
                        End If
                    End If
                Case 3
                    ' Format 3 uses the longer labels "Telefone Celular:", "Telefone Residencial:"
                    ' and "Telefone Outros:", with the same tipo codes 3, 1 and 6.
                    I = verifica_linha_texto(TextBox1, "Telefone Celular:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I))
                        ST = conteudo_linha_apostexto(ST, "Telefone Celular:")
                        ST = conteudo_linha_enquanto_cadeia(ST, " ()1234567890-")
                        If ST <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ST
                        End If
                    End If
                    I = verifica_linha_texto(TextBox1, "Telefone Residencial:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I))
                        ST = conteudo_linha_apostexto(ST, "Telefone Residencial:")
                        ST = conteudo_linha_enquanto_cadeia(ST, " ()1234567890-")
                        If ST <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ST
                        End If
                    End If
                    I = verifica_linha_texto(TextBox1, "Telefone Outros:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I))
                        ST = conteudo_linha_apostexto(ST, "Telefone Outros:")
                        ST = conteudo_linha_enquanto_cadeia(ST, " ()1234567890-")
                        If ST <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ST
                        End If
                    End If
            End Select

            Select Case formatocontato
                Case 1
                    ' Format 1: the line three below "Compl.:" is stored as the e-mail only if it
                    ' contains "@".
                    I = verifica_linha_texto(TextBox1, "Compl.:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I + 3))
                        If verificar_texto_existe_string(ST, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = ST
                        End If
                    End If

                Case 2, 3

                    ' Formats 2 and 3: the first block after "E-mail:" on the same line is stored,
                    ' and only when it contains "@".
                    I = verifica_linha_texto(TextBox1, "E-mail:")
                    If I <> 0 Then
                        ST = Trim(conteudo_linha(TextBox1, I))
                        ST = conteudo_linha_apostexto(ST, "E-mail:")
                        ST = Trim(ST)
                        ST = bloco_da_linha(ST, 1)
                        If verificar_texto_existe_string(ST, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = ST
                        End If
                    End If
            End Select


            ' The confirm flag is set only on this success path.
            stImporta.confirma = True
            carregar_cliente_05665_2021 = True
        Catch ex As Exception
            ' Any exception in the parsing returns False, but rows already added to the
            ' dsImportaMemoria tables before the failure are not removed here.
            carregar_cliente_05665_2021 = False
        End Try
    End Function
#End Region

End Class
