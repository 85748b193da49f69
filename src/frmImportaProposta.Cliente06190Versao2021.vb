' Reads the proposal text pasted into TextBox1 and copies the insured client's data into the
' in-memory import dataset: name, person type, marital status, CPF or CNPJ, address, phones and
' e-mail. The single function first finds an anchor line I, chosen by person type, proposal type
' and the truck flag, then reads fields at fixed offsets below it: I+2 the document number, I+3
' the street line, I+4 the CEP, I+5 phones and e-mail, and for individuals I+6 the marital status.
' The CEP feeds a lookup that fills the address row, and success sets stImporta.confirma.
Imports DevExpress.Utils.Frames
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when parsing finishes; on any uncaught exception it returns False, and rows
    ''' already added to the dataset tables stay in place.
    ''' </summary>
    Public Function carregar_cliente_06190_2021() As Boolean

        Dim I As Integer
        Dim STR As String
        Dim str1 As String
        Dim STR2 As String
        Dim str3 As String
        Dim str4 As String
        Dim str0 As String

        Dim V1 As Integer
        Dim v2 As Boolean
        Dim v3 As Boolean


        Try
            ' Only row 0 is filled afterwards, so the cliente table is expected to be empty on
            ' entry.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 stays as the marital status when no keyword below matches.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                I = 0
                If stImporta.pessoa = "F" Then
                    'pessoa fisica
                    If stImporta.tipoproposta = "NR" Or stImporta.tipoproposta = "N" Or stImporta.tipoproposta = "R" Then
                        I = verifica_linha_texto(Me.TextBox1, "|")
                        If I <> 0 Then
                            If I <= 10 Then
                                I = verifica_linha_texto_apartirdalinha(Me.TextBox1, "|", 10)
                                If I <> 0 Then
                                    STR = my_trim(conteudo_linha(Me.TextBox1, I))
                                    If STR <> "|" Then
                                        I = verifica_linha_texto_apartirdalinha(Me.TextBox1, "|", I + 1)
                                    End If
                                    If I <> 0 Then I = I - 1
                                End If
                            End If
                        End If

                    Else
                        ' Subtracting 6 makes I+6 point back at the "Próprio Segurado" line,
                        ' matching the offset read below.
                        I = verifica_linha_texto(Me.TextBox1, "Próprio Segurado")
                        If I <> 0 Then I = I - 6
                    End If

                    If I <> 0 Then
                        STR = my_trim(conteudo_linha(Me.TextBox1, I + 6))
                        STR = UCase(STR)
                        If verificar_texto_existe_string(STR, "PRÓPRIO SEGURADO") = True Then
                            ' The checks are not exclusive, so the last match wins. A line holding
                            ' both "CASAD" and "DIVORCIA" ends with 3. Both spellings of the
                            ' widowed keyword map to 5.
                            If verificar_texto_existe_string(STR, "CASAD") = True Then
                                .Item("ecivil") = 2
                            End If
                            If verificar_texto_existe_string(STR, "SOLTEIR") = True Then
                                .Item("ecivil") = 1
                            End If
                            If verificar_texto_existe_string(STR, "DIVORCIA") = True Then
                                .Item("ecivil") = 3
                            End If
                            If verificar_texto_existe_string(STR, "DESQUITA") = True Then
                                .Item("ecivil") = 4
                            End If
                            If verificar_texto_existe_string(STR, "VIUV") = True Then
                                .Item("ecivil") = 5
                            End If
                            If verificar_texto_existe_string(STR, "VIÚV") = True Then
                                .Item("ecivil") = 5
                            End If

                        End If
                    End If

                    If I <> 0 Then
                        STR = my_trim(conteudo_linha(Me.TextBox1, I + 2))
                        STR = Trim(STR)
                        str1 = ultimo_bloco(STR)
                        ' A formatted CPF such as 111.222.333-44 is 14 characters and starts with
                        ' two digits. Any other last block leaves cpf unset.
                        If IsNumeric(Mid(str1, 1, 2)) = True Then
                            If Len(str1) = 14 Then
                                .Item("cpf") = str1
                            End If
                        End If
                    End If

                    .Item("tipodoc") = 1
                    .Item("numerocnh") = ""

                    .Item("tipodoc") = 1

                Else
                    'pessoa juridica
                    If stImporta.tokiocaminhao = "N" Then
                        I = verifica_linha_texto(Me.TextBox1, "|")
                        If I <> 0 Then
                            If I <= 10 Then
                                I = verifica_linha_texto_apartirdalinha(Me.TextBox1, "|", 10)
                                If I <> 0 Then
                                    I = verifica_linha_texto_apartirdalinha(Me.TextBox1, "|", I + 1)
                                    If I <> 0 Then I = I - 1
                                End If
                            End If
                        End If

                    Else
                        ' The anchor here is the question line itself, with no offset, and the
                        ' phrase about the overnight CEP is the fallback.
                        I = verifica_linha_texto(Me.TextBox1, "O veículo segurado possui estacionamento ou garagem fechada")
                        If I = 0 Then
                            I = verifica_linha_texto(Me.TextBox1, "CEP de pernoite Qual")
                        End If

                    End If

                    If I <> 0 Then
                        STR = my_trim(conteudo_linha(Me.TextBox1, I + 2))
                        STR = Trim(STR)
                        str1 = ultimo_bloco(STR)
                        If IsNumeric(Mid(str1, 1, 2)) = True Then
                            ' A formatted CNPJ such as 11.222.333/0001-44 is 18 characters.
                            ' Shorter or non-numeric blocks leave cnpj unset.
                            If Len(str1) = 18 Then
                                .Item("cnpj") = str1
                            End If
                        End If
                    End If
                End If

            End With

            If I <> 0 Then
                STR = my_trim(conteudo_linha(Me.TextBox1, I + 4))
            End If
            'ENDERECO
            str1 = ultimo_bloco(STR)
            STR2 = ""
            str3 = ""
            ' Failures in the CEP lookup or street parsing are swallowed here, so phones and
            ' e-mail are still read.
            Try

                DsComunicacao.completa_cep.Rows.Clear()

                ' Only the first row of completa_cep is used, and no address row is added when the
                ' lookup returns nothing.
                popular_tabela_cep(str1, 2, DsComunicacao.completa_cep)
                If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                    With DsComunicacao.completa_cep.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = str1
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                        ' The city is cut to 40 characters to fit the address field.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(.Item("cidade"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")


                        ' The last block of the looked-up street name marks where the street ends
                        ' on line I+3. The first block after it becomes the number and the rest
                        ' becomes the complement. For example, "Flores 120 Apto 5" after "Flores"
                        ' gives number 120 and complement "Apto 5".
                        If Trim(.Item("logradouro")) <> "" Then
                            STR = my_trim(conteudo_linha(Me.TextBox1, I + 3))
                            STR = my_trim(STR)
                            str0 = .Item("logradouro")
                            str0 = Trim(str0)
                            str0 = ultimo_bloco(str0)
                            str1 = conteudo_linha_apostexto(STR, str0)
                            STR = Trim(str1)
                            str3 = bloco_da_linha(str1, 1)
                            str4 = conteudo_linha_apostexto(str1, str3)
                            ' The number is cut to 10 characters and the complement to 20.
                            str3 = Mid(str3, 1, 10)
                            str4 = Mid(str4, 1, 20)
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = str3
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = str4
                        Else
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = ""
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = ""
                        End If

                    End With
                End If
            Catch ex As Exception

            End Try


            ' v3 records whether the first phone was split into a 4-character area code block plus
            ' number, which shifts every later block index on line I+5.
            v3 = False
            If I <> 0 Then

                'telefones
                STR = my_trim(conteudo_linha(Me.TextBox1, I + 5))
                str1 = bloco_da_linha(STR, 1)
                ' For example, "(11)" joined with "98765-4321" gives "(11)98765-4321".
                If Len(str1) = 4 Then
                    str1 = Trim(str1) + bloco_da_linha(STR, 2)
                    str1 = Trim(str1)
                    v3 = True
                End If

                If str1 <> "" Then
                    ' The fifth character picks the phone type: 9, 8, 7 or 6 gives 3, anything
                    ' else gives 6. For "(11)98765-4321" it is 9, so the type is 3.
                    If Mid(str1, 5, 1) = "9" Or Mid(str1, 5, 1) = "8" Or Mid(str1, 5, 1) = "7" Or Mid(str1, 5, 1) = "6" Then
                        V1 = 3
                    Else

                        V1 = 6
                    End If
                    str3 = str1
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = V1
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = str3
                End If

                ' The second phone is block 2, or blocks 3 and 4 joined when the first phone had a
                ' separate area code. It is classified the same way.
                If v3 = False Then
                    str1 = bloco_da_linha(STR, 2)
                Else
                    str1 = bloco_da_linha(STR, 3) + bloco_da_linha(STR, 4)
                    str1 = Trim(str1)
                End If

                If str1 <> "" Then
                    If Mid(str1, 5, 1) = "9" Or Mid(str1, 5, 1) = "8" Or Mid(str1, 5, 1) = "7" Or Mid(str1, 5, 1) = "6" Then
                        V1 = 3
                    Else

                        V1 = 6
                    End If
                    str3 = str1
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = V1
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = str3
                End If

                ' The e-mail follows the phones: block 3, or block 5 after a split area code. It
                ' is stored only if it contains "@".
                If v3 = False Then
                    str1 = bloco_da_linha(STR, 3)
                Else
                    str1 = bloco_da_linha(STR, 5)
                End If

                'email
                If str1 <> "" Then
                    If verificar_texto_existe_string(str1, "@") = True Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1)("email") = str1
                    End If
                End If

            End If
            ' This line is reached only when no exception escaped, even if the anchor was never
            ' found and nothing beyond name and person type was filled.
            stImporta.confirma = True
            carregar_cliente_06190_2021 = True
        Catch ex As Exception
            ' A False result does not remove rows added before the failure.
            carregar_cliente_06190_2021 = False
        End Try

    End Function


End Class
