' Edits how a proposal's commission is split among producers and saves the proposal's whole
' financial record through a web service. Editing a percentage or an amount in GridView5
' rebalances the other producers in com_rateio so the split stays at 100%, then recomputes each
' producer's amount from wn_valcomissao. Saving first runs consiste_campos, then builds a DataSet
' of new tables from the form's controls and copies of com_parcelas and com_rateio, negating
' values when stFinanceiro.restituicao is set. It sends the DataSet by one of two service routes
' and, on success, updates the parent form's data and closes.
Partial Public Class frmFinanceiroSeguroPL
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridView5_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView5.CellValueChanged
        Dim opcao As Integer = 0

        ' The branch is chosen by the column's visible position, so reordering or hiding grid
        ' columns changes which value is treated as the percentage (1) or the amount (2).
        Select Case GridView5.FocusedColumn.VisibleIndex
            Case 1
                With DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5))
                    ' Clamps the typed percentage to 0..100 before rebalancing, so the remainder
                    ' given to other rows in atualiza_rateio never starts from a value outside
                    ' that range.
                    If .Item("rateio") < 0 Then
                        .Item("rateio") = 0
                    End If
                    If .Item("rateio") > 100 Then
                        .Item("rateio") = 100
                    End If
                    atualiza_rateio()
                End With

            Case 2
                Dim vlprevisto = CType(DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Item("vlprevisto"), Single)
                ' An amount above the total commission is cut back to wn_valcomissao, which yields
                ' a 100% share.
                If vlprevisto > wn_valcomissao Then
                    mensagem("Atenção!", "Valor da comissão para o produtor não pode ser maior que o valor total de comissão.")
                    vlprevisto = wn_valcomissao
                End If

                Dim rateio As Single
                ' Guards the division. With no commission, every amount maps to 0% rather than
                ' failing.
                If wn_valcomissao = 0 Then
                    rateio = 0
                Else
                    ' Converts the amount into a share of the total. For example, 50 out of a
                    ' commission of 200 gives (50*100)/200 = 25%.
                    rateio = (vlprevisto * 100) / wn_valcomissao
                End If
                With DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5))
                    .Item("rateio") = rateio
                    .Item("vlprevisto") = vlprevisto
                End With
                ' atualiza_valor_rateio later rewrites vlprevisto from the percentage, so the
                ' stored amount becomes the 2-decimal figure derived from it. For example, 25% of
                ' 200 gives 50.00.
                atualiza_rateio()
        End Select
    End Sub

    Public Function atualiza_rateio()

        ' Commits the pending grid edit into the row before the percentages are read, then marks
        ' the rows unchanged.
        ComrateioBindingSource.EndEdit()
        DsFinanceiroSeguro.com_rateio.AcceptChanges()

        Dim j As Integer
        Dim novopercentual As Single = 0

        Dim qt = DsFinanceiroSeguro.com_rateio.Rows.Count
        ' With exactly two producers, the row that was not edited gets the complement. For
        ' example, setting row 0 to 30 makes row 1 equal to 70.
        If qt = 2 Then
            novopercentual = 100 - DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Item("rateio")
            Select Case wn_linhadev(GridView5)
                Case 0
                    DsFinanceiroSeguro.com_rateio.Rows(1).Item("rateio") = novopercentual
                Case 1
                    DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = novopercentual
            End Select
        ElseIf qt > 2 Then
            novopercentual = 0
            For j = 1 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
                novopercentual = novopercentual + DsFinanceiroSeguro.com_rateio.Rows(j).Item("rateio")
            Next
            novopercentual = 100 - novopercentual
            DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = novopercentual
        End If
        ' With a single row, neither branch runs and only the amounts are recomputed. The function
        ' returns True on every path.
        atualiza_valor_rateio()


        Return True
    End Function
    Public Function atualiza_valor_rateio()
        ' With no producers there is nothing to recompute, and False is returned. This is the only
        ' non-True result.
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            Return False
        End If

        Dim j As Integer
        Dim totalprevisto As Single = 0
        Dim previsto As Single
        Dim acumulado As Single = 0

        For j = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
            With DsFinanceiroSeguro.com_rateio.Rows(j)
                ' Each producer's amount is rounded to cents on its own. For example, a commission
                ' of 200 at 33.33% gives 66.66.
                previsto = Math.Round(wn_valcomissao * .Item("rateio") / 100, 2)
                .Item("vlprevisto") = previsto
                totalprevisto = totalprevisto + previsto
            End With
        Next

        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The name is stored before ShowDialog, which blocks until the dialog closes, so anything
        ' the dialog reads from stFinanceiro.nomeform already holds this form's name.
        stFinanceiro.nomeform = Me.Name
        frmSelecionarProdutor.ShowDialog()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not linha_valida(GridView5) Then
            Exit Sub
        End If

        If Not confirma("Excluir", "Pode excluir o produtor do rateio ?", True) Then
            Exit Sub
        End If

        ' AcceptChanges right after Delete removes the row from Rows. Without it, the deleted row
        ' would stay in the collection, and reading its items in the code below would throw.
        DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Delete()
        DsFinanceiroSeguro.com_rateio.AcceptChanges()

        ' A lone remaining producer takes 100% and the full commission directly. With two or more
        ' remaining, shares are rebalanced. With zero remaining, atualiza_rateio changes nothing.
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 1 Then
            With DsFinanceiroSeguro.com_rateio.Rows(0)
                .Item("rateio") = 100
                .Item("vlprevisto") = wn_valcomissao
            End With
        Else
            atualiza_rateio()
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' The dialog is refused with fewer than two producers.
        If DsFinanceiroSeguro.com_rateio.Rows.Count < 2 Then
            mensagem("Atenção!", "Para usar esta opção, deve haver pelo menos 2 produtores no rateio.")
            Exit Sub
        End If

        stFinanceiro.nomeform = Me.Name
        frmRateioComissaoTrabalhada.ShowDialog()

    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        If Not consiste_campos() Then
            Exit Sub
        End If

        ' A red background on fraPremioTotal is treated as the signal that the installments and
        ' the premium sum differ, and saving then needs an explicit override.
        If Me.fraPremioTotal.BackColor = Color.Red Then
            If Not confirma("Diferença de Valores", "O valor total de parcelas do cliente não correspondente ao valor da somatória dos prêmios." + vbCrLf + vbCrLf + "Deseja salvar mesmo assim ?", True) Then
                Exit Sub
            End If
        Else
            If Not confirma("Salvar", "Pode salvar financeiro da proposta ?", True) Then
                Exit Sub
            End If
        End If

        ' The sign multiplies the monetary fields sent for a restitution. Only some of them are
        ' negated: the policy cost, additional, IOF, FGA and tax stay positive.
        Dim sinal As Integer = 1
        If stFinanceiro.restituicao Then
            sinal = -1
        End If

        Dim L As Integer = 0
        Dim I As Integer = 0
        Dim pl = Convert.ToSingle(calPremioLiquido.Value)

        ' The calculation base starts as the net premium. It can only grow for a non-restitution
        ' save with calculation items.
        If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows.Count <> 0 And stFinanceiro.restituicao = False Then
            ' Looks for the item whose qtdpcliente equals the chosen installment count. If none
            ' matches, L stays 0 and row 0's pagaadicional flag decides.
            For I = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows.Count - 1
                With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows(I)
                    If .Item("qtdpcliente") = Me.spinQtdParcelas.Value Then
                        L = I
                        Exit For
                    End If
                End With
            Next

            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_calculoitem").Rows(L)
                ' When the matched item has pagaadicional = "S", the additional is added to the
                ' base. For example, a premium of 1000 plus an additional of 50 gives pl = 1050.
                If .Item("pagaadicional") = "S" Then
                    pl = calPremioLiquido.Value + calAdicional.Value
                End If
            End With
        End If

        pl = Math.Round(pl, 2)


        Dim ds As New DataSet

        '********************************TABELA DE CABEÇALHO DE COMISSÃO PL********************************'
        Dim com_cabec As New DataTable("ComCabec")
        With com_cabec
            .Columns.Add("cod_proposta", GetType(Integer))
            .Columns.Add("cod_tipolanca", GetType(Integer))
            .Columns.Add("cod_dc", GetType(Integer))
            .Columns.Add("qtd_comissao", GetType(Integer))
            .Columns.Add("qtd_parcelas", GetType(Integer))
            .Columns.Add("dtproducao", GetType(Date))
            .Columns.Add("premioliquido", GetType(Single))
            .Columns.Add("custoapolice", GetType(Single))
            .Columns.Add("adicional", GetType(Single))
            .Columns.Add("iof", GetType(Single))
            .Columns.Add("fga", GetType(Single))
            .Columns.Add("impostoretido", GetType(Single))
            .Columns.Add("parcelacalculo", GetType(Single))
            .Columns.Add("comissaobruta", GetType(Single))
            .Columns.Add("desconto", GetType(Single))
            .Columns.Add("comissaotrab", GetType(Single))
            .Columns.Add("valorcomissao", GetType(Single))
            .Columns.Add("tipo_data", GetType(Integer))
            .Columns.Add("tipo_segunda", GetType(Integer))
            .Columns.Add("obs", GetType(String))
            .Rows.Add()
            With .Rows(0)
                .Item("cod_proposta") = stProposta.chave
                .Item("cod_tipolanca") = 1
                ' The debit/credit code is 2 for a restitution and 1 otherwise.
                .Item("cod_dc") = IIf(sinal = -1, 2, 1)
                .Item("qtd_comissao") = DsFinanceiroSeguro.com_parcelas.Rows.Count
                .Item("qtd_parcelas") = Me.spinQtdParcelas.Value
                .Item("dtproducao") = data12(Me.dtProducao.DateTime)
                .Item("premioliquido") = Me.calPremioLiquido.Value * sinal
                .Item("custoapolice") = Me.CalCustoApolice.Value
                .Item("adicional") = Me.calAdicional.Value
                .Item("iof") = Me.calIOF.Value
                ' FGA is sent only when stRegiao.codigo is 2. Every other region sends 0.
                If stRegiao.codigo = 2 Then
                    .Item("fga") = Me.calFGA.Value
                Else
                    .Item("fga") = 0
                End If

                .Item("impostoretido") = Me.calImposto.Value
                ' premioliquido above uses the bare net premium, while parcelacalculo carries pl,
                ' which may include the additional.
                .Item("parcelacalculo") = pl * sinal
                .Item("comissaobruta") = Me.calComissao.Value
                .Item("desconto") = Me.calDesconto.Value
                .Item("comissaotrab") = Me.calTrabalhada.Value

                ' The tax deduction applies for rates between 0 and 100 exclusive. For example, pl
                ' 1000, worked commission 10% and tax 5% give 1000*10/100*0.95 = 95.00.
                ' consiste_campos caps the tax at 99, so the else branch is reached only with a 0%
                ' tax.
                If Me.calImposto.Value < 100 And Me.calImposto.Value <> 0 Then
                    .Item("valorcomissao") = Math.Round(pl * sinal * Me.calTrabalhada.Value / 100 * (1 - Me.calImposto.Value / 100), 2)
                Else
                    .Item("valorcomissao") = Math.Round(pl * sinal * Me.calTrabalhada.Value / 100, 2)
                End If


                .Item("tipo_data") = Me.optVencimento.EditValue
                ' With one installment or fewer, tipo_segunda is forced to 1 regardless of
                ' optSegunda.
                .Item("tipo_segunda") = IIf(Me.spinQtdParcelas.Value <= 1, 1, Me.optSegunda.EditValue)
                .Item("obs") = Trim(Me.txtObs.Text)
            End With
        End With

        '********************************TABELA DE PARCELAS DO CLIENTE********************************'
        Dim com_parcelasc As New DataTable("SegParcelas")
        With com_parcelasc
            .Columns.Add("dtvencimento", GetType(Date))
            .Columns.Add("valor", GetType(Single))
            .Columns.Add("cod_formapagto", GetType(Integer))
            .Columns.Add("tipodado", GetType(String))
            .Columns.Add("cod_banco", GetType(Integer))
            .Columns.Add("agencia", GetType(String))
            .Columns.Add("conta", GetType(String))
            .Columns.Add("cod_pessoa", GetType(Integer))
            .Columns.Add("cpfcnpj", GetType(String))
            .Columns.Add("cod_bandeira", GetType(Integer))
            .Columns.Add("ncartao", GetType(String))
            .Columns.Add("validade", GetType(String))
            .Columns.Add("obscartao", GetType(String))

            .Rows.Add()
            With .Rows(0)
                .Item("dtvencimento") = data12(Me.dtVence1.DateTime)
                .Item("valor") = Me.calValor1.Value * sinal
                .Item("cod_formapagto") = Me.cmbForma1.EditValue
                ' The payment type is read from seg_formapag at the combo's ItemIndex, so the
                ' combo's list order must match that table's row order. An ItemIndex of -1 would
                ' fail here.
                .Item("tipodado") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(Me.cmbForma1.ItemIndex).Item("tipodado")

                ' "N" fills no extra columns, "B" fills the bank fields and "C" fills the card
                ' fields. Any other value leaves them all empty.
                Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(Me.cmbForma1.ItemIndex).Item("tipodado")
                    Case "N"
                    Case "B"
                        .Item("cod_banco") = Me.cmbBanco1.EditValue
                        .Item("agencia") = Trim(Me.txtAgencia1.Text)
                        .Item("conta") = Trim(Me.txtConta1.Text)
                        .Item("cod_pessoa") = Me.cmbPessoa1.EditValue
                        ' A cod_pessoa of 1 sends the CPF text. Any other value sends the CNPJ
                        ' text.
                        .Item("cpfcnpj") = IIf(Me.cmbPessoa1.EditValue = 1, Trim(Me.txtCPF1.Text), Trim(Me.txtCNPJ1.Text))
                    Case "C"
                        .Item("cod_bandeira") = Me.cmbBandeira1.EditValue
                        .Item("ncartao") = Trim(Me.txtNCartao1.Text)
                        .Item("validade") = Trim(Me.txtValidade1.Text)
                        .Item("obscartao") = Trim(Me.txtObs1.Text)
                End Select
            End With

            '********************************SE TIVER 2ª PARCELAMENTO*****************************************
            If Me.optSegunda.EditValue = 2 Then
                .Rows.Add()
                With .Rows(1)
                    .Item("dtvencimento") = data12(Me.dtVence2.DateTime)
                    .Item("valor") = Me.calValor2.Value * sinal
                    .Item("cod_formapagto") = Me.cmbForma2.EditValue
                    .Item("tipodado") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(Me.cmbForma2.ItemIndex).Item("tipodado")

                    Select Case frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag").Rows(Me.cmbForma2.ItemIndex).Item("tipodado")
                        Case "N"
                        Case "B"
                            .Item("cod_banco") = Me.cmbBanco2.EditValue
                            .Item("agencia") = Trim(Me.txtAgencia2.Text)
                            .Item("conta") = Trim(Me.txtConta2.Text)
                            .Item("cod_pessoa") = Me.cmbPessoa2.EditValue
                            .Item("cpfcnpj") = IIf(Me.cmbPessoa2.EditValue = 1, Trim(Me.txtCPF2.Text), Trim(Me.txtCNPJ2.Text))
                        Case "C"
                            .Item("cod_bandeira") = Me.cmbBandeira2.EditValue
                            .Item("ncartao") = Trim(Me.txtNCartao2.Text)
                            .Item("validade") = Trim(Me.txtValidade2.Text)
                            .Item("obscartao") = Trim(Me.txtObs2.Text)
                    End Select
                End With
            End If
        End With

        '********************************TABELA DE CONTAS DO CLIENTE********************************'
        Dim contas As New DataTable("clientes_contas")
        ' Both the accounts and cards tables start empty. They are handed to novas_contas and
        ' novos_cartoes with the client's existing tables and the installment rows, then sent with
        ' the save.
        With contas
            .Columns.Add("codcli", GetType(Integer))
            .Columns.Add("codbanco", GetType(Integer))
            .Columns.Add("agencia", GetType(String))
            .Columns.Add("conta", GetType(String))
            .Columns.Add("codpessoa", GetType(Integer))
            .Columns.Add("cpfcnpj", GetType(String))
        End With

        Dim cartoes As New DataTable("clientes_cartoes")
        With cartoes
            .Columns.Add("codcli", GetType(Integer))
            .Columns.Add("codbandeira", GetType(Integer))
            .Columns.Add("ncartao", GetType(String))
            .Columns.Add("validade", GetType(String))
        End With

        novas_contas(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas"), com_parcelasc, contas)
        novos_cartoes(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes"), com_parcelasc, cartoes)

        '********************************TABELA DE PARCELAS DE COMISSÃO PL********************************'
        Dim com_parcelasp As New DataTable("com_parcelas")
        com_parcelasp = DsFinanceiroSeguro.com_parcelas.Copy()
        ' A copy is sent because a DataTable can belong to only one DataSet. Adding the bound
        ' table itself would throw.
        Dim com_rateiop As DataTable = DsFinanceiroSeguro.com_rateio.Copy()
        ' Restitution negates vlprevisto in the copies only, so the form's own tables keep their
        ' values when the save fails and is retried.
        If stFinanceiro.restituicao Then
            For Each r As DataRow In com_parcelasp.Rows : r("vlprevisto") = r("vlprevisto") * -1 : Next
            For Each r As DataRow In com_rateiop.Rows : r("vlprevisto") = r("vlprevisto") * -1 : Next
        End If

        ' The table returned by loop12 replaces the copy, so that result, not the raw copy, is
        ' what gets added to the DataSet.
        com_parcelasp = loop12(com_parcelasp, "dtprevista", "dtrecebe", "", "", "")
        '********************************ADICIONA TABELAS ***********************************************'
        ds.Tables.Add(com_cabec)
        ds.Tables.Add(com_parcelasp)
        ds.Tables.Add(com_rateiop)
        ds.Tables.Add(com_parcelasc)
        ds.Tables.Add(contas)
        ds.Tables.Add(cartoes)

        Dim conectaserv As Boolean = True
        Dim ft As New DataTable

        ' Access type "D" calls webservicelocal. Any other value builds a client through
        ' criar_obj_web(0), which replaces the instance created on the line before.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ft = webservicelocal.frmFinanceiroSeguroPL_Salvar(wc_wregcliente, stFinanceiro.codigocabec, 0, False, False, wc_tab_pl, ds, Me.chkNaoAlterarParcelas.Checked)
            Catch ex As Exception
                ' Any exception from the call is reported only as a connection failure. The
                ' Finally block closes the waiting indicator in both routes.
                conectaserv = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsLocal As New webSyteLio.ServiceSoapClient
                wsLocal = criar_obj_web(0)
                ft = wsLocal.frmFinanceiroSeguroPL_Salvar(wc_wregcliente, stFinanceiro.codigocabec, 0, False, False, wc_tab_pl, ds, Me.chkNaoAlterarParcelas.Checked)
            Catch ex As Exception
                conectaserv = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not conectaserv Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service answers with a table whose first row has vf and mensagem. When vf is False,
        ' the message is shown and the form stays open for a retry.
        If ft.Rows(0).Item("vf") = False Then
            erro_comum(ft.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        '************************************ATUALIZA TELA DE FINANCEIRO WEB**************************************************************
        Call novas_contas_principal(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas"), contas)
        Call novos_cartoes_principal(stCliente.codcli, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes"), cartoes)

        frmFinanceiroSeguro.dsFinanceiroWeb.Tables("parametros_fichaseguro").Rows(0).Item("tab_pl") = wc_tab_pl
        ' Accepting the change keeps the updated tab_pl from appearing as a pending edit in the
        ' parent's DataSet.
        frmFinanceiroSeguro.dsFinanceiroWeb.Tables("parametros_fichaseguro").Rows(0).AcceptChanges()

        '*************************************************************************************************************
        stFinanceiro.confirma = True
        Dispose()
    End Sub

    Public Function consiste_campos() As Boolean
        '**************************************************************************************************************
        If Me.spinQtdParcelas.Value = 0 And Not stFinanceiro.restituicao Then
            mensagem("Atenção!", "Informe a quantidade de parcelas do cliente.")
            Me.spinQtdParcelas.Focus()
            Return False
        End If

        ' Installment amounts are checked only when there are installments, and the second one
        ' only when a second installment is selected.
        If Me.spinQtdParcelas.Value <> 0 Then
            If Me.calValor1.Value <= 0 Then
                mensagem("Atenção!", "Valor da Primeira Parcela do Cliente inválido.")
                Me.calValor1.Focus()
                Return False
            End If

            If Me.optSegunda.EditValue = 2 Then
                If Me.calValor2.Value <= 0 Then
                    mensagem("Atenção!", "Valor da Segunda Parcela do Cliente inválido.")
                    Me.calValor2.Focus()
                    Return False
                End If
            End If
        End If
        '**************************************************************************************************************
        If Me.calPremioLiquido.Value <= 0 Then
            mensagem("Atenção!", "Prêmio líquido inválido.")
            ' A rejected premium moves focus to the first installment's value, not to the premium
            ' field.
            Me.calValor1.Focus()
            Return False
        End If

        ' The accepted tax range of 0..99 keeps the (1 - tax/100) factor in navSalvar positive.
        If Me.calImposto.Value < 0 Or Me.calImposto.Value > 99 Then
            mensagem("Atenção!", "Imposto retido inválido.")
            Me.calImposto.Focus()
            Return False
        End If

        '********************************VALIDA PARCELAS DE COMISSÃO PARA O PRODUTOR********************************
        If DsFinanceiroSeguro.com_parcelas.Rows.Count = 0 Then
            mensagem("Atencão!", "Deve haver pelo menos uma Parcela de Comissão.")
            Return False
        End If

        '********************************VALIDA RATEIO DE COMISSÃO DOS PRODUTORES********************************
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            mensagem("Atencão!", "Deve haver pelo menos um Produtor para o Rateio de Comissão.")
            Return False
        End If

        Dim j As Integer
        Dim totprodutores As Single = 0
        Dim msg_n As String = ""

        For j = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
            With DsFinanceiroSeguro.com_rateio.Rows(j)
                ' Rounding is written back into the bound table and accepted, so validation itself
                ' changes the stored percentages even when it later fails.
                .Item("rateio") = Math.Round(.Item("rateio"), 2)
                .AcceptChanges()

                ' A zero or negative share fails and names the producer. This catches a negative
                ' remainder left on row 0 by atualiza_rateio.
                If .Item("rateio") <= 0 Then
                    msg_n = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "nome", .Item("cod_produtor"))
                    mensagem("Atenção!", "Percentual de Rateio inválido para o Produtor: " + msg_n + ".")
                    Return False
                End If

                totprodutores = totprodutores + .Item("rateio")
            End With
        Next

        ' The Single sum is rounded to cents before comparing, so tiny float drift does not fail
        ' the check. A real shortfall still does: 33.33 three times gives 99.99 and is rejected,
        ' while 33.34 + 33.33 + 33.33 passes.
        totprodutores = Math.Round(totprodutores, 2)
        If totprodutores <> 100 Then
            mensagem("Atenção!", "Somatória do Rateio de Produtores deve ser igual a 100%.")
            Return False
        End If
        '********************************************************************************************************************

        Return True
    End Function


End Class
