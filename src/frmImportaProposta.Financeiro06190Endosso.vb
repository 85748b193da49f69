' Reads the plain-text proposal in TextBox1 and turns an endorsement's billing terms into
' in-memory dataset rows: one cab_parcelas header, one parcelas row per installment and one
' premios row. carregar_financeiro_06190_todas finds label lines with verifica_linha_texto and
' takes values from that line or the line just above or below it. It also fills the class-level
' bank fields wc_banco, wc_agencia, wc_conta, wc_pessoa and wc_cpfcnpj, which it shares with the
' rest of the form. propostas_tokio_carga spots cargo-vehicle proposals, and
' verificar_tokionovocomformatoendosso relies on it to classify NR proposals.
Imports DevExpress.Charts.Model
Imports DevExpress.CodeParser
Imports DevExpress.Utils.Filtering.Internal
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraTreeList.Filtering.Helpers
Imports MimeTypeMap


Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Parses the endorsement text and fills cab_parcelas, parcelas and premios, then sets
    ''' stImporta.confirma. It returns False for an endorsement with no charge or refund, or when
    ''' any exception occurs.
    ''' </summary>
    Public Function carregar_financeiro_06190_todas() As Boolean
        Try
            Dim i As Integer
            Dim kk As Integer
            Dim wtexto As String
            Dim wvalor As String
            Dim wlinhatextotela As Integer

            Dim vIOFPadrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim vValorParcelaUM As Single = 0
            Dim vvalorparcelas As Single = 0
            Dim wid_formapag1 As Integer = 3
            Dim wid_formapag2 As Integer = 3
            Dim wbanco_financ As String = ""
            Dim wvencimento1 As Date = Today
            Dim vdia_vencimento_emissao As String = ""
            Dim vmes_vencimento_emissao As String = ""
            Dim vano_vencimento_emissao As String = ""
            ' Despite its name, this holds the payment day of the month; -1 means no valid day was
            ' found, so later installments fall back to today's day.
            Dim vqtd_parcelas As Integer = -1
            Dim vdata_vencimento_parcelas As String = ""
            Dim w_financeiro_qtdparcelas As Integer = 1
            Dim w_financeiro_tipmovimento As Integer = 1

            ' Returns before any dataset row is added, so nothing is written for an endorsement
            ' with no charge or refund.
            If RotinasImportacao.verifica_linha_texto(TextBox1, "Endosso sem cobrança ou restituição de prêmio") <> 0 Then
                Rotinas.mensagem("Atenção!", "Endosso sem cobrança!")
                Return False
            End If

            'parcela primeira
            wid_formapag1 = 2 'boleto
            ' Boleto is the default; the "Dia de Pagto" block below can switch both installment
            ' kinds to ficha (3) or faturamento (1).
            wid_formapag2 = 2 'boleto

            ' verificar numero de parcela
            kk = RotinasImportacao.verifica_linha_texto(TextBox1, "Endosso de cobrança em")
            ' Each value is the run of allowed characters after a marker phrase. If the amount is
            ' followed by a comma, the run reads "150,00," and the trailing comma is dropped,
            ' leaving "150,00".
            If kk <> 0 Then
                wtexto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, kk))
                wvalor = RotinasImportacao.conteudo_linha_apostexto(wtexto, "cobrança em")
                wvalor = RotinasImportacao.conteudo_linha_enquanto_cadeia(wvalor, "0123456789")
                If wvalor <> "" Then
                    w_financeiro_qtdparcelas = Val(wvalor)
                End If
                wvalor = RotinasImportacao.conteudo_linha_apostexto(wtexto, "de R$")
                wvalor = RotinasImportacao.conteudo_linha_enquanto_cadeia(wvalor, "0123456789.,")
                If Len(wvalor) > 0 AndAlso Mid(wvalor, Len(wvalor), 1) = "," Then
                    wvalor = wvalor.Substring(0, wvalor.Length - 1)
                End If
                If IsNumeric(wvalor) = True Then
                    ' CType from String to Single uses the current culture's decimal separator;
                    ' first and later installments get the same amount.
                    vValorParcelaUM = CType(wvalor, Single)
                    vvalorparcelas = CType(wvalor, Single)
                End If
                wvalor = RotinasImportacao.conteudo_linha_apostexto(wtexto, "com vencimento em")
                wvalor = RotinasImportacao.conteudo_linha_enquanto_cadeia(wvalor, "0123456789/")
                If IsDate(wvalor) = True Then
                    wvencimento1 = CType(wvalor, Date)
                End If

                ' The day sits on the line below the label, and the line above decides the payment
                ' kind.
                kk = RotinasImportacao.verifica_linha_texto(TextBox1, "Dia de Pagto")
                If kk <> 0 Then
                    wtexto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, kk + 1))
                    wtexto = RotinasImportacao.conteudo_linha_enquanto_cadeia(wtexto, "0123456789")
                    If IsNumeric(wtexto) = True Then
                        ' Only days 1 to 31 are kept; anything else leaves the -1 sentinel in
                        ' place.
                        If Val(wtexto) >= 1 And Val(wtexto) <= 31 Then
                            vqtd_parcelas = CInt(Val(wtexto))
                        End If
                    End If
                    wtexto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, kk - 1))
                    ' A line starting with Ficha, FICHA or ficha means ficha de compensação; any
                    ' other text, including an empty line, selects faturamento.
                    If Mid(wtexto, 1, 5) = "Ficha" Or Mid(wtexto, 1, 5) = "FICHA" Or Mid(wtexto, 1, 5) = "ficha" Then
                        wid_formapag1 = 3 ' ficha de compensação
                        wid_formapag2 = 3 ' ficha de compensação
                    Else
                        wid_formapag1 = 1 'faturamento
                        wid_formapag2 = 1 'faturamento
                    End If
                End If

            Else
                ' Reached when no "Endosso de cobrança em" line exists, so kk is 0 here. Proposals
                ' other than NR become a single zero-valued installment with movement type 2. NR
                ' proposals keep the defaults: one installment, movement type 1 and value 0.
                If VariaveisPublicas.stImporta.tipoproposta <> "NR" Then
                    wtexto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, kk))
                    wid_formapag1 = 2 'boleto
                    wid_formapag2 = 2 'boleto
                    w_financeiro_qtdparcelas = 1
                    w_financeiro_tipmovimento = 2 ' endosso públlico
                    vValorParcelaUM = CType("0", Single)
                    vvalorparcelas = CType("0", Single)
                End If

            End If

            ' Bank details are read only for faturamento; otherwise the wc_ fields keep whatever
            ' values they already held.
            If wid_formapag1 = 1 Or wid_formapag2 = 1 Then
                kk = RotinasImportacao.verifica_linha_texto(TextBox1, "Banco")
                If kk <> 0 Then
                    wtexto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, kk + 1))
                    wvalor = RotinasImportacao.conteudo_linha_enquanto_cadeia(wtexto, "0123456789")
                    If IsNumeric(wvalor) = True Then
                        wc_banco = wvalor
                    End If
                End If

                ' The agency is taken from the line below the label and the account from the line
                ' above it; length caps of 10 and 15 reject lines that are clearly something else.
                kk = RotinasImportacao.verifica_linha_texto(TextBox1, "Agência")
                If kk <> 0 Then
                    wtexto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, kk + 1))
                    If Len(wtexto) <= 10 Then
                        wc_agencia = wtexto
                    End If
                    wtexto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, kk - 1))
                    If Len(wtexto) <= 15 Then
                        wc_conta = wtexto
                    End If
                End If

                kk = RotinasImportacao.verifica_linha_texto(TextBox1, "portador do CPF/CNPJ")
                If kk <> 0 Then
                    wtexto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, kk))
                    wtexto = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(wtexto, "portador do CPF/CNPJ"))
                    wtexto = RotinasImportacao.conteudo_linha_enquanto_cadeia(wtexto, "0123456789-./")

                    ' Length picks the person type: a formatted CPF (000.000.000-00) has 14
                    ' characters and a formatted CNPJ (00.000.000/0000-00) has 18. Any other
                    ' length leaves both fields unchanged.
                    Select Case Len(wtexto)
                        Case Is = 14
                            wc_pessoa = "F"
                            wc_cpfcnpj = wtexto
                        Case Is = 18
                            wc_pessoa = "J"
                            wc_cpfcnpj = wtexto
                    End Select
                End If
            End If

            ' --------------------------------------------------
            ' parcelas
            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' Rows(0) is the row just added only when cab_parcelas was empty beforehand.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = w_financeiro_tipmovimento
                .Item("qtdparcelas") = w_financeiro_qtdparcelas
            End With

            ' The installment count comes back from the header row, so it always matches what was
            ' stored.
            For i = 1 To CType(dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas"), Integer)

                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If i = 1 Then
                        .Item("valor") = vValorParcelaUM
                        .Item("id_formapag") = wid_formapag1
                        .Item("vencimento") = wvencimento1
                        If wid_formapag1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = vvalorparcelas
                        .Item("id_formapag") = wid_formapag2
                        ' The base date moves one month per installment, and only its month and
                        ' year are used. The day comes from the payment day, or from today when
                        ' none was found.
                        wvencimento1 = wvencimento1.AddMonths(1)
                        ' The day is not zero-padded, so a day of 5 produces a string like
                        ' 5/04/yyyy.
                        vdia_vencimento_emissao = IIf(vqtd_parcelas = -1, Today.Day, vqtd_parcelas)
                        vmes_vencimento_emissao = Rotinas.strzeron(Month(wvencimento1), 2)
                        vano_vencimento_emissao = Rotinas.strzeron(Year(wvencimento1), 4)
                        vdata_vencimento_parcelas = (vdia_vencimento_emissao + "/" + vmes_vencimento_emissao + "/" + vano_vencimento_emissao)
                        ' A day that does not exist in the target month, for example 31 with month
                        ' 02, fails IsDate and is resolved by retorna_data_melhor_dia.
                        If IsDate(vdata_vencimento_parcelas) = True Then
                            .Item("vencimento") = CType(vdata_vencimento_parcelas, Date)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(vdia_vencimento_emissao, vmes_vencimento_emissao, vano_vencimento_emissao)
                        End If

                        If wid_formapag2 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If

                End With
            Next

            ' --------------------------------------------------
            ' premio

            dsImportaMemoria.premios.Rows.Add()
            ' Every premium field starts at zero so that missing labels still leave a complete
            ' row.
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                ' Movement type 1 reads the liquid premium from its own line; cost, interest and
                ' IOF are read from the line below each label. ultimo_bloco supplies the last
                ' block of text on that line.
                If w_financeiro_tipmovimento = 1 Then
                    kk = RotinasImportacao.verifica_linha_texto(TextBox1, "PRÊMIO LÍQUIDO TOTAL")
                    If kk <> 0 Then
                        wvalor = RotinasImportacao.conteudo_linha(TextBox1, kk)
                        wvalor = CType(RotinasImportacao.ultimo_bloco(wvalor), String)
                        If IsNumeric(wvalor) = True Then .Item("premioliquido") = wvalor
                    End If
                    kk = RotinasImportacao.verifica_linha_texto(TextBox1, "Custo de Emissão")
                    If kk <> 0 Then
                        wvalor = RotinasImportacao.conteudo_linha(TextBox1, kk + 1)
                        wvalor = CType(RotinasImportacao.ultimo_bloco(wvalor), String)
                        If IsNumeric(wvalor) = True Then .Item("custoapolice") = wvalor
                    End If
                    ' Interest is stored in the adicional column.
                    kk = RotinasImportacao.verifica_linha_texto(TextBox1, "Juros")
                    If kk <> 0 Then
                        wvalor = RotinasImportacao.conteudo_linha(TextBox1, kk + 1)
                        wvalor = CType(RotinasImportacao.ultimo_bloco(wvalor), String)
                        If IsNumeric(wvalor) = True Then .Item("adicional") = wvalor
                    End If
                    kk = RotinasImportacao.verifica_linha_texto(TextBox1, "IOF")
                    If kk <> 0 Then
                        wvalor = RotinasImportacao.conteudo_linha(TextBox1, kk + 1)
                        wvalor = CType(RotinasImportacao.ultimo_bloco(wvalor), String)
                        If IsNumeric(wvalor) = True Then .Item("IOF") = wvalor
                    End If

                Else
                    ' For movement type 2, the premium is stored as a negative number, for example
                    ' 120 becomes -120.
                    kk = RotinasImportacao.verifica_linha_texto(TextBox1, "PRÊMIO LÍQUIDO TOTAL")
                    If kk <> 0 Then
                        wvalor = RotinasImportacao.conteudo_linha(TextBox1, kk)
                        wvalor = CType(RotinasImportacao.ultimo_bloco(wvalor), String)
                        If IsNumeric(wvalor) = True Then
                            Dim vValor As Single = -1 * CType(wvalor, Single)

                            .Item("premioliquido") = vValor
                            ' parcelas.Rows(0) is the first row of the whole table, which is this
                            ' endorsement's single installment only if the table was empty
                            ' beforehand; it receives the same negative value.
                            If dsImportaMemoria.parcelas.Rows.Count <> 0 Then
                                dsImportaMemoria.parcelas.Rows(0).Item("valor") = vValor
                            End If
                        End If
                    End If

                End If

                .Item("descontocorretor") = 0

            End With

            ' Only premios has its changes accepted here; cab_parcelas and parcelas rows keep
            ' their Added state.
            dsImportaMemoria.premios.AcceptChanges()

            stImporta.confirma = True
            Return True

        Catch ex As Exception
            ' Rows added before the failure stay in the dataset.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' True when any of the three cargo markers appears in TextBox1; the checks do not stop early,
    ''' so every marker is always tested.
    ''' </summary>
    Public Function propostas_tokio_carga() As Boolean
        Dim res As Boolean = False

        If RotinasImportacao.verificar_texto_existe(TextBox1, "Auto Carga", 0) = True Then
            res = True
        End If

        If RotinasImportacao.verificar_texto_existe(TextBox1, "Proposta Seguro Tokio Marine Caminhão", 2) = True Then
            res = True
        End If

        If RotinasImportacao.verificar_texto_existe(TextBox1, "Proposta Seguro Tokio Marine Utilitário Carga", 2) = True Then
            res = True
        End If

        Return res

    End Function

    ''' <summary>
    ''' True only for NR proposals that have a "Proponente" line, are not cargo proposals and have
    ''' no "Sinistro" text on the line just above "Proponente". Any exception yields False.
    ''' </summary>
    Public Function verificar_tokionovocomformatoendosso() As Boolean
        Try
            Dim xSQL As String
            Dim i_linha As Integer
            Dim wv_string As String = ""
            Dim Texto_busca As String = ""

            ' The function name serves as the result variable, and it starts at False so every
            ' early exit returns False.
            verificar_tokionovocomformatoendosso = False

            ' verificar o proponente
            i_linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Proponente")

            If i_linha <> 0 Then
                If VariaveisPublicas.stImporta.tipoproposta = "NR" Then
                    wv_string = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, i_linha + 1))
                    If propostas_tokio_carga() = False Then
                        ' verificar o sinistro
                        Texto_busca = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, i_linha - 1))
                        ' Only the single line above the label is checked for Sinistro, not the
                        ' whole text.
                        If RotinasImportacao.verificar_texto_existe_string(Texto_busca, "Sinistro") = False Then
                            verificar_tokionovocomformatoendosso = True
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            verificar_tokionovocomformatoendosso = False
        End Try

        Return verificar_tokionovocomformatoendosso

    End Function

End Class
