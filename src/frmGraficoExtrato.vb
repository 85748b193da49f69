' Loads a per-description table of credit or debit entries from a web service for a chosen period,
' then shows it in a grid and a chart. The load handler sets defaults. The search button calls
' carrega_comissoes, which replaces the shared tbComissoes and binds it; the handler then writes a
' percentage and a legend into each row. retorna_titulo builds the period title that both print
' links use. The two checkboxes decide which date bounds are active, both in the query flags and
' in the title.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Public Class frmGraficoExtrato
    ''' <summary>
    ''' Replaced as a whole by each carrega_comissoes call. The button handler then fills its
    ''' legenda and porcentagem columns in place.
    ''' </summary>
    Dim tbComissoes As New DataTable
    ''' <summary>
    ''' Runs on Load even though its name says Leave. It starts with type "C", both bounds active
    ''' and the range from primeiro_dia to ultimo_dia of today. The grid is visible, and the caption
    ''' is set to match so the navLista toggle starts in step.
    ''' </summary>
    Private Sub frmGraficoExtrato_Leave(sender As Object, e As EventArgs) Handles MyBase.Load
        optTipo.EditValue = "C"
        rData1.Checked = True
        rData2.Checked = True
        dtInicioData.DateTime = primeiro_dia(Today())
        dtFinalData.DateTime = ultimo_dia(Today())
        dtInicioData.Enabled = True
        dtFinalData.Enabled = True
        GridControl1.Visible = True
        navLista.Caption = "Ocultar Lista"

    End Sub
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick

        aciona_data_completa(dtInicioData, dtFinalData)

    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The Boolean result is ignored. The loops below run over whatever tbComissoes holds,
        ' which is an empty row set when the load cleared it and then failed.
        carrega_comissoes()
        Dim pctlucro As Single = 0
        Dim nl As DataRow
        Dim tlucro As Single = 0
        Dim i As Integer
        ' First pass: totals every row's totalcomissao into tlucro, the divisor used by the second
        ' pass.
        For i = 0 To tbComissoes.Rows.Count - 1
            nl = tbComissoes.Rows(i)
            tlucro = tlucro + nl.Item("totalcomissao")
        Next
        For i = 0 To tbComissoes.Rows.Count - 1
            Dim nlx As DataRow = tbComissoes.Rows(i)
            ' Each share is the row total times 100 over the sum from the first pass, rounded to
            ' two places; 250 of a 1000 sum gives 25. A sum of zero gives every row a share of 0.
            If tlucro = 0 Then
                pctlucro = 0
            Else
                pctlucro = Math.Round(((nlx.Item("totalcomissao") * 100) / tlucro), 2)
            End If
            ' For region code 2 the amount is followed by stRegiao.literal_moeda; otherwise it is
            ' prefixed with "R$". For example, descricao "X" at 25 % of 250 gives "X = 25 % = R$
            ' 250.00", with separators taken from the current culture.
            If stRegiao.codigo = 2 Then
                nlx.Item("legenda") = nlx.Item("descricao") & " = " & pctlucro & " % = " & Format(nlx.Item("totalcomissao"), "###,###,##0.00") & " " & stRegiao.literal_moeda
            Else
                nlx.Item("legenda") = nlx.Item("descricao") & " = " & pctlucro & " % = R$ " & Format(nlx.Item("totalcomissao"), "###,###,##0.00")
            End If
            nlx.Item("porcentagem") = pctlucro
        Next
        Try
            ' Replaces the title that carrega_comissoes set with the grid column's summary value.
            ' If reading that summary throws, the generic "Lançamentos" is shown instead.
            ChartControl1.Titles(0).Text = "Valor Total: " & Format(GridView1.Columns("totalcomissao").SummaryItem.SummaryValue, "n2")
        Catch ex As Exception
            ChartControl1.Titles(0).Text = "Lançamentos"
        End Try


    End Sub

    ''' <summary>
    ''' Sends each bound as a 1/0 flag from its checkbox along with both dates passed through
    ''' data12. It queries webservicelocal when wc_tipoacesso is "D", otherwise a SOAP client from
    ''' criar_obj_web(0). It returns False after erro_comum when tb_Vazia reports the result empty
    ''' or when any step throws.
    ''' </summary>
    Public Function carrega_comissoes() As Boolean
        Dim iPeriodo1 As Integer = 0
        Dim iPeriodo2 As Integer = 0
        If rData1.Checked = True Then iPeriodo1 = 1
        If rData2.Checked = True Then iPeriodo2 = 1
        ' Clearing first means a failed call leaves no stale rows for the chart loops.
        tbComissoes.Rows.Clear()


        Dim dataInicio As Date = data12(dtInicioData.DateTime)
        Dim datafim As Date = data12(dtFinalData.DateTime)
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbComissoes = webservicelocal.dsGraficosExtrato(wc_wregcliente, iPeriodo1, iPeriodo2, dataInicio, datafim, optTipo.EditValue)
            Else
                Dim webconn As New webSyteLio.ServiceSoapClient
                webconn = criar_obj_web(0)
                tbComissoes = webconn.dsGraficosExtrato(wc_wregcliente, iPeriodo1, iPeriodo2, dataInicio, datafim, optTipo.EditValue)
            End If
            fechar_aguardando()
            If tb_Vazia(tbComissoes) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Rebinding to the new table refreshes the views attached to
            ' ComissoesGraficoBindingSource.
            ComissoesGraficoBindingSource.DataSource = tbComissoes
            If optTipo.EditValue = "C" Then

                ChartControl1.Titles(0).Text = "Lançamentos de Crédito"
            Else
                ChartControl1.Titles(0).Text = "Lançamentos de Débito"
            End If
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Shows the list before printing so the grid being printed is the visible one, and keeps the
    ''' toggle caption consistent.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        navLista.Caption = "Ocultar Lista"
        GridControl1.Visible = True
        botao_imprimir(GridControl1, GridView1, retorna_titulo(), False)

    End Sub

    ''' <summary>
    ''' Prints the chart stretched, in landscape with 40-unit side margins. The title is stored in
    ''' wc_auxtitulogrid before CreateDocument, which builds the pages and raises the header event.
    ''' </summary>
    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim titulotela As String = ""
        Dim printing As DevExpress.XtraPrinting.PrintingSystem = New DevExpress.XtraPrinting.PrintingSystem()
        Dim link As DevExpress.XtraPrinting.PrintableComponentLink = New DevExpress.XtraPrinting.PrintableComponentLink(printing)
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Component = ChartControl1
        AddHandler link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        VariaveisPublicas.wc_auxtitulogrid = retorna_titulo()
        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()
    End Sub
    ''' <summary>
    ''' For example, type "C" with both bounds checked gives "Lançamentos de Crédito - Período de
    ''' &lt;start&gt; até &lt;end&gt;". With neither bound checked, only the type text remains, and
    ''' a type other than C or D leaves it empty.
    ''' </summary>
    Public Function retorna_titulo() As String
        Dim titulotela As String = ""
        Dim tipoIndice As Object = optTipo.EditValue
        Select Case tipoIndice
            Case "C"
                titulotela = "Lançamentos de Crédito"
            Case "D"
                titulotela = "Lançamentos de Débito"
        End Select
        If rData1.Checked = True And rData2.Checked = True Then
            titulotela = titulotela & " - Período de " & format_data(dtInicioData.DateTime) & " até " & format_data(dtFinalData.DateTime)
        Else
            If rData1.Checked = True Then
                titulotela = titulotela & " - Período a partir de " & format_data(dtInicioData.DateTime)
            Else
                If rData2.Checked = True Then
                    titulotela = titulotela & " - Período até " & format_data(dtFinalData.DateTime)
                End If
            End If
        End If
        Return titulotela
    End Function
    ''' <summary>
    ''' The toggle relies on the exact caption text, so the strings here must match those set in
    ''' Load and navImprimir.
    ''' </summary>
    Private Sub navLista_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLista.LinkClicked
        If navLista.Caption = "Visualizar Lista" Then
            navLista.Caption = "Ocultar Lista"
            GridControl1.Visible = True
        Else
            navLista.Caption = "Visualizar Lista"
            GridControl1.Visible = False
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Each checkbox also controls whether its bound is flagged in the query and shown in the
    ''' title.
    ''' </summary>
    Private Sub rData1_CheckedChanged(sender As Object, e As EventArgs) Handles rData1.CheckedChanged
        dtInicioData.Enabled = rData1.Checked
    End Sub

    Private Sub rData2_CheckedChanged(sender As Object, e As EventArgs) Handles rData2.CheckedChanged
        dtFinalData.Enabled = rData2.Checked
    End Sub
End Class
