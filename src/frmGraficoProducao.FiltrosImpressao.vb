' Builds a commission and claims chart from server data and filter controls. On load, the form
' fetches five lookup tables in one request, fills the filter combos and sets default period and
' options. The Filter link runs carrega_comissoes and then carrega_sinistros, which fill the
' shared tbComissoes and tbSinistro through either webservicelocal or a SOAP client, chosen by
' wc_tipoacesso. It then derives each row's share, legend and claim ratio, fills the side totals
' and binds the results. The two print links output the grid or the chart, each titled with
' retorna_titulo.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Menu
Imports DevExpress.Data
Imports DevExpress.DataProcessing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Google.Apis.Drive.v3.Data

Partial Public Class frmGraficoProducao
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmGraficoProducao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' When the lookups fail, the form is disposed and Load exits before any of the Rows(0)
        ' reads below can run.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        'carrega filtros ja
        optData.EditValue = 1   'data de referencia
        fraPeriodo.Text = "Período Data de Produção"

        ' Both boxes start checked, so carrega_comissoes and carrega_sinistros send doc_data = 1
        ' and doc_endosso = 1 until the user clears them.
        rData1.Checked = True
        rData2.Checked = True

        dtInicioData.DateTime = primeiro_dia(Today())
        dtFinalData.DateTime = ultimo_dia(Today())
        dtInicioData.Enabled = True
        dtFinalData.Enabled = True

        optTipo.EditValue = 1   'relatorio sintetico
        optStatus.EditValue = 1 'mostrar as efetivadas

        GridControl1.Visible = True
        navLista.Caption = "Ocultar Lista"


        lblComissao.Text = ""
        lblSinistro.Text = ""

        ' Each optional filter starts unchecked with its combo disabled but already set to the
        ' first lookup row's code. Checking the box later therefore sends a real code, and while
        ' it stays unchecked the loaders send 0.
        rRamo.Checked = False
        cRamo.Enabled = False
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0).Item("codigo")
        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0).Item("codigo")
        rProdutor.Checked = False
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0).Item("codprod")
        rGrupo.Checked = False
        cGrupo.Enabled = False
        cGrupo.EditValue = dsTabelas.Tables("seg_grupo").Rows(0).Item("codigo")
        rTipo.Checked = False
        cTipo.Enabled = False
        cTipo.EditValue = dsTabelas.Tables("a_tipoproposta").Rows(0).Item("codigo")

        rDocumentos.EditValue = 3   'todos

        GridView1.Columns("doc_produtivo").Caption = "Novos e Renovações"

        Call carregar_layout_grid(GridView1, Me.Name)

        ' The two detail flags are reset to their defaults on every load. configurado is only ever
        ' set to True here, never cleared, so a True from an earlier state remains when both flags
        ' are False.
        stProducaoDetalhada.datapessoas = stProducaoDetalhada.padrao_datapessoas
        stProducaoDetalhada.primeiraparcela = stProducaoDetalhada.padrao_primeiraparcela

        If stProducaoDetalhada.datapessoas = True Or stProducaoDetalhada.primeiraparcela = True Then
            stProducaoDetalhada.configurado = True
        End If

        ' The label mirrors configurado, the same flag carrega_comissoes uses to choose between
        ' the OpcoesFatura query and the plain query.
        If stProducaoDetalhada.configurado = True Then
            lblOpcoesFatura.Text = "CONFIGURADO"
            lblOpcoesFatura.ForeColor = System.Drawing.Color.Black
            lblOpcoesFatura.Font = New Font("Tahoma", 12, FontStyle.Regular)
        Else
            lblOpcoesFatura.Text = "NÃO CONFIGURADO"
            lblOpcoesFatura.ForeColor = System.Drawing.Color.Gray
            lblOpcoesFatura.Font = New Font("Tahoma", 10, FontStyle.Regular)
        End If

        ' A type 3 user is locked to their own producer. Setting rProdutor.Checked fires
        ' rProdutor_CheckedChanged, which enables cProdutor, so cProdutor is disabled again on the
        ' following lines, in that order.
        If stUsuario.cod_tipo = 3 Then 'usuario produtor deve ser produtor
            rProdutor.Checked = True
            rProdutor.Enabled = False
            cProdutor.Enabled = False
            cProdutor.EditValue = stUsuario.cod_produtor
        Else
            rProdutor.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Queues one select per lookup table (name, columns, sort field) into tb and sends them all in
    ''' a single call, then binds each returned table by name. It returns False after showing the
    ''' error when no tables come back or any exception is thrown.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim tb As New dsApoio.TabelasSelectDataTable
        Call inserir_pedido_select(tb, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(tb, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(tb, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        Call inserir_pedido_select(tb, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(tb, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")

        ' Existing lookups and commission rows are cleared before the request, so a failed reload
        ' leaves nothing from the previous one.
        dsTabelas.Tables.Clear()
        tbComissoes.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tb)
            Else
                Dim servicow As New webSyteLio.ServiceSoapClient
                ' The client created on the line above is replaced by the one returned from
                ' criar_obj_web. The report loaders pass 5 instead of 0.
                servicow = criar_obj_web(0)
                dsTabelas = servicow.carrega_lista_tabelas(wc_wregcliente, tb)
            End If

            fechar_aguardando()

            ' Only the table count is checked here, not whether each table has rows.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")
            AtipopropostaBindingSource.DataSource = dsTabelas.Tables("a_tipoproposta")

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    'acionar as datas de forma correta
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(dtInicioData, dtFinalData)
    End Sub


    ''' <summary>
    ''' The loaders' Boolean results are ignored, so the totals below are computed from whatever
    ''' tbComissoes and tbSinistro hold after the calls.
    ''' </summary>
    Private Sub navFiltrar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        '-- carregar dataset na grid
        carrega_comissoes()
        '-- carrega datset de sinistro (valores absolutos de sinistro)
        carrega_sinistros()

        'pegar totais de cada 
        Dim totalcomissao_geral As Single = 0
        Dim totalcomissaoreal_geral As Single = 0
        Dim sinistro_geral As Single = 0
        Dim sinistro_porcentagem As Single = 0

        Dim i, j As Integer
        Dim li As DataRow

        ' Both overall totals sum every returned row, including rows with a negative totalcomissao
        ' that are removed later for one binding.
        For i = 0 To tbComissoes.Rows.Count - 1
            li = tbComissoes.Rows(i)
            totalcomissao_geral += li("totalcomissao")
            totalcomissaoreal_geral += li("totalcomissaoreal")
        Next

        For i = 0 To tbSinistro.Rows.Count - 1
            li = tbSinistro.Rows(i)
            ' A null claim value is written back as 0 in tbSinistro itself, so the matching loop
            ' further down copies 0 rather than DBNull.
            If IsDBNull(li("valorsinistro")) Then
                li("valorsinistro") = 0
            End If
            sinistro_geral += li("valorsinistro")
        Next

        'determina a porcentagem
        For i = 0 To tbComissoes.Rows.Count - 1
            ' Each row's share of total commission is rounded to two decimals. For example, rows
            ' of 300 and 700 give 30 and 70. The legend reads description = share % = amount, with
            ' an R$ prefix, or with literal_moeda after the amount when the region code is 2.
            li = tbComissoes.Rows(i)
            Dim PercentualCorretagem As Single = 0
            If totalcomissao_geral <> 0 Then
                PercentualCorretagem = Math.Round((li("totalcomissao") * 100) / totalcomissao_geral, 2)
            End If
            If stRegiao.codigo = 2 Then
                li("legenda") = li("descricao") & " = " & PercentualCorretagem & " % = " & Format(li("totalcomissao"), "###,###,##0.00") & " " & stRegiao.literal_moeda
            Else
                li("legenda") = li("descricao") & " = " & PercentualCorretagem & " % = R$ " & Format(li("totalcomissao"), "###,###,##0.00")
            End If
            li("porcentagem") = PercentualCorretagem
        Next

        'acrescenta o valor total do sinistro 
        For i = 0 To tbComissoes.Rows.Count - 1
            ' Claims are joined to commissions by matching the descricao text, and when several
            ' claim rows match, the last one wins. sinistropremio is claims as a percentage of
            ' commission: 150 in claims on 300 in commission gives 50. Rows with no match or with
            ' zero commission keep 0.
            li = tbComissoes.Rows(i)
            li("valorsinistro") = 0
            li("sinistropremio") = 0
            For j = 0 To tbSinistro.Rows.Count - 1
                If li("descricao") = tbSinistro.Rows(j).Item("descricao") Then
                    li("valorsinistro") = tbSinistro.Rows(j).Item("valorsinistro")
                    If li("totalcomissao") <> 0 Then
                        li("sinistropremio") = (100 * tbSinistro.Rows(j).Item("valorsinistro")) / li("totalcomissao")
                    End If
                End If
            Next
        Next

        'mostrar os valores a direita (totais de comissao e sinistro)
        Dim node_comissao As Single = 0
        ' The commission node is the real commission as a percentage of total commission, so 80 of
        ' 100 gives 80.00. If either total is zero, it stays 0.
        If totalcomissao_geral <> 0 And totalcomissaoreal_geral <> 0 Then
            node_comissao = (totalcomissaoreal_geral * 100) / totalcomissao_geral
            node_comissao = Math.Round(node_comissao, 2)
        End If
        lblComissao.Text = Format(node_comissao, "n2")

        If totalcomissao_geral <> 0 Then
            ' The overall claims ratio uses the same base as the per-row ratio: all claims times
            ' 100 over all commission.
            sinistro_porcentagem = (100 * sinistro_geral) / totalcomissao_geral
        End If
        lblSinistro.Text = Format(sinistro_porcentagem, "n2")

        Dim tb As New DataTable
        ' The copy keeps every row, negative totals included, for ComissoesGraficoBindingSource1.
        ' Only the original table is filtered below.
        tb = tbComissoes.Copy
        ComissoesGraficoBindingSource1.DataSource = tb

        ' The loop runs backwards so that deleting a row does not shift the indexes still to be
        ' visited. AcceptChanges then physically removes the deleted rows before the table is
        ' bound to ComissoesGraficoBindingSource.
        For j = tbComissoes.Rows.Count - 1 To 0 Step -1
            li = tbComissoes.Rows(j)
            If li("totalcomissao") < 0 Then
                li.Delete()
            End If
        Next

        tbComissoes.AcceptChanges()
        ComissoesGraficoBindingSource.DataSource = tbComissoes

        Try
            ' The title takes the grid's totalcomissao column summary. Any exception while reading
            ' or formatting it falls back to the generic title.
            ChartControl1.Titles(0).Text = "Valor Total: " & Format(GridView1.Columns("totalcomissao").SummaryItem.SummaryValue, "n2")
        Catch ex As Exception
            ChartControl1.Titles(0).Text = "Lançamentos"
        End Try


    End Sub



    'carrega lista para o dataset
    Function carrega_comissoes() As Boolean
        ' Each checked box becomes a 1 flag or the selected combo code, and every unchecked filter
        ' is sent as 0. The date type, report type, status and document filter come straight from
        ' the option groups.
        Dim doc_endosso As Integer = 0 'se pega o numero do docato e do endosso consolidado
        Dim doc_data As Integer = 0 'se considera as datas de seletor abaixo
        Dim tipo_data As Integer = optData.EditValue
        Dim tipo_opcao As Integer = optTipo.EditValue
        Dim filtro_ramo As Integer = 0
        Dim filtro_seguradora As Integer = 0
        Dim filtro_produtor As Integer = 0
        Dim filtro_grupo As Integer = 0
        Dim filtro_documentos As Integer = rDocumentos.EditValue
        Dim filtro_tipo As Integer = 0

        If rData1.Checked = True Then
            doc_data = 1
        End If
        If rData2.Checked = True Then
            doc_endosso = 1
        End If
        If rRamo.Checked = True Then
            filtro_ramo = cRamo.EditValue
        End If
        If rSeguradora.Checked = True Then
            filtro_seguradora = cSeguradora.EditValue
        End If
        If rProdutor.Checked = True Then
            filtro_produtor = cProdutor.EditValue
        End If
        If rGrupo.Checked = True Then
            filtro_grupo = cGrupo.EditValue
        End If
        If rTipo.Checked = True Then
            filtro_tipo = cTipo.EditValue
        End If

        ' The rows are cleared first, then the table is replaced by the object the service
        ' returns.
        tbComissoes.Rows.Clear()

        Dim dtaInicio As Date = data12(dtInicioData.DateTime)
        Dim dtaFim As Date = data12(dtFinalData.DateTime)

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' The OpcoesFatura variant takes the same arguments as the plain query plus the
                ' datapessoas and primeiraparcela flags.
                If stProducaoDetalhada.configurado = True Then
                    tbComissoes = webservicelocal.dsGraficosProducaoOpcoesFatura(wc_wregcliente, doc_data, doc_endosso, dtaInicio, dtaFim, tipo_data, tipo_opcao, optStatus.EditValue, stProducaoDetalhada.datapessoas, stProducaoDetalhada.primeiraparcela, filtro_ramo, filtro_seguradora, filtro_produtor, filtro_grupo, filtro_documentos, filtro_tipo)
                Else
                    tbComissoes = webservicelocal.dsGraficosProducao(wc_wregcliente, doc_data, doc_endosso, dtaInicio, dtaFim, tipo_data, tipo_opcao, optStatus.EditValue, filtro_ramo, filtro_seguradora, filtro_produtor, filtro_grupo, filtro_documentos, filtro_tipo)
                End If
            Else

                Dim servicow As New webSyteLio.ServiceSoapClient
                servicow = criar_obj_web(5)

                If stProducaoDetalhada.configurado = True Then
                    tbComissoes = servicow.dsGraficosProducaoOpcoesFatura(wc_wregcliente, doc_data, doc_endosso, dtaInicio, dtaFim, tipo_data, tipo_opcao, optStatus.EditValue, stProducaoDetalhada.datapessoas, stProducaoDetalhada.primeiraparcela, filtro_ramo, filtro_seguradora, filtro_produtor, filtro_grupo, filtro_documentos, filtro_tipo)
                Else
                    tbComissoes = servicow.dsGraficosProducao(wc_wregcliente, doc_data, doc_endosso, dtaInicio, dtaFim, tipo_data, tipo_opcao, optStatus.EditValue, filtro_ramo, filtro_seguradora, filtro_produtor, filtro_grupo, filtro_documentos, filtro_tipo)
                End If

            End If

            fechar_aguardando()

            ' An empty result shows the error and returns False. The Filter handler still goes on
            ' to compute with the empty table.
            If tb_Vazia(tbComissoes) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    'carrega lista para o dataset
    Function carrega_sinistros() As Boolean
        ' Unlike carrega_comissoes, this loader reads neither optData nor optStatus, and
        ' configurado does not change which query is called.
        Dim doc_endosso As Integer = 0 'se pega o numero do docato e do endosso consolidado
        Dim doc_data As Integer = 0 'se considera as datas de seletor abaixo
        ' The claims query receives the period, the two date flags, the report type and the same
        ' ramo, seguradora, produtor, grupo and tipo filters as the commissions. The document filter
        ' only counts documents and is not sent.
        Dim tipo_opcao As Integer = optTipo.EditValue
        Dim filtro_ramo As Integer = 0
        Dim filtro_seguradora As Integer = 0
        Dim filtro_produtor As Integer = 0
        Dim filtro_grupo As Integer = 0
        Dim filtro_tipo As Integer = 0

        If rData1.Checked = True Then
            doc_data = 1
        End If
        If rData2.Checked = True Then
            doc_endosso = 1
        End If
        If rRamo.Checked = True Then
            filtro_ramo = cRamo.EditValue
        End If
        If rSeguradora.Checked = True Then
            filtro_seguradora = cSeguradora.EditValue
        End If
        If rProdutor.Checked = True Then
            filtro_produtor = cProdutor.EditValue
        End If
        If rGrupo.Checked = True Then
            filtro_grupo = cGrupo.EditValue
        End If
        If rTipo.Checked = True Then
            filtro_tipo = cTipo.EditValue
        End If

        ' Cleared first so that an exception during the request leaves the table empty rather than
        ' holding the previous filter's claims.
        tbSinistro.Rows.Clear()

        Dim dtaInicio As Date = data12(dtInicioData.DateTime)
        Dim dtaFim As Date = data12(dtFinalData.DateTime)

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbSinistro = webservicelocal.dsGraficosProducaoSinistros(wc_wregcliente, doc_data, doc_endosso, dtaInicio, dtaFim, tipo_opcao, filtro_ramo, filtro_seguradora, filtro_produtor, filtro_grupo, filtro_tipo)
            Else
                Dim servicow As New webSyteLio.ServiceSoapClient
                servicow = criar_obj_web(5)

                tbSinistro = servicow.dsGraficosProducaoSinistros(wc_wregcliente, doc_data, doc_endosso, dtaInicio, dtaFim, tipo_opcao, filtro_ramo, filtro_seguradora, filtro_produtor, filtro_grupo, filtro_tipo)
            End If

            fechar_aguardando()

            If tb_Vazia(tbSinistro) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Each filter checkbox only enables or disables its combo. The loaders decide from the
    ''' checkbox alone whether the combo value is sent.
    ''' </summary>
    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        cRamo.Enabled = rRamo.Checked
    End Sub
    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        cSeguradora.Enabled = rSeguradora.Checked
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        cProdutor.Enabled = rProdutor.Checked
    End Sub

    Private Sub rGrupo_CheckedChanged(sender As Object, e As EventArgs) Handles rGrupo.CheckedChanged
        cGrupo.Enabled = rGrupo.Checked
    End Sub

    Private Sub rTipo_CheckedChanged(sender As Object, e As EventArgs) Handles rTipo.CheckedChanged
        cTipo.Enabled = rTipo.Checked
    End Sub

    ''' <summary>
    ''' This only relabels the period frame. The chosen value is read again as tipo_data when
    ''' filtering, and a value outside 1 to 3 leaves the label unchanged.
    ''' </summary>
    Private Sub optData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optData.SelectedIndexChanged
        Select Case optData.EditValue
            Case 1
                fraPeriodo.Text = "Período Data de Produção"
            Case 2
                fraPeriodo.Text = "Período de Emissão da Apólice"
            Case 3
                fraPeriodo.Text = "Período de Início de Vigência"
        End Select
    End Sub

    ''' <summary>
    ''' The grid is made visible and the toggle caption is synced before printing, so the printed
    ''' grid matches what the hide toggle shows.
    ''' </summary>
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        navLista.Caption = "Ocultar Lista"
        GridControl1.Visible = True
        Call botao_imprimir(GridControl1, GridView1, retorna_titulo(), False)
    End Sub

    Private Sub navImprimirGrafico_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked

        Dim OpcaoTipo As String = ""
        ' A new printing system and link are created on each click, so the header handler attached
        ' below is bound only to this link.
        Dim compLink = New PrintableComponentLink(New PrintingSystem())

        ' Stretch mode makes the chart fill the printable width of the landscape page, which has
        ' 40-unit side margins.
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        compLink.Component = ChartControl1
        AddHandler compLink.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        ' The title is stored in wc_auxtitulogrid before CreateDocument, which is the call that
        ' raises CreateMarginalHeaderArea.
        wc_auxtitulogrid = retorna_titulo()

        compLink.Margins.Left = 40
        compLink.Margins.Right = 40
        compLink.Landscape = True
        compLink.CreateDocument()
        compLink.ShowPreview()
    End Sub

End Class
