' Reads a client proposal held as text in TextBox1 and loads it into the in-memory import dataset:
' client data, an optional address row, and phone and e-mail rows. Fields are found by searching
' for a label line and then reading lines at fixed offsets from it. For a person of type "F" the
' personal and document data are read from the text; any other type only gets the CNPJ from
' stImporta. The address comes from a postal-code lookup into DsComunicacao.completa_cep, and the
' house number and complement are then cut from the street line.
Imports Google.Apis.Drive.v3.Data

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_cliente_05312_2018() As Boolean
        Try

            dsImportaMemoria.cliente.Rows.Add()
            ' The fields are written to row 0, so they land in the row just added only when the
            ' cliente table was empty beforehand.
            With dsImportaMemoria.cliente.Rows(0)
                .Item("pessoa") = VariaveisPublicas.stImporta.pessoa
                .Item("nome") = VariaveisPublicas.stImporta.nomecliente
                If VariaveisPublicas.stImporta.pessoa = "F" Then
                    .Item("cpf") = VariaveisPublicas.stImporta.cpfcnpj
                    Dim n As Integer
                    Dim ls As String

                    ' Every label search treats a result of 0 as "label not found" and skips that
                    ' whole block.
                    n = verifica_linha_texto(TextBox1, "Data de Nascimento:")
                    If n <> 0 Then
                        ls = conteudo_linha(TextBox1, n)
                        ' The birth date is the last block of the label line, and it is stored
                        ' only if IsDate accepts it.
                        ls = ultimo_bloco(ls)
                        If IsDate(ls) Then .Item("nascimento") = CDate(ls)
                        ' The line just above the birth-date label sets the document type: class
                        ' documents give 3, "RNE" or "R.N.E." gives 2, and anything else,
                        ' including an empty line, gives 1.
                        ls = conteudo_linha(TextBox1, n - 1)
                        ls = Trim(UCase(ls))
                        Select Case UCase(ls)
                            Case "CLASSE", "DOC.CLASSE", "DOC CLASSE", "DOCUMENTO D"
                                .Item("tipodoc") = 3
                            Case "RNE", "R.N.E."
                                .Item("tipodoc") = 2
                            Case Else
                                .Item("tipodoc") = 1
                        End Select
                    End If

                    ' The issue date is on the line after this label, and the document number is
                    ' four lines after it, cut to 15 characters.
                    n = verifica_linha_texto(TextBox1, "Doc. Ident.: Natureza do Doc.:")
                    If n <> 0 Then
                        ls = conteudo_linha(TextBox1, n + 1)
                        ls = Trim(ls)
                        If IsDate(ls) Then .Item("emissaodoc") = CDate(ls)

                        ls = conteudo_linha(TextBox1, n + 4)
                        ls = Trim(ls)
                        .Item("numerodoc") = Mid(ls, 1, 15)
                    End If

                    n = verifica_linha_texto_segunda(TextBox1, "Cidade / UF:")
                    If n <> 0 Then
                        ls = conteudo_linha(TextBox1, n + 1)
                        ls = Trim(UCase(ls))
                        ' Only the first five letters are compared, so "Masculino" and "MASCULINO
                        ' F" both give "MASCU". Any other text leaves sexo unset.
                        ls = Mid(ls, 1, 5)
                        If ls = "MASCU" Then
                            .Item("sexo") = "MASCULINO"
                        Else
                            If ls = "FEMIN" Then .Item("sexo") = "FEMININO"
                        End If
                        ls = conteudo_linha(TextBox1, n + 2)
                        ls = Trim(ls)
                        .Item("orgaodoc") = Mid(ls, 1, 10)
                    End If

                    ' The value -1 stays when the label is missing or the text matches no known
                    ' status.
                    .Item("ecivil") = -1
                    n = verifica_linha_texto(TextBox1, "Estado Civil:")
                    If n <> 0 Then
                        ' The status is read five lines below the label. Its first three
                        ' upper-case letters pick the code, e.g. "casada" → "CAS" → 2. Both "VIU"
                        ' and "VIÚ" are accepted, so accented and unaccented text map to 5.
                        ls = my_trim(conteudo_linha(TextBox1, n + 5))
                        ls = UCase(ls)
                        ls = Mid(ls, 1, 3)
                        Select Case ls
                            Case "SOL"
                                .Item("ecivil") = 1
                            Case "CAS"
                                .Item("ecivil") = 2
                            Case "DIV"
                                .Item("ecivil") = 3
                            Case "DIS"
                                .Item("ecivil") = 4
                            Case "VIU", "VIÚ"
                                .Item("ecivil") = 5
                            Case "OUT"
                                .Item("ecivil") = 6
                            Case "UNI"
                                .Item("ecivil") = 7
                        End Select
                    End If

                    .Item("numerocnh") = ""

                Else
                    .Item("cnpj") = VariaveisPublicas.stImporta.cpfcnpj
                End If

            End With

            Dim cepp As String
            Dim num As String
            Dim compl As String
            Dim ls2 As String
            Dim n2 As Integer

            cepp = ""
            num = ""
            compl = ""

            ' The line after "Cidade / UF:" counts as a postal code only when it is exactly 9
            ' characters long after trimming, as in the "NNNNN-NNN" form.
            n2 = verifica_linha_texto(TextBox1, "Cidade / UF:")
            If n2 <> 0 Then
                ls2 = conteudo_linha(TextBox1, n2 + 1)
                ls2 = my_trim(ls2)
                If Len(ls2) = 9 Then cepp = ls2
            End If
            If cepp <> "" Then
                ' Errors in the lookup are swallowed here, so a failed address step still lets the
                ' function return True with client data only.
                Try

                    DsComunicacao.completa_cep.Rows.Clear()
                    popular_tabela_cep(cepp, 2, DsComunicacao.completa_cep)
                    ' When the lookup returns no rows, no address row is added at all.
                    If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                        With DsComunicacao.completa_cep.Rows(0)

                            dsImportaMemoria.endereco.Rows.Add()
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = cepp
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                            ' The city name is cut to 40 characters.
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(.Item("cidade"), 1, 40)
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")
                            n2 = verifica_linha_texto(TextBox1, "Órgão Exp.:")
                            If n2 <> 0 Then
                                ls2 = conteudo_linha(TextBox1, n2 + 1)
                                ls2 = my_trim(ls2)
                                ' The street line after "Órgão Exp.:" is upper-cased, and only the
                                ' text after the looked-up logradouro is kept. The logradouro is
                                ' first run through acentos so it matches the text. For example,
                                ' "RUA X 120 APTO 3" leaves "120 APTO 3".
                                ls2 = conteudo_linha_apostexto(UCase(ls2), acentos(.Item("logradouro")))
                                ls2 = my_trim(ls2)
                                num = conteudo_linha_antestexto(ls2, " ", True)
                                ' When no text comes before a space, the whole remainder becomes
                                ' the number and the complement is left empty. Otherwise, in the
                                ' example, the number is "120" and the complement is "APTO 3".
                                If num = "" Then
                                    num = ls2
                                    compl = ""
                                Else
                                    compl = conteudo_linha_apostexto(ls2, num)
                                    compl = my_trim(compl)
                                End If
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = num
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = compl
                            End If
                        End With
                    End If
                Catch ex As Exception

                End Try
            End If

            n2 = verifica_linha_texto_segunda(TextBox1, "Cidade / UF:")
            If n2 <> 0 Then
                ' Scans the 15 lines after the label. A line starting with "55" becomes a phone of
                ' type 2 with the "55" stripped.
                For i = 1 To 15
                    ls2 = conteudo_linha(TextBox1, n2 + i)
                    ls2 = my_trim(ls2)
                    If Mid(ls2, 1, 2) = "55" Then
                        ls2 = conteudo_linha_apostexto(ls2, "55")
                        ls2 = Trim(ls2)
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 2
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = my_trim(ls2)
                    Else
                        ' A line containing "55 (" gets its type from a keyword: CELULAR gives 3,
                        ' RESIDENCIAL gives 1, and COMERCIAL or no keyword gives 2.
                        If verificar_texto_existe_string(ls2, "55 (") Then
                            Dim n As Integer
                            n = 2
                            ls2 = UCase(ls2)
                            If verificar_texto_existe_string(ls2, "CELULAR") Then
                                n = 3
                            Else
                                If verificar_texto_existe_string(ls2, "RESIDENCIAL") Then
                                    n = 1
                                Else
                                    If verificar_texto_existe_string(ls2, "COMERCIAL") Then
                                        n = 2
                                    End If
                                End If
                            End If
                            ls2 = conteudo_linha_apostexto(ls2, "55")
                            ls2 = Trim(ls2)
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = n
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = my_trim(ls2)

                        End If
                    End If
                    ' The e-mail test runs on the same line after any phone handling. So any line
                    ' containing "@" whose length is 3 to 99 characters is added as an e-mail row.
                    If verificar_texto_existe_string(ls2, "@") Then
                        If Len(ls2) > 2 And Len(ls2) < 100 Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1)("email") = ls2
                        End If
                    End If

                Next
            End If


            ' confirma is set only after every step has finished without an uncaught exception.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Rows added before the failure stay in the dataset, and confirma is left as it was.
            Return False
        End Try
    End Function

End Class
