' Loads a saved commission entry back into the form, taking every value from the dataset
' dsFinanceiroWeb on frmFinanceiroSeguro. Header fields come from the row selected in that form's
' GridView1. carrega_lancamento_salvo first sets the installment options, then fills the first and
' second payment blocks from seg_parcelas, using the payment form's tipodado to pick which bank,
' card or search frames to show. Next it copies this header's installments, and the commission
' splits of its first installment, into the local DsFinanceiroSeguro tables. It then loads the
' header totals and locks or unlocks commission editing, depending on whether com_calculocabec
' holds a configuration. Installments and splits are filtered by stFinanceiro.codigocabec while
' header fields come from the selected grid row, so both must name the same entry.
Imports Google.Apis.Drive.v3

Partial Public Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True whenever it completes; a missing row or lookup value surfaces as an exception,
    ''' not as a False result.
    ''' </summary>
    Public Function carrega_lancamento_salvo() As Boolean
        Dim wn_linha As Integer = 0
        Dim ST_TIPO As String
        Dim wn_cont As Integer
        ' Sign multiplier, -1 for a refund: a stored -250 is then shown as 250. It is applied to
        ' the first installment, the installment forecasts, the split forecasts and the net
        ' premium; all other amounts are loaded as stored.
        Dim wn_sinal As Integer = 1

        If stFinanceiro.restituicao Then
            wn_sinal = -1
        End If

        ' The header row is the one at the index wn_linhadev gives for
        ' frmFinanceiroSeguro.GridView1, so that grid's selection must still point at the entry
        ' being loaded.
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(frmFinanceiroSeguro.GridView1))
            spinQtdParcelas.Value = .Item("qtd_parcelas")
            optVencimento.EditValue = .Item("tipo_data")
            optSegunda.EditValue = .Item("tipo_segunda")
            ' The due-date and second-installment options only apply to two or more installments:
            ' qtd_parcelas 3 shows both frames, while 1 or 0 hides them.
            If .Item("qtd_parcelas") >= 2 Then
                fraPadraoSegunda.Visible = True
                fraVencimento.Visible = True
            Else
                fraPadraoSegunda.Visible = False
                fraVencimento.Visible = False
            End If

        End With

        ' Zero installments: nothing is read from seg_parcelas, and both payment blocks are hidden
        ' and reset to defaults, with the first due today and the second one month later.
        If spinQtdParcelas.Value = 0 Then
            fraPrimeira.Visible = False
            fraContaPrimeira.Visible = False
            fraCartaoPrimeira.Visible = False
            fraBuscaPrimeira.Visible = False

            dtVence1.DateTime = Today
            calValor1.Value = 0
            ' Defaults take the first row of each lookup table, so seg_formapag, a_banco and
            ' a_bandeiracartao must each hold at least one row, or Rows(0) throws
            ' IndexOutOfRangeException.
            cmbForma1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(0).Item("codigo")
            cmbBanco1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
            txtAgencia1.Text = ""
            txtConta1.Text = ""
            cmbPessoa1.EditValue = 1
            txtCPF1.Text = ""
            txtCNPJ1.Text = ""
            cmbBandeira1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
            txtNCartao1.Text = ""
            txtValidade1.Text = ""
            txtObs1.Text = ""

            cmdBuscar1.Text = "Buscar Conta"
            ' In region 2 the CPF/CNPJ button caption is left as it is; elsewhere
            ' stVisible.codpessoa 1 gives the CPF caption and any other value the CNPJ caption.
            If stRegiao.codigo <> 2 Then
                If stVisible.codpessoa = 1 Then
                    cmdCPFCliente1.Text = "CPF do Cliente"
                Else
                    cmdCPFCliente1.Text = "CNPJ do Cliente"
                End If
            End If

            fraSegunda.Visible = False
            fraContaSegunda.Visible = False
            fraCartaoSegunda.Visible = False
            fraBuscaSegunda.Visible = False

            dtVence2.DateTime = Today.AddMonths(1)
            calValor2.Value = 0
            cmbForma2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(0).Item("codigo")
            cmbBanco2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
            txtAgencia2.Text = ""
            txtConta2.Text = ""
            cmbPessoa2.EditValue = 1
            txtCPF2.Text = ""
            txtCNPJ2.Text = ""
            cmbBandeira2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
            txtNCartao2.Text = ""
            txtValidade2.Text = ""
            txtObs2.Text = ""

            cmdBuscar2.Text = "Buscar Conta"
            If stRegiao.codigo <> 2 Then
                If stVisible.codpessoa = 1 Then
                    cmdCPFCliente2.Text = "CPF do Cliente"
                Else
                    cmdCPFCliente2.Text = "CNPJ do Cliente"
                End If
            End If

            ' Called in both branches, after captions and frame visibility are set.
            Call posiciona_frame_pessoa1()

        Else
            ' The first-installment frame is shown but its detail frames start hidden; only the
            ' tipodado branch below turns on the ones it needs.
            fraPrimeira.Visible = True
            fraContaPrimeira.Visible = False
            fraCartaoPrimeira.Visible = False
            fraBuscaPrimeira.Visible = False

            ' busca_linha_parcela gives the seg_parcelas row index for installment 1 of the
            ' current header, and that row is read directly, so the installment must exist.
            wn_linha = busca_linha_parcela(1, stFinanceiro.codigocabec)
            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_linha)
                dtVence1.DateTime = .Item("dtvencimento")
                calValor1.Value = .Item("valor") * wn_sinal

                cmbForma1.EditValue = .Item("cod_formapagto")
                ' The payment form's tipodado decides which fields apply: N carries no extra data,
                ' B a bank account and holder document, C a card. A code with any other tipodado
                ' matches no Case, so the bank and card controls keep their previous contents and
                ' the detail frames stay hidden.
                ST_TIPO = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag"), "codigo", "tipodado", .Item("cod_formapagto"))
                Select Case ST_TIPO
                    Case "N"
                        cmbBanco1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
                        txtAgencia1.Text = ""
                        txtConta1.Text = ""
                        cmbPessoa1.EditValue = 1
                        txtCPF1.Text = ""
                        txtCNPJ1.Text = ""
                        cmbBandeira1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
                        txtNCartao1.Text = ""
                        txtValidade1.Text = ""
                        txtObs1.Text = ""
                        fraContaPrimeira.Visible = False
                        fraCartaoPrimeira.Visible = False
                        fraBuscaPrimeira.Visible = False
                    Case "B"
                        ' Each nullable column falls back to the first lookup row or to an empty
                        ' string, so no control receives DBNull from these columns.
                        If IsDBNull(.Item("cod_banco")) = False Then
                            cmbBanco1.EditValue = .Item("cod_banco")
                        Else
                            cmbBanco1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
                        End If
                        If IsDBNull(.Item("agencia")) = False Then
                            txtAgencia1.Text = .Item("agencia")
                        Else
                            txtAgencia1.Text = ""
                        End If
                        If IsDBNull(.Item("conta")) = False Then
                            txtConta1.Text = .Item("conta")
                        Else
                            txtConta1.Text = ""
                        End If
                        If IsDBNull(.Item("cod_pessoa")) = False Then
                            cmbPessoa1.EditValue = .Item("cod_pessoa")
                            ' IIf evaluates both arguments and returns Object. cpfcnpj goes to the
                            ' CPF box when cod_pessoa is 1 and to the CNPJ box when it is 2, so a
                            ' cod_pessoa of 3 leaves both boxes empty.
                            txtCPF1.Text = IIf(.Item("cod_pessoa") = 1, .Item("cpfcnpj"), "")
                            txtCNPJ1.Text = IIf(.Item("cod_pessoa") = 2, .Item("cpfcnpj"), "")
                        Else
                            cmbPessoa1.EditValue = 1
                            txtCPF1.Text = ""
                            txtCNPJ1.Text = ""
                        End If
                        cmbBandeira1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
                        txtNCartao1.Text = ""
                        txtValidade1.Text = ""
                        txtObs1.Text = ""
                        fraContaPrimeira.Visible = True
                        fraCartaoPrimeira.Visible = False
                        ' The search frame is shown for both bank and card forms, beside whichever
                        ' detail frame applies.
                        fraBuscaPrimeira.Visible = True
                    Case "C"
                        cmbBanco1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
                        txtAgencia1.Text = ""
                        txtConta1.Text = ""
                        cmbPessoa1.EditValue = 1
                        txtCPF1.Text = ""
                        txtCNPJ1.Text = ""
                        ' Card data comes from cod_bandeira, ncartao, validade and obscartao; bank
                        ' and holder fields are cleared so they do not carry values from an
                        ' earlier load.
                        If IsDBNull(.Item("cod_bandeira")) = False Then
                            cmbBandeira1.EditValue = .Item("cod_bandeira")
                        Else
                            cmbBandeira1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
                        End If
                        If IsDBNull(.Item("ncartao")) = False Then
                            txtNCartao1.Text = .Item("ncartao")
                        Else
                            txtNCartao1.Text = ""
                        End If
                        If IsDBNull(.Item("validade")) = False Then
                            txtValidade1.Text = .Item("validade")
                        Else
                            txtValidade1.Text = ""
                        End If
                        If IsDBNull(.Item("obscartao")) = False Then
                            txtObs1.Text = .Item("obscartao")
                        Else
                            txtObs1.Text = ""
                        End If

                        fraContaPrimeira.Visible = False
                        fraCartaoPrimeira.Visible = True
                        fraBuscaPrimeira.Visible = True
                End Select

            End With
            ' Button captions are reset after loading, whatever payment type was found.
            cmdBuscar1.Text = "Buscar Conta"
            If stRegiao.codigo <> 2 Then
                If stVisible.codpessoa = 1 Then
                    cmdCPFCliente1.Text = "CPF do Cliente"
                Else
                    cmdCPFCliente1.Text = "CNPJ do Cliente"
                End If
            End If

            fraSegunda.Visible = False
            fraContaSegunda.Visible = False
            fraCartaoSegunda.Visible = False
            fraBuscaSegunda.Visible = False

            ' optSegunda value 1 means the second installment is not read from storage: its block
            ' stays hidden and gets defaults. Any other value shows the block and reads
            ' installment 2.
            If optSegunda.EditValue = 1 Then
                dtVence2.DateTime = Today.AddMonths(1)
                calValor2.Value = 0
                cmbForma2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(0).Item("codigo")
                cmbBanco2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
                txtAgencia2.Text = ""
                txtConta2.Text = ""
                cmbPessoa2.EditValue = 1
                txtCPF2.Text = ""
                txtCNPJ2.Text = ""
                txtObs2.Text = ""
                cmbBandeira2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
                txtNCartao2.Text = ""
                txtValidade2.Text = ""
                txtObs2.Text = ""
            Else
                fraSegunda.Visible = True
                ' Same lookup as the first block but for installment 2; this block's amount is
                ' copied without the refund sign.
                wn_linha = busca_linha_parcela(2, stFinanceiro.codigocabec)
                With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_linha)
                    dtVence2.DateTime = .Item("dtvencimento")
                    calValor2.Value = .Item("valor")
                    cmbForma2.EditValue = .Item("cod_formapagto")
                    ST_TIPO = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag"), "codigo", "tipodado", .Item("cod_formapagto"))
                    Select Case ST_TIPO
                        Case "N"
                            cmbBanco2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
                            txtAgencia2.Text = ""
                            txtConta2.Text = ""
                            ' In the N and C branches the person type of the second block is set
                            ' to 2, while the B branch without cod_pessoa falls back to 1.
                            cmbPessoa2.EditValue = 2
                            txtCPF2.Text = ""
                            txtCNPJ2.Text = ""
                            cmbBandeira2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
                            txtNCartao2.Text = ""
                            txtValidade2.Text = ""
                            txtObs2.Text = ""
                            fraContaSegunda.Visible = False
                            fraCartaoSegunda.Visible = False
                            fraBuscaSegunda.Visible = False
                        Case "B"
                            If IsDBNull(.Item("cod_banco")) = False Then
                                cmbBanco2.EditValue = .Item("cod_banco")
                            Else
                                cmbBanco2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
                            End If
                            If IsDBNull(.Item("agencia")) = False Then
                                txtAgencia2.Text = .Item("agencia")
                            Else
                                txtAgencia2.Text = ""
                            End If
                            If IsDBNull(.Item("conta")) = False Then
                                txtConta2.Text = .Item("conta")
                            Else
                                txtConta2.Text = ""
                            End If
                            If IsDBNull(.Item("cod_pessoa")) = False Then
                                cmbPessoa2.EditValue = .Item("cod_pessoa")
                                txtCPF2.Text = IIf(.Item("cod_pessoa") = 1, .Item("cpfcnpj"), "")
                                txtCNPJ2.Text = IIf(.Item("cod_pessoa") = 2, .Item("cpfcnpj"), "")
                            Else
                                cmbPessoa2.EditValue = 1
                                txtCPF2.Text = ""
                                txtCNPJ2.Text = ""
                            End If
                            cmbBandeira2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
                            txtNCartao2.Text = ""
                            txtValidade2.Text = ""
                            txtObs2.Text = ""

                            fraContaSegunda.Visible = True
                            fraCartaoSegunda.Visible = False
                            fraBuscaSegunda.Visible = True
                        Case "C"
                            cmbBanco2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0).Item("codigo")
                            txtAgencia2.Text = ""
                            txtConta2.Text = ""
                            cmbPessoa2.EditValue = 2
                            txtCPF2.Text = ""
                            txtCNPJ2.Text = ""
                            If IsDBNull(.Item("cod_bandeira")) = False Then
                                cmbBandeira2.EditValue = .Item("cod_bandeira")
                            Else
                                cmbBandeira2.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0).Item("codigo")
                            End If
                            If IsDBNull(.Item("ncartao")) = False Then
                                txtNCartao2.Text = .Item("ncartao")
                            Else
                                txtNCartao2.Text = ""
                            End If
                            If IsDBNull(.Item("validade")) = False Then
                                txtValidade2.Text = .Item("validade")
                            Else
                                txtValidade2.Text = ""
                            End If
                            If IsDBNull(.Item("obscartao")) = False Then
                                txtObs2.Text = .Item("obscartao")
                            Else
                                txtObs2.Text = ""
                            End If

                            fraContaSegunda.Visible = False
                            fraCartaoSegunda.Visible = True
                            fraBuscaSegunda.Visible = True

                    End Select
                End With
            End If
            cmdBuscar2.Text = "Buscar Conta"

            ' The caption rule is the same as for the first block: it is skipped in region 2, and
            ' stVisible.codpessoa 1 gives CPF, otherwise CNPJ.
            If stRegiao.codigo <> 2 Then
                If stVisible.codpessoa = 1 Then
                    cmdCPFCliente2.Text = "CPF do Cliente"
                Else
                    cmdCPFCliente2.Text = "CNPJ do Cliente"
                End If
            End If

            Call posiciona_frame_pessoa1()

        End If

        ' wn_total receives the codigo of the first installment found for this header and also
        ' acts as a not-yet-found flag while it is 0. wn_vencedatamin stays today unless such an
        ' installment exists.
        Dim wn_total As Integer = 0
        Dim wn_vencedatamin As Date = Today
        '-----------------carrega as parcelas

        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        ' Copies only this header's installments into the local table, in source order. Example:
        ' rows with codigo 41 and 42 for the header give wn_total 41 and the dtprevista of row 41,
        ' because the date is taken from the first matching row in table order.
        For wn_cont = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_parcelas").Rows.Count - 1

            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_parcelas").Rows(wn_cont)
                If .Item("cod_cabec") = stFinanceiro.codigocabec Then
                    ' If the first matching codigo were 0, this test would stay true and the next
                    ' matching row would replace both values.
                    If wn_total = 0 Then
                        wn_total = .Item("codigo")
                        wn_vencedatamin = .Item("dtprevista")
                    End If
                    ' Rows.Add() appends an empty row with column defaults; each field is then
                    ' written to the last row by index.
                    DsFinanceiroSeguro.com_parcelas.Rows.Add()
                    DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1).Item("cod_cabec") = .Item("cod_cabec")
                    DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1).Item("cod_status") = .Item("cod_status")
                    DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1).Item("nparcela") = .Item("nparcela")
                    DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1).Item("dtprevista") = .Item("dtprevista")
                    ' Only the forecast amount takes the refund sign; the receipt date and
                    ' received amount are copied as stored.
                    DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1).Item("vlprevisto") = .Item("vlprevisto") * wn_sinal
                    DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1).Item("dtrecebe") = .Item("dtrecebe")
                    DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1).Item("vlrecebe") = .Item("vlrecebe")
                    DsFinanceiroSeguro.com_parcelas.Rows(DsFinanceiroSeguro.com_parcelas.Rows.Count - 1).Item("cod_proposta") = .Item("cod_proposta")
                End If
            End With
        Next

        ' AcceptChanges turns the newly added rows from Added to Unchanged, so the loaded
        ' installments are not counted as pending changes in the local dataset.
        DsFinanceiroSeguro.com_parcelas.AcceptChanges()

        ' The split table is rebuilt the same way, keeping only rows of this header whose
        ' cod_parcela equals wn_total, that is, the splits of the first installment found. With no
        ' installment, wn_total stays 0 and only splits stored under cod_parcela 0 would match.
        DsFinanceiroSeguro.com_rateio.Rows.Clear()
        For wn_cont = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows.Count - 1

            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows(wn_cont)
                ' And, not AndAlso, is used here, so both comparisons run on every row.
                If .Item("cod_cabec") = stFinanceiro.codigocabec And
                    .Item("cod_parcela") = wn_total Then
                    DsFinanceiroSeguro.com_rateio.Rows.Add()
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1).Item("cod_parcela") = .Item("cod_parcela")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1).Item("cod_produtor") = .Item("cod_produtor")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1).Item("rateio") = .Item("rateio")
                    ' As with installments, only the split's forecast value takes the refund sign,
                    ' so a stored -80 becomes 80 for a refund.
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1).Item("vlprevisto") = .Item("vlprevisto") * wn_sinal
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1).Item("vlrecebido") = .Item("vlrecebido")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1).Item("cod_proposta") = .Item("cod_proposta")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1).Item("cod_cabec") = .Item("cod_cabec")
                End If
            End With
        Next

        ' The copied splits are marked unchanged for the same reason as the installments.
        DsFinanceiroSeguro.com_rateio.AcceptChanges()

        ' The first ramos row supplies the ISS default and the IOF default. The IOF default is
        ' kept in wn_iofpadrao, which is not local to this method.
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("ramos").Rows(0)
            calImposto.Value = .Item("isspadrao")
            wn_iofpadrao = .Item("iofpadrao")
        End With

        ''--------carrega cabeçalho

        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(frmFinanceiroSeguro.GridView1))
            ' Header fields come from the same selected grid row read at the start; the net
            ' premium is the only one that takes the refund sign.
            calPremioLiquido.Value = .Item("premioliquido") * wn_sinal
            calAdicional.Value = .Item("adicional")
            calIOF.Value = .Item("iof")
            ' FGA is loaded only in region 2; elsewhere calFGA keeps its current value.
            If stRegiao.codigo = 2 Then
                calFGA.Value = .Item("fga")
            End If
            ' The expected date is the first matching installment's dtprevista, or today when the
            ' header has no installments.
            dtPrevista.DateTime = wn_vencedatamin
            calComissao.Value = .Item("comissaobruta")
            calImposto.Value = .Item("impostoretido")
            calDesconto.Value = .Item("desconto")
            calTrabalhada.Value = .Item("comissaotrab")
            CalCustoApolice.Value = .Item("custoapolice")

            ' The stored commission installment count is loaded even when the spin box is locked
            ' below, so a configured entry still shows its saved count.
            spinQtdParcelasComissao.Value = .Item("qtd_comissao")
            dtProducao.DateTime = .Item("dtproducao")
            txtObs.Text = .Item("obs")
        End With

        ' An empty com_calculocabec means no commission calculation is configured, so the user may
        ' set the commission installment count and type each forecast amount in the grid.
        If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculocabec").Rows.Count = 0 Then
            lblConfiguracao.Text = "Não Configurado"
            spinQtdParcelasComissao.Enabled = True
            GridView1.Columns("vlprevisto").OptionsColumn.AllowEdit = True
            GridView1.Columns("vlprevisto").OptionsColumn.AllowFocus = True

        Else
            ' With a configuration, the label names its level from cod_tipo 1, 2 or 3, and any
            ' other value leaves the previous label text. The count and the grid's forecast column
            ' are then locked.
            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculocabec").Rows(0)
                Select Case .Item("cod_tipo")
                    Case 1
                        lblConfiguracao.Text = "Seguradora"
                    Case 2
                        lblConfiguracao.Text = "Ramo"
                    Case 3
                        lblConfiguracao.Text = "Produto"
                End Select
            End With
            spinQtdParcelasComissao.Enabled = False
            GridView1.Columns("vlprevisto").OptionsColumn.AllowEdit = False
            GridView1.Columns("vlprevisto").OptionsColumn.AllowFocus = False

        End If
        ' Called only after every control and both local tables have been filled.
        Call preenche_box_premios_parcelas()

        Return True
    End Function

End Class
