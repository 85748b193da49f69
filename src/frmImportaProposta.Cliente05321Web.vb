' Parses the proposal text in TextBox1 into the in-memory import dataset, filling one client row
' plus address, phone and e-mail rows. Each field is found by searching for a header line and then
' reading lines at fixed offsets below it, so the code depends on the line layout of the pasted
' text. stImporta.pessoa chooses between individual parsing (CPF, sex, birth date, ID document,
' CNH) and company parsing (CNPJ). The CEP lookup through popular_tabela_cep supplies street,
' district, city and state, and the district name is then used to cut the complement out of a
' later line. Success is signalled both by the return value and by stImporta.confirma.
Imports DevExpress.Utils.Extensions

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True and sets stImporta.confirma only when every step finishes. Any exception
    ''' outside the address block lands in the empty outer Catch, which returns the Boolean default
    ''' False, and rows already added to dsImportaMemoria stay in place.
    ''' </summary>
    Public Function carregar_cliente_05321_web() As Boolean
        Try
            ' cpft holds the line number returned by verifica_linha_texto, and 0 is treated
            ' throughout as header not found.
            Dim cpft As Integer
            Dim cdado As String
            Dim funcional As String
            ' Set when the PROPONENTE block uses the accented "Física" layout, which sits one line
            ' lower, so the document line is then read one line further down as well.
            Dim inativo As Boolean = False
            ' A new row is added but row 0 is edited, so the cliente table is expected to be empty
            ' on entry; otherwise the first existing row is overwritten and the new row stays
            ' blank.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 stays as the marital status when none of the checks below matches.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    ' Marital status is read from its own line only when the main driver is the
                    ' insured ("próprio"); otherwise a spouse driver implies married.
                    cpft = verifica_linha_texto(TextBox1, "Relação do Principal Condutor com o segurado:")
                    If cpft <> 0 Then
                        cdado = conteudo_linha(TextBox1, cpft)
                        If verificar_texto_existe_string(cdado, "próprio") Then
                            cpft = verifica_linha_texto(TextBox1, "Estado civil")
                            If cpft <> 0 Then
                                cdado = conteudo_linha(TextBox1, cpft)
                                ' The first letter is left off each search word so that "Casado"
                                ' and "casado" both match. The codes are solteiro 1, casado 2,
                                ' divorciado 3, desquitado 4 and viúvo 5.
                                If verificar_texto_existe_string(cdado, "asado") Then
                                    .Item("ecivil") = 2
                                Else
                                    If verificar_texto_existe_string(cdado, "olteiro") Then
                                        .Item("ecivil") = 1
                                    Else
                                        If verificar_texto_existe_string(cdado, "iúvo") Then
                                            .Item("ecivil") = 5
                                        Else
                                            If verificar_texto_existe_string(cdado, "ivorciado") Then
                                                .Item("ecivil") = 3
                                            Else
                                                If verificar_texto_existe_string(cdado, "isquitado") Then
                                                    .Item("ecivil") = 4
                                                End If
                                            End If
                                        End If
                                    End If

                                End If

                            End If
                        Else
                            ' A driver described as the spouse ("ônjuge") is taken to mean the
                            ' insured is married, code 2.
                            If verificar_texto_existe_string(cdado, "ônjuge") Then
                                .Item("ecivil") = 2
                            End If
                        End If


                    End If

                    cpft = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If cpft <> 0 Then
                        ' cdado keeps the whole line for the sex and birth date search, while
                        ' funcional is cut down to the CPF.
                        cdado = my_trim(conteudo_linha(TextBox1, cpft + 2))
                        funcional = my_trim(conteudo_linha(TextBox1, cpft + 2))
                        ' In the unaccented "Fisica" layout the CPF is on line header+2. Otherwise
                        ' the accented "Física" layout is read from header+3, and inativo records
                        ' the one-line shift.
                        If verificar_texto_existe_string(funcional, "Fisica") Then
                            funcional = my_trim(conteudo_linha_apostexto(funcional, "Fisica"))
                        Else
                            funcional = my_trim(conteudo_linha(TextBox1, cpft + 3))
                            cdado = funcional
                            funcional = my_trim(conteudo_linha_apostexto(funcional, "Física"))
                            inativo = True
                        End If
                        ' Keeps only the leading run of digits, dots and hyphens, so any text
                        ' after the CPF is dropped before completa_cpfcnpj receives it.
                        funcional = conteudo_linha_enquanto_cadeia(funcional, "1234567890.-")
                        .Item("cpf") = completa_cpfcnpj(funcional, "F")
                        ' Any line without "Masculino" is recorded as Feminino, even when the sex
                        ' word is missing. The birth date is the run of digits and slashes after
                        ' the sex word, e.g. "Masculino dd/mm/yyyy Casado" gives "dd/mm/yyyy",
                        ' which is stored only if IsDate accepts it.
                        If verificar_texto_existe_string(cdado, "Masculino") Then
                            .Item("sexo") = "Masculino"
                            funcional = my_trim(conteudo_linha_apostexto(cdado, "Masculino"))
                            funcional = conteudo_linha_enquanto_cadeia(funcional, "0123456789/")
                            If IsDate(funcional) Then
                                .Item("nascimento") = CDate(funcional)
                            End If
                        Else
                            .Item("sexo") = "Feminino"
                            funcional = my_trim(conteudo_linha_apostexto(cdado, "Feminino"))
                            funcional = conteudo_linha_enquanto_cadeia(funcional, "0123456789/")
                            If IsDate(funcional) Then
                                .Item("nascimento") = CDate(funcional)
                            End If
                        End If
                        ' The identity document line is header+4, or header+5 when the layout is
                        ' shifted by one line.
                        If inativo Then
                            cdado = my_trim(conteudo_linha(TextBox1, cpft + 5))
                        Else
                            cdado = my_trim(conteudo_linha(TextBox1, cpft + 4))
                        End If

                        ' A line starting with "Pessoa" is the person-type line rather than a
                        ' document line, so no document data is taken. Block 1 is the number
                        ' (dropped if over 15 characters), block 2 the type, block 3 the issuer
                        ' cut to 10 characters, and block 4 the issue date, kept only if it
                        ' parses.
                        If Mid(cdado, 1, 6) <> "Pessoa" Then
                            funcional = bloco_da_linha(cdado, 1)
                            If Len(funcional) <= 15 Then
                                .Item("numerodoc") = funcional
                            End If
                            funcional = bloco_da_linha(cdado, 2)
                            ' "Classe" maps to type 3, "R.N.E." to 2, and anything else to 1.
                            Select Case funcional
                                Case "Classe"
                                    .Item("tipodoc") = 3
                                Case "R.N.E."
                                    .Item("tipodoc") = 2
                                Case Else
                                    .Item("tipodoc") = 1
                            End Select
                            funcional = bloco_da_linha(cdado, 3)
                            If Len(funcional) > 10 Then
                                funcional = Mid(funcional, 1, 10)
                            End If
                            .Item("orgaodoc") = funcional
                            funcional = bloco_da_linha(cdado, 4)
                            If IsDate(funcional) Then
                                .Item("emissaodoc") = funcional
                            End If
                        End If

                    End If

                    cpft = verifica_linha_texto(TextBox1, "CNH Principal Condutor")
                    If cpft <> 0 Then
                        cdado = my_trim(conteudo_linha(TextBox1, cpft + 1))
                        ' A line starting with "Casco" or "Benef" is the next section heading,
                        ' meaning no CNH number was printed; otherwise the number is cut to 20
                        ' characters.
                        If Mid(cdado, 1, 5) <> "Casco" And Mid(cdado, 1, 5) <> "Benef" Then
                            If Len(cdado) > 20 Then
                                cdado = Mid(cdado, 1, 20)
                            End If
                            .Item("numerocnh") = my_trim(cdado)
                        End If

                    End If

                Else

                    cpft = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If cpft <> 0 Then
                        funcional = my_trim(conteudo_linha(TextBox1, cpft + 2))
                        ' The company type may sit on header+2 or header+3, and the spellings with
                        ' and without accent are both accepted; when neither line has it, no CNPJ
                        ' is stored.
                        If verificar_texto_existe_string(funcional, "Juridica") = False And verificar_texto_existe_string(funcional, "Jurídica") = False Then
                            funcional = my_trim(conteudo_linha(TextBox1, cpft + 3))
                        End If
                        If verificar_texto_existe_string(funcional, "Juridica") Or verificar_texto_existe_string(funcional, "Jurídica") Then
                            If verificar_texto_existe_string(funcional, "Juridica") Then
                                funcional = my_trim(conteudo_linha_apostexto(funcional, "Juridica"))
                            Else
                                funcional = my_trim(conteudo_linha_apostexto(funcional, "Jurídica"))
                            End If
                            ' The slash is among the allowed characters because the CNPJ format
                            ' contains one.
                            funcional = conteudo_linha_enquanto_cadeia(funcional, "1234567890.-/")
                            .Item("cnpj") = completa_cpfcnpj(funcional, "J")

                        End If
                    End If

                End If


            End With

            '================ APTO A IMPORTAR OS DADOS DO ENDEREO=======
            cpft = verifica_linha_texto(TextBox1, "CEP: Endereço Residencial")
            ' Both headers put the data line two lines below, so the offset is added once, after
            ' either search; the second header is only a fallback.
            If cpft = 0 Then
                cpft = verifica_linha_texto(TextBox1, "CEP: Complemento Bairro")
            End If
            cpft = cpft + 2 '========================= garante o MESMO formato
            cdado = my_trim(conteudo_linha(TextBox1, cpft))
            ' The CEP is read as its first 9 characters, the 8 digits plus hyphen (as in
            ' "12345-678"). Without either header (cpft is then 2) no CEP is read.
            Dim cep As String = IIf(cpft > 2, Mid(cdado, 1, 9), "")
            Dim numero As String = ""
            Dim complemento As String = ""
            ' This inner Try swallows any error in the CEP lookup or address parsing, so a bad
            ' address leaves no address row but phones and e-mail are still read.
            Try
                ' The lookup table is cleared first so that row 0 below always comes from this CEP
                ' lookup.
                DsComunicacao.completa_cep.Rows.Clear()
                popular_tabela_cep(cep, 2, DsComunicacao.completa_cep)
                ' Rows.Count is used as a Boolean, so any nonzero count goes ahead; with no match,
                ' no address row is added at all.
                If DsComunicacao.completa_cep.Rows.Count Then
                    With DsComunicacao.completa_cep.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                        ' The city is cut to its first 40 characters.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("cidade"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")
                        ' The house number is taken as the text following "Nº" or "No" on the CEP
                        ' line.
                        cdado = conteudo_linha_apostexto_2(cdado, "Nº", "No")
                        cdado = my_trim(cdado)
                        numero = cdado
                        ' The complement comes from the line two below the CEP line and is cut
                        ' just before the district name. Only the district's first 10 characters
                        ' are used when it is that long, so a district that ends differently on
                        ' that line still matches. acentos is applied to both sides so they are
                        ' compared in the same form.
                        cdado = my_trim(conteudo_linha(TextBox1, cpft + 2))
                        If Len(.Item("bairro")) >= 10 Then
                            cdado = conteudo_linha_antestexto(acentos(cdado), Mid(my_trim(acentos(CType(.Item("bairro"), String))), 1, 10), True)
                        Else
                            cdado = conteudo_linha_antestexto(acentos(cdado), my_trim(acentos(CType(.Item("bairro"), String))), True)
                        End If
                        cdado = my_trim(cdado)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numero
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = cdado
                    End With
                End If
            Catch ex As Exception
            End Try


            Dim t3 As String = ""
            '============= tipo de fones=====================
            If stImporta.pessoa = "F" Then
                ' Phones are on the third line below the profession header (individual) or the
                ' company-activity header (company).
                cpft = verifica_linha_texto(TextBox1, "Profissão")
            Else
                cpft = verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If
            If cpft <> 0 Then
                cpft = cpft + 3
                cdado = my_trim(conteudo_linha(TextBox1, cpft))
                ' Each pass takes a 4-character label, the run of phone characters after it, and
                ' then a "/" separator. For "RES: (11) 1234-5678 / CEL: (11) 91234-5678", the
                ' first pass stores "(11) 1234-5678 " as tipo 1 and leaves "/ CEL: ...". The code
                ' then skips past the slash, and the second pass stores the mobile as tipo 2 and
                ' exits with nothing left.
                Do While 1 = 1
                    t3 = Mid(cdado, 1, 4)

                    cdado = my_trim(conteudo_linha_apostexto(cdado, t3))
                    ' The number keeps trailing spaces, since space is in the allowed set and no
                    ' trim is applied before storing.
                    funcional = conteudo_linha_enquanto_cadeia(cdado, "01234567890 ()-")
                    cdado = my_trim(conteudo_linha_apostexto(cdado, funcional))
                    ' Labels map RES to 1, CEL to 2, COM to 3 and FAX to 5; any other label is
                    ' skipped without a row.
                    Select Case t3
                        Case "RES:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = CType(funcional, String)
                        Case "CEL:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = CType(funcional, String)
                        Case "COM:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = CType(funcional, String)
                        Case "FAX:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 5
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = CType(funcional, String)
                    End Select


                    ' The loop ends once 10 or fewer characters remain, too short for another
                    ' label and number.
                    If Len(cdado) <= 10 Then
                        Exit Do
                    End If

                    cdado = my_trim(conteudo_linha_apostexto(cdado, "/"))

                Loop
            End If
            '============ E MAIL ==========================
            cpft = verifica_linha_texto(TextBox1, "Email do segurado:")
            If cpft <> 0 Then
                ' The e-mail is on the fourth line below its header, and lines of 10 characters or
                ' fewer are ignored. The first three characters are dropped before storing, which
                ' needs more than two characters left.
                cpft = cpft + 4
                cdado = my_trim(conteudo_linha(TextBox1, cpft))
                If Len(cdado) > 10 Then
                    cdado = Mid(cdado, 4, Len(cdado) - 3)
                    If Len(cdado) > 2 Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = cdado
                    End If
                End If
            End If
            stImporta.confirma = True
            Return True
        Catch ex As Exception

        End Try
    End Function

End Class
'====================================== Fim do arquivo Sistema Flex (frmimporta-proposta_modulo)
