' Reads the plain text of an endorsement proposal held in TextBox1 and fills the in-memory client,
' address, phone and internet tables of dsImportaMemoria, all inside one Boolean function. The
' text is located by label: a line number is found for a label, then the value is cut from that
' line or from lines a fixed distance above or below it. A person ("F") has CPF, birth date,
' identity document, sex and marital status read. Any other value of stImporta.pessoa has only the
' CNPJ read. Address, landline, mobile and email are read in that order for both kinds, and the
' address line number is reused for the landline. Success sets stImporta.confirma and returns
' True; any exception returns False.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_cliente_05355_endosso() As Boolean
        Try
            ' A single blank client row is appended, and the With block below always writes to
            ' Rows(0), so the appended row is the one filled only when the cliente table was empty
            ' before this call.
            dsImportaMemoria.cliente.Rows.Add()
            Dim linha As Integer = 0
            Dim conteudoLinhaT As String = ""
            Dim conteudoLinhaT1 As String = ""
            With dsImportaMemoria.cliente.Rows(0)
                ' Marital status starts as -1 and stays there unless a "Casado", "Solteiro",
                ' "Separado" or "Viúvo" match later sets it to 2, 1, 3 or 5.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then

                    'numero do documento
                    linha = verifica_linha_texto(TextBox1, "Pessoa: Física CPF:")
                    ' Every label search below is guarded the same way: a result of 0 means the
                    ' label was not found and the field is left unset.
                    If linha <> 0 Then
                        conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha))
                        conteudoLinhaT = my_trim(conteudo_linha_apostexto(conteudoLinhaT, "Pessoa: Física CPF:"))
                        conteudoLinhaT = my_trim(conteudo_linha_enquanto_cadeia(conteudoLinhaT, "0123456789.-"))
                        ' Only digits survive, so the CPF mask is rebuilt from positions:
                        ' 12345678909 becomes 123.456.789-09.
                        conteudoLinhaT = conteudo_string_caracteres_validos(conteudoLinhaT, "0123456789")
                        conteudoLinhaT = Trim(conteudoLinhaT)

                        If verificar_texto_existe_string_2(conteudoLinhaT, ".", "-") = False Then
                            conteudoLinhaT = Mid(conteudoLinhaT, 1, 3) & "." & Mid(conteudoLinhaT, 4, 3) & "." & Mid(conteudoLinhaT, 7, 3) & "-" & Mid(conteudoLinhaT, 10, 2)
                        End If
                        .Item("cpf") = conteudoLinhaT
                    End If

                    'nascimento
                    linha = verifica_linha_texto(TextBox1, "Nascimento:")
                    If linha <> 0 Then
                        conteudoLinhaT = conteudo_linha(TextBox1, linha)
                        conteudoLinhaT = conteudo_linha_apostexto(conteudoLinhaT, "Nascimento:")
                        conteudoLinhaT = conteudo_linha_enquanto_cadeia(conteudoLinhaT, "0123456789/")

                        ' Birth date is stored only when the extracted digits and slashes parse as
                        ' a date, and it is converted with CDate, unlike emissaodoc further down,
                        ' which is stored as the text itself.
                        If IsDate(conteudoLinhaT) Then
                            .Item("nascimento") = CDate(conteudoLinhaT)
                        End If

                    End If

                    'documento
                    linha = verifica_linha_texto(TextBox1, "End. Cobrança:")
                    If linha <> 0 Then
                        conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha))
                        conteudoLinhaT = my_trim(conteudo_linha_apostexto(conteudoLinhaT, "Cobrança:"))

                        ' When the text after "Cobrança:" starts with "Cliente" or "Corretor", the
                        ' document data is not on this line, and the Else branch reads it near the
                        ' "End. Cliente:" label instead.
                        If Mid(conteudoLinhaT, 1, 7) <> "Cliente" And Mid(conteudoLinhaT, 1, 8) <> "Corretor" Then
                            ' The second block on the line is taken as the document type label:
                            ' "RG:" maps to tipodoc 1, "RNE:" to 2 and anything else to 3. That
                            ' label is then used as the cut point for the number.
                            conteudoLinhaT1 = my_trim(bloco_da_linha(conteudoLinhaT, 2))
                            Select Case conteudoLinhaT1
                                Case "RG:"
                                    .Item("tipodoc") = 1
                                Case "RNE:"
                                    .Item("tipodoc") = 2
                                Case Else
                                    .Item("tipodoc") = 3
                            End Select
                            conteudoLinhaT = my_trim(conteudo_linha_apostexto(conteudoLinhaT, conteudoLinhaT1))
                            conteudoLinhaT = my_trim(conteudo_linha_antestexto(conteudoLinhaT, "Emissor:", True))
                            ' The document number is kept only when it has at most 15 characters,
                            ' and anything longer is dropped rather than truncated.
                            If Len(conteudoLinhaT) <= 15 Then
                                .Item("numerodoc") = conteudoLinhaT
                            End If
                            conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha))
                            conteudoLinhaT1 = my_trim(conteudo_linha_entretexto(conteudoLinhaT, "Emissor:", "Emissão:"))
                            ' The issuing body is cut to 10 characters and then to the part before
                            ' a hyphen, so "SSP-SP" is stored as "SSP".
                            conteudoLinhaT1 = Mid(conteudoLinhaT1, 1, 10)
                            If InStr(conteudoLinhaT1, "-") <> 0 Then
                                conteudoLinhaT1 = my_trim(conteudo_linha_antestexto(conteudoLinhaT1, "-", True))
                            End If
                            .Item("orgaodoc") = conteudoLinhaT1
                            conteudoLinhaT1 = my_trim(conteudo_linha_apostexto(conteudoLinhaT, "Emissão:"))

                            If IsDate(conteudoLinhaT1) Then
                                .Item("emissaodoc") = conteudoLinhaT1
                            End If

                        Else
                            linha = verifica_linha_texto(TextBox1, "End. Cliente:")

                            If linha <> 0 Then

                                Dim increment As Integer = 1

                                ' The document line is expected one line above "End. Cliente:", or
                                ' two lines above when the line directly above starts with
                                ' "Nacionalidade:". increment records which offset was used so the
                                ' same line is re-read for issuer and issue date.
                                conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha - increment))

                                conteudoLinhaT1 = my_trim(bloco_da_linha(conteudoLinhaT, 1))

                                If bloco_da_linha(conteudoLinhaT, 1) = "Nacionalidade:" Then
                                    increment = 2
                                    conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha - increment))
                                    conteudoLinhaT1 = my_trim(bloco_da_linha(conteudoLinhaT, 1))
                                End If


                                ' This fallback layout also accepts the dotted labels: "R.G.:"
                                ' maps to 1, and "R.N.E.:" or "RNE:" map to 2.
                                Select Case conteudoLinhaT1
                                    Case "R.G.:"
                                        .Item("tipodoc") = 1
                                    Case "R.N.E.:", "RNE:"
                                        .Item("tipodoc") = 2
                                    Case Else
                                        .Item("tipodoc") = 3
                                End Select
                                conteudoLinhaT = my_trim(conteudo_linha_apostexto(conteudoLinhaT, conteudoLinhaT1))
                                conteudoLinhaT = my_trim(conteudo_linha_antestexto(conteudoLinhaT, "Emissor:", True))

                                If Len(conteudoLinhaT) <= 15 Then
                                    .Item("numerodoc") = conteudoLinhaT
                                End If


                                conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha - increment))

                                conteudoLinhaT1 = my_trim(conteudo_linha_entretexto(conteudoLinhaT, "Emissor:", "Emissão:"))
                                conteudoLinhaT1 = Mid(conteudoLinhaT1, 1, 10)
                                .Item("orgaodoc") = conteudoLinhaT1
                                conteudoLinhaT1 = my_trim(conteudo_linha_apostexto(conteudoLinhaT, "Emissão:"))
                                ' Only the first block after "Emissão:" is kept, so trailing text
                                ' on the line does not spoil the IsDate test.
                                conteudoLinhaT1 = bloco_da_linha(conteudoLinhaT1, 1)

                                If IsDate(conteudoLinhaT1) Then
                                    .Item("emissaodoc") = conteudoLinhaT1
                                End If
                            End If
                        End If
                    End If

                    ' obtido_sexo marks that sex and marital status came from the principal driver
                    ' block, which skips the "0-Próprio" fallback below.
                    Dim obtido_sexo As Boolean = False

                    ' Sex defaults to an empty string, so a client with no matching text still
                    ' gets a value written.
                    .Item("sexo") = ""

                    'Veiculo - Cliente é  PRINCIPAL CONDUTOR ?
                    linha = verifica_linha_texto(TextBox1, "Dados do principal condutor:")
                    If linha <> 0 Then
                        conteudoLinhaT = conteudo_linha(TextBox1, linha + 1)
                        ' The driver block is used only when the line right after "Dados do
                        ' principal condutor:" contains the client name. Sex is then the second
                        ' block of the line three below it, "M" or "F", and marital status is read
                        ' from that same line.
                        If verificar_texto_existe_string(conteudoLinhaT, stImporta.nomecliente) Then

                            obtido_sexo = True

                            'pergunta pelo sexo do condutor
                            conteudoLinhaT = conteudo_linha(TextBox1, linha + 3)
                            conteudoLinhaT1 = bloco_da_linha(conteudoLinhaT, 2)
                            If conteudoLinhaT1 = "M" Then
                                .Item("sexo") = "Masculino"
                            Else
                                If conteudoLinhaT1 = "F" Then
                                    .Item("sexo") = "Feminino"
                                End If
                            End If

                            'pergunta pelo estado civil do condutor
                            If verificar_texto_existe_string(conteudoLinhaT, "Casado") Then .Item("ecivil") = 2
                            If verificar_texto_existe_string(conteudoLinhaT, "Solteiro") Then .Item("ecivil") = 1
                            If verificar_texto_existe_string(conteudoLinhaT, "Separado") Then .Item("ecivil") = 3
                            ' The checks run in sequence with no Else, so when several words
                            ' match, the last one wins, and "Viúvo" overrides the rest.
                            If verificar_texto_existe_string(conteudoLinhaT, "Viúvo") Then .Item("ecivil") = 5

                        End If
                    End If

                    'caso o condutor nao seja o cliente
                    If obtido_sexo = False Then

                        'sexo
                        linha = verifica_linha_texto(TextBox1, "0-Próprio")
                        If linha <> 0 Then

                            'pergunta pelo sexo do condutor
                            If verificar_texto_existe(TextBox1, "Masc", linha - 2) Then .Item("sexo") = "Masculino"
                            If verificar_texto_existe(TextBox1, "Masc", linha - 1) Then .Item("sexo") = "Masculino"
                            If verificar_texto_existe(TextBox1, "Masc", linha - 3) Then .Item("sexo") = "Masculino"
                            If verificar_texto_existe(TextBox1, "Masc", linha - 4) Then .Item("sexo") = "Masculino"

                            If verificar_texto_existe(TextBox1, "Fem", linha - 2) Then .Item("sexo") = "Feminino"
                            If verificar_texto_existe(TextBox1, "Fem", linha - 1) Then .Item("sexo") = "Feminino"
                            If verificar_texto_existe(TextBox1, "Fem", linha - 3) Then .Item("sexo") = "Feminino"
                            If verificar_texto_existe(TextBox1, "Fem", linha - 4) Then .Item("sexo") = "Feminino"

                            If verificar_texto_existe(TextBox1, " M ", linha) Then .Item("sexo") = "Masculino"
                            If verificar_texto_existe(TextBox1, " F ", linha) Then .Item("sexo") = "Feminino"

                            'pergunta pelo estado civil do condutor
                            If verificar_texto_existe(TextBox1, "Casado", linha) Then .Item("ecivil") = 2
                            If verificar_texto_existe(TextBox1, "Solteiro", linha) Then .Item("ecivil") = 1
                            If verificar_texto_existe(TextBox1, "Separado", linha) Then .Item("ecivil") = 3
                            If verificar_texto_existe(TextBox1, "Viúvo", linha) Then .Item("ecivil") = 5

                        End If

                    End If

                    ' The CNH number is always cleared for a person, since no label for it is
                    ' read.
                    .Item("numerocnh") = ""

                Else

                    'numero do documento PJ
                    linha = verifica_linha_texto(TextBox1, "Pessoa: Jurídica CNPJ:")
                    If linha <> 0 Then
                        conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha))
                        conteudoLinhaT = my_trim(conteudo_linha_apostexto(conteudoLinhaT, "Pessoa: Jurídica CNPJ:"))
                        conteudoLinhaT = my_trim(conteudo_linha_enquanto_cadeia(conteudoLinhaT, "0123456789.-/"))

                        conteudoLinhaT = conteudo_string_caracteres_validos(conteudoLinhaT, "0123456789")
                        ' The CNPJ mask is rebuilt from digit positions: 12345678000195 becomes
                        ' 12.345.678/0001-95.
                        conteudoLinhaT = Mid(conteudoLinhaT, 1, 2) & "." & Mid(conteudoLinhaT, 3, 3) & "." & Mid(conteudoLinhaT, 6, 3) & "/" & Mid(conteudoLinhaT, 9, 4) & "-" & Mid(conteudoLinhaT, 13, 2)

                        .Item("cnpj") = conteudoLinhaT

                    End If

                End If
            End With

            'endereco
            linha = verifica_linha_texto(TextBox1, "End. Residenc:")
            ' The address label is tried in order: "End. Residenc:", then "Segurado:", then "End.
            ' Cliente:". The first one found sets linha, which the landline section also uses.
            If linha = 0 Then
                linha = verifica_linha_texto(TextBox1, "Segurado:")
            End If
            If linha = 0 Then linha = verifica_linha_texto(TextBox1, "End. Cliente:")
            If linha <> 0 Then
                conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha + 1))
                ' The CEP is looked for on the line after the label, and when that line has no
                ' "CEP:", on the line after that.
                If Not verificar_texto_existe_string(conteudoLinhaT, "CEP:") Then conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha + 2))
                conteudoLinhaT = my_trim(conteudo_linha_apostexto(conteudoLinhaT, "CEP:"))
                conteudoLinhaT = my_trim(conteudo_linha_enquanto_cadeia(conteudoLinhaT, "0123456789-"))
                ' A hyphenated CEP is first reduced to its digits and then masked again, so both
                ' "01310-100" and "01310100" end up as "01310-100".
                If Mid(conteudoLinhaT, 6, 1) = "-" Then conteudoLinhaT = Mid(conteudoLinhaT, 1, 5) & Mid(conteudoLinhaT, 7, 3)
                Dim cepFormatado As String = Mid(conteudoLinhaT, 1, 5) & "-" & Mid(conteudoLinhaT, 6, 3)
                Try
                    ' completa_cep is cleared before the lookup so that Rows(0) below can only be
                    ' a result for this CEP.
                    DsComunicacao.completa_cep.Rows.Clear()
                    popular_tabela_cep(cepFormatado, 2, DsComunicacao.completa_cep)
                    ' An address row is appended only when the CEP lookup returns at least one
                    ' row. Street type, street, district, city and state all come from the lookup,
                    ' not from the proposal text.
                    If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                        Dim linhaCep As DataRow = DsComunicacao.completa_cep.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = cepFormatado
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = linhaCep("tipologradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = linhaCep("logradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = linhaCep("bairro")
                        ' The city is truncated to its first 40 characters.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(CStr(linhaCep("cidade")), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = linhaCep("estado")
                        conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha))
                        ' The house number lies between "Nr.:" and "Compl:". When "Nr.:" is
                        ' absent, "Nº:" is tried, then "No:" if that gives an empty result. The
                        ' complement lies between "Compl:" and "Bairro:".
                        If verificar_texto_existe_string(conteudoLinhaT, "Nr.:") Then
                            conteudoLinhaT1 = my_trim(conteudo_linha_entretexto(conteudoLinhaT, "Nr.:", "Compl:"))
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = conteudoLinhaT1
                        Else
                            conteudoLinhaT1 = my_trim(conteudo_linha_entretexto(conteudoLinhaT, "Nº:", "Compl:"))
                            If conteudoLinhaT1 = "" Then conteudoLinhaT1 = my_trim(conteudo_linha_entretexto(conteudoLinhaT, "No:", "Compl:"))
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = conteudoLinhaT1
                        End If
                        conteudoLinhaT1 = my_trim(conteudo_linha_entretexto(conteudoLinhaT, "Compl:", "Bairro:"))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = conteudoLinhaT1
                        linhaCep = Nothing
                    End If
                Catch ex As Exception
                End Try
            End If

            'telefone
            If linha <> 0 Then
                conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha + 1))
                conteudoLinhaT1 = conteudoLinhaT
                conteudoLinhaT = my_trim(conteudo_linha_apostexto(conteudoLinhaT, "Tel:"))
                conteudoLinhaT = my_trim(conteudo_linha_enquanto_cadeia(conteudoLinhaT, "0123456789-"))
                If my_trim(conteudoLinhaT) <> "" Then
                    ' A DDD block longer than 6 characters is dropped. A 6-character block keeps
                    ' its 4th and 5th characters, so "012345" becomes "(34) ", while a shorter
                    ' block is kept as it is with a trailing space. The number is stored only when
                    ' digits were found after "Tel:".
                    If verificar_texto_existe_string(conteudoLinhaT1, "DDD:") Then
                        conteudoLinhaT1 = conteudo_linha_apostexto(conteudoLinhaT1, "DDD:")
                        conteudoLinhaT1 = Trim(conteudoLinhaT1)
                        conteudoLinhaT1 = bloco_da_linha(conteudoLinhaT1, 1)
                        If Len(conteudoLinhaT1) > 6 Then
                            conteudoLinhaT1 = ""
                        Else
                            If Len(conteudoLinhaT1) = 6 Then
                                conteudoLinhaT1 = "(" & Mid(conteudoLinhaT1, 4, 2) & ") "
                            Else
                                conteudoLinhaT1 &= " "
                            End If
                        End If
                    End If
                    dsImportaMemoria.fones.Rows.Add()
                    ' The phone type is 1 when the client is a person and 2 otherwise. Mobiles
                    ' below are always stored with type 3.
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = conteudoLinhaT1 & conteudoLinhaT
                End If
            End If

            'celular
            linha = verifica_linha_texto(TextBox1, "Celular:")
            If linha <> 0 Then
                conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha))
                conteudoLinhaT = conteudo_linha_apostexto(conteudoLinhaT, "Celular:")
                conteudoLinhaT = Trim(conteudoLinhaT)
                conteudoLinhaT = bloco_da_linha(conteudoLinhaT, 1)
                If conteudoLinhaT <> "" Then
                    ' A mobile written as "(0011)98765-4321" has "(" first and ")" sixth. It is
                    ' rewritten with the 4th and 5th characters as the area code, giving "(11)
                    ' 98765-4321". Any other shape is stored unchanged.
                    If Mid(conteudoLinhaT, 1, 1) = "(" And Mid(conteudoLinhaT, 6, 1) = ")" Then
                        conteudoLinhaT1 = conteudo_linha_apostexto(conteudoLinhaT, ")")
                        conteudoLinhaT = "(" & Mid(conteudoLinhaT, 4, 2) & ")"
                        conteudoLinhaT = conteudoLinhaT & " " & conteudoLinhaT1
                        conteudoLinhaT = Trim(conteudoLinhaT)
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 3
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = conteudoLinhaT
                    Else
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 3
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = conteudoLinhaT
                    End If
                End If
            End If

            'email
            linha = verifica_linha_texto(TextBox1, "Email:")
            If linha <> 0 Then
                conteudoLinhaT = my_trim(conteudo_linha(TextBox1, linha))
                conteudoLinhaT = conteudo_linha_apostexto(conteudoLinhaT, "Email:")
                conteudoLinhaT = Trim(conteudoLinhaT)
                conteudoLinhaT = bloco_da_linha(conteudoLinhaT, 1)
                If conteudoLinhaT <> "" Then
                    ' Only the first block after "Email:" is taken, and it is stored only when it
                    ' contains "@".
                    If verificar_texto_existe_string(conteudoLinhaT, "@") Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1)("email") = conteudoLinhaT
                    End If
                End If
            End If

            ' confirma is set only when every step has run without an unhandled exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' On failure, rows already added to dsImportaMemoria during this call are left in
            ' place.
            Return False
        End Try
    End Function

End Class
