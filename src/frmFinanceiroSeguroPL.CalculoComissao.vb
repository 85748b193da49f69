' Builds the premium and commission figures for an insurance finance form: it checks that the
' entered installments match the total premium, derives the worked commission percentage after a
' discount, and recomputes IOF when the premium parts change. calcula_comissao_total is the entry
' point for commission: it clears com_parcelas, picks a row from com_calculoitem, and calls the
' flow, exhaustion or free builder, each of which adds one row per commission installment. Those
' builders set the shared field wn_valcomissao, which the split step at the end of
' calcula_comissao_total then divides between the broker and the producer in com_rateio, so the
' builders must run first.
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting

Partial Public Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Compares the total premium with the sum of the client installments and colours both totals
    ''' red when they differ by more than two cents per installment. For example, 3 installments
    ''' allow 0.06, so a premium of 1000.00 against 333.34 + 333.33 + 333.33 stays black. Always
    ''' returns True.
    ''' </summary>
    Function preenche_box_premios_parcelas() As Boolean
        Dim wn_premio, wn_parcelas As Single
        Dim wn_maxdife As Single
        Dim wn_difeper As Single
        wn_premio = 0
        wn_parcelas = 0
        ' Tolerance grows with the installment count, which allows for the cent rounding of each
        ' installment.
        wn_maxdife = spinQtdParcelas.Value * 0.02
        '
        '******************
        'TOTAL DO PRÊMIO
        '******************
        wn_premio = (calPremioLiquido.Value + CalCustoApolice.Value + calAdicional.Value + calIOF.Value)
        ' Only region code 2 adds the FGA value to the premium total.
        If VariaveisPublicas.stRegiao.codigo = 2 Then
            wn_premio = wn_premio + calFGA.Value
        End If
        '
        '******************
        'TOTAL DAS PARCELAS
        '******************
        If spinQtdParcelas.Value = 1 Then
            wn_parcelas = calValor1.Value
        Else
            ' Option value 1 means every installment equals the first; any other value means the
            ' first differs and the remaining ones all use calValor2.
            If optSegunda.EditValue = 1 Then
                wn_parcelas = calValor1.Value * spinQtdParcelas.Value
            Else
                wn_parcelas = calValor1.Value + ((spinQtdParcelas.Value - 1) * calValor2.Value)
            End If
        End If
        '
        wn_difeper = Math.Abs(wn_premio - wn_parcelas)
        wn_difeper = Math.Round(wn_difeper, 2)
        If wn_difeper > wn_maxdife Then 'ALTERA A COR DO LABEL E FUNDO DO PAINEL
            ' On a refund with zero installments, the mismatch is not flagged, because no
            ' installments are expected.
            If stFinanceiro.restituicao And spinQtdParcelas.Value = 0 Then
                lblPremioTotal.ForeColor = Color.Black
                fraPremioTotal.BackColor = Color.Transparent
                lblParcelasTotal.ForeColor = Color.Black
                fraParcelasTotal.BackColor = Color.Transparent
            Else
                lblPremioTotal.ForeColor = Color.White
                fraPremioTotal.BackColor = Color.Red
                lblParcelasTotal.ForeColor = Color.White
                fraParcelasTotal.BackColor = Color.Red
            End If
        Else
            lblPremioTotal.ForeColor = Color.Black
            fraPremioTotal.BackColor = Color.Transparent
            lblParcelasTotal.ForeColor = Color.Black
            fraParcelasTotal.BackColor = Color.Transparent
        End If
        ' The labels are written after the colour test, so the check runs on the raw Single values
        ' and not on the formatted text.
        lblPremioTotal.Text = Format(wn_premio, "n2")
        lblParcelasTotal.Text = Format(wn_parcelas, "n2")
        '
        If stFinanceiro.restituicao = True Then
            ' On a refund both totals are shown as negative. A leading minus already present is
            ' kept, and the text "0,00" is not prefixed, so this zero test only matches where "n2"
            ' formats with a comma decimal separator.
            If Mid(lblPremioTotal.Text, 1, 1) <> "-" Then
                If lblPremioTotal.Text <> "0,00" Then
                    lblPremioTotal.Text = "-" & lblPremioTotal.Text
                End If
            End If
            If Mid(lblParcelasTotal.Text, 1, 1) <> "-" Then
                If lblParcelasTotal.Text <> "0,00" Then
                    lblParcelasTotal.Text = "-" & lblParcelasTotal.Text
                End If
            End If
        End If

        '
        Return True
    End Function
    ''' <summary>
    ''' Both the discount and the commission fields recompute the worked percentage when they lose
    ''' focus, so the order in which the user fills them does not matter.
    ''' </summary>
    Private Sub calDesconto_LostFocus(sender As Object, e As EventArgs) Handles calDesconto.LostFocus
        comissao_com_desconto()
    End Sub
    Private Sub calComissao_LostFocus(sender As Object, e As EventArgs) Handles calComissao.LostFocus
        comissao_com_desconto()
    End Sub
    ''' <summary>
    ''' Derives the worked commission percentage (calTrabalhada) from the commission and the
    ''' discount. It uses one of two rules, depending on whether com_calculocabec has a row. A
    ''' discount that is not below the commission, or any value at or above 100, leaves the final
    ''' percentage at 0, so calTrabalhada becomes 0. Always returns True.
    ''' </summary>
    Public Function comissao_com_desconto() As Boolean
        Dim wn_percomissao As Single
        Dim wn_per_final As Single
        Dim wn_val_final As Single
        wn_per_final = 0
        wn_percomissao = calComissao.Value
        ' With a calculation header, the header's tipodesconto column decides between a discount
        ' in percentage points and a proportional discount.
        If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculocabec").Rows.Count <> 0 Then
            If calDesconto.Value <> 0 Then
                If wn_percomissao <> 0 Then
                    If calDesconto.Value < wn_percomissao And calDesconto.Value < 100 And wn_percomissao < 100 Then
                        If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculocabec").Rows(0)("tipodesconto") = "P" Then
                            ' Percentage-point discount: commission 20 with discount 5 gives 15.
                            wn_per_final = wn_percomissao - calDesconto.Value
                        Else
                            '**EXEMPLO COMISSAO 38% DESCONTO UM VALOR R$ 2,00
                            'R$ 2,00 é 38% da comissão = 38 - 2 / 62 / 100 = 2,58%
                            Dim wn_valor As Single
                            Dim wn_perdesc As Single
                            ' Proportional rule traced through the code: commission 20 and
                            ' discount 5 give (20 - 5) / (95 / 100) = 15.789, stored as 15.79.
                            wn_valor = wn_percomissao - CalDesconto.Value
                            wn_perdesc = 100 - CalDesconto.Value
                            wn_per_final = wn_valor / (wn_perdesc / 100)   '2,58 %
                        End If
                    End If
                End If
                ' A zero or negative result, including the rejected cases above, clears the worked
                ' percentage instead of keeping a stale value.
                If wn_per_final > 0 Then
                    calTrabalhada.Value = Math.Round(wn_per_final, 2)
                Else
                    calTrabalhada.Value = 0
                End If
            Else
                ' With no discount, the commission is copied through unchanged; a zero commission
                ' leaves calTrabalhada as it was, so a value typed there directly survives.
                If wn_percomissao <> 0 Then
                    calTrabalhada.Value = wn_percomissao  'QUANADO ENTRA COMISS{AO DIGITADA DIORETAMENTE NO % TRABALHADA
                End If
            End If
        Else 'frmTabelaComissao
            ' Without a calculation header, the discount is always subtracted in points, using the
            ' same acceptance limits as above.
            If calDesconto.Value <> 0 Then
                Dim wn_desconto As Single
                wn_desconto = 0
                If wn_percomissao <> 0 Then
                    If calDesconto.Value < wn_percomissao And calDesconto.Value < 100 And wn_percomissao < 100 Then
                        wn_desconto = wn_percomissao - calDesconto.Value
                    End If
                End If
                If wn_desconto > 0 Then
                    calTrabalhada.Value = Math.Round(wn_desconto, 2)
                Else
                    calTrabalhada.Value = 0
                End If
            Else
                If wn_percomissao <> 0 Then
                    calTrabalhada.Value = wn_percomissao  'QUANADO ENTRA COMISS{AO DIGITADA DIORETAMENTE NO % TRABALHADA
                End If
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Each of the three premium parts feeds the IOF base, so changing any of them recomputes IOF.
    ''' </summary>
    Private Sub calPremioLiquido_EditValueChanged(sender As Object, e As EventArgs) Handles calPremioLiquido.EditValueChanged
        calcula_iof()
    End Sub
    Private Sub CalCustoApolice_EditValueChanged(sender As Object, e As EventArgs) Handles CalCustoApolice.EditValueChanged
        calcula_iof()
    End Sub
    Private Sub calAdicional_EditValueChanged(sender As Object, e As EventArgs) Handles calAdicional.EditValueChanged
        calcula_iof()
    End Sub

    ''' <summary>
    ''' Recomputes IOF as the wn_iofpadrao percentage of net premium plus policy cost plus
    ''' additional. For example, 1000 + 50 + 20 at 7 gives 74.90. It does nothing while wl_alteraiof
    ''' is False, which lets an IOF value entered by hand stand.
    ''' </summary>
    Public Function calcula_iof() As Boolean
        If wl_alteraiof = False Then
            Return True
        End If
        calIOF.Value = Math.Round(((calPremioLiquido.Value + CalCustoApolice.Value + calAdicional.Value) * wn_iofpadrao / 100), 2)
        Return True
    End Function
    ''' <summary>
    ''' Rebuilds the commission installments and then the commission split. It returns the result of
    ''' the chosen installment builder; the split step does not change that result.
    ''' </summary>
    Public Function calcula_comissao_total()
        Dim wn_coberturas As Single
        Dim wn_fluxoesgotamento As String
        Dim wn_percent As Single
        Dim wl_achou As Boolean
        Dim n As Integer
        Dim wn_parcelasitem As Integer
        wn_parcelasitem = 0
        wn_percent = 0
        wl_achou = True
        wn_fluxoesgotamento = "F" 'DEFAUT FLUXO
        ' com_parcelas is emptied first because the builders write to Rows(n) by position starting
        ' at 0; leftover rows would shift every index.
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows.Count <> 0 And stFinanceiro.restituicao = False Then
            ' Takes the first item whose client installment count equals the form's count. If none
            ' matches, row 0 is used with the default flow type "F".
            For n = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows.Count - 1
                With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows(n)
                    If .Item("qtdpcliente") = spinQtdParcelas.Value Then
                        wn_parcelasitem = n
                        wn_fluxoesgotamento = .Item("tipofluxo")
                        Exit For
                    End If
                End With
            Next
            If wn_fluxoesgotamento = "F" Then
                wl_achou = calculo_comissao_fluxo(wn_parcelasitem)
            Else
                wl_achou = calculo_comissao_esgotamento(wn_parcelasitem)
            End If
        Else
            wl_achou = calculo_comissao_livre()
        End If

        'CALCULO DO RATEIO APRESENTADO PELO PRODUTOR. SO TEM SEMENTE CADASTRADO A CORRETORA
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            Dim wn_perrateio As Single
            Dim wn_produtorimperial As Integer
            Dim wl_produtorimperial As Boolean

            ' Reads the producer's commission rate, the producer code belonging to broker 1, and
            ' whether the producer's rateiopl flag is set, all from the produtores table.
            wn_perrateio = find_dataset_dec(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "comissao", stProposta.cod_produtor) 'PEGA A COMISSAO DO PRODUTOR
            wn_produtorimperial = find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "corretora", "codprod", 1) 'PEGA O PRODUTOR DA CORRETORA 1
            wl_produtorimperial = find_dataset_boolean(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "rateiopl", stProposta.cod_produtor) 'PEGA SE O PRODUTOR TEM RATEIO
            '
            Dim wn_perproducao As Single
            '
            '***** regra para calcula o percentual do rateio caso o rateio seja feito conforme a participação percentual na comissao *****
            wn_perproducao = calTrabalhada.Value
            ' When rateiopl is set, the producer's rate is turned into a share of the worked
            ' percentage. For example, a producer rate of 15 against a worked 20 gives 100 * 15 /
            ' 20 = 75, so the broker keeps 25.
            If wl_produtorimperial = True Then  'TEMOS QUE TIRAR O PERCENTUAL DA CORRETORA DA COMISSAO DO PRODUTOR
                If wn_perproducao > 0 Then
                    wn_perrateio = 100 * wn_perrateio / wn_perproducao
                    wn_perrateio = Math.Round(wn_perrateio, 2)
                End If
            End If
            '
            Dim proditem As System.Data.DataRow
            Dim wl_producao, wl_imperial As Boolean
            wl_producao = False
            wl_imperial = False
            ' A producer that itself belongs to broker 1 takes the whole commission.
            For Each proditem In frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows
                If proditem("corretora") = 1 And proditem("codprod") = stProposta.cod_produtor Then
                    wl_imperial = True
                    Exit For
                End If
            Next
            '
            If wl_imperial = False Then
                ' Any other producer takes the whole commission only when its computed share is
                ' exactly 100.
                For Each proditem In frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows
                    If proditem("codprod") = stProposta.cod_produtor Then
                        If wn_perrateio = 100 Then
                            wl_producao = True
                            Exit For
                        End If
                    End If
                Next
            End If
            '
            If wl_imperial = True Or wl_producao = True Then
                ' Single-row split: all of wn_valcomissao goes to the proposal's producer.
                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(0)("cod_produtor") = stProposta.cod_produtor
                DsFinanceiroSeguro.com_rateio.Rows(0)("rateio") = 100
                DsFinanceiroSeguro.com_rateio.Rows(0)("vlprevisto") = wn_valcomissao
            Else
                Dim wn_periopercentual As Single
                wn_periopercentual = 0
                ' Two-row split: the broker gets 100 minus the producer's share and the producer
                ' gets the share, each amount rounded separately, so the two may differ from the
                ' total by a cent.
                wn_periopercentual = 100 - wn_perrateio
                wn_periopercentual = Math.Round(wn_periopercentual, 2)
                '
                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(0)("cod_produtor") = wn_produtorimperial ' CORRETORA
                DsFinanceiroSeguro.com_rateio.Rows(0)("rateio") = wn_periopercentual
                DsFinanceiroSeguro.com_rateio.Rows(0)("vlprevisto") = Math.Round((wn_valcomissao * wn_periopercentual / 100), 2)
                'PRODUTOR
                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(1)("cod_produtor") = stProposta.cod_produtor
                DsFinanceiroSeguro.com_rateio.Rows(1)("rateio") = wn_perrateio
                DsFinanceiroSeguro.com_rateio.Rows(1)("vlprevisto") = Math.Round((wn_valcomissao * wn_perrateio / 100), 2)
            End If
        Else
            For n = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
                With DsFinanceiroSeguro.com_rateio.Rows(n)
                    ' Existing split rows get their amount from their stored percentage;
                    ' AcceptChanges then marks these recalculated rows as unchanged.
                    .Item("vlprevisto") = Math.Round((wn_valcomissao * .Item("rateio")) / 100, 2)
                End With
            Next
            DsFinanceiroSeguro.com_rateio.AcceptChanges()
        End If
        Return wl_achou
    End Function
    ''' <summary>
    ''' Flow commission: computes the total commission for the chosen item and spreads it over the
    ''' item's commission installment count, either evenly or through per-installment coefficients.
    ''' It stores the total in wn_valcomissao for the split step.
    ''' </summary>
    Public Function calculo_comissao_fluxo(ByVal wn_linhaitem As Integer) As Boolean
        'CALCULO DA COMISSAO PARA O FLUXO
        Dim wn_vlparcela As Single
        wn_valcomissao = 0
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows(wn_linhaitem)
            spinQtdParcelasComissao.Value = .Item("qtdpcomissao")
            ' pagaadicional "N" bases the commission on the net premium only; otherwise the
            ' additional is added to the base.
            If .Item("pagaadicional") = "N" Then
                wn_valcomissao = ((calPremioLiquido.Value * calTrabalhada.Value) / 100)
            Else
                wn_valcomissao = (((calPremioLiquido.Value) + calAdicional.Value) * calTrabalhada.Value) / 100
            End If
        End With
        ' Tax is taken off only when it is below 100. For example, a commission of 100 with tax 10
        ' becomes 90.
        If calImposto.Value < 100 Then
            wn_valcomissao = wn_valcomissao * (1 - (calImposto.Value / 100))
        End If
        wn_valcomissao = Math.Round(wn_valcomissao, 2)
        ' With ca_primeira "N", all installments are treated alike; for example, 90 over 3
        ' commission installments gives 30.00 each.
        If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculocabec").Rows(0)("ca_primeira") = "N" Then '-----------------------------------------------------N
            wn_vlparcela = Math.Round(wn_valcomissao / spinQtdParcelasComissao.Value, 2)
            Dim wn_paginicial, wn_pagfinal, n As Decimal, wn_pagatual As Integer
            wn_paginicial = 0
            wn_pagfinal = spinQtdParcelasComissao.Value - 1
            For n = wn_paginicial To wn_pagfinal
                DsFinanceiroSeguro.com_parcelas.Rows.Add()
                DsFinanceiroSeguro.com_parcelas.Rows(n)("nparcela") = n + 1 'ANYTIG 1
                ' Installment n is due n months after the expected date, so the first one falls on
                ' dtPrevista itself.
                DsFinanceiroSeguro.com_parcelas.Rows(n)("dtprevista") = dtPrevista.DateTime.AddMonths(n)

                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows(wn_linhaitem)("divisaosimples") = "S" Then
                    DsFinanceiroSeguro.com_parcelas.Rows(n)("vlprevisto") = wn_vlparcela 'DIFERENCA N = SOMA MAIS UM NA FRENTE
                Else
                    ' Non-simple division multiplies the total by the percentage that
                    ' com_calculoitemdif sets for this installment number.
                    DsFinanceiroSeguro.com_parcelas.Rows(n)("vlprevisto") = Math.Round(wn_valcomissao * retorna_coeficiente_diferenciado(wn_linhaitem, (n + 1)), 2)
                End If
                DsFinanceiroSeguro.com_parcelas.Rows(n)("cod_status") = 1
            Next
        Else '-------------------------------------------------------------------------------------S 
            ' With ca_primeira "S", the first commission installment comes from the first premium
            ' installment with IOF and policy cost removed, and the remaining commission is split
            ' evenly over the other installments.
            Dim wn_totalpremiocomise As Single
            'QUANDO O PRODUTO TEM A POLICY FEE, A COMISSAO DO PRÊMIO MENOS O VALOR DA POLICY FEE COM A PORCENTAGEM DA PRODUCAO
            'TEM QUE SER SUBTRAIDA DA PRIMEIRA PARCELA PARA PODER CHEGAR NO RESULTADO ESPERADO.
            wn_totalpremiocomise = Math.Round(calPremioLiquido.Value + CalCustoApolice.Value + calAdicional.Value + calIOF.Value, 2)
            If VariaveisPublicas.stRegiao.codigo = 2 Then
                wn_totalpremiocomise = wn_totalpremiocomise + calFGA.Value
            End If

            wn_vlparcela = Math.Round(wn_totalpremiocomise / spinQtdParcelas.Value, 2)
            '
            'CALCULA O VALOR DA COMISSAO DA COMISSAO DA CUSTO DE APOLICE+IOF
            Dim wn_valcomissaoapo As Single
            ' Worked example: a total of 1000 over 4 client installments gives 250. With IOF 7,
            ' 250 / 1.07 = 233.64; minus policy cost 50 gives 183.64; at a worked 20% that is
            ' 36.73 before tax.
            wn_valcomissaoapo = ((wn_vlparcela / (1 + wn_iofpadrao / 100)) - CalCustoApolice.Value) * calTrabalhada.Value / 100
            wn_valcomissaoapo = wn_valcomissaoapo * (1 - (calImposto.Value / 100))
            wn_valcomissaoapo = Math.Round(wn_valcomissaoapo, 2)
            Dim wn_valcomissaoDiv As Single
            ' With a single commission installment, nothing is left to divide, and the first
            ' installment carries only the amount above.
            If spinQtdParcelasComissao.Value > 1 Then
                wn_valcomissaoDiv = (wn_valcomissao - wn_valcomissaoapo) / (spinQtdParcelasComissao.Value - 1)
                wn_valcomissaoDiv = Math.Round(wn_valcomissaoDiv, 2)
            Else
                wn_valcomissaoDiv = 0
            End If

            Dim wn_paginicial, wn_pagfinal As Decimal, n As Decimal, wn_pagatual As Integer
            wn_paginicial = 0
            wn_pagfinal = spinQtdParcelasComissao.Value - 1
            For n = wn_paginicial To wn_pagfinal
                DsFinanceiroSeguro.com_parcelas.Rows.Add()
                DsFinanceiroSeguro.com_parcelas.Rows(n)("nparcela") = n + 1 'ANTES ESTAVA N , HOJE CORRIGIDO EM (21/07/207)
                DsFinanceiroSeguro.com_parcelas.Rows(n)("dtprevista") = dtPrevista.DateTime.AddMonths(n)

                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows(wn_linhaitem)("divisaosimples") = "S" Then
                    If n = 0 Then
                        DsFinanceiroSeguro.com_parcelas.Rows(n)("vlprevisto") = wn_valcomissaoapo 'DIFERENCA N = SOMA MAIS UM NA FRENTE
                    Else
                        DsFinanceiroSeguro.com_parcelas.Rows(n)("vlprevisto") = wn_valcomissaoDiv
                    End If
                Else
                    DsFinanceiroSeguro.com_parcelas.Rows(n)("vlprevisto") = Math.Round(wn_valcomissao * retorna_coeficiente_diferenciado(wn_linhaitem, (n + 1)), 2)
                End If

                DsFinanceiroSeguro.com_parcelas.Rows(n)("cod_status") = 1
            Next
        End If
        '
        Return True
    End Function
    ''' <summary>
    ''' Exhaustion commission: each client installment uses up commission equal to its own amount,
    ''' less its share of policy cost and IOF (and optionally the additional), scaled by the item's
    ''' parcelaliquida percentage, until the gross commission runs out. The loop runs over client
    ''' installments, not commission installments. Tax is applied to each recorded amount, and
    ''' wn_valcomissao holds the taxed total for the split step.
    ''' </summary>
    Public Function calculo_comissao_esgotamento(ByVal wn_linhaitem As Integer) As Boolean
        Dim wn_vlcalcomissao, wn_valpremio As Single
        Dim wn_percparcela As Single
        Dim wn_comissaoparcela As Single
        Dim wn_valparcela As Single
        Dim wn_valCustoApolice, wn_valiof, wn_valadica As Single
        Dim wn_premioliquidovalor As Single
        Dim wn_totalpremiocomise As Single
        '
        Dim wn_totcustoapolice, wn_totiof, wn_totadicional As Single

        wn_valcomissao = 0
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows(wn_linhaitem)
            spinQtdParcelasComissao.Value = .Item("qtdpcomissao")
            If .Item("pagaadicional") = "N" Then
                wn_valcomissao = ((calPremioLiquido.Value * calTrabalhada.Value) / 100)
            Else
                wn_valcomissao = (((calPremioLiquido.Value) + calAdicional.Value) * calTrabalhada.Value) / 100
            End If
        End With

        ' wn_vlcalcomissao keeps the gross commission before tax; it is the balance that the
        ' installments draw down.
        wn_vlcalcomissao = Math.Round(wn_valcomissao, 2)
        If calImposto.Value < 100 Then
            wn_valcomissao = wn_valcomissao * (1 - (calImposto.Value / 100))
        End If
        wn_valcomissao = Math.Round(wn_valcomissao, 2)

        wn_valCustoApolice = 0
        wn_valiof = 0
        wn_valadica = 0
        wn_comissaoparcela = 0
        wn_percparcela = 0
        wn_valparcela = 0

        wn_totcustoapolice = 0
        wn_totiof = 0
        wn_totadicional = 0
        wn_totalpremiocomise = Math.Round(calPremioLiquido.Value + CalCustoApolice.Value + calAdicional.Value + calIOF.Value, 2)
        If VariaveisPublicas.stRegiao.codigo = 2 Then
            wn_totalpremiocomise = wn_totalpremiocomise + calFGA.Value
        End If

        wn_premioliquidovalor = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows(wn_linhaitem)("parcelaliquida") '26/03/2014

        ' With pliquidadif "S", the installment used for proportions is the average of the total
        ' premium; with "N", the entered first or second installment value is used instead, per
        ' position.
        If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculocabec").Rows(0)("pliquidadif") = "S" Then
            wn_valparcela = wn_totalpremiocomise / spinQtdParcelas.Value
        End If

        Dim wn_npar As Decimal
        For wn_npar = 0 To spinQtdParcelas.Value - 1

            ' Once the balance drops below 0.10, later installments get no row at all, so
            ' com_parcelas can end up with fewer rows than there are client installments.
            If wn_vlcalcomissao >= 0.1 Then
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculocabec").Rows(0)("pliquidadif") = "N" Then
                    If wn_npar = 0 Then
                        wn_valparcela = calValor1.Value
                    Else
                        If optSegunda.EditValue = 2 Then
                            wn_valparcela = calValor2.Value
                        Else
                            wn_valparcela = calValor1.Value
                        End If
                    End If
                End If
                '
                'CALCULO PREMIO DO SEGURO = (VALOR PREMIO PARCELADO * 100) / VALOR DO PREMIO LIQUIDO
                wn_percparcela = (wn_valparcela * 100) / wn_totalpremiocomise
                wn_valCustoApolice = calCustoApolice.Value * wn_percparcela / 100
                wn_valiof = calIOF.Value * wn_percparcela / 100
                wn_valadica = calAdicional.Value * wn_percparcela / 100
                '
                wn_comissaoparcela = (valor_da_parcela(wn_npar + 1) - (wn_valCustoApolice + wn_valiof))
                wn_valCustoApolice = Math.Round(wn_valCustoApolice, 2)
                wn_valiof = Math.Round(wn_valiof, 2)
                wn_valadica = Math.Round(wn_valadica, 2)

                ' esgotamentodif "N" leaves the additional inside the commissionable part; any
                ' other value removes its proportional share as well.
                If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculocabec").Rows(0)("esgotamentodif") = "N" Then
                    'NÃO DESCONTA A ADICIONAL
                    wn_comissaoparcela = (valor_da_parcela(wn_npar + 1) - (wn_valCustoApolice + wn_valiof))
                Else
                    'DESCONTA A ADICIONAL
                    wn_comissaoparcela = (valor_da_parcela(wn_npar + 1) - (wn_valCustoApolice + wn_valiof + wn_valadica))
                End If
                '09/11/2013 Inclusão de diferenciação % de comissão para parcelas diferentes
                wn_comissaoparcela = (wn_comissaoparcela * wn_premioliquidovalor) / 100

                DsFinanceiroSeguro.com_parcelas.Rows.Add()
                DsFinanceiroSeguro.com_parcelas.Rows(wn_npar)("nparcela") = wn_npar + 1 'ANTES ESTAVA N E EU COLOQUEI WN_NPAR + 1
                DsFinanceiroSeguro.com_parcelas.Rows(wn_npar)("dtprevista") = dtPrevista.DateTime.AddMonths(wn_npar)
                ' Worked example: a balance of 100 with parcelaliquida 20 and installments of 250
                ' carrying 30 in policy cost and IOF gives 44 per installment. The rows are then
                ' 44, 44, and finally the remaining 12, after which the balance is 0 and no
                ' further rows are added.
                If wn_comissaoparcela < wn_vlcalcomissao Then
                    wn_valpremio = wn_comissaoparcela
                    ' Tax is applied only when the tax field holds a value below 100; the untaxed
                    ' amount is what is subtracted from the balance.
                    If calImposto.EditValue <> Nothing Then
                        If calImposto.Value < 100 Then
                            wn_valpremio = wn_valpremio * (1 - (calImposto.Value / 100))
                        End If
                    End If
                    DsFinanceiroSeguro.com_parcelas.Rows(wn_npar)("vlprevisto") = wn_valpremio
                    wn_vlcalcomissao = wn_vlcalcomissao - wn_comissaoparcela
                Else
                    wn_valpremio = wn_vlcalcomissao
                    If calImposto.EditValue <> Nothing Then
                        If calImposto.Value < 100 Then
                            wn_valpremio = wn_valpremio * (1 - (calImposto.Value / 100))
                        End If
                    End If
                    DsFinanceiroSeguro.com_parcelas.Rows(wn_npar)("vlprevisto") = wn_valpremio
                    wn_vlcalcomissao = 0
                End If
                DsFinanceiroSeguro.com_parcelas.Rows(wn_npar)("cod_status") = 1
            End If
        Next wn_npar
        '
        Return True
    End Function
    ''' <summary>
    ''' Returns the client installment amount for a 1-based position. Installment 1 is always
    ''' calValor1; later ones use calValor2 only when optSegunda is 2.
    ''' </summary>
    Function valor_da_parcela(ByVal wn_parcela As Integer) As Single
        Dim wn_valparcela As Single
        wn_valparcela = 0
        If wn_parcela = 1 Then
            wn_valparcela = calValor1.Value
        Else
            If optSegunda.EditValue = 2 Then
                wn_valparcela = calValor2.Value
            Else
                wn_valparcela = calValor1.Value
            End If
        End If
        Return wn_valparcela
    End Function
    ''' <summary>
    ''' Free commission: it asks whether to include the additional only when the additional is
    ''' nonzero, then splits the taxed commission evenly over the commission installment count. For
    ''' example, 100 over 3 gives 33.33 each, and the remaining cent is not redistributed.
    ''' </summary>
    Public Function calculo_comissao_livre() As Boolean 'CALCULO A COMISSAO LIVRE
        Dim wn_valparcela As Single
        Dim wn_n As Decimal
        Dim wn_calcadicional As Boolean
        Dim wn_ajustevalor As Single
        wn_ajustevalor = 0
        wn_calcadicional = True
        If calAdicional.Value <> 0 Then
            If Rotinas.confirma("Adicional", "Calcula comissão sobre Adicional de Fracionamento ?", True) Then
                wn_calcadicional = True
            Else
                wn_calcadicional = False
            End If
        End If
        wn_valcomissao = 0
        If wn_calcadicional = True Then
            wn_valcomissao = ((calPremioLiquido.Value + calAdicional.Value) * calTrabalhada.Value) / 100
        Else
            wn_valcomissao = ((calPremioLiquido.Value * calTrabalhada.Value) / 100)
        End If

        ' Unlike the other builders, tax here is applied only when it lies strictly between 0 and
        ' 100.
        If calImposto.Value < 100 And calImposto.Value > 0 Then
            wn_valcomissao = wn_valcomissao * (1 - (calImposto.Value / 100))
        End If

        wn_valcomissao = Math.Round(wn_valcomissao, 2)
        wn_valparcela = Math.Round(wn_valcomissao / spinQtdParcelasComissao.Value, 2)

        For wn_n = 0 To (spinQtdParcelasComissao.Value - 1)
            DsFinanceiroSeguro.com_parcelas.Rows.Add() 'PASSA A VALOR PARCELA A N + 1
            DsFinanceiroSeguro.com_parcelas.Rows(wn_n)("nparcela") = wn_n + 1
            DsFinanceiroSeguro.com_parcelas.Rows(wn_n)("dtprevista") = dtPrevista.DateTime.AddMonths(wn_n)
            DsFinanceiroSeguro.com_parcelas.Rows(wn_n)("vlprevisto") = wn_valparcela
            DsFinanceiroSeguro.com_parcelas.Rows(wn_n)("cod_status") = 1
        Next
        Return True
    End Function
    ''' <summary>
    ''' Looks up the percentage for a given 1-based installment of a calculation item in
    ''' com_calculoitemdif and returns it as a fraction rounded to two places. For example, 33.333
    ''' becomes 0.33. When no row matches, it returns 0, which makes that installment's amount zero.
    ''' </summary>
    Public Function retorna_coeficiente_diferenciado(ByVal wn_linhaitem As Integer, ByVal wn_parcela As Integer) As Single
        '
        Dim wn_difper As Single
        Dim wn_cod As Integer
        Dim n As Integer
        wn_difper = 0
        ' Rows are matched through the item's codigo column and not its position, so the caller's
        ' row index is first turned into the item code.
        wn_cod = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows(wn_linhaitem)("codigo")
        For n = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitemdif").Rows.Count - 1
            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitemdif").Rows(n)
                If .Item("cod_item") = wn_cod And .Item("parcela") = wn_parcela Then
                    wn_difper = Math.Round(.Item("percentual") / 100, 2)
                    Exit For
                End If
            End With
        Next
        Return wn_difper
    End Function
End Class
