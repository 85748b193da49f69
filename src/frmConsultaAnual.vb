' Builds a year-by-month table of amounts paid, grouped by expense group and optionally by
' subgroup, and shows it in a grid that can be printed. On load, the group, subgroup and
' cost-centre lists are fetched once. The search button then fetches the year's paid records with
' the chosen supplier and cost-centre filters and runs four steps in a fixed order: lay out one
' row per group (and per subgroup), add each payment into its month column, append total and
' running-total rows, and fill text copies of the month values. All steps share the consulta_anual
' table of DsPagar and the DataTable fields below, and data comes either from a local service
' object or from a SOAP client, depending on wc_tipoacesso.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking2010
Imports SyteLio.webSyteLio
Imports DevExpress.XtraGrid.Columns

Public Class frmConsultaAnual
    ''' <summary>
    ''' Lookup tables filled by carrega_dataset at load and kept for the form's life; tbContas is
    ''' replaced on every search with the year's payment rows.
    ''' </summary>
    Dim tbCentroCusto As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbSubGrupo As New DataTable
    Dim tbContas As New DataTable

    Private Sub frmConsultaAnual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wn_anobase As Integer
        ' If the lookup tables cannot be loaded, the form is disposed before any control is set,
        ' so the Rows(0) read on the cost-centre table is reached only after carrega_dataset
        ' returned True.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If
        wn_anobase = Year(Today)
        cmbAno.Properties.Items.Clear()
        ' The year list holds eleven entries, from ten years back up to the current year, and the
        ' current year is preselected.
        For k As Integer = wn_anobase - 10 To wn_anobase
            cmbAno.Properties.Items.Add(strzeron(k, 4))
        Next
        cmbAno.Text = strzeron(Year(Today), 4)

        ' Option value 2 means no filter: the cost-centre lookup is disabled (though preset to the
        ' first centre), and the supplier button and label stay hidden until option 1 is chosen.
        radioCentro.EditValue = 2
        lookCentroCusto.EditValue = tbCentroCusto.Rows(0).Item("codigo")
        lookCentroCusto.Enabled = False
        radioFornecedor.EditValue = 2
        fraFornecedor.CustomHeaderButtons.Item(0).Properties.Enabled = False
        lblFornecedor.Visible = False

        ' Value 1 lists groups only; value 2 makes carrega_grid_grupos and carrega_grid_filtro add
        ' and fill a row per subgroup under its group.
        radioTipo.EditValue = 1
    End Sub

    ''' <summary>
    ''' Loads groups, subgroups and cost centres through the local service object when wc_tipoacesso
    ''' is "D", otherwise through a SOAP client from criar_obj_web(0). Returns False, after showing
    ''' an error, when any table comes back empty or a call throws; the wait indicator is closed on
    ''' every path.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbGrupo.Rows.Clear()
        tbCentroCusto.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbGrupo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
                tbSubGrupo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_subgrupo", "descricao", "")
                tbCentroCusto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            Else
                Dim lc_chamada As New SyteLio.webSyteLio.ServiceSoapClient()
                lc_chamada = criar_obj_web(0)
                tbGrupo = lc_chamada.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
                tbSubGrupo = lc_chamada.carrega_cadastro_padrao(wc_wregcliente, "cp_subgrupo", "descricao", "")
                tbCentroCusto = lc_chamada.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbGrupo) Or tb_Vazia(tbSubGrupo) Or tb_Vazia(tbCentroCusto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Only the cost-centre table is bound to a control; groups and subgroups are read
            ' directly by carrega_grid_grupos.
            CpccustoBindingSource.DataSource = tbCentroCusto
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Option 1 selects a single supplier, enabling the frame's first header button, which opens
    ''' the search, and showing the chosen name.
    ''' </summary>
    Private Sub radioFornecedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioFornecedor.SelectedIndexChanged
        If radioFornecedor.EditValue = 1 Then
            fraFornecedor.CustomHeaderButtons.Item(0).Properties.Enabled = True
            lblFornecedor.Visible = True
        Else
            fraFornecedor.CustomHeaderButtons.Item(0).Properties.Enabled = False
            lblFornecedor.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the shared stFornecedor structure to configure frmFornecedor as a selection-only dialog
    ''' with codigo reset to 0. The label changes only when the dialog leaves confirma True, and
    ''' SimpleButton5 later reads stFornecedor.codigo as the supplier filter.
    ''' </summary>
    Private Sub fraFornecedor_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraFornecedor.CustomButtonClick
        'Buscar Fornecedor
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = True
        frmFornecedor.ShowDialog()
        If stFornecedor.confirma Then
            lblFornecedor.Text = stFornecedor.fantasia
        End If
    End Sub

    Private Sub radioCentro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioCentro.SelectedIndexChanged
        ' Cost centre becomes selectable only for option 1; with option 2, SimpleButton5 sends 0
        ' as the centre.
        lookCentroCusto.Enabled = IIf(radioCentro.EditValue = 1, True, False)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Prints the current grid with the selected year in the title.
        botao_imprimir(GridControl1, GridView1, "Consulta Pagas Anual - Ano: " + cmbAno.Text, True)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dispose()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Runs the search; an empty supplier label is treated as no supplier chosen. Filters that
        ' are not selected are sent as 0, e.g. all centres with supplier 57 sends supplier 57,
        ' centre 0 and the year.
        If radioFornecedor.EditValue = 1 And lblFornecedor.Text = "" Then
            mensagem("Atenção!", "Selecione o fornecedor.")
            Exit Sub
        End If

        Dim wn_ano As Integer
        Dim wn_centro As Integer
        Dim wn_codfornecedor As Integer

        ' Converts the combo text to the integer year passed to the service.
        wn_ano = cmbAno.Text

        wn_centro = 0
        If radioCentro.EditValue = 1 Then
            wn_centro = lookCentroCusto.EditValue
        End If

        wn_codfornecedor = 0
        If radioFornecedor.EditValue = 1 Then
            wn_codfornecedor = stFornecedor.codigo
        End If
        tbContas.Rows.Clear()

        DsPagar.grafico_grupo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbContas = webservicelocal.dsPagar_consulta_anual(wc_wregcliente, wn_codfornecedor, wn_centro, wn_ano)
            Else
                Dim lc_chamada As New SyteLio.webSyteLio.ServiceSoapClient()
                lc_chamada = criar_obj_web(0)
                tbContas = lc_chamada.dsPagar_consulta_anual(wc_wregcliente, wn_codfornecedor, wn_centro, wn_ano)
            End If

            fechar_aguardando()
            If tb_Vazia(tbContas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            ' The order matters: rows must exist before payments are added, totals are summed from
            ' the filled rows, and the text columns are written last so the two total rows also
            ' get them.
            carrega_grid_grupos()
            carrega_grid_filtro()
            acerta_totais()
            colunas_string()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds consulta_anual with one row per group (tipo 1, codsubgrupo 0) and, in detailed
    ''' mode, one row per subgroup whose cod_grupo matches, placed right after its group (tipo 2).
    ''' Each new row is zeroed immediately, because zerar_meses_coluna works on the last row added.
    ''' </summary>
    Function carrega_grid_grupos()

        DsPagar.consulta_anual.Rows.Clear()
        For ln_grupo As Integer = 0 To tbGrupo.Rows.Count - 1
            Dim dr As DataRow
            dr = tbGrupo.Rows(ln_grupo)
            DsPagar.consulta_anual.Rows.Add()
            zerar_meses_coluna(1)
            DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1).Item("grupo") = dr.Item("descricao")
            DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1).Item("codgrupo") = dr.Item("codigo")
            DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1).Item("codsubgrupo") = 0

            If radioTipo.EditValue = 2 Then
                For ln_subgrupo As Integer = 0 To tbSubGrupo.Rows.Count - 1
                    ' The nested scan keeps tbSubGrupo's order within each group; for G groups and
                    ' S subgroups it makes G×S comparisons.
                    If tbGrupo.Rows(ln_grupo).Item("codigo") = tbSubGrupo.Rows(ln_subgrupo).Item("cod_grupo") Then
                        DsPagar.consulta_anual.Rows.Add()
                        zerar_meses_coluna(2)
                        DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1).Item("grupo") = tbSubGrupo.Rows(ln_subgrupo).Item("descricao")
                        DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1).Item("codgrupo") = dr.Item("codigo")
                        DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1).Item("codsubgrupo") = tbSubGrupo.Rows(ln_subgrupo).Item("codigo")
                    End If
                Next
            End If
            dr = Nothing
        Next
        Return True
    End Function

    ''' <summary>
    ''' For each payment, the month of dtpagamento picks the column index (a March date gives 3),
    ''' which relies on columns 1 to 12 of consulta_anual being JAN to DEZ. The amount goes to the
    ''' group row whose codgrupo equals chavegrupo and, in detailed mode, also to every row whose
    ''' codsubgrupo equals chaveconta, so a group row holds all its payments, including those also
    ''' counted in its subgroups.
    ''' </summary>
    Function carrega_grid_filtro()
        Dim ln_coluna As Byte
        Dim dr As DataRow
        For ln_c As Integer = 0 To tbContas.Rows.Count - 1
            dr = tbContas.Rows(ln_c)
            ln_coluna = qual_coluna(dr.Item("dtpagamento"))
            For ln_totais As Integer = 0 To DsPagar.consulta_anual.Rows.Count - 1
                ' Group rows are recognised by codsubgrupo 0.
                If DsPagar.consulta_anual.Rows(ln_totais).Item("codsubgrupo") = 0 Then
                    If dr.Item("chavegrupo") = DsPagar.consulta_anual.Rows(ln_totais).Item("codgrupo") Then
                        DsPagar.consulta_anual.Rows(ln_totais).Item(ln_coluna) = DsPagar.consulta_anual.Rows(ln_totais).Item(ln_coluna) + dr.Item("vlpago")
                    End If
                End If
                If radioTipo.EditValue = 2 Then
                    If dr.Item("chaveconta") = DsPagar.consulta_anual.Rows(ln_totais).Item("codsubgrupo") Then
                        DsPagar.consulta_anual.Rows(ln_totais).Item(ln_coluna) = DsPagar.consulta_anual.Rows(ln_totais).Item(ln_coluna) + dr.Item("vlpago")
                    End If
                End If

            Next
            dr = Nothing
        Next
        Return True
    End Function

    ''' <summary>
    ''' Writes each row's TOTAL as the sum of its twelve months, then appends a TOTAL row (tipo 3)
    ''' and a TOTAL ACUMULADO row (tipo 4). Only group rows (codsubgrupo 0) feed the grand totals,
    ''' since subgroup amounts are already contained in their group rows and would otherwise be
    ''' counted twice.
    ''' </summary>
    Function acerta_totais()
        Dim dr As DataRow
        Dim valor_linha As Single
        Dim vl_janc As Single = 0
        Dim vl_fevc As Single = 0
        Dim vl_marc As Single = 0
        Dim vl_abrc As Single = 0
        Dim vl_maic As Single = 0
        Dim vl_junc As Single = 0
        Dim vl_julc As Single = 0
        Dim vl_agoc As Single = 0
        Dim vl_setc As Single = 0
        Dim vl_outc As Single = 0
        Dim vl_novc As Single = 0
        Dim vl_dezc As Single = 0
        Dim vl_totalc As Single = 0

        For ln_totais As Integer = 0 To DsPagar.consulta_anual.Rows.Count - 1
            valor_linha = 0
            dr = DsPagar.consulta_anual.Rows(ln_totais)
            valor_linha = valor_linha + dr.Item("JAN")
            valor_linha = valor_linha + dr.Item("FEV")
            valor_linha = valor_linha + dr.Item("MAR")
            valor_linha = valor_linha + dr.Item("ABR")
            valor_linha = valor_linha + dr.Item("MAI")
            valor_linha = valor_linha + dr.Item("JUN")
            valor_linha = valor_linha + dr.Item("JUL")
            valor_linha = valor_linha + dr.Item("AGO")
            valor_linha = valor_linha + dr.Item("SET")
            valor_linha = valor_linha + dr.Item("OUT")
            valor_linha = valor_linha + dr.Item("NOV")
            valor_linha = valor_linha + dr.Item("DEZ")
            dr.Item("TOTAL") = valor_linha
            If dr.Item("codsubgrupo") = 0 Then
                vl_janc = vl_janc + dr.Item("JAN")
                vl_fevc = vl_fevc + dr.Item("FEV")
                vl_marc = vl_marc + dr.Item("MAR")
                vl_abrc = vl_abrc + dr.Item("ABR")
                vl_maic = vl_maic + dr.Item("MAI")
                vl_junc = vl_junc + dr.Item("JUN")
                vl_julc = vl_julc + dr.Item("JUL")
                vl_agoc = vl_agoc + dr.Item("AGO")
                vl_setc = vl_setc + dr.Item("SET")
                vl_outc = vl_outc + dr.Item("OUT")
                vl_novc = vl_novc + dr.Item("NOV")
                vl_dezc = vl_dezc + dr.Item("DEZ")
                vl_totalc = vl_totalc + dr.Item("TOTAL")
            End If
            dr = Nothing
        Next
        ' Appended after the loop, so the total rows are not summed into themselves.
        DsPagar.consulta_anual.Rows.Add()
        zerar_meses_coluna(3)
        With DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1)
            .Item("GRUPO") = "TOTAL"
            .Item("JAN") = vl_janc
            .Item("FEV") = vl_fevc
            .Item("MAR") = vl_marc
            .Item("ABR") = vl_abrc
            .Item("MAI") = vl_maic
            .Item("JUN") = vl_junc
            .Item("JUL") = vl_julc
            .Item("AGO") = vl_agoc
            .Item("SET") = vl_setc
            .Item("OUT") = vl_outc
            .Item("NOV") = vl_novc
            .Item("DEZ") = vl_dezc
            .Item("TOTAL") = vl_totalc
        End With

        ' Each month holds the running sum from January: with JAN 100 and FEV 50, FEV shows 150.
        ' TOTAL is the plain grand total, which equals the DEZ value.
        DsPagar.consulta_anual.Rows.Add()
        zerar_meses_coluna(4)
        With DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1)
            .Item("GRUPO") = "TOTAL ACUMULADO"
            .Item("JAN") = vl_janc
            .Item("FEV") = vl_janc + vl_fevc
            .Item("MAR") = vl_janc + vl_fevc + vl_marc
            .Item("ABR") = vl_janc + vl_fevc + vl_marc + vl_abrc
            .Item("MAI") = vl_janc + vl_fevc + vl_marc + vl_abrc + vl_maic
            .Item("JUN") = vl_janc + vl_fevc + vl_marc + vl_abrc + vl_maic + vl_junc
            .Item("JUL") = vl_janc + vl_fevc + vl_marc + vl_abrc + vl_maic + vl_junc + vl_julc
            .Item("AGO") = vl_janc + vl_fevc + vl_marc + vl_abrc + vl_maic + vl_junc + vl_julc + vl_agoc
            .Item("SET") = vl_janc + vl_fevc + vl_marc + vl_abrc + vl_maic + vl_junc + vl_julc + vl_agoc + vl_setc
            .Item("OUT") = vl_janc + vl_fevc + vl_marc + vl_abrc + vl_maic + vl_junc + vl_julc + vl_agoc + vl_setc + vl_outc
            .Item("NOV") = vl_janc + vl_fevc + vl_marc + vl_abrc + vl_maic + vl_junc + vl_julc + vl_agoc + vl_setc + vl_outc + vl_novc
            .Item("DEZ") = vl_janc + vl_fevc + vl_marc + vl_abrc + vl_maic + vl_junc + vl_julc + vl_agoc + vl_setc + vl_outc + vl_novc + vl_dezc
            .Item("TOTAL") = vl_totalc
        End With


        Return True
    End Function
    ''' <summary>
    ''' Month 1 to 12 of the payment date, used directly as a column index.
    ''' </summary>
    Function qual_coluna(ByVal wd_data As Date) As Byte
        qual_coluna = Month(wd_data)
    End Function

    ''' <summary>
    ''' Targets the last row of consulta_anual, so it must run right after Rows.Add. Zeroes columns
    ''' 1 to 13 so later additions start from 0 rather than DBNull, sets tipo, and commits with
    ''' AcceptChanges.
    ''' </summary>
    Function zerar_meses_coluna(ByVal wn_tipo As Integer) As Boolean
        For k As Integer = 1 To 13
            DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1).Item(k) = 0
        Next
        DsPagar.consulta_anual.Rows(DsPagar.consulta_anual.Rows.Count - 1).Item("tipo") = wn_tipo
        DsPagar.consulta_anual.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Fills the text column 16 positions after each month (month 1 goes to column 17) with the
    ''' value formatted "n2". For group and subgroup rows (tipo 1 or 2), a zero month is left blank;
    ''' total rows (tipo 3 and 4) always show the number, zeros included.
    ''' </summary>
    Function colunas_string() As Boolean
        For ln_totais As Integer = 0 To DsPagar.consulta_anual.Rows.Count - 1
            With DsPagar.consulta_anual.Rows(ln_totais)
                For ln_coluna As Integer = 1 To 12
                    If .Item("tipo") <= 2 Then
                        If .Item(ln_coluna) = 0 Then
                            .Item(ln_coluna + 16) = ""
                        Else
                            .Item(ln_coluna + 16) = Format(.Item(ln_coluna), "n2")
                        End If
                    Else
                        .Item(ln_coluna + 16) = Format(.Item(ln_coluna), "n2")
                    End If
                Next
            End With
        Next
        DsPagar.consulta_anual.AcceptChanges()
        Return True
    End Function
End Class
