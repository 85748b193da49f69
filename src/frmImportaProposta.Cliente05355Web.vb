' Reads the client section of a proposal text held in TextBox1 into the in-memory import tables.
' It fills one client row with CPF or CNPJ and document data, an address row completed from a CEP
' lookup, phone rows and an email row. Each field is found by searching for an anchor label and
' then reading a fixed number of lines below it. The caller must set stImporta.pessoa and
' stImporta.nomecliente before the call. Because values are written to cliente row 0, the cliente
' table is expected to be empty on entry.
Imports System.Data.SqlClient
Imports MimeTypes

Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Imports DevExpress.XtraGrid.Views.Layout

Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Controls
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True and sets stImporta.confirma only when the whole parse runs without an
    ''' exception. Errors in the address part are caught by an inner handler, so a failed CEP lookup
    ''' still lets phones and email load.
    ''' </summary>
    Public Function carregar_cliente_05355_web() As Boolean
        Try
            carregar_cliente_05355_web = False
            Dim l_linha As Integer
            Dim bloco As String
            Dim bloco2 As String

            VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()

            ' Row 0 is the row added just above only when the table started empty; otherwise an
            ' older row is overwritten.
            With VariaveisPublicas.dsImportaMemoria.cliente.Rows.Item(0)
                .Item("ecivil") = -1
                .Item("pessoa") = VariaveisPublicas.stImporta.pessoa
                .Item("nome") = VariaveisPublicas.stImporta.nomecliente


                If VariaveisPublicas.stImporta.pessoa = "F" Then

                    ' A result of 0 means the label was not found, and the whole PROPONENTE block
                    ' is then skipped.
                    l_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "PROPONENTE")
                    If l_linha <> 0 Then
                        bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, l_linha + 2))
                        Dim DATANOME As Boolean = False

                        ' The person-type line is expected two lines below the label. If neither
                        ' spelling of "Fisica" is there, the layout is taken to have one extra
                        ' line, so this read and the later document read both shift down by one,
                        ' tracked by DATANOME.
                        If RotinasImportacao.verificar_texto_existe_string(bloco, "Fisica") = False And RotinasImportacao.verificar_texto_existe_string(bloco, "Física") = False Then
                            bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, l_linha + 3))
                            DATANOME = True

                        End If

                        ' The CPF follows the person-type word and is cut at the first character
                        ' outside digits, dot and hyphen. For example, "Fisica 123.456.789-01
                        ' Masculino 01/02/1980" gives "123.456.789-01".
                        bloco2 = bloco
                        If RotinasImportacao.verificar_texto_existe_string(bloco2, "Fisica") = True Then
                            bloco2 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(bloco2, "Fisica"))
                        Else
                            If RotinasImportacao.verificar_texto_existe_string(bloco2, "Física") = True Then
                                bloco2 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(bloco2, "Física"))
                            End If

                        End If
                        bloco2 = RotinasImportacao.conteudo_linha_enquanto_cadeia(bloco2, "1234567890.-")
                        .Item("cpf") = completa_cpfcnpj(bloco2, "F")

                        ' Any line without "Masculino", including a line with no sex at all, is
                        ' recorded as Feminino. The birth date is the text after the sex word,
                        ' kept only while it is digits and slashes, and stored only if it parses
                        ' as a date.
                        If RotinasImportacao.verificar_texto_existe_string(bloco, "Masculino") = True Then

                            .Item("sexo") = "Masculino"
                            bloco2 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(bloco, "Masculino"))

                            bloco2 = RotinasImportacao.conteudo_linha_enquanto_cadeia(bloco2, "0123456789/")
                            If IsDate(bloco2) = True Then
                                .Item("nascimento") = CDate(bloco2)
                            End If
                        Else
                            .Item("sexo") = "Feminino"
                            bloco2 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(bloco, "Feminino"))

                            bloco2 = RotinasImportacao.conteudo_linha_enquanto_cadeia(bloco2, "0123456789/")
                            If IsDate(bloco2) = True Then
                                .Item("nascimento") = CDate(bloco2)
                            End If
                        End If

                        ' The identity-document line is two lines below the person-type line, so
                        ' it is line +4 normally or line +5 when the layout shift was detected.
                        If DATANOME = True Then
                            bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, l_linha + 5))
                        Else
                            bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, l_linha + 4))
                        End If
                        ' Data Emissao RG

                        If Mid(bloco, 1, 6) <> "Pessoa" Then

                            ' This block runs only when the line does not start with "Pessoa",
                            ' which indicates the document line is absent. A document number
                            ' longer than 15 characters is dropped, not truncated, so numerodoc
                            ' stays unset.
                            bloco2 = RotinasImportacao.bloco_da_linha(bloco, 1)
                            If Len(bloco2) <= 15 Then
                                .Item("numerodoc") = bloco2
                            End If
                            bloco2 = RotinasImportacao.bloco_da_linha(bloco, 2)

                            ' The second block of the line selects tipodoc: "Classe" gives 3,
                            ' "R.N.E." gives 2, and any other text gives 1.
                            Select Case bloco2


                                Case "Classe"
                                    .Item("tipodoc") = 3
                                Case "R.N.E."
                                    .Item("tipodoc") = 2
                                Case Else
                                    .Item("tipodoc") = 1
                            End Select


                            ' The issuing body is cut to its first 10 characters.
                            bloco2 = RotinasImportacao.bloco_da_linha(bloco, 3)
                            If Len(bloco2) > 10 Then
                                bloco2 = Mid(bloco2, 1, 10)
                            End If
                            .Item("orgaodoc") = bloco2

                            ' The issue date is the last block of the line and is stored as text
                            ' only when IsDate accepts it.
                            bloco2 = RotinasImportacao.ultimo_bloco(bloco)
                            If IsDate(bloco2) = True Then
                                .Item("emissaodoc") = bloco2
                            End If


                        End If

                    End If

                    ' The CNH number is on the line after the label. If that line begins with
                    ' "Casco", the licence field is treated as empty. Otherwise the value is cut
                    ' to 20 characters.
                    l_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "CNH Principal Condutor")
                    If l_linha <> 0 Then
                        bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, l_linha + 1))
                        If Mid(bloco, 1, 5) <> "Casco" Then
                            If Len(bloco) > 20 Then
                                bloco = Mid(bloco, 1, 20)
                            End If
                            .Item("numerocnh") = RotinasImportacao.my_trim(bloco)
                        End If
                    End If
                Else
                    l_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "PROPONENTE")
                    If l_linha <> 0 Then

                        ' This read indexes TextBox1.Lines directly. An index past the end of the
                        ' array throws, and the outer Catch then returns False.
                        bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(TextBox1.Lines(l_linha + 2), "Juridica"))
                        bloco = RotinasImportacao.conteudo_linha_enquanto_cadeia(bloco, "1234567890.-/")
                        .Item("cnpj") = completa_cpfcnpj(bloco, "J")

                    End If

                End If
            End With


            ' ENDERECO DO CLIENTE

            l_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "CEP: Complemento Bairro")
            ' Two header spellings are tried for the address block.
            If l_linha = 0 Then
                l_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "CEP: Endereço Residencial Complemento Bairro")
            End If

            ' l_linha is advanced even when neither header was found. The line is still read, but
            ' achou_endereco blocks the lookup, so no address row is written.
            Dim achou_endereco As Boolean = (l_linha <> 0)
            l_linha += 2
            bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, l_linha))

            Dim teste As String


            ' The CEP is taken as the first 9 characters of the line, which fits the "12345-678"
            ' form.
            Dim cep As String = Mid(bloco, 1, 9)
            Dim numero As String = ""
            Dim bairro As String = ""
            Dim complemento As String

            ' Errors here are swallowed, so a bad CEP or a failed lookup only leaves the address
            ' out.
            Try

                ' Clearing first keeps an earlier lookup's result from being used when this lookup
                ' adds nothing.
                Me.DsComunicacao.completa_cep.Rows.Clear()
                If achou_endereco Then RotinasWeb.popular_tabela_cep(cep, 2, Me.DsComunicacao.completa_cep)

                If Me.DsComunicacao.completa_cep.Rows.Count <> 0 Then

                    With Me.DsComunicacao.completa_cep.Rows(0)

                        ' A new endereco row is appended, and every write below targets it through
                        ' Rows.Count - 1.
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cep") = cep
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(CStr(.Item("cidade")), 1, 40)
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")

                        ' The street number is the text after "Nº" or "No" on the CEP line.
                        teste = RotinasImportacao.conteudo_linha_apostexto_2(bloco, "Nº", "No")
                        teste = RotinasImportacao.my_trim(teste)
                        numero = teste

                        bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, l_linha + 2))
                        ' The complement is read two lines further down. Accents are removed from
                        ' both that line and the bairro returned by the lookup so they compare
                        ' alike, and the text before the bairro name is kept.
                        complemento = RotinasImportacao.conteudo_linha_antestexto(RotinasImportacao.acentos(bloco), RotinasImportacao.my_trim(RotinasImportacao.acentos(CStr(.Item("bairro")))), True)
                        complemento = RotinasImportacao.my_trim(complemento)

                        ' The number and complement are written only when the lookup returned a
                        ' row, along with the rest of the address.
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("numero") = numero
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = complemento

                    End With

                End If
            Catch ex As Exception

            End Try


            Dim nome_fone As String

            Dim fone As String

            ' FONES

            nome_fone = ""

            ' The phone line is three lines below the profession label for a person or the
            ' company-activity label for a company.
            If VariaveisPublicas.stImporta.pessoa = "F" Then
                l_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Profissão")
            Else
                l_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If

            If l_linha <> 0 Then
                l_linha += 3
                bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, l_linha))
' Each pass takes the first 4 characters as the label and the following run of digits, spaces,
' parentheses and hyphens as the number, then keeps the rest. For example, "RES: (11) 1234-5678 /
' CEL: (11) 98765-4321" gives "RES:" and "(11) 1234-5678", leaving "/ CEL: (11) 98765-4321".
NOVA_LINHA_FONE:
                nome_fone = Mid(bloco, 1, 4)
                bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(bloco, nome_fone))
                fone = RotinasImportacao.conteudo_linha_enquanto_cadeia(bloco, "01234567890 ()-")
                bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(bloco, fone))

                ' The label maps to a phone type: RES: gives 1, CEL: gives 2, COM: gives 3, FAX:
                ' gives 5, and REC: gives 6. An unknown label adds no row, but the loop still
                ' continues.
                Select Case nome_fone

                    Case "RES:"
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 1
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = fone

                    Case "CEL:"
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 2
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = fone
                    Case "COM:"
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 3
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = fone
                    Case "FAX:"
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 5
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = fone

                    Case "REC:"
                        VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 6
                        VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = fone

                End Select


                ' Another pass runs only while more than 10 characters remain, starting after the
                ' next "/". In the example above, the second pass reads the CEL number and leaves
                ' too little text for a third pass.
                If Len(bloco) > 10 Then
                    bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(bloco, "/"))
                    GoTo NOVA_LINHA_FONE
                End If
            End If

            ' INTERNET

            l_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Email do segurado:")
            If l_linha <> 0 Then
                ' The email is four lines below the label. Its first three characters, taken as a
                ' prefix, are dropped, and a row is added only if the line is longer than 10
                ' characters and more than 2 remain.
                l_linha += 4

                bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, l_linha))

                If Len(bloco) > 10 Then
                    bloco = Mid(bloco, 4, Len(bloco) - 3)
                    If Len(bloco) > 2 Then
                        VariaveisPublicas.dsImportaMemoria.internet.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.internet.Rows(VariaveisPublicas.dsImportaMemoria.internet.Rows.Count - 1)("email") = bloco
                    End If
                End If

            End If

            ' This point is reached only when nothing above threw outside the address handler.
            VariaveisPublicas.stImporta.confirma = True
            carregar_cliente_05355_web = True
            Exit Function

        Catch ex As Exception
            ' Rows added before the failure stay in the in-memory tables, and the caller only
            ' learns of the failure through the False result.
            carregar_cliente_05355_web = False
        End Try

    End Function

End Class
