Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraPrinting


''' <summary>
''' Production evolution chart (menu 400190): monthly premium, commission or number of proposals
''' for the chosen period and the same months of the three years before (dsGraficoEvolucaoProducao,
''' tables atual and menos1 to menos3), filtered by date kind, status, branch, insurer and producer.
''' The screen is the one of frmEvolucaoParcelas with the filters that query takes.
''' </summary>
Public Class frmEvolucaoProducao
    Public dsTabelas As DataSet = New DataSet
    Public dsWeb As DataSet = New DataSet


    Private Sub frmEvolucaoProducao_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' On a failed load the form is disposed instead of being shown with empty lookups.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            inicia_combos()
        End If

        ' Value 1 is "Barras"; the change handler applies the bar view.
        optTipoGrafico.EditValue = 1

    End Sub


    Public Function carrega_dataset() As Boolean

        Dim dsApoio As dsApoio.TabelasSelectDataTable = New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(dsApoio, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsApoio, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsApoio, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")

        ' Both sets are emptied so a reload never mixes old and new tables.
        dsTabelas.Tables.Clear()
        dsWeb.Tables.Clear()
        DsConsultas.EvolucaoProducao.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" calls the local object directly; any other value goes through the SOAP client.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsApoio)
            Else
                Dim wws As New webSyteLio.ServiceSoapClient
                wws = criar_obj_web(0)
                dsTabelas = wws.carrega_lista_tabelas(wc_wregcliente, dsApoio)
            End If

            fechar_aguardando()
            ' A result with no tables is treated as a server failure.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try


    End Function


    Public Function inicia_combos() As Boolean

        ' The default range starts two months before the current month. In January this crosses
        ' into November of the previous year.
        Dim wd_dataini As Date = Today.AddMonths(-2)

        ' Clear drops the design-time items, so only the seven years added below remain.
        cmbAno1.Properties.Items.Clear()
        cmbAno2.Properties.Items.Clear()

        ' Lists the current year and the six before it, newest first.
        For m As Integer = 0 To 6
            cmbAno1.Properties.Items.Add(strzeron(Today.AddYears(m * -1).Year, 4))
            cmbAno2.Properties.Items.Add(strzeron(Today.AddYears(m * -1).Year, 4))
        Next

        cmbMes1.EditValue = strzeron(wd_dataini.Month, 2)
        cmbAno1.EditValue = strzeron(wd_dataini.Year, 4)

        cmbMes2.EditValue = strzeron(Today.Month, 2)
        cmbAno2.EditValue = strzeron(Today.Year, 4)

        optComparar.EditValue = 0
        optData.EditValue = 1
        optTipo.EditValue = 1
        optStatus.EditValue = 0
        chkUltima.Checked = False
        GridView1.Columns("valor1").Visible = False
        GridView1.Columns("valor2").Visible = False
        GridView1.Columns("valor3").Visible = False
        ChartControl1.Series("Valor1").Visible = False
        ChartControl1.Series("Valor2").Visible = False
        ChartControl1.Series("Valor3").Visible = False

        rRamo.Checked = False
        cRamo.Enabled = False
        ' Each lookup table needs at least one row, or Rows(0) throws. The first code is a default
        ' so the combo already has a value when its checkbox is ticked.
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0).Item("codigo")

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0).Item("codigo")

        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0).Item("codprod")

        ' For cod_tipo 3, the producer filter is forced on and cannot be unticked. It is fixed to
        ' stUsuario.cod_produtor, so every query is limited to that producer.
        If stUsuario.cod_tipo = 3 Then
            rProdutor.Checked = True
            rProdutor.Enabled = False
            cProdutor.Enabled = False
            cProdutor.EditValue = stUsuario.cod_produtor
        Else
            rProdutor.Enabled = True
        End If

        NavBarControl3.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Collapsed

        Return True

    End Function


    Private Sub rRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rRamo.CheckedChanged
        Me.cRamo.Enabled = Me.rRamo.Checked
    End Sub


    Private Sub rSeguradora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rSeguradora.CheckedChanged
        Me.cSeguradora.Enabled = Me.rSeguradora.Checked
    End Sub


    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        Me.cProdutor.Enabled = Me.rProdutor.Checked
    End Sub


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The list pane starts collapsed (see inicia_combos), so it is expanded before the grid is
        ' printed.
        NavBarControl3.OptionsNavPane.NavPaneState = DevExpress.XtraNavBar.NavPaneState.Expanded
        GridControl1.Visible = True
        botao_imprimir(GridControl1, GridView1, "Evolução da Produção", False)
    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked

        Dim drefer As String = ""

        Dim pcl As PrintableComponentLink = New PrintableComponentLink(New PrintingSystem())

        ' Stretch scales the chart to fill the landscape page inside the 40-unit side margins.
        ChartControl1.OptionsPrint.SizeMode = PrintSizeMode.Stretch

        pcl.Component = ChartControl1

        AddHandler pcl.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        ' Set before CreateDocument, which raises CreateMarginalHeaderArea, so the value is in
        ' place when the header is built.
        wc_auxtitulogrid = "Evolução da Produção"

        pcl.Margins.Left = 40
        pcl.Margins.Right = 40

        pcl.Landscape = True
        pcl.CreateDocument()

        pcl.ShowPreview()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged
        ' Quantidade counts proposals alone (seg_proposta, without their launches), so the query
        ' has no production date for it: Produção is not offered then and Emissão takes its place.
        optData.Properties.Items(0).Enabled = optTipo.EditValue <> 3
        If optTipo.EditValue = 3 AndAlso optData.EditValue = 1 Then optData.EditValue = 2
    End Sub

    Private Sub optComparar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optComparar.SelectedIndexChanged
        ' The cases match the RadioGroupItem values 0 to 3. Each case sets all six flags, so the
        ' result never depends on the previous selection. The column field names and series names
        ' must match those set in the designer.
        Select Case optComparar.EditValue
            Case 0
                GridView1.Columns("valor1").Visible = False
                GridView1.Columns("valor2").Visible = False
                GridView1.Columns("valor3").Visible = False
                ChartControl1.Series("Valor1").Visible = False
                ChartControl1.Series("Valor2").Visible = False
                ChartControl1.Series("Valor3").Visible = False
            Case 1
                GridView1.Columns("valor1").Visible = True
                GridView1.Columns("valor2").Visible = False
                GridView1.Columns("valor3").Visible = False
                ChartControl1.Series("Valor1").Visible = True
                ChartControl1.Series("Valor2").Visible = False
                ChartControl1.Series("Valor3").Visible = False
            Case 2
                GridView1.Columns("valor1").Visible = True
                GridView1.Columns("valor2").Visible = True
                GridView1.Columns("valor3").Visible = False
                ChartControl1.Series("Valor1").Visible = True
                ChartControl1.Series("Valor2").Visible = True
                ChartControl1.Series("Valor3").Visible = False
            Case 3
                GridView1.Columns("valor1").Visible = True
                GridView1.Columns("valor2").Visible = True
                GridView1.Columns("valor3").Visible = True
                ChartControl1.Series("Valor1").Visible = True
                ChartControl1.Series("Valor2").Visible = True
                ChartControl1.Series("Valor3").Visible = True
        End Select
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If Not consiste_campos() Then
            Return
        End If

        ' The implicit String-to-Date conversion uses the current culture. The text is built as
        ' day/month/year, so it only reads the month correctly under a dd/MM culture.
        Dim wd_dataini As Date = "01/" + cmbMes1.Text + "/" + cmbAno1.Text
        Dim wd_datafim As Date = "01/" + cmbMes2.Text + "/" + cmbAno2.Text

        wd_datafim = ultimo_dia(wd_datafim)

        Dim wn_codramo As Integer = 0
        Dim wn_codseg As Integer = 0
        Dim wn_codprod As Integer = 0

        ' With a checkbox unticked, the code sent for that filter stays 0.
        If rRamo.Checked Then
            wn_codramo = cRamo.EditValue
        End If
        If rSeguradora.Checked Then
            wn_codseg = cSeguradora.EditValue
        End If
        If rProdutor.Checked Then
            wn_codprod = cProdutor.EditValue
        End If

        ' Cleared before the request, so a failed request leaves the grid and chart empty.
        DsConsultas.EvolucaoProducao.Rows.Clear()
        dsWeb.Tables.Clear()

        wd_dataini = data12(wd_dataini)
        wd_datafim = data12(wd_datafim)

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsWeb = webservicelocal.dsGraficoEvolucaoProducao(wc_wregcliente, wd_dataini, wd_datafim, optData.EditValue, optTipo.EditValue, wn_codramo, wn_codseg, wn_codprod, optStatus.EditValue, IIf(chkUltima.Checked, 1, 0))
            Else
                Dim wws As New webSyteLio.ServiceSoapClient
                wws = criar_obj_web(0)
                dsWeb = wws.dsGraficoEvolucaoProducao(wc_wregcliente, wd_dataini, wd_datafim, optData.EditValue, optTipo.EditValue, wn_codramo, wn_codseg, wn_codprod, optStatus.EditValue, IIf(chkUltima.Checked, 1, 0))
            End If

            fechar_aguardando()
            If dsWeb.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return
            End If

        Catch ex As Exception
            erro_comum(ex.Message)
            Return
        End Try

        Dim wn_row As Integer

        For wn_row = 0 To dsWeb.Tables("atual").Rows.Count - 1
            Dim Row1 As DataRow = dsWeb.Tables("atual").Rows(wn_row)
            ' Indexing by wn_row assumes the table was emptied at the start, so the row just added
            ' is always at position wn_row.
            DsConsultas.EvolucaoProducao.Rows.Add()
            DsConsultas.EvolucaoProducao.Rows(wn_row).Item("mes") = Row1.Item("mes")
            DsConsultas.EvolucaoProducao.Rows(wn_row).Item("ano") = Row1.Item("ano")
            DsConsultas.EvolucaoProducao.Rows(wn_row).Item("descricao") = retorna_descricao_mes_ano(Row1.Item("mes"), Row1.Item("ano"))
            DsConsultas.EvolucaoProducao.Rows(wn_row).Item("valor") = Row1.Item("valor")
            DsConsultas.EvolucaoProducao.Rows(wn_row).Item("valor1") = 0
            DsConsultas.EvolucaoProducao.Rows(wn_row).Item("valor2") = 0
            DsConsultas.EvolucaoProducao.Rows(wn_row).Item("valor3") = 0
            Row1 = Nothing
        Next
        ' All three earlier years are merged whatever optComparar says; that option only shows or
        ' hides columns and series. "atual" must be loaded first so matches are found. dsWeb must
        ' contain tables named menos1 to menos3, because indexing a missing name returns Nothing.
        meses_anteriores(1, "menos1")
        meses_anteriores(2, "menos2")
        meses_anteriores(3, "menos3")

        ' Marks every built row as unchanged, so the table holds no pending edits.
        DsConsultas.EvolucaoProducao.AcceptChanges()


    End Sub


    Public Function meses_anteriores(wn_anosatras As Integer, wc_tabela As String) As Boolean
        Dim wn_pos As Integer
        For wn_row = 0 To dsWeb.Tables(wc_tabela).Rows.Count - 1
            Dim Row1 As DataRow = dsWeb.Tables(wc_tabela).Rows(wn_row)
            wn_pos = -1
            For w1 = 0 To DsConsultas.EvolucaoProducao.Rows.Count - 1
                ' A row for a month of year Y from the earlier-year table belongs to the current
                ' row with the same month and year Y + wn_anosatras. For example, MAR of the
                ' previous year goes into MAR of the current year when wn_anosatras is 1. If
                ' several rows match, the last one wins.
                If Row1.Item("mes") = DsConsultas.EvolucaoProducao.Rows(w1).Item("mes") And Row1.Item("ano") + wn_anosatras = DsConsultas.EvolucaoProducao.Rows(w1).Item("ano") Then
                    wn_pos = w1
                End If
            Next
            ' An earlier-year month with no current-period row gets a new row appended after the
            ' existing ones, with valor 0. The grid can then show months outside the chosen range.
            If wn_pos = -1 Then
                DsConsultas.EvolucaoProducao.Rows.Add()
                wn_pos = DsConsultas.EvolucaoProducao.Rows.Count - 1
                DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("mes") = Row1.Item("mes")
                DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("ano") = Row1.Item("ano") + wn_anosatras
                DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("descricao") = retorna_descricao_mes_ano(Row1.Item("mes"), Row1.Item("ano") + wn_anosatras)
                DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor") = 0
                Select Case wn_anosatras
                    Case 1
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor1") = Row1.Item("valor")
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor2") = 0
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor3") = 0
                    Case 2
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor1") = 0
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor2") = Row1.Item("valor")
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor3") = 0
                    Case 3
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor1") = 0
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor2") = 0
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor3") = Row1.Item("valor")
                End Select
            Else
                Select Case wn_anosatras
                    Case 1
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor1") = Row1.Item("valor")
                    Case 2
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor2") = Row1.Item("valor")
                    Case 3
                        DsConsultas.EvolucaoProducao.Rows(wn_pos).Item("valor3") = Row1.Item("valor")
                End Select
            End If
            Row1 = Nothing
        Next
        Return True
    End Function


    ''' <summary>
    ''' Builds labels such as "MAR/" followed by the year text. A month outside 1 to 12 gives an
    ''' empty prefix, so the label starts with "/".
    ''' </summary>
    Public Function retorna_descricao_mes_ano(wn_mes As Integer, wn_ano As Integer) As String
        retorna_descricao_mes_ano = ""
        Select Case wn_mes
            Case 1
                retorna_descricao_mes_ano = "JAN"
            Case 2
                retorna_descricao_mes_ano = "FEV"
            Case 3
                retorna_descricao_mes_ano = "MAR"
            Case 4
                retorna_descricao_mes_ano = "ABR"
            Case 5
                retorna_descricao_mes_ano = "MAI"
            Case 6
                retorna_descricao_mes_ano = "JUN"
            Case 7
                retorna_descricao_mes_ano = "JUL"
            Case 8
                retorna_descricao_mes_ano = "AGO"
            Case 9
                retorna_descricao_mes_ano = "SET"
            Case 10
                retorna_descricao_mes_ano = "OUT"
            Case 11
                retorna_descricao_mes_ano = "NOV"
            Case 12
                retorna_descricao_mes_ano = "DEZ"
        End Select
        retorna_descricao_mes_ano = retorna_descricao_mes_ano + "/" & strzeron(wn_ano, 4)
    End Function

    Public Function consiste_campos() As Boolean
        ' Years are compared first, and months only when the years are equal. 11 of one year to 02
        ' of the next passes, while 03 to 01 of the same year is rejected. Val of empty text is 0.
        If Val(cmbAno2.Text) < Val(cmbAno1.Text) Then
            mensagem("Atenção!", "Mês/Ano de início deve ser menor ou igual ao Mês/Ano final.")
            Return False
        Else
            If Val(cmbAno2.Text) = Val(cmbAno1.Text) Then
                If Val(cmbMes2.Text) < Val(cmbMes1.Text) Then
                    mensagem("Atenção!", "Mês/Ano de início deve ser menor ou igual ao Mês/Ano final.")
                    Return False
                End If
            End If
            Return True
        End If
    End Function

    Private Sub optTipoGrafico_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipoGrafico.SelectedIndexChanged

        ' Series are addressed by index, in designer order: Valor3, Valor2, Valor1, Valor. Adding
        ' or reordering series changes which ones these lines reach.
        If optTipoGrafico.EditValue = 1 Then
            ChartControl1.Series(0).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
            ChartControl1.Series(1).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
            ChartControl1.Series(2).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
            ChartControl1.Series(3).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
        Else
            ChartControl1.Series(0).ChangeView(DevExpress.XtraCharts.ViewType.Line)
            ChartControl1.Series(1).ChangeView(DevExpress.XtraCharts.ViewType.Line)
            ChartControl1.Series(2).ChangeView(DevExpress.XtraCharts.ViewType.Line)
            ChartControl1.Series(3).ChangeView(DevExpress.XtraCharts.ViewType.Line)
        End If

    End Sub


End Class
