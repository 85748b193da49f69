' Reads the pasted proposal text in TextBox1 and copies the customer's data into the in-memory
' import dataset: the customer row, one address, up to three phones and one email. Each field is
' located by finding a label line with verifica_linha_texto, then reading that line or a line at a
' fixed offset from it. The main address comes from a CEP lookup into DsComunicacao.completa_cep.
' The house number and complement are then split out of the correspondence line. The method
' returns True and sets stImporta.confirma only when every step runs without an exception.
Imports System.Security.Cryptography
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Uses the stImporta values already filled in (pessoa, nomecliente, cpfcnpj) and fills
    ''' dsImportaMemoria. Any exception outside the address block returns False, and rows already
    ''' added stay in the tables.
    ''' </summary>
    Public Function carregar_cliente_05312_web() As Boolean
        ' Conteudo completo TextBox1.Text

        Dim linha As String
        Dim bloco As String
        Dim cep As String
        Dim Fanti As Integer
        Dim numerodc As String
        Dim complementoc As String

        Try
            ' Fields are written to Rows(0), which is the row just added only when cliente starts
            ' out empty.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                ' Document, civil status and sex are read only for individuals ("F"). Any other
                ' pessoa value stores just the CNPJ.
                If stImporta.pessoa = "F" Then
                    .Item("cpf") = stImporta.cpfcnpj
                    'NaturezadoDc
                    Fanti = verifica_linha_texto(TextBox1, "Natureza Doc.:")
                    If Fanti <> 0 Then
                        linha = my_trim(conteudo_linha(TextBox1, Fanti + 2))
                        bloco = ultimo_bloco(linha)
                        ' Dates are stored only when the last block of the line parses as a date,
                        ' so a missing or garbled date leaves the column unset.
                        If IsDate(bloco) Then .Item("nascimento") = CDate(bloco)

                        linha = my_trim(conteudo_linha(TextBox1, Fanti - 2))
                        ' The document number is cut to its first 15 characters.
                        .Item("numerodoc") = Mid(linha, 1, 15)
                        linha = my_trim(conteudo_linha(TextBox1, Fanti))
                        bloco = conteudo_linha_entretexto(linha, "Doc.:", "Órgão")
                        ' The document kind between "Doc.:" and "Órgão" is matched in upper case.
                        ' Class documents map to 3, RNE spellings to 2, and anything else,
                        ' including an empty block, to 1.
                        Select Case UCase(bloco)
                            Case "CLASSE", "DOC.CLASSE", "DOC CLASSE", "DOCUMENTO D"
                                .Item("tipodoc") = 3
                            Case "RNE", "R.N.E."
                                .Item("tipodoc") = 2
                            Case Else
                                .Item("tipodoc") = 1
                        End Select
                        bloco = conteudo_linha_apostexto(linha, "Exp.:")
                        ' The issuing body is whatever follows "Exp.:", cut to 10 characters.
                        .Item("orgaodoc") = Mid(bloco, 1, 10)
                        linha = my_trim(conteudo_linha(TextBox1, Fanti + 5))
                        bloco = ultimo_bloco(linha)
                        If IsDate(bloco) Then .Item("emissaodoc") = CDate(bloco)
                    End If
                    'Estado Civil - Provisorio se tem condutor principal
                    .Item("ecivil") = -1
                    ' Civil status keeps the -1 default unless the answer two lines below this
                    ' question is exactly "SIM" after trimming.
                    Fanti = verifica_linha_texto(TextBox1, "Segurado é o principal Condutor?")
                    If Fanti <> 0 Then
                        linha = my_trim(conteudo_linha(TextBox1, Fanti + 2))
                        linha = UCase(linha)
                        If linha = "SIM" Then
                            ' The label's own line holds the value after "Estado Civil.:".
                            Fanti = verifica_linha_texto(TextBox1, "Estado Civil.:")
                            linha = conteudo_linha(TextBox1, Fanti)
                            linha = conteudo_linha_apostexto(linha, "Estado Civil.:")
                            linha = my_trim(linha)
                            linha = UCase(linha)
                            ' Only the first three letters are compared: "CASADO(A)" becomes "CAS"
                            ' and maps to 2. A prefix not listed below leaves ecivil at -1.
                            linha = Mid(linha, 1, 3)

                            Select Case linha
                                Case "SOL" ''WEB
                                    .Item("ecivil") = 1
                                Case "CAS" ''WEB
                                    .Item("ecivil") = 2
                                Case "DIV"
                                    .Item("ecivil") = 3
                                Case "DIS" ''WEB
                                    .Item("ecivil") = 4
                                Case "VIU", "VIÚ" ''WEB
                                    .Item("ecivil") = 5
                                Case "OUT" ''2023 Outro....
                                    .Item("ecivil") = 6
                                Case "UNI" ''2023 União estável...
                                    .Item("ecivil") = 7
                            End Select
                        End If
                    End If
                    'Sexo
                    Fanti = verifica_linha_texto(TextBox1, "Sexo:")
                    If Fanti <> 0 Then
                        ' The value actually kept is the one read on the next line, straight from
                        ' TextBox1.Lines at the label index.
                        linha = my_trim(conteudo_linha(TextBox1, Fanti))
                        linha = my_trim(conteudo_linha_apostexto(TextBox1.Lines(Fanti), "Sexo:"))
                        linha = UCase(linha)
                        ' Matching on the first five letters makes "MASCULINO" and "MASCULINA"
                        ' both give "MASCU". Any other value leaves sexo unset.
                        linha = Mid(linha, 1, 5)
                        If linha = "MASCU" Then
                            .Item("sexo") = "MASCULINO"
                        ElseIf linha = "FEMIN" Then
                            .Item("sexo") = "FEMININO"
                        End If
                    End If
                    .Item("numerocnh") = ""
                Else
                    ' Legal entities get only the CNPJ here, and the fields inside the If above
                    ' stay unset.
                    .Item("cnpj") = stImporta.cpfcnpj
                End If
            End With

            'Endereco principal
            Fanti = verifica_linha_texto(TextBox1, "CEP:")
            linha = my_trim(conteudo_linha(TextBox1, Fanti))
            cep = my_trim(conteudo_linha_apostexto(linha, "CEP:"))
            numerodc = ""
            complementoc = ""
            ' Address errors are swallowed by this inner Try, so a failed CEP lookup still lets
            ' the phones and email be imported.
            Try
                ' The result table is cleared first, so Rows(0) below can only come from this
                ' CEP's lookup.
                DsComunicacao.completa_cep.Rows.Clear()
                ''Chamada Web que tenta tabela local de cep ..
                popular_tabela_cep(cep, 2, DsComunicacao.completa_cep)
                ' With no lookup result, no address row is added, and number and complement are
                ' never parsed.
                If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                    With DsComunicacao.completa_cep.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()
                        ' Rows.Count - 1 always targets the address row added just above.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") =
                            Mid(.Item("cidade"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")

                        Fanti = verifica_linha_texto(TextBox1, "End. Corresp.:")
                        ''Montar o Logradouro ....
                        If Fanti <> 0 Then
                            linha = my_trim(conteudo_linha(TextBox1, Fanti))
                            ' The correspondence line is upper-cased and cut after the looked-up
                            ' street name passed through acentos. For "RUA DAS FLORES 123 APTO 4"
                            ' with street "DAS FLORES", this leaves "123 APTO 4".
                            linha = conteudo_linha_apostexto(UCase(linha), acentos(.Item("logradouro")))
                            linha = my_trim(linha)
                            ' The first token becomes the number ("123"), and the text after it
                            ' becomes the complement ("APTO 4").
                            numerodc = conteudo_linha_antestexto(linha, " ", True)
                            ' With no token found, the whole remainder is taken as the number and
                            ' the complement stays empty.
                            If numerodc = "" Then
                                numerodc = linha
                                complementoc = ""
                            Else
                                complementoc = conteudo_linha_apostexto(linha, numerodc)
                                complementoc = my_trim(complementoc)
                            End If
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numerodc
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = complementoc
                        End If

                    End With
                End If
            Catch ex As Exception

            End Try
            ''Telefone
            Fanti = verifica_linha_texto(TextBox1, "Tel. Resid.:")
            ' The residential, commercial and cell blocks share the same steps and differ only in
            ' label and tipo (1, 2, 3). A phone row is added only if text is left after both
            ' trimming and filtering.
            If Fanti <> 0 Then
                linha = conteudo_linha_apostexto(TextBox1.Lines(Fanti), "Tel. Resid.:")

                linha = my_trim(linha)
                If linha <> "" Then
                    ' The text is kept only while it holds digits, spaces, parentheses or hyphens,
                    ' so text after the number on the same line is dropped.
                    linha = conteudo_linha_enquanto_cadeia(linha, "01234567890 ()-")
                    If linha <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(linha)
                    End If
                End If
            End If

            Fanti = verifica_linha_texto(TextBox1, "Tel. Com.:")
            If Fanti <> 0 Then
                linha = conteudo_linha_apostexto(TextBox1.Lines(Fanti), "Tel. Com.:")

                linha = my_trim(linha)
                If linha <> "" Then
                    linha = conteudo_linha_enquanto_cadeia(linha, "01234567890 ()-")
                    If linha <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(linha)
                    End If
                End If
            End If

            Fanti = verifica_linha_texto(TextBox1, "Tel. Cel.:")
            If Fanti <> 0 Then
                linha = conteudo_linha_apostexto(TextBox1.Lines(Fanti), "Tel. Cel.:")

                linha = my_trim(linha)
                If linha <> "" Then
                    linha = conteudo_linha_enquanto_cadeia(linha, "01234567890 ()-")
                    If linha <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(linha)
                    End If
                End If
            End If

            Fanti = verifica_linha_texto(TextBox1, "Email:")
            If Fanti <> 0 Then
                linha = conteudo_linha_apostexto(TextBox1.Lines(Fanti), "Email:")
                linha = my_trim(linha)
                ' A value starting with "UF:" means the email was blank and the next label follows
                ' on the same line, so nothing is stored.
                If Mid(linha, 1, 3) <> "UF:" Then
                    linha = conteudo_linha_antestexto(linha, " ", True)
                    If my_trim(linha) <> "" Then
                        ' Only the first space-delimited token is kept, and it must be longer than
                        ' two characters to count as an email.
                        If Len(linha) > 2 Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = linha
                        End If
                    End If
                End If
            End If

            ' confirma is set only on this success path.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function
End Class
