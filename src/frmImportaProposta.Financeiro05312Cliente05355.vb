' Fills the in-memory import dataset from proposal text that has already been loaded into
' TextBox1, one function per section. carregar_financeiro_05312_2018 locates labels with
' RotinasImportacao.verifica_linha_texto and reads values at fixed line offsets from them,
' producing installment, payment-method and premium rows. carregar_cliente_05355 fills the client,
' address, phone and e-mail tables the same way. It calls a CEP lookup that fills
' DsComunicacao.completa_cep, and the later e-mail step reads that same table. Both functions
' write row 0 of their header tables, set stImporta.confirma to True on success, and return False
' on any exception, leaving any rows already added in place.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Funções de Carregamento Consorcio - Jan-2018"

#Region "Funções de Carregamento Transporte - Mar-2017"


    ''' <summary>
    ''' Returns True after adding the cab_parcelas, parcelas and premios rows; a search result of 0
    ''' is treated as "label not found" throughout, and every amount defaults to 0 when its line is
    ''' missing, reads "0,00" or is not numeric.
    ''' </summary>
    Function carregar_financeiro_05312_2018() As Boolean

        Try

            ' wtipoParc is the payment-method code of the first installment and wTFinP that of
            ' every later one; both use 3 by default, 1 for the account-debit texts and 5 for the
            ' credit-card texts.
            Dim i, Y As Integer
            Dim wP1, wP2, wtarifa, wiof, wprlc, wprlcBradesco, wadc, wIofPadrao As Single
            Dim wTFinL, wTFinP As Integer
            Dim wtipoParc As Integer
            Dim wResto As String
            Dim wNumeroReferencia As String = ""
            Dim wValidade As String = ""
            Dim wData1 As Date = Today
            Dim wMes As String = ""
            Dim wAno As String = ""
            Dim wDiapgto As String = ""
            Dim wbandeira As Integer = 1
            Dim wvia As String
            Dim wdia As Integer = -1

            wIofPadrao = frmFinanceiroSeguroPL.wn_iofpadrao
            wP1 = 0
            wP2 = 0
            wtarifa = 0
            wiof = 0
            wprlc = 0
            wprlcBradesco = 0
            wadc = 0

            wtipoParc = 3
            wTFinL = 0
            wTFinP = 3
            wtipoParc = 3

            ' Nearly every financial value is read at a fixed offset from this header line: Y-4 is
            ' the installment count, Y-7 the first amount, Y-3 the later amount, Y-8, Y-10, Y-11,
            ' Y-12 and Y-13 the premium parts, and lines below Y hold payment-method and bank
            ' data.
            Y = RotinasImportacao.verifica_linha_texto(TextBox1, "FORMAS DE COBRANÇA")

            If Y <> 0 Then

                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y - 4))

                If IsNumeric(wvia) = True Then
                    ' Val takes the leading number, so "4" gives four installments; when no
                    ' numeric count is found wTFinL stays 0 and no parcelas rows are created.
                    wTFinL = Val(wvia)
                Else

                    ' When the line four above the header is not numeric, Y is moved to five lines
                    ' below "Demais:" if that label exists. Every later offset (amounts, payment
                    ' methods, bank lines) is then read from this new Y, not from the header.
                    Dim yDemais As Integer = RotinasImportacao.verifica_linha_texto(TextBox1, "Demais:")
                    If yDemais <> 0 Then
                        Y = yDemais + 5
                        wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y - 4))
                        If IsNumeric(wvia) = True Then
                            wTFinL = Val(wvia)
                        End If
                    End If

                End If

                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y - 7))

                If IsNumeric(wvia) = True Then
                    ' The string is converted to Single by the runtime using the current culture,
                    ' so the document's comma decimals such as "1.234,56" depend on a culture that
                    ' uses the comma as its decimal separator.
                    wP1 = wvia
                End If

                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y - 3))

                If IsNumeric(wvia) = True Then
                    wP2 = wvia
                End If

                ' The "0,00" check only skips a value that would leave the field at its initial 0
                ' anyway; any other non-numeric text is ignored as well.
                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y - 12))

                If wvia <> "0,00" Then
                    If IsNumeric(wvia) = True Then
                        wtarifa = wvia
                    End If
                End If
                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y - 10))

                If wvia <> "0,00" Then
                    If IsNumeric(wvia) = True Then
                        wiof = wvia
                    End If
                End If

                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y - 11))

                If wvia <> "0,00" Then
                    If IsNumeric(wvia) = True Then
                        wadc = wvia
                    End If
                End If


                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y - 8))

                If wvia <> "0,00" Then
                    If IsNumeric(wvia) = True Then
                        wprlc = wvia
                    End If
                End If

                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y - 13))

                If wvia <> "0,00" Then
                    If IsNumeric(wvia) = True Then
                        wprlcBradesco = wvia
                    End If
                End If


                ' Line Y+9 decides the first installment's method; if none of the three texts
                ' appears, the default of 3 set above is kept.
                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y + 9))
                wvia = UCase(wvia)

                If RotinasImportacao.verificar_texto_existe_string_2(wvia, "A VISTA", "À VISTA") = True Then
                    wtipoParc = 3
                ElseIf RotinasImportacao.verificar_texto_existe_string_2(wvia, "DEBITO EM CONTA", "DÉBITO EM CONTA") = True Then
                    wtipoParc = 1
                ElseIf RotinasImportacao.verificar_texto_existe_string_2(wvia, "CARTAO DE CREDITO", "CARTÃO DE CRÉDITO") = True Then
                    wtipoParc = 5
                End If

                ' Line Y+3 decides the method of the later installments, checked separately from
                ' the first, so the first can be one method and the rest another.
                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y + 3))
                wvia = UCase(wvia)

                If RotinasImportacao.verificar_texto_existe_string_2(wvia, "CARNE", "CARNÊ") = True Then
                    wTFinP = 3
                ElseIf RotinasImportacao.verificar_texto_existe_string_2(wvia, "DEBITO EM CONTA", "DÉBITO EM CONTA") = True Then
                    wTFinP = 1
                ElseIf RotinasImportacao.verificar_texto_existe_string_2(wvia, "CARTAO DE CREDITO", "CARTÃO DE CRÉDITO") = True Then
                    wTFinP = 5
                End If


                ' Bank data is read when either the first or the later installments use code 1,
                ' and it is written onto each installment row that uses that code.
                If wtipoParc = 1 Or wTFinP = 1 Then
                    wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y + 5))
                    If IsNumeric(wvia) = True Then
                        wc_banco = Val(wvia)
                    End If

                    wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y + 7))
                    wvia = RotinasImportacao.ultimo_bloco(wvia)

                    If IsNumeric(wvia) = True Then
                        Dim wtemp As String

                        wtemp = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y + 10))
                        wtemp = RotinasImportacao.ultimo_bloco(wtemp)

                        ' Agency and account are each built from the last blocks of two separate
                        ' lines joined by a dash; for example "1234" on Y+7 and "5" on Y+10 give
                        ' "1234-5". If the first block is not numeric, the field keeps whatever
                        ' value it already held.
                        wc_agencia = wvia & "-" & wtemp
                    End If

                    wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y + 4))
                    wvia = RotinasImportacao.ultimo_bloco(wvia)

                    If IsNumeric(wvia) = True Then
                        Dim wtemp As String

                        wtemp = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y + 11))
                        wtemp = RotinasImportacao.ultimo_bloco(wtemp)

                        wc_conta = wvia & "-" & wtemp
                    End If
                    ' The debit holder's document and person type are copied from stImporta rather
                    ' than read from the text.
                    wc_cpfcnpj = stImporta.cpfcnpj
                    wc_pessoa = stImporta.pessoa
                End If

                If wtipoParc = 5 Or wTFinP = 5 Then
                    ' Y is reused for the card section; the header-relative reads have all
                    ' finished by this point, so only the card lines below depend on this new
                    ' position.
                    Y = RotinasImportacao.verifica_linha_texto(TextBox1, "DADOS DO CARTÃO DE CRÉDITO")
                    If Y <> 0 Then
                        wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y + 5))
                        wMes = RotinasImportacao.ultimo_bloco(wvia)
                        ' The last block of the card line is kept as the expiry only when it is
                        ' exactly seven characters long; it is stripped off in any case, and the
                        ' rest of the line becomes the card number.
                        If Len(wMes) = 7 Then
                            wValidade = wMes
                        End If
                        wvia = RotinasImportacao.tirar_ultimo_bloco(wvia)

                        wNumeroReferencia = Trim(wvia)

                        wResto = Mid(wvia, 1, 1)

                        ' The card brand code comes from the first digit of the card number: a
                        ' number starting with 4 gives 1, one starting with 5 gives 2, one
                        ' starting with 3 gives 3, and any other number keeps the default of 1.
                        Select Case wResto
                            Case "3"
                                wbandeira = 3
                            Case "4"
                                wbandeira = 1
                            Case "5"
                                wbandeira = 2
                        End Select

                    End If
                End If

            End If

            ' The preferred payment day is taken from the last block of the "Melhor Dia" line;
            ' "0", non-numeric text and values above 31 leave wdia at -1, which later means "use
            ' today's day".
            Y = RotinasImportacao.verifica_linha_texto(TextBox1, "Melhor Dia")
            If Y <> 0 Then
                wvia = Trim(RotinasImportacao.conteudo_linha(TextBox1, Y))
                wvia = RotinasImportacao.ultimo_bloco(wvia)
                If wvia <> "0" Then
                    If IsNumeric(wvia) = True Then
                        If Val(wvia) <= 31 Then
                            wdia = Val(wvia)
                        End If
                    End If
                End If
            End If

            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' Row 0 is written directly, so the table is expected to be empty when this runs;
            ' otherwise these values would overwrite an existing first row.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = wTFinL
            End With

            Dim wqtd As Integer

            wqtd = wTFinL

            ' Installment 1 is due today with amount wP1 and method wtipoParc; every later
            ' installment uses wP2 and wTFinP and moves the due month forward by one.
            For i = 1 To wqtd
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If i = 1 Then
                        .Item("valor") = wP1
                        .Item("id_formapag") = wtipoParc
                        .Item("vencimento") = wData1
                        If wtipoParc = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wtipoParc = 5 Then
                            .Item("codbandeira") = wbandeira
                            .Item("ncartao") = wNumeroReferencia
                            .Item("validadecartao") = wValidade
                        End If

                    Else
                        .Item("valor") = wP2
                        .Item("id_formapag") = wTFinP
                        If wTFinP = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wTFinP = 5 Then
                            .Item("codbandeira") = wbandeira
                            .Item("ncartao") = wNumeroReferencia
                            .Item("validadecartao") = wValidade
                        End If

                        ' The due date is rebuilt as day/month/year text. With today as 15 March
                        ' and a preferred day of 31, the second installment tries "31/04/…", which
                        ' is not a valid date and goes to retorna_data_melhor_dia, while the third
                        ' tries "31/05/…", which is valid and is used directly.
                        wData1 = wData1.AddMonths(1)
                        ' Today.Day is read again on every pass, so when no preferred day was
                        ' found, each later installment falls on the current day of the month.
                        wDiapgto = IIf(wdia = -1, Today.Day, wdia)

                        wMes = Rotinas.strzeron(DateAndTime.Month(wData1), 2)
                        wAno = Rotinas.strzeron(DateAndTime.Year(wData1), 4)
                        Dim wData As String
                        wData = wDiapgto & "/" & wMes & "/" & wAno
                        If IsDate(wData) = True Then
                            .Item("vencimento") = CDate(wData)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(wDiapgto, wMes, wAno)
                        End If

                    End If
                End With
            Next

            dsImportaMemoria.premios.Rows.Add()

            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = wadc
                .Item("custoapolice") = wtarifa
                .Item("premioliquido") = wprlc
                .Item("IOF") = wiof
                .Item("descontocorretor") = 0
                .Item("premiorebradesco") = wprlcBradesco

                ' "T" stays as the client-type value unless the line just above "Cidade / UF:" has
                ' a non-empty last block; in that case the first letter of that block, uppercased,
                ' is used.
                .Item("tipoclientebradesco") = "T"
                Y = RotinasImportacao.verifica_linha_texto(TextBox1, "Cidade / UF:")
                If Y <> 0 Then
                    wResto = RotinasImportacao.conteudo_linha(TextBox1, Y - 1)
                    wResto = UCase(Trim(wResto))
                    wResto = RotinasImportacao.ultimo_bloco(wResto)
                    If wResto <> "" Then
                        .Item("tipoclientebradesco") = Mid(wResto, 1, 1)
                    End If
                End If

            End With
            ' Only the premios table is committed here; the parcelas and cab_parcelas rows keep
            ' their added state.
            dsImportaMemoria.premios.AcceptChanges()


            stImporta.confirma = True

            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Returns True after filling row 0 of cliente plus any address, phone and e-mail rows; the
    ''' person or company branch is chosen by stImporta.pessoa, where "F" selects the person fields
    ''' and any other value selects the company fields.
    ''' </summary>
    Function carregar_cliente_05355() As Boolean

        Try

            dsImportaMemoria.cliente.Rows.Add()

            Dim wY As Integer
            Dim wvia As String
            Dim wresto As String

            With dsImportaMemoria.cliente.Rows(0)
                ' -1 is stored as the marital-status value, and nothing in this function changes
                ' it afterwards.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then
                    wY = RotinasImportacao.verifica_linha_texto(TextBox1, "Pessoa CPF")
                    If wY <> 0 Then
                        ' The CPF is taken from the line below "Pessoa CPF", filtered against
                        ' digits, dot and dash, then completed by completa_cpfcnpj as a person
                        ' document.
                        wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wY + 1))
                        wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia(wvia, "0123456789.-"))
                        .Item("cpf") = completa_cpfcnpj(wvia, "F")
                        ' The birth date sits on the line above the CPF label, after the word
                        ' "Física"; it is filtered to digits and slashes and stored only if IsDate
                        ' accepts it.
                        wvia = RotinasImportacao.conteudo_linha(TextBox1, wY - 1)
                        wvia = RotinasImportacao.conteudo_linha_apostexto(wvia, "Física")
                        wvia = RotinasImportacao.conteudo_linha_enquanto_cadeia(wvia, "0123456789/")
                        If IsDate(wvia) = True Then
                            .Item("nascimento") = CDate(wvia)
                        End If
                    End If

                    wY = RotinasImportacao.verifica_linha_texto(TextBox1, "PROPONENTE")
                    If wY <> 0 Then
                        ' The document number is the first block of the third line below
                        ' "PROPONENTE" and is stored only when it has at most 15 characters.
                        wvia = RotinasImportacao.conteudo_linha(TextBox1, wY + 3)
                        wvia = RotinasImportacao.my_trim(wvia)
                        wvia = RotinasImportacao.bloco_da_linha(wvia, 1)
                        If Len(wvia) <= 15 Then
                            .Item("numerodoc") = wvia
                        End If
                    End If

                    wY = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo Órgão expedidor")
                    If wY <> 0 Then
                        ' The issuing body is the whole line above its label and is dropped when
                        ' it is longer than 10 characters.
                        wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wY - 1))
                        If Len(wvia) <= 10 Then
                            .Item("orgaodoc") = wvia
                        End If

                        wvia = RotinasImportacao.conteudo_linha(TextBox1, wY)
                        wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(wvia, "expedidor"))
                        ' There are two layouts. When nothing follows "expedidor" on the label
                        ' line, the document type and issue date are blocks 1 and 2 of the next
                        ' line. Otherwise the type comes from the label line itself and the issue
                        ' date from the "Nacionalidade" line.
                        If wvia = "" Then

                            wvia = RotinasImportacao.conteudo_linha(TextBox1, wY + 1)
                            wresto = RotinasImportacao.bloco_da_linha(wvia, 1)
                            ' The type code depends on the first four characters: "CLAS" gives 3,
                            ' "R.N." gives 2, and "R.G." or anything else gives 1.
                            Select Case Mid(wresto, 1, 4)
                                Case "CLAS"
                                    .Item("tipodoc") = 3
                                Case "R.N."
                                    .Item("tipodoc") = 2
                                Case "R.G."
                                    .Item("tipodoc") = 1
                                Case Else
                                    .Item("tipodoc") = 1
                            End Select

                            wresto = RotinasImportacao.bloco_da_linha(wvia, 2)
                            If IsDate(wresto) = True Then
                                .Item("emissaodoc") = wresto
                            End If

                        Else

                            wvia = RotinasImportacao.bloco_da_linha(wvia, 1)
                            Select Case Mid(wvia, 1, 4)
                                Case "CLAS"
                                    .Item("tipodoc") = 3
                                Case "R.N."
                                    .Item("tipodoc") = 2
                                Case "R.G."
                                    .Item("tipodoc") = 1
                                Case Else
                                    .Item("tipodoc") = 1
                            End Select

                            wY = RotinasImportacao.verifica_linha_texto(TextBox1, "Nacionalidade")
                            If wY <> 0 Then
                                wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wY))
                                wvia = RotinasImportacao.ultimo_bloco(wvia)
                                ' The issue date is kept as text in this layout, and only when the
                                ' last block of the "Nacionalidade" line parses as a date.
                                If IsDate(wvia) Then
                                    .Item("emissaodoc") = wvia
                                End If


                            End If

                        End If

                    End If

                    wY = RotinasImportacao.verifica_linha_texto(TextBox1, "Sexo")
                    If wY <> 0 Then
                        wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wY + 1))

                        ' Mid is case-sensitive, so only lines starting with exactly "Mas" or
                        ' "Fem" set the sex; any other text leaves the field unset.
                        If Mid(wvia, 1, 3) = "Mas" Then
                            .Item("sexo") = "Masculino"
                        Else
                            If Mid(wvia, 1, 3) = "Fem" Then
                                .Item("sexo") = "Feminino"
                            End If
                        End If

                    End If

                    ' The CNH number starts as an empty string so that the field is set even when
                    ' the label is absent or the value two lines below it is not numeric.
                    .Item("numerocnh") = ""


                    wY = RotinasImportacao.verifica_linha_texto(TextBox1, "C.N.H.")
                    If wY <> 0 Then
                        wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wY + 2))
                        If IsNumeric(wvia) = True Then
                            .Item("numerocnh") = RotinasImportacao.my_trim(wvia)
                        End If
                    End If
                Else

                    ' For companies, the CNPJ is searched for with a starting-line argument of 10,
                    ' read from the next line keeping only digits, dot, slash and dash, and
                    ' completed as a company document.
                    wY = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "CNPJ", 10)
                    If wY <> 0 Then
                        wvia = RotinasImportacao.conteudo_linha_caracteres_validos(TextBox1, wY + 1, "0123456789./-")
                        wvia = RotinasImportacao.my_trim(wvia)
                        .Item("cnpj") = completa_cpfcnpj(wvia, "J")
                    End If

                End If


            End With

            wY = RotinasImportacao.verifica_linha_texto(TextBox1, "Bairro Cidade U.F.:")
            If wY <> 0 Then
                wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wY + 1))
                Dim wCep As String
                ' The CEP is taken as the first nine characters of the line below the address
                ' label.
                wCep = Mid(wvia, 1, 9)
                Dim waux1, waux2 As String
                waux1 = ""
                waux2 = ""

                Try

                    ' The lookup table is cleared first so that rows from an earlier lookup cannot
                    ' be read as the result for this CEP; the later e-mail step relies on this
                    ' table too.
                    DsComunicacao.completa_cep.Rows.Clear()

                    RotinasWeb.popular_tabela_cep(wCep, 2, DsComunicacao.completa_cep)
                    ' An address row is added only when the lookup returns at least one row. The
                    ' street, district, city and state come from the lookup, while the number and
                    ' complement are read from the proposal text.
                    If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                        With DsComunicacao.completa_cep.Rows(0)

                            dsImportaMemoria.endereco.Rows.Add()
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = wCep
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                            ' The city name is cut to its first 40 characters.
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("cidade"), 1, 40)
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")

                            wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wY + 3))
                            ' The house number is whatever follows "Nº" or "No" on the third line
                            ' below the address label.
                            wvia = RotinasImportacao.conteudo_linha_apostexto_2(wvia, "Nº", "No")
                            waux1 = RotinasImportacao.my_trim(wvia)

                            wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wY + 1))
                            wvia = RotinasImportacao.conteudo_linha_apostexto(wvia, "Complemento:")

                            wvia = RotinasImportacao.my_trim(wvia)

                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = waux1
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = wvia

                        End With
                    End If
                Catch ex As Exception

                End Try


            End If


            ' Phones sit three lines below the profession label for a person, or the
            ' company-activity label otherwise. The line is read through TextBox1.Lines by index,
            ' so a label near the end of the text throws and makes the whole function return
            ' False.
            If stImporta.pessoa = "F" Then
                wY = RotinasImportacao.verifica_linha_texto(TextBox1, "Profissão")
            Else
                wY = RotinasImportacao.verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If

            If wY <> 0 Then

                wY = wY + 3

                wvia = RotinasImportacao.conteudo_linha_apostexto(TextBox1.Lines(wY), "Res:")
                If RotinasImportacao.my_trim(wvia) <> "" Then
                    ' Each phone is the text after its prefix, filtered to digits, spaces,
                    ' parentheses and dashes. The stored type codes are 1 for "Res:", 2 for
                    ' "Com:", 3 for "Cel:" and 5 for "FAX:", and a phone row is added only when
                    ' the text after the prefix is not blank.
                    wvia = RotinasImportacao.conteudo_linha_enquanto_cadeia(wvia, "01234567890 ()-")

                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = wvia
                End If

                wvia = RotinasImportacao.conteudo_linha_apostexto(TextBox1.Lines(wY), "Com:")
                If RotinasImportacao.my_trim(wvia) <> "" Then
                    wvia = RotinasImportacao.conteudo_linha_enquanto_cadeia(wvia, "01234567890 ()-")

                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = wvia
                End If

                wvia = RotinasImportacao.conteudo_linha_apostexto(TextBox1.Lines(wY), "Cel:")
                If RotinasImportacao.my_trim(wvia) <> "" Then
                    wvia = RotinasImportacao.conteudo_linha_enquanto_cadeia(wvia, "01234567890 ()-")

                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = wvia
                End If


                wvia = RotinasImportacao.conteudo_linha_apostexto(TextBox1.Lines(wY), "FAX:")
                If RotinasImportacao.my_trim(wvia) <> "" Then
                    wvia = RotinasImportacao.conteudo_linha_enquanto_cadeia(wvia, "01234567890 ()-")

                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 5
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = wvia
                End If

            End If

            wY = RotinasImportacao.verifica_linha_texto(TextBox1, "Bairro Cidade U.F.:")
            If wY <> 0 Then
                ' The e-mail is read from the second line below the address label, only when that
                ' line has more than five characters and the CEP lookup returned a non-empty
                ' state.
                wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wY + 2))
                If Len(wvia) > 5 Then

                    If DsComunicacao.completa_cep.Rows.Count <> 0 Then

                        If Not IsDBNull(DsComunicacao.completa_cep.Rows(0).Item("estado")) Then
                            If RotinasImportacao.my_trim(DsComunicacao.completa_cep.Rows(0).Item("estado")) <> "" Then
                                ' The state is used as a separator with a space on each side; with
                                ' state "SP", everything after " SP " on that line becomes the
                                ' e-mail, and an empty result adds no row.
                                wvia = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(wvia, " " & RotinasImportacao.my_trim(DsComunicacao.completa_cep.Rows(0).Item("estado")) & " "))
                                If wvia <> "" Then
                                    dsImportaMemoria.internet.Rows.Add()
                                    dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = wvia
                                End If
                            End If
                        End If

                    End If

                End If
            End If


            stImporta.confirma = True

            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function


#End Region

#End Region
End Class
