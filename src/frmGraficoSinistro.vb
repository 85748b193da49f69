''' <summary>
''' Loads lookup tables from a server and uses them to fill the filter combos. When the button is
''' clicked it requests summary ("resumo") and detail ("detalhe") tables for the chosen filters and
''' measure, then works out each row's percentage and legend text. Load runs carrega_dataset and
''' then inicializa_combos, which reads the first row of each lookup table, so that order is
''' required. The button runs carrega_propostas, then the percentage pass, then sets the grid
''' captions and formats for the selected radioTipo. The print handlers use retorna_titulo for their
''' titles, and both server calls choose the local service or the SOAP client from wc_tipoacesso.
''' </summary>
Public Class frmGraficoSinistro
    ''' <summary>
    ''' Filled by carrega_dataset and read by inicializa_combos, which needs at least one row in
    ''' each of its four tables.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Holds the "resumo" and "detalhe" tables returned by the last button click; each request
    ''' replaces it.
    ''' </summary>
    Private ds As New DataSet

    Private Sub frmGraficoSinistro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On failure the form is disposed before inicializa_combos runs, so the Rows(0) reads
        ' there never meet a missing table.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' Marks every loaded row unchanged, so later edits start from a clean state.
        dsTabelas.AcceptChanges()
        inicializa_combos()
    End Sub

    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        ' Passes both date editors to the shared helper from the panel's custom button.
        aciona_data_completa(dtInicioData, dtFinalData)
    End Sub

    Function carrega_dataset() As Boolean
        Dim t1 As New dsApoio.TabelasSelectDataTable
        ' All five requests are queued in t1 and sent to the server in one call.
        inserir_pedido_select(t1, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(t1, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(t1, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        inserir_pedido_select(t1, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(t1, "sinistro_status", "sinistro_status", "*", "", 0, "", 0, "descricao")
        ' If the call throws before the new dataset is assigned, dsTabelas stays empty and the
        ' function returns False.
        dsTabelas.Tables.Clear()
        Try
            exibir_aguardando()
            ' "D" uses the local service object; any other value uses a SOAP client from
            ' criar_obj_web(0), which replaces the instance just created.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, t1)
            Else
                Dim wsegflex As New webSyteLio.ServiceSoapClient
                wsegflex = criar_obj_web(0)
                dsTabelas = wsegflex.carrega_lista_tabelas(wc_wregcliente, t1)
            End If
            fechar_aguardando()
            ' A dataset with no tables counts as failure, the same as an exception.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' Tables are found by name; a name the server left out gives a Nothing data
                ' source.
                Me.RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
                Me.SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
                Me.ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
                Me.ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")
                Me.SinistrostatusBindingSource.DataSource = dsTabelas.Tables("sinistro_status")
            End If
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Function inicializa_combos() As Boolean
        rData1.Checked = True
        rData2.Checked = True
        ' The default period runs from primeiro_dia(Today) to ultimo_dia(Today), and both bounds
        ' start enabled.
        dtInicioData.DateTime = primeiro_dia(Today)
        dtFinalData.DateTime = ultimo_dia(Today)
        dtInicioData.Enabled = True
        dtFinalData.Enabled = True

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        ' Each optional filter starts unchecked but preset to the key of its table's first row, so
        ' checking it shows a value at once; an empty table throws here.
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0).Item("codigo")
        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0).Item("codprod")
        rStatus.Checked = False
        cStatus.Enabled = False
        cStatus.EditValue = dsTabelas.Tables("sinistro_status").Rows(0).Item("codigo")
        rPessoa.Checked = False
        cPessoa.Enabled = False
        cPessoa.EditValue = dsTabelas.Tables("a_pessoa").Rows(0).Item("codigo")

        ' Measure 1 is the default; retorna_titulo and the grid formatting both branch on this
        ' value.
        radioTipo.EditValue = 1

        If stUsuario.cod_tipo = 3 Then
            ' Checking the box fires rProdutor_CheckedChanged, which enables cProdutor, so the
            ' next two lines must come after it to lock the user to cod_produtor.
            rProdutor.Checked = True
            rProdutor.Enabled = False
            cProdutor.Enabled = False
            cProdutor.EditValue = stUsuario.cod_produtor
        Else
            rProdutor.Enabled = True
        End If

        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If carrega_propostas() = False Then Exit Sub

        Dim i As Integer
        Dim aux As Single = 0
        Dim total As Single = 0
        ' The total comes from "resumo" only and is reused for the "detalhe" rows below.
        For i = 0 To ds.Tables("resumo").Rows.Count - 1
            With ds.Tables("resumo").Rows(i)
                total = total + .Item("totalcomissao")
            End With
        Next

        For i = 0 To ds.Tables("resumo").Rows.Count - 1
            With ds.Tables("resumo").Rows(i)
                ' A zero total would make the division fail, so every percentage becomes 0
                ' instead.
                If total = 0 Then
                    aux = 0
                Else
                    ' Share of the total to two decimals; for example, 25 out of a total of 200
                    ' gives 25*100/200 = 12.5.
                    aux = Math.Round(.Item("totalcomissao") * 100 / total, 2)
                End If
                ' Measure 1 formats the value as a count with no decimals. Other measures use two
                ' decimals, followed by literal_moeda when stRegiao.codigo is 2, or preceded by
                ' "R$ " otherwise.
                If radioTipo.EditValue = 1 Then
                    .Item("legenda") = .Item("descricao") & " = " & aux & " % = " & Format(.Item("totalcomissao"), "n0")
                Else
                    If stRegiao.codigo = 2 Then
                        .Item("legenda") = .Item("descricao") & " = " & aux & " % = " & Format(.Item("totalcomissao"), "###,###,##0.00") & " " & stRegiao.literal_moeda
                    Else
                        .Item("legenda") = .Item("descricao") & " = " & aux & " % = R$ " & Format(.Item("totalcomissao"), "###,###,##0.00")
                    End If
                End If
                .Item("porcentagem") = aux
            End With
        Next

        ' Detail percentages are measured against the summary total, not against a detail
        ' subtotal.
        For i = 0 To ds.Tables("detalhe").Rows.Count - 1
            With ds.Tables("detalhe").Rows(i)
                If total = 0 Then
                    aux = 0
                Else
                    aux = Math.Round(.Item("totalcomissao") * 100 / total, 2)
                End If
                If radioTipo.EditValue = 1 Then
                    .Item("legenda") = .Item("descricao") & " = " & aux & " % = " & Format(.Item("totalcomissao"), "n0")
                Else
                    If stRegiao.codigo = 2 Then
                        .Item("legenda") = .Item("descricao") & " = " & aux & " % = " & Format(.Item("totalcomissao"), "###,###,##0.00") & " " & stRegiao.literal_moeda
                    Else
                        .Item("legenda") = .Item("descricao") & " = " & aux & " % = R$ " & Format(.Item("totalcomissao"), "###,###,##0.00")
                    End If
                End If
                .Item("porcentagem") = aux
            End With
        Next

        ' Sets the caption and format of the shared value column for each measure; a value outside
        ' 1–4 leaves the previous settings unchanged.
        Select Case radioTipo.EditValue
            Case 1
                GridView1.Columns("totalcomissao").Caption = "Quantidade de Sinistros"
                GridView1.Columns("totalcomissao").DisplayFormat.FormatString = "n0"
                GridView1.Columns("totalcomissao").SummaryItem.DisplayFormat = "{0:n0}"
            Case 2
                GridView1.Columns("totalcomissao").Caption = "Valor Total dos Sinistros"
                GridView1.Columns("totalcomissao").DisplayFormat.FormatString = "n2"
                GridView1.Columns("totalcomissao").SummaryItem.DisplayFormat = "{0:n2}"
            Case 3
                GridView1.Columns("totalcomissao").Caption = "Valor Total Coberto"
                GridView1.Columns("totalcomissao").DisplayFormat.FormatString = "n2"
                GridView1.Columns("totalcomissao").SummaryItem.DisplayFormat = "{0:n2}"
            Case 4
                GridView1.Columns("totalcomissao").Caption = "Valor Total Indenizado"
                GridView1.Columns("totalcomissao").DisplayFormat.FormatString = "n2"
                GridView1.Columns("totalcomissao").SummaryItem.DisplayFormat = "{0:n2}"
        End Select

        Select Case radioTipo.EditValue
            Case 1
                GridView2.Columns("totalcomissao").Caption = "Quantidade de Sinistros"
                GridView2.Columns("totalcomissao").DisplayFormat.FormatString = "n0"
                GridView2.Columns("totalcomissao").SummaryItem.DisplayFormat = "{0:n0}"
                ' GridView2 also formats its first group summary, so group totals match the column
                ' format.
                GridView2.GroupSummary.Item(0).DisplayFormat = "{0:n0}"
            Case 2
                GridView2.Columns("totalcomissao").Caption = "Valor Total dos Sinistros"
                GridView2.Columns("totalcomissao").DisplayFormat.FormatString = "n2"
                GridView2.Columns("totalcomissao").SummaryItem.DisplayFormat = "{0:n2}"
                GridView2.GroupSummary.Item(0).DisplayFormat = "{0:n2}"
            Case 3
                GridView2.Columns("totalcomissao").Caption = "Valor Total Coberto"
                GridView2.Columns("totalcomissao").DisplayFormat.FormatString = "n2"
                GridView2.Columns("totalcomissao").SummaryItem.DisplayFormat = "{0:n2}"
                GridView2.GroupSummary.Item(0).DisplayFormat = "{0:n2}"
            Case 4
                GridView2.Columns("totalcomissao").Caption = "Valor Total Indenizado"
                GridView2.Columns("totalcomissao").DisplayFormat.FormatString = "n2"
                GridView2.Columns("totalcomissao").SummaryItem.DisplayFormat = "{0:n2}"
                GridView2.GroupSummary.Item(0).DisplayFormat = "{0:n2}"
        End Select

    End Sub

    Function carrega_propostas() As Boolean
        Dim data1 As Integer = 0
        Dim data2 As Integer = 0
        Dim seguradora As Integer = 0
        Dim produtor As Integer = 0
        Dim status As Integer = 0
        Dim pessoa As Integer = 0

        ' The date flags send 1 when checked and 0 otherwise; an unchecked filter sends 0 instead
        ' of its combo value.
        If rData1.Checked Then data1 = 1
        If rData2.Checked Then data2 = 1
        If rSeguradora.Checked Then seguradora = cSeguradora.EditValue
        If rProdutor.Checked Then produtor = cProdutor.EditValue
        If rStatus.Checked Then status = cStatus.EditValue
        If rPessoa.Checked Then pessoa = cPessoa.EditValue
        ' Cleared first so that a failed call leaves no stale tables from an earlier request.
        ds.Tables.Clear()
        ' Both dates go through data12 and are always sent; data1 and data2 are what tell the
        ' server whether to use them.
        Dim i1 As Date = data12(dtInicioData.DateTime)
        Dim i2 As Date = data12(dtFinalData.DateTime)
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' radioTipo.EditValue is passed as the measure, so the server totals by the same
                ' choice used later for formatting.
                ds = webservicelocal.dsGraficosSinistro(wc_wregcliente, data1, data2, i1, i2, seguradora, produtor, status, radioTipo.EditValue, pessoa)
            Else
                Dim wsegflex As New webSyteLio.ServiceSoapClient
                wsegflex = criar_obj_web(0)
                ds = wsegflex.dsGraficosSinistro(wc_wregcliente, data1, data2, i1, i2, seguradora, produtor, status, radioTipo.EditValue, pessoa)
            End If
            fechar_aguardando()
            ' A dataset with no tables counts as failure, and the button handler then stops before
            ' the percentage pass.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' The binding sources are repointed to the new tables on every successful request.
                Me.ComissoesGraficoBindingSource.DataSource = ds.Tables("resumo")
                Me.GraficosinistrodetalhadoBindingSource.DataSource = ds.Tables("detalhe")
            End If
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub rData1_CheckedChanged(sender As Object, e As EventArgs) Handles rData1.CheckedChanged
        ' Each checkbox only enables its editor; carrega_propostas reads Checked, not Enabled, to
        ' decide what to send.
        dtInicioData.Enabled = rData1.Checked
    End Sub

    Private Sub rData2_CheckedChanged(sender As Object, e As EventArgs) Handles rData2.CheckedChanged
        dtFinalData.Enabled = rData2.Checked
    End Sub

    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        cSeguradora.Enabled = rSeguradora.Checked
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        cProdutor.Enabled = rProdutor.Checked
    End Sub

    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        cStatus.Enabled = rStatus.Checked
    End Sub
    Private Sub rPessoa_CheckedChanged(sender As Object, e As EventArgs) Handles rPessoa.CheckedChanged
        cPessoa.Enabled = rPessoa.Checked
    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        Dim titulo_ As String = ""

        Dim printLink As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ' Stretch mode scales the chart to the landscape page set below, with left and right
        ' margins of 40.
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        printLink.Component = ChartControl1
        ' The header handler is attached before CreateDocument builds the pages.
        AddHandler CType(printLink, DevExpress.XtraPrinting.LinkBase).CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        ' The shared title variable is set before CreateDocument builds the document.
        wc_auxtitulogrid = retorna_titulo()
        printLink.Margins.Left = 40
        printLink.Margins.Right = 40
        printLink.Landscape = True
        ' Show the report preview window.
        printLink.CreateDocument()
        printLink.ShowPreview()

    End Sub

    Private Sub navImprimirRelatorio_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirRelatorio.LinkClicked
        ' Prints the summary grid (GridControl1/GridView1) with the measure's title.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, retorna_titulo(), False)
    End Sub

    Function retorna_titulo() As String
        Dim amostra As String = ""
        Dim zona As String = ""

        ' Maps measures 1–4 to titles; any other value returns an empty string.
        Select Case radioTipo.EditValue
            Case 1
                amostra = "Sinistros por Quantidade"
            Case 2
                amostra = "Sinistros por Valor Total"
            Case 3
                amostra = "Sinistros por Valor Coberto"
            Case 4
                amostra = "Sinistros por Valor Indenizado"
        End Select

        Return amostra
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and releases its controls and bindings.
        Me.Dispose()
    End Sub

End Class
