' Fills the in-memory import dataset with one client's data by searching the proposal text held in
' TextBox1 for Portuguese labels and reading the lines at fixed offsets around them. The work runs
' in four stages, which are client identity, then address, then phones and then e-mail, and each
' stage writes rows into dsImportaMemoria (cliente, endereco, fones, internet). stImporta supplies
' the inputs (pessoa, tipoproposta, nomecliente), and "NR" versus other proposal types picks
' different label sets and line offsets throughout. Success sets stImporta.confirma and returns
' True, while any exception returns False with the rows added so far left in place.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fields are filled only when their label is found and the value passes a length, date or
    ''' content check, so missing data leaves the column unset rather than failing.
    ''' </summary>
    Public Function carregar_cliente_06190_todas_2016() As Boolean
        Try

            ' The block below always writes to Rows(0), which is this new row only if the cliente
            ' table was empty on entry.
            dsImportaMemoria.cliente.Rows.Add() ' 0

            With dsImportaMemoria.cliente.Rows(0)

                ' -1 is the default when no marital status can be read, for a company or when no
                ' label matches.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                ' "F" takes the person branch (marital status, CPF, birth date, sex, identity
                ' document). Any other value takes the company branch, which reads only the CNPJ.
                If stImporta.pessoa = "F" Then

                    Dim linha As Integer
                    Dim trecho As String
                    Dim dado As String
                    ' A result of 0 is treated throughout as "label not found", and the value is
                    ' read from a line counted relative to the label's line.
                    linha = verifica_linha_texto(TextBox1, "O principal condutor é o próprio segurado?")
                    If linha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, linha + 1))
                        ' Both capitalisations are tested because the answer on the next line may
                        ' be written either way.
                        If verificar_texto_existe_string(trecho, "Sim") Or
                            verificar_texto_existe_string(trecho, "sim") Then
                            ' The label is searched first with a lower-case "c" and then with
                            ' "Civil:" capitalised, so either layout is accepted.
                            linha = verifica_linha_texto(TextBox1, "Estado civil:")
                            If linha = 0 Then
                                linha = verifica_linha_texto(TextBox1, "Estado Civil:")
                            End If
                            If linha <> 0 Then

                                ' In NR layouts the status shares the label's own line, and in the
                                ' others it sits two lines above the label.
                                If stImporta.tipoproposta = "NR" Then
                                    trecho = my_trim(conteudo_linha(TextBox1, linha))
                                Else
                                    trecho = my_trim(conteudo_linha(TextBox1, linha - 2))
                                End If

                                trecho = UCase(trecho)

                                ' The tests run in this order and a later match overwrites an
                                ' earlier one. UCase keeps the accent, so both "VIUV" and "VIÚV"
                                ' are tested.
                                If verificar_texto_existe_string(trecho, "CASAD") Then .Item("ecivil") = 2
                                If verificar_texto_existe_string(trecho, "SOLTEIR") Then .Item("ecivil") = 1
                                If verificar_texto_existe_string(trecho, "DIVORCIA") Then .Item("ecivil") = 3
                                If verificar_texto_existe_string(trecho, "DESQUITA") Then .Item("ecivil") = 4
                                If verificar_texto_existe_string(trecho, "VIUV") Then .Item("ecivil") = 5
                                If verificar_texto_existe_string(trecho, "VIÚV") Then .Item("ecivil") = 5

                            End If

                        Else

                            ' When the insured is not the main driver, marital status is inferred
                            ' from the driver's relation to the insured. Only a spouse sets ecivil
                            ' (2, married), and every other relation leaves -1.
                            linha = verifica_linha_texto(TextBox1, "relação dele com o segurado")
                            If linha <> 0 Then
                                trecho = my_trim(conteudo_linha(TextBox1, linha + 1))

                                ' Matching "ônjuge" without its first letter catches both
                                ' "Cônjuge" and "cônjuge".
                                If verificar_texto_existe_string(trecho, "ônjuge") Then .Item("ecivil") = 2
                            Else
                                ' This is a second wording of the same question, tried only when
                                ' the shorter label is absent.
                                linha = verifica_linha_texto(TextBox1, "relação do principal condutor com o segurado")
                                If linha <> 0 Then
                                    trecho = my_trim(conteudo_linha(TextBox1, linha + 1))

                                    If verificar_texto_existe_string(trecho, "ônjuge") Then .Item("ecivil") = 2
                                End If
                            End If

                        End If
                    End If

                    ' The CPF is read from the line after "Proponente". Its last block is used
                    ' when it starts with two digits, for example "123.456.789-01", whose first
                    ' two characters are "12".
                    linha = verifica_linha_texto(TextBox1, "Proponente")
                    If linha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, linha + 1))

                        trecho = Trim(trecho)

                        dado = ultimo_bloco(trecho)

                        If IsNumeric(Mid$(dado, 1, 2)) Then
                            ' 14 characters is the formatted CPF length, for example
                            ' "123.456.789-01". Any other length leaves cpf unset.
                            If Len(dado) = 14 Then .Item("cpf") = dado
                        Else
                            If stImporta.tipoproposta = "NR" Then ' não renovação (fica CNPJ separado na coluna abaixo)
                                trecho = my_trim(conteudo_linha(TextBox1, linha + 3))
                            Else
                                trecho = my_trim(conteudo_linha(TextBox1, linha + 4)) ' renovação
                            End If

                            ' If the last block does not start with digits (for example, it is
                            ' part of the name), the CPF is taken from a whole line further down,
                            ' again only when it is exactly 14 characters long.
                            If Len(trecho) = 14 Then .Item("cpf") = trecho
                        End If

                    End If

                    linha = verifica_linha_texto(TextBox1, "Data Nasc")
                    If linha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, linha + 1))
                        ' Only the first block of the line after the label is used, and the IsDate
                        ' check keeps CDate from throwing on text that is not a date.
                        trecho = bloco_da_linha(trecho, 1)
                        If IsDate(trecho) Then .Item("nascimento") = CDate(trecho)
                    End If

                    .Item("tipodoc") = 1 'o campo tipodoc não existe no simulador

                    linha = verifica_linha_texto(TextBox1, "Sexo")
                    If linha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, linha + 1))
                        trecho = UCase(trecho)
                        ' MASCULINO is tested first, and FEMININO only when it fails. A line with
                        ' neither word leaves sexo unset.
                        If verificar_texto_existe_string(trecho, "MASCULINO") Then
                            .Item("sexo") = "M"
                        ElseIf verificar_texto_existe_string(trecho, "FEMININO") Then
                            .Item("sexo") = "F"
                        End If
                    End If

                    ' numerocnh and tipodoc get defaults here, so the document section below may
                    ' overwrite them or leave them as they are.
                    .Item("numerocnh") = ""
                    .Item("tipodoc") = 1 ' IDENTIDADE

                    ' All document fields are located relative to the "Órgão Exp" label, and the
                    ' offsets differ between the NR and the renewal layouts.
                    linha = verifica_linha_texto(TextBox1, "Órgão Exp")
                    If linha <> 0 Then

                        If stImporta.tipoproposta = "NR" Then

                            trecho = my_trim(conteudo_linha(TextBox1, linha + 1))

                            ' A line after the label that mentions CNH marks the number on the
                            ' line above as a driver's licence number.
                            If verificar_texto_existe_string(trecho, "CNH") Then
                                trecho = my_trim(conteudo_linha(TextBox1, linha - 1))
                                .Item("numerocnh") = trecho
                            End If

                            ' The line above the label holds the document number in either case,
                            ' so numerodoc is filled even when numerocnh was also set.
                            trecho = my_trim(conteudo_linha(TextBox1, linha - 1))
                            .Item("numerodoc") = trecho

                            ' The document type label sits two lines above. If it contains IDENT,
                            ' tipodoc is 1, and anything else gives 3.
                            trecho = my_trim(conteudo_linha(TextBox1, linha - 2))

                            If verificar_texto_existe_string(trecho, "IDENT") Then
                                .Item("tipodoc") = 1 'se o documento não for identidade é cnh
                            Else
                                .Item("tipodoc") = 3 'se o documento não for identidade é cnh
                            End If

                            ' The emission date is three lines below, and it is stored only when
                            ' IsDate accepts it.
                            trecho = my_trim(conteudo_linha(TextBox1, linha + 3))
                            If IsDate(trecho) Then .Item("emissaodoc") = trecho
                            trecho = my_trim(conteudo_linha(TextBox1, linha + 1))
                            dado = bloco_da_linha(trecho, 1)
                            ' The issuing body is the first block of the next line, cut to 10
                            ' characters.
                            .Item("orgaodoc") = Mid$(dado, 1, 10)

                        Else

                            ' In the renewal layout the whole next line is the issuing body, cut
                            ' to 10 characters.
                            trecho = my_trim(conteudo_linha(TextBox1, linha + 1))

                            .Item("orgaodoc") = Mid$(trecho, 1, 10)

                            trecho = my_trim(conteudo_linha(TextBox1, linha - 1))

                            ' The document number is the last block of the line above, cut to 15
                            ' characters.
                            dado = ultimo_bloco(trecho)

                            .Item("numerodoc") = Mid$(dado, 1, 15)

                            trecho = my_trim(conteudo_linha(TextBox1, linha + 3))
                            If IsDate(trecho) Then .Item("emissaodoc") = trecho

                            ' In this layout the document type label comes six lines below the
                            ' issuing-body label.
                            trecho = my_trim(conteudo_linha(TextBox1, linha + 6))
                            If verificar_texto_existe_string(trecho, "IDENT") Then
                                .Item("tipodoc") = 1 'se o documento não for identidade é cnh
                            Else
                                .Item("tipodoc") = 3 'se o documento não for identidade é cnh
                            End If

                        End If

                    End If


                Else

                    Dim dado As String
                    Dim linha As Integer
                    Dim trecho As String

                    ' The company path follows the CPF logic, but it expects a CNPJ of 18
                    ' characters.
                    linha = verifica_linha_texto(TextBox1, "Proponente")
                    If linha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, linha + 1))

                        trecho = Trim(trecho)

                        dado = ultimo_bloco(trecho)

                        If IsNumeric(Mid$(dado, 1, 2)) Then
                            ' 18 characters is the formatted CNPJ length, for example
                            ' "12.345.678/0001-90".
                            If Len(dado) = 18 Then .Item("cnpj") = dado
                        Else
                            If stImporta.tipoproposta = "NR" Then 'não renovação
                                ' In the NR layout the fallback reads the line above the label,
                                ' and the renewal layout reads four lines below it.
                                trecho = my_trim(conteudo_linha(TextBox1, linha - 1))
                            Else
                                trecho = my_trim(conteudo_linha(TextBox1, linha + 4)) ' renovação
                            End If

                            If Len(trecho) = 18 Then .Item("cnpj") = trecho
                        End If
                    End If

                End If
            End With

            'digita valores ENDEREÇO
            If stImporta.tipoproposta = "NR" Then

                Dim iLinha As Integer
                ' Only one address row is created. Each later label is searched from the line
                ' where the previous one was found, so the labels are expected in this order.
                iLinha = verifica_linha_texto(TextBox1, "Endereço de Correspondência")
                If iLinha <> 0 Then

                    dsImportaMemoria.endereco.Rows.Add() ' 0

                    Dim trecho As String
                    Dim tipo As String
                    trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                    ' The first block is the street type, and conteudo_linha_apostexto takes the
                    ' text that follows it as the street name.
                    tipo = my_trim(bloco_da_linha(trecho, 1))
                    trecho = conteudo_linha_apostexto(trecho, tipo)
                    trecho = my_trim(trecho)


                    ' "RESIDENCIAL" is stored as the code "RES". Any other type is kept, cut to 10
                    ' characters.
                    If tipo = "RESIDENCIAL" Then
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = "RES" 'residencial
                    Else
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = Mid$(tipo, 1, 10)
                    End If


                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = trecho


                    iLinha = verifica_linha_texto_apartirdalinha(TextBox1, "Número", iLinha)
                    If iLinha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid$(trecho, 1, 10)
                    End If

                    iLinha = verifica_linha_texto_apartirdalinha(TextBox1, "Complemento", iLinha)
                    If iLinha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                        ' When the line after "Complemento" is the next label "Bairro", the
                        ' complement was blank, so an empty string is stored instead of the label
                        ' text.
                        If trecho <> "Bairro" Then
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid$(trecho, 1, 20)
                        Else
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""
                        End If
                    End If

                    iLinha = verifica_linha_texto_apartirdalinha(TextBox1, "Bairro", iLinha)
                    If iLinha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = Mid$(trecho, 1, 40)
                    End If

                    iLinha = verifica_linha_texto_apartirdalinha(TextBox1, "Cidade", iLinha)
                    If iLinha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid$(trecho, 1, 40)
                    End If

                    iLinha = verifica_linha_texto_apartirdalinha(TextBox1, "Estado", iLinha)
                    If iLinha <> 0 Then
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                        ' Only the first 2 characters are kept, for example "SP" from "SP - São
                        ' Paulo".
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = Mid$(trecho, 1, 2)
                    End If

                    iLinha = verifica_linha_texto_apartirdalinha(TextBox1, "Telefone", iLinha)
                    If iLinha <> 0 Then
                        ' The CEP is read from the line just above the "Telefone" label, cut to 9
                        ' characters as in "12345-678".
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha - 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = Mid$(trecho, 1, 9)
                    End If

                End If
            Else
                Dim iLinha As Integer
                ' The non-NR layout reads every field at a fixed offset from the "Endereço" label:
                ' street one line above, CEP four above, district three below, city five below,
                ' number seven below and state nine below.
                iLinha = verifica_linha_texto(TextBox1, "Endereço")
                If iLinha <> 0 Then

                    dsImportaMemoria.endereco.Rows.Add() ' 0

                    With dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)

                        Dim trecho As String
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha - 1))
                        Dim dado = bloco_da_linha(trecho, 1)


                        ' A first block longer than 10 characters is not stored as tipologradouro.
                        If Len(dado) <= 10 Then .Item("tipologradouro") = dado

                        ' The street name is the rest of the line after the stored street type.
                        dado = my_trim(conteudo_linha_apostexto(trecho, .Item("tipologradouro")))

                        If Len(dado) <= 60 Then .Item("logradouro") = dado
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 5))
                        If Len(trecho) <= 40 Then .Item("cidade") = trecho
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha - 4))
                        ' A CEP is accepted only at its formatted length of 9, for example
                        ' "12345-678". State is accepted only at length 2, and the other fields
                        ' only within their maximum lengths.
                        If Len(trecho) = 9 Then .Item("cep") = trecho
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 3))
                        If Len(trecho) <= 40 Then .Item("bairro") = trecho
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 7))
                        If Len(trecho) <= 10 Then .Item("numero") = trecho
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 9))
                        If Len(trecho) = 2 Then .Item("estado") = trecho
                        ' This search starts again from the top of the text, not from the address
                        ' label.
                        iLinha = verifica_linha_texto(TextBox1, "Complemento")
                        If iLinha <> 0 Then
                            trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                            ' "CEP" on the next line means the complement was blank and the next
                            ' label followed at once.
                            If trecho <> "CEP" Then
                                If Len(trecho) <= 20 Then .Item("complemento") = trecho
                            End If
                        End If

                    End With

                End If
            End If

            Dim bFones As Boolean
            ' bFones becomes True only when the combined NR header "Telefone Celular E-mail" is
            ' found. E-mail is then read from that same line, so the separate e-mail lookup at the
            ' end is skipped.
            bFones = False
            If stImporta.tipoproposta = "NR" Then
                Dim iLinha As Integer
                iLinha = verifica_linha_texto(TextBox1, "Telefone Celular E-mail")
                If iLinha <> 0 Then
                    bFones = True
                    Dim trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))

                    ' The line under the combined header is split into its first four blocks. A
                    ' block that starts with a digit or "(" is treated as a phone number.
                    Dim Dado1 = bloco_da_linha(trecho, 1)
                    Dim Dado2 = bloco_da_linha(trecho, 2)
                    Dim dado3 = bloco_da_linha(trecho, 3)
                    Dim dado4 = bloco_da_linha(trecho, 4)

                    ' When both first blocks look like numbers, the first becomes a tipo 6 phone,
                    ' the second a tipo 3 phone (cellular), and the third block is the e-mail
                    ' candidate.
                    If (IsNumeric(Mid$(Dado1, 1, 1)) Or Mid$(Dado1, 1, 1) = "(") And
                        (IsNumeric(Mid$(Dado2, 1, 1)) Or Mid$(Dado2, 1, 1) = "(") Then

                        dsImportaMemoria.fones.Rows.Add() ' 0
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = Dado1

                        dsImportaMemoria.fones.Rows.Add() ' 0
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = Dado2


                        ' "NÃO" and "SIM" are rejected outright, and the block is stored as e-mail
                        ' only if it contains "@".
                        If dado3 <> "NÃO" And dado3 <> "SIM" Then
                            If verificar_texto_existe_string(dado3, "@") Then
                                dsImportaMemoria.internet.Rows.Add() ' 0
                                dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = dado3
                            End If
                        End If

                    Else


                        ' With only one number present, it is stored as tipo 6 and the next block
                        ' is the e-mail candidate. With no number, the first block is the e-mail
                        ' candidate.
                        If IsNumeric(Mid$(Dado1, 1, 1)) Or Mid$(Dado1, 1, 1) = "(" Then

                            dsImportaMemoria.fones.Rows.Add() ' 0
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = Dado1

                            If Dado2 <> "NÃO" And Dado2 <> "SIM" Then
                                If verificar_texto_existe_string(Dado2, "@") Then
                                    dsImportaMemoria.internet.Rows.Add() ' 0
                                    dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = Dado2
                                End If
                            End If


                        Else

                            If Dado1 <> "NÃO" And Dado1 <> "SIM" Then
                                If verificar_texto_existe_string(Dado1, "@") Then
                                    dsImportaMemoria.internet.Rows.Add() ' 0
                                    dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = Dado1
                                End If
                            End If

                        End If

                    End If

                Else

                    ' This is the fallback when the combined header is absent: separate "Telefone"
                    ' and "Celular" labels, each with its number on the next line.
                    iLinha = verifica_linha_texto(TextBox1, "Telefone")
                    If iLinha <> 0 Then

                        Dim trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))

                        If IsNumeric(Mid$(trecho, 1, 1)) Or Mid$(trecho, 1, 1) = "(" Then

                            ' conteudo_linha_enquanto_cadeia is given digits, space, parentheses
                            ' and hyphen. It is used to keep the phone part of the line, and an
                            ' empty result adds no row.
                            trecho = conteudo_linha_enquanto_cadeia(trecho, "01234567890 ()-")

                            If my_trim(trecho) <> "" Then

                                dsImportaMemoria.fones.Rows.Add() ' 0
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = trecho

                            End If

                        End If

                    End If

                    iLinha = verifica_linha_texto(TextBox1, "Celular")
                    If iLinha <> 0 Then
                        Dim trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                        If IsNumeric(Mid$(trecho, 1, 1)) Or Mid$(trecho, 1, 1) = "(" Then

                            trecho = conteudo_linha_enquanto_cadeia(trecho, "01234567890 ()-")

                            If my_trim(trecho) <> "" Then

                                dsImportaMemoria.fones.Rows.Add() ' 0
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = trecho

                            End If

                        End If

                    End If

                End If
            Else
                Dim iLinha As Integer
                ' For other proposal types, "Telefone 1" and "Telefone 2" are each stored as tipo
                ' 6 when the cleaned line is not empty.
                iLinha = verifica_linha_texto(TextBox1, "Telefone 1")
                If iLinha <> 0 Then
                    Dim trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                    If my_trim(trecho) <> "" Then
                        trecho = conteudo_linha_enquanto_cadeia(trecho, "01234567890 ()-")
                        If my_trim(trecho) <> "" Then
                            dsImportaMemoria.fones.Rows.Add() ' 0
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = trecho
                        End If
                    End If
                End If
                iLinha = verifica_linha_texto(TextBox1, "Telefone 2")
                If iLinha <> 0 Then
                    Dim trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                    If my_trim(trecho) <> "" Then
                        trecho = conteudo_linha_enquanto_cadeia(trecho, "01234567890 ()-")
                        If my_trim(trecho) <> "" Then
                            dsImportaMemoria.fones.Rows.Add() ' 0
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = trecho
                        End If
                    End If
                End If
            End If

            ' This runs for every non-NR proposal and for NR proposals whose combined phone header
            ' was not found.
            If Not bFones Then
                If stImporta.tipoproposta = "NR" Then
                    Dim iLinha As Integer
                    iLinha = verifica_linha_texto(TextBox1, "E-mail")
                    If iLinha <> 0 Then
                        ' In NR layouts the e-mail is on the line after the label.
                        Dim trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                        If verificar_texto_existe_string(trecho, "@") Then
                            dsImportaMemoria.internet.Rows.Add() ' 0
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = trecho
                        End If
                    End If
                Else
                    Dim iLinha As Integer
                    iLinha = verifica_linha_texto(TextBox1, "E-mail")
                    If iLinha <> 0 Then
                        ' In the other layouts both the line before and the line after "E-mail"
                        ' are checked, so up to two internet rows can be added.
                        Dim trecho = my_trim(conteudo_linha(TextBox1, iLinha - 1))
                        If verificar_texto_existe_string(trecho, "@") Then
                            dsImportaMemoria.internet.Rows.Add() ' 0
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = trecho
                        End If
                        trecho = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                        If verificar_texto_existe_string(trecho, "@") Then
                            dsImportaMemoria.internet.Rows.Add() ' 0
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = trecho
                        End If

                    End If
                End If
            End If

            ' This is reached only when no step above has thrown.
            stImporta.confirma = True
            Return True

        Catch ex As Exception

            ' Any exception, for example a missing column or a conversion error, ends the import
            ' with False, leaves confirma unchanged and keeps any rows already added.
            Return False
        End Try
    End Function

End Class
