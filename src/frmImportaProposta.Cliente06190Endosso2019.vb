' Reads a proposal's plain text from TextBox1 and fills the in-memory import dataset with the
' client's personal data, one mailing address, and phone and e-mail contacts. Each value is found
' by locating a label line and reading the line below it, or a line further down, then picking
' blocks of that line by position. Personal fields go into the single cliente row. The address
' comes from a CEP lookup merged with the number and complement taken from the text, and the
' contacts fill fones and internet. On success stImporta.confirma is set and True is returned; an
' unhandled exception returns False.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Frames
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraRichEdit.API
Imports DevExpress.XtraRichEdit.API.Native
Imports Redirector
Imports System.Dynamic
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rows already added before a failure stay in the dataset when False is returned, so the
    ''' caller sees partial data.
    ''' </summary>
    Public Function carregar_cliente_06190_endosso_2019() As Boolean

        Try


            Dim i As Integer
            Dim conteudo As String
            Dim conteudo1 As String
            Dim conteudo2 As String
            Dim linha As String
            Dim qtdlescr As Integer
            Dim telefone As String
            Dim tipotelefone As Integer
            Dim preenchimentocorreto As Boolean
            Dim pos As Integer


            '******************************
            '*** CARREGAR DADOS DO NOME ***
            '******************************
            dsImportaMemoria.cliente.Rows.Add()
            ' Row 0 is written, not the row just added, so the cliente table is expected to be
            ' empty before this call.
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 is the marital-status value kept when no rule below matches.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                ' Marital status, CPF, birth date, sex and ID document are read only for
                ' individuals; other kinds of person get only the CNPJ.
                If stImporta.pessoa = "F" Then
                    'VEIRICAR PRIMEIRO SE A PESSOA É O PROPRIO SEGURADO OU O PRINCIPAL CONDUTOR
                    i = verifica_linha_texto(TextBox1, "O principal condutor é o próprio segurado?")
                    ' Marital status is read from the proponent's own field only when the answer
                    ' line says "Sim" or "sim". Otherwise it is inferred from the driver's
                    ' relation to the insured.
                    If i <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, i + 1))
                        If verificar_texto_existe_string(conteudo, "Sim") Or verificar_texto_existe_string(conteudo, "sim") Then
                            i = verifica_linha_texto(TextBox1, "Estado civil:")
                            If i = 0 Then i = verifica_linha_texto(TextBox1, "Estado Civil:")
                            If i <> 0 Then
                                conteudo = my_trim(conteudo_linha(TextBox1, i + 1))
                                conteudo = UCase(conteudo)
                                ' All checks run in sequence, so the last match wins. For example,
                                ' "CASADO" gives 2 and "VIÚVA" gives 5.
                                If verificar_texto_existe_string(conteudo, "CASAD") Then .Item("ecivil") = 2
                                If verificar_texto_existe_string(conteudo, "SOLTEIR") Then .Item("ecivil") = 1
                                If verificar_texto_existe_string(conteudo, "DIVORCIA") Then .Item("ecivil") = 3
                                If verificar_texto_existe_string(conteudo, "DESQUITA") Then .Item("ecivil") = 4
                                If verificar_texto_existe_string(conteudo, "VIUV") Then .Item("ecivil") = 5
                                If verificar_texto_existe_string(conteudo, "VIÚV") Then .Item("ecivil") = 5
                            End If
                        Else
                            ' Two wordings of the relation question are tried. A spouse answer
                            ' ("Cônjuge" or "cônjuge", matched by "ônjuge") means the insured is
                            ' married, so the status is 2.
                            i = verifica_linha_texto(TextBox1, "relação dele com o segurado")
                            If i <> 0 Then
                                conteudo = my_trim(conteudo_linha(TextBox1, i + 1))
                                If verificar_texto_existe_string(conteudo, "ônjuge") Then .Item("ecivil") = 2
                            Else
                                i = verifica_linha_texto(TextBox1, "relação do principal condutor com o segurado")
                                If i <> 0 Then
                                    conteudo = my_trim(conteudo_linha(TextBox1, i + 1))
                                    If verificar_texto_existe_string(conteudo, "ônjuge") Then .Item("ecivil") = 2
                                End If
                            End If
                        End If
                    End If


                    i = verifica_linha_texto(TextBox1, "Proponente")
                    If i <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, i + 1))
                        conteudo = Trim(conteudo)
                        linha = ultimo_bloco(conteudo)
                        ' The last block of the line under "Proponente" is taken as a CPF only if
                        ' it starts with two digits and is 14 characters long, the formatted
                        ' length as in 123.456.789-00.
                        If IsNumeric(Mid(linha, 1, 2)) Then
                            If Len(linha) = 14 Then
                                .Item("cpf") = linha
                            End If
                        End If
                    End If
                    i = verifica_linha_texto(TextBox1, "Data Nasc")
                    If i <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, i + 1))
                        conteudo = bloco_da_linha(conteudo, 1)
                        If IsDate(conteudo) Then
                            .Item("nascimento") = CDate(conteudo)
                        End If
                    End If
                    ' Document type defaults to 1 and is set again below, before the issuing-body
                    ' line can change it.
                    .Item("tipodoc") = 1

                    i = verifica_linha_texto(TextBox1, "Sexo")
                    If i <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, i + 1))
                        conteudo = UCase(conteudo)

                        ' Only MASCULINO or FEMININO set sex. Any other text leaves the field
                        ' untouched.
                        If verificar_texto_existe_string(conteudo, "MASCULINO") Then .Item("sexo") = "M" Else If verificar_texto_existe_string(conteudo, "FEMININO") Then .Item("sexo") = "F"
                    End If
                    .Item("numerocnh") = ""
                    .Item("tipodoc") = 1
                    i = verifica_linha_texto(TextBox1, "Órgão Exp")
                    If i <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, i + 1))
                        ' Blocks 3, 4 and 5 of the line under "Órgão Exp" are the document number
                        ' (capped at 15 characters), the issuing body and the issue date. The date
                        ' is stored only when it parses.
                        .Item("orgaodoc") = bloco_da_linha(conteudo, 4)
                        .Item("numerodoc") = Mid(bloco_da_linha(conteudo, 3), 1, 15)
                        linha = bloco_da_linha(conteudo, 5)
                        If IsDate(linha) Then .Item("emissaodoc") = linha
                        ' The label line itself decides the document type: if it mentions IDENT
                        ' the type is 1, otherwise 3.
                        conteudo = my_trim(conteudo_linha(TextBox1, i))
                        If verificar_texto_existe_string(conteudo, "IDENT") Then
                            .Item("tipodoc") = 1
                        Else
                            .Item("tipodoc") = 3
                        End If
                    End If
                Else
                    i = verifica_linha_texto(TextBox1, "Proponente")
                    If i <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, i + 1))
                        conteudo = Trim(conteudo)
                        linha = ultimo_bloco(conteudo)
                        If IsNumeric(Mid(linha, 1, 2)) Then
                            ' A CNPJ is accepted at 18 characters, the formatted length as in
                            ' 12.345.678/0001-90.
                            If Len(linha) = 18 Then
                                .Item("cnpj") = linha
                            End If
                        End If

                    End If
                End If

            End With

            Dim j As Integer
            j = verifica_linha_texto(TextBox1, "Endereço de Correspondência")
            ' The CEP is the last block of the third line after the address label. It is read
            ' before the label is confirmed to exist.
            conteudo = my_trim(conteudo_linha(TextBox1, j + 3))
            Dim cep, numero, complemento As String
            cep = ultimo_bloco(conteudo)
            numero = ""
            complemento = ""
            If j <> 0 Then
            Try
                ' The lookup table is cleared so that row 0 below is the result for this CEP only.
                DsComunicacao.completa_cep.Rows.Clear()
                popular_tabela_cep(cep, 2, DsComunicacao.completa_cep)

                ' An address row is added only when the lookup returns something. An unknown CEP
                ' yields no address at all.
                If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                    With DsComunicacao.completa_cep.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cep") = cep
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                        ' The city name is cut to 40 characters.
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(.Item("cidade"), 1, 40)
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")

                        ' Number and complement are found by taking the last word of the looked-up
                        ' street and reading the text after it on the line below the label. For
                        ' example, street "Rua das Flores" and line "Rua das Flores 120 Apto 3"
                        ' give "120 Apto 3", so the number is "120" and the complement is the
                        ' rest.
                        If Trim(.Item("logradouro")) <> "" Then

                            conteudo = my_trim(conteudo_linha(TextBox1, j + 1))
                            conteudo = my_trim(conteudo)
                            linha = .Item("logradouro")
                            linha = Trim(linha)
                            linha = ultimo_bloco(linha)
                            linha = conteudo_linha_apostexto(conteudo, linha)
                            conteudo = Trim(linha)

                            numero = bloco_da_linha(linha, 1)
                            complemento = conteudo_linha_apostexto(linha, numero)
                            ' The number is limited to 10 characters and the complement to 20.
                            numero = Mid(numero, 1, 10)
                            complemento = Mid(complemento, 1, 20)
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = numero
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = complemento
                        Else
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = ""
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = ""
                        End If


                    End With
                End If
            Catch ex As Exception

            End Try
            End If
            'COMEÇA A CARREGAR OS FONES
            j = verifica_linha_texto(TextBox1, "Telefone 1")
            ' The line under "Telefone 1" holds, by block position, DDD 1, number 1, DDD 2, number
            ' 2 and the e-mail.
            If j <> 0 Then
                Dim ddd, telefone1 As String
                conteudo = my_trim(conteudo_linha(TextBox1, j + 1))
                ddd = bloco_da_linha(conteudo, 1)
                telefone1 = bloco_da_linha(conteudo, 2)

                If ddd <> "" And telefone1 <> "" Then


                    ' A number starting with 6 to 9 is stored as type 3 and any other as type 6.
                    ' For example, DDD "11" with "98765-4321" becomes "(11) 98765-4321" with type
                    ' 3, while "3456-7890" gets type 6.
                    If Mid(telefone1, 1, 1) = "9" Or Mid(telefone1, 1, 1) = "8" Or Mid(telefone1, 1, 1) = "7" Or Mid(telefone1, 1, 1) = "6" Then
                        tipotelefone = 3
                    Else
                        tipotelefone = 6
                    End If
                    telefone = "(" + ddd + ") " + telefone1

                    dsImportaMemoria.fones.Rows.Add()
                    With dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)
                        .Item("tipo") = tipotelefone
                        .Item("numero") = telefone
                    End With
                End If

                '# TELEFONE 2
                ddd = bloco_da_linha(conteudo, 3)
                telefone1 = bloco_da_linha(conteudo, 4)

                ' The second phone uses the same type rule and is skipped when either its DDD or
                ' its number block is empty.
                If ddd <> "" And telefone1 <> "" Then

                    If Mid(telefone1, 1, 1) = "9" Or Mid(telefone1, 1, 1) = "8" Or Mid(telefone1, 1, 1) = "7" Or Mid(telefone1, 1, 1) = "6" Then
                        tipotelefone = 3
                    Else
                        tipotelefone = 6
                    End If
                    telefone = "(" + ddd + ") " + telefone1

                    dsImportaMemoria.fones.Rows.Add()
                    With dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)
                        .Item("tipo") = tipotelefone
                        .Item("numero") = telefone
                    End With
                End If
                '# EMAIL 
                Dim email As String
                email = bloco_da_linha(conteudo, 5)
                If email <> "" Then
                    ' The fifth block is stored as e-mail only if it contains "@".
                    If verificar_texto_existe_string(email, "@") Then
                        dsImportaMemoria.internet.Rows.Add()

                        With dsImportaMemoria.internet.Rows(VariaveisPublicas.dsImportaMemoria.internet.Rows.Count - 1)
                            .Item("email") = email
                        End With
                    End If
                End If

            End If

            ' The confirmation flag is set only when the whole method completes without an
            ' unhandled exception.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
