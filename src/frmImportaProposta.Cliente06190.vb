' Fills the in-memory client, address, phone and e-mail tables from a proposal whose text is held
' in TextBox1, by finding label lines and reading values at fixed line offsets from them. The
' offsets depend on stImporta.tipoproposta: "NR" uses one layout and every other value uses
' another. The client row is filled first, then the address, phones and e-mails.
' stImporta.confirma is set only when the whole pass finishes without an exception.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Net.NetworkInformation
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPrinting.Control
Imports Relatorios

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after a full pass and False if any step throws; on False, rows already added to
    ''' dsImportaMemoria stay in place and confirma is left unchanged. The variable ecivil is reused
    ''' as the line index of each label found, and cpf is reused as scratch text for every field.
    ''' </summary>
    Public Function carregar_cliente_06190_todas() As Boolean
        Try
            ' A row is added but the fields are written to Rows(0), so the new row is the one
            ' filled only when the cliente table starts empty.
            dsImportaMemoria.cliente.Rows.Add()
            Dim cl As DataRow
            Dim ecivil As Integer
            Dim cpf As String
            Dim con As String
            Dim op As String
            Dim tp As String
            cl = dsImportaMemoria.cliente.Rows(0)

            ' -1 stays when no marital-status text is recognised, including for non-"F" clients.
            cl.Item("ecivil") = -1
            cl.Item("pessoa") = stImporta.pessoa
            cl.Item("nome") = stImporta.nomecliente

            ' Only "F" clients get marital status, CPF, birth date, sex and document fields; every
            ' other pessoa value goes to the CNPJ branch.
            If stImporta.pessoa = "F" Then
                ecivil = verifica_linha_texto(TextBox1, "O principal condutor é o próprio segurado?")
                ' The code treats a zero line index as "label not found"; any non-zero index
                ' converts to True here and in the later If (ecivil) checks.
                If (ecivil) Then
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                    ' The answer is on the line after the question; either capitalisation of "Sim"
                    ' means the insured is the main driver, so the insured's own marital status is
                    ' read.
                    If verificar_texto_existe_string(cpf, "Sim") Or verificar_texto_existe_string(cpf, "sim") Then
                        ecivil = verifica_linha_texto(TextBox1, "Estado civil:")
                        If ecivil = 0 Then
                            ecivil = verifica_linha_texto(TextBox1, "Estado Civil:")
                        End If

                        If (ecivil) Then
                            ' For "NR" the status is on the label line itself; for other layouts
                            ' it sits two lines above the label.
                            If stImporta.tipoproposta = "NR" Then
                                cpf = my_trim(conteudo_linha(TextBox1, ecivil))
                            Else
                                cpf = my_trim(conteudo_linha(TextBox1, ecivil - 2))
                            End If
                            ' Upper-casing lets the fragment checks below match any
                            ' capitalisation. The checks run in sequence, so a later match
                            ' overwrites an earlier one; "VIÚVA" and "VIUVA" both end as 5.
                            cpf = UCase(cpf)
                            If verificar_texto_existe_string(cpf, "CASAD") Then
                                cl.Item("ecivil") = 2
                            End If
                            If verificar_texto_existe_string(cpf, "SOLTEIR") Then
                                cl.Item("ecivil") = 1
                            End If
                            If verificar_texto_existe_string(cpf, "DIVORCIA") Then
                                cl.Item("ecivil") = 3
                            End If
                            If verificar_texto_existe_string(cpf, "DESQUITA") Then
                                cl.Item("ecivil") = 4
                            End If
                            If verificar_texto_existe_string(cpf, "VIUV") Then
                                cl.Item("ecivil") = 5
                            End If
                            If verificar_texto_existe_string(cpf, "VIÚV") Then
                                cl.Item("ecivil") = 5
                            End If

                        End If

                    Else
                        ' When the insured is not the main driver, status 2 is inferred only from
                        ' a relation line containing "ônjuge". The fragment leaves out the first
                        ' letter so both capitalisations match. The second label wording is tried
                        ' only if the first is absent.
                        ecivil = verifica_linha_texto(TextBox1, "relação dele com o segurado")
                        If (ecivil) Then
                            cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                            If verificar_texto_existe_string(cpf, "ônjuge") Then

                                cl.Item("ecivil") = 2

                            End If

                        Else
                            ecivil = verifica_linha_texto(TextBox1, "relação do principal condutor com o segurado")
                            If (ecivil) Then
                                cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                                If verificar_texto_existe_string(cpf, "ônjuge") Then

                                    cl.Item("ecivil") = 2

                                End If
                            End If

                        End If
                    End If

                End If
                ' For "NR" the CPF is one line above "Proponente"; for other layouts it is four
                ' lines below.
                ecivil = verifica_linha_texto(TextBox1, "Proponente")
                If (ecivil) Then
                    If stImporta.tipoproposta = "NR" Then
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil - 1))
                    Else
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil + 4))
                    End If

                    ' Only a value of exactly 14 characters is kept, the length of a formatted CPF
                    ' such as 123.456.789-09; anything else leaves cpf unset.
                    If Len(cpf) = 14 Then
                        cl.Item("cpf") = cpf
                    End If

                End If
                ecivil = verifica_linha_texto(TextBox1, "Data Nasc")
                If (ecivil) Then

                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                    ' Only the first block of the line is tested, so trailing text after the date
                    ' does not stop IsDate from accepting it.
                    cpf = bloco_da_linha(cpf, 1)
                    If IsDate(cpf) Then
                        cl.Item("nascimento") = CDate(cpf)
                    End If

                End If
                ' Default document type; the "Órgão Exp" section below may overwrite it.
                cl.Item("tipodoc") = 1
                ecivil = verifica_linha_texto(TextBox1, "Sexo")
                If (ecivil) Then

                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                    cpf = UCase(cpf)
                    ' If neither word is found, sexo is left unset.
                    If verificar_texto_existe_string(cpf, "MASCULINO") Then
                        cl.Item("sexo") = "M"
                    Else
                        If verificar_texto_existe_string(cpf, "FEMININO") Then
                            cl.Item("sexo") = "F"
                        End If
                    End If

                End If
                cl.Item("numerocnh") = ""
                cl.Item("tipodoc") = 1
                ecivil = verifica_linha_texto(TextBox1, "Órgão Exp")
                If (ecivil) Then
                    ' In the "NR" layout the line two above "Órgão Exp" names the document type,
                    ' the line above holds its number, and the line below holds the issuing body
                    ' followed by the issue date.
                    If stImporta.tipoproposta = "NR" Then

                        cpf = my_trim(conteudo_linha(TextBox1, ecivil - 2))
                        ' A CNH document also copies its number into numerocnh; numerodoc is set
                        ' from the same line either way.
                        If verificar_texto_existe_string(cpf, "CNH") Then

                            cpf = my_trim(conteudo_linha(TextBox1, ecivil - 1))
                            cl.Item("numerocnh") = cpf

                        End If
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil - 1))
                        cl.Item("numerodoc") = cpf
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil - 2))
                        ' Any type text without "IDENT" is stored as 3.
                        If verificar_texto_existe_string(cpf, "IDENT") Then
                            cl.Item("tipodoc") = 1
                        Else
                            cl.Item("tipodoc") = 3
                        End If
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                        ' The issue date is taken from the last block and stored only if it parses
                        ' as a date; the issuing body is the first block, cut to 10 characters.
                        op = ultimo_bloco(cpf)
                        If IsDate(op) Then

                            cl.Item("emissaodoc") = op

                        End If

                        op = bloco_da_linha(cpf, 1)
                        cl.Item("orgaodoc") = Mid(op, 1, 10)

                    Else
                        ' In the other layout the issuing body is the line below the label, the
                        ' number is the last block of the line above (cut to 15), the issue date
                        ' is three lines below, and the type text is six lines below.
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                        cl.Item("orgaodoc") = Mid(cpf, 1, 10)
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil - 1))
                        cpf = ultimo_bloco(cpf)
                        cl.Item("numerodoc") = Mid(cpf, 1, 15)

                        cpf = my_trim(conteudo_linha(TextBox1, ecivil + 3))
                        If IsDate(cpf) Then
                            cl.Item("emissaodoc") = cpf
                        End If
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil + 6))
                        If verificar_texto_existe_string(cpf, "IDENT") Then
                            cl.Item("tipodoc") = 1
                        Else
                            cl.Item("tipodoc") = 3
                        End If
                    End If

                End If
            Else
                ' Same positions as the CPF lookup, but a value is kept only at exactly 18
                ' characters, the length of a formatted CNPJ such as 12.345.678/0001-90.
                ecivil = verifica_linha_texto(TextBox1, "Proponente")
                If (ecivil) Then
                    If stImporta.tipoproposta = "NR" Then
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil - 1))
                    Else
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil + 4))
                    End If

                    If Len(cpf) = 18 Then
                        cl.Item("cnpj") = cpf
                    End If

                End If

            End If
            ' The client row is not used below this point.
            cl = Nothing
            If stImporta.tipoproposta = "NR" Then
                ' For "NR" the address is not read from the text. Only the CEP is taken, and
                ' street, district, city and state come from a lookup on it.
                ecivil = verifica_linha_texto(TextBox1, "Estado Cep")
                If (ecivil) Then
                    ' After this step ecivil points at the CEP line, so ecivil + 1 below is the
                    ' house-number line, two lines after the label.
                    ecivil = ecivil + 1
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil))
                    ' The first 9 characters cover a formatted CEP such as 12345-678; any text
                    ' after it on the line is dropped.
                    Dim cep As String = Mid(cpf, 1, 9)

                    Dim num As String
                    Dim comp As String
                    num = ""
                    comp = ""
                    Try
                        ' The lookup table is cleared first so that Rows.Count and Rows(0) reflect
                        ' only this CEP.
                        DsComunicacao.completa_cep.Rows.Clear()
                        popular_tabela_cep(cep, 2, DsComunicacao.completa_cep)
                        ' With no lookup result no address row is added, and the house number and
                        ' complement are skipped.
                        If DsComunicacao.completa_cep.Rows.Count Then
                            Dim drr As DataRow
                            drr = DsComunicacao.completa_cep.Rows(0)
                            dsImportaMemoria.endereco.Rows.Add()
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = drr.Item("tipologradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = drr.Item("logradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = drr.Item("bairro")
                            ' The city is cut to 40 characters; the other lookup fields are copied
                            ' as they are.
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(drr.Item("cidade"), 1, 40)
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = drr.Item("estado")
                            cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(cpf, 1, 10)
                            ecivil = verifica_linha_texto(TextBox1, "Número Complemento")
                            If (ecivil) Then
                                con = conteudo_linha(TextBox1, ecivil + 1)
                                ' A line whose first block is "Autorizo" is not taken as a
                                ' complement; otherwise up to 20 characters are stored.
                                If bloco_da_linha(con, 1) <> "Autorizo" Then
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(con, 1, 20)
                                End If
                            End If

                            drr = Nothing
                        End If
                    Catch ex As Exception

                    End Try
                End If
            Else


                ' In the other layout every address part is read at a fixed offset from
                ' "Endereço": the street line is one above, the CEP four above, then district,
                ' city, number and state at +3, +5, +7 and +9.
                ecivil = verifica_linha_texto(TextBox1, "Endereço")
                If (ecivil) Then
                    dsImportaMemoria.endereco.Rows.Add()
                    Dim endr As DataRow
                    endr = dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil - 1))
                    tp = bloco_da_linha(cpf, 1)
                    ' Over-long values are skipped here rather than cut down, unlike the
                    ' truncation with Mid in the "NR" branch. The limits are 10 for type, 60 for
                    ' street, 40 for city and district, and 10 for number.
                    If Not (Len(tp) > 10) Then
                        endr.Item("tipologradouro") = tp
                    End If

                    ' The street is whatever follows the street-type text on the same line.
                    tp = my_trim(conteudo_linha_apostexto(cpf, endr.Item("tipologradouro")))
                    If Not (Len(tp) > 60) Then
                        endr.Item("logradouro") = tp
                    End If

                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 5))
                    If Not (Len(cpf) > 40) Then
                        endr.Item("cidade") = cpf

                    End If

                    cpf = my_trim(conteudo_linha(TextBox1, ecivil - 4))
                    ' A CEP is kept only at exactly 9 characters, and a state only at exactly 2.
                    If Len(cpf) = 9 Then
                        endr.Item("cep") = cpf

                    End If

                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 3))
                    If Not (Len(cpf) > 40) Then
                        endr.Item("bairro") = cpf

                    End If

                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 7))
                    If Not (Len(cpf) > 10) Then
                        endr.Item("numero") = cpf

                    End If
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 9))
                    If Len(cpf) = 2 Then
                        endr.Item("estado") = cpf

                    End If

                    ecivil = verifica_linha_texto(TextBox1, "Complemento")
                    If (ecivil) Then
                        cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                        ' A "CEP" value means the line after "Complemento" holds the next label
                        ' rather than a complement, so nothing is stored.
                        If cpf <> "CEP" Then
                            If Not (Len(cpf) > 20) Then
                                endr.Item("complemento") = cpf
                            End If
                        End If
                    End If
                    endr = Nothing
                End If
            End If

            If stImporta.tipoproposta = "NR" Then
                ecivil = verifica_linha_texto(TextBox1, "Telefone")
                If (ecivil) Then
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                    ' For "NR" the phone is on the line after "Telefone", but the mobile is on the
                    ' line before "Celular". A line is used only if it starts with a digit or "(",
                    ' so label text is not taken as a number.
                    If IsNumeric(Mid(cpf, 1, 1)) Or (Mid(cpf, 1, 1)) = "(" Then
                        ' The value is reduced with the set of digits, space, parentheses and
                        ' hyphen; a blank result adds no row.
                        cpf = conteudo_linha_enquanto_cadeia(cpf, "01234567890 ()-")
                        If my_trim(cpf) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            ' Landline numbers are stored with tipo 6 and the "Celular" number
                            ' with tipo 3.
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = cpf

                        End If
                    End If

                End If
                ecivil = verifica_linha_texto(TextBox1, "Celular")
                If (ecivil) Then
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil - 1))
                    If IsNumeric(Mid(cpf, 1, 1)) Or (Mid(cpf, 1, 1)) = "(" Then
                        cpf = conteudo_linha_enquanto_cadeia(cpf, "01234567890 ()-")
                        If my_trim(cpf) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = cpf

                        End If
                    End If

                End If
            Else
                ' The other layout reads "Telefone 1" and "Telefone 2" from the line after each
                ' label, both as tipo 6, without the first-character check. Each non-blank result
                ' adds its own row.
                ecivil = verifica_linha_texto(TextBox1, "Telefone 1")
                If (ecivil) Then
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                    If my_trim(cpf) <> "" Then
                        cpf = conteudo_linha_enquanto_cadeia(cpf, "01234567890 ()-")
                        If my_trim(cpf) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = cpf

                        End If
                    End If

                End If
                ecivil = verifica_linha_texto(TextBox1, "Telefone 2")
                If (ecivil) Then
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                    If my_trim(cpf) <> "" Then
                        cpf = conteudo_linha_enquanto_cadeia(cpf, "01234567890 ()-")
                        If my_trim(cpf) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = cpf

                        End If
                    End If

                End If

            End If
            If stImporta.tipoproposta = "NR" Then
                ' For "NR" the e-mail is expected on the line after "Celular"; it is stored only
                ' if it contains "@".
                ecivil = verifica_linha_texto(TextBox1, "Celular")
                If (ecivil) Then
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                    If (verificar_texto_existe_string(cpf, "@")) Then
                        dsImportaMemoria.internet.Rows.Add()

                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = cpf

                    End If


                End If

            Else
                ' Both the line above and the line below "E-mail" are checked, so this layout can
                ' add up to two e-mail rows.
                ecivil = verifica_linha_texto(TextBox1, "E-mail")
                If (ecivil) Then
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil - 1))
                    If (verificar_texto_existe_string(cpf, "@")) Then
                        dsImportaMemoria.internet.Rows.Add()

                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = cpf

                    End If
                    cpf = my_trim(conteudo_linha(TextBox1, ecivil + 1))
                    If (verificar_texto_existe_string(cpf, "@")) Then
                        dsImportaMemoria.internet.Rows.Add()

                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = cpf

                    End If
                End If


            End If

            ' Reached only when no exception occurred above, so confirma marks a completed import.
            stImporta.confirma = True

            Return True
        Catch ex As Exception
            Return False

        End Try

    End Function

End Class
