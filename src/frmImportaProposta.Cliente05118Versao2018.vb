' Reads a pasted insurance proposal from TextBox1 and fills the in-memory import dataset with one
' client row, an optional address row, up to four phone rows and an e-mail row. Each field is
' found by searching for its label with a helper that returns a line position, where zero means
' not found, and the value is then read from the label line or from lines at fixed offsets after
' it. The method relies on stImporta.pessoa and stImporta.nomecliente being filled before the
' call, and it sets stImporta.confirma only when every step finishes. Any exception makes it
' return False, but rows already added to the dataset stay in place.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports SyteLio.VariaveisPublicas

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when parsing completes and False when an exception escapes. Fields whose labels
    ''' are missing or whose values fail a format check are left unset instead of causing a failure.
    ''' </summary>
    Public Function carregar_cliente_05118_2018() As Boolean
        Try
            Dim posicao As Integer
            Dim txtpesquisar, txtvalor, nomes, datas, rgs, orgaos, vigencias3 As String
            Dim com As String
            Dim a1, a2, a3, a4 As Integer

            ' The row that gets filled is Rows(0), so the new row is the one written only when the
            ' cliente table starts out empty.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                ' Only "F" takes the individual branch (CPF, birth date, identity document, sex,
                ' marital status). Any other value takes the CNPJ branch.
                If stImporta.pessoa = "F" Then
                    txtpesquisar = "CPF"
                    posicao = verifica_linha_texto(TextBox1, txtpesquisar)
                    If posicao <> 0 Then
                        ' The CPF is taken from the line after the label, keeping digits, dots and
                        ' hyphens. Length 14 matches the formatted layout "000.000.000-00", and
                        ' any other length leaves cpf unset.
                        txtvalor = conteudo_linha_caracteres_validos(TextBox1, posicao + 1, "0123456789.-")
                        If txtvalor <> "" Then
                            If Len(txtvalor) = 14 Then
                                .Item("cpf") = txtvalor
                            End If
                        End If

                    End If

                    txtpesquisar = "Data Nascimento"
                    posicao = verifica_linha_texto(TextBox1, txtpesquisar)
                    If posicao <> 0 Then
                        txtvalor = conteudo_linha_caracteres_validos(TextBox1, posicao + 1, "0123456789/")
                        ' IsDate guards CDate, so an unreadable birth date is skipped instead of
                        ' throwing and aborting the whole import.
                        If IsDate(txtvalor) Then
                            .Item("nascimento") = CDate(txtvalor)
                        End If
                    End If

                    .Item("tipodoc") = 1
                    txtpesquisar = "Identidade"
                    ' The second argument is an alternate spelling with stray spaces inside the
                    ' word, and either spelling is accepted as the label.
                    posicao = verifica_linha_texto_2(TextBox1, txtpesquisar, "Identi dade")
                    If posicao <> 0 Then
                        ' The fields use fixed offsets after the label: the number is on the next
                        ' line, the issuer three lines down and the issue date five lines down.
                        ' Unlike nascimento, emissaodoc keeps the date as text.
                        txtvalor = conteudo_linha_fora_caracter(TextBox1, posicao + 1, " ")
                        .Item("numerodoc") = txtvalor

                        txtvalor = my_trim(conteudo_linha(TextBox1, posicao + 3))
                        .Item("orgaodoc") = txtvalor

                        txtvalor = conteudo_linha_caracteres_validos(TextBox1, posicao + 5, "0123456789/")
                        If IsDate(txtvalor) Then
                            .Item("emissaodoc") = txtvalor
                        End If
                    End If


                    txtpesquisar = "Sexo"
                    posicao = verifica_linha_texto(TextBox1, txtpesquisar)
                    If posicao <> 0 Then
                        txtvalor = my_trim(conteudo_linha(TextBox1, posicao + 1))
                        ' Only a leading "M" gives Masculino. Any other text, including an empty
                        ' line, gives Feminino.
                        If Mid(txtvalor, 1, 1) = "M" Then
                            .Item("sexo") = "Masculino"
                        Else
                            .Item("sexo") = "Feminino"
                        End If
                    End If

                    ' The driver's name can wrap onto a second line. That line is appended unless
                    ' it starts with CPF or CNPJ, which marks the next field.
                    txtpesquisar = "Nome do Principal Condutor:"
                    posicao = verifica_linha_texto_2(TextBox1, txtpesquisar, "Nome do Pri nci pal Condutor:")
                    If posicao <> 0 Then
                        txtvalor = my_trim(conteudo_linha(TextBox1, posicao + 1))
                        nomes = my_trim(conteudo_linha(TextBox1, posicao + 2))
                        If Mid(nomes, 1, 3) <> "CPF" And Mid(nomes, 1, 4) <> "CNPJ" Then
                            txtvalor = txtvalor & " " & nomes
                        End If
                        ' Both the driver name and the client name go through the same space
                        ' handling and upper-casing, so the comparison ignores case and spacing.
                        ' Marital status is recorded only when the driver is the client.
                        txtvalor = my_trim(conteudo_linha_fora_caracter_string(txtvalor, " "))
                        txtvalor = UCase(txtvalor)
                        nomes = my_trim(conteudo_linha_fora_caracter_string(stImporta.nomecliente, " "))
                        nomes = UCase(nomes)
                        If txtvalor = nomes Then
                            txtpesquisar = "Estado civil do principal condutor:"
                            posicao = verifica_linha_texto_2(TextBox1, txtpesquisar, "Estado ci v i l do pri nci pal condutor:")
                            If posicao <> 0 Then
                                txtvalor = my_trim(conteudo_linha(TextBox1, posicao + 1))
                                txtvalor = conteudo_linha_fora_caracter_string(txtvalor, " ")
                                txtvalor = UCase(txtvalor)
                                ' Only the first five letters decide the code. For example,
                                ' "CASADO(A)" becomes "CASAD" and maps to 2, while an unrecognised
                                ' status maps to -1.
                                Select Case Mid(txtvalor, 1, 5)
                                    Case "SOLTE"
                                        .Item("ecivil") = 1
                                    Case "CASAD"
                                        .Item("ecivil") = 2
                                    Case "DIVOR"
                                        .Item("ecivil") = 3
                                    Case Else
                                        .Item("ecivil") = -1
                                End Select
                            End If
                        End If
                    End If
                    ' The CNH number is always stored as blank, whichever branch ran.
                    .Item("numerocnh") = ""
                Else
                    txtpesquisar = "CNPJ"
                    posicao = verifica_linha_texto_segunda(TextBox1, txtpesquisar)
                    If posicao <> 0 Then
                        ' Digits, dots, hyphens and slashes are kept, and length 18 matches the
                        ' layout "00.000.000/0000-00". Any other length leaves cnpj unset.
                        txtvalor = conteudo_linha_caracteres_validos(TextBox1, posicao + 1, "0123456789.-/")
                        If txtvalor <> "" Then
                            If Len(txtvalor) = 18 Then
                                .Item("cnpj") = txtvalor
                            End If
                        End If
                    End If
                End If
            End With
            ' The address step runs for both person types. It needs a nine-character CEP such as
            ' "00000-000" and is skipped otherwise.
            txtpesquisar = "CEP de Residência"
            posicao = verifica_linha_texto_2(TextBox1, txtpesquisar, "CEP de Resi dênci a")
            If posicao <> 0 Then
                txtvalor = my_trim(conteudo_linha_caracteres_validos(TextBox1, posicao + 1, "0123456789-"))
                If Len(txtvalor) = 9 Then
                    com = txtvalor
                    Dim ednumerounico As String = ""
                    Dim nomerazao As String = ""
                    ' Failures in the CEP lookup are swallowed here, so a missing address never
                    ' cancels the client data or the phone and e-mail steps that follow.
                    Try
                        ' The lookup table is cleared first so that Rows(0) can only come from
                        ' this CEP's lookup.
                        DsComunicacao.completa_cep.Rows.Clear()
                        popular_tabela_cep(com, 2, DsComunicacao.completa_cep)
                        If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                            With DsComunicacao.completa_cep.Rows(0)
                                dsImportaMemoria.endereco.Rows.Add()
                                ' Every assignment below targets the last endereco row, which is
                                ' the row just added.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = com
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                                ' The city is cut to 40 characters.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(.Item("cidade"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")
                                ' Number and complement start out blank, so they hold a value even
                                ' when the Complemento label is not found.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = ""
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = ""
                                txtpesquisar = "Complemento"
                                posicao = verifica_linha_texto(TextBox1, txtpesquisar)
                                If posicao <> 0 Then
                                    txtvalor = my_trim(conteudo_linha(TextBox1, posicao + 1))
                                    ' A lone "-" means the proposal has no complement, so the
                                    ' blank is kept. Otherwise up to 20 characters are stored.
                                    If txtvalor <> "-" Then
                                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = Mid(txtvalor, 1, 20)
                                    End If
                                    ' The street line comes just before the Complemento label. If
                                    ' the line above it is not the LOGRADOURO label, it is taken
                                    ' as a wrapped part of the street and placed in front.
                                    txtvalor = my_trim(conteudo_linha(TextBox1, posicao - 1))
                                    nomes = my_trim(conteudo_linha(TextBox1, posicao - 2))
                                    txtvalor = UCase(txtvalor)
                                    nomes = UCase(nomes)
                                    If Mid(nomes, 1, 10) <> "LOGRADOURO" Then
                                        txtvalor = nomes & " " & txtvalor
                                    End If
                                    ' The street text goes through
                                    ' conteudo_linha_enquanto_cadeia_inverso twice with the digit
                                    ' set. A non-empty result, cut to 10 characters, becomes the
                                    ' house number.
                                    txtvalor = conteudo_linha_enquanto_cadeia_inverso(txtvalor, "0123456789")
                                    txtvalor = conteudo_linha_enquanto_cadeia_inverso(txtvalor, "0123456789")
                                    If txtvalor <> "" Then
                                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = Mid(txtvalor, 1, 10)
                                    End If
                                End If
                            End With
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

            ' These four variables hold the first to fourth phone numbers found, and a1 to a4 hold
            ' their type codes. Each code starts at 1 for "F" and 2 otherwise.
            datas = ""
            rgs = ""
            orgaos = ""
            vigencias3 = ""
            a1 = IIf(stImporta.pessoa = "F", 1, 2)
            a2 = IIf(stImporta.pessoa = "F", 1, 2)
            a3 = IIf(stImporta.pessoa = "F", 1, 2)
            a4 = IIf(stImporta.pessoa = "F", 1, 2)
            txtpesquisar = "Telefone"
            posicao = verifica_linha_texto(TextBox1, txtpesquisar)
            If posicao <> 0 Then
                txtvalor = conteudo_linha_caracteres_validos(TextBox1, posicao + 1, "0123456789-()")
                txtvalor = my_trim(txtvalor)
                If txtvalor <> "" And txtvalor <> "-" Then
                    ' A number such as "(11)98765-4321" has length 14 and a "9" right after the
                    ' ")", so it gets code 3 and is stored as "(11) 98765-4321". A number such as
                    ' "(11)3456-7890" keeps its starting code and becomes "(11) 3456-7890".
                    If Len(txtvalor) = 14 Then
                        a1 = 3
                    End If
                    If Mid(txtvalor, 4, 1) = ")" Then
                        If Mid(txtvalor, 5, 1) = "9" Then
                            a1 = 3
                        End If
                        txtvalor = Mid(txtvalor, 1, 4) & " " & Mid(txtvalor, 5, Len(txtvalor) - 4)
                    End If
                    datas = txtvalor
                End If
            End If
            ' A second "Telefone" label is searched for from the line after the first one. When
            ' the first search found nothing, this search starts from 1. If no second label is
            ' found, the spaced spelling is tried with the zeroed position as the start.
            posicao = posicao + 1
            posicao = verifica_linha_texto_apartirdalinha(TextBox1, txtpesquisar, posicao)
            If posicao = 0 Then
                posicao = verifica_linha_texto_apartirdalinha(TextBox1, "Te lef one", posicao)
            End If

            If posicao <> 0 Then

                ' The three lines after the second label are read as the second, third and fourth
                ' numbers, using the same length and area-code rules as the first number.
                txtvalor = conteudo_linha_caracteres_validos(TextBox1, posicao + 1, "0123456789-()")
                txtvalor = my_trim(txtvalor)
                If txtvalor <> "" And txtvalor <> "-" Then
                    If Len(txtvalor) = 14 Then
                        a2 = 3
                    End If
                    If Mid(txtvalor, 4, 1) = ")" Then
                        If Mid(txtvalor, 5, 1) = "9" Then
                            a2 = 3
                        End If
                        txtvalor = Mid(txtvalor, 1, 4) & " " & Mid(txtvalor, 5, Len(txtvalor) - 4)
                    End If
                    rgs = txtvalor
                End If

                txtvalor = conteudo_linha_caracteres_validos(TextBox1, posicao + 2, "0123456789-()")
                txtvalor = my_trim(txtvalor)
                If txtvalor <> "" And txtvalor <> "-" Then
                    If Len(txtvalor) = 14 Then
                        a3 = 3
                    End If
                    If Mid(txtvalor, 4, 1) = ")" Then
                        If Mid(txtvalor, 5, 1) = "9" Then
                            a3 = 3
                        End If
                        txtvalor = Mid(txtvalor, 1, 4) & " " & Mid(txtvalor, 5, Len(txtvalor) - 4)
                    End If
                    orgaos = txtvalor
                End If

                txtvalor = conteudo_linha_caracteres_validos(TextBox1, posicao + 3, "0123456789-()")
                txtvalor = my_trim(txtvalor)
                If txtvalor <> "" And txtvalor <> "-" Then
                    If Len(txtvalor) = 14 Then
                        a4 = 3
                    End If
                    If Mid(txtvalor, 4, 1) = ")" Then
                        If Mid(txtvalor, 5, 1) = "9" Then
                            a4 = 3
                        End If
                        txtvalor = Mid(txtvalor, 1, 4) & " " & Mid(txtvalor, 5, Len(txtvalor) - 4)
                    End If
                    vigencias3 = txtvalor
                End If
            End If


            ' Rows are added in order, and each number is skipped if it repeats an earlier one.
            ' The comparison uses the reformatted text, so identical digits that were formatted
            ' differently count as different.
            If datas <> "" Then
                dsImportaMemoria.fones.Rows.Add()
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = a1
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = datas
            End If
            If rgs <> "" And rgs <> datas Then
                dsImportaMemoria.fones.Rows.Add()
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = a2
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = rgs
            End If
            If orgaos <> "" And orgaos <> datas And orgaos <> rgs Then
                dsImportaMemoria.fones.Rows.Add()
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = a3
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = orgaos
            End If
            If vigencias3 <> "" And vigencias3 <> datas And vigencias3 <> rgs And vigencias3 <> orgaos Then
                dsImportaMemoria.fones.Rows.Add()
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = a4
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = vigencias3
            End If

            ' The primary spelling has a stray space, and the normal spelling is the alternate.
            ' The address is read from the label line itself, after the colon.
            txtpesquisar = "E-mai l do Segurado:"
            posicao = verifica_linha_texto_2(TextBox1, txtpesquisar, "E-mail do Segurado:")
            If posicao <> 0 Then
                txtvalor = my_trim(conteudo_linha(TextBox1, posicao))
                txtvalor = conteudo_linha_apostexto(txtvalor, ":")
                txtvalor = Trim(txtvalor)
                txtvalor = conteudo_linha_fora_caracter_string(txtvalor, " ")


                txtvalor = Trim(txtvalor)
                ' Text without "@" is not treated as an e-mail, and no internet row is added for
                ' it.
                If verificar_texto_existe_string(txtvalor, "@") = True Then
                    dsImportaMemoria.internet.Rows.Add()
                    dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1)("email") = txtvalor
                End If
            End If


            ' confirma is set only on this success path. An exception anywhere above skips it.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
