' Reads a proposal pasted as plain text into TextBox1 and fills the in-memory dataset
' dsImportaMemoria with one client row and, when found, an address, a phone and an email. Each
' field is located by its label with verifica_linha_texto, and the text after the label is cut out
' with the conteudo_linha helpers. The client part branches on stImporta.pessoa: "F" reads
' personal data, any other value reads only a CNPJ. The address comes from a CEP lookup through
' popular_tabela_cep into DsComunicacao.completa_cep, whose first row is copied. Success also sets
' stImporta.confirma.
Imports System.Resources
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once all sections have been read, and False if any uncaught exception occurs.
    ''' Rows already added before the failure stay in the dataset.
    ''' </summary>
    Public Function carregar_cliente_05118_nova() As Boolean
        Dim retorno As Boolean
        Dim linha As Integer
        Dim conteudo, conteudo_comp As String
        Dim ind_complemento As Integer
        Dim usa_domicilio As Boolean = False

        Try

            ' Fields are written to Rows(0), not to the row just added, so the cliente table is
            ' expected to be empty on entry.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then
                    linha = verifica_linha_texto(TextBox1, "CPF:")
                    ' A line number of 0 is treated throughout as label not found, and that field
                    ' is then left unset.
                    If linha <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, linha))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "CPF:"))
                        ' Only the first block of the text after the label is kept.
                        conteudo = bloco_da_linha(conteudo, 1)
                        .Item("cpf") = conteudo
                    End If

                    linha = verifica_linha_texto(TextBox1, "Data Nasc:")
                    If linha <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, linha))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Data Nasc:"))
                        conteudo = bloco_da_linha(conteudo, 1)
                        ' The IsDate guard keeps CDate from throwing, which would otherwise send
                        ' the whole import to the outer Catch and make it return False.
                        If IsDate(conteudo) Then .Item("nascimento") = CDate(conteudo)
                    End If

                    ' The document type is set to 1 whether or not an Identidade line exists.
                    .Item("tipodoc") = 1
                    linha = verifica_linha_texto(TextBox1, "Identidade:")
                    If linha <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, linha))

                        conteudo_comp = my_trim(conteudo_linha_apostexto(conteudo, "Identidade:"))
                        conteudo_comp = bloco_da_linha(conteudo_comp, 1)
                        .Item("numerodoc") = conteudo_comp

                        ' The issuing body is the text between "Órgão:" and "Data" on the same
                        ' line as Identidade.
                        conteudo_comp = my_trim(conteudo_linha_entretexto(conteudo, "Órgão:", "Data"))
                        .Item("orgaodoc") = conteudo_comp

                        ' The issue date is read from the line after the Identidade line, and it
                        ' is stored only when it parses as a date.
                        conteudo_comp = my_trim(conteudo_linha(TextBox1, linha + 1))
                        If IsDate(conteudo_comp) Then .Item("emissaodoc") = conteudo_comp
                    End If

                    linha = verifica_linha_texto(TextBox1, "Sexo:")
                    If linha <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, linha))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Sexo:"))
                        ' Any value whose first character is not "M", including an empty value, is
                        ' stored as Feminino.
                        If Mid(conteudo, 1, 1) = "M" Then
                            .Item("sexo") = "Masculino"
                        Else
                            .Item("sexo") = "Feminino"
                        End If
                    End If

                    linha = verifica_linha_texto(TextBox1, "Nome do Principal Condutor:")
                    If linha <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, linha))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Nome do Principal Condutor:"))
                        ' Marital status is filled only when the principal driver's name,
                        ' upper-cased, equals stImporta.nomecliente exactly.
                        If UCase(conteudo) = stImporta.nomecliente Then
                            linha = verifica_linha_texto(TextBox1, "Estado civil do principal condutor:")
                            conteudo = my_trim(conteudo_linha(TextBox1, linha))
                            conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Estado civil do principal condutor:"))
                            conteudo = bloco_da_linha(conteudo, 1)
                            ' The match is exact and case-sensitive. For example, "Solteiro" gives
                            ' 1, "Casado" gives 2, and "Solteira" or an empty value gives -1.
                            Select Case conteudo
                                Case "Solteiro" : .Item("ecivil") = 1
                                Case "Casado" : .Item("ecivil") = 2
                                Case Else : .Item("ecivil") = -1
                            End Select
                        End If
                    End If

                    .Item("numerocnh") = ""
                Else
                    ' The search for "CNPJ:" starts at the PROPONENTE line, so a CNPJ that appears
                    ' earlier in the text is ignored.
                    linha = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If linha <> 0 Then
                        linha = verifica_linha_texto_apartirdalinha(TextBox1, "CNPJ:", linha)
                        If linha <> 0 Then
                            conteudo = my_trim(conteudo_linha(TextBox1, linha))
                            conteudo = my_trim(conteudo_linha_apostexto(conteudo, "CNPJ:"))
                            conteudo = bloco_da_linha(conteudo, 1)
                            .Item("cnpj") = conteudo
                        End If
                    End If
                End If
            End With

            ' The CEP search is anchored on the email line. The first "Cep:" at or after it is
            ' used directly. If there is none, the code falls back to the Cep after the
            ' correspondence address. If that one is blank, it uses the Cep after the domicile
            ' address and sets usa_domicilio. If the domicile Cep is also blank, linha becomes 0
            ' and no address is created.
            ind_complemento = 0
            linha = verifica_linha_texto(TextBox1, "Email do proponente:")
            If linha <> 0 Then
                ind_complemento = linha
                linha = verifica_linha_texto_apartirdalinha(TextBox1, "Cep:", ind_complemento)
                If linha = 0 Then
                    linha = verifica_linha_texto(TextBox1, "Logradouro de Correspondência:")
                    If linha <> 0 Then
                        linha = verifica_linha_texto_apartirdalinha(TextBox1, "Cep:", linha + 1)
                        If linha <> 0 Then
                            conteudo = my_trim(conteudo_linha(TextBox1, linha))
                            conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Cep:"))
                            If conteudo = "" Then
                                usa_domicilio = True
                                linha = verifica_linha_texto(TextBox1, "Logradouro de domicílio:")
                                If linha <> 0 Then
                                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Cep:", linha + 1)
                                    If linha <> 0 Then
                                        conteudo = my_trim(conteudo_linha(TextBox1, linha))
                                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Cep:"))
                                        If conteudo = "" Then linha = 0
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' When the Cep is found directly after the email line, usa_domicilio stays False,
                ' so number and complement are taken from the correspondence line.
                If linha <> 0 Then
                    conteudo = my_trim(conteudo_linha(TextBox1, linha))
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Cep:"))
                    ' Only a 9-character value is looked up. For example, "01310-100" has length 9
                    ' and is looked up, while "01310100" has length 8 and is skipped.
                    If Len(conteudo) = 9 Then
                        Dim param1 As String = conteudo
                        Dim param2 As String = ""
                        Dim param3 As String = ""
                        ' Errors from the lookup or the copy are swallowed, so an address problem
                        ' never fails the import. An endereco row that was added before the error
                        ' remains, possibly only partly filled.
                        Try
                            ' The table is cleared first so that Rows(0) below can only come from
                            ' this lookup.
                            DsComunicacao.completa_cep.Rows.Clear()
                            popular_tabela_cep(param1, 2, DsComunicacao.completa_cep)
                            If DsComunicacao.completa_cep.Rows.Count() <> 0 Then
                                With DsComunicacao.completa_cep.Rows(0)
                                    dsImportaMemoria.endereco.Rows.Add()
                                    ' Rows.Count - 1 indexes the row just added. Every address
                                    ' field below is written to that row.
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = param1
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                                    ' The city is cut to its first 40 characters.
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(CStr(.Item("cidade")), 1, 40)
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = ""
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""

                                    linha = verifica_linha_texto(TextBox1, "Logradouro de Correspondência:")
                                    ' Number and complement come from the correspondence line
                                    ' unless the domicile Cep was used. In that case, or when the
                                    ' correspondence line is missing, they come from the domicile
                                    ' line.
                                    If linha <> 0 AndAlso Not usa_domicilio Then
                                        conteudo = my_trim(conteudo_linha(TextBox1, linha))
                                        ' The text before "Complemento:" is passed twice through
                                        ' conteudo_linha_enquanto_cadeia_inverso with the digit
                                        ' set, and each result is trimmed. The outcome becomes
                                        ' numero only if it has at most 10 characters; otherwise
                                        ' numero stays empty.
                                        conteudo_comp = my_trim(conteudo_linha_antestexto(conteudo, "Complemento:", False))
                                        conteudo_comp = my_trim(conteudo_linha_enquanto_cadeia_inverso(conteudo_comp, "0123456789"))
                                        conteudo_comp = my_trim(conteudo_linha_enquanto_cadeia_inverso(conteudo_comp, "0123456789"))
                                        If Len(conteudo_comp) <= 10 Then dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = conteudo_comp

                                        conteudo_comp = my_trim(conteudo_linha_apostexto(conteudo, "Complemento:"))
                                        ' The complement is stored only if it has at most 20
                                        ' characters; otherwise it stays empty.
                                        If Len(conteudo_comp) <= 20 Then dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = conteudo_comp
                                    Else
                                        linha = verifica_linha_texto(TextBox1, "Logradouro de domicílio:")
                                        If linha <> 0 Then
                                            conteudo = my_trim(conteudo_linha(TextBox1, linha))
                                            conteudo_comp = my_trim(conteudo_linha_antestexto(conteudo, "Complemento:", False))
                                            conteudo_comp = my_trim(conteudo_linha_enquanto_cadeia_inverso(conteudo_comp, "0123456789"))
                                            conteudo_comp = my_trim(conteudo_linha_enquanto_cadeia_inverso(conteudo_comp, "0123456789"))
                                            If Len(conteudo_comp) <= 10 Then dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = conteudo_comp

                                            conteudo_comp = my_trim(conteudo_linha_apostexto(conteudo, "Complemento:"))
                                            If Len(conteudo_comp) <= 20 Then dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = conteudo_comp
                                        End If
                                    End If
                                End With
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                End If
            End If

            ' Only the run of characters from the set digits, space, parentheses and hyphen is
            ' kept. The phone type is 1 for pessoa "F" and 2 for any other value.
            linha = verifica_linha_texto(TextBox1, "Telefone:")
            If linha <> 0 Then
                conteudo = my_trim(conteudo_linha(TextBox1, linha))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Telefone:"))
                conteudo = my_trim(conteudo_linha_enquanto_cadeia(conteudo, "0123456789 ()-"))
                If my_trim(conteudo) <> "" Then
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(conteudo)
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Email do proponente:")
            If linha <> 0 Then
                conteudo = my_trim(conteudo_linha(TextBox1, linha))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Email do proponente:"))
                If my_trim(conteudo) <> "" Then
                    ' Emails of 2 characters or fewer are discarded.
                    If Len(conteudo) > 2 Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = conteudo
                    End If
                End If
            End If

            ' This is reached only if no exception escaped the steps above.
            stImporta.confirma = True

            retorno = True
        Catch ex As Exception
            ' Any exception from the steps above ends here, and stImporta.confirma is left
            ' unchanged.
            retorno = False
        End Try

        Return retorno

    End Function

End Class
