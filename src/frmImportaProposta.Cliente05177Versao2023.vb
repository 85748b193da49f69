' Reads the pasted proposal text in TextBox1 and fills the in-memory import dataset: one cliente
' row, plus endereco, fones and internet rows where matching labels are found. Each field is found
' by locating a labelled line such as "CPF/CNPJ:" or "Endereço:", then cutting out the text after
' the label or between separators. The person type, name and confirmation flag are shared through
' stImporta. The function returns True when parsing finishes and False on any exception.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Function carregar_cliente_05177_2023() As Boolean
        Try
            Dim x As Integer
            Dim w1 As String
            Dim w2 As String
            Dim w3 As String
            Dim w4 As String
            Dim w_cpf1, w_cpf2 As String

            w_cpf1 = ""
            w_cpf2 = ""

            ' Values are written to row 0, so the cliente table is expected to be empty before
            ' this call; any earlier row would be overwritten instead of the new one.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 stays when no marital status is recognised, or when the status step is
                ' skipped.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    x = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                    w1 = my_trim(conteudo_linha(TextBox1, x))
                    w1 = conteudo_linha_apostexto(w1, "CPF/CNPJ:")
                    w1 = bloco_da_linha(w1, 1)
                    ' A formatted CPF such as "123.456.789-01" has 14 characters; any other length
                    ' leaves cpf unset and w_cpf1 empty.
                    If Len(w1) = 14 Then
                        .Item("cpf") = w1
                        w_cpf1 = w1
                    End If

                    ' The second line with "Nome:" is taken to end with a CPF; it is compared with
                    ' the first CPF below.
                    x = verifica_linha_texto_segunda(TextBox1, "Nome:")
                    If x <> 0 Then
                        w1 = my_trim(conteudo_linha(TextBox1, x))
                        w1 = ultimo_bloco(w1)
                        If Len(w1) = 14 Then
                            w_cpf2 = w1
                        End If
                    End If

                    ' Marital status is read only when both CPFs match. Two empty values also
                    ' count as a match.
                    If w_cpf1 = w_cpf2 Then
                        x = verifica_linha_texto(TextBox1, "Estado Civil:")
                        w1 = my_trim(conteudo_linha(TextBox1, x))
                        w1 = my_trim(conteudo_linha_apostexto(w1, "Estado Civil:"))
                        ' Only the first five characters are compared, and only in upper, lower or
                        ' capitalised form. "Casada" gives 2, while "cASADO" matches no case and
                        ' leaves -1.
                        Select Case Mid(w1, 1, 5)
                            Case "CASAD", "casad", "Casad"
                                .Item("ecivil") = 2
                            Case "SOLTE", "solte", "Solte"
                                .Item("ecivil") = 1
                            Case "DISQU", "disqu", "Disqu"
                                .Item("ecivil") = 4
                            Case "DIVOR", "divor", "Divor", "SEPAR", "separ", "Separ"
                                .Item("ecivil") = 3
                            Case "VIUVO", "viuvo", "Viuvo", "VIÚVO", "viúvo", "Viúvo"
                                .Item("ecivil") = 5
                        End Select
                    End If
                    .Item("tipodoc") = 1
                    .Item("numerocnh") = ""
                    .Item("orgaodoc") = ""
                    .Item("numerodoc") = ""
                Else
                    x = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                    w1 = my_trim(conteudo_linha(TextBox1, x))
                    w1 = conteudo_linha_apostexto(w1, "CPF/CNPJ:")
                    w1 = bloco_da_linha(w1, 1)
                    ' 18 characters matches a formatted CNPJ such as "12.345.678/0001-90".
                    If Len(w1) = 18 Then
                        .Item("cnpj") = w1
                    End If
                End If
            End With

            x = verifica_linha_texto(TextBox1, "Endereço:")
            If x <> 0 Then
                ' Each later write uses Rows.Count - 1, so it targets the row just added here.
                dsImportaMemoria.endereco.Rows.Add()

                w1 = my_trim(conteudo_linha(TextBox1, x))
                w1 = conteudo_linha_apostexto(w1, "Endereço:")
                w1 = Trim(w1)

                ' The first word before the first comma becomes the street type and the rest
                ' becomes the street name, so "Rua das Flores" gives "Rua" and "das Flores".
                w2 = my_trim(conteudo_linha_antestexto(w1, ",", False))
                w3 = my_trim(bloco_da_linha(w2, 1))
                w2 = my_trim(conteudo_linha_apostexto(w2, w3))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = w3
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = w2

                ' Text after "street name," and before the first hyphen holds the number, plus a
                ' complement if a second comma follows. The number is cut to 10 characters and the
                ' complement to 20.
                w4 = conteudo_linha_entretexto(w1, w2 + ",", "-")
                w4 = Trim(w4)
                If verificar_texto_existe_string(w4, ",") Then
                    w3 = conteudo_linha_antestexto(w4, ",", False)
                    w3 = Trim(w3)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(w3, 1, 10)

                    w3 = conteudo_linha_apostexto(w4, ",")
                    w3 = Trim(w3)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(w3, 1, 20)
                Else
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(w4, 1, 10)
                End If

                w4 = conteudo_linha_entretexto(w1, "-", "-")
                w4 = Trim(w4)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = w4

                ' The search restarts after the neighbourhood text, so the next hyphen-delimited
                ' block holds "city/state", which is split at the slash.
                w4 = conteudo_linha_apostexto(w1, w4)
                w4 = conteudo_linha_entretexto(w4, "-", "-")
                w4 = Trim(w4)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = conteudo_linha_antestexto(w4, "/", True)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = conteudo_linha_apostexto(w4, "/")

                ' CEP is taken from the last block. "12345-678" (9 characters) is stored as is,
                ' "12345678" (8) becomes "12345-678", and other lengths leave cep unset.
                w3 = my_trim(ultimo_bloco(w1))
                If Len(w3) = 9 Then
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = w3
                Else
                    If Len(w3) = 8 Then
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = Mid(w3, 1, 5) + "-" + Mid(w3, 6, 3)
                    End If
                End If
            End If

            ' Phone and e-mail are looked for only in the text between the CPF/CNPJ label and the
            ' address label.
            w1 = conteudo_linha_entretexto(TextBox1.Text, "CPF/CNPJ:", "Endereço:")
            w1 = Trim(w1)
            If w1 <> "" Then
                w2 = conteudo_linha_entretexto(w1, "Tel:", "E-mail:")
                w2 = Trim(w2)
                ' "11987654321" becomes "(11) 987654321". Text shorter than two characters adds
                ' no phone row.
                If Len(w2) >= 2 Then
                    w2 = "(" + Mid(w2, 1, 2) + ") " + Mid(w2, 3, Len(w2) - 2)
                    dsImportaMemoria.fones.Rows.Add()
                    ' Phone rows from this layout always use type 6.
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = w2
                End If

                w2 = ultimo_bloco(w1)
                w2 = Trim(w2)
                If verificar_texto_existe_string(w2, "@") Then
                    If verificar_texto_existe_string(w2, "E-mail:") Then
                        w2 = conteudo_linha_apostexto(w2, "E-mail:")
                    End If

                    dsImportaMemoria.internet.Rows.Add()
                    dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = w2
                End If
            End If

            stImporta.confirma = True

            carregar_cliente_05177_2023 = True
        Catch ex As Exception
            ' Rows already added before the failure stay in the tables, and stImporta.confirma is
            ' not set.
            carregar_cliente_05177_2023 = False
        End Try
    End Function

End Class
