' Reads the plain text of an insurance proposal from TextBox1 and turns it into rows in
' dsImportaMemoria: the installment header (cab_parcelas), one row per installment (parcelas), and
' one premium row (premios). Each field is found by looking up a label line with
' verifica_linha_texto, where 0 means the label is absent, and then cutting the value from that
' line or the one after it with the block helpers. The bank fields wc_banco, wc_agencia, wc_conta,
' wc_pessoa and wc_cpfcnpj are not declared here, so they are shared form state. Values set early,
' such as payment methods and dates, decide later branches, so the section order matters.
Imports System.Data.SqlClient
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports System.IO.File
Imports Google.Apis.Drive.v3
Imports System.Drawing.Imaging
Imports MimeTypes

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_financeiro_05118_2017() As Boolean
        Try
            Dim i, k As Integer
            Dim texto, texto_2, texto_3, texto_4 As String
            ' The default IOF percentage comes from frmFinanceiroSeguroPL and is later used to
            ' build the premium multiplier.
            Dim wc_iof_padrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wc_custo_apolice As Single = 60
            Dim wc_parcela_vista As Single = 0
            Dim wc_parcela_outras As Single = 0
            Dim wc_formapag_vista As Integer = 3
            Dim wc_formapag_outras As Integer = 3
            Dim wcarencia As String = ""
            Dim wc_data_primeiro_inicio As Date = Today
            Dim wc_data_vencto As Date = Today
            Dim wnum_sinistro As String = ""
            Dim wccod_convenio As String = ""
            Dim wc_onde_achou As String = ""
            Dim wc_ordem As Integer = -1
            Dim wc_codbanco As String = ""
            Dim wc_qtdparcelas As Integer = 1
            Dim wc_numcartao As String = ""

            ' The policy cost used in the add-on calculation comes from the financial form's
            ' control, not from the proposal text. It stays 60 when that control holds DBNull.
            If Not IsDBNull(frmFinanceiroSeguroPL.CalCustoApolice.Value) Then
                wc_custo_apolice = CSng(frmFinanceiroSeguroPL.CalCustoApolice.Value)
            End If

            'VIGÊNCIA ......................
            k = verifica_linha_texto(TextBox1, "Vigência:")
            If k <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, k))
                texto_2 = bloco_da_linha(texto, 2)
                ' The second block of the "Vigência:" line seeds both dates. A later "Data de
                ' Pagamento:" value replaces only the first-installment date, so the later
                ' installments still count months from the start of coverage.
                If IsDate(texto_2) Then
                    wc_data_primeiro_inicio = CDate(texto_2)
                    wc_data_vencto = CDate(texto_2)
                End If
            End If

            'NÚMERO DO SINISTRO  ......................
            'não tem número de sinistro no autorização

            'PAGAMENTO DE ENTRADA ......................
            k = verifica_linha_texto_2(TextBox1, "Pagamento Entrada:", "Pagamento da Entrada:")
            If k <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, k))
                ' The label has two spellings, so the second is tried only when cutting after the
                ' first leaves nothing.
                texto_2 = my_trim(conteudo_linha_apostexto(texto, "Pagamento Entrada:"))
                If texto_2 = "" Then
                    texto_2 = my_trim(conteudo_linha_apostexto(texto, "Pagamento da Entrada:"))
                End If
                texto = UCase(texto_2)

                ' Only the first three letters of the upper-cased method are compared: card gives
                ' 5, debit (with or without the accent) gives 1, and anything else, including an
                ' empty value, gives 3.
                texto_2 = Mid(texto, 1, 3)
                Select Case texto_2
                    Case "CAR"
                        wc_formapag_vista = 5
                    Case "DEB", "DÉB"
                        wc_formapag_vista = 1
                    Case Else
                        wc_formapag_vista = 3
                End Select
            End If

            'DEMAIS PARCELAS ......................
            k = verifica_linha_texto(TextBox1, "Dados de Cobrança Demais Parcelas:")
            If k <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, k))
                texto = my_trim(conteudo_linha_apostexto(texto, "Parcelas:"))
                texto = UCase(texto)

                texto_2 = Mid(texto, 1, 3)
                Select Case texto_2
                    Case "CAR"
                        wc_formapag_outras = 5
                    Case "DEB", "DÉB"
                        wc_formapag_outras = 1
                    Case Else
                        wc_formapag_outras = 3
                End Select
            End If


            'DATA DO PAGAMENTO ......................
            k = verifica_linha_texto(TextBox1, "Data de Pagamento:")
            If k <> 0 Then
                ' The date is read from the line after the label, not from the label line itself.
                texto = my_trim(conteudo_linha(TextBox1, k + 1))
                If IsDate(texto) Then
                    wc_data_primeiro_inicio = CDate(texto)
                End If
            End If

            ' Bank, branch, account and account-holder data are parsed only when at least one of
            ' the two payment methods is debit (1).
            If wc_formapag_vista = 1 Or wc_formapag_outras = 1 Then
                'BANCO ......................
                k = verifica_linha_texto(TextBox1, "Conta Corrente:")
                If k <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, k))
                    texto_2 = my_trim(conteudo_linha_entretexto(texto, "Agência:", "Conta"))
                    If texto_2 <> "" Then
                        ' A branch longer than 10 characters, or an account longer than 15, is
                        ' ignored. The form-level field then keeps whatever value it already held.
                        If Len(texto_2) <= 10 Then
                            wc_agencia = texto_2
                        End If
                    End If
                    texto_2 = CStr(ultimo_bloco(texto))
                    If texto_2 <> "" Then
                        If Len(texto_2) <= 15 Then
                            wc_conta = texto_2
                        End If
                    End If
                End If

                ' The "Banco:" line is expected two lines above "Conta Corrente:", with three
                ' lines above as a fallback. k still holds that earlier lookup here.
                texto = my_trim(conteudo_linha(TextBox1, k - 2))
                If Not (verificar_texto_existe_string(texto, "Banco:")) Then
                    texto = my_trim(conteudo_linha(TextBox1, k - 3))
                End If

                If verificar_texto_existe_string(texto, "Banco:") Then
                    texto = conteudo_linha_apostexto(texto, "Banco:")
                    ' The bank code is reduced using the digit set, and it is stored with Val only
                    ' if the result is numeric.
                    texto = conteudo_linha_enquanto_cadeia(texto, "0123456789")
                    If IsNumeric(texto) Then
                        wc_banco = Val(texto)
                    End If
                End If

                'CPF/CNPJ DO CORRENTISTA ......................
                k = verifica_linha_texto(TextBox1, "CPF/CNPJ do Correntista:")
                If k <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, k))
                    texto = CStr(ultimo_bloco(texto))
                    ' The holder type is decided only by the length of the last block. A
                    ' punctuated CPF is 14 characters and gives "F", and a punctuated CNPJ is 18
                    ' and gives "J". Any other length gives "F" with an empty document.
                    If Len(texto) = 14 Then
                        wc_pessoa = "F"
                        wc_cpfcnpj = texto
                    Else
                        If Len(texto) = 18 Then
                            wc_pessoa = "J"
                            wc_cpfcnpj = texto
                        Else
                            wc_pessoa = "F"
                            wc_cpfcnpj = ""
                        End If
                    End If
                End If
            End If


            'PESSOA E CNPJ ......................
            'não tem numero CNPJ



            'FRACIONAMENTO ......................
            k = verifica_linha_texto(TextBox1, "Fracionamento")
            If k <> 0 Then
                texto = my_trim(conteudo_linha(TextBox1, k + 1))
                texto = UCase(texto)
                ' A line containing "VISTA" means a single payment, whose value is the first block
                ' after that word.
                If verificar_texto_existe_string(texto, "VISTA") Then
                    wc_qtdparcelas = 1

                    texto_2 = my_trim(conteudo_linha_apostexto(texto, "VISTA"))
                    texto_2 = bloco_da_linha(texto_2, 1)
                    If IsNumeric(texto_2) Then
                        wc_parcela_vista = CSng(texto_2)
                    End If
                    wc_parcela_outras = 0
                Else
                    texto_2 = bloco_da_linha(texto, 1)
                    texto_3 = bloco_da_linha(texto, 3)
                    If IsNumeric(texto_2) = True And IsNumeric(texto_3) = True Then
                        ' The installment count is blocks 1 and 3 added together, and each must be
                        ' below 13. For example, 1 and 9 give 10. Otherwise the count stays at 1.
                        If Val(texto_2) < 13 And Val(texto_3) < 13 Then
                            wc_qtdparcelas = CInt(texto_2) + CInt(texto_3)
                        End If
                    End If
                    ' With no sixth block, every installment has the same value: the last block
                    ' left after tirar_ultimo_bloco removes the final one. The example in the
                    ' comment below shows the two line shapes being handled.
                    If bloco_da_linha(texto, 6) = "" Then
                        texto_2 = tirar_ultimo_bloco(texto) '10,10 VEZES DE 200,00 " OU "3 VEZES DE 100,00 e 1 vez de 97,64
                        texto_3 = CStr(ultimo_bloco(texto_2))
                        wc_parcela_vista = CSng(texto_3)
                        wc_parcela_outras = CSng(texto_3)
                    Else 'parcela menor diferente
                        texto_2 = tirar_ultimo_bloco(texto)
                        texto_3 = CStr(ultimo_bloco(texto_2))

                        texto_2 = tirar_ultimo_bloco(texto_2)
                        texto_4 = CStr(ultimo_bloco(texto_2))
                        ' With six or more blocks, the block two places from the end becomes the
                        ' first installment's value when it is numeric, and the block one place
                        ' from the end is used for the rest. Otherwise both use the same value.
                        If Not IsNumeric(texto_4) Then
                            wc_parcela_vista = CSng(texto_3)
                            wc_parcela_outras = CSng(texto_3)
                        Else
                            wc_parcela_vista = CSng(texto_4)
                            wc_parcela_outras = CSng(texto_3)
                        End If
                    End If
                End If
            End If


            'Valores a incluir ................................
            If wc_qtdparcelas <> 0 Then 'primeira linha, tabela pcitem
                ' The new header row is addressed as Rows(0), so cab_parcelas must be empty when
                ' this runs. The loop below also reads Rows(0) and will fail into the Catch if no
                ' header row was added.
                dsImportaMemoria.cab_parcelas.Rows.Add()
                With dsImportaMemoria.cab_parcelas.Rows(0)
                    .Item("tipomovimento") = 1
                    .Item("qtdparcelas") = wc_qtdparcelas
                End With
            End If

            'CARTÃO(CREDITO OU DEBITO) ......................
            If wc_formapag_vista = 5 Or wc_formapag_outras = 5 Then
                k = verifica_linha_texto(TextBox1, "Número do Cartão de Crédito:")
                If k <> 0 Then
                    texto = conteudo_linha(TextBox1, k)
                    ' The card number is whatever follows "Crédito:", cut to at most 20
                    ' characters. It is filled only when a card payment was detected.
                    texto = my_trim(conteudo_linha_apostexto(texto, "Crédito:"))
                    wc_numcartao = Mid(texto, 1, 20)
                End If
            End If

            ' Row 1 takes the up-front value, method and first date. Rows 2 onward take the other
            ' value and method, due i-1 months after the start date. For example, a start of 10/01
            ' puts installment 3 on 10/03.
            For i = 1 To CInt(dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas"))
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If i = 1 Then
                        .Item("valor") = wc_parcela_vista
                        .Item("id_formapag") = wc_formapag_vista
                        .Item("vencimento") = wc_data_primeiro_inicio
                        Select Case wc_formapag_vista
                            ' Bank fields are copied only for debit, and card fields only for
                            ' card. Method 3 rows get neither.
                            Case 1 'débito
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5 'cartão crédito
                                .Item("ncartao") = wc_numcartao
                                .Item("codbandeira") = 6 'bandeira diners
                        End Select
                    Else
                        .Item("valor") = wc_parcela_outras
                        .Item("id_formapag") = wc_formapag_outras
                        .Item("vencimento") = wc_data_vencto.AddMonths(i - 1)
                        Select Case wc_formapag_outras
                            Case 1 'débito
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5 'cartão crédito
                                .Item("ncartao") = wc_numcartao
                                .Item("codbandeira") = 6 'bandeira diners
                        End Select
                    End If
                End With
            Next

            'valores no financeiro..............
            Dim valpremio_liquido, valadicional, valpremio_total, wc_iof_premio As Single
            valpremio_liquido = 0
            valadicional = 0
            valpremio_total = 0
            ' The IOF percentage becomes a multiplier: 7.38 gives 1.0738.
            wc_iof_premio = 1 + (wc_iof_padrao / 100)

            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                ' All four amounts start at zero, so any label missing from the text leaves 0
                ' rather than an empty cell.
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("descontocorretor") = 0

                k = verifica_linha_texto(TextBox1, "Valor Líquido:")
                If k <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, k))
                    texto = my_trim(conteudo_linha_apostexto(texto, "Valor Líquido: R$"))
                    texto = bloco_da_linha(texto, 1)
                    If IsNumeric(texto) Then
                        ' The parsed text goes into the column, while the Single copy feeds the
                        ' add-on calculation below.
                        .Item("premioliquido") = texto
                        valpremio_liquido = CSng(texto)
                    End If
                End If

                k = verifica_linha_texto(TextBox1, "Custo de Apólice:")
                If k <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, k))
                    texto = my_trim(conteudo_linha_apostexto(texto, "Custo de Apólice: R$"))
                    texto = bloco_da_linha(texto, 1)
                    If IsNumeric(texto) Then
                        ' The policy cost read from the text is only stored. The add-on
                        ' calculation uses wc_custo_apolice from the financial form instead.
                        .Item("custoapolice") = texto
                    End If
                End If

                k = verifica_linha_texto(TextBox1, "IOF:")
                If k <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, k))
                    texto = my_trim(conteudo_linha_apostexto(texto, "IOF: R$"))
                    texto = bloco_da_linha(texto, 1)
                    If IsNumeric(texto) Then
                        .Item("IOF") = texto
                    End If
                End If

                k = verifica_linha_texto(TextBox1, "Valor Total à vista:")
                If k <> 0 Then
                    texto = my_trim(conteudo_linha(TextBox1, k))
                    texto = my_trim(conteudo_linha_apostexto(texto, "Valor Total à vista: R$"))
                    texto = bloco_da_linha(texto, 1)
                    If IsNumeric(texto) Then
                        ' The cash total is used only for the add-on calculation and is not
                        ' written to the row.
                        valpremio_total = CSng(texto)
                    End If
                End If

                'cálculo para chegar no valor do adicional ..............
                valadicional = (valpremio_total - valpremio_liquido * wc_iof_premio - wc_custo_apolice * wc_iof_premio) / wc_iof_premio
                'se positivo e menor que 10 é oscilação de centavos
                If valadicional <= 10 Then
                    ' Any result of 10 or less, negative values included, is treated as no add-on.
                    ' For example, with total 1200, net premium 1000, policy cost 60 and a
                    ' multiplier of 1.0738: (1200 − 1073.8 − 64.428) / 1.0738 ≈ 57.53, which is
                    ' kept.
                    valadicional = 0
                End If
                .Item("adicional") = valadicional
            End With
            ' AcceptChanges marks the new premium row as Unchanged instead of Added.
            dsImportaMemoria.premios.AcceptChanges()

            ' The confirmation flag is raised only after every table has been filled.
            stImporta.confirma = True
            Return True
        Catch ex As Exception

            ' Any exception returns False without raising the flag. Rows added before the failure
            ' stay in dsImportaMemoria.
            Return False
        End Try
    End Function
End Class
