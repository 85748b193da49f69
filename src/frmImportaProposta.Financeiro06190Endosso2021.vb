' Reads a pasted endorsement proposal from TextBox1 and loads its payment and premium figures into
' the in-memory import dataset, for one specific text layout.
' carregar_financeiro_06190_2021_Endosso finds the line holding the amounts and payment method,
' trying several anchor phrases in turn. From that line and the one after it, it parses the
' amounts, installment count, preferred day and bank or card details. It then writes one
' cab_parcelas header row, one parcelas row per installment and one premios row into
' VariaveisPublicas.dsImportaMemoria, and sets VariaveisPublicas.stImporta.confirma. It returns
' False, without setting confirma, when no amounts line is found or any exception occurs.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Line positions come from the RotinasImportacao search helpers, where 0 means the text was
    ''' not found. Every search result is therefore checked against 0 before it is used.
    ''' </summary>
    Function carregar_financeiro_06190_2021_Endosso() As Boolean
        Dim i, linha_ini As Integer

        Try

            ' Amounts start at zero, so any value missing from the text or unreadable there is
            ' stored as 0.
            Dim wc_prm_liquido, wc_adicional, wc_iof, n_valor_total, wc_valorparcela As Decimal
            n_valor_total = 0
            wc_valorparcela = 0
            wc_prm_liquido = 0
            wc_adicional = 0
            wc_iof = 0

            ' The defaults are one installment and code 3 for both forms. wc_forma applies only to
            ' the first installment and wc_forma2 to all later ones, so a single proposal can mix
            ' two payment methods.
            Dim wc_qtd_parcelas, wc_forma, wc_forma2 As Integer
            wc_qtd_parcelas = 1
            wc_forma = 3
            wc_forma2 = 3
            Dim dia1 As Date
            ' dia1 is the due date of the first installment and the base that each later
            ' installment moves forward by one month.
            dia1 = Today
            Dim vdia, vmes, vano, vdata As String
            vdia = ""
            vmes = ""
            vano = ""

            ' -1 means no preferred day was read, so later due dates reuse today's day of the
            ' month.
            Dim melhordia As Integer = -1

            Dim wc_ncartao As String = ""
            ' This brand code is kept when the card number's first digit matches none of the cases
            ' handled further down.
            Dim wc_codbandeira As Integer = 1 'VISA
            linha_ini = RotinasImportacao.verifica_linha_texto(TextBox1, "Central de Atendimento SAC")
            If linha_ini = 0 Then
                Return False
            End If
            ' The search for "|" starts twelve lines above the anchor. The line after the match is
            ' only accepted if it begins with "R$".
            linha_ini = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "|", linha_ini - 12)

            Dim n_texto As String

            ' donzel is set when the primary layout fails, and it switches to the search based on
            ' the franchise-exemption phrase.
            Dim donzel As Boolean = False
            If linha_ini = 0 Then
                donzel = True
            Else
                n_texto = RotinasImportacao.conteudo_linha(TextBox1, linha_ini + 1)
                n_texto = Trim(n_texto)
                If Mid(n_texto, 1, 2) <> "R$" Then
                    donzel = True
                End If
            End If

            If donzel = True Then
                ' Three spellings of the exemption phrase are tried, and the first "R$" line after
                ' the match is taken as the amounts line.
                linha_ini = RotinasImportacao.verifica_linha_texto_2(TextBox1, "Isenção Primeira Franquia", "Isenção de 1a Franquia")
                If linha_ini = 0 Then
                    linha_ini = RotinasImportacao.verifica_linha_texto(TextBox1, "Isenção de 1ª Franquia")
                End If
                If linha_ini <> 0 Then
                    linha_ini = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "R$", linha_ini)
                    If linha_ini <> 0 Then
                        n_texto = RotinasImportacao.conteudo_linha(TextBox1, linha_ini)
                        ' A matching line that also mentions the broker is not the amounts line,
                        ' so the search moves on to the next "R$" line.
                        If RotinasImportacao.verificar_texto_existe_string(n_texto, "Corretor de Seguros") = True Then
                            linha_ini = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "R$", linha_ini + 1)

                            If linha_ini <> 0 Then
                                ' The decrement keeps linha_ini one line above the amounts line,
                                ' the same as in the primary path, so that the linha_ini + 1 reads
                                ' below work for both paths.
                                linha_ini = linha_ini - 1
                            End If

                        Else
                            linha_ini = linha_ini - 1
                        End If
                    End If

                End If
            End If

            If linha_ini = 0 Then
                Return False
            End If
            Dim t_linha1 As String = RotinasImportacao.conteudo_linha(TextBox1, linha_ini + 1)
            t_linha1 = Trim(t_linha1)
            Dim t_linha2 As String = RotinasImportacao.conteudo_linha(TextBox1, linha_ini + 2)
            t_linha2 = Trim(t_linha2)
            Dim t_linha3 As String = RotinasImportacao.conteudo_linha(TextBox1, linha_ini + 3)
            t_linha3 = Trim(t_linha3)


            ' This is the last fallback. The combined phrases are tried before "Débito" and
            ' "Ficha" because the shorter words also occur inside them. Here the returned line
            ' itself is read, not the line after it.
            If Mid((t_linha1), 1, 2) <> "R$" Then
                linha_ini = verificar_texto_tokio("Ficha Débito", "R$", 1, 2)
                If linha_ini = 0 Then
                    linha_ini = verificar_texto_tokio("Débito Débito", "R$", 1, 2)
                End If
                If linha_ini = 0 Then
                    linha_ini = verificar_texto_tokio("Cartão", "R$", 1, 2)
                End If
                If linha_ini = 0 Then
                    linha_ini = verificar_texto_tokio("Ficha", "R$", 1, 2)
                End If
                If linha_ini = 0 Then
                    linha_ini = verificar_texto_tokio("Débito", "R$", 1, 2)
                End If
                If linha_ini <> 0 Then
                    t_linha1 = RotinasImportacao.conteudo_linha(TextBox1, linha_ini)
                    t_linha1 = Trim(t_linha1)
                    t_linha2 = RotinasImportacao.conteudo_linha(TextBox1, linha_ini + 1)
                    t_linha2 = Trim(t_linha2)
                    t_linha3 = RotinasImportacao.conteudo_linha(TextBox1, linha_ini + 2)
                    t_linha3 = Trim(t_linha3)
                End If


            End If
            ' Without an "R$" line no amount can be parsed, so the import is abandoned.
            If Mid((t_linha1), 1, 2) <> "R$" Then

                Return False
            Else
                ' The order matters because a line containing "Ficha Débito" also contains "Ficha"
                ' and "Débito". For example, "Ficha Débito" gives code 3 for the first installment
                ' and code 1 for the rest, while "Débito Débito" gives code 1 for all of them.
                If RotinasImportacao.verificar_texto_existe_string(t_linha1, "Ficha Débito") = True Then
                    wc_forma = 3
                    wc_forma2 = 1
                Else

                    If RotinasImportacao.verificar_texto_existe_string(t_linha1, "Débito Débito") = True Then
                        wc_forma = 1
                        wc_forma2 = 1
                    Else

                        If RotinasImportacao.verificar_texto_existe_string(t_linha1, "Cartão") = True Then
                            wc_forma = 5
                            wc_forma2 = 5
                        Else
                            If RotinasImportacao.verificar_texto_existe_string(t_linha1, "Ficha") = True Then
                                wc_forma = 3
                                wc_forma2 = 3
                            Else
                                If RotinasImportacao.verificar_texto_existe_string(t_linha1, "Débito") = True Then
                                    wc_forma = 1
                                    wc_forma2 = 1
                                End If
                            End If
                        End If
                    End If

                End If
                ' The second, fourth and sixth blocks hold the net premium, the additional charge
                ' and IOF. The value "0,00" and non-numeric blocks are skipped, so the field keeps
                ' 0.
                n_texto = RotinasImportacao.bloco_da_linha(t_linha1, 2)

                If n_texto <> "" And n_texto <> "0,00" Then
                    If IsNumeric(n_texto) Then
                        wc_prm_liquido = n_texto
                    End If
                End If
                n_texto = RotinasImportacao.bloco_da_linha(t_linha1, 4)
                If n_texto <> "" And n_texto <> "0,00" Then
                    If IsNumeric(n_texto) Then
                        wc_adicional = n_texto
                    End If
                End If
                n_texto = RotinasImportacao.bloco_da_linha(t_linha1, 6)
                If n_texto <> "" And n_texto <> "0,00" Then
                    If IsNumeric(n_texto) Then
                        wc_iof = n_texto
                    End If
                End If

                ' On the card path the last block is the installment value, and the same value is
                ' also used as the first installment's total.
                If wc_forma = 5 Then
                    n_texto = RotinasImportacao.ultimo_bloco(t_linha1)
                    n_texto = Trim(n_texto)
                    If n_texto <> "" And n_texto <> "0,00" Then
                        If IsNumeric(n_texto) Then
                            wc_valorparcela = n_texto
                            n_valor_total = n_texto
                        End If
                    End If

                    ' The text between the card keyword and "R$" is read as the installment count.
                    If RotinasImportacao.verificar_texto_existe_string(t_linha1, "Cartão de Crédito") = True Then
                        n_texto = RotinasImportacao.conteudo_linha_entretexto(t_linha1, "Crédito", "R$")
                    Else
                        n_texto = RotinasImportacao.conteudo_linha_entretexto(t_linha1, "Cartão", "R$")
                    End If
                    n_texto = Trim(n_texto)
                    If n_texto <> "" Then
                        If IsNumeric(n_texto) Then
                            ' Counts above 12 are rejected, and wc_qtd_parcelas stays at 1.
                            If Val(n_texto) <= 12 Then
                                wc_qtd_parcelas = n_texto
                            End If

                        End If
                    End If
                Else


                    ' Trailing yes/no flags are removed so that the last block is the amount. Each
                    ' check runs once, in this order, so a line ending in "Não Sim" loses both
                    ' flags but "Sim Não" keeps "Sim".
                    If RotinasImportacao.ultimo_bloco(t_linha1) = "Sim" Then
                        t_linha1 = RotinasImportacao.tirar_ultimo_bloco(t_linha1)
                    End If

                    If RotinasImportacao.ultimo_bloco(t_linha1) = "Não" Then
                        t_linha1 = RotinasImportacao.tirar_ultimo_bloco(t_linha1)
                    End If

                    If RotinasImportacao.ultimo_bloco(t_linha1) = "Nao" Then
                        t_linha1 = RotinasImportacao.tirar_ultimo_bloco(t_linha1)
                    End If

                    ' The same figure goes into wc_valorparcela and n_valor_total, so every
                    ' installment gets an equal value.
                    n_texto = RotinasImportacao.ultimo_bloco(t_linha1)
                    n_texto = Trim(n_texto)
                    If n_texto <> "" And n_texto <> "0,00" Then
                        If IsNumeric(n_texto) Then
                            wc_valorparcela = n_texto
                            n_valor_total = n_texto
                        End If
                    End If

                    ' The count is read after "Débito" when that word is present and after "Ficha"
                    ' otherwise. The same limit of 12 applies.
                    n_texto = RotinasImportacao.conteudo_linha_entretexto(t_linha1, If(RotinasImportacao.verificar_texto_existe_string(t_linha1, "Débito") = True, "Débito", "Ficha"), "R$")
                    n_texto = Trim(n_texto)
                    If n_texto <> "" Then
                        If IsNumeric(n_texto) Then
                            If Val(n_texto) <= 12 Then
                                wc_qtd_parcelas = n_texto
                            End If
                        End If
                    End If
                    ' The preferred due day is the last block of the second line. It is only
                    ' accepted if it is numeric and no more than 31.
                    n_texto = RotinasImportacao.ultimo_bloco(t_linha2)
                    n_texto = Trim(n_texto)
                    If n_texto <> "" Then
                        If IsNumeric(n_texto) Then
                            If Val(n_texto) <= 31 Then
                                melhordia = Val(n_texto)
                            End If
                        End If
                    End If

                End If
            End If

            ' Account data is collected when either installment form is 1, which also covers the
            ' "Ficha Débito" case where only the later installments are debited.
            If wc_forma = 1 Or wc_forma2 = 1 Then

                linha_ini = RotinasImportacao.verifica_linha_texto(TextBox1, "conta corrente no")
                If linha_ini <> 0 Then
                    n_texto = RotinasImportacao.conteudo_linha(TextBox1, linha_ini)
                    n_texto = RotinasImportacao.conteudo_linha_apostexto(n_texto, "conta corrente no")
                    n_texto = Trim(n_texto)
                    n_texto = RotinasImportacao.bloco_da_linha(n_texto, 1)
                    ' Commas are removed so that punctuation right after the number in the
                    ' sentence is not stored with the account or agency.
                    n_texto = n_texto.Replace(",", "")
                    wc_conta = n_texto
                End If

                linha_ini = RotinasImportacao.verifica_linha_texto(TextBox1, "agência no")
                If linha_ini <> 0 Then
                    n_texto = RotinasImportacao.conteudo_linha(TextBox1, linha_ini)
                    n_texto = RotinasImportacao.conteudo_linha_apostexto(n_texto, "agência no")
                    n_texto = Trim(n_texto)
                    n_texto = RotinasImportacao.bloco_da_linha(n_texto, 1)
                    n_texto = n_texto.Replace(",", "")
                    wc_agencia = n_texto
                End If
                'Codigo do banco
                wc_banco = 1 'Banco do brasil 

                ' The text is uppercased so the match ignores case. Every check runs, so the last
                ' matching name wins, and if none matches the default code set just above is kept.
                n_texto = UCase(t_linha2)
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "ITAU") = True Then
                    wc_banco = "341"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "DO BRASIL") = True Then
                    wc_banco = "1"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "SAFRA") = True Then
                    wc_banco = "422"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "SANTANDER") = True Then
                    wc_banco = "33"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "BANRISUL") = True Then
                    wc_banco = "41"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "BRADESCO") = True Then
                    wc_banco = "237"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "CAIXA ECO") = True Then
                    wc_banco = "104"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "CEF") = True Then
                    wc_banco = "104"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "CITYBANK") = True Then
                    wc_banco = "745"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "HSBC") = True Then
                    wc_banco = "399"
                End If
                If RotinasImportacao.verificar_texto_existe_string(n_texto, "UNIBANCO") = True Then
                    wc_banco = "409"
                End If
                linha_ini = RotinasImportacao.verifica_linha_texto(TextBox1, "portador do CPF")
                If linha_ini <> 0 Then
                    n_texto = RotinasImportacao.conteudo_linha(TextBox1, linha_ini)
                    n_texto = RotinasImportacao.conteudo_linha_apostexto(n_texto, "portador do CPF")
                    n_texto = Trim(n_texto)
                    n_texto = RotinasImportacao.bloco_da_linha(n_texto, 2)
                    ' Only digits and the separators "-./" are kept at first. The separators are
                    ' then removed, which leaves the bare digits for the length test.
                    n_texto = RotinasImportacao.conteudo_string_caracteres_validos(n_texto, "0123456789-./")
                    n_texto = n_texto.Replace("-", "")
                    n_texto = n_texto.Replace(".", "")
                    n_texto = n_texto.Replace("/", "")

                    ' Eleven digits are treated as a person and fourteen as a company. For
                    ' example, "12345678901" becomes "123.456.789-01". Any other length leaves
                    ' wc_pessoa and wc_cpfcnpj unchanged.
                    If Len(n_texto) = 11 Then
                        wc_pessoa = "F"
                        wc_cpfcnpj = Mid(n_texto, 1, 3) + "." + Mid(n_texto, 4, 3) + "." + Mid(n_texto, 7, 3) + "-" + Mid(n_texto, 10, 2)
                    End If
                    If Len(n_texto) = 14 Then
                        wc_pessoa = "J"
                        wc_cpfcnpj = Mid(n_texto, 1, 2) + "." + Mid(n_texto, 3, 3) + "." + Mid(n_texto, 6, 3) + "/" + Mid(n_texto, 9, 4) + "-" + Mid(n_texto, 13, 2)
                    End If
                End If
            End If

            If wc_forma = 5 Or wc_forma2 = 5 Then

                n_texto = RotinasImportacao.bloco_da_linha(t_linha2, 1)
                n_texto = Trim(n_texto)
                ' The first block of the second line is taken as the card number only if it starts
                ' with a digit and has at most 20 characters. Its first digit selects the brand
                ' code.
                If IsNumeric(Mid(n_texto, 1, 1)) Then
                    If Len(n_texto) <= 20 Then
                        wc_ncartao = n_texto
                        Select Case Mid(n_texto, 1, 1)
                            Case "3"
                                wc_codbandeira = 3 'americaexpress
                            Case "4"
                                wc_codbandeira = 1 'visa
                            Case "5"
                                wc_codbandeira = 2 'mastercard
                        End Select
                    End If

                End If
            End If


            ' The code writes Rows(0) right after Add, so it expects cab_parcelas to be empty
            ' before this call. The same holds for premios further down.
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = wc_qtd_parcelas
            End With
            ' The loop bound is read back from the header row, which creates exactly
            ' wc_qtd_parcelas installment rows.
            For i = 1 To VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Add()
                With VariaveisPublicas.dsImportaMemoria.parcelas.Rows(VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first installment uses the total value, wc_forma and today's date. It
                    ' gets bank or card details only when wc_forma itself is 1 or 5.
                    If i = 1 Then
                        .Item("valor") = n_valor_total
                        .Item("id_formapag") = wc_forma
                        .Item("vencimento") = dia1
                        If wc_forma = 1 Then

                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wc_forma = 5 Then

                            .Item("codbandeira") = wc_codbandeira
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = ""
                        End If
                    Else
                        .Item("valor") = wc_valorparcela
                        .Item("id_formapag") = wc_forma2
                        ' Each later installment moves dia1 forward one more month, and only its
                        ' month and year are used. The day comes from melhordia when one was
                        ' found, otherwise from today.
                        dia1 = dia1.AddMonths(1)
                        vdia = IIf(melhordia = -1, Today.Day, melhordia)
                        vmes = Rotinas.strzeron(Month(dia1), 2)
                        vano = Rotinas.strzeron(Year(dia1), 4)
                        vdata = vdia & "/" & vmes & "/" & vano
                        ' A preferred day can be invalid for a short month, for example 31 in a
                        ' 30-day month. When IsDate rejects the built string,
                        ' retorna_data_melhor_dia computes the due date instead.
                        If IsDate(vdata) Then
                            .Item("vencimento") = CDate(vdata)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(vdia, vmes, vano)
                        End If

                        ' Later installments take their payment details from wc_forma2, so in the
                        ' "Ficha Débito" case only these rows carry the account data.
                        If wc_forma2 = 1 Then

                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If wc_forma2 = 5 Then

                            .Item("codbandeira") = wc_codbandeira
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = ""
                        End If
                    End If

                End With
            Next
            ' Policy cost and broker discount are always written as 0, because this layout
            ' supplies no values for them.
            VariaveisPublicas.dsImportaMemoria.premios.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = wc_prm_liquido
                .Item("custoapolice") = 0
                .Item("adicional") = wc_adicional
                .Item("IOF") = wc_iof
                .Item("descontocorretor") = 0
            End With

            ' AcceptChanges runs only on premios. The cab_parcelas and parcelas rows stay in the
            ' Added state.
            VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()

            ' confirma is only set after all rows have been written.
            VariaveisPublicas.stImporta.confirma = True
            Return True


        Catch ex As Exception
            ' Any exception ends the import with False. Rows added before the failure remain in
            ' the dataset tables.
            Return False
        End Try


    End Function

End Class
