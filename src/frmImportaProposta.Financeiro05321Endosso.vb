' Reads the endorsement text in TextBox1 and fills the cab_parcelas, parcelas and premios tables
' of dsImportaMemoria with its financial data. The start date of the term becomes the base due
' date. Only when the proposal type is "E" does it take one of three paths: no movement, refund,
' or charged endorsement. The charged path reads the instalment count, the values, the payment
' method and any debit data from labelled lines. Text is located and cut with RotinasImportacao
' helpers, and debit details pass through the class fields wc_banco, wc_agencia, wc_conta,
' wc_pessoa and wc_cpfcnpj into the instalment loop.
Imports DevExpress.XtraEditors
Imports DevExpress.Data.Infinity
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Imaging


Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes through Rows(0) right after each Rows.Add, so it expects empty tables. It returns
    ''' True when a path completes or when the type is not "E", and False on any exception.
    ''' </summary>
    Public Function carregar_financeiro_05321_endosso() As Boolean
        Try
            Dim i, j As Integer
            Dim ws_operador As String
            Dim ws_linha As String
            ' IOF percentage from frmFinanceiroSeguroPL, used at the end to split the total
            ' premium into net premium and IOF.
            Dim wn_iofpadrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wn_valor As Single = 0
            Dim wn_valor_parcela As Single = 0
            ' Payment code 3 is the default for the first and later instalments, the same as the
            ' "FICHA" and unrecognised cases.
            Dim wn_formapag As Integer = 3
            Dim wn_formapultps As Integer = 3
            ' Stays Today when no valid start date is found.
            Dim wn_vencimento As Date = Today
            Dim acento As Boolean = True
            ' With version "SEMACENTO" the labels are searched without accents, so every IIf below
            ' picks the matching spelling.
            If stImporta.versao = "SEMACENTO" Then acento = False

            '*****************************************************
            'pega o vencimento
            Dim wn_total_premio As Single = 0
            ' verifica_linha_texto gives the index of the line that holds the label, with 0
            ' meaning not found. The first block after the label is taken as the date.
            i = RotinasImportacao.verifica_linha_texto(TextBox1, IIf(acento, "Início da Vigência :", "Inicio da Vigencia :"))
            If i <> 0 Then
                ws_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, i))
                ws_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(ws_linha, IIf(acento, "Início da Vigência :", "Inicio da Vigencia :")))
                ws_linha = RotinasImportacao.bloco_da_linha(ws_linha, 1)
                ' A block that is not a date leaves the due date at Today.
                If IsDate(ws_linha) Then
                    wn_vencimento = ws_linha
                End If
            End If

            If stImporta.tipoproposta = "E" Then
                ' The line index is used as a Boolean, so any found line counts as True.
                If RotinasImportacao.verifica_linha_texto(TextBox1, "Sem Movimento") Then
                    ' No movement gives tipomovimento 3, zero instalments, no parcelas rows and an
                    ' all-zero premium row.
                    dsImportaMemoria.cab_parcelas.Rows.Add()
                    With dsImportaMemoria.cab_parcelas.Rows(0)
                        .Item("tipomovimento") = 3
                        .Item("qtdparcelas") = 0
                    End With
                    dsImportaMemoria.cab_parcelas.AcceptChanges()
                    dsImportaMemoria.premios.Rows.Add()
                    With dsImportaMemoria.premios.Rows(0)
                        .Item("premioliquido") = 0
                        .Item("custoapolice") = 0
                        .Item("adicional") = 0
                        .Item("IOF") = 0
                        .Item("descontocorretor") = 0
                    End With
                    dsImportaMemoria.premios.AcceptChanges()
                    stImporta.confirma = True
                    Return True
                Else
                    ' Refund path: tipomovimento 2 with a single instalment.
                    i = RotinasImportacao.verifica_linha_texto(TextBox1, "Valor a ser devolvido:")
                    If i <> 0 Then
                        dsImportaMemoria.cab_parcelas.Rows.Add()
                        dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2
                        dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1
                        ws_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, i))
                        ws_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(ws_linha, "devolvido:"))
                        ' The last block after "devolvido:" is the refunded amount, so any "R$"
                        ' before it is dropped.
                        ws_linha = RotinasImportacao.my_trim(RotinasImportacao.ultimo_bloco(ws_linha))
                        ' A non-numeric amount adds no parcelas or premios row, yet the header
                        ' still says one instalment and the import is confirmed.
                        If IsNumeric(ws_linha) Then
                            dsImportaMemoria.parcelas.Rows.Add()
                            ' Payment code 6 appears only here. The same amount is stored as the
                            ' instalment value and as the net premium, with no fees or IOF.
                            dsImportaMemoria.parcelas.Rows(0).Item("id_formapag") = 6
                            dsImportaMemoria.parcelas.Rows(0).Item("vencimento") = wn_vencimento
                            dsImportaMemoria.parcelas.Rows(0).Item("valor") = ws_linha

                            dsImportaMemoria.premios.Rows.Add()
                            dsImportaMemoria.premios.Rows(0).Item("premioliquido") = ws_linha
                            dsImportaMemoria.premios.Rows(0).Item("custoapolice") = 0
                            dsImportaMemoria.premios.Rows(0).Item("adicional") = 0
                            dsImportaMemoria.premios.Rows(0).Item("IOF") = 0
                            dsImportaMemoria.premios.Rows(0).Item("descontocorretor") = 0

                            dsImportaMemoria.premios.AcceptChanges()
                        End If
                        stImporta.confirma = True
                        Return True
                    End If
                End If
                ' Endosso


                dsImportaMemoria.cab_parcelas.Rows.Add()
                ' Charged endorsement starts as tipomovimento 1 with one instalment, which the
                ' line below the header may change.
                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1
                dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1


                i = RotinasImportacao.verifica_linha_texto(TextBox1, "Mês Primeira Parcela")

                If i <> 0 Then
                    ' The values sit on the line after the "Mês Primeira Parcela" header.
                    ws_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, i + 1))
                    ' A leading "0" pushes the first due date one month later.
                    If IsNumeric(Mid(ws_linha, 1, 1)) Then
                        If CDbl(Mid(ws_linha, 1, 1)) = 0 Then
                            wn_vencimento = wn_vencimento.AddMonths(1)
                        End If
                    End If
                    ' Without "+" the payment is a single instalment.
                    If Not RotinasImportacao.verificar_texto_existe_string(ws_linha, "+") Then
                        dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1
                    Else
                        ' The third block is the number of further instalments. "1 + 3 ..." gives
                        ' 4, while "0 + 3 ..." gives 3. A count above 12 or non-numeric keeps 1.
                        ws_operador = RotinasImportacao.bloco_da_linha(ws_linha, 3)
                        If IsNumeric(ws_operador) Then
                            If Val(ws_operador) <= 12 Then
                                If CDbl(Mid(ws_linha, 1, 1)) = 0 Then
                                    dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = Val(ws_operador)
                                Else
                                    dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = Val(ws_operador) + 1

                                End If
                            End If
                        End If
                    End If

                    ' The line is read from the right: total premium, then the instalment value,
                    ' then the first instalment value, each skipping a "R$" token before it. For
                    ' "1 + 3 R$ 100,00 R$ 90,00 R$ 370,00" that gives total 370, instalment 90 and
                    ' first 100. The total is converted without the IsNumeric check that the other
                    ' two values get.
                    wn_total_premio = RotinasImportacao.ultimo_bloco(ws_linha)
                    ws_linha = RotinasImportacao.tirar_ultimo_bloco(ws_linha)
                    ws_operador = RotinasImportacao.ultimo_bloco(ws_linha)
                    If ws_operador = "R$" Then
                        ws_linha = RotinasImportacao.tirar_ultimo_bloco(ws_linha)
                        ws_operador = RotinasImportacao.ultimo_bloco(ws_linha)
                    End If
                    If IsNumeric(ws_operador) Then
                        wn_valor_parcela = ws_operador
                    End If
                    ws_linha = RotinasImportacao.tirar_ultimo_bloco(ws_linha)
                    ws_operador = RotinasImportacao.ultimo_bloco(ws_linha)
                    If ws_operador = "R$" Then
                        ws_linha = RotinasImportacao.tirar_ultimo_bloco(ws_linha)
                        ws_operador = RotinasImportacao.ultimo_bloco(ws_linha)
                    End If
                    If IsNumeric(ws_operador) Then
                        wn_valor = ws_operador
                    End If
                End If

                'Forma de Cobrança
                i = RotinasImportacao.verifica_linha_texto(TextBox1, IIf(acento, "Forma de Cobrança", "Forma de Cobranca"))
                If i <> 0 Then
                    ws_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, i + 1))
                    ' The first five characters pick the method. "FICHA" gives 3, a debit prefix
                    ' gives 1, a card prefix gives 5, and anything else gives 3.
                    Select Case Mid(ws_linha, 1, 5)
                        Case "FICHA"
                            wn_formapag = 3
                            wn_formapultps = 3
                        Case "DÉBIT", "DEBIT"
                            wn_formapag = 1
                            wn_formapultps = 1
                            'pega o banco
                            ws_operador = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(ws_linha, "Banco :"))
                            ws_operador = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(ws_operador, 1))
                            ' These are class fields, kept between calls. They are set only in
                            ' this branch and read in the loop only for payment code 1.
                            wc_banco = ws_operador
                            'pega a agencia e conta 
                            ws_operador = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(ws_linha, "ncia :"))
                            ws_operador = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(ws_operador, 1))
                            wc_agencia = ws_operador
                            ws_operador = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(ws_linha, "Corrente:"))
                            ws_operador = RotinasImportacao.my_trim(RotinasImportacao.bloco_da_linha(ws_operador, 1))
                            wc_conta = ws_operador

                            'busca pessoa do cpf 
                            wc_pessoa = stImporta.pessoa

                            ' Type "F" takes the CPF line, and any other type is stored as "J" and
                            ' takes the CNPJ line. In both cases the document is the first block
                            ' after the label, and i is reused for that search.
                            If stImporta.pessoa = "F" Then
                                wc_pessoa = "F"
                                i = RotinasImportacao.verifica_linha_texto(TextBox1, "CPF :")
                                If i <> 0 Then
                                    ws_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, i))
                                    ws_operador = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(ws_linha, "CPF :"))
                                    ws_operador = RotinasImportacao.bloco_da_linha(ws_operador, 1)
                                    wc_cpfcnpj = ws_operador
                                End If

                            Else
                                wc_pessoa = "J"
                                i = RotinasImportacao.verifica_linha_texto(TextBox1, "CNPJ :")
                                If i <> 0 Then
                                    ws_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, i))
                                    ws_operador = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(ws_linha, "CNPJ :"))
                                    ws_operador = RotinasImportacao.bloco_da_linha(ws_operador, 1)
                                    wc_cpfcnpj = ws_operador
                                End If
                            End If


                        Case "CARTÃ", "CARTA"
                            wn_formapag = 5
                            wn_formapultps = 5

                        Case Else
                            wn_formapag = 3
                            wn_formapultps = 3
                    End Select
                End If
                '******************************************
                'fim pega o financeiro
                '**************************************************


                'carrega as parcelas
                For j = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                    ' Runs once per instalment in the header. Row 1 gets wn_valor and the base
                    ' date, and later rows get wn_valor_parcela with the date one month later each
                    ' time. With a base of 10/03 and a leading "0", the dates run 10/04, 10/05,
                    ' 10/06. Count - 1 addresses the row just added.
                    dsImportaMemoria.parcelas.Rows.Add()
                    With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                        If j = 1 Then
                            .Item("valor") = wn_valor
                            .Item("id_formapag") = wn_formapag
                            .Item("vencimento") = wn_vencimento
                            If wn_formapag = 1 Then
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            End If
                        Else
                            .Item("valor") = wn_valor_parcela
                            .Item("id_formapag") = wn_formapultps
                            wn_vencimento = wn_vencimento.AddMonths(1)
                            .Item("vencimento") = wn_vencimento
                            If wn_formapultps = 1 Then
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            End If
                        End If
                    End With
                Next


                dsImportaMemoria.premios.Rows.Add()
                With dsImportaMemoria.premios.Rows(0)
                    .Item("premioliquido") = 0
                    .Item("custoapolice") = 0
                    .Item("adicional") = 0
                    .Item("IOF") = 0
                    .Item("descontocorretor") = 0
                    'calcula o IOF quando não pega do endosso o iof 
                    wn_total_premio = wn_total_premio / (1 + ((wn_iofpadrao * 1) / 100))
                    .Item("premioliquido") = wn_total_premio
                    .Item("custoapolice") = 0
                    .Item("adicional") = 0
                    ' IOF is taken on net premium plus policy cost, which is 0 here. In the
                    ' example this is about 25.43, so net plus IOF returns the total up to Single
                    ' rounding.
                    .Item("IOF") = (.Item("premioliquido") + .Item("custoapolice")) * wn_iofpadrao / 100
                End With
                dsImportaMemoria.premios.AcceptChanges()
                stImporta.confirma = True
                Return True
            End If

        Catch ex As Exception
            ' Rows added before the failure remain in the tables, and confirma is not set on this
            ' path.
            Return False
        End Try

        ' Reached only when the type is not "E". No rows are loaded and confirma is left as it
        ' was.
        Return True
    End Function

End Class
