' Parses the proposal text held in TextBox1 into the in-memory tables for client, address, phones
' and e-mail. It adds one client row and fills person fields (CPF, birth date, document data,
' marital status, sex) or company fields (CNPJ), depending on stImporta.pessoa. It then finds
' labelled lines in the text and reads the address from fixed lines after its label. Phones come
' from the run of "Tipo :" lines that follows the communication header. A successful run sets
' stImporta.confirma and returns True. Any exception returns False and leaves in place the rows
' added so far.
Imports DevExpress.Utils.Svg.CommonSvgImages
Imports DevExpress.XtraCharts
Imports Google.Apis.Drive.v3
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid

Imports MimeTypes


Imports System.Net.Mail
Imports System.ServiceModel.Channels
Imports SyteLio.SQL_EXECUTE
Imports DevExpress.XtraGrid.Columns


Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every lookup treats a line number of 0 from verifica_linha_texto as "label not found", and
    ''' then skips that field or group.
    ''' </summary>
    Function carregar_cliente_05321() As Boolean
        Try
            Dim localNotacao As Integer
            Dim localStr As String
            Dim localStrAux As String
            Dim localStrAux2 As String
            Dim localBoleano As Boolean

            ' True selects the accented label variants at the document-number and issuer lookups,
            ' and "SEMACENTO" switches them to the unaccented spellings.
            localBoleano = True
            If stImporta.versao = "SEMACENTO" Then
                localBoleano = False
            End If

            ' All client fields are written to Rows(0), so the cliente table is expected to be
            ' empty on entry; otherwise the values land on an existing row.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 marks a marital status that is missing or not one of the recognised words,
                ' which keeps it apart from codes 1 to 7.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then

                    ' When the "Dados do Cliente" header exists, the CPF search starts from it, so
                    ' an earlier "CPF :" elsewhere in the text is not taken; without the header,
                    ' the first match in the whole text is used.
                    localNotacao = verifica_linha_texto(TextBox1, "Dados do Cliente")
                    If localNotacao <> 0 Then
                        localNotacao = verifica_linha_texto_apartirdalinha(TextBox1, "CPF :", localNotacao)
                    Else
                        localNotacao = verifica_linha_texto(TextBox1, "CPF :")
                    End If

                    If localNotacao <> 0 Then
                        localStr = my_trim(conteudo_linha(TextBox1, localNotacao))
                        localStrAux = my_trim(conteudo_linha_apostexto(localStr, "CPF :"))
                        localStrAux = bloco_da_linha(localStrAux, 1)
                        .Item("cpf") = localStrAux
                        ' The birth date is the text between "Nascimento :" and "CPF :" on the CPF
                        ' line, and it is stored only if IsDate accepts it.
                        localStrAux = my_trim(conteudo_linha_entretexto(localStr, "Nascimento :", "CPF :"))
                        If IsDate(localStrAux) Then .Item("nascimento") = CDate(localStrAux)
                    End If

                    ' The document type defaults to 1. ESTRANGEIRO is tested before PROFISSIONAL,
                    ' so a line containing both words yields 2.
                    .Item("tipodoc") = 1

                    localNotacao = verifica_linha_texto(TextBox1, "Tipo de Documento :")
                    If localNotacao <> 0 Then
                        localStr = my_trim(conteudo_linha(TextBox1, localNotacao))
                        If verificar_texto_existe_string(localStr, "ESTRANGEIRO") Then
                            .Item("tipodoc") = 2
                        Else
                            If verificar_texto_existe_string(localStr, "PROFISSIONAL") Then
                                .Item("tipodoc") = 3
                            End If
                        End If
                    End If

                    ' Both the "Nº" and "No" spellings of the label are accepted, and the same
                    ' pair is used to cut the value out of the line.
                    localNotacao = verifica_linha_texto_2(TextBox1, "Nº do Documento :", "No do Documento :")
                    If localNotacao <> 0 Then
                        localStr = my_trim(conteudo_linha(TextBox1, localNotacao))

                        localStrAux = my_trim(conteudo_linha_apostexto_2(localStr, "Nº do Documento :", "No do Documento :"))
                        localStrAux = bloco_da_linha(localStrAux, 1)
                        ' A number longer than 15 characters is dropped entirely rather than
                        ' truncated.
                        If Len(localStrAux) <= 15 Then
                            .Item("numerodoc") = localStrAux
                        End If

                        localStrAux = my_trim(conteudo_linha_apostexto(localStr, IIf(localBoleano, "Expedição :", "Expedicao :")))
                        localStrAux = bloco_da_linha(localStrAux, 1)
                        ' Unlike nascimento, the issue date is stored as the original text once
                        ' IsDate accepts it, without a CDate conversion.
                        If IsDate(localStrAux) Then .Item("emissaodoc") = localStrAux

                    End If

                    localNotacao = verifica_linha_texto(TextBox1, IIf(localBoleano, "Órgão Expedidor :", "Orgao Expedidor :"))
                    If localNotacao <> 0 Then
                        localStr = my_trim(conteudo_linha(TextBox1, localNotacao))

                        localStrAux = my_trim(conteudo_linha_apostexto(localStr, "Expedidor :"))
                        localStrAux = bloco_da_linha(localStrAux, 1)
                        ' localStr is reused here: the issuer block and the U.F. block are joined
                        ' with a space and cut to 10 characters. For example, "SSP" and "SP" give
                        ' "SSP SP", while a 9-character issuer plus a state gives its first 10
                        ' characters.
                        localStr = my_trim(conteudo_linha_apostexto(localStr, "U.F. :"))
                        localStr = bloco_da_linha(localStr, 1)

                        localStr = localStrAux & " " & localStr

                        If Len(localStr) > 10 Then localStr = Mid(localStr, 1, 10)
                        .Item("orgaodoc") = localStr

                    End If

                    localNotacao = verifica_linha_texto(TextBox1, "Estado Civil :")
                    If localNotacao <> 0 Then
                        localStr = my_trim(conteudo_linha(TextBox1, localNotacao))

                        localStrAux = my_trim(conteudo_linha_apostexto(localStr, "Civil :"))
                        localStrAux = bloco_da_linha(localStrAux, 1)

                        ' The comparisons need the whole word. The Divorciado case matches only
                        ' when the text starts with Chr(29), so other spellings leave ecivil at
                        ' -1.
                        Select Case localStrAux
                            Case "Solteiro" : .Item("ecivil") = 1
                            Case "Casado" : .Item("ecivil") = 2
                            Case Chr(29) & "Divorciado" : .Item("ecivil") = 3
                            Case "Disquitado" : .Item("ecivil") = 4
                            Case "Viúvo", "Viuvo" : .Item("ecivil") = 5
                            Case "Outro" : .Item("ecivil") = 6
                            Case "União", "Uniao" : .Item("ecivil") = 7
                        End Select

                        ' Sex is read from the same line as Estado Civil, taking the first block
                        ' after "Sexo :".
                        localStrAux = my_trim(conteudo_linha_apostexto(localStr, "Sexo :"))
                        localStrAux = bloco_da_linha(localStrAux, 1)
                        .Item("sexo") = localStrAux

                    End If
                Else

                    ' For a legal entity, only the CNPJ is read; the document and marital fields
                    ' stay unset apart from the defaults above.
                    localNotacao = verifica_linha_texto(TextBox1, "CNPJ :")
                    If localNotacao <> 0 Then
                        localStr = my_trim(conteudo_linha(TextBox1, localNotacao))
                        localStrAux = my_trim(conteudo_linha_apostexto(localStr, "CNPJ :"))
                        localStrAux = bloco_da_linha(localStrAux, 1)
                        .Item("cnpj") = localStrAux
                    End If

                End If

            End With

            ' The address is read from the Logradouro line and the three lines after it, at fixed
            ' offsets. Each write targets Rows.Count - 1, which is the row just added.
            localNotacao = verifica_linha_texto(TextBox1, "Logradouro :")
            If localNotacao <> 0 Then
                dsImportaMemoria.endereco.Rows.Add()
                localStr = my_trim(conteudo_linha(TextBox1, localNotacao))
                localStr = my_trim(conteudo_linha_apostexto(localStr, "Logradouro :"))
                ' The first block after the label becomes the street type, and the text after that
                ' block becomes the street name.
                localStrAux = bloco_da_linha(localStr, 1)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = localStrAux
                localStr = my_trim(conteudo_linha_apostexto(localStr, localStrAux))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = localStr

                localStr = my_trim(conteudo_linha(TextBox1, localNotacao + 1))
                ' The fragment "mero :" matches the number label whether or not it carries an
                ' accent.
                localStrAux = my_trim(conteudo_linha_entretexto(localStr, "mero :", "Complemento :"))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = localStrAux
                localStrAux = my_trim(conteudo_linha_apostexto(localStr, "Complemento :"))
                ' The complement is cut to its first 20 characters.
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(localStrAux, 1, 20)

                localStr = my_trim(conteudo_linha(TextBox1, localNotacao + 2))
                localStrAux = my_trim(conteudo_linha_entretexto(localStr, "Bairro :", "CEP :"))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = localStrAux
                localStrAux = my_trim(conteudo_linha_apostexto(localStr, "CEP :"))
                ' The CEP is stored only when it has exactly 8 characters, formatted as five plus
                ' three digits; for example, "01310100" becomes "01310-100". Any other length
                ' leaves cep unset.
                If Len(localStrAux) = 8 Then dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = Mid(localStrAux, 1, 5) & "-" & Mid(localStrAux, 6, 3)

                localStr = my_trim(conteudo_linha(TextBox1, localNotacao + 3))
                localStrAux = my_trim(conteudo_linha_entretexto(localStr, "Cidade :", "Estado :"))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = localStrAux
                localStrAux = my_trim(conteudo_linha_apostexto(localStr, "Estado :"))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = localStrAux

            End If

            ' Starting just after the header, each following line that begins with "Tipo :" adds
            ' one fones row. The first line that does not begin that way ends the loop.
            localNotacao = verifica_linha_texto(TextBox1, "Linha de Comunica")
            If localNotacao <> 0 Then

                Do
                    localNotacao = localNotacao + 1
                    localStr = my_trim(conteudo_linha(TextBox1, localNotacao))

                    If Mid(localStr, 1, 6) = "Tipo :" Then

                        dsImportaMemoria.fones.Rows.Add()
                        localStr = my_trim(conteudo_linha_apostexto(localStr, "Tipo :"))
                        localStrAux = bloco_da_linha(localStr, 1)

                        ' Codes 1, 2, 3 and 5 come from the listed words, "Comercial" and "Tel"
                        ' share code 2, and any other type becomes 6.
                        Select Case localStrAux
                            Case "Residencial" : dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            Case "Comercial", "Tel" : dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                            Case "Celular" : dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            Case "FAX", "Fax", "fax" : dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 5
                            Case Else
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        End Select

                        ' The DDD is the text between "DDD :" and "Telefone :". localStr then
                        ' keeps only what follows "Telefone :", including any extension.
                        localStrAux = my_trim(conteudo_linha_entretexto(localStr, "DDD :", "Telefone :"))
                        localStr = my_trim(conteudo_linha_apostexto(localStr, "Telefone :"))
                        ' An extension is moved to the end as " R:" plus its digits, after the
                        ' text before "Ramal :".
                        If verificar_texto_existe_string(localStr, "Ramal :") Then
                            localStrAux2 = my_trim(conteudo_linha_apostexto(localStr, "Ramal :"))
                            localStr = my_trim(conteudo_linha_antestexto(localStr, "Ramal :", False))
                            localStr = localStr & " R:" & localStrAux2
                        End If

                        ' For example, DDD "11", number "3333-4444" and extension "12" give "(11)
                        ' 3333-4444 R:12", which is 19 characters and fits the 20-character cut
                        ' below.
                        localStr = "(" & localStrAux & ") " & localStr

                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = Mid(localStr, 1, 20)

                    Else
                        Exit Do
                    End If

                Loop

            End If

            localNotacao = verifica_linha_texto(TextBox1, "E-mail :")
            If localNotacao <> 0 Then

                localStr = my_trim(conteudo_linha(TextBox1, localNotacao))
                localStr = my_trim(conteudo_linha_apostexto(localStr, "E-mail :"))

                ' An e-mail is stored only when it is longer than 2 characters, and at most one
                ' internet row is added.
                If Len(localStr) > 2 Then

                    dsImportaMemoria.internet.Rows.Add()
                    dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = localStr

                End If

            End If

            ' The confirmation flag is set only when every step above finished without an
            ' exception.
            stImporta.confirma = True

            carregar_cliente_05321 = True
        Catch ex As Exception
            ' The exception is discarded. Rows already added to cliente, endereco, fones or
            ' internet are not removed.
            carregar_cliente_05321 = False
        End Try
    End Function

End Class
