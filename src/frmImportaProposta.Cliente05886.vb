' Reads a proposal pasted as plain text into TextBox1 and loads it into the in-memory dataset
' dsImportaMemoria as one client row, an optional address row, phone rows and an e-mail row. Each
' field is found by searching for a label with verifica_linha_texto, where a result of 0 means not
' found, and then reading the line above, the line below or the label's own line. Individual or
' company fields are chosen by stImporta.pessoa. The address is completed by a CEP lookup into
' DsComunicacao.completa_cep. Any uncaught exception makes the function return False, and
' stImporta.confirma is set only when every step finishes.
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_cliente_05886() As Boolean

        Try
            ' The new row is then written through Rows(0), so the cliente table should be empty on
            ' entry; otherwise the fields land on an older first row.
            dsImportaMemoria.cliente.Rows.Add()
            Dim linha_texto As Integer
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 remains only if the marital-status block further down finds no known relation
                ' or status.
                .Item("ecivil") = -1 'Por enquanto esta vindo em branco

                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then

                    linha_texto = verifica_linha_texto(TextBox1, "CPF")
                    If Not linha_texto = 0 Then
                        ' The line after the "CPF" label holds the CPF, up to the first space,
                        ' followed by the birth date. The date is stored only if IsDate accepts
                        ' the text after the space.
                        Dim cpf As String = conteudo_linha_antestexto(TextBox1.Lines(linha_texto + 1), " ", True)
                        cpf = my_trim(cpf)
                        .Item("cpf") = completa_cpfcnpj(cpf, "F")
                        cpf = conteudo_linha_apostexto(TextBox1.Lines(linha_texto + 1), " ")
                        If IsDate(cpf) Then
                            .Item("nascimento") = CDate(cpf)
                        End If
                    End If

                    'Número do Doucmento
                    linha_texto = verifica_linha_texto(TextBox1, "Nome")
                    If Not linha_texto = 0 Then
                        ' The document number sits on the line just above the "Nome" label. Text
                        ' longer than 15 characters is dropped entirely, not cut.
                        Dim numerodoc As String = conteudo_linha(TextBox1, linha_texto - 1)
                        numerodoc = my_trim(numerodoc)
                        If Len(numerodoc) <= 15 Then 'Texto que o sistema aceita
                            .Item("numerodoc") = numerodoc
                        End If
                    End If


                    linha_texto = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If Not linha_texto = 0 Then
                        ' The document type is read two lines below "PROPONENTE": "Classe" gives
                        ' 3, "R.N.E." gives 2, and any other text, including blank, gives 1.
                        Select Case conteudo_linha(TextBox1, linha_texto + 2)
                            Case "Classe"
                                .Item("tipodoc") = 3
                            Case "R.N.E."
                                .Item("tipodoc") = 2
                            Case Else
                                .Item("tipodoc") = 1
                        End Select
                    End If

                    ' linha_texto still holds the "PROPONENTE" result here, so issue date and
                    ' issuer are read only when that label was found.
                    If Not linha_texto = 0 Then
                        'Emissão
                        linha_texto = verifica_linha_texto(TextBox1, "Órgão expedidor")
                        If Not linha_texto = 0 Then
                        ' The issue date is taken from the line above "Órgão expedidor" and is
                        ' stored as text only when IsDate accepts it.
                        Dim emissao As String = conteudo_linha(TextBox1, linha_texto - 1)
                        If IsDate(emissao) Then
                            .Item("emissaodoc") = emissao
                        End If

                        'Orgão Emissor 
                        Dim orgaodoc As String = conteudo_linha(TextBox1, linha_texto + 1)
                        orgaodoc = my_trim(orgaodoc)
                        ' If the line below the label starts with "CEP", the issuer field was
                        ' empty and the next label came up instead, so nothing is stored. A
                        ' trailing "Brasileira" block is dropped and the rest is cut to 10
                        ' characters.
                        If Not Mid(orgaodoc, 1, 3) = "CEP" Then
                            If ultimo_bloco(orgaodoc) = "Brasileira" Then orgaodoc = tirar_ultimo_bloco(orgaodoc)
                            If Len(orgaodoc) > 10 Then
                                orgaodoc = Mid(orgaodoc, 1, 10)
                            End If
                            .Item("orgaodoc") = orgaodoc
                        End If
                        End If
                    End If

                    'Nuemero da CNH
                    linha_texto = verifica_linha_texto(TextBox1, "CNH")
                    If Not linha_texto = 0 Then

                        ' The CNH number comes from the line above "CNH". It is stored only if it
                        ' is numeric and the text "Trânsito + Gentil" appears anywhere in the
                        ' proposal.
                        Dim numerocnh As String = conteudo_linha(TextBox1, linha_texto - 1)
                        If IsNumeric(numerocnh) Then
                            linha_texto = verifica_linha_texto(TextBox1, "Trânsito + Gentil")
                            If Not linha_texto = 0 Then
                                .Item("numerocnh") = my_trim(numerocnh)
                            End If
                        End If
                    End If

                    'Sexo
                    linha_texto = verifica_linha_texto(TextBox1, "Sexo")
                    If Not linha_texto = 0 Then
                        ' Only the first block of the line after "Sexo" is kept.
                        Dim sexo As String = my_trim(conteudo_linha(TextBox1, linha_texto + 1))
                        sexo = bloco_da_linha(sexo, 1)
                        .Item("sexo") = sexo
                    End If

                    'Estado Civil
                    linha_texto = verifica_linha_texto(TextBox1, "RELAÇÃO DO PRINCIPAL CONDUTOR COM O SEGURADO:")
                    If Not linha_texto = 0 Then
                        ' The relation is the last block of the label's own line. "Cônjuge" gives
                        ' 2, and "próprio" falls back to the first status label found in the order
                        ' Solteiro 1, Casado 2, Separado 3, Viúvo 5.
                        Dim Relacao As String = conteudo_linha(TextBox1, linha_texto)
                        If ultimo_bloco(Relacao) = "Cônjuge" Then
                            .Item("ecivil") = 2
                        ElseIf ultimo_bloco(Relacao) = "próprio" Then
                            If Not verifica_linha_texto(TextBox1, "Solteiro(a)") = 0 Then
                                .Item("ecivil") = 1
                            ElseIf Not verifica_linha_texto(TextBox1, "Casado(a)") = 0 Then
                                .Item("ecivil") = 2
                            ElseIf Not verifica_linha_texto(TextBox1, "Separado(a)") = 0 Then
                                .Item("ecivil") = 3
                            ElseIf Not verifica_linha_texto(TextBox1, "Viúvo(a)") = 0 Then
                                .Item("ecivil") = 5
                            End If
                        End If
                    End If
                Else
                    'CNPJ
                    linha_texto = verifica_linha_texto_apartirdalinha(TextBox1, "CNPJ", 10)
                    If Not linha_texto = 0 Then
                        Dim cnpj As String = conteudo_linha_caracteres_validos(TextBox1, linha_texto + 1, "0123456789./-")
                        cnpj = my_trim(cnpj)
                        .Item("cnpj") = completa_cpfcnpj(cnpj, "J")
                    End If
                End If

            End With

            'Dados do Endereço
            '-----------------

            Dim cep As String
            Dim numeroend As String
            Dim complento As String

            Dim linha_texto2 As Integer = verifica_linha_texto(TextBox1, "CEP: Endereço Residencial")
            ' The CEP is the first 9 characters of the line after the label, such as "01234-567".
            ' That line also holds the street, number, complement and district used below.
            linha_texto2 = linha_texto2 + 1
            Dim contlinha2 As String = conteudo_linha(TextBox1, linha_texto2)
            contlinha2 = my_trim(contlinha2)
            cep = Mid(contlinha2, 1, 9)

            numeroend = ""
            complento = ""


            ' Lookup or parsing failures are swallowed here, so a bad address still lets phones
            ' and e-mail be imported.
            Try
                ' The table is cleared first so that Rows(0) is the result for this CEP alone.
                DsComunicacao.completa_cep.Rows.Clear()
                popular_tabela_cep(cep, 2, DsComunicacao.completa_cep)
                If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                    With DsComunicacao.completa_cep.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()
                        ' Count - 1 addresses the row just added, in this and every following
                        ' assignment.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                        ' The city is cut to 40 characters.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("cidade"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")
                        ' The number and complement are carved out of the original line. For
                        ' "01234-567 Rua X Nº 120 Apto 5 Centro", the text after "Nº" is "120 Apto
                        ' 5 Centro" and the number is "120". The text before the district "Centro"
                        ' is "120 Apto 5", with accents removed on both sides so the match works,
                        ' and the text after "120" becomes the complement "Apto 5".
                        contlinha2 = conteudo_linha_apostexto_2(contlinha2, "Nº", "No")
                        contlinha2 = my_trim(contlinha2)

                        numeroend = conteudo_linha_antestexto(contlinha2, " ", True)
                        contlinha2 = conteudo_linha_antestexto(acentos(contlinha2), my_trim(acentos(.Item("bairro"))), True)
                        contlinha2 = my_trim(contlinha2)

                        contlinha2 = conteudo_linha_apostexto(contlinha2, numeroend)

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numeroend
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = contlinha2

                    End With
                End If
            Catch ex As Exception

            End Try

            'Dados do Telefone
            '-----------------

            Dim telefone As String

            If stImporta.pessoa = "F" Then
                linha_texto = verifica_linha_texto(TextBox1, "Profissão")
            Else
                linha_texto = verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If

            If Not linha_texto = 0 Then

                ' Phones are on the line after "Profissão" for individuals or after "Atividade da
                ' Empresa" for companies. An out-of-range index throws to the outer Catch, which
                ' returns False but leaves rows already added.
                linha_texto = linha_texto + 1

                telefone = conteudo_linha_apostexto(TextBox1.Lines(linha_texto), "Res:")
                If Not my_trim(telefone) = "" Then
                    ' After "Res:", only a leading run of digits, spaces, parentheses and hyphens
                    ' is kept, which drops any following label. The kept text is stored as type 1.
                    telefone = conteudo_linha_enquanto_cadeia(telefone, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = telefone
                End If

                ' The same extraction is repeated for "Com:" as type 2, "Cel:" as type 3 and
                ' "FAX:" as type 5. Type 4 is never produced here.
                telefone = conteudo_linha_apostexto(TextBox1.Lines(linha_texto), "Com:")
                If Not my_trim(telefone) = "" Then
                    telefone = conteudo_linha_enquanto_cadeia(telefone, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = telefone
                End If

                telefone = conteudo_linha_apostexto(TextBox1.Lines(linha_texto), "Cel:")
                If Not my_trim(telefone) = "" Then
                    telefone = conteudo_linha_enquanto_cadeia(telefone, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = telefone
                End If

                telefone = conteudo_linha_apostexto(TextBox1.Lines(linha_texto), "FAX:")
                If Not my_trim(telefone) = "" Then
                    telefone = conteudo_linha_enquanto_cadeia(telefone, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 5
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = telefone
                End If

            End If

            'Email
            linha_texto = verifica_linha_texto(TextBox1, "E-Mail do segurado")
            If Not linha_texto = 0 Then
                ' The variable telefone is reused to hold the e-mail line.
                telefone = conteudo_linha(TextBox1, linha_texto)
                If verificar_texto_existe_string(telefone, "@") Then
                    Dim email2 As String = conteudo_linha_apostexto(telefone, "@")
                    telefone = conteudo_linha_antestexto(telefone, "@", False)
                    If Not my_trim(telefone) = "" And Not my_trim(email2) = "" Then
                        telefone = ultimo_bloco(telefone)
                        email2 = bloco_da_linha(email2, 1)
                        telefone = telefone & "@" & email2
                        If Len(telefone) > 2 Then 'Mais de dois Caracteres
                            telefone = my_trim(telefone)
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = telefone
                        End If
                    End If
                End If

            End If
            ' This flag is reached only when no exception escaped, so it marks a complete import.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
