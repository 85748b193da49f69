' Reads a plain-text endorsement proposal from TextBox1 and fills the in-memory import dataset
' with its financial data: one cab_parcelas header row, one parcelas row per installment, and one
' premios row. It first finds the installment start date and the payment method, then the movement
' type and installment amounts, and finally the premium breakdown. Every search goes through
' helpers that return a line number, with 0 treated as "label not found". Later steps read earlier
' results: the installment loop depends on qtdparcelas, formapag, the values and dia_cobramento.
' On success stImporta.confirma is set.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once all three tables are filled, or False if any exception is raised; rows
    ''' added before a failure stay in the dataset. Rows(0) is addressed after each Rows.Add, so
    ''' cab_parcelas and premios must be empty beforehand, or the values land in an older row.
    ''' </summary>
    Public Function carregar_financeiro_05355_endosso() As Boolean
        Try
            Dim seguradora, i, j, linha As Integer
            Dim vencimento, mes, ano, mes_date, ano_date As String
            Dim linhacab, linhaproduto, texto_linha, texto As String
            Dim dadosparc As String = ""
            Dim formapag As String

            Dim iofpadrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao

            Dim valor_inicial As Single = 0
            Dim valor_demais As Single = 0
            Dim Adicional As Single
            Dim dia_vencimento As String = ""
            Dim mes_cobramento As String = ""
            Dim ano_cobramento As String = ""
            ' -1 means no debit day was found yet. The "Datas para débito" fallback runs only
            ' while it is still -1.
            Dim dia_cobramento As Integer = -1
            ' Stays at today's date when no validity label yields a valid date. It is the first
            ' debit due date, and its month and year drive the later ones.
            Dim datainiparc As Date = Today

            ' The policy validity label is tried first. The date is the text between "às 24h de:"
            ' and "até às 24h de:".
            linha = verifica_linha_texto(TextBox1, "Vigência Apólice às 24h de:")
            If linha <> 0 Then
                linhaproduto = conteudo_linha(TextBox1, linha)
                texto = conteudo_linha_entretexto(linhaproduto, "às 24h de:", "até às 24h de:")
                texto = Trim(texto)
                If IsDate(texto) Then
                    datainiparc = CDate(texto)
                End If
            Else
                ' Fallback by proposal type: "R" and "E" each look for their own label and keep
                ' only the leading digits and slashes after it. Any other type leaves the date at
                ' today.
                Select Case stImporta.tipoproposta
                    Case "R"
                        linha = verifica_linha_texto(TextBox1, "Dados do Seguro: Vigência")
                        If linha <> 0 Then
                            linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                            texto = my_trim(conteudo_linha_apostexto(linhaproduto, "Vigência às 24h de:"))
                            texto = conteudo_linha_enquanto_cadeia(texto, "0123456789/")
                            If IsDate(texto) Then
                                datainiparc = CDate(texto)
                            End If
                        End If
                    Case "E"
                        linha = verifica_linha_texto(TextBox1, "Vigência End")
                        If linha <> 0 Then
                            linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                            texto = my_trim(conteudo_linha_apostexto(linhaproduto, "End às 24h de:"))
                            texto = conteudo_linha_enquanto_cadeia(texto, "0123456789/")
                            If IsDate(texto) Then
                                datainiparc = CDate(texto)
                            End If
                        End If
                End Select
            End If

            ' Default method code. It stays in force when no "Cobrança:" text is found or its
            ' first letter is not D, C or F.
            formapag = "21"

            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' qtdparcelas defaults to 1, so the installment loop always creates at least one row
            ' when no count is read.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
                linha = verifica_linha_texto(TextBox1, "Prêmio Total:")
                If linha <> 0 Then
                    linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                    linhaproduto = my_trim(conteudo_linha_apostexto(linhaproduto, "Prêmio Total:"))
                    ' A leading minus on the total premium marks a refund (tipomovimento 2). This
                    ' switches the installment parsing below to the restitution label.
                    If Mid(linhaproduto, 1, 1) = "-" Then
                        .Item("tipomovimento") = 2
                    End If
                End If

                linha = verifica_linha_texto(TextBox1, "Qt. Parc:")
                If linha <> 0 Then
                    linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                    texto = my_trim(conteudo_linha_apostexto(linhaproduto, "Qt. Parc:"))
                    texto = conteudo_linha_enquanto_cadeia(texto, "0123456789")
                    If IsNumeric(texto) Then
                        .Item("qtdparcelas") = Val(texto)
                    End If

                    texto = ""
                    ' The billing text may sit on the "Qt. Parc:" line itself or on the line after
                    ' it. linhaproduto keeps whichever of the two was checked last, and the
                    ' debit-day lookup below reads that line.
                    If verificar_texto_existe_string(linhaproduto, "Cobrança:") Then
                        texto = my_trim(conteudo_linha_apostexto(linhaproduto, "Cobrança:"))
                    Else
                        linhaproduto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        If verificar_texto_existe_string(linhaproduto, "Cobrança:") Then
                            texto = my_trim(conteudo_linha_apostexto(linhaproduto, "Cobrança:"))
                        End If
                    End If

                    If texto <> "" Then
                        ' Only the first letter selects the method: D gives "52", C gives "97",
                        ' and F gives "21".
                        Select Case Mid(texto, 1, 1)
                            Case "D"
                                formapag = "52"

                                ' For debit, the first block after "Débito em C/C -" is taken as
                                ' the day of the month when it is numeric.
                                texto = my_trim(conteudo_linha_apostexto(linhaproduto, "Débito em C/C -"))
                                texto = bloco_da_linha(texto, 1)
                                If IsNumeric(texto) Then
                                    dia_cobramento = CInt(texto)
                                End If

                            Case "C"
                                formapag = "97"

                            Case "F"
                                formapag = "21"
                        End Select
                    Else
                        formapag = "21"
                    End If
                End If

            End With




            If dia_cobramento = -1 Then
                linha = verifica_linha_texto(TextBox1, "Datas para débito")
                If linha <> 0 Then
                    texto_linha = conteudo_linha(TextBox1, linha + 1)
                    If verificar_texto_existe_string(texto_linha, "Todo dia") Then
                        texto_linha = ultimo_bloco(texto_linha)
                        If Mid(texto_linha, 1, 1) = Chr(91) Then
                            texto_linha = Mid(texto_linha, 2, Len(texto_linha) - 1)
                        End If
                        ' The length check avoids calling Mid with position 0 when the first strip
                        ' left an empty string.
                        If Len(texto_linha) > 0 AndAlso Mid(texto_linha, Len(texto_linha), 1) = Chr(93) Then
                            texto_linha = Mid(texto_linha, 1, Len(texto_linha) - 1)
                        End If
                        If IsNumeric(texto_linha) Then
                            dia_cobramento = CInt(texto_linha)
                        End If
                    End If
                End If
            End If

            valor_inicial = 0
            valor_demais = 0

            ' Both amounts are reset here. A refund only sets valor_inicial, so every installment
            ' after the first gets 0.
            If dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1 Then
                linha = verifica_linha_texto(TextBox1, "Parcelamento:")
                If linha <> 0 Then
                    linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                    ' When the "Parcelamento:" line ends in a number, the amount is cut from the
                    ' end of that line by two passes of conteudo_linha_enquanto_cadeia_inverso.
                    ' Otherwise the whole next line is taken as the amount.
                    texto_linha = ultimo_bloco(linhaproduto)
                    If IsNumeric(texto_linha) Then
                        texto_linha = conteudo_linha_enquanto_cadeia_inverso(linhaproduto, "01234567890,.")
                        texto_linha = conteudo_linha_enquanto_cadeia_inverso(texto_linha, "01234567890,.")
                    Else
                        texto_linha = my_trim(conteudo_linha(TextBox1, linha + 1))
                    End If
                    If IsNumeric(texto_linha) Then
                        valor_inicial = texto_linha
                    End If

                    ' If the first block after "Parcelamento:" equals qtdparcelas, all
                    ' installments are equal. For example, a block of 4 with qtdparcelas 4 copies
                    ' valor_inicial into valor_demais.
                    texto_linha = my_trim(conteudo_linha_apostexto(linhaproduto, "Parcelamento:"))
                    texto_linha = bloco_da_linha(texto_linha, 1)
                    If IsNumeric(texto_linha) Then
                        If Val(texto_linha) = dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") Then
                            valor_demais = valor_inicial
                        End If
                    End If

                    If valor_demais = 0 Then
                        If dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") <> 1 Then
                            ' Otherwise the remaining installments are looked up by a label built
                            ' from the count. With qtdparcelas 5 the search text is "+ 4 de", and
                            ' the number at the end of that line becomes valor_demais.
                            texto_linha = "+ " & dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") - 1 & " de"
                            linha = verifica_linha_texto(TextBox1, texto_linha)
                            linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                            texto_linha = conteudo_linha_enquanto_cadeia_inverso(linhaproduto, "01234567890,.")
                            texto_linha = conteudo_linha_enquanto_cadeia_inverso(texto_linha, "01234567890,.")
                            If IsNumeric(texto_linha) Then
                                valor_demais = texto_linha
                            End If
                        End If
                    End If
                End If
            Else
                ' Refunds read only the restitution amount, taken from the end of its line.
                linha = verifica_linha_texto(TextBox1, "Parcelamento: Prêmio a restituir:")
                If linha <> 0 Then
                    linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                    texto_linha = conteudo_linha_enquanto_cadeia_inverso(linhaproduto, "01234567890,.")
                    texto_linha = conteudo_linha_enquanto_cadeia_inverso(texto_linha, "01234567890,.")
                    If IsNumeric(texto_linha) Then
                        valor_inicial = CSng(texto_linha)
                    End If
                End If
            End If

            ' Creates one row per installment. Each pass writes to the row it has just appended,
            ' which is the last index.
            For i = 1 To CInt(dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas"))
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    Select Case formapag
                        ' The card method ("97") sets fixed method and brand ids and an empty card
                        ' number. Neither this case nor "21"/"25" sets a due date.
                        Case "97" 'cartao
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5
                            .Item("ncartao") = ""
                            If i = 1 Then
                                .Item("valor") = valor_inicial
                            Else
                                .Item("valor") = valor_demais
                            End If
                        Case "52" 'debito
                            .Item("id_formapag") = 1
                            If i = 1 Then
                                .Item("valor") = valor_inicial
                            Else
                                .Item("valor") = valor_demais
                            End If

                            ' Due dates: the first installment uses datainiparc as is. Each later
                            ' one moves datainiparc forward one month and pairs that month and
                            ' year with dia_cobramento. For example, a start of 15/01 with day 10
                            ' gives 10/02, then 10/03.
                            If i = 1 Then
                                .Item("vencimento") = datainiparc
                            Else
                                ' AddMonths may clamp the day, for example 31/01 becomes 28/02 or
                                ' 29/02. Only the month and year are used afterwards, so the
                                ' clamping does not affect the built date.
                                datainiparc = datainiparc.AddMonths(1)
                                dia_vencimento = dia_cobramento
                                mes_cobramento = Rotinas.strzeron(Month(datainiparc), 2)
                                ano_cobramento = Rotinas.strzeron(Year(datainiparc), 4)
                                dadosparc = dia_vencimento & "/" & mes_cobramento & "/" & ano_cobramento
                                If IsDate(dadosparc) Then
                                    .Item("vencimento") = CDate(dadosparc)
                                Else
                                    ' When the built string is not a valid date, such as day 31 in
                                    ' a 30-day month or a day still at -1, retorna_data_melhor_dia
                                    ' derives the date from the same three parts.
                                    .Item("vencimento") = retorna_data_melhor_dia(dia_vencimento, mes_cobramento, ano_cobramento)
                                End If
                            End If

                            ' The bank block is searched again for every debit installment, so
                            ' each debit row gets the same bank, branch, account and document.
                            linha = verifica_linha_texto(TextBox1, "Banco:")
                            If linha <> 0 Then
                                linhaproduto = conteudo_linha(TextBox1, linha)
                                texto = conteudo_linha_apostexto(linhaproduto, "Banco:")
                                texto = conteudo_linha_enquanto_cadeia(texto, "0123456789")
                                If IsNumeric(texto) Then
                                    .Item("codbanco") = texto
                                End If

                                texto = conteudo_linha_apostexto(linhaproduto, "Agência:")
                                texto = conteudo_linha_enquanto_cadeia(texto, "0123456789-")
                                ' A trailing hyphen with no check digit is dropped (for example
                                ' "1234-" becomes "1234"). A lone "-" leaves agencia unset.
                                j = Len(texto)
                                If j >= 1 Then
                                    If texto <> "-" Then
                                        If Mid(texto, j, 1) = "-" Then
                                            .Item("agencia") = Mid(texto, 1, j - 1)
                                        Else
                                            .Item("agencia") = texto
                                        End If
                                    End If
                                End If

                                texto = conteudo_linha_apostexto(linhaproduto, "Conta:")
                                texto = conteudo_linha_enquanto_cadeia(texto, "0123456789-")
                                .Item("conta") = texto

                                .Item("pessoa") = stImporta.pessoa
                                ' When verificar_texto_existe_string_2 returns False for "." and
                                ' "-", the raw digits are regrouped into the document mask. For
                                ' example, "12345678901" becomes "123.456.789-01".
                                If stImporta.pessoa = "F" Then
                                    linha = verifica_linha_texto(TextBox1, "Pessoa: Física CPF:")
                                    If linha <> 0 Then
                                        linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                                        linhaproduto = my_trim(conteudo_linha_apostexto(linhaproduto, "Pessoa: Física CPF:"))
                                        linhaproduto = my_trim(conteudo_linha_enquanto_cadeia(linhaproduto, "0123456789.-"))
                                        If Not verificar_texto_existe_string_2(linhaproduto, ".", "-") Then
                                            linhaproduto = Mid(linhaproduto, 1, 3) & "." & Mid(linhaproduto, 4, 3) & "." & Mid(linhaproduto, 7, 3) & "-" & Mid(linhaproduto, 10, 2)
                                        End If
                                        .Item("cpfcnpj") = linhaproduto
                                    End If
                                Else
                                    linha = verifica_linha_texto(TextBox1, "Pessoa: Jurídica CGC:")
                                    If linha <> 0 Then
                                        linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                                        linhaproduto = my_trim(conteudo_linha_apostexto(linhaproduto, "Pessoa: Jurídica CGC:"))
                                        linhaproduto = my_trim(conteudo_linha_enquanto_cadeia(linhaproduto, "0123456789.-/"))
                                        ' Same regrouping for a company number: "12345678000190"
                                        ' becomes "12.345.678/0001-90".
                                        If Not verificar_texto_existe_string_2(linhaproduto, ".", "-") Then
                                            linhaproduto = Mid(linhaproduto, 1, 2) & "." & Mid(linhaproduto, 3, 3) & "." & Mid(linhaproduto, 6, 3) & "/" & Mid(linhaproduto, 9, 4) & "-" & Mid(linhaproduto, 13, 2)
                                        End If
                                        .Item("cpfcnpj") = linhaproduto
                                    End If
                                End If
                            End If


                        Case "21", "25"
                            .Item("id_formapag") = 3
                            If i = 1 Then
                                .Item("valor") = valor_inicial
                            Else
                                .Item("valor") = valor_demais
                            End If

                    End Select
                End With
            Next

            ' The exact label with the zero percentage is tried first, then the bare "Adic.Frac."
            ' prefix. The text removed by conteudo_linha_apostexto follows whichever label
            ' matched.
            Dim frase_financeiro As String = "Adic.Frac. ( 0,00%):"
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = 0
                .Item("iof") = 0
                .Item("custoapolice") = 0
                .Item("premioliquido") = 0
                ' All four amounts start at 0, so any that is missing or unreadable stays 0 in the
                ' net premium subtraction.
                linha = verifica_linha_texto(TextBox1, frase_financeiro)
                If linha = 0 Then
                    frase_financeiro = "Adic.Frac."
                    linha = verifica_linha_texto(TextBox1, frase_financeiro)
                End If
                If linha <> 0 Then
                    linhaproduto = my_trim(conteudo_linha(TextBox1, linha))
                    linhaproduto = my_trim(conteudo_linha_apostexto(linhaproduto, frase_financeiro))
                    ' When the text after the label is not numeric by itself, its last block is
                    ' tried instead.
                    If linhaproduto <> "0,00" Then
                        If IsNumeric(linhaproduto) Then
                            .Item("adicional") = linhaproduto
                        Else
                            linhaproduto = ultimo_bloco(linhaproduto)
                            linhaproduto = Trim(linhaproduto)
                            If linhaproduto <> "0,00" Then
                                If IsNumeric(linhaproduto) Then
                                    .Item("adicional") = linhaproduto
                                End If
                            End If
                        End If
                    End If

                    ' IOF and policy cost are read by fixed offset: one and two lines below the
                    ' surcharge line.
                    linhaproduto = my_trim(conteudo_linha(TextBox1, linha + 1))
                    linhaproduto = my_trim(conteudo_linha_apostexto(linhaproduto, "IOF:"))
                    If linhaproduto <> "0,00" Then
                        If IsNumeric(linhaproduto) Then
                            .Item("iof") = linhaproduto
                        End If
                    End If

                    linhaproduto = my_trim(conteudo_linha(TextBox1, linha + 2))
                    linhaproduto = my_trim(conteudo_linha_apostexto(linhaproduto, "Custo de Apólice:"))
                    If linhaproduto <> "0,00" Then
                        If IsNumeric(linhaproduto) Then
                            .Item("custoapolice") = linhaproduto
                        End If
                    End If

                    ' The total premium is expected three lines below. One extra line is allowed
                    ' when the third line lacks "Prêmio Total:".
                    linhaproduto = my_trim(conteudo_linha(TextBox1, linha + 3))
                    If Not verificar_texto_existe_string(linhaproduto, "Prêmio Total:") Then
                        linhaproduto = my_trim(conteudo_linha(TextBox1, linha + 4))
                    End If
                    linhaproduto = my_trim(conteudo_linha_apostexto(linhaproduto, "Prêmio Total:"))
                    linhaproduto = conteudo_linha_enquanto_cadeia(linhaproduto, "0123456789,.-")
                    If linhaproduto <> "0,00" Then
                        If IsNumeric(linhaproduto) Then
                            .Item("premioliquido") = linhaproduto
                            If .Item("premioliquido") < 0 Then
                                .Item("premioliquido") = .Item("premioliquido") * -1
                            End If
                            ' The net premium is the absolute total minus surcharge, IOF and
                            ' policy cost. For example, a total of -110 with IOF 7,5 and cost 2,5
                            ' gives 110 - 10 = 100.
                            .Item("premioliquido") = .Item("premioliquido") - (.Item("adicional") + .Item("iof") + .Item("custoapolice"))
                        End If
                    End If
                End If
                .Item("descontocorretor") = 0
            End With

            ' Only premios is accepted. Rows added to cab_parcelas and parcelas keep their Added
            ' state.
            dsImportaMemoria.premios.AcceptChanges()

            ' Set only after all three tables are filled, and never on the exception path.
            stImporta.confirma = True

            carregar_financeiro_05355_endosso = True
        Catch ex As Exception
            carregar_financeiro_05355_endosso = False
            Exit Function
        End Try
    End Function

End Class
