' Reads the customer's data out of the plain text of an imported document in TextBox1 and writes
' it into the in-memory dataset dsImportaMemoria. It fills the cliente row (person type, name, CPF
' or CNPJ, birth date, ID document, sex), an endereco row, an internet (e-mail) row and a fones
' row. Each field is found by locating an anchor caption with verifica_linha_texto, where 0 means
' not found, and then reading lines at fixed offsets below it. The address is completed from a CEP
' lookup into DsComunicacao.completa_cep. The first function handles the proposal layout and the
' second the endorsement layout; both read stImporta.pessoa and stImporta.nomecliente and set
' stImporta.confirma only when they finish without an exception.
Imports SyteLio.FiltroPaginacao
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Management
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Proposal layout. Returns True after setting stImporta.confirma, or False on any exception
    ''' outside the inner CEP block; rows already added to dsImportaMemoria stay in place either
    ''' way.
    ''' </summary>
    Function carregar_cliente_05118() As Boolean
        Try

            ' The new row is added but the fields are written to Rows(0), so the cliente table
            ' must be empty before the call, or the data lands on an older row.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then

                    ' - Pesquisar o bloco do CPF, no formato 123456789-01
                    Dim nlinha As Integer
                    ' Every field below is read at a fixed line offset from this caption, so a
                    ' change in the document layout shifts every read.
                    nlinha = verifica_linha_texto(TextBox1, "logradouro de correspondência")
                    Dim stbloco As String
                    If nlinha <> 0 Then
                        ' The CPF is the second block of the line three below the anchor; only an
                        ' 11-digit block is accepted and masked, e.g. 12345678901 becomes
                        ' 123.456.789-01.
                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 3))
                        stbloco = bloco_da_linha(stbloco, 2)
                        If Len(stbloco) = 11 Then
                            .Item("cpf") = Mid(stbloco, 1, 3) & "." & Mid(stbloco, 4, 3) & "." & Mid(stbloco, 7, 3) & "-" & Mid(stbloco, 10, 2)
                        End If

                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 4))
                        ' The birth date is stored only when the line parses as a date under the
                        ' current culture; otherwise the column keeps its previous value.
                        If IsDate(stbloco) Then .Item("nascimento") = CDate(stbloco)
                        .Item("tipodoc") = 1
                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 5))
                        ' The ID document details are parsed only when the line starts with
                        ' NACIONAL. The document number is the first block of the text after the
                        ' line's first block, that is, the second word.
                        If Mid(stbloco, 1, 8) = "NACIONAL" Then
                            Dim stnumerodoc As String
                            stnumerodoc = bloco_da_linha(stbloco, 1)
                            stnumerodoc = my_trim(conteudo_linha_apostexto(stbloco, stnumerodoc))
                            stnumerodoc = bloco_da_linha(stnumerodoc, 1)
                            .Item("numerodoc") = stnumerodoc

                            Dim stemissaodoc As String
                            ' The emission date comes from two passes of the reverse
                            ' digit-and-slash scan over the same line, and is stored only if
                            ' IsDate accepts the result.
                            stemissaodoc = conteudo_linha_enquanto_cadeia_inverso(stbloco, "0123456789/")
                            stemissaodoc = conteudo_linha_enquanto_cadeia_inverso(stemissaodoc, "0123456789/")
                            If IsDate(stemissaodoc) Then
                                .Item("emissaodoc") = stemissaodoc
                            End If

                            'Relativo ao órgão de emissão
                            stemissaodoc = my_trim(conteudo_linha_entretexto(stbloco, CStr(.Item("numerodoc")), stemissaodoc))
                            .Item("orgaodoc") = stemissaodoc
                        End If

                        'Dados da caixa de inclusão
                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 2))
                        ' Any line without Masculino, including an empty one, records Feminino.
                        If verificar_texto_existe_string(stbloco, "Masculino") Then
                            .Item("sexo") = "Masculino"
                        Else
                            .Item("sexo") = "Feminino"
                        End If
                    End If

                    ' These defaults are set for every individual, even when the anchor caption
                    ' was not found.
                    .Item("ecivil") = -1
                    .Item("numerocnh") = ""

                Else

                    ' - Pesquisar o bloco do CNPJ, no formato 12.345.678/0001-90
                    Dim nlinha As Integer
                    Dim stbloco As String
                    nlinha = verifica_linha_texto(TextBox1, "logradouro de correspondência")
                    If nlinha <> 0 Then
                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 3))
                        stbloco = bloco_da_linha(stbloco, 2)
                        ' Only a 14-digit block is masked, e.g. 12345678000190 becomes
                        ' 12.345.678/0001-90; any other length leaves cnpj unset.
                        If Len(stbloco) = 14 Then
                            .Item("cnpj") = Mid(stbloco, 1, 2) & "." & Mid(stbloco, 3, 3) & "." & Mid(stbloco, 6, 3) & "/" & Mid(stbloco, 9, 4) & "-" & Mid(stbloco, 13, 2)
                        End If
                    End If

                End If
            End With

            ' - Pesquisar o endereço, nos formatos:
            ' - Entre o nome do logradouro e Complemento / CEP / Município / UF ==> ENDEREÇO
            ' - Logo abaixo, na caixa ao lado ==> Número
            ' - Unificar número e complemento para ser um texto
            ' - Pesquisar o e-mail do segurado
            Dim nlinha2 As Integer
            Dim stlogradouro As String
            Dim stnumero As String
            ' The same anchor is searched again, so the address is skipped entirely when the
            ' caption is missing.
            nlinha2 = verifica_linha_texto(TextBox1, "logradouro de correspondência")
            If nlinha2 <> 0 Then

                Dim bcomplemento As Boolean
                bcomplemento = False
                Dim nlinhainicial As Integer
                nlinhainicial = 0

                'Primeiro pegar o logradouro
                If stImporta.pessoa = "F" Then
                    ' The street line sits seven lines below the anchor for individuals and five
                    ' for companies. When that line begins with Complemento, the street is one
                    ' line further down and bcomplemento later makes the text after the house
                    ' number be stored as the complement.
                    nlinhainicial = nlinha2 + 7
                    stlogradouro = my_trim(conteudo_linha(TextBox1, nlinhainicial))
                    If Mid(stlogradouro, 1, 11) = "Complemento" Then
                        nlinhainicial = nlinha2 + 8
                        stlogradouro = my_trim(conteudo_linha(TextBox1, nlinhainicial))
                        bcomplemento = True
                    End If
                Else
                    nlinhainicial = nlinha2 + 5
                    stlogradouro = my_trim(conteudo_linha(TextBox1, nlinhainicial))
                    If Mid(stlogradouro, 1, 11) = "Complemento" Then
                        nlinhainicial = nlinha2 + 6
                        stlogradouro = my_trim(conteudo_linha(TextBox1, nlinhainicial))
                        bcomplemento = True
                    End If
                End If

                stlogradouro = my_trim(conteudo_linha(TextBox1, nlinhainicial))


                ' The result of these two passes is used as the CEP, not as the house number,
                ' despite the variable name.
                stnumero = my_trim(conteudo_linha_enquanto_cadeia_inverso(stlogradouro, "0123456789-"))
                stnumero = my_trim(conteudo_linha_enquanto_cadeia_inverso(stnumero, "0123456789-"))

                Dim stcep, stlogradourobuscado, stbairro As String
                stcep = stnumero
                stlogradourobuscado = ""
                stbairro = ""

                Try
                    ' The table is cleared so that Rows(0) below is the result of this lookup
                    ' only.
                    DsComunicacao.completa_cep.Rows.Clear()
                    popular_tabela_cep(stcep, 2, DsComunicacao.completa_cep)
                    ' With no CEP match, no endereco row is added and only the e-mail and phone
                    ' steps run.
                    If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                        'Começar recebendo da tabela local
                        With DsComunicacao.completa_cep.Rows(0)
                            dsImportaMemoria.endereco.Rows.Add()
                            ' Count - 1 addresses the row just added; the same pattern is used for
                            ' every dataset table in this file.
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = stcep
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                            ' The city is cut to its first 40 characters. An exception anywhere in
                            ' this block is swallowed, leaving the endereco row filled only up to
                            ' that point.
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(CStr(.Item("cidade")), 1, 40)
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")

                            If stImporta.pessoa = "F" Then
                                ' The line holding the house number is one line above the default
                                ' street line, at offset six for individuals and four for
                                ' companies.
                                stlogradouro = my_trim(conteudo_linha(TextBox1, nlinha2 + 6))
                            Else
                                stlogradouro = my_trim(conteudo_linha(TextBox1, nlinha2 + 4))
                            End If
                            ' The house number is the leading digits of the text after either
                            ' label spelling, e.g. Nº.: 120 Apto 3 gives 120.
                            stnumero = my_trim(conteudo_linha_apostexto_2(stlogradouro, "Nº.:", "No.:"))
                            stnumero = conteudo_linha_enquanto_cadeia(stnumero, "0123456789")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = stnumero
                            If bcomplemento = True Then
                                ' The complement is whatever follows that number on the same line.
                                stnumero = my_trim(conteudo_linha_apostexto(stlogradouro, stnumero))
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = stnumero
                            Else
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = ""
                            End If
                        End With
                    End If

                Catch ex As Exception

                End Try

                'Pesquisar a linha com o e-mail, informado no MG

                stlogradouro = my_trim(conteudo_linha(TextBox1, nlinhainicial + 2))

                ' The e-mail is expected two lines below the street line. If that line holds no @,
                ' the same line is taken as the phone instead.
                If verificar_texto_existe_string(stlogradouro, "@") Then

                    If my_trim(stlogradouro) <> "" Then
                        If Len(stlogradouro) > 2 Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1)("email") = stlogradouro
                        End If
                    End If

                    'Pesquisar os telefones
                    stlogradouro = my_trim(conteudo_linha(TextBox1, nlinhainicial + 3))
                    dsImportaMemoria.fones.Rows.Add()
                    ' The phone type is 1 for individuals and 2 for anything else.
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = my_trim(stlogradouro)
                Else
                    'Pesquisar os telefones
                    stlogradouro = my_trim(conteudo_linha(TextBox1, nlinhainicial + 2))
                    ' Without an e-mail, this line is stored as the phone number as it stands,
                    ' with no digit filtering.
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = my_trim(stlogradouro)
                End If

            End If

            ' confirma is set only on this success path.
            stImporta.confirma = True
            Return True
        Catch EX As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Endorsement layout. It fills the same dsImportaMemoria tables as carregar_cliente_05118 but
    ''' uses different anchors and offsets. It has the same return and confirma rules, and the same
    ''' precondition that the cliente table is empty.
    ''' </summary>
    Function carregar_cliente_05118_endosso() As Boolean
        Try

            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                Dim stbloco As String
                Dim nlinha As Integer
                If stImporta.pessoa = "F" Then

                    ' - Pesquisar o bloco do CPF, no formato 123456789-01
                    nlinha = verifica_linha_texto_2(TextBox1, "Nº CPF/CNPJ/Outro/Cód Segurado", "No CPF/CNPJ/Outro/Cód Segurado")
                    If nlinha <> 0 Then
                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 1))
                        ' Here the CPF is taken already masked, so only 14-character text such as
                        ' 123.456.789-01 is kept.
                        If Len(stbloco) = 14 Then
                            .Item("cpf") = stbloco
                        End If
                        .Item("tipodoc") = 1

                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 7))
                        ' Only the leading digits, dots and dashes of the line are kept as the
                        ' document number.
                        stbloco = conteudo_linha_enquanto_cadeia(stbloco, "0123456789.-")
                        .Item("numerodoc") = stbloco

                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 9))
                        If IsDate(stbloco) Then
                            ' The emission date is stored as the text itself, not converted with
                            ' CDate.
                            .Item("emissaodoc") = stbloco
                        End If

                        'Relativo ao órgão de emissão
                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 5))
                        .Item("orgaodoc") = stbloco
                    End If

                    nlinha = verifica_linha_texto(TextBox1, "Nome do Segurado")
                    If nlinha <> 0 Then
                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 3))
                        If IsDate(stbloco) Then .Item("nascimento") = CDate(stbloco)

                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 5))
                        ' Only an exact M records Masculino; any other value, including an empty
                        ' line, records Feminino.
                        If stbloco = "M" Then
                            .Item("sexo") = "Masculino"
                        Else
                            .Item("sexo") = "Feminino"
                        End If
                    End If

                    .Item("ecivil") = -1
                    .Item("numerocnh") = ""

                Else

                    ' - Pesquisar o bloco do CNPJ, no formato 12.345.678/0001-90
                    nlinha = verifica_linha_texto_2(TextBox1, "Nº CPF/CNPJ/Outro/Cód Segurado", "No CPF/CNPJ/Outro/Cód Segurado")
                    If nlinha <> 0 Then
                        stbloco = my_trim(conteudo_linha(TextBox1, nlinha + 1))
                        ' The CNPJ is expected already masked, 18 characters such as
                        ' 12.345.678/0001-90.
                        If Len(stbloco) = 18 Then
                            .Item("cnpj") = stbloco
                        End If
                    End If

                End If
            End With

            ' - Pesquisar o endereço, nos formatos:
            ' - Entre o nome do logradouro e Complemento / CEP / Município / UF ==> ENDEREÇO
            ' - Logo abaixo, na caixa ao lado ==> Número
            ' - Unificar número e complemento para ser um texto
            ' - Pesquisar o e-mail do segurado
            Dim nlinha2 As Integer
            Dim stlogradouro As String
            Dim stnumero As String
            Dim stcomplemento As String
            nlinha2 = verifica_linha_texto(TextBox1, "Logradouro Domicílio")
            If nlinha2 <> 0 Then

                'Primeiro pegar o CEP
                Dim stcep, stlogradourobuscado As String
                stcep = ""
                stlogradourobuscado = ""

                ' Only the digits of the line nine below the anchor are kept; exactly eight digits
                ' are masked, e.g. 12345678 becomes 12345-678, and anything else leaves the CEP
                ' empty.
                stlogradouro = conteudo_linha_caracteres_validos(TextBox1, nlinha2 + 9, "0123456789")
                If Len(stlogradouro) = 8 Then
                    stcep = Mid(stlogradouro, 1, 5) & "-" & Mid(stlogradouro, 6, 3)
                End If

                'Em seguida o logradouro e o número
                Dim stnumeroquatrodigitos As String
                stnumero = ""
                stcomplemento = ""

                ' The document's own street line, which holds the street name followed by the
                ' number and complement.
                stlogradourobuscado = my_trim(conteudo_linha(TextBox1, nlinha2 + 1))

                Try
                    DsComunicacao.completa_cep.Rows.Clear()
                    popular_tabela_cep(stcep, 2, DsComunicacao.completa_cep)
                    If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                        'Começar recebendo da tabela local
                        With DsComunicacao.completa_cep.Rows(0)
                            dsImportaMemoria.endereco.Rows.Add()
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = stcep
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(CStr(.Item("cidade")), 1, 40)
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")

                            stlogradouro = my_trim(CStr(.Item("logradouro")))
                            If Len(stlogradouro) >= 5 Then
                                ' The last five characters of the street name from the CEP table
                                ' are used as the marker to find the end of the street name in the
                                ' document line. For Rua das Flores the marker is lores, and in
                                ' Rua das Flores 120 Apto 3 the first block after it, 120, becomes
                                ' the number and the rest becomes the complement.
                                stlogradouro = Mid(stlogradouro, Len(stlogradouro) - 4, 5)

                                stnumeroquatrodigitos = conteudo_linha_apostexto(stlogradourobuscado, stlogradouro)
                                stnumero = bloco_da_linha(stnumeroquatrodigitos, 1)
                                ' With no number found, the complement is left empty.
                                If stnumero <> "" Then stnumeroquatrodigitos = conteudo_linha_apostexto(stnumeroquatrodigitos, stnumero) Else stnumeroquatrodigitos = ""
                                If stnumeroquatrodigitos <> "" Then
                                    stcomplemento = stnumeroquatrodigitos
                                End If

                            End If
                            ' When the street name is shorter than five characters, the number and
                            ' complement are stored as empty strings.
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = stnumero
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = stcomplemento
                        End With
                    End If

                Catch ex As Exception

                End Try

                ' These variables are reused as the two parts of a phone number: digits and
                ' parentheses from line eleven, plus dashes from line thirteen. They are joined
                ' with a space, and a fones row is added only if either part is non-empty.
                stnumero = conteudo_linha_caracteres_validos(TextBox1, nlinha2 + 11, "()0123456789")
                stcomplemento = conteudo_linha_caracteres_validos(TextBox1, nlinha2 + 13, "()0123456789-")
                If stnumero <> "" Or stcomplemento <> "" Then
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = my_trim(stnumero & " " & stcomplemento)
                End If

            End If

            'Pesquisar o e-mail
            Dim stemail As String
            ' The e-mail is searched even when the address anchor was missing.
            nlinha2 = verifica_linha_texto(TextBox1, "E-mail do Segurado")
            If nlinha2 <> 0 Then
                ' When the caption line also contains CPF, the e-mail is skipped. Otherwise the
                ' next line must contain @ and be longer than two characters to be stored.
                If verificar_texto_existe(TextBox1, "CPF", nlinha2) = False Then
                    If verificar_texto_existe(TextBox1, "@", nlinha2 + 1) Then
                        stemail = my_trim(conteudo_linha(TextBox1, nlinha2 + 1))
                        If Len(stemail) > 2 Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1)("email") = stemail
                        End If
                    End If
                End If
            End If

            ' As in the proposal version, confirma is set only when parsing finishes without an
            ' exception.
            stImporta.confirma = True
            Return True
        Catch EX As Exception
            Return False
        End Try
    End Function

End Class
