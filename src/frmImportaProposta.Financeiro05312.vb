' Reads a proposal or endorsement printout held in TextBox1 and turns it into rows of the
' in-memory import dataset: one installment header, one row per installment, and one premium row.
' Every value comes from the same steps: find a labelled line, cut the text after the label, keep
' the numeric run, and store it only if IsNumeric accepts it. The header's installment count
' drives the loop that creates the installment rows. Bank details pass from the payment parsing to
' that loop through form-level fields. Each function returns False on any exception and True after
' setting stImporta.confirma.
Imports DevExpress.XtraEditors.DXErrorProvider.ErrorProvider
Imports MimeTypeMap

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Parses the proposal layout. Header defaults are one installment and movement type 1, and
    ''' both payment forms start at 3. A payment form becomes 1 only when the payment line starts
    ''' with "D", and only rows with form 1 get the bank fields.
    ''' </summary>
    Public Function carregar_financeiro_05312() As Boolean
        Try
            ' ========================================================
            '  verificação despesas
            ' ========================================================
            Dim cc, seq As Integer
            Dim txt, txt1 As String
            Dim ret As Boolean
            ' proposta , vaepres , parcelas

            '    PARCELAS      1       1.633,83
            ' 1ª Parcela   R$    1.582,00
            ' Demais       R$      166,38

            ' inicializa

            Dim vl_prima As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim vl_primeira As Single = 0
            Dim vl_demais As Single = 0
            Dim i_formapag1 As Integer = 3
            Dim i_formapag2 As Integer = 3

            ' Rows(0) is used as the row just added, so cab_parcelas is expected to be empty on
            ' entry. A leftover row would receive these values and the new one would stay blank.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
                ' 1a Parcela   R$    1.582,00
                ' Demais       R$      166,38
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "Quant. Parcelas:")
                ' The code treats 0 from verifica_linha_texto as "label not found", so a missing
                ' label keeps the default count of 1.
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "Parcelas:"))
                    ' Only the leading digits after "Parcelas:" are kept, so a count such as "10"
                    ' is stored even when more text follows it on the line.
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789"))
                    If IsNumeric(txt) Then
                        .Item("qtdparcelas") = txt
                    End If
                End If
            End With

            ' primeira parcela

            cc = RotinasImportacao.verifica_linha_texto(TextBox1, "1ª Parcela:")
            ' Both the ordinal sign "ª" and a plain "a" are searched for, because the printout can
            ' use either form of "1ª Parcela:".
            If cc = 0 Then
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "1a Parcela:")
            End If
            If cc <> 0 Then
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                ' The amount sits at the end of the line, as in "1ª Parcela: R$ 1.582,00", so the
                ' _inverso variant of the helper isolates it from the right-hand side.
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia_inverso(txt, "0123456789,."))
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia_inverso(txt, "0123456789,."))
                If IsNumeric(txt) Then
                    ' The string is converted to Single implicitly, so the current culture decides
                    ' how "1.582,00" is read. The same applies to vl_demais below.
                    vl_primeira = txt
                End If
            End If

            ' demais parcelas

            cc = RotinasImportacao.verifica_linha_texto(TextBox1, "Demais:")
            If cc <> 0 Then
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia_inverso(txt, "0123456789,."))
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia_inverso(txt, "0123456789,."))
                If IsNumeric(txt) Then
                    vl_demais = txt
                End If
            End If

            ' 1ª verifica o pagamento
            '    FORMA DE COBRANÇA
            'Débito – em C/C : Nº: Banco:  104 Agência: 1666 Díg.: 0     conta

            cc = RotinasImportacao.verifica_linha_texto(TextBox1, "FORMA DE COBRANÇA")
            ' The payment block is read by position after its title. Line +1 has the first
            ' installment, line +2 has the other installments and the branch, and line +3 has the
            ' account.
            If cc <> 0 Then
                ' primeira parcela
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc + 1))
                If RotinasImportacao.verificar_texto_existe_string(txt, "1ª Parcela:") Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "1ª Parcela:"))
                Else
                    ' If neither label is present, txt stays the whole line, and the "D" test
                    ' below then looks at the first character of that line.
                    If RotinasImportacao.verificar_texto_existe_string(txt, "1a Parcela:") Then
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "1a Parcela:"))
                    End If
                End If
                ' débito
                If Mid(txt, 1, 1) = "D" Then
                    i_formapag1 = 1
                Else
                    i_formapag1 = 3
                End If
                ' Tries both "Nº: Banco:" and "No: Banco:", then keeps the leading digits. For
                ' "Banco: 104 Agência: ..." this gives "104".
                txt1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto_2(txt, "Nº: Banco:", "No: Banco:"))
                txt1 = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt1, "0123456789")
                wc_banco = txt1

                ' demais parcelas
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc + 2))
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "Demais Parcelas:"))
                ' débito
                If Mid(txt, 1, 1) = "D" Then
                    i_formapag2 = 1
                Else
                    i_formapag2 = 3
                End If

                '1582,00    Factoring AGÊNCIA: 1666 DÍG.:  0 C/C :
                '166,38 Factoring AGÊNCIA: 1666 DÍG.:  0 C/C :

                txt1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "Agência:"))
                txt1 = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt1, "0123456789")
                wc_agencia = txt1

                txt1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "Díg.:"))
                txt1 = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt1, "0123456789")
                ' Branch number and check digit are joined with a hyphen. For example, "Agência:
                ' 1666 Díg.: 0" gives "1666-0".
                wc_agencia = wc_agencia + "-" + txt1

                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc + 3))

                txt1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "C/C:"))
                txt1 = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt1, "0123456789")
                wc_conta = txt1

                txt1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "Díg.:"))
                txt1 = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt1, "0123456789")
                ' The account number and check digit are joined the same way as the branch. Both
                ' are read from the line three below the title.
                wc_conta = wc_conta + "-" + txt1

                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "Nome:")
                If cc <> 0 Then
                    ' Lines is indexed directly with cc, so this relies on the returned value
                    ' being a valid index into TextBox1.Lines. The CPF/CNPJ is the text between
                    ' "CNPJ:" and "Tipo".
                    wc_cpfcnpj = RotinasImportacao.conteudo_linha_entretexto(TextBox1.Lines(cc), "CNPJ:", "Tipo")
                End If

                ' The person comes from the shared stImporta record, not from the text. These wc_
                ' fields keep their earlier values when the payment block is absent.
                wc_pessoa = stImporta.pessoa
            End If

            ' insere parcelas
            For cc = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                ' The last row is used as the one just added, so rows already in parcelas before
                ' this call are left as they are.
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If cc = 1 Then
                        .Item("valor") = vl_primeira
                        .Item("id_formapag") = i_formapag1
                        ' Bank, branch, account, person and CPF/CNPJ are copied only for debit
                        ' (form 1). Other forms leave these columns untouched.
                        If i_formapag1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = vl_demais
                        .Item("id_formapag") = i_formapag2
                        If i_formapag2 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next

            ' prêmios

            dsImportaMemoria.premios.Rows.Add()
            ' As with the header, Rows(0) is assumed to be the row just added, so premios must be
            ' empty on entry.
            With dsImportaMemoria.premios.Rows(0)

                '   Adic. Fracionamento:      *182,00
                .Item("adicional") = 0
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "Adic. Fracionamento:")
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                    ' The text after "Fracionamento:" is cut down to digits, commas and dots. The
                    ' trimmed string is stored, so the column's type decides the conversion.
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "Fracionamento:"))
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.")
                    If IsNumeric(txt) Then
                        .Item("adicional") = RotinasImportacao.my_trim(txt)
                    End If
                End If

                .Item("custoapolice") = 0
                'Custo de Emissão:         *10,00
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "Custo de Emissão:")
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "Emissão:"))
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.")
                    If IsNumeric(txt) Then
                        .Item("custoapolice") = RotinasImportacao.my_trim(txt)
                    End If
                End If

                ' OUTROO CUSTO DE APÓLICE
                ' Custo de apólice:       *7.841,10
                If .Item("custoapolice") = 0 Then
                    cc = RotinasImportacao.verifica_linha_texto(TextBox1, "Custo de Apólice:")
                    If cc <> 0 Then
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "Apólice:"))
                        txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.")
                        If IsNumeric(txt) Then
                            .Item("custoapolice") = RotinasImportacao.my_trim(txt)
                        End If
                    End If
                End If

                '    LIQUIDO (AUTO+RCF+APP):   R$   7.891,10

                'LIQUIDO (AUTO+RCF+APP):               7.891,10

                .Item("premioliquido") = 0
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "LIQUIDO (AUTO+RCF+APP):")
                ' The accented and the unaccented spelling of "LÍQUIDO" are both searched for, and
                ' the first spelling found wins.
                If cc = 0 Then
                    cc = RotinasImportacao.verifica_linha_texto(TextBox1, "LÍQUIDO (AUTO+RCF+APP):")
                End If
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "(AUTO+RCF+APP):"))
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.")
                    If IsNumeric(txt) Then
                        .Item("premioliquido") = RotinasImportacao.my_trim(txt)
                    End If
                End If

                '             Prêmio total:          2.167,38
                '             CUSTO DE APÓLICE:         10,00
                '             IOF:    R$     49,00
                '   TOTAL: R$  2.226,38
                .Item("IOF") = 0
                ' The first line that verifica_linha_texto matches for "IOF:" supplies the tax.
                ' The value after the label is kept if it is numeric.
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "IOF:")
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "IOF:"))
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.")
                    If IsNumeric(txt) Then
                        .Item("IOF") = RotinasImportacao.my_trim(txt)
                    End If
                End If

                ' 03/02/2016
                'Quarta-Feira  
                '        FRANQUIAS (R$)               DESCONTOS
                '        AUTO:         *116,08%(*225,26)

                .Item("descontocorretor") = 0
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "FRANQUIAS (R$) DESCONTOS")
                If cc <> 0 Then
                    ' The broker discount is on the line after the FRANQUIAS/DESCONTOS heading, in
                    ' the text after "AUTO:". The label is searched with single spaces between its
                    ' words.
                    txt = RotinasImportacao.conteudo_linha(TextBox1, cc + 1)
                    txt1 = RotinasImportacao.conteudo_linha_apostexto(txt, "AUTO:")
                    txt1 = RotinasImportacao.my_trim(txt1)
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt1, "0123456789.,")
                    If IsNumeric(txt) Then
                        .Item("descontocorretor") = RotinasImportacao.my_trim(txt)
                    End If

                End If

                'Prêmio Residencial: *108,00
                .Item("premiorebradesco") = 0
                ' The residential premium column defaults to 0 and is overwritten only when the
                ' labelled value passes IsNumeric.
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "Prêmio Residencial:")
                If cc <> 0 Then
                    txt = RotinasImportacao.conteudo_linha(TextBox1, cc)
                    txt1 = RotinasImportacao.conteudo_linha_apostexto(txt, "Residencial:")
                    txt1 = RotinasImportacao.my_trim(txt1)
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt1, "0123456789.,")
                    If IsNumeric(txt) Then
                        .Item("premiorebradesco") = RotinasImportacao.my_trim(txt)
                    End If
                End If

                ' Tipo de Cliente:        *Titular 
                .Item("tipoclientebradesco") = "T"
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo de Cliente:")
                If cc <> 0 Then
                    txt = RotinasImportacao.conteudo_linha(TextBox1, cc)
                    txt1 = RotinasImportacao.conteudo_linha_apostexto(txt, "Tipo de Cliente:")
                    txt1 = RotinasImportacao.my_trim(txt1)
                    If txt1 <> "" Then
                        ' Only the first character of the client type is stored. For example,
                        ' "Titular" gives "T", which is also the default when the label is missing
                        ' or empty.
                        .Item("tipoclientebradesco") = Mid(txt1, 1, 1)
                    End If
                End If

            End With

            ' Only premios is accepted here. The rows added to cab_parcelas and parcelas keep
            ' their Added state.
            dsImportaMemoria.premios.AcceptChanges()

            stImporta.confirma = True
            Return True

        Catch ex As Exception
            ' The exception is swallowed. Rows already added before the failure stay in the
            ' dataset, and confirma is not set.
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Parses the endorsement layout. The installment count comes from "NÚMERO DE PRESTAÇÕES:", and
    ''' the endorsement type decides between a billing endorsement and a cancellation. No bank
    ''' details are read here.
    ''' </summary>
    Public Function carregar_financeiro_05312_endosso_velho() As Boolean
        Try
            ' ========================================================
            '  verificação despesas
            ' ========================================================
            Dim cc, seq As Integer
            Dim txt, txt1 As String
            Dim ret As Boolean
            ' proposta , vaepres , parcelas

            ' inicializa

            Dim vl_prima As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim vl_primeira As Single = 0
            Dim vl_demais As Single = 0
            Dim i_formapag1 As Integer = 3
            Dim i_formapag2 As Integer = 3

            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
                ' 1a Parcela   R$    1.582,00
                ' Demais       R$      166,38
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "NÚMERO DE PRESTAÇÕES:")
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "NÚMERO DE PRESTAÇÕES:"))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789"))
                    If IsNumeric(txt) Then
                        .Item("qtdparcelas") = txt
                    End If
                End If
            End With


            ' If the endorsement type line is missing, neither branch runs. The defaults then
            ' stay: movement 1, payment form 3 and both amounts 0.
            cc = RotinasImportacao.verifica_linha_texto(TextBox1, "TIPO DE ENDOSSO:")
            If cc <> 0 Then
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "TIPO DE ENDOSSO:"))
                ' Only the exact text "ENDOSSO DE COBRANÇA" counts as billing. Any other
                ' endorsement type goes to the cancellation branch.
                If txt = "ENDOSSO DE COBRANÇA" Then
                    dsImportaMemoria.cab_parcelas.Rows(0)("tipomovimento") = 1
                    ' endosso
                    'PAGAMENTO:  01 de R$902,93 + R$90,31 + R$8,70 de IOF
                    cc = RotinasImportacao.verifica_linha_texto(TextBox1, "PAGAMENTO: 01 de")
                    If cc <> 0 Then
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                        ' In "PAGAMENTO: 01 de R$902,93 + ...", the first numeric run after the
                        ' label becomes the first installment's amount.
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "PAGAMENTO: 01 de"))
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,."))
                        If IsNumeric(txt) Then
                            vl_primeira = txt
                        End If
                        ' R$249,54 + R$24,95 + R$2,49 de IOF
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc + 1))
                        ' The amount for the other installments is taken as the third block of the
                        ' following line, through bloco_da_linha.
                        txt = RotinasImportacao.bloco_da_linha(txt, 3)
                        If IsNumeric(txt) Then
                            vl_demais = txt
                        End If
                    End If
                Else
                    i_formapag1 = 2
                    i_formapag2 = 2  ' status cancelado
                    ' Cancellation sets movement type 2 and payment form 2 on every installment
                    ' row the loop creates.
                    dsImportaMemoria.cab_parcelas.Rows(0)("tipomovimento") = 2
                    'CANCELAMENTO TOTAL
                    'PRÊMIO TOTAL:  R$       4.966,76
                    'DATA DO CANCELAMENTO: 31/05/2021
                    cc = RotinasImportacao.verifica_linha_texto(TextBox1, "PRÊMIO TOTAL:")
                    If cc <> 0 Then
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "PRÊMIO TOTAL:"))
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.-"))
                        If txt <> "" Then
                            ' A leading minus is dropped, so "-4.966,76" is stored as 4.966,76 and
                            ' the sign is carried by movement type 2 instead.
                            If Mid(txt, 1, 1) = "-" Then txt = Mid(txt, 2, Len(txt) - 1)
                            If IsNumeric(txt) Then
                                vl_primeira = txt
                            End If
                        End If
                    End If
                    ' Only the first installment carries the cancelled total. Any further rows get
                    ' 0.
                    vl_demais = 0
                End If
            End If

            ' insere parcelas
            For cc = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' Unlike the proposal loop, no bank fields are written, whatever the payment
                    ' form is.
                    If cc = 1 Then
                        .Item("valor") = vl_primeira
                        .Item("id_formapag") = i_formapag1
                    Else
                        .Item("valor") = vl_demais
                        .Item("id_formapag") = i_formapag2
                    End If
                End With
            Next

            ' prêmios

            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)

                '   Adic. Fracionamento:      *182,00
                .Item("adicional") = 0
                ' This layout uses the short labels "ADIC FRAC:", "CUSTO DE EMISSÃO:" and "CUSTO
                ' APOL.:" in upper case, but the fallback order for the policy cost is the same as
                ' in the proposal.
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "ADIC FRAC:")
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "FRAC:"))
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.")
                    If IsNumeric(txt) Then
                        .Item("adicional") = RotinasImportacao.my_trim(txt)
                    End If
                End If

                .Item("custoapolice") = 0
                'Custo de Emissão:         *10,00
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "CUSTO DE EMISSÃO:")
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "EMISSÃO:"))
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.")
                    If IsNumeric(txt) Then
                        .Item("custoapolice") = RotinasImportacao.my_trim(txt)
                    End If
                End If

                ' OUTROO CUSTO DE APÓLICE
                ' Custo de apólice:       *7.841,10
                If .Item("custoapolice") = 0 Then
                    cc = RotinasImportacao.verifica_linha_texto(TextBox1, "CUSTO APOL.:")
                    If cc <> 0 Then
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                        txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "APOL.:"))
                        txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.")
                        If IsNumeric(txt) Then
                            .Item("custoapolice") = RotinasImportacao.my_trim(txt)
                        End If
                    End If
                End If

                '    LIQUIDO (AUTO+RCF+APP):   R$   7.891,10
                'PRÊMIO LÍQUIDO:  R$     997,11
                .Item("premioliquido") = 0
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "PRÊMIO LÍQUIDO:")
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "PRÊMIO LÍQUIDO:"))
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.-")
                    If txt <> "" Then
                        ' The net premium is stored without its sign, just like the cancelled
                        ' total, so negative amounts are stored as positive.
                        If Mid(txt, 1, 1) = "-" Then txt = Mid(txt, 2, Len(txt) - 1)
                        If IsNumeric(txt) Then
                            .Item("premioliquido") = txt
                        End If
                    End If
                End If


                ' iof 

                '  PAGAMENTO: 
                'IOF:  R$7,89
                .Item("IOF") = 0
                ' IOF is read from the line after the "PAGAMENTO:" match, not from that line
                ' itself, following the layout "IOF: R$7,89".
                cc = RotinasImportacao.verifica_linha_texto(TextBox1, "PAGAMENTO:")
                If cc <> 0 Then
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, cc + 1))
                    txt = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(txt, "IOF:"))
                    txt = RotinasImportacao.conteudo_linha_enquanto_cadeia(txt, "0123456789,.")
                    If IsNumeric(txt) Then
                        .Item("IOF") = RotinasImportacao.my_trim(txt)
                    End If
                End If


                ' The broker discount is set to -1 here instead of being parsed, whereas the
                ' proposal function defaults it to 0.
                .Item("descontocorretor") = -1
                .Item("premiorebradesco") = 0

                .Item("tipoclientebradesco") = "T"

            End With

            dsImportaMemoria.premios.AcceptChanges()

            stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
