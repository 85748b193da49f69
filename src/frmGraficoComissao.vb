''' <summary>
''' Loads commission totals from a web service for a chosen date range, status and grouping, binds
''' them to ComissoesGraficoBindingSource, and prints the grid or the chart. Clicking SimpleButton5
''' calls carrega_comissoes, which replaces the shared tbComissoes table, and then writes each row's
''' percentage share and legend text back into that table. retorna_titulo builds the heading from
''' the status, the grouping and which date limits are checked. The grid print receives that heading
''' directly, while the chart print stores it in wc_auxtitulogrid before the document is generated.
''' The rData1 and rData2 checkboxes switch the start and end pickers on and off.
''' </summary>
Public Class frmGraficoComissao
    ''' <summary>
    ''' Shared by carrega_comissoes, which replaces it on every load, and the SimpleButton5 handler,
    ''' which edits its rows in place.
    ''' </summary>
    Dim tbComissoes As DataTable = New DataTable

    Private Sub frmGraficoComissao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        ' Status True means "to be received", so the frame caption set next matches what
        ' optStatus_SelectedIndexChanged would set.
        optStatus.EditValue = True
        fraPeriodo.Text = "Previsão para Recebimento"
        ' Both limits start checked and enabled, so retorna_titulo begins with a "from ... to"
        ' period.
        rData1.Checked = True
        rData2.Checked = True
        dtInicioData.DateTime = primeiro_dia(Today)
        dtFinalData.DateTime = ultimo_dia(Today)
        dtInicioData.Enabled = True
        dtFinalData.Enabled = True
        optTipo.EditValue = 1

        GridControl1.Visible = True
        navLista.Caption = "Ocultar Lista"
    End Sub

    Private Sub fraPeriodo_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick

        aciona_data_completa(dtInicioData, dtFinalData)
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click

        ' If the fetch throws, the table's rows were already cleared, so both loops below run zero
        ' times.
        carrega_comissoes()

        Dim i As Integer
        Dim percentual As Single = 0
        Dim valor As Single = 0

        ' First pass sums totalcomissao over all rows; the second pass needs this total as the
        ' denominator for each share.
        For i = 0 To tbComissoes.Rows.Count - 1
            Dim linha As DataRow = tbComissoes.Rows(i)
            valor += linha("totalcomissao")
        Next

        For i = 0 To tbComissoes.Rows.Count - 1
            Dim linha As DataRow = tbComissoes.Rows(i)
            ' The share is rounded to two decimals, so shares need not add to exactly 100: three
            ' equal rows give 33.33 each, 99.99 in all. A total of zero gives every row a share of 0.
            If valor = 0 Then
                percentual = 0
            Else
                ' Example: a row of 250 out of a total of 1000 gives 250 * 100 / 1000 = 25.
                percentual = Math.Round(((linha("totalcomissao") * 100) / valor), 2)
            End If

            ' Region code 2 puts stRegiao.literal_moeda after the amount. Every other code puts
            ' "R$" before it.
            If stRegiao.codigo = 2 Then
                linha("legenda") = linha("descricao") & " = " & percentual & " % = " & Format(linha("totalcomissao"), "###,###,##0.00") & " " & stRegiao.literal_moeda
            Else
                linha("legenda") = linha("descricao") & " = " & percentual & " % = R$ " & Format(linha("totalcomissao"), "###,###,##0.00")
            End If

            linha("porcentagem") = percentual

        Next
        Try
            ' The title uses the grid's summary of totalcomissao. If the column lookup or the
            ' summary formatting throws, the title falls back to "Lançamentos".
            ChartControl1.Titles(0).Text = "Valor Total: " & Format(GridView1.Columns("totalcomissao").SummaryItem.SummaryValue, "n2")
        Catch ex As Exception
            ChartControl1.Titles(0).Text = "Lançamentos"
        End Try
    End Sub
    ''' <summary>
    ''' tipo and status are sent as 1 when the start or end limit is checked, otherwise 0. Returns
    ''' True only after a table that tb_Vazia does not reject has been bound.
    ''' </summary>
    Function carrega_comissoes() As Boolean
        Dim tipo As Integer = 0
        Dim status As Integer = 0
        Dim tipoRelatorio As Integer = optTipo.EditValue
        Dim tipoStatus As Boolean = optStatus.EditValue

        If rData1.Checked = True Then tipo = 1
        If rData2.Checked = True Then status = 1
        tbComissoes.Rows.Clear()
        Dim dataI As Date = data12(dtInicioData.DateTime)
        Dim dataF As Date = data12(dtFinalData.DateTime)

        Try
            exibir_aguardando()
            ' Access type "D" uses webservicelocal. Any other type gets its client from
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbComissoes = webservicelocal.dsGraficosComissao(wc_wregcliente, tipo, status, dataI, dataF, tipoStatus, tipoRelatorio)
            Else
                Dim webservice As New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                tbComissoes = webservice.dsGraficosComissao(wc_wregcliente, tipo, status, dataI, dataF, tipoStatus, tipoRelatorio)
            End If
            fechar_aguardando()
            If tb_Vazia(tbComissoes) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Rebinding is needed because tbComissoes now refers to the newly returned table, not
            ' the one bound before.
            ComissoesGraficoBindingSource.DataSource = tbComissoes
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub optStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStatus.SelectedIndexChanged
        Dim v = optStatus.EditValue
        ' Uses the same two captions as the Load handler, so the frame text always reflects the
        ' current status.
        Select Case v
            Case True
                fraPeriodo.Text = "Previsão para Recebimento"
            Case False
                fraPeriodo.Text = "Período de Recebimento"
        End Select
    End Sub

    Private Sub navImprimir_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        navLista.Caption = "Ocultar Lista"
        ' Shows the grid again and resets the toggle caption so the two stay consistent.
        GridControl1.Visible = True
        botao_imprimir(GridControl1, GridView1, retorna_titulo, False)
    End Sub

    Private Sub navImprimirGrafico_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked

        Dim titulo As String = ""
        Dim printableChart As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        printableChart.Component = ChartControl1

        AddHandler printableChart.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        ' Assigned before CreateDocument, which is when the marginal header event is raised.
        wc_auxtitulogrid = retorna_titulo()
        printableChart.Margins.Left = 40
        printableChart.Margins.Right = 40
        printableChart.Landscape = True

        ' Generate the document 
        printableChart.CreateDocument()

        printableChart.ShowPreview()

    End Sub
    ''' <summary>
    ''' Example: status True, grouping 2, both limits checked gives "Comissões a Receber por
    ''' Seguradora - Período de &lt;start&gt; até &lt;end&gt;". A grouping outside 1 to 4 leaves the
    ''' base text empty. No checked limit adds no period.
    ''' </summary>
    Public Function retorna_titulo() As String
        Dim titulo As String = ""

        Select Case optStatus.EditValue
            Case True
                Select Case optTipo.EditValue
                    Case 1 : titulo = "Comissões a Receber por Ramo"
                    Case 2 : titulo = "Comissões a Receber por Seguradora"
                    Case 3 : titulo = "Comissões a Receber por Produtor"
                    Case 4 : titulo = "Comissões a Receber por Grupo"
                End Select
            Case False
                Select Case optTipo.EditValue
                    Case 1 : titulo = "Comissões Recebidas por Ramo"
                    Case 2 : titulo = "Comissões Recebidas por Seguradora"
                    Case 3 : titulo = "Comissões Recebidas por Produtor"
                    Case 4 : titulo = "Comissões Recebidas por Grupo"
                End Select
        End Select

        If rData1.Checked And rData2.Checked Then
            titulo += " - Período de " & format_data(dtInicioData.DateTime) & " até " & format_data(dtFinalData.DateTime)
        Else
            If rData1.Checked Then
                titulo += " - Período a partir de " & format_data(dtInicioData.DateTime)
            Else
                If rData2.Checked Then
                    titulo += " - Período até " & format_data(dtFinalData.DateTime)
                End If
            End If
        End If

        Return titulo
    End Function

    Private Sub navLista_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked

        ' The caption text is the only record of whether the grid is shown, so these captions must
        ' match the ones set in Load and in the print handler.
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            GridControl1.Visible = True
        Else
            navLista.Caption = "Visualizar Lista"
            GridControl1.Visible = False
        End If
    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        Me.Dispose()
    End Sub

    Private Sub rData1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rData1.CheckedChanged
        ' Disabling the picker matches carrega_comissoes, which sends 0 for an unchecked limit.
        dtInicioData.Enabled = rData1.Checked
    End Sub

    Private Sub rData2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rData2.CheckedChanged
        dtFinalData.Enabled = rData2.Checked
    End Sub
End Class
