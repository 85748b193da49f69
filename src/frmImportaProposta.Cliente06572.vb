' Reads a proposal's plain text from TextBox1 and fills the in-memory import dataset with one
' client row, an optional address row and an optional phone row. For an individual (pessoa "F") it
' takes marital status, birth date and sex from lines near a "Condutor :" line, then CPF and RG
' from labelled lines; any other pessoa gets only a CNPJ. The address is completed through a CEP
' lookup into DsComunicacao.completa_cep, and the number and complement come from the text two
' lines above the CEP line. stImporta must already hold pessoa and nomecliente; success sets
' stImporta.confirma and returns True.
Imports DevExpress.XtraEditors
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes to client row 0 right after adding a row, so it expects the client table to start
    ''' empty; a second call without clearing it would keep filling the first row.
    ''' </summary>
    Public Function carregar_cliente_06572() As Boolean
        Try

            ' cliente
            dsImportaMemoria.cliente.Rows.Add()
            Dim ii As Integer
            Dim bloco_texto As String
            Dim bloco_texto_1 As String
            Dim bloco_texto_2 As String
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 is the default for unknown marital status and is overwritten only when the
                ' text starts with "Solteiro" (1) or "Casado" (2).
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    ' Matches on the first 20 characters of the client name, so a long name still
                    ' finds its line; a result of 0 is treated as not found throughout.
                    ii = verifica_linha_texto_ucase(TextBox1, "Condutor : " & Mid(stImporta.nomecliente, 1, 20))
                    Dim ajuste_linha As Integer
                    If ii <> 0 Then
                        ajuste_linha = 0
                        ' data de nasc - estado civil
                        bloco_texto = my_trim(conteudo_linha(TextBox1, ii + 1))
                        If verificar_texto_existe_string(bloco_texto, "Faixa Etaria") Then
                            ajuste_linha = 0
                        Else
                            ajuste_linha = 2
                        End If
                        bloco_texto = my_trim(conteudo_linha(TextBox1, ii + 3 + ajuste_linha))
                        bloco_texto = my_trim(conteudo_linha_apostexto(bloco_texto, "Estado Civil :"))
                        If Mid(bloco_texto, 1, 8) = "Solteiro" Then .Item("ecivil") = 1
                        If Mid(bloco_texto, 1, 6) = "Casado" Then .Item("ecivil") = 2
                        ' data de nasc
                        bloco_texto = my_trim(conteudo_linha(TextBox1, ii + ajuste_linha))
                        bloco_texto = my_trim(conteudo_linha_apostexto(bloco_texto, "Data de Nasc.:"))
                        ' The birth date is stored only when IsDate accepts the text; otherwise
                        ' the column is left untouched.
                        If IsDate(bloco_texto) Then
                            .Item("nascimento") = CDate(bloco_texto)

                        End If
                        'sexo
                        bloco_texto = my_trim(conteudo_linha(TextBox1, ii + 2 + ajuste_linha))
                        bloco_texto = my_trim(conteudo_linha_apostexto(bloco_texto, "Sexo :"))
                        ' Only the first character of the sex text is kept.
                        .Item("sexo") = Mid(bloco_texto, 1, 1)
                    End If
                    ' cpf
                    ii = verifica_linha_texto(TextBox1, "CPF :")
                    If ii <> 0 Then
                        bloco_texto = my_trim(conteudo_linha(TextBox1, ii))
                        bloco_texto = my_trim(conteudo_linha_apostexto(bloco_texto, "CPF :"))
                        If bloco_texto <> "" Then
                            ' Only a 14-character value is accepted. It is rebuilt from characters
                            ' 1–11, a dash and characters 13–14, so "123.456.789-01" is stored as
                            ' "123.456.789-01".
                            If Len(bloco_texto) = 14 Then
                                .Item("cpf") = Mid(bloco_texto, 1, 11) & "-" & Mid(bloco_texto, 13, 2)
                            End If
                        Else
                            ' When the label ends its line, the value is looked for on the
                            ' following line under the same length rule.
                            bloco_texto = my_trim(conteudo_linha(TextBox1, ii + 1))
                            If bloco_texto <> "" Then
                                If Len(bloco_texto) = 14 Then
                                    .Item("cpf") = Mid(bloco_texto, 1, 11) & "-" & Mid(bloco_texto, 13, 2)
                                End If
                            End If
                        End If
                    End If
                    ' rg
                    ii = verifica_linha_texto(TextBox1, "RG :")
                    If ii <> 0 Then
                        bloco_texto = my_trim(conteudo_linha(TextBox1, ii))
                        bloco_texto_1 = my_trim(conteudo_linha_apostexto(bloco_texto, "RG :"))
                        bloco_texto_1 = bloco_da_linha(bloco_texto_1, 1)
                        ' A trailing period is dropped, so "1234567." becomes "1234567".
                        If Len(bloco_texto_1) > 0 AndAlso Mid(bloco_texto_1, Len(bloco_texto_1), 1) = "." Then
                            bloco_texto_1 = Mid(bloco_texto_1, 1, Len(bloco_texto_1) - 1)
                        End If
                        .Item("tipodoc") = 1
                        ' tipodoc is set even when the number is longer than 15 characters and is
                        ' therefore not stored.
                        If Len(bloco_texto_1) <= 15 Then
                            .Item("numerodoc") = bloco_texto_1
                        End If
                        ' The issuing body is the text between "Emissor:" and "Emissão" on the
                        ' same RG line.
                        bloco_texto_1 = my_trim(conteudo_linha_entretexto(bloco_texto, "Emissor:", "Emissão"))
                        .Item("orgaodoc") = bloco_texto_1
                        bloco_texto_1 = my_trim(conteudo_linha_apostexto(bloco_texto, "Emissão do R.G. :"))
                        ' The issue date text is reduced by conteudo_linha_enquanto_cadeia using
                        ' digits and "/" before IsDate checks it.
                        bloco_texto_1 = conteudo_linha_enquanto_cadeia(bloco_texto_1, "0123456789/")
                        If IsDate(bloco_texto_1) Then
                            .Item("emissaodoc") = bloco_texto_1
                        End If
                    End If
                    ' For individuals, numerocnh is always set to an empty string.
                    .Item("numerocnh") = ""
                Else
                    ' cnpj
                    ii = verifica_linha_texto(TextBox1, "CNPJ :")
                    If ii <> 0 Then
                        bloco_texto = my_trim(conteudo_linha(TextBox1, ii))
                        bloco_texto = my_trim(conteudo_linha_apostexto(bloco_texto, "CNPJ :"))
                        If bloco_texto <> "" Then
                            ' Only an 18-character value is kept, which is the length of a CNPJ
                            ' with its punctuation. The same rule applies to the next-line
                            ' fallback.
                            If Len(bloco_texto) = 18 Then
                                .Item("cnpj") = bloco_texto
                            End If
                        Else
                            bloco_texto = my_trim(conteudo_linha(TextBox1, ii + 1))
                            If bloco_texto <> "" Then
                                If Len(bloco_texto) = 18 Then
                                    .Item("cnpj") = bloco_texto
                                End If
                            End If
                        End If
                    End If
                End If
            End With

            ' endereco


            ' cep
            Dim NROLINHA As Integer
            NROLINHA = verifica_linha_texto(TextBox1, "CEP :")
            If NROLINHA <> 0 Then
                bloco_texto = my_trim(conteudo_linha(TextBox1, NROLINHA))
                bloco_texto = my_trim(conteudo_linha_apostexto(bloco_texto, "CEP :"))
                bloco_texto = conteudo_linha_enquanto_cadeia(bloco_texto, "0123456789-")
                ' The CEP must be exactly 9 characters after filtering, as in "12345-678"; any
                ' other length skips the address entirely.
                If Len(bloco_texto) = 9 Then
                    Dim NRO_CEP As String = bloco_texto
                    Dim logradouro As String = ""
                    Dim complemento As String = ""
                    ' Failures during lookup or filling are swallowed so that the phone and
                    ' confirmation steps still run. An address row added before the failure stays
                    ' partly filled.
                    Try
                        ' Clearing first ensures that Rows(0) below comes from this lookup and not
                        ' an earlier one.
                        DsComunicacao.completa_cep.Rows.Clear()
                        popular_tabela_cep(NRO_CEP, 2, DsComunicacao.completa_cep)
                        If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                            With DsComunicacao.completa_cep.Rows(0)
                                ' Each write below targets the last endereco row, which is the one
                                ' just added.
                                dsImportaMemoria.endereco.Rows.Add()
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = NRO_CEP
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                                ' The city is cut to 40 characters.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("cidade"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")

                                ' numero
                                ' pego o texto antes desta linha do cep e uso a virgula como separador
                                bloco_texto = my_trim(conteudo_linha(TextBox1, NROLINHA - 2))
                                ' The text after the comma on the line two above the CEP line
                                ' holds the number and complement. For "Rua X, 120 / Apto 3
                                ' Telefone : ..." this gives numero "120" and complemento "Apto
                                ' 3". Without a slash, the complement is empty and the number ends
                                ' before "Telefone".
                                bloco_texto = my_trim(conteudo_linha_apostexto(bloco_texto, ","))
                                If verificar_texto_existe_string(bloco_texto, "/") Then
                                    bloco_texto_1 = my_trim(conteudo_linha_antestexto(bloco_texto, "/", False))
                                    bloco_texto_2 = my_trim(conteudo_linha_entretexto(bloco_texto, "/", "Telefone"))

                                Else
                                    bloco_texto_1 = my_trim(conteudo_linha_antestexto(bloco_texto, "Telefone", False))
                                    bloco_texto_2 = ""
                                End If
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = bloco_texto_1
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = bloco_texto_2

                            End With
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If

            ' telefones


            ' primeiro fone
            NROLINHA = verifica_linha_texto(TextBox1, "Telefone :")
            ' Only the first line containing "Telefone :" is used, and the whole text after the
            ' label is stored as the number.
            If NROLINHA <> 0 Then
                bloco_texto = my_trim(conteudo_linha(TextBox1, NROLINHA))
                bloco_texto = my_trim(conteudo_linha_apostexto(bloco_texto, "Telefone :"))
                If my_trim(bloco_texto) <> "" Then
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = bloco_texto
                End If
            End If

            ' The import is marked as confirmed only after every step above has run without an
            ' unhandled exception.
            stImporta.confirma = True

            Return True

        Catch ex As Exception
            ' Rows already added before the failure stay in the dataset, and confirma is left
            ' unchanged.
            Return False
        End Try
    End Function


End Class
