' Reads a 2023-layout insurance proposal from the plain text in TextBox1 and copies its fields
' into the shared in-memory dataset VariaveisPublicas.dsImportaMemoria. Each field is found by
' searching TextBox1 for a label, then taking the text after it or a set number of lines below it.
' carregar_proposta_05177_2023 fills the seguro row and the coberturas rows.
' carregar_financeiro_05177_2023 fills cab_parcelas, parcelas and premios. Both read and write the
' shared VariaveisPublicas.stImporta, set stImporta.confirma only on success, and return False on
' any exception without removing rows they have already added.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds one seguro row and zero or more coberturas rows from TextBox1. Any label that is not
    ''' found leaves that column at its default or unset, and the function still succeeds. A zero
    ''' line number from verifica_linha_texto is treated as "label not found" throughout.
    ''' </summary>
    Function carregar_proposta_05177_2023() As Boolean
        Try

            ' Every run starts as a new proposal. Only a "Tipo de Seguro:" value beginning with
            ' "RENOVA" changes it to "R" below.
            VariaveisPublicas.stImporta.tipoproposta = "N"

            'Documento Importado

            Dim wl_linha As Integer

            ' The value is trimmed and upper-cased before the six-character prefix test, so
            ' "Renovação" and " RENOVACAO" both give "R".
            wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo de Seguro:")
            If wl_linha <> 0 Then
                Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                textoprocurado = RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "Tipo de Seguro:")
                textoprocurado = Trim(UCase(textoprocurado))
                If Mid(textoprocurado, 1, 6) = "RENOVA" Then
                    VariaveisPublicas.stImporta.tipoproposta = "R"
                End If
            End If

            ' Every column below is written to Rows(0), so this relies on the seguro table being
            ' empty before the call. Otherwise the row added here stays blank and an older row is
            ' overwritten.
            VariaveisPublicas.dsImportaMemoria.seguro.Rows.Add()

            With VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)
                ' 1 is written first so the column still has a value if tipoproposta holds
                ' anything other than N, R or E.
                .Item("tipoproposta") = 1
                Select Case VariaveisPublicas.stImporta.tipoproposta
                    Case "N"
                        .Item("tipoproposta") = 1
                    Case "R"
                        .Item("tipoproposta") = 2
                    Case "E"
                        .Item("tipoproposta") = 3
                End Select

                ' The proposal number is the last whitespace-separated block of the Vigência line,
                ' cut to at most 25 characters. It is taken before the line is upper-cased, so the
                ' number keeps its original letter case.
                wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Vigência:")
                If wl_linha <> 0 Then
                    Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                    Dim wl_textoauxiliar As String

                    wl_textoauxiliar = RotinasImportacao.ultimo_bloco(textoprocurado)
                    .Item("nproposta") = Mid(wl_textoauxiliar, 1, 25)

                    ' The dates are found by cutting the upper-cased line twice. For "VIGÊNCIA:
                    ' DAS 24H DE 01/03/2023 ÀS 24H DE 01/03/2024 …", the first cut leaves
                    ' "01/03/2023 ÀS 24H DE 01/03/2024 …", and its first block is the start date.
                    ' A date that fails IsDate leaves the column unset.
                    textoprocurado = UCase(textoprocurado)
                    textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "DAS 24H DE"))

                    wl_textoauxiliar = RotinasImportacao.bloco_da_linha(textoprocurado, 1)
                    If IsDate(wl_textoauxiliar) Then
                        .Item("dtiniciovig") = CDate(wl_textoauxiliar)
                    End If

                    ' The second search runs on the already-cut text, so it finds the second "24H
                    ' DE" and yields "01/03/2024" as the end date. Swapping the order of these
                    ' steps would read the start date twice.
                    textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "24H DE"))
                    wl_textoauxiliar = RotinasImportacao.bloco_da_linha(textoprocurado, 1)
                    If IsDate(wl_textoauxiliar) Then
                        .Item("dtfinalvig") = CDate(wl_textoauxiliar)
                    End If

                End If

                .Item("napolice") = ""
                .Item("nendosso") = ""

                wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Zero Km:")
                If wl_linha <> 0 Then
                    Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                    textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "Zero Km:"))

                    ' Only the first character after "Zero Km:" is checked: anything starting with
                    ' S, including "Sim", is True, and any other value is False.
                    If Mid(textoprocurado, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    Else
                        .Item("zerovf") = False
                    End If

                End If


                'Dados do Veiculo
                wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Placa:")
                If wl_linha <> 0 Then
                    Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                    textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "Placa:"))
                    textoprocurado = RotinasImportacao.bloco_da_linha(textoprocurado, 1)

                    ' An 8-character plate is stored as it stands. A 7-character one gets a hyphen
                    ' after the third character, for example "ABC1D23" becomes "ABC-1D23". Any
                    ' other length leaves placa unset.
                    If Len(textoprocurado) = 8 Then
                        .Item("placa") = textoprocurado
                    End If

                    If Len(textoprocurado) = 7 Then
                        .Item("placa") = Mid(textoprocurado, 1, 3) & "-" & Mid(textoprocurado, 4, 4)
                    End If

                End If

                wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Chassi:")
                If wl_linha <> 0 Then
                    Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                    Dim wl_conteudo As String

                    ' The chassis is the text between "Chassi:" and "Classe" on the same line. It
                    ' is kept only when it is exactly 17 characters long after trimming.
                    wl_conteudo = RotinasImportacao.conteudo_linha_entretexto(textoprocurado, "Chassi:", "Classe")
                    wl_conteudo = Trim(wl_conteudo)
                    If Len(wl_conteudo) = 17 Then
                        .Item("chassi") = wl_conteudo
                    End If


                    ' The bonus class is read from the last block of the same Chassi line. It is
                    ' accepted only when numeric and no greater than 10.
                    wl_conteudo = RotinasImportacao.ultimo_bloco(textoprocurado)
                    If IsNumeric(wl_conteudo) Then
                        If Val(wl_conteudo) <= 10 Then
                            .Item("bonus") = Val(wl_conteudo)
                        End If
                    End If

                End If

                wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Ano/Modelo:")
                If wl_linha <> 0 Then
                    Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                    textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "Ano/Modelo:"))
                    textoprocurado = RotinasImportacao.bloco_da_linha(textoprocurado, 1)

                    ' Only a single 4-digit year is accepted, and it fills both the manufacture
                    ' and model year. A block such as "2022/2023" has 9 characters and leaves both
                    ' unset.
                    If Len(textoprocurado) = 4 Then
                        If IsNumeric(textoprocurado) Then
                            .Item("anofab") = textoprocurado
                            .Item("anomod") = textoprocurado
                        End If
                    End If

                End If

                .Item("passageiros") = 0
                ' The vehicle description is not parsed from the text here. It is taken from
                ' shared state, trimmed and upper-cased, and then written back, so later readers
                ' of stImporta also see the normalized form.
                VariaveisPublicas.stImporta.descricaoseguro = UCase(my_trim(VariaveisPublicas.stImporta.descricaoseguro))
                .Item("descr") = VariaveisPublicas.stImporta.descricaoseguro

                'Quantidade de Portas
                Dim wc_descricao As String = my_trim(VariaveisPublicas.stImporta.descricaoseguro)
                ' The door count comes from the first marker found, tested in the order 4P, 2P,
                ' 5P, 3P. A description with none of them leaves portas unset.
                If verificar_texto_existe_string(wc_descricao, "4P") Then
                    .Item("portas") = 4
                Else
                    If verificar_texto_existe_string(wc_descricao, "2P") Then
                        .Item("portas") = 2
                    Else
                        If verificar_texto_existe_string(wc_descricao, "5P") Then
                            .Item("portas") = 5
                        Else
                            If verificar_texto_existe_string(wc_descricao, "3P") Then
                                .Item("portas") = 3
                            End If
                        End If
                    End If
                End If

                ' FLEX is tested before the diesel, petrol and alcohol markers, so a description
                ' containing both "FLEX" and "GAS." is coded 8. A description with no marker
                ' leaves combustivel unset.
                If verificar_texto_existe_string(wc_descricao, "FLEX") Then
                    .Item("combustivel") = 8
                Else
                    If verificar_texto_existe_string(wc_descricao, "DIESEL") Or verificar_texto_existe_string(wc_descricao, "DIES.") Then
                        .Item("combustivel") = 3
                    Else
                        If verificar_texto_existe_string(wc_descricao, "GAS.") Then
                            .Item("combustivel") = 2
                        Else
                            If verificar_texto_existe_string(wc_descricao, "ALC") Then
                                .Item("combustivel") = 1
                            End If
                        End If
                    End If
                End If

                'Codigo da Fipe
                wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "FIPE:")
                If wl_linha <> 0 Then
                    Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                    textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "FIPE:"))
                    textoprocurado = RotinasImportacao.bloco_da_linha(textoprocurado, 1)
                    ' Only the digit characters of the first block after "FIPE:" are kept before
                    ' the numeric test.
                    textoprocurado = RotinasImportacao.conteudo_string_caracteres_validos(textoprocurado, "0123456789")

                    If IsNumeric(textoprocurado) Then
                        .Item("codigofipe") = textoprocurado
                    End If
                End If

                ' These defaults stand when the "Franquia Valor (R$)" heading is missing or its
                ' value line holds no number.
                .Item("tipofranquia") = 11
                .Item("vlfranquia") = 0

                wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Franquia Valor (R$)")
                If wl_linha <> 0 Then
                    ' The deductible values sit on the line after the heading, not on the heading
                    ' line itself.
                    Dim textoprocurado As String = RotinasImportacao.conteudo_linha(TextBox1, wl_linha + 1)
                    Dim wl_conteudo As String

                    textoprocurado = my_trim(textoprocurado)
                    textoprocurado = UCase(textoprocurado)

                    ' Any occurrence of "OBRIGA" on that value line switches the deductible type
                    ' from 11 to 1. The amount is still taken from the line's last block.
                    If verificar_texto_existe_string(textoprocurado, "OBRIGA") Then
                        .Item("tipofranquia") = 1
                    End If
                    wl_conteudo = RotinasImportacao.ultimo_bloco(textoprocurado)

                    If wl_conteudo <> "" Then
                        If IsNumeric(wl_conteudo) Then
                            .Item("vlfranquia") = wl_conteudo
                        End If
                    End If

                End If

                .Item("renavam") = ""
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = 1
            End With

            'Rotina de leitura das coberturas - Placas
            wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Casco -")

            If wl_linha <> 0 Then
                ' When "Casco -" is present, a coverage row with id 1 is always added, and its
                ' value starts at 100. That 100 stays whenever the amount two lines below cannot
                ' be read.
                VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1 'cod_cobertura - Colisao
                VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = 100

                ' The amount is expected two lines below the "Casco -" line. Only its first block
                ' is used, cut to its leading run of digits, dots and commas.
                Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha + 2))

                textoprocurado = RotinasImportacao.bloco_da_linha(textoprocurado, 1)
                textoprocurado = conteudo_linha_enquanto_cadeia(textoprocurado, "0123456789.,")

                If textoprocurado <> "" Then
                    If IsNumeric(textoprocurado) Then
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = textoprocurado
                    End If
                End If

            End If

            'Coberturas
            wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Danos Materiais")
            If wl_linha <> 0 Then
                ' Each third-party and personal coverage uses the same steps. Take the text after
                ' "R$" on the labelled line, keep the leading run of digits, dots and commas, and
                ' add a row with that coverage's id. Unlike Casco, no row is added when the amount
                ' is empty, non-numeric or exactly "0,00".
                Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "R$"))
                textoprocurado = RotinasImportacao.conteudo_linha_enquanto_cadeia(textoprocurado, "01234567890.,")
                If textoprocurado <> "" And textoprocurado <> "0,00" And IsNumeric(textoprocurado) = True Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = textoprocurado
                End If
            End If

            wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Danos Corporais")
            If wl_linha <> 0 Then
                Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "R$"))
                textoprocurado = RotinasImportacao.conteudo_linha_enquanto_cadeia(textoprocurado, "01234567890.,")
                If textoprocurado <> "" And textoprocurado <> "0,00" And IsNumeric(textoprocurado) = True Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = textoprocurado
                End If
            End If

            wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Danos Morais")
            If wl_linha <> 0 Then
                Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "R$"))
                textoprocurado = RotinasImportacao.conteudo_linha_enquanto_cadeia(textoprocurado, "01234567890.,")
                If textoprocurado <> "" And textoprocurado <> "0,00" And IsNumeric(textoprocurado) = True Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = textoprocurado
                End If
            End If

            wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Morte")
            If wl_linha <> 0 Then
                Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "R$"))
                textoprocurado = RotinasImportacao.conteudo_linha_enquanto_cadeia(textoprocurado, "01234567890.,")
                If textoprocurado <> "" And textoprocurado <> "0,00" And IsNumeric(textoprocurado) = True Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = textoprocurado
                End If
            End If

            wl_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Permanente")
            If wl_linha <> 0 Then
                Dim textoprocurado As String = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wl_linha))
                textoprocurado = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(textoprocurado, "R$"))
                textoprocurado = RotinasImportacao.conteudo_linha_enquanto_cadeia(textoprocurado, "01234567890.,")
                If textoprocurado <> "" And textoprocurado <> "0,00" And IsNumeric(textoprocurado) = True Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = textoprocurado
                End If
            End If

            ' confirma is set only after every step has completed. A thrown exception skips it and
            ' leaves confirma as it was.
            VariaveisPublicas.stImporta.confirma = True

            Return True

        Catch ex As Exception
            ' Rows added to seguro or coberturas before the exception stay in the dataset.
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Builds the instalment header, one parcelas row per instalment and one premios row. It stops
    ''' with a message and returns False when the instalment count or the payment method cannot be
    ''' read. Missing amounts, dates or bank and card data fall back to the defaults declared at the
    ''' top.
    ''' </summary>
    Function carregar_financeiro_05177_2023() As Boolean
        Try

            Dim wc_linha As Integer
            Dim wc_conteudo As String
            Dim wc_auxiliar As String
            Dim wc_valorparcela1 As Single = 0
            Dim wc_valorparcela2 As Single = 0
            Dim wc_formapagamento1 As Integer = 3
            Dim wc_formapagamento2 As Integer = 3
            ' When no valid start date is found, the first due date is today's date.
            Dim wc_vencimento As Date = Today
            Dim wc_nparcelasnum As Integer = 1
            Dim wc_ncartao As String = ""
            Dim wc_tipocartao As Integer = 1

            wc_conteudo = ""
            wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "INFORMAÇÕES DE PAGAMENTO")
            If wc_linha <> 0 Then
                ' The instalment count is on the fourth line after "INFORMAÇÕES DE PAGAMENTO",
                ' between "EM" and "PARCELA". For example, "EM 10 PARCELAS" gives "10".
                wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha + 4))
                wc_conteudo = UCase(wc_conteudo)
                wc_conteudo = Trim(RotinasImportacao.conteudo_linha_entretexto(wc_conteudo, "EM", "PARCELA"))
            End If

            ' When the heading is missing, wc_conteudo stays empty and the function returns here.
            ' The wc_linha + 3 read below therefore always refers to the heading that was found.
            If wc_conteudo = "" Then
                Call mensagem("Atenção!", "Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If
            If IsNumeric(wc_conteudo) = False Then
                Call mensagem("Atenção!", "Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If
            ' Counts above 12 are rejected. A count of 0 passes these checks and results in no
            ' parcelas rows.
            If Val(wc_conteudo) > 12 Then
                Call mensagem("Atenção!", "Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If
            wc_nparcelasnum = Val(wc_conteudo)

            ' Like the seguro row, the header is written to Rows(0), so the cab_parcelas table is
            ' expected to be empty.
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = wc_nparcelasnum
            End With

            ' The payment method is the first six characters of the third line after the heading.
            ' "DÉBITO AUTOMÁTICO" therefore becomes "DÉBITO". Both accented and unaccented
            ' spellings are listed because the comparison is exact.
            wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha + 3))
            wc_conteudo = UCase(wc_conteudo)
            wc_conteudo = Mid(wc_conteudo, 1, 6)


            ' Instalment 1 and the later instalments always get the same method code here. Any
            ' unlisted method aborts the import with a message.
            Select Case wc_conteudo
                Case "DÉBITO", "DEBITO"
                    wc_formapagamento1 = 1
                    wc_formapagamento2 = 1
                Case "BOLETO"
                    wc_formapagamento1 = 3
                    wc_formapagamento2 = 3
                Case "CARTÃO", "CARTAO"
                    wc_formapagamento1 = 5
                    wc_formapagamento2 = 5
                Case Else
                    Call mensagem("Atenção!", "Forma de pagamento não reconhecida.")
                    Return False
            End Select


            'Data do primeiro vencimento
            wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Vigência:")
            If wc_linha <> 0 Then
                wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))
                wc_conteudo = UCase(wc_conteudo)
                wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "DAS 24H DE"))

                wc_auxiliar = RotinasImportacao.bloco_da_linha(wc_conteudo, 1)
                ' The first due date is the proposal's start-of-cover date, read from the Vigência
                ' line in the same way as in carregar_proposta_05177_2023.
                If IsDate(wc_auxiliar) Then
                    wc_vencimento = CDate(wc_auxiliar)
                End If

            End If

            'Valor parcela 1
            wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Parcelas Valor da Parcela")
            If wc_linha <> 0 Then

                ' The search for "1 R$" starts at the "Parcelas Valor da Parcela" heading, so an
                ' earlier line containing that text is not taken.
                wc_linha = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "1 R$", wc_linha)
                If wc_linha <> 0 Then
                    wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))
                    wc_conteudo = RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "1 R$")
                    wc_conteudo = Trim(wc_conteudo)

                    wc_auxiliar = RotinasImportacao.bloco_da_linha(wc_conteudo, 1)
                    If IsNumeric(wc_auxiliar) = True Then
                        ' IsNumeric and CSng both follow the current culture, so an amount such as
                        ' "1.234,56" is read by the machine's number format.
                        wc_valorparcela1 = CSng(wc_auxiliar)
                    End If
                End If

                'Valor parcelas 2
                If wc_nparcelasnum > 1 Then
                    ' The search for "2 R$" starts from the line where instalment 1 was found. All
                    ' instalments after the first reuse this one value.
                    wc_linha = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "2 R$", wc_linha)
                    If wc_linha <> 0 Then
                        wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))
                        wc_conteudo = RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "2 R$")
                        wc_conteudo = Trim(wc_conteudo)

                        wc_auxiliar = RotinasImportacao.bloco_da_linha(wc_conteudo, 1)
                        If IsNumeric(wc_auxiliar) = True Then
                            wc_valorparcela2 = CSng(wc_auxiliar)
                        End If
                    End If
                End If
            End If

            ' These bank values are reset on every run, so a boleto or card import never carries
            ' over bank data from an earlier import.
            wc_banco = 1
            wc_agencia = ""
            wc_conta = ""
            wc_pessoa = "F"
            wc_cpfcnpj = ""

            Select Case wc_formapagamento1
                Case 1
                    'Dados Bancários
                    wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Dados bancários:")
                    If wc_linha <> 0 Then
                        wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))

                        ' All bank data comes from one line. For example, "Dados bancários: Banco:
                        ' 341 Ag: 1234 C/C: 56789-0" gives bank 341 and agency 1234, and the
                        ' account is the line's last block, "56789-0". A bank code above 999 or a
                        ' non-numeric one keeps the default 1.
                        wc_auxiliar = RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "Banco:")
                        wc_auxiliar = RotinasImportacao.bloco_da_linha(wc_auxiliar, 1)
                        wc_auxiliar = Trim(wc_auxiliar)
                        If IsNumeric(wc_auxiliar) = True Then
                            If Val(wc_auxiliar) <= 999 Then
                                wc_banco = wc_auxiliar
                            End If
                        End If


                        wc_auxiliar = RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "Ag:")
                        wc_auxiliar = RotinasImportacao.bloco_da_linha(wc_auxiliar, 1)
                        wc_auxiliar = Trim(wc_auxiliar)
                        wc_agencia = wc_auxiliar

                        wc_auxiliar = RotinasImportacao.ultimo_bloco(wc_conteudo)
                        wc_auxiliar = Trim(wc_auxiliar)
                        wc_conta = wc_auxiliar

                        ' The person type is taken from stImporta.pessoa and is not read from this
                        ' text. Only the accepted document length differs between the two
                        ' branches.
                        If VariaveisPublicas.stImporta.pessoa = "F" Then
                            wc_pessoa = "F"
                            wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                            wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))

                            wc_conteudo = RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "CPF/CNPJ:")
                            wc_conteudo = RotinasImportacao.bloco_da_linha(wc_conteudo, 1)
                            ' Only the formatted lengths are accepted: 14 characters for a CPF
                            ' such as "000.000.000-00", and 18 for a CNPJ such as
                            ' "00.000.000/0000-00". Anything else leaves the document empty.
                            If Len(wc_conteudo) = 14 Then
                                wc_cpfcnpj = wc_conteudo
                            End If
                        Else
                            wc_pessoa = "J"
                            wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                            wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))

                            wc_conteudo = RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "CPF/CNPJ:")
                            wc_conteudo = RotinasImportacao.bloco_da_linha(wc_conteudo, 1)
                            If Len(wc_conteudo) = 18 Then
                                wc_cpfcnpj = wc_conteudo
                            End If

                        End If
                    End If
                Case 5
                    'No. do Cartão:
                    wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "No. do Cartão:")
                    If wc_linha <> 0 Then
                        wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))

                        ' The card number is the last block of the "No. do Cartão:" line. It is
                        ' kept only when it starts with a digit and is at most 20 characters long.
                        wc_conteudo = RotinasImportacao.ultimo_bloco(wc_conteudo)
                        If IsNumeric(Mid(wc_conteudo, 1, 1)) Then
                            If Len(wc_conteudo) <= 20 Then
                                wc_ncartao = wc_conteudo

                                ' The card type code comes from the first digit of the number: 3
                                ' gives 3, 4 gives 1 and 5 gives 2. Any other first digit keeps
                                ' the default 1.
                                Select Case Mid(wc_conteudo, 1, 1)
                                    Case "3"
                                        wc_tipocartao = 3
                                    Case "4"
                                        wc_tipocartao = 1
                                    Case "5"
                                        wc_tipocartao = 2
                                End Select

                            End If
                        End If

                    End If
            End Select

            Dim i As Integer

            ' The loop bound is read back from the header row rather than from wc_nparcelasnum.
            ' Both hold the same count here.
            For i = 1 To CInt(VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas"))
                VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Add()
                With VariaveisPublicas.dsImportaMemoria.parcelas.Rows(VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Count - 1)
                    If i = 1 Then
                        .Item("valor") = wc_valorparcela1
                        .Item("id_formapag") = wc_formapagamento1
                        .Item("vencimento") = wc_vencimento

                        If wc_formapagamento1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If


                        If wc_formapagamento1 = 5 Then
                            .Item("codbandeira") = wc_tipocartao
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = ""
                        End If

                    Else
                        ' Each later due date is one month after the previous one. For example, a
                        ' start of 15/03/2023 gives 15/04/2023 for instalment 2 and 15/05/2023 for
                        ' instalment 3.
                        wc_vencimento = wc_vencimento.AddMonths(1)
                        .Item("valor") = wc_valorparcela2
                        .Item("id_formapag") = wc_formapagamento2
                        .Item("vencimento") = wc_vencimento

                        If wc_formapagamento2 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If


                        If wc_formapagamento2 = 5 Then
                            .Item("codbandeira") = wc_tipocartao
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = ""
                        End If
                    End If
                End With
            Next

            ' AcceptChanges marks the new instalment rows as unchanged, so they no longer show as
            ' Added in the dataset's change tracking.
            VariaveisPublicas.dsImportaMemoria.parcelas.AcceptChanges()

            VariaveisPublicas.dsImportaMemoria.premios.Rows.Add()
            ' Again written to Rows(0), so premios must be empty before the call. custoapolice and
            ' descontocorretor are never read from the text and stay 0.
            With VariaveisPublicas.dsImportaMemoria.premios.Rows(0)

                'Premio Liquido
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0

                ' Each premium amount is the first block after "R$" on its labelled line. It is
                ' stored only when numeric and not exactly "0,00", so zero or unreadable amounts
                ' leave the default 0.
                wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Preço líquido:")
                If wc_linha <> 0 Then
                    wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))
                    wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "R$"))
                    wc_conteudo = RotinasImportacao.bloco_da_linha(wc_conteudo, 1)
                    If IsNumeric(wc_conteudo) = True Then
                        If wc_conteudo <> "0,00" Then
                            .Item("premioliquido") = wc_conteudo
                        End If
                    End If
                End If

                wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "IOF:")
                If wc_linha <> 0 Then
                    wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))
                    ' The IOF amount is cut after "IOF: R$" rather than just "R$". This takes the
                    ' amount that follows the IOF label itself.
                    wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "IOF: R$"))
                    wc_conteudo = RotinasImportacao.bloco_da_linha(wc_conteudo, 1)
                    If IsNumeric(wc_conteudo) = True Then
                        If wc_conteudo <> "0,00" Then
                            .Item("IOF") = wc_conteudo
                        End If
                    End If
                End If

                'Valor Juros
                wc_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Valor juros:")
                ' The interest amount is stored in the adicional column.
                If wc_linha <> 0 Then
                    wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, wc_linha))
                    wc_conteudo = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(wc_conteudo, "R$"))
                    wc_conteudo = RotinasImportacao.bloco_da_linha(wc_conteudo, 1)
                    If IsNumeric(wc_conteudo) = True Then
                        If wc_conteudo <> "0,00" Then
                            .Item("adicional") = wc_conteudo
                        End If
                    End If
                End If

                .Item("descontocorretor") = 0
            End With
            VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()


            ' As in carregar_proposta_05177_2023, confirma is set only when no exception occurred.
            ' Rows added before a failure are not removed.
            VariaveisPublicas.stImporta.confirma = True

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
