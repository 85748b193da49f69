' Sets up the insurance finance form and keeps the commission split (com_rateio) between producers
' consistent. Load binds the lookups to tables held by frmFinanceiroSeguro.dsFinanceiroWeb and
' then calls carrega_lancamento_novo, which reads the first row of several of those tables, so the
' binding must come first. The Calculate button validates the input, builds the grid and fills or
' refreshes the split. Grid edits and row deletions then rebalance the percentages through
' atualiza_rateio. That method always ends in atualiza_valor_rateio, which turns each percentage
' into an amount of the shared total wn_valcomissao.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmFinanceiroSeguroGrade
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Starts from the base CreateParams so the styles the base form sets are kept, and
            ' only ORs the CP_NOCLOSE_BUTTON bit into the window class style.
            Dim x = MyBase.CreateParams
            x.ClassStyle = x.ClassStyle Or CP_NOCLOSE_BUTTON
            Return x
        End Get
    End Property

    Private Sub frmFinanceiroSeguroGrade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mascara_cpf_cnpj(txtCPF1)
        mascara_cpf_cnpj(txtCNPJ1)

        texto_frameCPF(fraCPF1)
        texto_frameCNPJ(fraCNPJ1)

        ' Region 2 gets the NIF caption here. carrega_lancamento_novo only rewrites this caption
        ' when the region is not 2, so it survives every reset.
        If stRegiao.codigo = 2 Then
            cmdCPFCliente1.Text = "NIF do Cliente"
        End If

        GridView5.Columns("rateio").Visible = stUsuario.vercomissao
        GridView1.Columns("valorcomissao").Visible = stUsuario.vercomissao

        ' Hiding a column and also turning off AllowShowHide keeps users without vercomissao from
        ' reopening it through the column chooser.
        GridView5.Columns("rateio").OptionsColumn.AllowShowHide = stUsuario.vercomissao
        GridView1.Columns("valorcomissao").OptionsColumn.AllowShowHide = stUsuario.vercomissao
        If stUsuario.verrateio Then XtraTabControl1.TabPages(0).PageVisible = True Else XtraTabControl1.TabPages(0).PageVisible = False


        DsFinanceiroSeguro.com_parcelas.Rows.Clear()

        ' wl_primeira is held True only while the binding sources are pointed at the shared
        ' tables, and it is reset right after.
        wl_primeira = True
        'seg_formapag
        SegformapagBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_formapag")

        'a_banco
        AbancoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco")

        'a_pessoa
        ApessoaBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_pessoa")

        'a_bandeiracartao
        AbandeiracartaoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao")

        'produtores
        ProdutoresBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores")

        'grade centro de custo
        GradeBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("grade")

        wl_primeira = False

        ' Must follow the binding above, because the reset reads Rows(0) of seg_formapag, a_banco,
        ' a_bandeiracartao and grade.
        carrega_lancamento_novo()

        'colunas do datatable secundário para gerar parcelas
        tbComissao.Columns.Add("nparcela", Type.GetType("System.Int32"))
        tbComissao.Columns.Add("comissao", Type.GetType("System.Single"))
        tbComissao.Columns.Add("valorcomissao", Type.GetType("System.Single"))

    End Sub

    ''' <summary>
    ''' Puts the entry panel back to a new-entry state and clears both the installment and split
    ''' tables. Each lookup defaults to the first row of its table, so seg_formapag, a_banco,
    ''' a_bandeiracartao, ramos, seg_proposta and grade each need at least one row or the Rows(0)
    ''' access throws. Always returns True.
    ''' </summary>
    Public Function carrega_lancamento_novo() As Boolean

        fraPrimeira.Visible = True
        fraContaPrimeira.Visible = False
        fraCartaoPrimeira.Visible = False
        fraBuscaPrimeira.Visible = False

        dtVence1.DateTime = Today
        calValor1.Value = 0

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

        If stRegiao.codigo <> 2 Then
            If stVisible.codpessoa = 1 Then
                cmdCPFCliente1.Text = "CPF do Cliente"
            Else
                cmdCPFCliente1.Text = "CNPJ do Cliente"
            End If
        End If

        posiciona_frame_pessoa1()

        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        DsFinanceiroSeguro.com_rateio.Rows.Clear()

        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("ramos").Rows(0)
            ' The tax field starts from isspadrao of the first ramos row.
            calImposto.Value = .Item("isspadrao")
        End With

        txtObs.Text = ""
        dtPrevista.DateTime = Today
        dtProducao.DateTime = Today
        ' Option 1 of parametros_opcoes picks the production date: 1 uses the proposal's coverage
        ' start, 2 its issue date, 3 its registration date. Any other value leaves Today from the
        ' line above.
        Select Case find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("parametros_opcoes"), "codigo", "valor", 1)
            Case 1
                dtProducao.DateTime = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_proposta").Rows(0).Item("dtiniciovig")
            Case 2
                dtProducao.DateTime = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_proposta").Rows(0).Item("dtemissao")
            Case 3
                dtProducao.DateTime = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_proposta").Rows(0).Item("dtcadastro")
        End Select

        calParcelaCalculo.Value = 0
        optAutomatica.EditValue = False
        LookUpEdit1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("grade").Rows(0).Item("codigo")
        Return True
    End Function

    ''' <summary>
    ''' Splitting runs only after both checks pass. It reads wn_valcomissao.
    ''' </summary>
    Private Sub cmdCalcular_Click(sender As Object, e As EventArgs) Handles cmdCalcular.Click
        If Not consiste_botao_calcular() Then Exit Sub
        If Not monta_grade() Then Exit Sub
        calcula_comissao_total()
    End Sub


    Function consiste_botao_calcular() As Boolean

        ' Zero is rejected as well as negative values, and focus is moved back to the field.
        If calParcelaCalculo.Value <= 0 Then
            mensagem("Atenção!", "Informe o valor da Parcela Cálculo.")
            calParcelaCalculo.Focus()
            Return False
        End If
        Return True
    End Function

    Function calcula_comissao_total() As Boolean

        ' wn_valcomissao comes from monta_grade, which both callers run just before and which has
        ' already deducted the withheld tax and rounded it.

        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            'se não tem produtor, coloca com 100% para o produtor da tela
            Dim col_produtor_rateio As Single = find_dataset_dec(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "comissao", stProposta.cod_produtor)
            Dim wn_CodCorretora As Integer = find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "corretora", "codprod", 1)
            Dim wl_achoucorretora As Boolean = False
            Dim wl_corretoraAchou As Boolean = False

            For i = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows.Count - 1
                Dim dr = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows(i)

                'se encontrou a Corretora
                If dr("corretora") = 1 And dr("codprod") = stProposta.cod_produtor Then
                    wl_achoucorretora = True
                    Exit For
                End If
            Next

            'Se não achou o Produtor com o % Total
            If Not wl_achoucorretora Then
                For i = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows.Count - 1
                    Dim dr = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows(i)

                    'Se Achar a Corretora e o Produtor
                    If dr("codprod") = stProposta.cod_produtor Then
                        ' A fallback that also gives the whole commission to the proposal's
                        ' producer when its looked-up percentage is exactly 100.
                        If col_produtor_rateio = 100 Then
                            wl_corretoraAchou = True
                            Exit For
                        End If
                    End If
                Next
            End If

            'Se Produtor é o Único ou Achou a Corretora com 100% e o Produtor com o Valor Total
            If wl_achoucorretora Or wl_corretoraAchou Then
                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("cod_produtor") = stProposta.cod_produtor
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = 100
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("vlprevisto") = wn_valcomissao
            Else
                'Se não encontrar o Produtor da Proposta com 100%
                'Mas quem é Corretora com Rateio
                Dim col_rateio_corretora As Single = 0

                ' Two-row split: row 0 is wn_CodCorretora with the remainder, and row 1 is the
                ' proposal's producer. Example: producer at 30 and wn_valcomissao 200 give the
                ' corretora 70 and 140.00, and the producer 30 and 60.00.
                col_rateio_corretora = 100 - CSng(col_produtor_rateio)

                col_rateio_corretora = Math.Round(col_rateio_corretora, 2)

                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("cod_produtor") = wn_CodCorretora
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = col_rateio_corretora
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("vlprevisto") = Math.Round(wn_valcomissao * col_rateio_corretora / 100, 2)
                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(1).Item("cod_produtor") = stProposta.cod_produtor
                DsFinanceiroSeguro.com_rateio.Rows(1).Item("rateio") = col_produtor_rateio
                DsFinanceiroSeguro.com_rateio.Rows(1).Item("vlprevisto") = Math.Round(wn_valcomissao * col_produtor_rateio / 100, 2)
            End If

        Else
            'atualizar valores de comissão
            For Each dr As DataRow In DsFinanceiroSeguro.com_rateio.Rows
                ' Example: wn_valcomissao 200 and rateio 25 give 50.00. AcceptChanges below leaves
                ' the rows unmodified after the refresh.
                dr("vlprevisto") = Math.Round((wn_valcomissao * dr("rateio")) / 100, 2)
            Next
            DsFinanceiroSeguro.com_rateio.AcceptChanges()
        End If

        Return True

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        stFinanceiro.nomeform = Name
        frmSelecionarProdutor.ShowDialog()
    End Sub

    Private Sub GridView5_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView5.CellValueChanged

        Dim wn As Integer = 0

        ' The branch is chosen by the focused column's visible position: 1 is the percentage and 2
        ' is the amount. Reordering or hiding grid columns changes which branch runs.
        Select Case GridView5.FocusedColumn.VisibleIndex
            Case 1
                With DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5))
                    ' The percentage is clamped to 0..100 before the other rows are rebalanced
                    ' around it.
                    If .Item("rateio") < 0 Then .Item("rateio") = 0
                    If .Item("rateio") > 100 Then .Item("rateio") = 100
                    atualiza_rateio()
                End With

            Case 2

                'não pode ficar com valor maior que o rateio
                Dim wn_valrateio As Single = DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Item("vlprevisto")
                Dim wn_rateio As Single

                ' The amount is capped at the total and then turned back into a percentage.
                ' Example: total 200 and amount 50 give 25. A zero total gives 0 and avoids
                ' dividing by zero.
                If wn_valrateio > wn_valcomissao Then
                    mensagem("Atenção!", "Valor da comissão para o produtor não pode ser maior que o valor total de comissão.")
                    wn_valrateio = wn_valcomissao
                End If
                If wn_valcomissao = 0 Then
                    wn_rateio = 0
                Else
                    wn_rateio = wn_valrateio * 100 / wn_valcomissao
                End If
                With DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5))
                    .Item("rateio") = wn_rateio
                    .Item("vlprevisto") = wn_valrateio
                End With

                ' atualiza_rateio recomputes every amount from the percentages, so the typed
                ' amount ends up rounded to 2 decimals.
                atualiza_rateio()

        End Select

    End Sub

    Public Function atualiza_rateio()
        ' EndEdit pushes the grid's pending cell value into the row before the percentages are
        ' read.
        ComrateioBindingSource.EndEdit()
        DsFinanceiroSeguro.com_rateio.AcceptChanges()

        Dim wn_valor As Single = 0
        Dim wn As Integer

        Select Case DsFinanceiroSeguro.com_rateio.Rows.Count
            ' With two rows the one not being edited gets the complement. Example: setting row 0
            ' to 40 makes row 1 60.
            Case 2
                'só tem dois produtores eles somam 100% então a linha em edição tá no %, então o outro tem que ter o complemento
                wn_valor = 100 - DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Item("rateio")
                Select Case wn_linhadev(GridView5)
                    Case 0
                        DsFinanceiroSeguro.com_rateio.Rows(1).Item("rateio") = wn_valor
                    Case 1
                        DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = wn_valor
                End Select
            ' With three or more rows, row 0 is the balancing row and always gets 100 minus the
            ' sum of rows 1 onward. Example: rows 1 and 2 at 30 and 25 make row 0 45, so a direct
            ' edit of row 0 is overwritten. With one row or none, no percentage changes.
            Case Is > 2
                'tem mais de 1 produtor não pode somar mais que 100%
                'soma a partir do segundo produtor
                wn_valor = 0
                For wn = 1 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
                    wn_valor = wn_valor + DsFinanceiroSeguro.com_rateio.Rows(wn).Item("rateio")
                Next
                wn_valor = 100 - wn_valor
                DsFinanceiroSeguro.com_rateio.Rows(0).Item("rateio") = wn_valor

        End Select

        atualiza_valor_rateio()

        Return True

    End Function

    ''' <summary>
    ''' Returns False on an empty split. Otherwise each row's amount is wn_valcomissao times its
    ''' percentage over 100, rounded to 2 decimals (total 150 at 40 gives 60.00). Rows are rounded
    ''' one by one, so their sum can differ from the total by cents.
    ''' </summary>
    Public Function atualiza_valor_rateio()
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then Return False
        Dim wn As Integer
        Dim wn_valor As Single

        Dim wn_acumcomis As Single = 0
        Dim wn_parcela As Single = 0
        For wn = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
            With DsFinanceiroSeguro.com_rateio.Rows(wn)
                wn_parcela = Math.Round((wn_valcomissao * .Item("rateio")) / 100, 2)

                .Item("vlprevisto") = wn_parcela
                wn_acumcomis += wn_parcela


            End With

        Next


        Return True
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Needs a valid focused row and the user's confirmation before anything is removed.
        If Not linha_valida(GridView5) Then Exit Sub
        If Not confirma("Excluir", "Pode excluir o produtor do rateio ?", True) Then Exit Sub

        DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Delete()
        ' AcceptChanges drops the deleted row from Rows, so the Count check below sees only the
        ' remaining producers.
        DsFinanceiroSeguro.com_rateio.AcceptChanges()
        ' A lone remaining producer takes 100% and the whole total. Otherwise the remaining rows
        ' are rebalanced, and for an empty table atualiza_valor_rateio just returns False.
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 1 Then
            With DsFinanceiroSeguro.com_rateio.Rows(0)
                .Item("rateio") = 100
                .Item("vlprevisto") = wn_valcomissao
            End With
        Else
            atualiza_rateio()
        End If


    End Sub

End Class
