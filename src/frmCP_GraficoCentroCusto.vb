''' <summary>
''' Loads cost-center payables totals for a date range and a type chosen in radioTipo (1 or 2),
''' binds them to a grid and chart, and prints either one. SimpleButton5 fetches the table through
''' webservicelocal when wc_tipoacesso is "D" and through a SOAP client otherwise, then swaps the
''' grid caption to match the type. The print handlers build their titles from the same dates and
''' type, so changing the editors after fetching makes titles disagree with the data shown.
''' </summary>
Public Class frmCP_GraficoCentroCusto
    Dim tbTitulo As New DataTable
    Private Sub frmCP_GraficoCentroCusto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbTitulo.Rows.Clear()
        radioTipo.EditValue = 1

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
    End Sub
    Private Sub fraMesAnoPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraMesAnoPeriodo.CustomButtonClick
        Call aciona_data_completa(dtInicio, dtFinal)
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim di As Date = data12(dtInicio.DateTime)
        Dim df As Date = data12(dtFinal.DateTime)

        ' The binding source may still point at this same table object, so clearing it empties the
        ' grid at once; after a failed or empty fetch the grid stays empty.
        tbTitulo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbTitulo = webservicelocal.dsPagar_grafico_centrocusto(VariaveisPublicas.wc_wregcliente, di, df, radioTipo.EditValue)
            Else
                Dim svc As New webSyteLio.ServiceSoapClient
                svc = criar_obj_web(0)
                tbTitulo = svc.dsPagar_grafico_centrocusto(wc_wregcliente, di, df, radioTipo.EditValue)
            End If

            ' Closed before the empty check so the waiting indicator never stays up when the
            ' method exits early.
            fechar_aguardando()

            ' Returns before rebinding, so the binding source keeps the cleared table.
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            GraficogrupoBindingSource.DataSource = tbTitulo

            ' Any radioTipo value other than 1 or 2 leaves the previous caption in place.
            Select Case radioTipo.EditValue
                Case 1
                    GridView1.Columns("valor").Caption = "Valor à Pagar"
                Case 2
                    GridView1.Columns("valor").Caption = "Valor Pago"
            End Select

            GridView1.Focus()
        Catch ex As Exception
            ' Also closed here because the exception can be thrown before the normal close above.
            Call fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' A radioTipo value other than 1 or 2 prints nothing.
        Select Case radioTipo.EditValue
            Case 1
                botao_imprimir(GridControl1, GridView1, "Contas à Pagar por Centro de Custo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
            Case 2
                botao_imprimir(GridControl1, GridView1, "Contas Pagas por Centro de Custo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
        End Select


    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim adicional As String = ""
        Dim printLink As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        printLink.Component = ChartControl1
        AddHandler printLink.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        ' The title goes into the shared wc_auxtitulogrid before CreateDocument, which raises the
        ' header event.
        Select Case radioTipo.EditValue
            Case 1
                wc_auxtitulogrid = "Contas à Pagar por Centro de Custo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
            Case 2
                wc_auxtitulogrid = "Contas Pagas por Centro de Custo - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
        End Select

        printLink.Margins.Left = 40
        printLink.Margins.Right = 40

        printLink.Landscape = True
        printLink.CreateDocument()
        printLink.ShowPreview()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
