' Extracts a client record from the proposal text held in TextBox1 into the in-memory dataset
' dsImportaMemoria. Identification goes into the single cliente row, followed by an address looked
' up by postal code, phone numbers and an e-mail. Each field is found by locating a labelled line
' with verifica_linha_texto, where a result of 0 is treated as the label being absent, and then
' cutting the value out of that line with the shared parsing helpers. The person/company split
' follows stImporta.pessoa, and the driver's-licence match uses stImporta.nomecliente, so both
' must be set before the call. Success sets stImporta.confirma and returns True. Any unhandled
' error returns False and leaves in place whatever rows were already added.
Imports System.ServiceProcess
Imports System.Data.SqlClient


Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sections run in a fixed order and do not depend on each other: a missing label only skips
    ''' its own field, so a sparse proposal still yields a partial client rather than a failure.
    ''' </summary>
    Public Function carregar_cliente_05665() As Boolean
        Try
            Dim la_linha As Integer
            Dim linha_clinf As Integer
            Dim linha_cldado As Integer
            Dim linha_clresidencial As Integer
            Dim linha_clcomercial As Integer
            Dim linha_clativ As Integer
            Dim conteudo_linha As String
            Dim temp As String
            Dim wlsTipologradouro As String
            Dim wlsLogradouro As String

            dsImportaMemoria.cliente.Rows.Add()
            ' Values are written to row 0, so they land on the row just added only when the
            ' cliente table was empty before the Add; ecivil starts at -1 and keeps it when no
            ' marital status is recognised.
            With dsImportaMemoria.cliente.Rows(0)
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    linha_clinf = verifica_linha_texto(TextBox1, "Est. Civil:")
                    If linha_clinf <> 0 Then
                        conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                        conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "Est. Civil:"))

                        ' Only the prefix of the value is compared, case-sensitively, so trailing
                        ' text is ignored: "Casado(a)" has first six characters "Casado" and gives
                        ' 2, while any unmatched wording keeps -1.
                        If Mid(conteudo_linha, 1, 8) = "Solteiro" Then
                            .Item("ecivil") = 1
                        End If
                        If Mid(conteudo_linha, 1, 6) = "Casado" Then
                            .Item("ecivil") = 2
                        End If
                        If Mid(conteudo_linha, 1, 10) = "Divorciado" Then
                            .Item("ecivil") = 3
                        End If
                    End If

                    ' The "CPF/CGC:" label is tried first; "CPF/CNPJ:" is read only when the first
                    ' label is absent, and only the first form filters the value down to digits,
                    ' dots and hyphens.
                    linha_clinf = verifica_linha_texto(TextBox1, "CPF/CGC:")

                    If linha_clinf <> 0 Then
                        conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                        conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "CPF/CGC:"))
                        conteudo_linha = conteudo_string_caracteres_validos(conteudo_linha, "0123456789.-")
                        .Item("cpf") = conteudo_linha
                    Else
                        linha_clinf = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If linha_clinf <> 0 Then
                            conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                            conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "CPF/CNPJ:"))
                            .Item("cpf") = conteudo_linha
                        End If
                    End If

                    linha_clinf = verifica_linha_texto(TextBox1, "Data Nasc.:")
                    If linha_clinf <> 0 Then
                        conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                        conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "Data Nasc.:"))
                        ' Only the leading run of digits and slashes is kept, so text after the
                        ' date on the same line is dropped before IsDate checks it; an unparseable
                        ' value leaves nascimento unset.
                        conteudo_linha = conteudo_linha_enquanto_cadeia(conteudo_linha, "0123456789/")
                        If IsDate(conteudo_linha) = True Then
                            .Item("nascimento") = CDate(conteudo_linha)
                        End If
                    End If

                    linha_clinf = verifica_linha_texto(TextBox1, "Data Expedição:")
                    If linha_clinf <> 0 Then
                        conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                        ' The identity number is taken from the same line as the issue date, after
                        ' "RG" and an optional colon, and only its first block is kept; it is
                        ' stored only if at most 15 characters long, while tipodoc is set to 1
                        ' whenever the line exists.
                        temp = my_trim(conteudo_linha_apostexto(conteudo_linha, "RG"))
                        If Mid(temp, 1, 1) = ":" Then
                            temp = my_trim(conteudo_linha_apostexto(temp, ":"))
                        End If
                        temp = bloco_da_linha(temp, 1)
                        .Item("tipodoc") = 1
                        If Len(temp) <= 15 Then
                            .Item("numerodoc") = temp
                        End If

                        ' The issuing body is whatever lies between "Orgão Expedidor.:" and "Data
                        ' Expedição:" on that line, stored even when empty.
                        temp = my_trim(conteudo_linha_entretexto(conteudo_linha, "Orgão Expedidor.:", "Data Expedição:"))
                        .Item("orgaodoc") = temp
                        temp = my_trim(conteudo_linha_apostexto(conteudo_linha, "Data Expedição:"))
                        temp = conteudo_linha_enquanto_cadeia(temp, "0123456789/")
                        If IsDate(temp) = True Then
                            .Item("emissaodoc") = temp
                        End If
                    End If

                    ' The driver's name sits on the line right after the "Dados do Principal
                    ' Condutor" heading and the licence number two lines after it. The number is
                    ' stored only when the first 12 characters of that name match the client's,
                    ' ignoring case, so a client name shorter than 12 characters can never match.
                    linha_cldado = verifica_linha_texto(TextBox1, "Dados do Principal Condutor")
                    If linha_cldado <> 0 Then
                        conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_cldado + 1))
                        conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "Nome:"))
                        If Len(conteudo_linha) >= 12 Then
                            If UCase(Mid(conteudo_linha, 1, 12)) = UCase(Mid(stImporta.nomecliente, 1, 12)) Then
                                conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_cldado + 2))
                                conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "C.N.H:"))
                                ' Only the leading digits are kept, and an empty result leaves
                                ' numerocnh unset.
                                conteudo_linha = conteudo_linha_enquanto_cadeia(conteudo_linha, "0123456789")
                                If conteudo_linha <> "" Then
                                    .Item("numerocnh") = my_trim(conteudo_linha)
                                End If
                            End If
                        End If
                    End If

                    linha_cldado = verifica_linha_texto(TextBox1, "Sexo:")
                    If linha_cldado <> 0 Then
                        conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_cldado))
                        conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "Sexo:"))
                        ' Only the first character of the value is stored as sexo; an empty value
                        ' stores an empty string.
                        .Item("sexo") = Mid(conteudo_linha, 1, 1)
                    End If
                Else
                    ' For a non-"F" pessoa the same two labels are tried in the same order, but
                    ' the value goes unfiltered into cnpj, and no other personal fields are read.
                    linha_clinf = verifica_linha_texto(TextBox1, "CPF/CGC:")
                    If linha_clinf <> 0 Then
                        conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                        conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "CPF/CGC:"))
                        .Item("cnpj") = conteudo_linha
                    Else
                        linha_clinf = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If linha_clinf <> 0 Then
                            conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                            conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "CPF/CNPJ:"))
                            .Item("cnpj") = conteudo_linha
                        End If
                    End If
                End If
            End With

            ' The postal code must reduce to exactly 8 leading digits and is then formatted 5-3,
            ' for example "01310100" becomes "01310-100"; any other length skips the whole address
            ' section.
            linha_clinf = verifica_linha_texto(TextBox1, "CEP:")
            If linha_clinf <> 0 Then
                conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "CEP:"))
                conteudo_linha = conteudo_linha_enquanto_cadeia(conteudo_linha, "0123456789")
                If Len(conteudo_linha) = 8 Then
                    Dim CEP As String
                    CEP = Mid(conteudo_linha, 1, 5) + "-" + Mid(conteudo_linha, 6, 3)
                    Dim wsMunicipio As String = ""
                    Dim wsUF As String = ""
                    Try
                        ' The lookup table is cleared first so that Rows(0) below is this lookup's
                        ' first result and not a leftover from an earlier import.
                        DsComunicacao.completa_cep.Rows.Clear()
                        popular_tabela_cep(CEP, 2, DsComunicacao.completa_cep)
                        ' An address row is added only when the lookup returns at least one row;
                        ' otherwise no address, number or complement is recorded at all.
                        If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                            With DsComunicacao.completa_cep.Rows(0)

                                ' Adiciona um novo registro
                                dsImportaMemoria.endereco.Rows.Add()

                                ' Atualiza o CEP do novo registro
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = CEP

                                ' Copia os dados do CEP
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                                ' The city name is cut to its first 40 characters before being
                                ' stored.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(.Item("cidade"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")

                                ' The street number is read only when its label shares a line with
                                ' "Bairro:" (value between the two labels) or, failing that, with
                                ' "Compl:"; in each case "Nº:" is tried before "No:".
                                linha_clinf = verifica_linha_texto_2(TextBox1, "Nº:", "No")
                                linha_clresidencial = verifica_linha_texto(TextBox1, "Bairro:")
                                If linha_clinf <> 0 Then
                                    If linha_clinf = linha_clresidencial Then
                                        conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                                        temp = my_trim(conteudo_linha_entretexto(conteudo_linha, "Nº:", "Bairro:"))
                                        If temp = "" Then
                                            temp = my_trim(conteudo_linha_entretexto(conteudo_linha, "No:", "Bairro:"))
                                        End If
                                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = temp
                                    Else
                                        linha_clcomercial = verifica_linha_texto(TextBox1, "Compl:")
                                        If linha_clcomercial <> 0 Then
                                            If linha_clinf = linha_clcomercial Then
                                                conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                                                temp = my_trim(conteudo_linha_entretexto(conteudo_linha, "Nº:", "Compl:"))
                                                If temp = "" Then
                                                    temp = my_trim(conteudo_linha_entretexto(conteudo_linha, "No:", "Compl:"))
                                                End If
                                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = temp
                                            End If
                                        End If
                                    End If
                                End If
                                ' The complement is everything after "Compl:" on its line, read
                                ' independently of whether a number was found.
                                linha_clcomercial = verifica_linha_texto(TextBox1, "Compl:")
                                If linha_clcomercial <> 0 Then
                                    conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clcomercial))
                                    conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "Compl:"))
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = conteudo_linha
                                End If
                            End With
                        End If
                    Catch ex As Exception

                    End Try

                End If
            End If

            ' In this layout all numbers are read from the single line right below the "Telefones
            ' do Segurado" heading. Each kind is searched first with a trailing colon and then
            ' without, and gets tipo 1 for residential, 2 for residential/commercial, 3 for mobile
            ' and 6 for others.
            linha_cldado = verifica_linha_texto(TextBox1, "Telefones do Segurado")
            If linha_cldado <> 0 Then
                linha_cldado = linha_cldado + 1
                conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_cldado))
                If verificar_texto_existe(TextBox1, "Residencial:", linha_cldado) Then
                    temp = conteudo_linha_apostexto(conteudo_linha, "Residencial:")
                    If my_trim(temp) <> "" Then
                        ' Only the leading run of digits, spaces, parentheses and hyphens is kept,
                        ' and a row is added only when that run is not blank after trimming.
                        temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                        If my_trim(temp) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                        End If
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Residencial", linha_cldado) Then
                        temp = conteudo_linha_apostexto(conteudo_linha, "Residencial")
                        If my_trim(temp) <> "" Then
                            temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                            If my_trim(temp) <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                            End If
                        End If
                    End If
                End If
                If verificar_texto_existe(TextBox1, "Residencial/Comercial:", linha_cldado) Then
                    temp = conteudo_linha_apostexto(conteudo_linha, "Residencial/Comercial:")
                    If my_trim(temp) <> "" Then
                        temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                        If my_trim(temp) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                        End If
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Residencial/Comercial", linha_cldado) Then
                        temp = conteudo_linha_apostexto(conteudo_linha, "Residencial/Comercial")
                        If my_trim(temp) <> "" Then
                            temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                            If my_trim(temp) <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                            End If
                        End If
                    End If
                End If
                If verificar_texto_existe(TextBox1, "Celular:", linha_cldado) Then
                    temp = conteudo_linha_apostexto(conteudo_linha, "Celular:")
                    If my_trim(temp) <> "" Then
                        temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                        If my_trim(temp) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                        End If
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Celular", linha_cldado) Then
                        temp = conteudo_linha_apostexto(conteudo_linha, "Celular")
                        If my_trim(temp) <> "" Then
                            temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                            If my_trim(temp) <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                            End If
                        End If
                    End If
                End If
                If verificar_texto_existe(TextBox1, "Outros:", linha_cldado) Then
                    temp = conteudo_linha_apostexto(conteudo_linha, "Outros:")
                    If my_trim(temp) <> "" Then
                        temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                        If my_trim(temp) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                        End If
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Outros", linha_cldado) Then
                        temp = conteudo_linha_apostexto(conteudo_linha, "Outros")
                        If my_trim(temp) <> "" Then
                            temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                            If my_trim(temp) <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                            End If
                        End If
                    End If
                End If
            Else
                ' When the heading is absent, each number has its own labelled line: "Tel.
                ' Res./Com.:" and "Tel. Outros:" are both stored with tipo 1, and "Tel. Celular:"
                ' with tipo 3.
                linha_clinf = verifica_linha_texto(TextBox1, "Tel. Res./Com.:")

                If linha_clinf <> 0 Then
                    conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                    temp = conteudo_linha_apostexto(conteudo_linha, "Tel. Res./Com.:")
                    If my_trim(temp) <> "" Then
                        temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                        If my_trim(temp) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                        End If
                    End If
                End If

                linha_clinf = verifica_linha_texto(TextBox1, "Tel. Celular:")
                If linha_clinf <> 0 Then
                    conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                    temp = conteudo_linha_apostexto(conteudo_linha, "Tel. Celular:")
                    If my_trim(temp) <> "" Then
                        temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                        If my_trim(temp) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                        End If
                    End If
                End If

                linha_clinf = verifica_linha_texto(TextBox1, "Tel. Outros:")
                If linha_clinf <> 0 Then
                    conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                    temp = conteudo_linha_apostexto(conteudo_linha, "Tel. Outros:")
                    If my_trim(temp) <> "" Then
                        temp = conteudo_linha_enquanto_cadeia(temp, "01234567890 ()-")
                        If my_trim(temp) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = temp
                        End If
                    End If
                End If
            End If
            ' When "E-mail:" shares its line with "Renda Mensal:", the address is the text between
            ' the two labels; otherwise it is the first block after "E-mail:". A blank result adds
            ' no internet row.
            linha_clinf = verifica_linha_texto(TextBox1, "E-mail:")
            linha_cldado = verifica_linha_texto(TextBox1, "Renda Mensal:")
            If linha_clinf <> 0 Then
                If linha_clinf = linha_cldado Then
                    conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                    temp = my_trim(conteudo_linha_entretexto(conteudo_linha, "E-mail:", "Renda Mensal:"))
                    If my_trim(temp) <> "" Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = temp
                    End If
                Else
                    conteudo_linha = my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha_clinf))
                    conteudo_linha = my_trim(conteudo_linha_apostexto(conteudo_linha, "E-mail:"))
                    If conteudo_linha <> "" Then
                        conteudo_linha = bloco_da_linha(conteudo_linha, 1)
                        If my_trim(conteudo_linha) <> "" Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = conteudo_linha
                        End If
                    End If
                End If
            End If

            ' This point is reached only when no exception escaped the sections above, so confirma
            ' is set True only for a completed parse.
            stImporta.confirma = True
            carregar_cliente_05665 = True
        Catch ex As Exception
            ' On failure the rows already added to cliente, endereco, fones or internet are not
            ' removed, and confirma keeps its previous value.
            carregar_cliente_05665 = False
        End Try
    End Function
End Class
