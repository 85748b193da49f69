' Reads the proposal text held in TextBox1 and turns it into the financial records of the import
' dataset: a header row with the installment count, one row per installment, and one premium row.
' Each field is found by searching for a label, sometimes also in a second spelling with stray
' spaces. The value is then read from the same line after the label, or from the line above or
' below it. The payment codes found first decide whether the bank block, the card block or neither
' is read. Those values, kept in class-level fields, are copied onto each installment with the
' matching code.
Imports DevExpress.XtraEditors
Imports SyteLio.Rotinas

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills cab_parcelas, parcelas and premios in dsImportaMemoria, sets stImporta.confirma and
    ''' returns True. Any exception, including a failed conversion or a missing header row, returns
    ''' False and leaves any rows already added in place.
    ''' </summary>
    Public Function carregar_financeiro_05118_2018() As Boolean

        Try

            Dim wl_int1 As Integer
            Dim wl_str1 As String
            Dim wl_str2 As String
            Dim wl_linha As Integer

            Dim wl_iof As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wl_custoapolice As Single = 60#
            Dim wl_valor_primeira_parcela As Single = 0
            Dim wl_valor_parcela As Single = 0
            Dim wl_formapag_primeira As Integer = 3
            Dim wl_formapag_demais As Integer = 3
            Dim wl_estiloiof As String = ""
            ' Defaults used when no date is found: the first installment falls today and the later
            ' ones start one month later.
            Dim wl_dtprimeira As Date = Today
            Dim wl_dtdemais As Date = Today.AddMonths(1)
            Dim wl_tipocalculo As String = ""
            Dim wl_proposta As String = ""
            Dim wl_endosso As String = ""
            Dim wl_problema As Integer = -1
            Dim wl_msgproblema As String = ""
            Dim wl_qtdparcelas As Integer = 1

            Dim wl_bandcartao As Integer
            Dim wl_numcartao As String = ""

            ' The policy cost from the finance form replaces the 60 default unless the control
            ' holds DBNull.
            If Not IsDBNull(frmFinanceiroSeguroPL.CalCustoApolice.Value) Then
                wl_custoapolice = frmFinanceiroSeguroPL.CalCustoApolice.Value
            End If

            ' The date sits on the line after the label, and the second search text covers the
            ' label broken by a space. Spaces are removed before the date test. A valid date also
            ' moves the later installments to one month after it.
            wl_linha = verifica_linha_texto_2(Me.TextBox1, "Data de Pagamento 1a Parcela", "Data de Pagamento 1a Parce la")
            If wl_linha <> 0 Then
                wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha + 1))
                wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                If IsDate(wl_str1) Then
                    wl_dtprimeira = CDate(wl_str1)
                    wl_dtdemais = wl_dtprimeira.AddMonths(1)
                End If
            End If

            ' A number up to 31 becomes the day of the later installments, combined with the month
            ' and year already in wl_dtdemais. A larger two-character value made of one repeated
            ' digit, such as "55", is read as that single digit, giving day 5. Any other value
            ' leaves the date unchanged.
            wl_linha = verifica_linha_texto_2(Me.TextBox1, "Melhor Dia", "Me lhor Di a")
            If wl_linha <> 0 Then
                wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha + 1))
                wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                wl_str1 = Trim(wl_str1)
                If IsNumeric(wl_str1) Then
                    If Val(wl_str1) <= 31 Then
                        wl_dtdemais = retorna_data_melhor_dia(strzeron(CInt(Val(wl_str1)), 2), strzeron(wl_dtdemais.Month, 2), strzeron(wl_dtdemais.Year, 4))
                    Else
                        If Len(wl_str1) = 2 Then
                            If Mid(wl_str1, 1, 1) = Mid(wl_str1, 2, 1) Then
                                wl_str1 = Mid(wl_str1, 1, 1)
                                wl_dtdemais = retorna_data_melhor_dia(strzeron(CInt(Val(wl_str1)), 2), strzeron(wl_dtdemais.Month, 2), strzeron(wl_dtdemais.Year, 4))
                            End If
                        End If
                    End If
                End If
            End If

            ' The first four uppercased letters pick the code: CART gives 5, DEBI or DÉBI gives 1,
            ' and anything else gives 3. This block sets only the first installment's code.
            wl_linha = verifica_linha_texto(Me.TextBox1, "Pagamento Entrada:")
            If wl_linha <> 0 Then
                wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha + 1))
                wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                wl_str1 = UCase(wl_str1)
                wl_str2 = Mid(wl_str1, 1, 4)
                Select Case wl_str2
                    Case "CART"
                        wl_formapag_primeira = 5
                    Case "DEBI", "DÉBI"
                        wl_formapag_primeira = 1
                    Case Else
                        wl_formapag_primeira = 3
                End Select
            End If

            ' This runs after the entry check, so when this label is present it overrides the
            ' first installment's code. It also sets the code of the later installments, except in
            ' Case Else, which leaves them at their current value.
            wl_linha = verifica_linha_texto(Me.TextBox1, "Modo de Pagamento:")
            If wl_linha <> 0 Then
                wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha + 1))
                wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                wl_str1 = UCase(wl_str1)
                wl_str2 = Mid(wl_str1, 1, 4)
                Select Case wl_str2
                    Case "CART"
                        wl_formapag_primeira = 5
                        wl_formapag_demais = 5
                    Case "DEBI", "DÉBI"
                        wl_formapag_primeira = 1
                        wl_formapag_demais = 1
                    Case Else
                        wl_formapag_primeira = 3
                End Select
            End If

            '#DADOSBANCO
            If wl_formapag_primeira = 1 Or wl_formapag_demais = 1 Then
                ' Bank data is read only when some installment uses code 1. The bank number keeps
                ' the text after the label. Passing it through Val drops leading zeros, so "001"
                ' is stored as "1".
                wl_linha = verifica_linha_texto(Me.TextBox1, "Banco:")
                If wl_linha <> 0 Then
                    wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                    wl_str1 = conteudo_linha_apostexto(wl_str1, "Banco:")
                    wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                    wl_str1 = conteudo_linha_enquanto_cadeia(wl_str1, "0123456789")
                    If IsNumeric(wl_str1) Then wc_banco = CStr(Val(wl_str1))
                End If
                ' Agency and account take the text after their label with spaces removed, cut to
                ' 10 and 15 characters.
                wl_linha = verifica_linha_texto_2(Me.TextBox1, "Agência:", "Agênci a:")
                If wl_linha <> 0 Then
                    wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                    wl_str1 = conteudo_linha_apostexto(wl_str1, "Agência:")
                    wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                    wc_agencia = Mid(wl_str1, 1, 10)
                End If
                wl_linha = verifica_linha_texto_2(Me.TextBox1, "Conta Corrente:", "Conta Corrente :")
                If wl_linha <> 0 Then
                    wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                    wl_str1 = conteudo_linha_apostexto(wl_str1, "Conta Corrente:")
                    wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                    wc_conta = Mid(wl_str1, 1, 15)
                End If
                ' When only the form split as "Ti tular" is found and its line lacks "Conta:", the
                ' label wraps onto the next line, so reading moves down one line.
                wl_linha = verifica_linha_texto(Me.TextBox1, "CPF do Titular da Conta:")
                If wl_linha = 0 Then
                    wl_linha = verifica_linha_texto(Me.TextBox1, "CPF do Ti tular da")
                    If wl_linha <> 0 Then
                        wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                        If Not verificar_texto_existe_string(wl_str1, "Conta:") Then
                            wl_linha += 1
                        End If
                    End If
                End If
                ' The text after "Conta:" is joined with the next line unless that line starts
                ' with NOME. This rebuilds a number split across two lines.
                wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                wl_str1 = conteudo_linha_apostexto(wl_str1, "Conta:")
                wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                wl_str2 = my_trim(conteudo_linha(Me.TextBox1, wl_linha + 1))
                wl_str2 = conteudo_linha_fora_caracter_string(wl_str2, " ")
                wl_str2 = UCase(wl_str2)
                If Mid(wl_str2, 1, 4) <> "NOME" Then
                    wl_str1 = wl_str1 & wl_str2
                End If
                ' Length decides the person type. Fourteen characters match a formatted CPF such
                ' as 000.000.000-00 and give F. Eighteen match a formatted CNPJ and give J. Any
                ' other length stores F with an empty number.
                If Len(wl_str1) = 14 Then
                    wc_pessoa = "F"
                    wc_cpfcnpj = wl_str1
                Else
                    If Len(wl_str1) = 18 Then
                        wc_pessoa = "J"
                        wc_cpfcnpj = wl_str1
                    Else
                        wc_pessoa = "F"
                        wc_cpfcnpj = ""
                    End If
                End If
            End If
            '<\DADOSBANCO>

            If wl_formapag_primeira = 5 Or wl_formapag_demais = 5 Then
                ' The brand comes from the first letter after "Cartão:": A gives 3, V gives 1 and
                ' M gives 2. Any other letter leaves the integer at its default of 0.
                wl_linha = verifica_linha_texto(Me.TextBox1, "Bandeira do Cartão:")
                If wl_linha <> 0 Then
                    wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                    wl_str1 = conteudo_linha_apostexto(wl_str1, "Cartão:")
                    wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                    wl_str1 = UCase(wl_str1)
                    wl_str2 = Mid(wl_str1, 1, 1)
                    Select Case wl_str2
                        Case "A"
                            wl_bandcartao = 3
                        Case "V"
                            wl_bandcartao = 1
                        Case "M"
                            wl_bandcartao = 2
                    End Select
                End If
                ' The card number keeps its internal spaces and is cut to 20 characters.
                wl_linha = verifica_linha_texto(Me.TextBox1, "Número do Cartão:")
                If wl_linha <> 0 Then
                    wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                    wl_str1 = conteudo_linha_apostexto(wl_str1, "Cartão:")
                    wl_numcartao = Mid(wl_str1, 1, 20)
                End If
            End If

            ' The payment summary is read from the line above this label. For a cash payment a
            ' header with one installment is added. Its amount is the first block after VISTA, and
            ' the later-installment value is 0.
            wl_linha = verifica_linha_texto(Me.TextBox1, "Modo de Cálculo:")
            If wl_linha <> 0 Then
                wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha - 1))
                wl_str1 = UCase(wl_str1)
                If verificar_texto_existe_string_2(wl_str1, "A VISTA", "À VISTA") Then
                    dsImportaMemoria.cab_parcelas.Rows.Add()
                    With dsImportaMemoria.cab_parcelas.Rows(0)
                        .Item("tipomovimento") = 1
                        .Item("qtdparcelas") = 1
                    End With
                    wl_valor_parcela = 0
                    wl_str2 = conteudo_linha_apostexto_2(wl_str1, "VISTA", "VISTA")
                    wl_str2 = bloco_da_linha(wl_str2, 1)
                    If IsNumeric(wl_str2) Then wl_valor_primeira_parcela = CSng(wl_str2)
                Else
                    ' Otherwise the first block after "+" counts the installments that follow the
                    ' first, so "9" gives 10. A value above 11 adds no header row.
                    wl_str2 = conteudo_linha_apostexto(wl_str1, "+")
                    wl_str2 = Trim(wl_str2)
                    wl_str2 = bloco_da_linha(wl_str2, 1)
                    If IsNumeric(wl_str2) Then
                        If Val(wl_str2) <= 11 Then
                            wl_qtdparcelas = CInt(Val(wl_str2) + 1)
                            dsImportaMemoria.cab_parcelas.Rows.Add()
                            With dsImportaMemoria.cab_parcelas.Rows(0)
                                .Item("tipomovimento") = 1
                                .Item("qtdparcelas") = wl_qtdparcelas
                            End With
                        End If
                    End If
                    ' Both amounts come from the same expression, the last block left once the
                    ' final block is dropped, so the first and later installments get the same
                    ' value. IsNumeric and CSng follow the current culture's decimal separator.
                    wl_str2 = tirar_ultimo_bloco(wl_str1)
                    wl_str2 = ultimo_bloco(wl_str2)
                    If IsNumeric(wl_str2) Then wl_valor_parcela = CSng(wl_str2)
                    wl_str2 = tirar_ultimo_bloco(wl_str1)
                    wl_str2 = ultimo_bloco(wl_str2)
                    If IsNumeric(wl_str2) Then wl_valor_primeira_parcela = CSng(wl_str2)
                End If
            End If

            ' The count comes from the first header row. If cab_parcelas has no row, because the
            ' label was absent or the count was above 11, this access throws and the Catch returns
            ' False. Each new installment row is reached as the last row of parcelas.
            For wl_int1 = 1 To CInt(dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas"))
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If wl_int1 = 1 Then
                        .Item("valor") = wl_valor_primeira_parcela
                        .Item("id_formapag") = wl_formapag_primeira
                        .Item("vencimento") = wl_dtprimeira
                        Select Case wl_formapag_primeira
                            Case 1
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5
                                .Item("ncartao") = wl_numcartao
                                .Item("codbandeira") = wl_bandcartao
                        End Select
                    Else
                        .Item("valor") = wl_valor_parcela
                        .Item("id_formapag") = wl_formapag_demais
                        ' Installment 2 falls on wl_dtdemais and each later one a month after the
                        ' previous, so with wl_dtdemais on 10 April installment 3 falls on 10 May.
                        ' Bank or card fields are copied only for codes 1 and 5, and code 3 rows
                        ' get neither.
                        .Item("vencimento") = wl_dtdemais.AddMonths(wl_int1 - 2)
                        Select Case wl_formapag_demais
                            Case 1
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5
                                .Item("ncartao") = wl_numcartao
                                .Item("codbandeira") = wl_bandcartao
                        End Select
                    End If
                End With
            Next

            Dim wl_single1 As Single
            Dim wl_single2 As Single
            Dim wl_single3 As Single
            Dim wl_single4 As Single

            wl_single1 = 0
            wl_single2 = 0
            wl_single3 = 0
            wl_single4 = 0
            ' The single premium row starts at zero, so any amount not found in the text stays 0.
            ' IOF is not preset.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("descontocorretor") = 0

                ' Net premium and IOF take the last block of their label's line. wl_single1 and
                ' wl_single3 keep them for the additional charge below.
                wl_linha = verifica_linha_texto_2(Me.TextBox1, "Valor Líquido", "Valor L íqui do")
                If wl_linha <> 0 Then
                    wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                    wl_str1 = ultimo_bloco(wl_str1)
                    If IsNumeric(wl_str1) Then
                        .Item("premioliquido") = wl_str1
                        wl_single1 = CSng(wl_str1)
                    End If
                End If

                ' wl_single2 stays 0, so it adds nothing to the sum subtracted below.
                wl_single2 = 0
                wl_linha = verifica_linha_texto(Me.TextBox1, "IOF")
                If wl_linha <> 0 Then
                    wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                    wl_str1 = ultimo_bloco(wl_str1)
                    If IsNumeric(wl_str1) Then
                        .Item("IOF") = wl_str1
                        wl_single3 = CSng(wl_str1)
                    End If
                End If

                ' The additional charge is computed only when the interest rate is above 0. The
                ' value two lines below the IOF label, with spaces removed, is taken as the total.
                ' Net premium and IOF are subtracted from it and the result is rounded to cents.
                ' Example: a total of 1100.50 with net 1000.00 and IOF 73.80 gives 26.70.
                wl_linha = verifica_linha_texto(Me.TextBox1, "Taxa de Juros")
                If wl_linha <> 0 Then
                    wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha))
                    wl_str1 = ultimo_bloco(wl_str1)
                    If IsNumeric(wl_str1) Then
                        If CSng(wl_str1) > 0 Then
                            wl_linha = verifica_linha_texto(Me.TextBox1, "IOF")
                            If wl_linha <> 0 Then
                                wl_str1 = my_trim(conteudo_linha(Me.TextBox1, wl_linha + 2))
                                wl_str1 = conteudo_linha_fora_caracter_string(wl_str1, " ")
                                If IsNumeric(wl_str1) Then
                                    wl_single4 = CSng(wl_str1)
                                    .Item("adicional") = Math.Round(wl_single4 - (wl_single1 + wl_single2 + wl_single3), 2)
                                End If
                            End If
                        End If
                    End If
                End If

            End With
            ' This marks the premium row Unchanged, while the installment and header rows keep
            ' their Added state.
            dsImportaMemoria.premios.AcceptChanges()

            ' The confirmation flag is set only on this success path, after all three tables are
            ' filled.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


End Class
