' Reads an insurance proposal held as plain text in TextBox1 and turns its payment section into
' rows of the in-memory dataset dsImportaMemoria: one installment header, one row per installment
' and one premium row. carregar_financeiro_06190_2021 drives the work. It finds the premium line
' that begins with "R$" through a chain of text anchors, using verificar_texto_tokio as a fallback
' search. It then reads amounts, installment count, due dates and bank or card details from that
' line and the two below it. Bank, agency, account, person type and CPF/CNPJ are kept in
' form-level fields that the installment loop reads back, so they must be filled before the rows
' are written.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False when no usable "R$" premium line is found or when any exception is raised. On
    ''' success it sets stImporta.confirma and returns True. The first installment uses form1 and
    ''' every later one uses form2, so a label such as "Ficha Débito" can give the first installment
    ''' a different payment code from the rest.
    ''' </summary>
    Public Function carregar_financeiro_06190_2021() As Boolean
        Try
            Dim wn_qtdparcelas As Integer
            Dim wn_linha1 As Integer
            Dim wc_linha As String
            Dim wc_bloco As String
            Dim premio_l1 As Single = 0
            Dim premio_l2 As Single = 0
            ' Both payment codes default to 3. That value survives when no payment label in the
            ' premium line matches.
            Dim form1 As Integer = 3
            Dim form2 As Integer = 3
            Dim wd_data1parc As Date = Date.Today
            Dim wc_dia_venc As String = ""
            Dim wc_mes_venc As String = ""
            Dim wc_ano_venc As String = ""
            ' A value of -1 means no due day was read. Later installments then fall back to
            ' today's day of the month.
            Dim wn_dia_venc As Integer = -1
            Dim wc_aux_venc As String = ""
            ' The count defaults to one installment and is replaced only by a parsed value of 12
            ' or less.
            Dim wn_qtdparc As Integer = 1
            Dim wc_ncartao As String = ""
            Dim wn_bandcartao As Integer = 1
            Dim wc_linha1 As String
            Dim wc_linha2 As String
            Dim wc_linha3 As String
            Dim wn_premio_liquido As Single = 0
            Dim wn_adicional As Single = 0
            Dim wn_iof As Single = 0
            Dim ok As Boolean = False


            ' Without this anchor the text is not treated as this layout, and nothing is written.
            wn_linha1 = RotinasImportacao.verifica_linha_texto(TextBox1, "Central de Atendimento SAC")
            If wn_linha1 = 0 Then
                Return False
            End If
            ' Looks for a "|" line starting 12 lines above the anchor. If that line is followed by
            ' an "R$" line, wn_linha1 stays on the "|" line, so offset +1 below is the premium
            ' line. If there is no "|" line, or the next line does not start with "R$", ok
            ' switches on the label-based search.
            wn_linha1 = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "|", wn_linha1 - 12)
            If wn_linha1 = 0 Then
                ok = True
            Else
                wc_linha = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1 + 1)
                wc_linha = Trim(wc_linha)
                If Mid(wc_linha, 1, 2) <> "R$" Then
                    ok = True
                End If
            End If

            If ok = True Then
                ' Fallback anchor: "Isenção Primeira Franquia", else the "A Seguradora
                ' utilizará..." sentence. The first "R$" line from there on is the premium line.
                ' The decrement keeps the +1 offset used below pointing at it.
                wn_linha1 = RotinasImportacao.verifica_linha_texto(TextBox1, "Isenção Primeira Franquia")
                If wn_linha1 = 0 Then
                    wn_linha1 = RotinasImportacao.verifica_linha_texto(TextBox1, "A Seguradora utilizará os dados cadastrais")
                End If
                If wn_linha1 <> 0 Then
                    wn_linha1 = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "R$", wn_linha1)
                    If wn_linha1 <> 0 Then
                        wn_linha1 -= 1
                    Else
                        ' If no "R$" line follows the first anchor, the search is retried from
                        ' "Prêmio Líquido Total Juros".
                        wn_linha1 = RotinasImportacao.verifica_linha_texto(TextBox1, "Prêmio Líquido Total Juros")
                        If wn_linha1 <> 0 Then
                            wn_linha1 = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "R$", wn_linha1)
                            If wn_linha1 <> 0 Then
                                wn_linha1 -= 1
                            End If
                        End If
                    End If
                End If
            End If
            ' Reached with zero when the fallback route found neither an anchor nor an "R$" line
            ' after it.
            If wn_linha1 = 0 Then
                Return False
            End If
            ' Three consecutive trimmed lines are read: the premium line, the installment line
            ' below it, and the bank-details line below that.
            wc_linha1 = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1 + 1)
            wc_linha1 = Trim(wc_linha1)
            wc_linha2 = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1 + 2)
            wc_linha2 = Trim(wc_linha2)
            wc_linha3 = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1 + 3)
            wc_linha3 = Trim(wc_linha3)

            ' If the chosen line is not an "R$" line, verificar_texto_tokio looks for a line
            ' holding a payment label and starting with "R$". Labels go from most to least
            ' specific, so "Ficha Débito" is found before the bare "Ficha" or "Débito". Here
            ' wn_linha1 is the premium line itself, so the offsets become 0, 1 and 2 instead of 1,
            ' 2 and 3.
            If Mid(wc_linha1, 1, 2) <> "R$" Then
                wn_linha1 = verificar_texto_tokio("Ficha Débito", "R$", 1, 2)
                If wn_linha1 = 0 Then
                    wn_linha1 = verificar_texto_tokio("Débito Débito", "R$", 1, 2)
                End If
                If wn_linha1 = 0 Then
                    wn_linha1 = verificar_texto_tokio("Cartão", "R$", 1, 2)
                End If
                If wn_linha1 = 0 Then
                    wn_linha1 = verificar_texto_tokio("Ficha", "R$", 1, 2)
                End If
                If wn_linha1 = 0 Then
                    wn_linha1 = verificar_texto_tokio("Débito", "R$", 1, 2)
                End If
                If wn_linha1 <> 0 Then
                    wc_linha1 = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1)
                    wc_linha1 = Trim(wc_linha1)
                    wc_linha2 = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1 + 1)
                    wc_linha2 = Trim(wc_linha2)
                    wc_linha3 = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1 + 2)
                    wc_linha3 = Trim(wc_linha3)
                End If
            End If

            ' Both routes failed to land on an "R$" line, so nothing is imported.
            If Mid(wc_linha1, 1, 2) <> "R$" Then
                Return False
            End If

            ' The order of these tests matters, because the shorter labels are substrings of the
            ' longer ones. A line containing "Ficha Débito" gives form1 = 3 and form2 = 1. Testing
            ' "Ficha" first would instead give 3 and 3.
            If RotinasImportacao.verificar_texto_existe_string(wc_linha1, "Ficha Débito") = True Then
                form1 = 3
                form2 = 1
            Else
                If RotinasImportacao.verificar_texto_existe_string(wc_linha1, "Débito Débito") = True Then
                    form1 = 1
                    form2 = 1
                Else
                    If RotinasImportacao.verificar_texto_existe_string(wc_linha1, "Cartão") = True Then
                        form1 = 5
                        form2 = 5
                    Else
                        If RotinasImportacao.verificar_texto_existe_string(wc_linha1, "Ficha") = True Then
                            form1 = 3
                            form2 = 3
                        Else
                            If RotinasImportacao.verificar_texto_existe_string(wc_linha1, "Débito") = True Then
                                form1 = 1
                                form2 = 1
                            End If
                        End If
                    End If
                End If
            End If

            ' Blocks 2, 4 and 6 of the premium line become the net premium, the additional and the
            ' IOF. Empty, "0,00" or non-numeric blocks leave 0. IsNumeric and CSng follow the
            ' current culture, so a value written with a decimal comma parses as intended only
            ' under a comma-decimal culture.
            wc_bloco = RotinasImportacao.bloco_da_linha(wc_linha1, 2)
            If wc_bloco <> "" And wc_bloco <> "0,00" Then
                If IsNumeric(wc_bloco) = True Then
                    wn_premio_liquido = CSng(wc_bloco)
                End If
            End If
            wc_bloco = RotinasImportacao.bloco_da_linha(wc_linha1, 4)
            If wc_bloco <> "" And wc_bloco <> "0,00" Then
                If IsNumeric(wc_bloco) = True Then
                    wn_adicional = CSng(wc_bloco)
                End If
            End If
            wc_bloco = RotinasImportacao.bloco_da_linha(wc_linha1, 6)
            If wc_bloco <> "" And wc_bloco <> "0,00" Then
                If IsNumeric(wc_bloco) = True Then
                    wn_iof = CSng(wc_bloco)
                End If
            End If
            ' For the card form, both installment amounts come from the last block of the premium
            ' line. The count comes from the text between "Cartão" and "R$" on that same line, so
            ' a text of "10" there gives ten installments.
            If form1 = 5 Then
                wc_bloco = RotinasImportacao.ultimo_bloco(wc_linha1)
                wc_bloco = Trim(wc_bloco)
                If wc_bloco <> "" And wc_bloco <> "0,00" Then
                    If IsNumeric(wc_bloco) = True Then
                        premio_l1 = CSng(wc_bloco)
                        premio_l2 = CSng(wc_bloco)
                    End If
                End If
                wc_bloco = RotinasImportacao.conteudo_linha_entretexto(wc_linha1, "Cartão", "R$")
                wc_bloco = Trim(wc_bloco)
                If wc_bloco <> "" Then
                    If IsNumeric(wc_bloco) = True Then
                        ' A count above 12 is ignored and the default of one installment stays.
                        If Val(wc_bloco) <= 12 Then
                            wn_qtdparc = CInt(wc_bloco)
                        End If
                    End If
                End If
            Else
                ' For the other forms, the installment line supplies everything: block 1 is the
                ' count, block 3 the amount, block 4 the first due date and block 5 the due day.
                wc_bloco = RotinasImportacao.bloco_da_linha(wc_linha2, 3)
                wc_bloco = Trim(wc_bloco)
                If wc_bloco <> "" And wc_bloco <> "0,00" Then
                    If IsNumeric(wc_bloco) = True Then
                        premio_l1 = CSng(wc_bloco)
                        premio_l2 = CSng(wc_bloco)
                    End If
                End If
                wc_bloco = RotinasImportacao.bloco_da_linha(wc_linha2, 1)
                wc_bloco = Trim(wc_bloco)
                If wc_bloco <> "" Then
                    If IsNumeric(wc_bloco) = True Then
                        If Val(wc_bloco) <= 12 Then
                            wn_qtdparc = CInt(wc_bloco)
                        End If
                    End If
                End If
                wc_bloco = RotinasImportacao.bloco_da_linha(wc_linha2, 4)
                wc_bloco = Trim(wc_bloco)
                If wc_bloco <> "" Then
                    If IsDate(wc_bloco) = True Then
                        wd_data1parc = CDate(wc_bloco)
                    End If
                End If
                wc_bloco = RotinasImportacao.bloco_da_linha(wc_linha2, 5)
                wc_bloco = Trim(wc_bloco)
                If wc_bloco <> "" Then
                    If IsNumeric(wc_bloco) = True Then
                        ' Val followed by CInt keeps only the numeric value, and a day above 31 is
                        ' discarded, leaving -1.
                        If Val(wc_bloco) <= 31 Then
                            wn_dia_venc = CInt(Val(wc_bloco))
                        End If
                    End If
                End If
            End If
            ' Bank details come from the third line. Its last block becomes the account, and the
            ' last block before the account becomes the agency. The bank code is chosen by name
            ' keywords in the uppercased line. Each match overwrites the previous one, so if a
            ' line names two banks, the one tested later wins. When no keyword matches, wc_banco
            ' keeps whatever value it already had.
            If form1 = 1 Or form2 = 1 Then
                wc_bloco = RotinasImportacao.ultimo_bloco(wc_linha3)
                wc_bloco = Trim(wc_bloco)
                wc_conta = wc_bloco
                wc_bloco = RotinasImportacao.conteudo_linha_antestexto(wc_linha3, wc_conta, True)
                wc_bloco = RotinasImportacao.ultimo_bloco(wc_bloco)
                wc_agencia = wc_bloco
                wc_bloco = UCase(wc_linha3)
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "ITAU") = True Then
                    wc_banco = "341"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "DO BRASIL") = True Then
                    wc_banco = "1"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "SAFRA") = True Then
                    wc_banco = "422"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "SANTANDER") = True Then
                    wc_banco = "33"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "BANRISUL") = True Then
                    wc_banco = "41"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "BRADESCO") = True Then
                    wc_banco = "237"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "CAIXA ECO") = True Then
                    wc_banco = "104"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "CEF") = True Then
                    wc_banco = "104"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "CITYBANK") = True Then
                    wc_banco = "745"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "HSBC") = True Then
                    wc_banco = "399"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "UNIBANCO") = True Then
                    wc_banco = "409"
                End If
                If RotinasImportacao.verificar_texto_existe_string(wc_bloco, "SICREDI") = True Then
                    wc_banco = "748"
                End If


                If stImporta.pessoa = "F" Then

                    wn_linha1 = RotinasImportacao.verifica_linha_texto(TextBox1, "|")
                    If wn_linha1 <> 0 Then
                        If wn_linha1 <= 10 Then
                            wn_linha1 = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "|", 10)
                            If wn_linha1 <> 0 Then
                                wn_linha1 -= 1
                            End If
                        End If
                    End If
                    If wn_linha1 <> 0 Then
                        wc_linha = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1 + 2)
                        wc_linha = RotinasImportacao.my_trim(wc_linha)
                        wc_linha = Trim(wc_linha)
                        wc_bloco = RotinasImportacao.ultimo_bloco(wc_linha)
                        If IsNumeric(Mid(wc_bloco, 1, 2)) = True Then
                            ' Length 14 matches a masked CPF such as ###.###.###-##. Any other
                            ' length leaves the person and document fields untouched.
                            If Len(wc_bloco) = 14 Then
                                wc_pessoa = "F"
                                wc_cpfcnpj = wc_bloco
                            End If
                        End If
                    End If

                Else

                    wn_linha1 = RotinasImportacao.verifica_linha_texto(TextBox1, "|")
                    If wn_linha1 <> 0 Then
                        If wn_linha1 <= 10 Then
                            wn_linha1 = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "|", 10)
                            If wn_linha1 <> 0 Then
                                wn_linha1 -= 1
                            End If
                        End If
                    End If
                    If wn_linha1 <> 0 Then
                        wc_linha = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1 + 2)
                        wc_linha = RotinasImportacao.my_trim(wc_linha)
                        wc_linha = Trim(wc_linha)
                        wc_bloco = RotinasImportacao.ultimo_bloco(wc_linha)
                        If IsNumeric(Mid(wc_bloco, 1, 2)) = True Then
                            ' Length 18 matches a masked CNPJ such as ##.###.###/####-##.
                            If Len(wc_bloco) = 18 Then
                                wc_pessoa = "J"
                                wc_cpfcnpj = wc_bloco
                            End If
                        End If
                    End If
                End If

            End If
            ' The card number is block 1 of the installment line, accepted only if it starts with
            ' a digit and has at most 20 characters. The brand code follows the first digit: 3
            ' gives 3, 4 gives 1, 5 gives 2. Any other digit keeps the default of 1.
            If form1 = 5 Or form2 = 5 Then
                wc_bloco = RotinasImportacao.bloco_da_linha(wc_linha2, 1)
                wc_bloco = Trim(wc_bloco)
                If IsNumeric(Mid(wc_bloco, 1, 1)) = True Then
                    If Len(wc_bloco) <= 20 Then
                        wc_ncartao = wc_bloco
                        Select Case Mid(wc_bloco, 1, 1)
                            Case "3"
                                wn_bandcartao = 3
                            Case "4"
                                wn_bandcartao = 1
                            Case "5"
                                wn_bandcartao = 2
                        End Select
                    End If
                End If
            End If


            ' Rows(0) is read back as the header just added. This assumes cab_parcelas starts
            ' empty; otherwise the values would land on an older row. The same holds for premios
            ' below.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = wn_qtdparc
            End With

            ' The loop bound is read back from the header row, so it equals wn_qtdparc.
            ' Installment rows are appended and addressed by Count - 1, which keeps any rows
            ' already present.
            For i As Integer = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If i = 1 Then
                        .Item("valor") = premio_l1
                        .Item("id_formapag") = form1
                        .Item("vencimento") = wd_data1parc
                        If form1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If form1 = 5 Then
                            .Item("codbandeira") = wn_bandcartao
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = ""
                        End If
                    Else
                        .Item("valor") = premio_l2
                        .Item("id_formapag") = form2
                        ' Each later installment advances one month from the previous date but
                        ' forces its day to the parsed due day, or today's day. The string is
                        ' built in day/month/year order. A due day of 31 in a 30-day month fails
                        ' IsDate, so retorna_data_melhor_dia receives the parts instead.
                        wd_data1parc = wd_data1parc.AddMonths(1)
                        wc_dia_venc = IIf(wn_dia_venc = -1, Date.Today.Day, wn_dia_venc)
                        wc_mes_venc = Rotinas.strzeron(Month(wd_data1parc), 2)
                        wc_ano_venc = Rotinas.strzeron(Year(wd_data1parc), 4)
                        wc_aux_venc = wc_dia_venc & "/" & wc_mes_venc & "/" & wc_ano_venc
                        If IsDate(wc_aux_venc) = True Then
                            .Item("vencimento") = CDate(wc_aux_venc)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(wc_dia_venc, wc_mes_venc, wc_ano_venc)
                        End If
                        If form2 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                        If form2 = 5 Then
                            .Item("codbandeira") = wn_bandcartao
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = ""
                        End If
                    End If
                End With
            Next

            ' Policy cost and broker discount are always written as 0.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = wn_premio_liquido
                .Item("custoapolice") = 0
                .Item("adicional") = wn_adicional
                .Item("IOF") = wn_iof
                .Item("descontocorretor") = 0
            End With
            ' Only the premium rows are marked unchanged here. The installment tables keep their
            ' added state.
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Scans TextBox1 for successive lines containing wc_texto and returns the first one whose
    ''' substring at wn_mid1, of length wn_mid2, equals wc_inicio. It returns 0 when none qualifies.
    ''' Each new search starts one line after the previous hit. The line is compared untrimmed, so
    ''' leading spaces before "R$" make it fail.
    ''' </summary>
    Function verificar_texto_tokio(wc_texto As String, wc_inicio As String, wn_mid1 As Integer, wn_mid2 As Integer) As Integer
        Dim wn_linha1 As Integer = 0
        Dim wc_texto_aux As String
        Do
            wn_linha1 = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, wc_texto, wn_linha1 + 1)
            If wn_linha1 = 0 Then Exit Do
            wc_texto_aux = RotinasImportacao.conteudo_linha(TextBox1, wn_linha1)
            If Mid(wc_texto_aux, wn_mid1, wn_mid2) = wc_inicio Then
                Exit Do
            End If
        Loop
        Return wn_linha1
    End Function


    Public Function retorna_linha_mais_n_linhas(wn_linhainicial As Integer, wn_qtdlinha As Integer) As String
        Dim wc_ret As String = ""
        For i = 0 To wn_qtdlinha
            wc_ret += Trim(RotinasImportacao.conteudo_linha(TextBox1, wn_linhainicial + i)) & " "
        Next
        Return wc_ret
    End Function

End Class
