' Loads a saved commission installment into this form, computes the total commission and splits it
' among producers, and keeps the split consistent while the user edits it.
' carrega_lancamento_salvo reads the frmFinanceiroSeguro tables: the seg_parcelas row for the
' current cabec code fills the payment panel, the focused com_cabec row fills the header fields,
' and the matching com_rateio rows are copied into the local DsFinanceiroSeguro.com_rateio.
' calcula_comissao_total sets the shared field wn_valcomissao. The grid edit handler,
' atualiza_rateio and atualiza_valor_rateio read that field, so it must be calculated before
' rateio amounts are edited. Changing the payment form shows or hides the account and card panels
' according to that form's tipodado.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmFinanceiroSeguroFatura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True whenever it completes. The bank and card combos always receive a value, using
    ''' the first a_banco or a_bandeiracartao row when the saved one is null, so those tables must
    ''' have at least one row.
    ''' </summary>
    Public Function carrega_lancamento_salvo() As Boolean
        Dim wn_linha, wn_cont_parc, wn_codparcela As Integer
        Dim wdstipodado As String
        Dim wdrBanco As DataRow

        ' Each load starts with replication reset to one copy and its frame hidden, and with only
        ' the base payment frame visible.
        spinReplicar.Value = 1
        fraReplicar.Visible = False

        fraPrimeira.Visible = True
        fraContaPrimeira.Visible = False
        fraCartaoPrimeira.Visible = False
        fraBuscaPrimeira.Visible = False

        ' Assumes a seg_parcelas row exists for the current cabec code. busca_linha_parcela
        ' returns -1 when none matches, and Rows(-1) raises an exception.
        wn_linha = busca_linha_parcela(VariaveisPublicas.stFinanceiro.codigocabec)
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_linha)
            dtVence1.DateTime = .Item("dtvencimento")
            calValor1.Value = .Item("valor")
            cmbForma1.EditValue = .Item("cod_formapagto")

            ' The tipodado of the saved payment form decides which saved columns are shown: "N"
            ' shows none, "B" shows the bank account and "C" shows the card. For any other code
            ' the controls keep their previous values.
            wdstipodado = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag"), "codigo", "tipodado", .Item("cod_formapagto"))
            Select Case wdstipodado
                Case "N"
                    ' With no detail data, every field is reset to its default, so values from an
                    ' earlier load do not carry over.
                    wdrBanco = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0)
                    cmbBanco1.EditValue = wdrBanco("codigo")
                    txtAgencia1.Text = ""
                    txtConta1.Text = ""
                    cmbPessoa1.EditValue = 1
                    txtCPF1.Text = ""
                    txtCNPJ1.Text = ""
                    wdrBanco = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0)
                    cmbBandeira1.EditValue = wdrBanco("codigo")
                    txtNCartao1.Text = ""
                    txtValidade1.Text = ""
                    txtObs1.Text = ""
                    fraContaPrimeira.Visible = False
                    fraCartaoPrimeira.Visible = False
                    fraBuscaPrimeira.Visible = False

                Case "B"
                    ' Each nullable bank column falls back to the first a_banco row or to an empty
                    ' string. Card fields are reset because they do not apply to this form.
                    If Not IsDBNull(.Item("cod_banco")) Then
                        cmbBanco1.EditValue = .Item("cod_banco")
                    Else
                        wdrBanco = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0)
                        cmbBanco1.EditValue = wdrBanco("codigo")
                    End If
                    If Not IsDBNull(.Item("agencia")) Then
                        txtAgencia1.Text = .Item("agencia")
                    Else
                        txtAgencia1.Text = ""
                    End If
                    If Not IsDBNull(.Item("conta")) Then
                        txtConta1.Text = .Item("conta")
                    Else
                        txtConta1.Text = ""
                    End If
                    If Not IsDBNull(.Item("cod_pessoa")) Then
                        cmbPessoa1.EditValue = .Item("cod_pessoa")
                        ' cpfcnpj goes to the CPF box when cod_pessoa is 1 and to the CNPJ box
                        ' when it is 2. Any other code leaves both boxes empty. IIf evaluates both
                        ' branches, so cpfcnpj is read in every case.
                        txtCPF1.Text = IIf(.Item("cod_pessoa") = 1, .Item("cpfcnpj"), "")
                        txtCNPJ1.Text = IIf(.Item("cod_pessoa") = 2, .Item("cpfcnpj"), "")
                    Else
                        cmbPessoa1.EditValue = 1
                        txtCPF1.Text = ""
                        txtCNPJ1.Text = ""
                    End If

                    wdrBanco = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0)
                    cmbBandeira1.EditValue = wdrBanco("codigo")
                    txtNCartao1.Text = ""
                    txtValidade1.Text = ""
                    txtObs1.Text = ""
                    fraContaPrimeira.Visible = True
                    fraCartaoPrimeira.Visible = False
                    fraBuscaPrimeira.Visible = True

                Case "C"
                    wdrBanco = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco").Rows(0)
                    cmbBanco1.EditValue = wdrBanco("codigo")
                    txtAgencia1.Text = ""
                    txtConta1.Text = ""
                    cmbPessoa1.EditValue = 1
                    txtCPF1.Text = ""
                    txtCNPJ1.Text = ""
                    ' The card branch mirrors the bank branch. Bank fields are reset and each
                    ' nullable card column falls back to the first a_bandeiracartao row or to an
                    ' empty string.
                    If Not IsDBNull(.Item("cod_bandeira")) Then
                        cmbBandeira1.EditValue = .Item("cod_bandeira")
                    Else
                        wdrBanco = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao").Rows(0)
                        cmbBandeira1.EditValue = wdrBanco("codigo")
                    End If
                    If Not IsDBNull(.Item("ncartao")) Then
                        txtNCartao1.Text = .Item("ncartao")
                    Else
                        txtNCartao1.Text = ""
                    End If
                    If Not IsDBNull(.Item("validade")) Then
                        txtValidade1.Text = .Item("validade")
                    Else
                        txtValidade1.Text = ""
                    End If
                    If Not IsDBNull(.Item("obscartao")) Then
                        txtObs1.Text = .Item("obscartao")
                    Else
                        txtObs1.Text = ""
                    End If

                    fraContaPrimeira.Visible = False
                    fraCartaoPrimeira.Visible = True
                    fraBuscaPrimeira.Visible = True
            End Select
        End With
        cmdBuscar1.Text = "Buscar Conta"
        ' The CPF/CNPJ button label is set only when the region code is not 2. Otherwise it keeps
        ' its current text.
        If VariaveisPublicas.stRegiao.codigo <> 2 Then
            If VariaveisPublicas.stVisible.codpessoa = 1 Then
                cmdCPFCliente1.Text = "CPF do Cliente"
            Else
                cmdCPFCliente1.Text = "CNPJ do Cliente"
            End If
        End If
        posiciona_frame_pessoa1()
        ' limpa rateio
        wn_codparcela = 0
        ' Both local tables are emptied before refilling, so reloading never duplicates rows.
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        DsFinanceiroSeguro.com_rateio.Rows.Clear()
        '     posiciona cabecalho
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(frmFinanceiroSeguro.GridView1))
            txtObs.Text = .Item("obs")
            dtProducao.DateTime = .Item("dtproducao")
            calIOF.Value = .Item("iof")
            calParcelaCalculo.Value = .Item("parcelacalculo")
            calImposto.Value = .Item("impostoretido")
            calTrabalhada.Value = .Item("comissaotrab")
        End With
        ' Takes the first com_parcelas row with this cabec code. If none exists, wn_codparcela
        ' stays 0 and the rateio filter below looks for parcel code 0.
        For wn_cont_parc = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_parcelas").Rows.Count - 1
            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_parcelas").Rows(wn_cont_parc)
                If .Item("cod_cabec") = VariaveisPublicas.stFinanceiro.codigocabec Then
                    dtPrevista.DateTime = .Item("dtprevista")
                    spinNparcela.Value = .Item("nparcela")
                    wn_codparcela = .Item("codigo")
                    optAutomatica.EditValue = .Item("automatica")
                    Exit For
                End If
            End With
        Next

        DsFinanceiroSeguro.com_rateio.Rows.Clear()
        For wn_cont_parc = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows.Count - 1
            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows(wn_cont_parc)
                ' Only rateio rows belonging to both this header and the parcel found above are
                ' copied. Each one is appended and filled column by column through the last row
                ' index.
                If .Item("cod_cabec") = VariaveisPublicas.stFinanceiro.codigocabec And .Item("cod_parcela") = wn_codparcela Then
                    DsFinanceiroSeguro.com_rateio.Rows.Add()
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1)("cod_parcela") = .Item("cod_parcela")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1)("cod_produtor") = .Item("cod_produtor")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1)("rateio") = .Item("rateio")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1)("vlprevisto") = .Item("vlprevisto")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1)("vlrecebido") = .Item("vlrecebido")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1)("cod_proposta") = .Item("cod_proposta")
                    DsFinanceiroSeguro.com_rateio.Rows(DsFinanceiroSeguro.com_rateio.Rows.Count - 1)("cod_cabec") = .Item("cod_cabec")
                End If
            End With
        Next
        ' AcceptChanges marks the copied rows as unchanged, so the loaded split becomes the
        ' baseline state of the local table.
        DsFinanceiroSeguro.com_rateio.AcceptChanges()
        carrega_lancamento_salvo = True
    End Function
    ''' <summary>
    ''' The calculation runs only after both required inputs pass validation.
    ''' </summary>
    Private Sub cmdCalcular_Click(sender As Object, e As EventArgs) Handles cmdCalcular.Click
        If Not consiste_botao_calcular() Then Exit Sub
        calcula_comissao_total()
    End Sub
    ''' <summary>
    ''' Stops at the first failing check, shows the message and focuses that field, so only one
    ''' problem is reported per click.
    ''' </summary>
    Function consiste_botao_calcular() As Boolean
        If calParcelaCalculo.Value <= 0 Then
            mensagem("Atenção!", "Informe o valor da Parcela Cálculo.")
            calParcelaCalculo.Focus()
            consiste_botao_calcular = False
            Exit Function
        End If
        If calTrabalhada.Value <= 0 Then
            mensagem("Atenção!", "Informe o % de Comissão Trabalhada.")
            calTrabalhada.Focus()
            consiste_botao_calcular = False
            Exit Function
        End If
        consiste_botao_calcular = True
    End Function
    ''' <summary>
    ''' Total commission equals the calculation base times the worked percentage, less the retained
    ''' tax when that tax is strictly between 0 and 100. Example: base 1000 at 20% gives 200, and a
    ''' 10% tax gives 180.00. An empty rateio table gets a default split. Otherwise the existing
    ''' percentages are kept and only the amounts are recalculated. Always returns True.
    ''' </summary>
    Function calcula_comissao_total() As Boolean
        wn_valcomissao = (calParcelaCalculo.Value) * calTrabalhada.Value / 100
        If calImposto.Value < 100 And calImposto.Value > 0 Then wn_valcomissao = wn_valcomissao * (1 - calImposto.Value / 100)
        wn_valcomissao = Math.Round(wn_valcomissao, 2)
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            Dim wn_comissao, wn_percprod As Single

            ' wn_comissao is the share stored for the proposal's producer. wn_corretora is the
            ' codprod of the produtores row whose corretora column equals 1.
            wn_comissao = find_dataset_dec(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "comissao", VariaveisPublicas.stProposta.cod_produtor)
            Dim wn_corretora As Integer = find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "corretora", "codprod", 1)
            Dim blnRateio As Boolean = find_dataset_boolean(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "rateiopl", VariaveisPublicas.stProposta.cod_produtor)
            wn_percprod = calTrabalhada.Value
            ' When the producer's rateiopl flag is set, its share is rescaled against the worked
            ' percentage. Example: comissao 10 with 20% worked becomes 50. A zero worked
            ' percentage leaves the share unchanged.
            If blnRateio Then
                If wn_percprod > 0 Then
                    wn_comissao = wn_comissao * 100 / wn_percprod
                    wn_comissao = Math.Round(wn_comissao, 2)
                End If
            End If

            Dim wn_prodcd6 As Single = 0
            Dim blnProdCorr As Boolean = False
            Dim blnprodcd6 As Boolean = False
            Dim wn_cont_prod As Integer
            ' Checks whether the proposal's producer is itself the row flagged as corretora.
            For wn_cont_prod = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows.Count - 1
                With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows(wn_cont_prod)
                    If .Item("corretora") = 1 And .Item("codprod") = VariaveisPublicas.stProposta.cod_produtor Then
                        blnProdCorr = True
                        Exit For
                    End If
                End With
            Next
            ' A producer that is not the brokerage still takes the whole commission when its share
            ' is exactly 100. This is an exact comparison on a Single.
            If Not blnProdCorr Then
                For wn_cont_prod = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows.Count - 1
                    With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows(wn_cont_prod)
                        If .Item("codprod") = VariaveisPublicas.stProposta.cod_produtor Then
                            If wn_comissao = 100 Then
                                blnprodcd6 = True
                                Exit For
                            End If
                        End If
                    End With
                Next
            End If

            ' In either of those cases the split is a single row: the producer gets 100% and the
            ' full amount.
            If blnProdCorr Or blnprodcd6 Then
                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("cod_produtor") = VariaveisPublicas.stProposta.cod_produtor
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = 100
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("vlprevisto") = wn_valcomissao
            Else
                ' Otherwise there are two rows: row 0 is the brokerage with 100 minus the share,
                ' and row 1 is the producer. Example: total 180 with a 30 share gives 70% = 126.00
                ' and 30% = 54.00. The fixed indices 0 and 1 are valid because the table was
                ' empty.
                Dim wn_perca As Single = Math.Round(100 - wn_comissao, 2)
                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("cod_produtor") = wn_corretora
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = wn_perca
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("vlprevisto") = Math.Round(wn_valcomissao * wn_perca / 100, 2)
                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(1).Item("cod_produtor") = VariaveisPublicas.stProposta.cod_produtor
                DsFinanceiroSeguro.com_rateio.Rows(1).Item("rateio") = wn_comissao
                DsFinanceiroSeguro.com_rateio.Rows(1).Item("vlprevisto") = Math.Round(wn_valcomissao * wn_comissao / 100, 2)
            End If
        Else
            Dim wn_cont_r As Integer
            ' Each amount is rounded separately, so the amounts can differ from the total by a
            ' cent.
            For wn_cont_r = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
                With DsFinanceiroSeguro.com_rateio.Rows(wn_cont_r)
                    .Item("vlprevisto") = Math.Round(wn_valcomissao * .Item("rateio") / 100, 2)
                End With
            Next
            DsFinanceiroSeguro.com_rateio.AcceptChanges()
        End If
        calcula_comissao_total = True
    End Function

    ''' <summary>
    ''' Stores this form's name in the shared stFinanceiro.nomeform before opening the producer
    ''' selection dialog.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        VariaveisPublicas.stFinanceiro.nomeform = Me.Name
        frmSelecionarProdutor.ShowDialog()
    End Sub

    ''' <summary>
    ''' The focused column's visible index tells which value was edited: 1 is the percentage and 2
    ''' is the amount. Either way, atualiza_rateio then rebalances the other rows.
    ''' </summary>
    Private Sub GridView5_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView5.CellValueChanged
        Dim wn_cont_r As Integer = 0
        Select Case GridView5.FocusedColumn.VisibleIndex
            Case 1
                With DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5))
                    ' The percentage is clamped to 0–100 before rebalancing.
                    If .Item("rateio") < 0 Then .Item("rateio") = 0
                    If .Item("rateio") > 100 Then .Item("rateio") = 100

                    atualiza_rateio()
                End With
            Case 2
                Dim wn_valprev, wn_percprev As Single
                wn_valprev = DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Item("vlprevisto")
                ' The amount is capped at the total commission, and the percentage is derived from
                ' it. Example: 45 out of 180 gives 25%. A zero total gives 0% instead of dividing
                ' by zero.
                If wn_valprev > wn_valcomissao Then
                    mensagem("Atenção!", "Valor da comissão para o produtor não pode ser maior que o valor total de comissão.")
                    wn_valprev = wn_valcomissao
                End If
                If wn_valcomissao = 0 Then
                    wn_percprev = 0
                Else
                    wn_percprev = wn_valprev * 100 / wn_valcomissao
                End If
                With DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5))
                    .Item("rateio") = wn_percprev
                    .Item("vlprevisto") = wn_valprev
                End With
                atualiza_rateio()
        End Select
    End Sub
    ''' <summary>
    ''' Commits the pending grid edit, then keeps the percentages summing to 100. With two rows, the
    ''' row not focused gets the complement of the focused one. With more rows, row 0 always absorbs
    ''' 100 minus the sum of the other rows, even when row 0 was the one edited. A single row is not
    ''' rebalanced. Amounts are then recalculated from the new percentages.
    ''' </summary>
    Function atualiza_rateio()
        Dim wn_rateio As Single
        Dim wn_cont_r As Integer
        With DsFinanceiroSeguro.com_rateio
            ' EndEdit pushes the grid's in-progress value into the table before it is read.
            ' AcceptChanges then keeps the row states unchanged.
            ComrateioBindingSource.EndEdit()
            DsFinanceiroSeguro.com_rateio.AcceptChanges()
            wn_rateio = 0
            If .Rows.Count = 2 Then
                wn_rateio = 100 - DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Item("rateio")
                Select Case wn_linhadev(GridView5)
                    Case 0
                        DsFinanceiroSeguro.com_rateio.Rows(1).Item("rateio") = wn_rateio
                    Case 1
                        DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = wn_rateio
                End Select
            ElseIf .Rows.Count > 2 Then
                wn_rateio = 0
                For wn_cont_r = 1 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
                    wn_rateio = wn_rateio + DsFinanceiroSeguro.com_rateio.Rows(wn_cont_r).Item("rateio")
                Next
                wn_rateio = 100 - wn_rateio
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = wn_rateio
            End If

        End With
        atualiza_valor_rateio()
        atualiza_rateio = True
    End Function
    ''' <summary>
    ''' Returns False for an empty table. Otherwise it sets each row's amount to wn_valcomissao
    ''' times its percentage / 100, rounded to 2 places, and returns True.
    ''' </summary>
    Function atualiza_valor_rateio()
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            atualiza_valor_rateio = False
            Exit Function
        End If
        Dim wn_cont_rateio As Integer
        Dim wn_total_rateio, wn_valor As Single
        wn_total_rateio = 0
        For wn_cont_rateio = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
            With DsFinanceiroSeguro.com_rateio.Rows(wn_cont_rateio)
                wn_valor = Math.Round(wn_valcomissao * (.Item("rateio")) / 100, 2)
                .Item("vlprevisto") = wn_valor
                wn_total_rateio = wn_total_rateio + wn_valor
            End With
        Next
        atualiza_valor_rateio = True
    End Function

    ''' <summary>
    ''' Deletes the focused producer after confirmation, then redistributes the percentages among
    ''' the rows that remain.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If Not linha_valida(GridView5) Then Exit Sub
        If Not confirma("Excluir", "Pode excluir o produtor do rateio ?", True) Then Exit Sub
        ' The total is recalculated here because deletion can happen before Calcular is clicked.
        ' In this handler the tax is applied whenever it is below 100.
        wn_valcomissao = (calParcelaCalculo.Value) * calTrabalhada.Value / 100
        If calImposto.Value < 100 Then wn_valcomissao = wn_valcomissao * (1 - calImposto.Value / 100)
        wn_valcomissao = Math.Round(wn_valcomissao, 2)
        ' AcceptChanges after Delete removes the row physically, so Rows.Count and the row indices
        ' reflect the deletion.
        DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Delete()
        DsFinanceiroSeguro.com_rateio.AcceptChanges()
        ' A lone remaining producer gets 100% and the full amount. With more rows, atualiza_rateio
        ' rebalances around the row that is focused after the deletion.
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 1 Then
            With DsFinanceiroSeguro.com_rateio.Rows(0)
                .Item("rateio") = 100
                .Item("vlprevisto") = wn_valcomissao
            End With
        Else
            atualiza_rateio()
        End If
    End Sub

    ''' <summary>
    ''' The worked-commission split dialog needs at least two producers. This form's name is
    ''' recorded in stFinanceiro.nomeform before the dialog opens.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If DsFinanceiroSeguro.com_rateio.Rows.Count < 2 Then
            mensagem("Atenção!", "Para usar esta opção, deve haver pelo menos 2 produtores no rateio.")
            Exit Sub
        End If
        VariaveisPublicas.stFinanceiro.nomeform = Me.Name
        frmRateioComissaoTrabalhada.ShowDialog()
    End Sub

    ''' <summary>
    ''' Linear search that returns the index of the first seg_parcelas row with the given cabec
    ''' code, or -1 when no row matches.
    ''' </summary>
    Public Function busca_linha_parcela(ByVal wn_codcabec As Integer) As Integer
        Dim wn_linha As Integer
        For wn_linha = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(wn_linha)
                If .Item("cod_cabec") = wn_codcabec Then
                    Return wn_linha
                End If
            End With
        Next
        Return -1
    End Function

    Private Sub cmbForma1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbForma1.EditValueChanged
        ' The combo's ItemIndex is used directly as a row index into seg_formapag, so the combo
        ' list must follow the table's row order and have a selection.
        Dim wtipodado = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(cmbForma1.ItemIndex).Item("tipodado")
        ' Panel height is 74 when the payment form has no detail data and 242 when a bank or card
        ' panel is shown. The search button label follows the panel type.
        Select Case wtipodado
            Case "N"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = False
                fraPrimeira.Size = New Point(352, 74)
                cmdBuscar1.Text = "Buscar Conta"
            Case "B"
                fraContaPrimeira.Visible = True
                fraCartaoPrimeira.Visible = False
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Point(352, 242)
                cmdBuscar1.Text = "Buscar Conta"
            Case "C"
                fraContaPrimeira.Visible = False
                fraCartaoPrimeira.Visible = True
                fraBuscaPrimeira.Visible = True
                fraPrimeira.Size = New Point(352, 242)
                cmdBuscar1.Text = "Buscar Cartão"
        End Select

    End Sub


End Class
