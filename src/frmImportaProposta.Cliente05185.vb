' Parses the proposal text held in TextBox1 into the in-memory tables of dsImportaMemoria. It
' produces one cliente row and, when the text allows, an endereco row, up to two fones rows and an
' internet row. carregar_cliente_05185 finds each field by searching for fixed label lines, then
' reads the line before or after the label and cuts it into blocks with the form's text helpers.
' stImporta must already hold the person type and client name. The address step clears and refills
' DsComunicacao.completa_cep before reading it, and stImporta.confirma is set only when the whole
' parse finishes without an exception.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Porto"
    Public Function carregar_cliente_05185() As Boolean
        Try

            dsImportaMemoria.cliente.Rows.Add()
            Dim ln As Integer
            Dim s As String
            Dim s1 As String
            Dim s2 As String
            Dim s3 As String
            Dim s4 As String
            ' Every write below targets row 0, so this relies on the row just added being the only
            ' row in cliente.
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 stays as the marital status whenever none of the keywords below is found.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then

                    ' The marital status and sex words are read from the line after this label,
                    ' and the birth date from the last block of the line before it; ln = 0 means
                    ' the label was not found.
                    ln = verifica_linha_texto(TextBox1, "Sexo Estado Civil Profissão")
                    If ln <> 0 Then
                        s = my_trim(conteudo_linha(TextBox1, ln + 1))
                        '1=solteiro,2=casado,3=divorciado
                        If verificar_texto_existe_string(s, "Casado") Or verificar_texto_existe_string(s, "CASADO") Then
                            .Item("ecivil") = 2
                        Else
                            If verificar_texto_existe_string(s, "Divorciado") Or verificar_texto_existe_string(s, "DIVORCIADO") Then
                                .Item("ecivil") = 3
                            Else
                                If verificar_texto_existe_string(s, "Solteiro") Or verificar_texto_existe_string(s, "SOLTEIRO") Then
                                    .Item("ecivil") = 1
                                End If
                            End If
                        End If

                        If verificar_texto_existe_string(s, "Masculino") Then
                            .Item("sexo") = "M"
                        Else
                            If verificar_texto_existe_string(s, "Feminino") Then
                                .Item("sexo") = "F"
                            Else
                                .Item("sexo") = ""
                            End If
                        End If

                        s = my_trim(conteudo_linha(TextBox1, ln - 1))
                        s = my_trim(ultimo_bloco(s))
                        If IsDate(s) Then
                            .Item("nascimento") = CDate(s)
                        End If
                    Else

                        ' This runs only when the label above is missing: it searches for the
                        ' client's name, starting from 50, and reads marital status, birth date
                        ' and sex from that same line.
                        ln = verifica_linha_texto_apartirdalinha(TextBox1, my_trim(stImporta.nomecliente), 50)
                        If ln <> 0 Then
                            s = my_trim(conteudo_linha(TextBox1, ln))
                            If verificar_texto_existe_string(s, "Casado") Or verificar_texto_existe_string(s, "CASADO") Then
                                .Item("ecivil") = 2
                            Else
                                If verificar_texto_existe_string(s, "Divorciado") Or verificar_texto_existe_string(s, "DIVORCIADO") Then
                                    .Item("ecivil") = 3
                                Else
                                    If verificar_texto_existe_string(s, "Solteiro") Or verificar_texto_existe_string(s, "SOLTEIRO") Then
                                        .Item("ecivil") = 1
                                    End If
                                End If
                            End If
                            s1 = my_trim(conteudo_linha_numero(s))
                            ' Keeps the leading run of digits and slashes, so a block such as
                            ' "01/02/1980" can pass IsDate while trailing text is dropped.
                            s1 = my_trim(conteudo_linha_enquanto_cadeia(s1, "0123456789/"))
                            If IsDate(s1) Then
                                .Item("nascimento") = CDate(s1)
                            End If

                            If stImporta.versao = "Affinity" Then
                                ' For this layout the sex is either the full word as the last
                                ' block or a single "F"/"M" letter as the block before it; a line
                                ' ending in "... M Casado" yields "M".
                                s1 = my_trim(ultimo_bloco(s))
                                'sexo
                                If UCase(s1) = "MASCULINO" Or UCase(s1) = "FEMININO" Then
                                    If UCase(s1) = "MASCULINO" Then .Item("sexo") = "M"
                                    If UCase(s1) = "FEMININO" Then .Item("sexo") = "F"
                                Else
                                    s1 = my_trim(tirar_ultimo_bloco(s))
                                    s1 = my_trim(ultimo_bloco(s1))
                                    If s1 = "F" Then
                                        .Item("sexo") = "F"
                                    Else
                                        If s1 = "M" Then
                                            .Item("sexo") = "M"
                                        End If
                                    End If
                                End If
                            Else

                                If verificar_texto_existe_string(s, "Masculino") Then
                                    .Item("sexo") = "M"
                                Else
                                    If verificar_texto_existe_string(s, "Feminino") Then
                                        .Item("sexo") = "F"
                                    Else
                                        .Item("sexo") = ""
                                    End If
                                End If

                            End If


                        End If
                    End If

                    ' The label variants are tried in order and the first match wins; the
                    ' identifier is read from the line after it.
                    ln = verifica_linha_texto(TextBox1, "Nome do(a) Proponente/Segurado(a) CNPJ/CPF")
                    If ln = 0 Then ln = verifica_linha_texto(TextBox1, "Nome do(a) Proponente/Segurado(a) CPF/CNPJ")
                    If ln = 0 Then ln = verifica_linha_texto(TextBox1, "Nome do Segurado(a) CPF/CNPJ")
                    If ln = 0 Then ln = verifica_linha_texto(TextBox1, "Nome do(a) Segurado(a) CPF/CNPJ")
                    If ln <> 0 Then
                        s = my_trim(conteudo_linha(TextBox1, ln + 1))
                        s1 = my_trim(ultimo_bloco(s))
                        ' A last block under 10 characters cannot be a full identifier, so the
                        ' block before it is taken instead.
                        If Len(s1) < 10 Then
                            s = tirar_ultimo_bloco(s)
                            s1 = my_trim(ultimo_bloco(s))
                        End If

                        ' A trailing "*" marker is dropped, so "123.456.789-01*" becomes
                        ' "123.456.789-01".
                        If Len(s1) > 0 AndAlso Mid(s1, Len(s1), 1) = "*" Then
                            s1 = Mid(s1, 1, Len(s1) - 1)
                        End If
                        ' 14 characters is taken as an already punctuated CPF. For 12 characters
                        ' the dots are inserted: "123456789-01" becomes "123" & "." & "456" & "."
                        ' & "789-01", giving "123.456.789-01".
                        If Len(s1) = 14 Then
                            .Item("cpf") = s1
                        Else
                            If Len(s1) = 12 Then
                                .Item("cpf") = Mid(s1, 1, 3) & "." & Mid(s1, 4, 3) & "." & Mid(s1, 7, 6)
                            End If
                        End If

                    End If

                    .Item("tipodoc") = 1

                    ' Document number, issuing body and issue date are read from the line after
                    ' this label.
                    ln = verifica_linha_texto(TextBox1, "RG Órgão Emissor Data")
                    If ln <> 0 Then
                        s = my_trim(conteudo_linha(TextBox1, ln))


                        ' When the label line also mentions a birth date, the data line ends with
                        ' that date. It is stored and then cut off, so the last remaining block is
                        ' the issue date.
                        If verificar_texto_existe_string(s, "Nascimento") Then
                            s = my_trim(conteudo_linha(TextBox1, ln + 1))
                            s1 = my_trim(ultimo_bloco(s))
                            If IsDate(s1) Then
                                .Item("nascimento") = CDate(s1)
                            End If
                            s = my_trim(tirar_ultimo_bloco(s))
                        Else
                            s = my_trim(conteudo_linha(TextBox1, ln + 1))
                        End If

                        ' The number is the leading run of digits, spaces, "-" and "X". A run
                        ' longer than 15 characters is rejected, and numerodoc is then left unset.
                        s1 = my_trim(conteudo_linha_enquanto_cadeia(s, "0123456789 -X"))
                        If Not (Len(s1) > 15) Then
                            .Item("numerodoc") = s1
                        End If

                        s1 = ultimo_bloco(s)
                        If IsDate(s1) Then
                            .Item("emissaodoc") = s1
                        End If


                        Try
                            ' The issuing body is whatever lies between the number and the date,
                            ' capped at 10 characters. If either field was never set this can
                            ' throw, and orgaodoc is then simply left unset.
                            s1 = my_trim(conteudo_linha_entretexto(s, .Item("numerodoc"), .Item("emissaodoc")))
                            If Len(s1) > 10 Then
                                s1 = Mid(s1, 1, 10)
                            End If
                            .Item("orgaodoc") = s1
                        Catch ex As Exception

                        End Try
                    End If
                    .Item("numerocnh") = ""
                Else  'PJ
                    ' Unlike the CPF path, only two label variants are accepted here, and the
                    ' value is kept only when it has exactly 18 characters, the punctuated CNPJ
                    ' length.
                    ln = verifica_linha_texto(TextBox1, "Nome do(a) Proponente/Segurado(a) CNPJ/CPF")
                    If ln = 0 Then ln = verifica_linha_texto(TextBox1, "Nome do(a) Proponente/Segurado(a) CPF/CNPJ")
                    If ln <> 0 Then

                        s = my_trim(conteudo_linha(TextBox1, ln + 1))
                        s1 = my_trim(ultimo_bloco(s))
                        If Len(s1) < 10 Then
                            s = tirar_ultimo_bloco(s)
                            s1 = my_trim(ultimo_bloco(s))
                        End If
                        If Len(s1) > 0 AndAlso Mid(s1, Len(s1), 1) = "*" Then
                            s1 = Mid(s1, 1, Len(s1) - 1)
                        End If
                        If Len(s1) = 18 Then
                            .Item("cnpj") = s1
                        End If
                    End If
                End If
            End With

            ln = verifica_linha_texto(TextBox1, "Cidade UF Telefone")
            If ln <> 0 Then
                ' The CEP is the last block of the line just above the city/state/phone label, and
                ' that same line also carries street, number, complement and neighbourhood.
                s = my_trim(conteudo_linha(TextBox1, ln - 1))
                s1 = my_trim(ultimo_bloco(s))


                If Len(s1) = 8 Or Len(s1) = 9 Then
                    ' An 8-character value with five leading digits gets the hyphen inserted:
                    ' "12345678" becomes "12345-678". After this only 9-character values go on to
                    ' the lookup.
                    If IsNumeric(Mid(s1, 1, 5)) Then 'correçao de cep sem -
                        If Len(s1) = 8 Then
                            s1 = Mid(s1, 1, 5) & "-" & Mid(s1, 6, 3)
                        End If
                    End If
                End If
                If Len(s1) = 9 Then
                    Dim s5 As String = s1
                    Dim s6 As String = ""
                    Dim s7 As String = ""
                    Try
                        ' Rows from any earlier lookup are cleared so that Rows(0) below can only
                        ' be a result for this CEP.
                        DsComunicacao.completa_cep.Rows.Clear()
                        popular_tabela_cep(s5, 2, DsComunicacao.completa_cep)
                        If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                            With DsComunicacao.completa_cep.Rows(0)
                                dsImportaMemoria.endereco.Rows.Add()
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = s5
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                                ' The city is cut to 40 characters.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("cidade"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")

                                ' Accents are stripped from both sides before matching. The text
                                ' after the street name is taken, and its first block becomes the
                                ' number. The text between the number and the neighbourhood
                                ' becomes the complement.
                                s = my_trim(conteudo_linha_apostexto(acentos(s), my_trim(acentos(.Item("logradouro")))))
                                s = my_trim(conteudo_linha_numero(s))

                                s1 = bloco_da_linha(s, 1)
                                s2 = my_trim(conteudo_linha_entretexto(acentos(s), acentos(s1), acentos(.Item("bairro"))))
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = s1
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = s2
                            End With
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

            ln = verifica_linha_texto(TextBox1, "Cidade UF Telefone")
            If ln <> 0 Then

                ' The phone line is the first of the next four lines containing "(". If none does,
                ' the fourth line is used as is.
                s = my_trim(conteudo_linha(TextBox1, ln + 1))
                If verificar_texto_existe_string(s, "(") = False Then
                    s = my_trim(conteudo_linha(TextBox1, ln + 2))
                    If verificar_texto_existe_string(s, "(") = False Then
                        s = my_trim(conteudo_linha(TextBox1, ln + 3))
                        If verificar_texto_existe_string(s, "(") = False Then
                            s = my_trim(conteudo_linha(TextBox1, ln + 4))
                        End If
                    End If
                End If
                s1 = s
                ' Without any "(", s1 keeps the whole line, and only the e-mail check at the end
                ' applies to it.
                If verificar_texto_existe_string(s1, "(") Then

                    s1 = my_trim(conteudo_linha_apostexto(s, "("))
                    If s1 <> "" Then

                        If Mid(s1, 1, 1) = ")" Then
                            s3 = "()"
                        Else
                            ' The area code is the three characters after "(", including the ")".
                            ' For "(11) 5555-0000 ..." this gives s3 = "(11)" and s4 =
                            ' "5555-0000", stored as "(11) 5555-0000". An empty "()" is kept as
                            ' is.
                            s3 = "(" & Mid(s1, 1, 3)
                        End If

                        s4 = my_trim(conteudo_linha_apostexto(s1, ")"))
                        s4 = bloco_da_linha(s4, 1)

                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(s3) & " " & my_trim(s4)
                        ' s1 is cut to the text after the number, so the second phone and the
                        ' e-mail only see what follows the first phone.
                        s1 = my_trim(conteudo_linha_apostexto(s1, s4))
                    End If
                End If


                ' Same steps for an optional second phone on the same line, stored with the same
                ' tipo 6.
                If verificar_texto_existe_string(s1, "(") Then

                    s1 = my_trim(conteudo_linha_apostexto(s1, "("))
                    If s1 <> "" Then

                        If Mid(s1, 1, 1) = ")" Then
                            s3 = "()"
                        Else
                            s3 = "(" & Mid(s1, 1, 3)
                        End If

                        s4 = my_trim(conteudo_linha_apostexto(s1, ")"))
                        s4 = bloco_da_linha(s4, 1)

                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(s3) & " " & my_trim(s4)
                        s1 = my_trim(conteudo_linha_apostexto(s1, s4))

                    End If
                End If

                ' Any remaining text longer than 2 characters that contains "@" is stored whole as
                ' one e-mail.
                If s1 <> "" Then
                    If Len(s1) > 2 Then
                        If verificar_texto_existe_string(s1, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = s1
                        End If
                    End If
                End If

            End If
            ' This is reached only if no exception escaped.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Rows added before the failure remain in dsImportaMemoria, and confirma is left
            ' untouched.
            Return False
        End Try
    End Function
#End Region
End Class
