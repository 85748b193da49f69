' Reads a proposal's plain text from TextBox1 and fills the in-memory import dataset with the
' customer's identity, address, phone and email, then marks the import as confirmed. Each field is
' found the same way: a helper returns the number of the line that holds a label (0 when absent),
' and other helpers take the text after the label and its first block. stImporta.pessoa chooses
' between individual fields (CPF, birth date, identity document, sex, marital status) and company
' fields (CNPJ). The address comes from a postal-code lookup into DsComunicacao.completa_cep, and
' the street number and complement are then taken from the text. Any exception outside the lookup
' makes the function return False, and rows added before it stay in the dataset.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_cliente_05118_2017() As Boolean
        Try
            ' Fields are then written to row 0, so this expects the cliente table to start empty
            ' for each import.
            dsImportaMemoria.cliente.Rows.Add()
            Dim X As Integer
            With dsImportaMemoria.cliente.Rows(0)
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                ' "F" selects the individual branch. Any other value is handled as a company.
                If stImporta.pessoa = "F" Then
                    X = verifica_linha_texto(TextBox1, "CPF:")
                    If X <> 0 Then
                        Dim linha As String
                        linha = my_trim(conteudo_linha(TextBox1, X))
                        ' The first block after the label is taken, so trailing text on the same
                        ' line is dropped.
                        linha = my_trim(conteudo_linha_apostexto(linha, "CPF:"))
                        linha = bloco_da_linha(linha, 1)
                        If linha <> "" Then
                            .Item("cpf") = linha
                        Else
                            ' When nothing follows "CPF:" on its line, the value is expected on
                            ' the next line. It is kept only at 14 characters, the length of a
                            ' formatted CPF such as 000.000.000-00.
                            linha = my_trim(conteudo_linha(TextBox1, X + 1))
                            linha = bloco_da_linha(linha, 1)
                            If Len(linha) = 14 Then
                                .Item("cpf") = linha
                            End If
                        End If
                    End If
                    X = verifica_linha_texto(TextBox1, "Data Nasc.:")
                    If X <> 0 Then
                        Dim linha As String
                        linha = my_trim(conteudo_linha(TextBox1, X))
                        linha = my_trim(conteudo_linha_apostexto(linha, "Data Nasc.:"))
                        linha = bloco_da_linha(linha, 1)
                        ' Birth date is stored only when the text parses as a date. Otherwise the
                        ' column is left unset.
                        If IsDate(linha) Then
                            .Item("nascimento") = CDate(linha)
                        End If
                    End If
                    ' Set before the identity search, so individuals get it even when no
                    ' "Identidade:" line exists.
                    .Item("tipodoc") = 1
                    X = verifica_linha_texto(TextBox1, "Identidade:")
                    If X <> 0 Then
                        Dim linha As String
                        Dim numerodoc, orgaodoc As String
                        linha = my_trim(conteudo_linha(TextBox1, X))
                        numerodoc = my_trim(conteudo_linha_apostexto(linha, "Identidade:"))
                        numerodoc = bloco_da_linha(numerodoc, 1)
                        ' Uppercased so the "ÓRGÃO" check matches however the document capitalises
                        ' it. If the number block runs into that label, only the part before it is
                        ' kept.
                        numerodoc = UCase(numerodoc)
                        If verificar_texto_existe_string(numerodoc, "ÓRGÃO") Then
                            numerodoc = conteudo_linha_antestexto(numerodoc, "ÓRGÃO", True)
                        End If
                        .Item("numerodoc") = numerodoc
                        ' The issuing body is the text between "Órgão:" and "Data" on the original
                        ' line. The issue date is expected alone on the following line.
                        orgaodoc = my_trim(conteudo_linha_entretexto(linha, "Órgão:", "Data"))
                        .Item("orgaodoc") = orgaodoc
                        linha = my_trim(conteudo_linha(TextBox1, X + 1))
                        If IsDate(linha) Then
                            ' Stored as the raw string once it passes IsDate, not converted with
                            ' CDate as the birth date is.
                            .Item("emissaodoc") = linha
                        End If
                    End If
                    X = verifica_linha_texto(TextBox1, "Sexo:")
                    If X <> 0 Then
                        Dim linha As String
                        linha = my_trim(conteudo_linha(TextBox1, X))
                        linha = my_trim(conteudo_linha_apostexto(linha, "Sexo:"))
                        ' Only a leading "M" gives Masculino. Anything else, including an empty
                        ' value, gives Feminino.
                        If Mid(linha, 1, 1) = "M" Then
                            .Item("sexo") = "Masculino"
                        Else
                            .Item("sexo") = "Feminino"
                        End If
                    End If
                    X = verifica_linha_texto(TextBox1, "Nome do Principal Condutor:")
                    If X <> 0 Then
                        Dim linha As String
                        linha = my_trim(conteudo_linha(TextBox1, X))
                        linha = my_trim(conteudo_linha_apostexto(linha, "Nome do Principal Condutor:"))
                        ' Marital status is read only when the main driver's name, uppercased,
                        ' equals the customer name. Otherwise ecivil stays unset.
                        If UCase(linha) = stImporta.nomecliente Then
                            X = verifica_linha_texto(TextBox1, "Estado civil do principal condutor:")
                            linha = my_trim(conteudo_linha(TextBox1, X))
                            ' The label is passed in two casings so either "Condutor:" or
                            ' "condutor:" is matched.
                            linha = my_trim(conteudo_linha_apostexto_2(linha, "Condutor:", "condutor:"))
                            linha = bloco_da_linha(linha, 1)
                            ' The first six characters decide: "Soltei" gives 1, "Casado" gives 2,
                            ' and any other text, including empty, gives -1.
                            Select Case Mid(linha, 1, 6)
                                Case "Soltei"
                                    .Item("ecivil") = 1 'Solteiro
                                Case "Casado"
                                    .Item("ecivil") = 2 'Casado
                                Case Else
                                    .Item("ecivil") = -1
                            End Select
                        End If
                    End If
                    .Item("numerocnh") = ""

                Else
                    X = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If X <> 0 Then
                        ' The CNPJ search starts at the PROPONENTE line, so a "CNPJ:" label above
                        ' that line is not picked up.
                        X = verifica_linha_texto_apartirdalinha(TextBox1, "CNPJ:", X)
                        If X <> 0 Then
                            Dim linha As String
                            linha = my_trim(conteudo_linha(TextBox1, X))
                            linha = my_trim(conteudo_linha_apostexto(linha, "CNPJ:"))
                            linha = bloco_da_linha(linha, 1)
                            If linha <> "" Then
                                .Item("cnpj") = linha
                            Else
                                linha = my_trim(conteudo_linha(TextBox1, X + 1))
                                linha = bloco_da_linha(linha, 1)
                                ' The next-line fallback accepts only 18 characters, the length of
                                ' a formatted CNPJ such as 00.000.000/0000-00.
                                If Len(linha) = 18 Then
                                    .Item("cnpj") = linha
                                End If
                            End If
                        End If
                    End If
                End If
            End With
            ' The address block is anchored on this label. Of the five lines after it, the last
            ' one containing "CEP:" is used.
            X = verifica_linha_texto(TextBox1, "Matrícula funcional:")
            If X <> 0 Then
                Dim linha1 As String = ""
                Dim linha As String = ""
                For I = 1 To 5
                    linha = my_trim(conteudo_linha(TextBox1, X + I))
                    linha = UCase(linha)
                    If verificar_texto_existe_string(linha, "CEP:") Then
                        linha1 = linha
                    End If
                Next
                If linha1 <> "" Then
                    linha = conteudo_linha_apostexto(linha1, "CEP:")
                End If
                ' Only a 9-character value, the length of a formatted postal code such as
                ' 00000-000, goes to the lookup.
                If Len(linha) = 9 Then
                    Dim cepa, estado, cidade As String
                    cepa = linha
                    estado = ""
                    cidade = ""
                    ' Lookup errors are swallowed here, so a failed address still lets the phone
                    ' and email steps run.
                    Try
                        ' Cleared first so that Rows(0) below holds this lookup's result and
                        ' nothing from an earlier one.
                        DsComunicacao.completa_cep.Rows.Clear()
                        popular_tabela_cep(cepa, 2, DsComunicacao.completa_cep)
                        If DsComunicacao.completa_cep.Rows.Count Then
                            With DsComunicacao.completa_cep.Rows(0)
                                dsImportaMemoria.endereco.Rows.Add()
                                ' The new address row is always addressed as the last row of
                                ' endereco.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cepa
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                                ' The city name is cut to its first 40 characters.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("cidade"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")
                                ' Number and complement default to empty so the row has them even
                                ' when the labels below are missing.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = ""
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""
                                ' The home street line is preferred. The mailing street line is
                                ' used only when the home label is absent.
                                X = verifica_linha_texto(TextBox1, "Logradouro de domicílio:")
                                If X <> 0 Then
                                    linha = my_trim(conteudo_linha(TextBox1, X))
                                    ' The house number is taken as the last block of the street
                                    ' line and kept only if it has at most 10 characters.
                                    linha = ultimo_bloco(linha)
                                    If Not Len(linha) > 10 Then
                                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = linha
                                    End If
                                    ' "Complemento:" is searched from the top of the text, so its
                                    ' first occurrence is used whichever street line matched.
                                    X = verifica_linha_texto(TextBox1, "Complemento:")
                                    If X <> 0 Then
                                        linha = my_trim(conteudo_linha(TextBox1, X))
                                        linha = conteudo_linha_apostexto(linha, "Complemento:")
                                        ' The complement is kept only if it has at most 20
                                        ' characters.
                                        If Not Len(linha) > 20 Then
                                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = linha
                                        End If
                                    End If
                                Else
                                    X = verifica_linha_texto(TextBox1, "Logradouro de Correspondência:")
                                    If X <> 0 Then
                                        linha = my_trim(conteudo_linha(TextBox1, X))
                                        linha = ultimo_bloco(linha)
                                        If Not Len(linha) > 10 Then
                                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = linha
                                        End If
                                        X = verifica_linha_texto(TextBox1, "Complemento:")
                                        If X <> 0 Then
                                            linha = my_trim(conteudo_linha(TextBox1, X))
                                            linha = conteudo_linha_apostexto(linha, "Complemento:")
                                            If Not Len(linha) > 20 Then
                                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = linha
                                            End If
                                        End If
                                    End If
                                End If
                            End With
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If
            X = verifica_linha_texto(TextBox1, "Telefone:")
            If X <> 0 Then
                ' The search restarts after the first "Telefone:" line, so the second occurrence
                ' provides the number.
                X = verifica_linha_texto_apartirdalinha(TextBox1, "Telefone:", X + 1)
                If X <> 0 Then
                    Dim linha As String
                    linha = my_trim(conteudo_linha(TextBox1, X))
                    linha = my_trim(conteudo_linha_apostexto(linha, "Telefone:"))
                    ' The value is filtered against the digits, space, parentheses and hyphen.
                    linha = my_trim(conteudo_linha_enquanto_cadeia(linha, "0123456789 ()-"))
                    If my_trim(linha) <> "" Then
                        ' "() -00" is rejected as a phone mask left blank.
                        If my_trim(linha) <> "() -00" Then
                            dsImportaMemoria.fones.Rows.Add()
                            ' Phone type follows the customer kind: 1 for an individual, 2 for a
                            ' company.
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(linha)
                        End If
                    End If
                End If
            End If
            X = verifica_linha_texto(TextBox1, "Email do proponente:")
            If X <> 0 Then
                Dim linha As String
                linha = my_trim(conteudo_linha(TextBox1, X))
                linha = my_trim(conteudo_linha_apostexto(linha, "Email do proponente:"))
                If my_trim(linha) <> "" Then
                    ' An email is stored only when it is longer than 2 characters.
                    If Len(linha) > 2 Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = linha
                    End If
                End If
            End If
            ' Reached only when no exception escaped, so confirma is set only on a completed
            ' parse.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Rows already added to the dataset are not removed on failure.
            Return False
        End Try
    End Function
End Class
