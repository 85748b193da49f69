' Turns the plain text of an imported proposal, held in TextBox1, into rows of the
' dsImportaMemoria dataset. It finds label lines with RotinasImportacao.verifica_linha_texto and
' reads the line just before or after each label, split into blocks. carregar_financeiro_05720
' fills cab_parcelas, parcelas and premios, and shares the debit bank details with its own later
' steps through the wc_banco, wc_agencia, wc_conta, wc_pessoa and wc_cpfcnpj fields.
' carregar_cliente_04952 fills cliente, endereco, fones and internet, and relies on
' stImporta.pessoa and stImporta.nomecliente already holding values. Each function sets
' stImporta.confirma and returns True only when every step finishes. Any exception returns False
' and leaves behind whatever rows were added before it.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_financeiro_05720() As Boolean
        Try
            Dim i, j, k, l As Integer
            Dim p_codcortorsao, p_banco, p_agencia, p_conta, p_cpfcnpj, p_pessoa As String
            Dim p_comp, p_linha, p_coluna, p_bloco As String
            Dim parc_crt, premio, valor_1, valor_2, iof_parcelado, correcao_da_base As Single
            Dim p_seguradora, p_contrato, p_parcelas, p_numero As Integer
            Dim p_valor, p_premioliquido, p_adicional, p_iof As Single
            Dim p_complemento, p_cpf As String
            Dim custo_da_apolice, banco, ag_debito, conta_debito, percen_comissao, desconto_corretor_2, valor_adicional, calculo_adicional As Single
            Dim agencia_cod, local_cobr, ramo, agenciador, apolice, susep As String
            Dim p_produto, p_corretagem, complemento_endereco, p_fone, p_email, i_auxiliar As String
            Dim qtd_parcelas, formapag_1, formapag_2, percen_desconto_corretor, percentual_repasse, teste_existe_adicional As Integer
            Dim vigencia_inicial, vigencia_final, dia_vencto_par1, novadata As Date
            Dim contem_parcela_informada, banco_est, conta_est, agen_est As String
            Dim codbanco, codagencia_digito, numconta_digito, nro_local, bloco_contabil As String
            Dim ramo_base, p_dtinicio As Integer
            Dim p_dtfim As Date
            Dim iof, premioliq, val_adicional, descont_corretor, total_parcelas, adicional_parcelas, v_iof, v_adicional As Single
            Dim qtd_parc, nro_emissao As Integer
            Dim tipodoc As Integer
            Dim numerodoc, orgaodoc As String

            ' The default IOF rate is a percentage. It is used both for correcao_da_base and for
            ' the final IOF amount.
            iof = frmFinanceiroSeguroPL.wn_iofpadrao
            custo_da_apolice = 0
            valor_1 = 0
            valor_2 = 0
            ' Code 3 is the one the BOLETO branch assigns. Both payment forms keep it unless the
            ' text shows DÉBITO (1) or a CRÉDITO section (5).
            formapag_1 = 3
            formapag_2 = 3
            codbanco = ""
            ' If no dated payment row is found, the first installment falls due today and the
            ' later ones start one month ahead.
            dia_vencto_par1 = Today
            novadata = Today.AddMonths(1)
            banco_est = ""
            conta_est = ""
            agen_est = ""
            nro_emissao = -1
            p_complemento = ""
            ' The count stays at one unless a parsed block is numeric and no greater than 12, the
            ' same check every branch uses before it accepts a count.
            qtd_parc = 1
            orgaodoc = ""

            ' VENCTO PRIMEIRA PARCELA
            j = RotinasImportacao.verifica_linha_texto(TextBox1, "Segunda parcela")
            ' The line after "Segunda parcela" may read like "DIA 10". Its second block becomes
            ' the day of novadata, keeping novadata's month and year. The date string is built day
            ' first, so the implicit conversion to Date assumes a day-month-year culture.
            If j <> 0 Then
                p_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1))
                p_linha = UCase(p_linha)
                If Mid(p_linha, 1, 3) = "DIA" Then
                    p_linha = RotinasImportacao.bloco_da_linha(p_linha, 2)
                    If IsNumeric(p_linha) Then
                        If Val(p_linha) <= 31 Then
                            novadata = p_linha & "/" & novadata.Month.ToString & "/" & novadata.Year.ToString
                        End If
                    End If
                End If
            End If

            Dim tem_adicional = False

            ' The row after "Tipo de Pagamento" is read from right to left. Each field is taken
            ' with ultimo_bloco and then removed with tirar_ultimo_bloco, so the order of the
            ' steps below must match the column order of the row.
            j = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo de Pagamento")
            If j <> 0 Then
                p_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1))
                p_linha = UCase(p_linha)
                p_bloco = RotinasImportacao.ultimo_bloco(p_linha)

                ' A date in the last column marks the dated layout: date, additional percentage,
                ' installment value, count. The first due date comes from this row, and novadata,
                ' the base for later installments, is one month after it, replacing any day taken
                ' from "Segunda parcela".
                If IsDate(p_bloco) Then
                    dia_vencto_par1 = p_bloco
                    novadata = dia_vencto_par1.AddMonths(1)
                    If RotinasImportacao.verificar_texto_existe_string(p_linha, "DÉBITO") Then
                        formapag_1 = 1
                        formapag_2 = 1
                    End If
                    ' BOLETO is tested after DÉBITO, so a row containing both words ends up with
                    ' code 3.
                    If RotinasImportacao.verificar_texto_existe_string(p_linha, "BOLETO") Then
                        formapag_1 = 3
                        formapag_2 = 3
                    End If
                    p_linha = RotinasImportacao.tirar_ultimo_bloco(p_linha)

                    ' ADICIONAL PERCENTUAL
                    p_bloco = RotinasImportacao.ultimo_bloco(p_linha)
                    p_bloco = Trim(p_bloco)
                    ' Only a flag is kept here, not the percentage. Any text other than "0,00%" or
                    ' "0" in this column makes the adicional be derived later from the totals.
                    If p_bloco <> "0,00%" And p_bloco <> "0" Then
                        tem_adicional = True
                    End If
                    p_linha = RotinasImportacao.tirar_ultimo_bloco(p_linha)

                    ' VALOR DA PARCELA
                    p_bloco = RotinasImportacao.ultimo_bloco(p_linha)
                    p_bloco = Trim(p_bloco)
                    If IsNumeric(p_bloco) Then
                        ' Both values are set from the same block, so every installment gets the
                        ' same amount.
                        valor_1 = p_bloco
                        valor_2 = p_bloco

                    End If
                    p_linha = RotinasImportacao.tirar_ultimo_bloco(p_linha)

                    ' QUANTIDADE DE PARCELAS
                    p_bloco = RotinasImportacao.ultimo_bloco(p_linha)
                    p_bloco = Trim(p_bloco)
                    If IsNumeric(p_bloco) Then
                        If Val(p_bloco) <= 12 Then
                            qtd_parc = Val(p_bloco)
                        End If
                    End If

                Else


                    ' PARCELADO NO CHEQUE

                    If RotinasImportacao.verificar_texto_existe_string(p_linha, "DÉBITO") Then
                        formapag_1 = 1
                        formapag_2 = 1

                    End If

                    ' ADICIONAL PERCENTUAL
                    p_bloco = RotinasImportacao.ultimo_bloco(p_linha)
                    p_bloco = Trim(p_bloco)
                    If p_bloco <> "0,00%" And p_bloco <> "0" Then
                        tem_adicional = True
                    End If

                    ' ENCONTRA A QUANTIDADE DE PARCELAS 
                    If RotinasImportacao.verificar_texto_existe_string(p_linha, "R$") Then
                        p_bloco = RotinasImportacao.conteudo_linha_antestexto(p_linha, "R$", True)
                        p_bloco = RotinasImportacao.ultimo_bloco(p_bloco)

                        If IsNumeric(p_bloco) Then
                            If Val(p_bloco) <= 12 Then
                                qtd_parc = Val(p_bloco)
                            End If
                        End If

                        p_bloco = RotinasImportacao.conteudo_linha_apostexto(p_linha, "R$")
                        p_bloco = Trim(p_bloco)
                        p_bloco = RotinasImportacao.bloco_da_linha(p_bloco, 1)
                        If IsNumeric(p_bloco) Then
                            valor_1 = p_bloco
                            valor_2 = p_bloco
                        End If

                    Else
                        ' ENCONTRA A QUANTIDADE DE PARCELAS 
                        ' O NUMERO DA PARCELA ESTA 2 colunas antes da ultimo (antes do adicional percentual)

                        p_bloco = RotinasImportacao.tirar_ultimo_bloco(p_linha)
                        p_bloco = Trim(p_bloco)
                        p_bloco = RotinasImportacao.tirar_ultimo_bloco(p_bloco)
                        p_bloco = Trim(p_bloco)
                        p_bloco = RotinasImportacao.ultimo_bloco(p_bloco)
                        p_bloco = Trim(p_bloco)
                        If IsNumeric(p_bloco) Then
                            If Val(p_bloco) <= 12 Then
                                qtd_parc = Val(p_bloco)
                            End If
                        End If

                        p_bloco = RotinasImportacao.tirar_ultimo_bloco(p_linha)
                        p_bloco = Trim(p_bloco)
                        p_bloco = RotinasImportacao.ultimo_bloco(p_bloco)
                        p_bloco = Trim(p_bloco)

                        If IsNumeric(p_bloco) Then
                            valor_1 = p_bloco
                            valor_2 = p_bloco
                        End If
                    End If
                End If

                ' The installment loop reads cab_parcelas.Rows(0), so this row is expected to be
                ' the first in the table. Only this branch or the CRÉDITO branch adds it. If
                ' neither runs, the loop's access throws and the function returns False.
                dsImportaMemoria.cab_parcelas.Rows.Add()
                With dsImportaMemoria.cab_parcelas.Rows(0)
                    .Item("tipomovimento") = 1
                    .Item("qtdparcelas") = qtd_parc
                End With
            Else


                'FORMA DE PAGAMENTO
                j = RotinasImportacao.verifica_linha_texto(TextBox1, "FORMA PAGAMENTO")

                If j <> 0 Then
                    k = RotinasImportacao.verifica_linha_texto_apartirdalinha(TextBox1, "CRÉDITO", j)
                    If k <> 0 Then
                        p_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(Me.TextBox1, k + 1))
                        p_linha = UCase(p_linha)

                        formapag_1 = 5
                        formapag_2 = 5

                        p_bloco = RotinasImportacao.bloco_da_linha(p_linha, 3)
                        If IsNumeric(p_bloco) Then
                            valor_1 = p_bloco
                            valor_2 = p_bloco
                        End If

                        ' ENCONTRA A QUANTIDADE DE PARCELAS 
                        p_bloco = RotinasImportacao.bloco_da_linha(p_linha, 1)
                        If IsNumeric(p_bloco) Then
                            If Val(p_bloco) <= 12 Then
                                qtd_parc = Val(p_bloco)
                            End If
                        End If

                        dsImportaMemoria.cab_parcelas.Rows.Add()
                        With dsImportaMemoria.cab_parcelas.Rows(0)
                            .Item("tipomovimento") = 1
                            .Item("qtdparcelas") = qtd_parc
                        End With

                    End If

                End If
            End If


            Dim preenchido_dados = False

            'BANCO AGENCIA CONTA
            If formapag_1 = 1 Or formapag_2 = 1 Then

                ' The line after "Banco Agência Conta" begins with the bank and ends with agency
                ' and account. The bank code is tried in turn: the first four letters, then names
                ' found anywhere in the line, then a numeric first block up to 999, then the "Meio
                ' de devolução de crédito:" line.
                j = RotinasImportacao.verifica_linha_texto(TextBox1, "Banco Agência Conta")
                If j <> 0 Then
                    p_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1))
                    p_linha = UCase(p_linha)

                    Select Case Mid(p_linha, 1, 4)
                        Case "ITAU", "ITAÚ"
                            wc_banco = "341" : preenchido_dados = True
                        Case "SANT"
                            wc_banco = "33" : preenchido_dados = True
                        Case "BRAD"
                            wc_banco = "237" : preenchido_dados = True
                        Case "HSBC"
                            wc_banco = "399" : preenchido_dados = True
                        Case "CITY"
                            wc_banco = "745" : preenchido_dados = True
                    End Select
                    If preenchido_dados = False Then
                        ' Both name tests run. A line that contains both BRASIL and CAIXA or CEF
                        ' ends with code 104, because that test comes last.
                        If RotinasImportacao.verificar_texto_existe_string(p_linha, "BRASIL") Then
                            wc_banco = "1" : preenchido_dados = True
                        End If
                        If RotinasImportacao.verificar_texto_existe_string_2(p_linha, "CAIXA", "CEF") Then
                            wc_banco = "104" : preenchido_dados = True
                        End If
                    End If

                    If preenchido_dados = False Then
                        p_bloco = RotinasImportacao.bloco_da_linha(p_linha, 1)
                        p_bloco = Trim(p_bloco)
                        If IsNumeric(p_bloco) Then
                            If Val(p_bloco) <= 999 Then
                                wc_banco = p_bloco : preenchido_dados = True
                            End If
                        End If
                    End If

                    ' This last fallback sets only wc_banco and not preenchido_dados. It accepts a
                    ' numeric value of up to three characters.
                    If preenchido_dados = False Then
                        'MEIO DE DEVOLUÇÃO DE CRÉDITO:
                        k = RotinasImportacao.verifica_linha_texto(TextBox1, "Meio de devolução de crédito:")
                        If k <> 0 Then
                            ' Here the label line k itself is read, not the next line, because the
                            ' bank number follows "Banco:" on the same line.
                            p_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(Me.TextBox1, k))
                            If RotinasImportacao.verificar_texto_existe_string(p_bloco, "Banco:") Then
                                p_bloco = Trim(RotinasImportacao.conteudo_linha_apostexto(p_bloco, "Banco:"))
                                p_bloco = RotinasImportacao.bloco_da_linha(p_bloco, 1)
                                p_bloco = Trim(p_bloco)
                                If IsNumeric(p_bloco) Then
                                    If Len(p_bloco) <= 3 Then
                                        wc_banco = p_bloco
                                    End If
                                End If
                            End If

                        End If
                    End If


                    'CONTA DEBITO
                    p_bloco = RotinasImportacao.ultimo_bloco(p_linha)
                    wc_conta = Mid(p_bloco, 1, 15)

                    ' AGENCIA
                    p_linha = Trim(RotinasImportacao.tirar_ultimo_bloco(p_linha))
                    p_bloco = RotinasImportacao.ultimo_bloco(p_linha)
                    wc_agencia = Mid(p_bloco, 1, 10)

                    ' PESSOA E CPF

                    p_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j - 1))
                    p_linha = Trim(RotinasImportacao.bloco_da_linha(p_linha, 1))


                    If Len(p_linha) = 14 Then   ' PESSOA FISICA
                        wc_pessoa = "F"
                        wc_cpfcnpj = p_linha
                    Else
                        If Len(p_linha) = 18 Then
                            wc_pessoa = "J"
                            wc_cpfcnpj = p_linha
                        Else
                            wc_pessoa = "F"
                            wc_cpfcnpj = ""
                        End If

                    End If
                End If
            End If

            ' INSERE DADOS DAS PARCELAS
            dsImportaMemoria.parcelas.Rows.Clear()

            ' The first installment uses valor_1, formapag_1 and dia_vencto_par1. Installment i
            ' from 2 onward falls due at novadata plus i-2 months. So with 3 installments and a
            ' first due date D, the dated layout gives D, D+1 month and D+2 months. Bank fields
            ' are written only on rows whose form is debit.
            For i = 1 To dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If i = 1 Then
                        .Item("valor") = valor_1
                        .Item("id_formapag") = formapag_1
                        .Item("vencimento") = dia_vencto_par1

                        If formapag_1 <> 1 Then 'nao eh pagamento em debito

                        Else
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If

                    Else
                        .Item("valor") = valor_2
                        .Item("id_formapag") = formapag_2
                        .Item("vencimento") = novadata.AddMonths(i - 2)

                        If formapag_2 <> 1 Then 'nao eh pagamento em debito

                        Else
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next i

            premioliq = 0 : descont_corretor = 0 : v_iof = 0 : calculo_adicional = 0 : total_parcelas = 0
            ' This factor grosses an amount up by the IOF rate. With a rate of 7.38, it is 1.0738.
            correcao_da_base = 1 + iof / 100

            ' The premios row is created with zeros, so it exists even when no total is found.
            ' Later steps write to Rows(0), assuming the table started empty.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("descontocorretor") = 0
            End With
            '   TOTAL C/IOF

            ' PREMIO LIQUIDO
            j = RotinasImportacao.verifica_linha_texto(TextBox1, "Total C/IOF")

            ' The amount on the line after "Total C/IOF" is what goes into premioliquido and
            ' premioliq. The spelling "Total C/ IOF" takes it from the line before the label
            ' instead. A block that is not numeric leaves both at 0.
            If j <> 0 Then
                p_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1))
                p_linha = RotinasImportacao.ultimo_bloco(p_linha)
                If IsNumeric(p_linha) Then
                    dsImportaMemoria.premios.Rows(0).Item("premioliquido") = p_linha
                    premioliq = p_linha
                End If
            Else

                j = RotinasImportacao.verifica_linha_texto(TextBox1, "Total C/ IOF")
                If j <> 0 Then
                    p_linha = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j - 1))
                    p_linha = RotinasImportacao.ultimo_bloco(p_linha)
                    If IsNumeric(p_linha) Then
                        dsImportaMemoria.premios.Rows(0).Item("premioliquido") = p_linha
                        premioliq = p_linha
                    End If
                End If
            End If

            descont_corretor = 0
            ' The total repeats valor_2 for every installment after the first. For example, 4
            ' installments of 250,00 give 1000,00.
            total_parcelas = (1 * valor_1) + ((qtd_parc - 1) * valor_2)

            If tem_adicional = True Then
                ' The formula simplifies to total_parcelas/correcao_da_base minus premioliq minus
                ' custo_da_apolice, and custo_da_apolice is always 0 here. For example, a total of
                ' 1000 with premioliq 900 at rate 7.38 gives 1000/1.0738 − 900 ≈ 31.27.
                calculo_adicional = ((total_parcelas - (premioliq * correcao_da_base) - (custo_da_apolice * correcao_da_base)) / correcao_da_base)

                ' Differences of 10 or less, including negative ones, are treated as no adicional.
                ' This keeps rounding gaps from being stored as a charge.
                If calculo_adicional <= 10 Then
                    calculo_adicional = 0
                End If
                dsImportaMemoria.premios.Rows(0).Item("adicional") = Math.Round(calculo_adicional, 2)

            Else
                dsImportaMemoria.premios.Rows(0).Item("adicional") = 0       ' adicional
            End If


            ' IOF is charged on premioliq plus the derived adicional, which stays 0 without the
            ' flag. Continuing the example, (900 + 31.27) × 7.38 / 100 = 68.73.
            v_iof = Math.Round(((premioliq + calculo_adicional) * iof / 100), 2)
            dsImportaMemoria.premios.Rows(0).Item("IOF") = v_iof

            ' Only the premios table is accepted here. Rows added to cab_parcelas and parcelas
            ' keep their Added state.
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds one cliente row from stImporta and the pasted text, then optionally adds an address
    ''' looked up by CEP, one phone and one e-mail. Any exception outside the address lookup returns
    ''' False.
    ''' </summary>
    Public Function carregar_cliente_04952() As Boolean
        Try
            Dim i, j, k As Integer
            Dim p_cpfcnpj, p_pais, p_cep, p_tipolog, p_logradouro, p_numero, p_complemento, p_bairro, p_cidade As String
            Dim p_estado, p_ddd, p_numtelef, p_tipofone, p_email, p_linha, p_bloco As String

            Dim erro As Boolean = False

            Dim tipo_telefone As Integer
            Dim tam_linha As Integer

            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)

                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                ' The estado civil tests run in a fixed order on the line after the label, and a
                ' later match overrides an earlier one. The value stays -1 when nothing matches.
                ' Sexo is read from the line above the same label and is left empty if neither
                ' word appears.
                If stImporta.pessoa = "F" Then

                    ' ESTADO CIVIL
                    .Item("ecivil") = -1
                    j = RotinasImportacao.verifica_linha_texto(TextBox1, "Estado Civil")
                    If j <> 0 Then
                        p_linha = Trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1))
                        p_linha = UCase(p_linha)
                        If RotinasImportacao.verificar_texto_existe_string(p_linha, "CASAD") Then .Item("ecivil") = 2
                        If RotinasImportacao.verificar_texto_existe_string(p_linha, "SOLTEIR") Then .Item("ecivil") = 1
                        If RotinasImportacao.verificar_texto_existe_string(p_linha, "DIVORCIA") Then .Item("ecivil") = 3
                        If RotinasImportacao.verificar_texto_existe_string(p_linha, "DESQUITA") Then .Item("ecivil") = 4
                        If RotinasImportacao.verificar_texto_existe_string(p_linha, "VIUV") Then .Item("ecivil") = 5
                        If RotinasImportacao.verificar_texto_existe_string(p_linha, "VIÚV") Then .Item("ecivil") = 5

                        p_linha = Trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j - 1))
                        p_linha = UCase(p_linha)
                        .Item("sexo") = ""
                        If RotinasImportacao.verificar_texto_existe_string(p_linha, "MASCULINO") Then .Item("sexo") = "M"
                        If RotinasImportacao.verificar_texto_existe_string(p_linha, "FEMININO") Then .Item("sexo") = "F"

                    End If

                    ' DATA DE NASCIMENTO
                    j = RotinasImportacao.verifica_linha_texto(TextBox1, "Nascimento")
                    If j <> 0 Then
                        p_linha = RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1)
                        ' A birth date is stored only when the line parses as a date. Otherwise
                        ' the column is left untouched.
                        If IsDate(p_linha) Then .Item("nascimento") = CDate(p_linha)
                    End If

                    ' CPF
                    j = RotinasImportacao.verifica_linha_texto(TextBox1, "CPF/CNPJ")
                    If j <> 0 Then
                        p_linha = RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1)
                        ' Only a CPF of exactly 11 raw characters is accepted, and it is rewritten
                        ' as 3.3.3-2: 00000000000 becomes 000.000.000-00. Individuals always get
                        ' tipodoc 1 and empty document fields.
                        If Len(p_linha) = 11 Then
                            p_linha = Mid(p_linha, 1, 3) & "." & Mid(p_linha, 4, 3) & "." & Mid(p_linha, 7, 3) & "-" & Mid(p_linha, 10, 2)
                            .Item("cpf") = p_linha
                        End If
                    End If
                    .Item("tipodoc") = 1
                    .Item("orgaodoc") = ""
                    .Item("numerodoc") = ""
                Else
                    ' CNPJ
                    j = RotinasImportacao.verifica_linha_texto(TextBox1, "CPF/CNPJ")
                    If j <> 0 Then
                        p_linha = RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1)
                        ' A raw 14-character CNPJ is rewritten as 2.3.3/4-2: 00000000000000
                        ' becomes 00.000.000/0000-00. Text of any other length leaves cnpj unset.
                        If Len(p_linha) = 14 Then
                            p_linha = Mid(p_linha, 1, 2) & "." & Mid(p_linha, 3, 3) & "." & Mid(p_linha, 6, 3) & "/" & Mid(p_linha, 9, 4) & "-" & Mid(p_linha, 13, 2)
                            .Item("cnpj") = p_linha
                        End If

                    End If


                End If

            End With

            '' ENDERECO INICIO
            p_cep = ""

            j = RotinasImportacao.verifica_linha_texto(TextBox1, "CEP")
            If j <> 0 Then
                p_linha = RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1)
                ' A 7-character CEP is padded with a leading zero. Eight characters become
                ' 00000-000. The length check below clears any other result, which skips the whole
                ' address step.
                If Len(p_linha) = 7 Then
                    p_linha = "0" & p_linha
                End If

                If Len(p_linha) = 8 Then
                    p_cep = Mid(p_linha, 1, 5) & "-" & Mid(p_linha, 6, 3)
                End If
            End If
            If Len(p_cep) <> 9 Then
                p_cep = ""
            End If

            If p_cep <> "" Then
                Dim endereco_cliente As String = p_cep
                Dim complemento_end, complemento_end_0 As String

                complemento_end = ""
                complemento_end_0 = ""

                Try
                    ' The lookup fills DsComunicacao.completa_cep, and only its first row is used.
                    ' Any exception in this block is swallowed, so the client import still
                    ' succeeds without an address.
                    DsComunicacao.completa_cep.Rows.Clear()
                    RotinasWeb.popular_tabela_cep(endereco_cliente, 2, DsComunicacao.completa_cep)

                    If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                        With DsComunicacao.completa_cep.Rows(0)
                            dsImportaMemoria.endereco.Rows.Add()
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = endereco_cliente
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                            ' The city is cut to 40 characters before storing.
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("cidade"), 1, 40)
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")

                            ' When the lookup returns an empty street, the street comes from the
                            ' text instead: the first block after "Endereço" is the street type
                            ' and the rest of the line after it is the name. The bairro comes from
                            ' the line after "Bairro".
                            If .Item("logradouro") = "" Then
                                j = RotinasImportacao.verifica_linha_texto(TextBox1, "Endereço")

                                If j <> 0 Then
                                    p_linha = RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1)
                                    p_tipolog = Trim(RotinasImportacao.bloco_da_linha(p_linha, 1))
                                    p_logradouro = Trim(RotinasImportacao.conteudo_linha_apostexto(p_linha, p_tipolog))

                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = p_tipolog
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = p_logradouro
                                End If

                                j = RotinasImportacao.verifica_linha_texto(TextBox1, "Bairro")
                                If j <> 0 Then
                                    p_linha = RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1)
                                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = p_linha
                                End If
                            End If

                            ' The line before "Complemento" is stored as the number, up to 10
                            ' characters. The line after it becomes the complemento, up to 20
                            ' characters, unless the label line also contains "Bairro". Both stay
                            ' empty when the label is missing.
                            j = RotinasImportacao.verifica_linha_texto(TextBox1, "Complemento")
                            If j <> 0 Then
                                p_linha = RotinasImportacao.conteudo_linha(Me.TextBox1, j - 1)
                                complemento_end = Mid(p_linha, 1, 10)

                                p_linha = RotinasImportacao.conteudo_linha(Me.TextBox1, j)
                                If Not RotinasImportacao.verificar_texto_existe_string(p_linha, "Bairro") Then
                                    p_linha = RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1)
                                    complemento_end_0 = Mid(p_linha, 1, 20)
                                End If

                            End If

                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = complemento_end
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = complemento_end_0


                        End With

                    End If

                Catch ex As Exception

                End Try
            End If


            ' TELEFONE FIXO
            tipo_telefone = 3
            ' The first two characters are the DDD and the rest is the number, formatted 4-4 or
            ' 5-4 by length. Type 3 is kept when the number starts with 6 to 9, and anything else
            ' becomes type 1. For example, 11987654321 becomes "(11) 98765-4321" with type 3.
            j = RotinasImportacao.verifica_linha_texto(TextBox1, "Telefone")
            If j <> 0 Then
                p_linha = Trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1))
                tam_linha = Len(p_linha)

                p_ddd = Mid(p_linha, 1, 2)
                p_numtelef = Mid(p_linha, 3, tam_linha - 2)
                If Len(p_numtelef) = 8 Then
                    p_numtelef = Mid(p_numtelef, 1, 4) & "-" & Mid(p_numtelef, 5, 4)
                End If
                If Len(p_numtelef) = 9 Then
                    p_numtelef = Mid(p_numtelef, 1, 5) & "-" & Mid(p_numtelef, 6, 4)
                End If
                If Mid(p_numtelef, 1, 1) <> "9" And Mid(p_numtelef, 1, 1) <> "8" And Mid(p_numtelef, 1, 1) <> "7" And Mid(p_numtelef, 1, 1) <> "6" Then
                    tipo_telefone = 1
                End If


                p_linha = "(" & p_ddd & ") " & p_numtelef

                dsImportaMemoria.fones.Rows.Add()
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = tipo_telefone
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = p_linha


            End If

            ' EMAIL
            j = RotinasImportacao.verifica_linha_texto(TextBox1, "E-Mail")
            ' The line after "E-Mail" is kept only if it contains "@" and is longer than two
            ' characters.
            If j <> 0 Then
                p_linha = Trim(RotinasImportacao.conteudo_linha(Me.TextBox1, j + 1))
                If RotinasImportacao.verificar_texto_existe_string(p_linha, "@") Then

                    p_linha = Trim(p_linha)
                    If Len(p_linha) > 2 Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = p_linha
                    End If

                End If
            End If


            ' The confirmation flag is set only after every step above has run without an
            ' exception.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
