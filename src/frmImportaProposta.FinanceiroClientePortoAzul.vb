' Reads the proposal text held in TextBox1 and loads its payment schedule, premium, customer,
' address, phones and e-mail into the in-memory dataset dsImportaMemoria. Both functions find
' labelled lines with verifica_linha_texto and then read values at fixed line offsets or token
' positions relative to them, so they depend on the text keeping its layout. The customer loader
' reads stImporta.pessoa and stImporta.nomecliente, which must be set before it runs. Each
' function sets stImporta.confirma and returns True, or returns False from its catch, and any rows
' added before the error stay in the tables. System.Math is imported for Round.
Imports System.Math
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Builds the receivables for one proposal. It finds the start date, the payment form, the
    ''' instalment count and amounts, and the bank or card data. It then writes one cab_parcelas
    ''' header, one parcelas row per instalment and one premios row. The first row index of
    ''' cab_parcelas and premios is written directly, so both tables are expected to be empty on
    ''' entry.
    ''' </summary>
    Public Function carregar_financeiro_PORTO_AZUL_2026() As Boolean
        Try

            'Declarar variavel
            Dim i As Integer
            Dim j As Integer
            Dim wl_linha As String
            Dim wl_bloco As String
            ' Card number and expiry are never read from the text here, so card instalments
            ' receive these empty strings.
            Dim wc_ncartao As String
            Dim wc_validade As String
            ' The date defaults to today and is replaced only when a valid date sits between the
            ' two start and end phrases on the line after "Vigência". A return of 0 from the
            ' lookup is treated as label not found.
            Dim wc_inicio_vigencia As Date
            Dim wn_qtdbloco As Integer
            Dim wn_primeiroparcela As Integer
            Dim wn_consecutivaparcela As Integer
            Dim wn_bloco As Integer
            Dim wn_codbandeira As Integer

            'Definir variaveis
            wc_ncartao = ""
            wc_validade = ""

            'Obter Inicio_Vigencia
            wc_inicio_vigencia = Today()
            j = verifica_linha_texto(TextBox1, "Vigência")
            If j <> 0 Then
                wl_linha = conteudo_linha(TextBox1, j + 1)
                If verificar_texto_existe_string(wl_linha, "Das 24h do dia") Then
                    wl_bloco = my_trim(conteudo_linha_entretexto(wl_linha, "Das 24h do dia", "até as 24h do dia"))
                    If IsDate(wl_bloco) Then
                        wc_inicio_vigencia = CDate(wl_bloco)
                    End If
                End If
            End If

            'Obter qtd parcelas
            wn_primeiroparcela = 3
            wn_consecutivaparcela = 3
            wn_qtdbloco = 1

            Dim wn_val_parcela As Single = 0
            Dim wn_preco_liq As Single = 0
            Dim wn_preco_iof As Single = 0
            Dim wn_preco_adicional As Single = 0
            Dim wn_val_juros As Single = 0

            Dim wn_val_iof As Single = 0

            ' The payment code is the first two characters of the second line after the label. 52
            ' maps to id 1, 62 and 97 map to id 5, and 11 maps to id 3. First and later
            ' instalments always get the same id here.
            j = verifica_linha_texto(TextBox1, "Forma de pagamento")
            If j <> 0 Then
                wl_linha = conteudo_linha(TextBox1, j + 2)
                wl_linha = Trim(wl_linha)
                wl_bloco = Mid(wl_linha, 1, 2)
                Select Case wl_bloco
                    Case "52"
                        'BOLETO
                        wn_primeiroparcela = 1
                        wn_consecutivaparcela = 1
                    Case "62"
                        'CARTAO DE CREDITO
                        wn_primeiroparcela = 5
                        wn_consecutivaparcela = 5
                    Case "97"
                        'CARTAO DE CREDITO
                        wn_primeiroparcela = 5
                        wn_consecutivaparcela = 5
                    Case "11"
                        'DEBITO EM CONTA COLETIVO
                        wn_primeiroparcela = 3
                        wn_consecutivaparcela = 3
                End Select
                wl_linha = ""
                ' The amounts are taken from the first line containing "R$", searched from the
                ' payment label onward. If none is found, wl_linha stays empty and every amount
                ' below stays 0.
                j = verifica_linha_texto_apartirdalinha(TextBox1, "R$", j)
                If j <> 0 Then
                    wl_linha = conteudo_linha(TextBox1, j)
                End If

                If wl_linha <> "" Then
                    ' wn_bloco is the number of space-separated tokens. All later positions count
                    ' back from it, so the fixed tail layout of that line matters, not its length.
                    ' For example, with 14 tokens the positions asked for are 3, 5, 7, 9, 10 and
                    ' 12.
                    wn_bloco = wl_linha.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries).Length
                End If

                If wl_linha <> "" Then
                    wl_bloco = bloco_da_linha(wl_linha, wn_bloco - 4)
                    ' The token four from the end is passed through the digit filter so that a
                    ' count with trailing text can still give an integer. If nothing remains, the
                    ' count stays 1.
                    wl_bloco = conteudo_linha_enquanto_cadeia(wl_bloco, "0123456789")
                    If wl_bloco <> "" Then
                        wn_qtdbloco = CInt(wl_bloco)
                    End If
                End If

                If wl_linha <> "" Then
                    wl_bloco = bloco_da_linha(wl_linha, wn_bloco - 2)
                    ' Each amount is read only when its token is numeric; otherwise it keeps 0.
                    ' CSng follows the current culture's number format.
                    If IsNumeric(wl_bloco) Then
                        wn_val_parcela = CSng(wl_bloco)
                    End If
                End If

                If wl_linha <> "" Then
                    wl_bloco = bloco_da_linha(wl_linha, wn_bloco - 11)
                    If IsNumeric(wl_bloco) Then
                        wn_preco_liq = CSng(wl_bloco)
                    End If

                    wl_bloco = bloco_da_linha(wl_linha, wn_bloco - 9)
                    If IsNumeric(wl_bloco) Then
                        wn_preco_iof = CSng(wl_bloco)
                    End If

                    wl_bloco = bloco_da_linha(wl_linha, wn_bloco - 7)
                    If IsNumeric(wl_bloco) Then
                        wn_preco_adicional = CSng(wl_bloco)
                    End If

                    wl_bloco = bloco_da_linha(wl_linha, wn_bloco - 5)
                    If IsNumeric(wl_bloco) Then
                        wn_val_juros = CSng(wl_bloco)
                    End If

                    ' The value stored later in the "adicional" column is the sum of the
                    ' additional charge and the interest, while the separate IOF token goes to
                    ' "iof".
                    wn_val_iof = wn_preco_adicional + wn_val_juros
                End If


            End If

            ' Bank data is read only for payment id 1. wc_banco, wc_agencia, wc_conta, wc_pessoa
            ' and wc_cpfcnpj are class-level, so if "Banco Agência" is missing, debit instalments
            ' receive whatever values they already held.
            If wn_primeiroparcela = 1 Or wn_consecutivaparcela = 1 Then
                'Obter banco, Agencia e conta
                j = verifica_linha_texto(TextBox1, "Banco Agência")
                If j <> 0 Then
                    ' The bank code is the line just above the label, accepted only if it is
                    ' numeric. The line below gives the agency as its first token and the account
                    ' as its last.
                    wl_linha = conteudo_linha(TextBox1, j - 1)
                    If wl_linha <> "" Then
                        If IsNumeric(wl_linha) Then
                            wc_banco = wl_linha
                        End If
                    End If
                    wl_linha = conteudo_linha(TextBox1, j + 1)
                    wl_bloco = Trim(wl_linha)
                    wc_agencia = bloco_da_linha(wl_bloco, 1)
                    wc_conta = ultimo_bloco(wl_bloco)
                    wl_linha = conteudo_linha(TextBox1, j + 3)
                    wl_bloco = Trim(wl_linha)
                    ' The document type is decided by its formatted length: 14 characters matches
                    ' 000.000.000-00 and 18 matches 00.000.000/0000-00. Any other length leaves
                    ' pessoa and cpfcnpj unchanged.
                    If Len(wl_bloco) = 14 Then
                        'CPF
                        wc_pessoa = "F"
                        wc_cpfcnpj = wl_bloco
                    ElseIf Len(wl_bloco) = 18 Then
                        'CNPJ
                        wc_pessoa = "J"
                        wc_cpfcnpj = wl_bloco
                    End If
                End If
            End If

            'Obter Bandeira
            wn_codbandeira = 1
            If wn_primeiroparcela = 5 Or wn_consecutivaparcela = 5 Then
                j = verifica_linha_texto(TextBox1, "Forma de pagamento")
                If j <> 0 Then
                    j = verifica_linha_texto_apartirdalinha(TextBox1, "Bandeira", j)
                    wl_linha = conteudo_linha(TextBox1, (j + 1))
                    wl_linha = UCase(wl_linha)
                    Select Case wl_linha
                        Case "MASTER"
                            wn_codbandeira = 2
                        Case "MASTERCARD"
                            wn_codbandeira = 2
                        Case "VISA"
                            wn_codbandeira = 1
                        Case "AMEX"
                            wn_codbandeira = 3
                        Case "AMERICAN EXPRESS"
                            wn_codbandeira = 3
                        Case "DINERS"
                            wn_codbandeira = 4
                    End Select
                End If

            End If


            'montar datable para contas a receber
            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' tipomovimento is fixed at 1. qtdparcelas drives the loop below, so a parsed count of
            ' 0 produces no instalment rows.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = wn_qtdbloco
            End With

            Dim wn_itotalbruto As Single = 0

            wn_itotalbruto = Round(wn_val_parcela * wn_qtdbloco, 2)

            ' Each instalment gets the same amount. Its due date is the start date plus (i - 1)
            ' months; for example, a start of 15/01 with 3 instalments gives 15/01, 15/02 and
            ' 15/03. AddMonths clamps the day, so a start of 31/01 gives 28 or 29/02 for the
            ' second instalment.
            For i = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")

                'incluir parcela
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    Dim wn_bloco1 As Integer = IIf(i = 1, wn_primeiroparcela, wn_consecutivaparcela)
                    Dim wd_dataparcela As Date = IIf(i = 1, wc_inicio_vigencia, wc_inicio_vigencia.AddMonths(i - 1))

                    .Item("valor") = wn_val_parcela
                    .Item("vencimento") = wd_dataparcela
                    .Item("id_formapag") = wn_bloco1


                    ' Only ids 1 and 5 get extra columns. Id 3 rows carry only amount, due date
                    ' and form.
                    Select Case wn_bloco1
                        Case 1
                            'debito em conta
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        Case 3
                            'boleto
                        Case 5
                            'cartao de credito
                            .Item("codbandeira") = wn_codbandeira
                            .Item("ncartao") = wc_ncartao
                            .Item("validadecartao") = wc_validade

                    End Select
                End With

            Next


            ' custoapolice and descontocorretor are always written as 0. AcceptChanges marks the
            ' new premium row as unchanged in the dataset.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = wn_val_iof
                .Item("custoapolice") = 0
                .Item("premioliquido") = wn_preco_liq
                .Item("iof") = wn_preco_iof
                .Item("descontocorretor") = 0
            End With

            dsImportaMemoria.premios.AcceptChanges()

            ' confirma is set only after every table has been filled. An exception anywhere skips
            ' it and returns False.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills row 0 of cliente from the text, branching on stImporta.pessoa: "F" reads birth date,
    ''' CPF, sex and identity document, and any other value reads only a CNPJ. It then resolves the
    ''' address through the CEP table and adds phone and e-mail rows.
    ''' </summary>
    Public Function carregar_cliente_PORTO_AZUL_2021() As Boolean
        Try

            'Declacar variavel
            Dim j As Integer
            Dim wl_linha As String
            Dim wl_bloco As String
            Dim wL_rua As String
            Dim wl_resto As String

            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                ' ecivil is written as -1 and is never read from the text.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    j = verifica_linha_texto(TextBox1, "Nascimento")
                    If j <> 0 Then
                        wl_linha = conteudo_linha(TextBox1, j + 1)
                        If IsDate(wl_linha) Then
                            .Item("nascimento") = CDate(wl_linha)
                        End If
                        ' The line three below "Nascimento" holds both the CPF, as its last token
                        ' of 14 characters, and the sex word. FEMININO is tested after MASCULINO,
                        ' so it wins if both appear, and sexo stays empty if neither does.
                        wl_linha = conteudo_linha(TextBox1, j + 3)
                        wl_bloco = ultimo_bloco(wl_linha)
                        wl_bloco = Trim(wl_bloco)
                        If Len(wl_bloco) = 14 Then
                            .Item("cpf") = wl_bloco
                        End If
                        .Item("sexo") = ""
                        If verificar_texto_existe_string(wl_linha, "MASCULINO") Then
                            .Item("sexo") = "M"
                        End If
                        If verificar_texto_existe_string(wl_linha, "FEMININO") Then
                            .Item("sexo") = "F"
                        End If
                    End If
                    .Item("tipodoc") = 1
                    .Item("orgaodoc") = ""
                    .Item("numerodoc") = ""
                    j = verifica_linha_texto(TextBox1, "Documento de Identificação")
                    If j <> 0 Then
                        wl_linha = conteudo_linha(TextBox1, j + 1)
                        ' The document number is the first token of the line after the label, kept
                        ' only when it has 15 characters or fewer. orgaodoc becomes "SSP" only
                        ' when that same line contains the full issuer text.
                        wl_bloco = bloco_da_linha(wl_linha, 1)
                        If Len(wl_bloco) <= 15 Then
                            .Item("numerodoc") = wl_bloco
                        End If
                        If verificar_texto_existe_string(wl_linha, "SECRETARIA DE SEGURANÇA") Then
                            .Item("orgaodoc") = "SSP"
                        End If
                        wl_linha = conteudo_linha(TextBox1, j + 3)
                        If IsDate(wl_linha) Then
                            ' The issue date is checked with IsDate but stored as the raw string,
                            ' leaving conversion to the column type.
                            .Item("emissaodoc") = wl_linha
                        End If
                    End If

                Else
                    j = verifica_linha_texto(TextBox1, "Proponente / Segurado(a)")
                    If j <> 0 Then
                        wl_linha = conteudo_linha(TextBox1, j + 1)
                        wl_bloco = ultimo_bloco(wl_linha)
                        wl_bloco = Trim(wl_bloco)
                        ' The CNPJ is the last token of the line after the proponent label and is
                        ' kept only at its 18-character formatted length.
                        If Len(wl_bloco) = 18 Then
                            .Item("cnpj") = wl_bloco
                        End If

                    End If
                End If

            End With

            Dim wc_numero As String = ""
            Dim wc_cep As String = ""
            Dim wc_complemento As String = ""

            If stImporta.pessoa = "F" Then
                j = verifica_linha_texto(TextBox1, "Endereço Residencial")
                If j <> 0 Then
                    wl_linha = conteudo_linha(TextBox1, j + 1)
                    ' For a person, the CEP is the second-to-last token of the address line: the
                    ' last token is removed first, then the new last token is taken. wl_linha
                    ' keeps this address line for the street parsing further down.
                    wl_bloco = tirar_ultimo_bloco(wl_linha)
                    wl_bloco = Trim(wl_bloco)
                    wc_cep = ultimo_bloco(wl_bloco)
                End If
            Else
                j = verifica_linha_texto(TextBox1, "CEP")
                If j <> 0 Then
                    wl_linha = conteudo_linha(TextBox1, j + 1)
                    wl_linha = Trim(wl_linha)
                    wc_cep = wl_linha
                End If
            End If

            ' Only a 9-character CEP such as 00000-000 is looked up. Any other length skips the
            ' whole address block, so no endereco row is added.
            If Len(wc_cep) <> 9 Then
                wc_cep = ""
            End If
            If wc_cep <> "" Then
                Dim wc_cep_informado As String = wc_cep

                ' This inner Try swallows lookup and parsing errors, so a bad address does not
                ' stop the phone and e-mail steps or make the function return False.
                Try
                    With DsComunicacao
                        .completa_cep.Rows.Clear()
                        ' popular_tabela_cep fills completa_cep, which was cleared first so that
                        ' row 0 belongs to this CEP. An empty result adds no address row.
                        popular_tabela_cep(wc_cep_informado, 2, DsComunicacao.completa_cep)
                        'Conferencia do cep
                        If .completa_cep.Rows.Count <> 0 Then
                            With .completa_cep.Rows(0)
                                dsImportaMemoria.endereco.Rows.Add()
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = wc_cep_informado
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tipologradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("logradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("bairro")
                                ' The city name is cut to its first 40 characters before being
                                ' stored.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("cidade"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")


                                If stImporta.pessoa = "F" Then
                                    ' When the CEP lookup gives no street, the street is parsed
                                    ' from the address line still held in wl_linha. The first
                                    ' token before the comma becomes the street type and the rest
                                    ' becomes the name. The neighbourhood is the text before the
                                    ' city name on the line after "Bairro Cidade".
                                    If .Item("logradouro") = "" Then
                                        wL_rua = conteudo_linha_antestexto(wl_linha, ",", True)
                                        wL_rua = Trim(wL_rua)
                                        wl_bloco = bloco_da_linha(wL_rua, 1)
                                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = wl_bloco
                                        wl_bloco = conteudo_linha_apostexto(wL_rua, wl_bloco)
                                        wl_bloco = Trim(wl_bloco)
                                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = wl_bloco
                                        j = verifica_linha_texto(TextBox1, "Bairro Cidade")
                                        If j <> 0 Then
                                            wL_rua = conteudo_linha(TextBox1, j + 1)
                                            wL_rua = conteudo_linha_antestexto(wL_rua, .Item("cidade"), True)
                                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = wL_rua
                                        End If

                                    End If
                                    ' The house number is the first token after the first comma.
                                    ' The complement is the next token, unless it is "-".
                                    wl_linha = conteudo_linha_apostexto(wl_linha, ",")
                                    wl_linha = Trim(wl_linha)
                                    wl_bloco = bloco_da_linha(wl_linha, 1)
                                    wl_bloco = Trim(wl_bloco)
                                    wc_numero = wl_bloco
                                    wl_linha = conteudo_linha_apostexto(wl_linha, wl_bloco)
                                    wl_linha = Trim(wl_linha)
                                    wl_linha = bloco_da_linha(wl_linha, 1)
                                    If wl_linha <> "-" Then
                                        wc_complemento = wl_linha
                                    End If
                                Else
                                    ' For a company, wl_linha holds the CEP line, so the address
                                    ' line is read again from "Endereço Residencial". Without that
                                    ' label, number and complement stay empty.
                                    j = verifica_linha_texto(TextBox1, "Endereço Residencial")
                                    If j <> 0 Then
                                        wl_linha = conteudo_linha(TextBox1, j + 1)
                                        If .Item("logradouro") = "" Then
                                            wL_rua = conteudo_linha_antestexto(wl_linha, ",", True)
                                            wL_rua = Trim(wL_rua)
                                            wl_bloco = bloco_da_linha(wL_rua, 1)
                                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = wl_bloco
                                            wl_bloco = conteudo_linha_apostexto(wL_rua, wl_bloco)
                                            wl_bloco = Trim(wl_bloco)
                                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = wl_bloco
                                        End If
                                        wl_linha = conteudo_linha_apostexto(wl_linha, ",")
                                        wl_linha = Trim(wl_linha)
                                        wl_bloco = bloco_da_linha(wl_linha, 1)
                                        wl_bloco = Trim(wl_bloco)
                                        wc_numero = wl_bloco
                                        j = verifica_linha_texto(TextBox1, "Complemento")
                                        If j <> 0 Then
                                            wl_linha = conteudo_linha(TextBox1, j + 1)
                                            wl_linha = Trim(wl_linha)
                                            ' A value equal to "CEP" means the next label directly
                                            ' follows "Complemento", so the field is treated as
                                            ' blank, just like "-".
                                            If wl_linha <> "CEP" Then
                                                If wl_linha <> "-" Then
                                                    wc_complemento = wl_linha
                                                End If
                                            End If
                                        End If
                                        j = verifica_linha_texto(TextBox1, "Bairro")
                                        If j <> 0 Then
                                            wl_linha = conteudo_linha(TextBox1, j + 1)
                                            wl_linha = Trim(wl_linha)
                                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = wl_linha
                                        End If
                                    End If
                                End If
                                ' Number and complement are written to the address row in both
                                ' branches, as empty strings when they were not found.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = wc_numero
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = wc_complemento
                            End With
                        End If
                    End With
                Catch ex As Exception

                End Try

            End If


            ' The phone type starts at 3 and changes only when the number does not look like a
            ' mobile.
            Dim wf_tipo_celular As Integer = 3

            'Telefone Nº DDD Telefone Tipo

            If stImporta.pessoa = "F" Then
                j = verifica_linha_texto(TextBox1, "Telefone Tipo")
                If j <> 0 Then
                    wl_linha = Trim(conteudo_linha(TextBox1, j + 1))
                    ' The text after "CELULAR:" is kept, and the digit, space, bracket and hyphen
                    ' run at its start is the number. The fifth character after ")" decides the
                    ' type. For example, "(11) 98765-4321" gives "98765-4321", whose fifth
                    ' character "6" keeps type 3, while "(11) 3456-7890" gives "3456-7890", whose
                    ' fifth character "-" sets type 1.
                    wl_linha = conteudo_linha_apostexto(wl_linha, "CELULAR:")
                    wl_linha = Trim(wl_linha)
                    wl_bloco = conteudo_linha_enquanto_cadeia(wl_linha, "01234567890 ()-")
                    wl_bloco = Trim(wl_bloco)
                    wl_resto = conteudo_linha_apostexto(wl_bloco, ")")
                    wl_resto = Trim(wl_resto)

                    If Mid(wl_resto, 5, 1) <> "9" And Mid(wl_resto, 5, 1) <> "8" And Mid(wl_resto, 5, 1) <> "7" And Mid(wl_resto, 5, 1) <> "6" Then
                        wf_tipo_celular = 1
                    End If

                    'Telefone existe
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = wf_tipo_celular
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = wl_bloco

                    ' A second "CELULAR:" in the remaining text adds another phone row.
                    ' wf_tipo_celular is not reset, so once set to 1 by the first number it stays
                    ' 1 for the second.
                    If verificar_texto_existe_string(wl_linha, "CELULAR:") Then
                        wl_linha = conteudo_linha_apostexto(wl_linha, "CELULAR:")
                        wl_linha = Trim(wl_linha)
                        wl_bloco = conteudo_linha_enquanto_cadeia(wl_linha, "01234567890 ()-")
                        wl_bloco = Trim(wl_bloco)
                        wl_resto = conteudo_linha_apostexto(wl_bloco, ")")
                        wl_resto = Trim(wl_resto)

                        If Mid(wl_resto, 5, 1) <> "9" And Mid(wl_resto, 5, 1) <> "8" And Mid(wl_resto, 5, 1) <> "7" And Mid(wl_resto, 5, 1) <> "6" Then
                            wf_tipo_celular = 1
                        End If

                        'Telefone existe
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = wf_tipo_celular
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = wl_bloco

                    End If
                End If
            Else
                ' For a company, only one phone is read, from the line after "Telefone", and a
                ' number that is not a mobile gets type 2 instead of 1.
                j = verifica_linha_texto(TextBox1, "Telefone")
                If j <> 0 Then
                    wl_linha = Trim(conteudo_linha(TextBox1, j + 1))
                    wl_linha = conteudo_linha_apostexto(wl_linha, "CELULAR:")
                    wl_linha = Trim(wl_linha)
                    wl_bloco = conteudo_linha_enquanto_cadeia(wl_linha, "01234567890 ()-")
                    wl_bloco = Trim(wl_bloco)
                    wl_resto = conteudo_linha_apostexto(wl_bloco, ")")
                    wl_resto = Trim(wl_resto)

                    If Mid(wl_resto, 5, 1) <> "9" And Mid(wl_resto, 5, 1) <> "8" And Mid(wl_resto, 5, 1) <> "7" And Mid(wl_resto, 5, 1) <> "6" Then
                        wf_tipo_celular = 2
                    End If

                    'Telefone existe
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = wf_tipo_celular
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = wl_bloco

                End If
            End If

            'Obter email
            'Inserir email
            If stImporta.pessoa = "F" Then
                ' For a person, the e-mail shares the line after "Bairro Cidade" and is taken as
                ' its last token. For a company, it is the whole line after "E-mail". Either is
                ' kept only if it contains "@" and is longer than two characters.
                j = verifica_linha_texto(TextBox1, "Bairro Cidade")
                If j <> 0 Then
                    wl_linha = Trim(conteudo_linha(TextBox1, j + 1))
                    If verificar_texto_existe_string(wl_linha, "@") Then
                        wl_linha = ultimo_bloco(wl_linha)
                        wl_linha = Trim(wl_linha)
                        If Len(wl_linha) > 2 Then
                            'Email
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = wl_linha

                        End If
                    End If
                End If
            Else
                j = verifica_linha_texto(TextBox1, "E-mail")
                If j <> 0 Then
                    wl_linha = Trim(conteudo_linha(TextBox1, j + 1))
                    wl_linha = Trim(wl_linha)
                    If verificar_texto_existe_string(wl_linha, "@") Then
                        If Len(wl_linha) > 2 Then
                            'Email
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = wl_linha

                        End If
                    End If
                End If
            End If
            ' confirma is set after all client tables are filled. Address errors do not reach the
            ' outer Catch because the inner Try handles them.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
