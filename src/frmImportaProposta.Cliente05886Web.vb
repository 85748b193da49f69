' Reads the insured client's data from the proposal text in TextBox1 and fills the in-memory
' tables of dsImportaMemoria: one client row, plus address, phone and email rows. Each field is
' found by searching for a label line and then reading a fixed number of lines below it, so the
' code depends on the proposal's line layout. Individuals (stImporta.pessoa = "F") get marital
' status, CPF, sex, birth date, identity document and driver's licence. Other clients get a CNPJ.
' The address comes from a postal-code lookup through RotinasWeb, filled out with number and
' complement from the text. Success sets stImporta.confirma.
Imports System.Data.Odbc
Imports DevExpress.XtraGrid.Columns
Imports Google.Apis
Imports System.Drawing.Printing.PrinterSettings
Imports DevExpress.Drawing.Printing
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after everything is parsed and False if any exception escapes. Rows added
    ''' before a failure stay in the tables, so a False result can leave them partly filled.
    ''' </summary>
    Public Function carregar_cliente_05886_web() As Boolean
        Try
            'SEGURADO -PESSOA FISICA
            Dim temp, segurado_doc1, segurado_doc2, seg_pesquisa As String
            ' Holds the line index returned by verifica_linha_texto. Every block checks for 0 to
            ' mean the label was not found, and offsets are added to it to reach the data lines.
            Dim Linha_inicial As Integer

            Dim cep_mem, numero_mem, compl_mem As String

            ' Set when the CPF was found one line lower than expected. The identity document line
            ' then moves down by one as well.
            Dim achei_documento_2 As Boolean

            achei_documento_2 = False

            ' One row is added, but the With block writes to Rows(0). This relies on the client
            ' table being empty beforehand; otherwise the fields land in whatever row was already
            ' first.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 marks marital status as unknown. It stays that way unless one of the text
                ' matches below succeeds.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then
                    ' Marital status is read only when the main driver is the insured person. When
                    ' the driver is the spouse, the client is taken to be married.
                    Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "Relação do Principal Condutor com o segurado:")

                    If Linha_inicial <> 0 Then
                        temp = RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial)
                        If RotinasImportacao.verificar_texto_existe_string(temp, "próprio") Then
                            Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "Estado civil")

                            If Linha_inicial <> 0 Then
                                temp = RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial)

                                ' Each fragment leaves out the word's first letter. The resulting
                                ' codes are married 2, single 1, widowed 5, divorced 3 and
                                ' separated 4.
                                If RotinasImportacao.verificar_texto_existe_string(temp, "asado") Then
                                    .Item("ecivil") = 2
                                Else
                                    If RotinasImportacao.verificar_texto_existe_string(temp, "olteiro") Then
                                        .Item("ecivil") = 1
                                    Else
                                        If RotinasImportacao.verificar_texto_existe_string(temp, "iúvo") Then
                                            .Item("ecivil") = 5
                                        Else
                                            If RotinasImportacao.verificar_texto_existe_string(temp, "ivorciado") Then
                                                .Item("ecivil") = 3
                                            Else
                                                If RotinasImportacao.verificar_texto_existe_string(temp, "isquitado") Then
                                                    .Item("ecivil") = 4
                                                End If
                                            End If
                                        End If
                                    End If
                                End If

                            End If
                        Else
                            ' temp still holds the driver-relationship line here, so this tests
                            ' that line rather than the marital-status line.
                            If RotinasImportacao.verificar_texto_existe_string(temp, "ônjuge") Then
                                .Item("ecivil") = 2

                            End If
                        End If
                    End If

                    Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "PROPONENTE")

                    If Linha_inicial <> 0 Then
                        ' The line two below PROPONENTE is read into both variables. One copy is
                        ' reduced to the CPF, and the other is kept whole so sex and birth date
                        ' can be taken from it afterwards.
                        segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial + 2))
                        seg_pesquisa = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial + 2))

                        If RotinasImportacao.verificar_texto_existe_string(seg_pesquisa, "Fisica") Then
                            'CPF
                            seg_pesquisa = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(seg_pesquisa, "Fisica"))
                        Else
                            ' Fallback layout: the data sits one line lower and uses the accented
                            ' word "Física". Both variables then point at this line, and the flag
                            ' is set so later offsets shift by one.
                            seg_pesquisa = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial + 3))
                            segurado_doc1 = seg_pesquisa
                            seg_pesquisa = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(seg_pesquisa, "Física"))
                            achei_documento_2 = True
                        End If
                        ' Only digits, dots and dashes are kept before completa_cpfcnpj is called
                        ' with "F". This drops text that follows the number.
                        seg_pesquisa = RotinasImportacao.conteudo_linha_enquanto_cadeia(seg_pesquisa, "1234567890.-")
                        .Item("cpf") = completa_cpfcnpj(seg_pesquisa, "F")

                        'data nascimento
                        If RotinasImportacao.verificar_texto_existe_string(segurado_doc1, "Masculino") Then
                            ' The birth date follows the sex word and is filtered to digits and
                            ' slashes. It is stored only if IsDate accepts it, so a malformed date
                            ' leaves the field empty instead of failing.
                            .Item("sexo") = "Masculino"
                            seg_pesquisa = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(segurado_doc1, "Masculino"))
                            seg_pesquisa = RotinasImportacao.conteudo_linha_enquanto_cadeia(seg_pesquisa, "0123456789/")
                            If IsDate(seg_pesquisa) Then .Item("nascimento") = CDate(seg_pesquisa)
                        Else
                            ' Any line without "Masculino" is treated as female, and the date is
                            ' searched for after "Feminino".
                            .Item("sexo") = "Feminino"
                            seg_pesquisa = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(segurado_doc1, "Feminino"))
                            seg_pesquisa = RotinasImportacao.conteudo_linha_enquanto_cadeia(seg_pesquisa, "0123456789/")
                            If IsDate(seg_pesquisa) Then .Item("nascimento") = CDate(seg_pesquisa)
                        End If

                        'DOCUMENTO_1
                        If achei_documento_2 Then
                            ' The document line sits four lines below PROPONENTE, or five when the
                            ' fallback layout was used.
                            segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial + 5))
                        Else
                            segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial + 4))
                        End If

                        ' A line starting with "Pessoa" is taken to hold no identity document, and
                        ' the document fields are skipped.
                        If Mid(segurado_doc1, 1, 6) <> "Pessoa" Then
                            seg_pesquisa = RotinasImportacao.bloco_da_linha(segurado_doc1, 1)
                            ' The first block is stored as the document number only when it is at
                            ' most 15 characters; longer text is ignored.
                            If Len(seg_pesquisa) <= 15 Then .Item("numerodoc") = seg_pesquisa

                            seg_pesquisa = RotinasImportacao.bloco_da_linha(segurado_doc1, 2)

                            ' The second block picks the document type: "Classe" gives 3, "R.N.E."
                            ' gives 2, and anything else, including an empty block, gives 1.
                            Select Case seg_pesquisa
                                Case "Classe"
                                    .Item("tipodoc") = 3
                                Case "R.N.E."
                                    .Item("tipodoc") = 2
                                Case Else 'RG
                                    .Item("tipodoc") = 1
                            End Select

                            seg_pesquisa = RotinasImportacao.bloco_da_linha(segurado_doc1, 3)
                            ' The issuing body is cut to 10 characters. For example, a
                            ' 14-character block keeps its first 10.
                            If Len(seg_pesquisa) > 10 Then seg_pesquisa = Mid(seg_pesquisa, 1, 10)
                            .Item("orgaodoc") = seg_pesquisa

                            seg_pesquisa = RotinasImportacao.bloco_da_linha(segurado_doc1, 4)
                            ' The issue date is stored as the raw string, and only when IsDate
                            ' accepts it.
                            If IsDate(seg_pesquisa) Then .Item("emissaodoc") = seg_pesquisa

                        End If
                    End If

                    Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "CNH Principal Condutor")

                    If Linha_inicial <> 0 Then
                        seg_pesquisa = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial + 1))

                        ' A line starting with "Casco" or "Benef" means the licence line was blank
                        ' and the next section's text moved up, so nothing is stored. Otherwise
                        ' the text is capped at 20 characters.
                        If Mid(seg_pesquisa, 1, 5) <> "Casco" And Mid(seg_pesquisa, 1, 5) <> "Benef" Then
                            If Len(seg_pesquisa) > 20 Then
                                seg_pesquisa = Mid(seg_pesquisa, 1, 20)
                            End If
                            .Item("numerocnh") = RotinasImportacao.my_trim(seg_pesquisa)
                        End If
                    End If

                Else
                    'SEGURADO -PESSOA JURIDICA
                    Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "PROPONENTE")

                    If Linha_inicial <> 0 Then
                        segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial + 2))

                        ' For companies, the CNPJ line is two lines below PROPONENTE, or three
                        ' when the accented and unaccented forms of "Juridica" are both missing
                        ' there.
                        If Not (RotinasImportacao.verificar_texto_existe_string(segurado_doc1, "Juridica")) And Not (RotinasImportacao.verificar_texto_existe_string(segurado_doc1, "Jurídica")) Then
                            segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial + 3))
                        End If

                        If RotinasImportacao.verificar_texto_existe_string(segurado_doc1, "Juridica") Or RotinasImportacao.verificar_texto_existe_string(segurado_doc1, "Jurídica") Then
                            If RotinasImportacao.verificar_texto_existe_string(segurado_doc1, "Juridica") Then
                                seg_pesquisa = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(segurado_doc1, "Juridica"))
                            Else
                                seg_pesquisa = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(segurado_doc1, "Jurídica"))
                            End If
                            ' The CNPJ filter also keeps "/", since company numbers contain a
                            ' slash that CPFs do not.
                            seg_pesquisa = RotinasImportacao.conteudo_linha_enquanto_cadeia(seg_pesquisa, "1234567890.-/")
                            'CNPJ
                            .Item("cnpj") = completa_cpfcnpj(seg_pesquisa, "J")
                        End If
                    End If
                End If
            End With

            'ENDERECO
            ' ÁREA DE TESTES PARA VARIÁVEIS DE CEP, BAIRRO, CIDADE NUMERO e COMPLEMENTO No PRÉ.

            Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "CEP: Endereço Residencial")
            If Linha_inicial = 0 Then Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "CEP: Complemento Bairro")

            ' The CEP and street-number line is two lines below the header. The first 9 characters
            ' are taken as the CEP, which fits the form with a dash.
            Linha_inicial = Linha_inicial + 2   'MUDANCA DE CODIGO 30012024
            segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial))
            cep_mem = Mid(segurado_doc1, 1, 9)
            numero_mem = ""
            compl_mem = ""

            ' Address errors are swallowed here so that a failed lookup or parse does not stop the
            ' phone and email import.
            Try
                DsComunicacao.completa_cep.Rows.Clear()
                ' The lookup table is cleared first so Rows(0) can only hold this CEP's result. An
                ' address row is added only when the lookup returns something.
                RotinasWeb.popular_tabela_cep(cep_mem, 2, DsComunicacao.completa_cep)
                If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                    With DsComunicacao.completa_cep.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = cep_mem
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                        ' The city is cut to 40 characters; street, district and state are copied
                        ' as returned.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(.Item("cidade"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")

                        ' The number is taken from the same CEP line, using the text around "Nº"
                        ' or its plain "No" spelling.
                        segurado_doc1 = RotinasImportacao.conteudo_linha_apostexto_2(segurado_doc1, "Nº", "No")
                        segurado_doc1 = RotinasImportacao.my_trim(segurado_doc1)
                        numero_mem = segurado_doc1

                        ' The complement line is two lines further down. Its text is cut where the
                        ' looked-up district name begins, compared on accent-processed text and
                        ' using at most the district's first 10 characters, so the district is not
                        ' stored twice.
                        segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial + 2))
                        If Len(.Item("bairro")) >= 10 Then
                            segurado_doc1 = RotinasImportacao.conteudo_linha_antestexto(RotinasImportacao.acentos(segurado_doc1), Mid(RotinasImportacao.my_trim(RotinasImportacao.acentos(.Item("bairro"))), 1, 10), True)
                        Else
                            segurado_doc1 = RotinasImportacao.conteudo_linha_antestexto(RotinasImportacao.acentos(segurado_doc1), (RotinasImportacao.my_trim(RotinasImportacao.acentos(.Item("bairro")))), True)
                        End If
                        segurado_doc1 = RotinasImportacao.my_trim(segurado_doc1)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = numero_mem
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = segurado_doc1


                    End With
                End If
            Catch ex As Exception

            End Try

            temp = ""
            ' ÁREA DE TESTES PARA VARIÁVEIS DE TELEFONE PRÉ.
            'TELEFONES --- Telefones e Principal Condutor proposta 

            If stImporta.pessoa = "F" Then
                ' The phone line sits three lines below the profession label, or below "Faixa de
                ' Renda" if that label is missing. Companies use "Atividade da Empresa" instead.
                Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "Profissão")
                If Linha_inicial = 0 Then Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "Faixa de Renda")
            Else
                Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If

            If Linha_inicial <> 0 Then
                Linha_inicial = Linha_inicial + 3
                segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial))

                ' Each pass reads a 4-character tag such as "RES:" and removes it. It then
                ' collects the following digits, spaces, parentheses and dashes as the number, and
                ' removes those too.
                Do While True
                    temp = Mid(segurado_doc1, 1, 4)
                    segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(segurado_doc1, temp))
                    segurado_doc2 = RotinasImportacao.conteudo_linha_enquanto_cadeia(segurado_doc1, "01234567890 ()-")
                    segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(segurado_doc1, segurado_doc2))

                    ' Phone type codes are home 1, mobile 3, business 2 and fax 5. An unknown tag
                    ' adds no row but the loop still continues.
                    Select Case temp
                        Case "RES:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 1
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = segurado_doc2
                        Case "CEL:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = segurado_doc2
                        Case "COM:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 2
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = segurado_doc2
                        Case "FAX:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 5
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = segurado_doc2

                    End Select
                    ' After a phone entry, the loop jumps past the next "/" and runs again while
                    ' more than 10 characters remain. This short remainder is what ends the loop,
                    ' since leftovers of that length are too short to hold another tag and number.
                    If Len(segurado_doc1) > 10 Then
                        segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(segurado_doc1, "/"))
                    Else
                        Exit Do
                    End If
                Loop
            End If

            'EMAIL - Email do segurado:
            Linha_inicial = RotinasImportacao.verifica_linha_texto(TextBox1, "Email do segurado:")
            ' The email sits four lines below its label. Lines of 10 characters or fewer are
            ' treated as empty.
            If Linha_inicial <> 0 Then
                Linha_inicial = Linha_inicial + 4
                segurado_doc1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, Linha_inicial))

                If Len(segurado_doc1) > 10 Then
                    ' The first 3 characters are dropped. For example, a 20-character line keeps
                    ' characters 4 to 20, which is 17 characters, and the result is saved only if
                    ' more than 2 remain.
                    segurado_doc1 = Mid(segurado_doc1, 4, Len(segurado_doc1) - 3)
                    If Len(segurado_doc1) > 2 Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1)("email") = segurado_doc1
                    End If
                End If
            End If

            ' Set only after every section has run without an uncaught exception.
            stImporta.confirma = True

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
