' Reads the proposal text pasted into TextBox1 and fills the in-memory import dataset with the
' client's marital status, CPF or CNPJ, address, phones and e-mail. Every field is found at a
' fixed line offset from the line holding "Descrição Limite Máximo", and the offsets for companies
' are one line further down than for individuals. The CEP taken from the text is looked up through
' popular_tabela_cep to get the street, district, city and state. The number and complement are
' cut from the street line after the street's last word. Address failures are swallowed so that
' the contact lines are still read.
Imports DevExpress.XtraEditors
Imports scpaCOR
Imports System.ComponentModel.Design
Imports DevExpress.XtraReports.Design
Imports System.Diagnostics.Eventing
Imports DevExpress.Charts.Model

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once parsing finishes and False if an exception escapes. Fields are written to
    ''' Rows(0) of cliente, so the row filled is the one just added only when the table starts
    ''' empty.
    ''' </summary>
    Function carregar_cliente_06190_2021_Endosso() As Boolean

        Dim nome1 As String, nome2 As String, Ender As String, cep As String, compl As String

        Dim linha As Integer
        Dim conteudo As String, result As String, numero As String, complemento As String, tipo As Integer
        Dim email As String, tel As String
        Dim preenchido As Boolean

        Try

            dsImportaMemoria.cliente.Rows.Add()

            Dim dr As DataRow = dsImportaMemoria.cliente.Rows(0)

            ' -1 stays as the marital status when no keyword below matches.
            dr.Item("ecivil") = -1
            dr.Item("pessoa") = stImporta.pessoa
            dr.Item("nome") = stImporta.nomecliente

            If stImporta.pessoa = "F" Then

                linha = verifica_linha_texto(Me.TextBox1, "Descrição Limite Máximo")

                If linha <> 0 Then

                    ' The header line and the seven lines after it are searched together in upper
                    ' case, and only when they name the insured as the driver.
                    conteudo = retorna_linha_mais_n_linhas(linha, 7)

                    conteudo = UCase(conteudo)

                    If verificar_texto_existe_string(conteudo, "PRÓPRIO SEGURADO") Then

                        ' The checks run in sequence and a later match overwrites an earlier one,
                        ' so text holding both "CASAD" and "VIUV" ends as 5.
                        If verificar_texto_existe_string(conteudo, "CASAD") Then dr.Item("ecivil") = 2
                        If verificar_texto_existe_string(conteudo, "SOLTEIR") Then dr.Item("ecivil") = 1
                        If verificar_texto_existe_string(conteudo, "DIVORCIA") Then dr.Item("ecivil") = 3
                        If verificar_texto_existe_string(conteudo, "DESQUITA") Then dr.Item("ecivil") = 4
                        If verificar_texto_existe_string(conteudo, "VIUV") Then dr.Item("ecivil") = 5
                        If verificar_texto_existe_string(conteudo, "VIÚV") Then dr.Item("ecivil") = 5

                    End If

                End If

                If linha <> 0 Then

                    ' The CPF is the last block of the line right after the header. It is kept
                    ' only if it starts with two digits and is 14 characters long, the formatted
                    ' length as in "123.456.789-09".
                    result = Trim(conteudo_linha(Me.TextBox1, linha + 1))

                    conteudo = ultimo_bloco(result)

                    If IsNumeric(Mid(conteudo, 1, 2)) Then

                        If Len(conteudo) = 14 Then

                            dr.Item("cpf") = conteudo

                        End If

                    End If

                End If

                dr.Item("tipodoc") = 1
                dr.Item("numerocnh") = ""
                dr.Item("tipodoc") = 1

            Else

                linha = verifica_linha_texto(Me.TextBox1, "Descrição Limite Máximo")

                If linha <> 0 Then

                    ' For companies the CNPJ sits two lines below the header and must be 18
                    ' characters long, as in "12.345.678/0001-90".
                    result = Trim(conteudo_linha(Me.TextBox1, linha + 2))

                    conteudo = ultimo_bloco(result)

                    If IsNumeric(Mid(conteudo, 1, 2)) Then

                        If Len(conteudo) = 18 Then

                            dr.Item("cnpj") = conteudo

                        End If

                    End If

                End If

            End If

            dr = Nothing

            ' The CEP is the last block of the line three lines below the header for individuals
            ' and four lines below for companies.
            If linha <> 0 Then

                If stImporta.pessoa = "F" Then

                    result = my_trim(conteudo_linha(Me.TextBox1, linha + 3))

                Else

                    result = my_trim(conteudo_linha(Me.TextBox1, linha + 4))

                End If

            End If

            cep = ultimo_bloco(result)

            numero = ""
            complemento = ""

            ' Any failure in the CEP lookup or address parsing is ignored, which leaves the
            ' address incomplete while phone and e-mail extraction still runs.
            Try
                ' The table is cleared first so that Rows(0) holds the result for this CEP only.
                Me.DsComunicacao.completa_cep.Rows.Clear()

                popular_tabela_cep(cep, 2, Me.DsComunicacao.completa_cep)

                If Me.DsComunicacao.completa_cep.Rows.Count <> 0 Then

                    Dim drc As DataRow = Me.DsComunicacao.completa_cep.Rows(0)

                    dsImportaMemoria.endereco.Rows.Add()

                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = drc.Item("tipologradouro")
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = drc.Item("logradouro")
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = drc.Item("bairro")
                    ' The city is cut to 40 characters before it is stored.
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(drc.Item("cidade"), 1, 40)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = drc.Item("estado")

                    If Trim(drc.Item("logradouro")) <> "" Then

                        If stImporta.pessoa = "F" Then

                            result = my_trim(conteudo_linha(Me.TextBox1, linha + 2))

                        Else

                            result = my_trim(conteudo_linha(Me.TextBox1, linha + 3))
                        End If

                        result = my_trim(result)

                        ' The last word of the looked-up street name marks where the street ends
                        ' on the text line. The remainder goes to the number (first block, up to
                        ' 10 chars) and the complement (the rest, up to 20 chars).
                        Ender = drc.Item("logradouro")
                        Ender = Trim(Ender)
                        Ender = ultimo_bloco(Ender)

                        Ender = conteudo_linha_apostexto(result, Ender)

                        result = Trim(Ender)

                        numero = bloco_da_linha(Ender, 1)
                        complemento = conteudo_linha_apostexto(Ender, numero)

                        numero = Mid(numero, 1, 10)
                        complemento = Mid(complemento, 1, 20)

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numero
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = complemento

                    Else

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = ""
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""

                    End If

                    drc = Nothing

                End If

            Catch ex As Exception

            End Try

            preenchido = False

            ' The contact line is four lines below the header for individuals and five for
            ' companies. It holds up to two phones followed by an e-mail.
            If linha <> 0 Then

                If stImporta.pessoa = "F" Then

                    result = my_trim(conteudo_linha(Me.TextBox1, linha + 4))

                Else

                    result = my_trim(conteudo_linha(Me.TextBox1, linha + 5))

                End If

                ' "Não possui" becomes "(XX) XX" so the block positions match a real phone. Its
                ' blocks "(XX)" and "XX" join into "(XX)XX", which the filters below skip.
                If Mid(result, 1, 10) = "Não possui" Then
                    result = result.Replace("Não possui", "(XX) XX")
                End If

                conteudo = bloco_da_linha(result, 1)

                'Telefone

                If Len(conteudo) = 4 Then

                    conteudo = Trim(conteudo) & bloco_da_linha(result, 2)

                    conteudo = Trim(conteudo)

                    preenchido = True

                End If

                If conteudo <> "" And conteudo <> "(XX)XX" Then

                    ' The fifth character is the first digit after a four-character area code.
                    ' "(11)98765-4321" gives '9' and tipo 3, while "(11)3456-7890" gives '3' and
                    ' tipo 6.
                    If Mid(conteudo, 5, 1) = "9" Or Mid(conteudo, 5, 1) = "8" Or Mid(conteudo, 5, 1) = "7" Or Mid(conteudo, 5, 1) = "6" Then

                        tipo = 3

                    Else

                        tipo = 6

                    End If

                    tel = conteudo

                    dsImportaMemoria.fones.Rows.Add()

                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = tipo
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tel

                End If

                If preenchido = False Then

                    conteudo = bloco_da_linha(result, 2)

                Else

                    conteudo = bloco_da_linha(result, 3) & bloco_da_linha(result, 4)

                    conteudo = Trim(conteudo)

                End If

                If conteudo <> "" And conteudo <> "(XX)XX" Then

                    If Mid(conteudo, 5, 1) = "9" Or Mid(conteudo, 5, 1) = "8" Or Mid(conteudo, 5, 1) = "7" Or Mid(conteudo, 5, 1) = "6" Then

                        tipo = 3

                    Else

                        tipo = 6

                    End If

                    tel = conteudo

                    dsImportaMemoria.fones.Rows.Add()

                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = tipo
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tel

                End If

                If preenchido = False Then

                    conteudo = bloco_da_linha(result, 3)

                Else

                    conteudo = bloco_da_linha(result, 5)

                End If

                If conteudo <> "" Then

                    ' The block is stored as an e-mail only if it contains "@".
                    If verificar_texto_existe_string(conteudo, "@") Then

                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = conteudo

                    End If

                End If

            End If

            ' Success is reported even when the header line was not found or the address lookup
            ' failed.
            stImporta.confirma = True
            carregar_cliente_06190_2021_Endosso = True

        Catch

            ' Rows added to the dataset before the exception are left in place.
            carregar_cliente_06190_2021_Endosso = False

        End Try

    End Function

End Class
