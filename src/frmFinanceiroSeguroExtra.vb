''' <summary>
''' Holds the form for one extra commission entry on an insurance proposal: a description, an
''' expected date, an instalment number, gross and net commission, withheld tax, and a split of the
''' net commission among producers. On load it reads lookup tables from
''' frmFinanceiroSeguro.dsFinanceiroWeb and fills either blank defaults or the saved entry chosen
''' from frmFinanceiroSeguro.GridView1. The split lives in DsFinanceiroSeguro.com_rateio, where
''' rateio is a percentage and vlprevisto is that percentage of calComissao, rounded to two
''' decimals. Grid edits, deletes and calculations rebalance the percentages and then re-derive the
''' amounts. Saving validates, recalculates the split, packs a header, one instalment, the split and
''' an empty payment table into a DataSet, and sends it to the web service.
''' </summary>
Public Class frmFinanceiroSeguroExtra
    ''' <summary>
    ''' Win32 class style bit, commonly known as CS_NOCLOSE, which disables the window's close
    ''' button so the form is left only through navSair or a successful save.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' The bit is OR'd into the class style, so any styles the base class already set are
            ' kept.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmFinanceiroSeguroExtra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only region code 2 relabels the gross and net frames with the region's currency literal;
        ' other regions keep the designer captions.
        If stRegiao.codigo = 2 Then
            fraBruto.Text = stRegiao.literal_moeda & " Bruto"
            fraLiquido.Text = stRegiao.literal_moeda & " Líquido"
        End If

        ProdutoresBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores")


        ComboBoxEdit1.Properties.Items.Clear()

        Dim k As Integer

        ' The description combo lists every descricao in com_tipoextra, but the user may still
        ' type free text, since only an empty description is rejected.
        For k = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_tipoextra").Rows.Count - 1

            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_tipoextra").Rows(k)

                ComboBoxEdit1.Properties.Items.Add(.Item("descricao"))

            End With

        Next

        ' A header code of 0 means a new entry; any other value means an existing header is being
        ' edited.
        If stFinanceiro.codigocabec = 0 Then
            carrega_lancamento_novo()
        Else
            carrega_lancamento_salvo()
        End If
    End Sub
    ''' <summary>
    ''' Resets every input for a new entry. Setting calBruto also fires calcula_comissao_liquida, so
    ''' calComissao follows it back to 0.
    ''' </summary>
    Function carrega_lancamento_novo() As Boolean

        ComboBoxEdit1.Text = ""
        dtPrevista.DateTime = Today
        spinNparcela.Value = 1
        calBruto.Value = 0
        calComissao.Value = 0
        DsFinanceiroSeguro.com_rateio.Rows.Clear()

        ' The default withheld tax comes from the first row of the ramos table; an empty ramos
        ' table makes this lookup throw.
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("ramos").Rows(0)
            calImposto.Value = CDec(.Item("isspadrao"))
        End With


        Return True
    End Function
    ''' <summary>
    ''' Fills the form from the saved header row at the index wn_linhadev returns for the parent
    ''' grid, then from the first matching instalment and its split rows.
    ''' </summary>
    Function carrega_lancamento_salvo() As Boolean
        Dim wn_codigoparcela As Integer = 0
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(frmFinanceiroSeguro.GridView1))
            ComboBoxEdit1.Text = .Item("obs")
            ' Tax is loaded before the instalment loop because the gross amount below is derived
            ' from it.
            calImposto.Value = CDec(.Item("impostoretido"))
        End With

        Dim m As Integer

        For m = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_parcelas").Rows.Count - 1
            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_parcelas").Rows(m)

                ' Only the first instalment with this header code is used, because Exit For stops
                ' the loop. If none matches, wn_codigoparcela stays 0 and only split rows with
                ' cod_parcela 0 are copied.
                If .Item("cod_cabec") = stFinanceiro.codigocabec Then

                    spinNparcela.Value = CDec(.Item("nparcela"))
                    dtPrevista.DateTime = CDate(.Item("dtprevista"))

                    If calImposto.Value = 0 Then
                        calBruto.Value = CDec(.Item("vlprevisto"))
                    Else
                        ' Reverses the net calculation, gross = net / (1 - tax/100). For example,
                        ' vlprevisto 90 at 10% tax gives 90 / 0.9 = 100.
                        calBruto.Value = CDec(Math.Round(.Item("vlprevisto") / (1 - (calImposto.Value / 100)), 2))
                    End If

                    ' Setting calBruto has just recomputed calComissao through its change event.
                    ' Assigning the saved net value afterwards keeps the stored amount exactly,
                    ' even where rounding would differ by a cent.
                    calComissao.Value = CDec(.Item("vlprevisto"))
                    wn_codigoparcela = CInt(.Item("codigo"))

                    Exit For

                End If

            End With
        Next

        DsFinanceiroSeguro.com_rateio.Rows.Clear()

        Dim k As Integer

        For k = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows.Count - 1
            With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_rateio").Rows(k)
                If (.Item("cod_cabec") = stFinanceiro.codigocabec) And (.Item("cod_parcela") = wn_codigoparcela) Then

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

        ' Accepting the copied rows marks them as Unchanged, so the grid starts with no pending
        ' edits.
        DsFinanceiroSeguro.com_rateio.AcceptChanges()

        Return True

    End Function
    Private Sub cmdCalcular_Click(sender As Object, e As EventArgs) Handles cmdCalcular.Click
        If Not consiste_botao_calcular() Then Exit Sub

        calcula_comissao_total()
    End Sub
    ''' <summary>
    ''' Requires only a description and a non-zero net commission before a split is calculated;
    ''' consiste_campos adds the tax and split checks needed for saving.
    ''' </summary>
    Function consiste_botao_calcular() As Boolean

        If Trim(ComboBoxEdit1.Text) = "" Then
            mensagem("Atenção!", "Informe a descrição do lançamento.")
            ComboBoxEdit1.Focus()
            Return False
        End If

        If calComissao.Value = 0 Then
            mensagem("Atenção!", "Informe o valor da comissão.")
            calComissao.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' With an empty split, builds a default split for the proposal's producer. With an existing
    ''' split, keeps the percentages and recomputes each amount from the current net commission.
    ''' </summary>
    Function calcula_comissao_total() As Boolean

        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            ' wf_perccomissao is the comissao value found for the proposal's producer;
            ' wn_codcorretora is the codprod found through the corretora column with key 1.
            Dim wf_perccomissao As Single = CSng(find_dataset_dec(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "comissao", stProposta.cod_produtor))
            Dim wn_codcorretora As Integer = find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "corretora", "codprod", 1)
            Dim wf_perc As Single = 0
            Dim wl_ok As Boolean = False
            Dim wl_prodigual As Boolean = False

            Dim k As Integer

            For k = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows.Count - 1

                With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows(k)

                    ' A producer row flagged corretora = 1 is the brokerage itself, so it takes
                    ' the whole commission alone.
                    If .Item("corretora") = 1 And .Item("codprod") = stProposta.cod_produtor Then
                        wl_ok = True
                        Exit For
                    End If

                End With

            Next

            If Not wl_ok Then

                Dim m As Integer

                For m = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows.Count - 1

                    With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores").Rows(m)

                        If .Item("codprod") = stProposta.cod_produtor Then

                            ' This test does not depend on the row, so it is true as soon as the
                            ' producer exists in the table and its looked-up percentage is exactly
                            ' 100.
                            If wf_perccomissao = 100 Then
                                wl_prodigual = True
                                Exit For
                            End If

                        End If

                    End With
                Next
            End If

            If wl_ok Or wl_prodigual Then
                ' The table was empty before this point, so the added row is Rows(0).
                DsFinanceiroSeguro.com_rateio.Rows.Add()
                DsFinanceiroSeguro.com_rateio.Rows(0)("cod_produtor") = stProposta.cod_produtor
                DsFinanceiroSeguro.com_rateio.Rows(0)("rateio") = 100
                DsFinanceiroSeguro.com_rateio.Rows(0)("vlprevisto") = CDec(calComissao.Value)
            Else
                ' The brokerage keeps the rest of the percentage. For example, a producer at 30%
                ' on a commission of 200 gives brokerage 70% = 140.00 in row 0 and producer 30% =
                ' 60.00 in row 1.
                wf_perc = CSng(Math.Round(100 - wf_perccomissao, 2))

                DsFinanceiroSeguro.com_rateio.Rows.Add()

                DsFinanceiroSeguro.com_rateio.Rows(0)("cod_produtor") = CInt(wn_codcorretora)
                DsFinanceiroSeguro.com_rateio.Rows(0)("rateio") = CSng(wf_perc)
                DsFinanceiroSeguro.com_rateio.Rows(0)("vlprevisto") = Math.Round(CSng(calComissao.Value) * wf_perc / 100, 2)

                DsFinanceiroSeguro.com_rateio.Rows.Add()

                DsFinanceiroSeguro.com_rateio.Rows(1)("cod_produtor") = stProposta.cod_produtor
                DsFinanceiroSeguro.com_rateio.Rows(1)("rateio") = CSng(wf_perccomissao)
                DsFinanceiroSeguro.com_rateio.Rows(1)("vlprevisto") = Math.Round(CSng(calComissao.Value) * wf_perccomissao / 100, 2)
            End If
        Else

            Dim m As Integer
            With DsFinanceiroSeguro.com_rateio
                For m = 0 To .Rows.Count - 1

                    ' For example, rateio 25 on a commission of 200 gives 50.00. Percentages are
                    ' not renormalised here, so rows that do not total 100 keep amounts that do
                    ' not total the commission.
                    .Rows(m)("vlprevisto") = Math.Round((calComissao.Value * .Rows(m)("rateio")) / 100, 2)

                Next
            End With
            DsFinanceiroSeguro.com_rateio.AcceptChanges()
        End If

        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Records this form's Name in stFinanceiro before the producer selector opens modally, so
        ' the value is in place while the dialog runs.
        stFinanceiro.nomeform = Name
        frmSelecionarProdutor.ShowDialog()
    End Sub

    Private Sub GridView5_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView5.CellValueChanged
        Dim k As Integer = 0

        ' The branch depends on the visible position of the focused column: position 1 edits the
        ' percentage and position 2 edits the amount. Reordering the grid columns changes which
        ' branch runs.
        Select Case GridView5.FocusedColumn.VisibleIndex
            Case 1

                With DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5))
                    ' Percentages are clamped to the range 0 to 100 before the other rows are
                    ' rebalanced.
                    If .Item("rateio") < 0 Then
                        .Item("rateio") = 0
                    End If
                    If .Item("rateio") > 100 Then
                        .Item("rateio") = 100
                    End If

                    atualiza_rateio()
                End With


            Case 2

                Dim wf_vlprevisto As Single = DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Item("vlprevisto")

                ' An amount above the total commission is capped at the total after warning the
                ' user.
                If wf_vlprevisto > calComissao.Value Then
                    mensagem("Atenção!", "Valor da comissão para o produtor não pode ser maior que o valor total de comissão.")
                    wf_vlprevisto = calComissao.Value
                End If

                Dim wf_perc As Single

                ' A zero commission would divide by zero, so the percentage becomes 0 instead.
                ' Otherwise, for example, 50 out of 200 gives 25%.
                If calComissao.Value = 0 Then
                    wf_perc = 0
                Else
                    wf_perc = (wf_vlprevisto * 100) / CSng(calComissao.Value)
                End If

                With DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5))
                    .Item("rateio") = CSng(wf_perc)
                    .Item("vlprevisto") = wf_vlprevisto
                End With

                ' atualiza_rateio recomputes vlprevisto from the new percentage, so the typed
                ' amount is kept only up to the rounding of that percentage.
                atualiza_rateio()
        End Select


    End Sub
    ''' <summary>
    ''' Rebalances percentages after an edit, then recomputes every amount. With one row or none, no
    ''' percentage is changed.
    ''' </summary>
    Function atualiza_rateio() As Object

        ' EndEdit commits the grid's pending cell value to the row before it is read below.
        ComrateioBindingSource.EndEdit()
        DsFinanceiroSeguro.com_rateio.AcceptChanges()

        Dim wf_soma As Single = 0
        Dim m As Integer


        Select Case DsFinanceiroSeguro.com_rateio.Rows.Count
            ' With two rows, the row that was not edited takes the remainder. For example, setting
            ' row 0 to 70 makes row 1 30.
            Case 2
                wf_soma = CSng(100 - DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Item("rateio"))

                ' The edited row is identified by the row index wn_linhadev returns for GridView5.
                Select Case wn_linhadev(GridView5)
                    Case 0
                        DsFinanceiroSeguro.com_rateio.Rows(1)("rateio") = CSng(wf_soma)
                    Case 1
                        DsFinanceiroSeguro.com_rateio.Rows(0)("rateio") = CSng(wf_soma)
                End Select

            ' With three or more rows, row 0 absorbs whatever rows 1 onward leave over, whichever
            ' row was edited. For example, rows 1 and 2 at 30 and 20 set row 0 to 50. Sums above
            ' 100 make row 0 negative, and consiste_campos rejects that on save.
            Case Is > 2

                wf_soma = 0

                For m = 1 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1
                    wf_soma = wf_soma + DsFinanceiroSeguro.com_rateio.Rows(m).Item("rateio")
                Next

                wf_soma = 100 - wf_soma
                DsFinanceiroSeguro.com_rateio.Rows(0)("rateio") = CSng(wf_soma)

        End Select

        atualiza_valor_rateio()

        Return True
    End Function
    ''' <summary>
    ''' Sets each row's amount to its percentage of the net commission, rounded to two decimals. It
    ''' returns False and does nothing when the split is empty.
    ''' </summary>
    Function atualiza_valor_rateio() As Object

        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            Return False
        End If

        Dim wf_vlrateio_dolar As Single = 0
        Dim wf_vlrateio As Single
        Dim wf_somacobertura As Single = 0

        Dim k As Integer

        For k = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1

            With DsFinanceiroSeguro.com_rateio.Rows(k)

                wf_vlrateio = CSng(Math.Round(((calComissao.Value * .Item("rateio")) / 100), 2))
                .Item("vlprevisto") = wf_vlrateio
                wf_somacobertura = wf_somacobertura + wf_vlrateio

            End With

        Next

        Return True
    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' Deletion needs a valid focused row and a confirmation. AcceptChanges right after Delete
        ' removes the row physically, so Rows.Count drops at once.
        If Not linha_valida(GridView5) Then Exit Sub

        If Not confirma("Excluir", "Pode excluir o produtor do rateio ?", True) Then Exit Sub

        DsFinanceiroSeguro.com_rateio.Rows(wn_linhadev(GridView5)).Delete()
        DsFinanceiroSeguro.com_rateio.AcceptChanges()

        ' A single remaining producer takes 100% and the whole commission. With two or more rows
        ' left, the normal rebalance runs; with none left it changes nothing.
        If DsFinanceiroSeguro.com_rateio.Rows.Count = 1 Then
            With DsFinanceiroSeguro.com_rateio.Rows(0)
                .Item("rateio") = 100
                .Item("vlprevisto") = calComissao.Value
            End With
        Else
            atualiza_rateio()
        End If
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' consiste_campos requires at least one split row, so the calculation below always takes
        ' its recompute branch and refreshes amounts from the current commission.
        If Not consiste_campos() Then Exit Sub

        If Not consiste_botao_calcular() Then Exit Sub

        calcula_comissao_total()

        If Not confirma("Salvar", "Pode salvar financeiro da proposta ?", True) Then Exit Sub

        Dim dsComissao As New DataSet

        ' The header table is built with its columns in code. The premium and policy fields are
        ' sent as zero and only tax, commission and description carry values.
        Dim dtCorrestora As New DataTable("ComCabec")
        dtCorrestora.Columns.Add("cod_proposta", GetType(Integer))
        dtCorrestora.Columns.Add("cod_tipolanca", GetType(Integer))
        dtCorrestora.Columns.Add("cod_dc", GetType(Integer))
        dtCorrestora.Columns.Add("qtd_comissao", GetType(Integer))
        dtCorrestora.Columns.Add("qtd_parcelas", GetType(Integer))
        dtCorrestora.Columns.Add("dtproducao", GetType(Date))
        dtCorrestora.Columns.Add("premioliquido", GetType(Single))
        dtCorrestora.Columns.Add("custoapolice", GetType(Single))
        dtCorrestora.Columns.Add("adicional", GetType(Single))
        dtCorrestora.Columns.Add("iof", GetType(Single))
        dtCorrestora.Columns.Add("fga", GetType(Single))
        dtCorrestora.Columns.Add("impostoretido", GetType(Single))
        dtCorrestora.Columns.Add("parcelacalculo", GetType(Single))
        dtCorrestora.Columns.Add("comissaobruta", GetType(Single))
        dtCorrestora.Columns.Add("desconto", GetType(Single))
        dtCorrestora.Columns.Add("comissaotrab", GetType(Single))
        dtCorrestora.Columns.Add("valorcomissao", GetType(Single))
        dtCorrestora.Columns.Add("tipo_data", GetType(Integer))
        dtCorrestora.Columns.Add("tipo_segunda", GetType(Integer))
        dtCorrestora.Columns.Add("obs", GetType(String))

        dtCorrestora.Rows.Add()

        With dtCorrestora.Rows(0)
            .Item("cod_proposta") = stProposta.chave
            ' cod_tipolanca 2 marks the entry as an extra commission.
            .Item("cod_tipolanca") = CInt(2)  '2 - Comissao Extra
            .Item("cod_dc") = CInt(1)
            .Item("qtd_comissao") = CInt(1)
            .Item("qtd_parcelas") = CInt(0)

            ' New entries start with today's date. A parametros_opcoes value of 1, 2 or 3 replaces
            ' it with the proposal's start of validity, issue date or registration date; any other
            ' value keeps today. Editing keeps the saved production date.
            If stFinanceiro.codigocabec = 0 Then
                .Item("dtproducao") = Today
                Select Case CInt(find_dataset_int(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("parametros_opcoes"), "codigo", "valor", 1))
                    Case 1 ' vigência
                        .Item("dtproducao") = data12(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_proposta").Rows(0)("dtiniciovig"))
                    Case 2 ' emissao
                        .Item("dtproducao") = data12(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_proposta").Rows(0)("dtemissao"))
                    Case 3 'cadastro
                        .Item("dtproducao") = data12(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_proposta").Rows(0)("dtcadastro"))
                End Select

            Else
                .Item("dtproducao") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(frmFinanceiroSeguro.GridView1)).Item("dtproducao")
            End If

            .Item("premioliquido") = 0
            .Item("custoapolice") = 0
            .Item("adicional") = 0
            .Item("iof") = 0
            .Item("fga") = 0
            .Item("impostoretido") = calImposto.Value
            .Item("parcelacalculo") = 0
            .Item("comissaobruta") = 0
            .Item("desconto") = 0
            .Item("comissaotrab") = 0
            .Item("valorcomissao") = calComissao.Value

            .Item("tipo_data") = CInt(1)
            .Item("tipo_segunda") = CInt(1)
            .Item("obs") = CStr(Trim(ComboBoxEdit1.Text))

        End With

        ' The payment details table gets columns but no rows, so only its structure is sent.
        Dim dtParcela As New DataTable("SegParcelas")
        dtParcela.Columns.Add("dtvencimento", GetType(Date))
        dtParcela.Columns.Add("valor", GetType(Single))
        dtParcela.Columns.Add("cod_formapagto", GetType(Integer))
        dtParcela.Columns.Add("tipodado", GetType(String))

        dtParcela.Columns.Add("cod_banco", GetType(Integer))
        dtParcela.Columns.Add("agencia", GetType(String))
        dtParcela.Columns.Add("conta", GetType(String))
        dtParcela.Columns.Add("cod_pessoa", GetType(Integer))
        dtParcela.Columns.Add("cpfcnpj", GetType(String))
        dtParcela.Columns.Add("cod_bandeira", GetType(Integer))
        dtParcela.Columns.Add("ncartao", GetType(String))
        dtParcela.Columns.Add("validade", GetType(String))
        dtParcela.Columns.Add("obscartao", GetType(String))

        ' The instalment table is rebuilt with exactly one row holding the form's number, date and
        ' net commission.
        DsFinanceiroSeguro.com_parcelas.Rows.Clear()
        DsFinanceiroSeguro.com_parcelas.Rows.Add()
        With DsFinanceiroSeguro.com_parcelas.Rows(0)
            .Item("nparcela") = spinNparcela.Value
            .Item("dtPrevista") = data12(dtPrevista.DateTime)
            .Item("vlprevisto") = CDec(calComissao.Value)

        End With

        dsComissao.Tables.Add(dtCorrestora)
        ' Copies are added because a DataTable cannot belong to two DataSets, and the originals
        ' stay bound to this form.
        dsComissao.Tables.Add(DsFinanceiroSeguro.com_parcelas.Copy)
        dsComissao.Tables.Add(DsFinanceiroSeguro.com_rateio.Copy)
        dsComissao.Tables.Add(dtParcela)

        Dim wl_status As Boolean = True
        Dim dt As New DataTable

        ' Access type "D" calls the local service object; every other type goes through a SOAP
        ' client from criar_obj_web(0). Both paths call the same operation with the same
        ' arguments.
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                dt = webservicelocal.frmFinanceiroSeguroPL_Salvar(wc_wregcliente, stFinanceiro.codigocabec, 0, False, False, "", dsComissao, False)

            Catch ex As Exception
                ' Any exception, from the call itself or from building the client, is reported
                ' only as a failed server connection.
                wl_status = False
            Finally
                Call fechar_aguardando()
            End Try

        Else

            Try
                Call exibir_aguardando()
                Dim wservico As New webSyteLio.ServiceSoapClient


                wservico = criar_obj_web(0)

                dt = wservico.frmFinanceiroSeguroPL_Salvar(wc_wregcliente, stFinanceiro.codigocabec, 0, False, False, "", dsComissao, False)

            Catch ex As Exception
                wl_status = False
            Finally
                Call fechar_aguardando()
            End Try

        End If

        If Not wl_status Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service reports success in column vf of its first result row and its error text in
        ' mensagem.
        If dt.Rows(0).Item("vf") = False Then
            Call erro_comum(dt.Rows(0).Item("mensagem"))

            Exit Sub
        End If

        ' stFinanceiro.confirma is set only on a successful save; navSair disposes without setting
        ' it.
        stFinanceiro.confirma = True
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Validation for saving: description, non-zero commission, tax from 0 to 99, at least one
    ''' producer, every percentage above zero, and percentages totalling exactly 100 after rounding.
    ''' </summary>
    Function consiste_campos() As Boolean

        If Trim(ComboBoxEdit1.Text) = "" Then
            mensagem("Atenção!", "Informe a a descrição do lançamento.")
            ComboBoxEdit1.Focus()
            Return False
        End If


        If calComissao.Value = 0 Then
            mensagem("Atenção!", "Valor da comissão inválido.")
            calComissao.Focus()
            Return False
        End If

        If calImposto.Value < 0 Or calImposto.Value > 99 Then
            mensagem("Atenção!", "Imposto retido inválido.")
            calImposto.Focus()
            Return False
        End If

        If DsFinanceiroSeguro.com_rateio.Rows.Count = 0 Then
            mensagem("Atencão!", "Deve haver pelo menos um Produtor para o Rateio de Comissão.")
            Return False
        End If

        Dim m As Integer
        Dim wf_produtor As Single = 0
        Dim wc_nomeprodutor As String = ""

        For m = 0 To DsFinanceiroSeguro.com_rateio.Rows.Count - 1

            With DsFinanceiroSeguro.com_rateio.Rows(m)
                ' Each percentage is rounded to two decimals and stored back before it is checked,
                ' so the sum uses the same values that are sent.
                .Item("rateio") = Math.Round(.Item("rateio"), 2)
                .AcceptChanges()
                If .Item("rateio") <= 0 Then
                    wc_nomeprodutor = find_dataset(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("produtores"), "codprod", "nome", .Item("cod_produtor"))
                    mensagem("Atenção!", "Percentual de Rateio inválido para o Produtor: " & wc_nomeprodutor & ".")
                    Return False
                End If
                wf_produtor = wf_produtor + .Item("rateio")
            End With
        Next

        ' Rounding the sum absorbs floating-point drift. For example, 33.33 + 33.33 + 33.34 passes
        ' as 100.
        wf_produtor = Math.Round(wf_produtor, 2)

        If wf_produtor <> 100 Then
            mensagem("Atenção!", "Somatória do Rateio de Produtores deve ser igual a 100%.")
            Return False
        End If

        Return True
    End Function


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub calBruto_EditValueChanged(sender As Object, e As EventArgs) Handles calBruto.EditValueChanged

        calcula_comissao_liquida()

    End Sub

    Private Sub calImposto_EditValueChanged(sender As Object, e As EventArgs) Handles calImposto.EditValueChanged
        calcula_comissao_liquida()
    End Sub
    ''' <summary>
    ''' Net = gross × (1 - tax/100), rounded to two decimals; for example, 100 at 5% gives 95.00. A
    ''' tax of 0, a negative tax or a tax of 100 or more copies the gross amount unchanged.
    ''' </summary>
    Function calcula_comissao_liquida() As Boolean

        If calImposto.Value > 0 And calImposto.Value < 100 Then

            calComissao.Value = Math.Round(calBruto.Value * (1 - (calImposto.Value / 100)), 2)

        Else
            calComissao.Value = calBruto.Value
        End If
        Return True

    End Function

End Class
