''' <summary>
''' Shows a client's score as a chart of active policies per ramo and a production grid with totals.
''' Load fills the seg_grupo binding source and takes the client from frmInicial's current grid row,
''' and the header button lets the user pick another client. SimpleButton1 requests dsScoreCliente,
''' then runs preencher_descricao_original, gerar_legendas and totalizar_valores in that order on
''' the returned "ramo" and "producao" tables. The dsGrafico field is state shared by the option
''' change, both print links and the totals, and an empty table set means no query has run yet.
''' </summary>
Public Class frmScore
    Private tbGrupo As New DataTable
    Private dsGrafico As New DataSet
    '
    ' Carrega tela
    '
    Private Sub frmScore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If the group table cannot be loaded, the form disposes itself instead of opening without
        ' it.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        '
        ' layout do grid
        '
        carregar_layout_grid(GridView1, Me.Name)
        optVer.EditValue = 1
        dtInicioData.DateTime = Today.AddYears(-1)
        optData.EditValue = 1
        optRelaciona.EditValue = False
        ChartControl1.Titles(0).Text = "Seguros Ativos"
        ' With no valid row in frmInicial's grid, codcli stays 0, which SimpleButton1 treats as no
        ' client chosen.
        If Not linha_valida(frmInicial.GridView1) Then
            lblCliente.Text = ""
            stPropostasGeral.codcli = 0
        Else
            lblCliente.Text = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1))("nome")
            stPropostasGeral.codcli = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1))("codcli")
        End If
        ' Users whose cod_tipo is 3 cannot use the header button that picks another client.
        If stUsuario.cod_tipo = 3 Then
            Me.GroupControl5.CustomHeaderButtons.Item(0).Properties.Enabled = False
        Else
            Me.GroupControl5.CustomHeaderButtons.Item(0).Properties.Enabled = True
        End If

    End Sub
    Public Function carrega_dataset() As Boolean
        '
        ' Popula Tabelas
        '
        tbGrupo.Clear()
        dsGrafico.Tables.Clear()
        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D", webservicelocal is called directly; otherwise a SOAP
            ' client from criar_obj_web(0) makes the same call with the same arguments.
            If wc_tipoacesso = "D" Then
                tbGrupo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seg_grupo", "descricao", "")
            Else
                Dim auxweb As New webSyteLio.ServiceSoapClient
                auxweb = criar_obj_web(0)
                tbGrupo = auxweb.carrega_cadastro_padrao(wc_wregcliente, "seg_grupo", "descricao", "")
            End If
            fechar_aguardando()
            ' When tb_Vazia returns True, the error is shown and False is returned, so Load closes
            ' the form.
            If tb_Vazia(tbGrupo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            SeggrupoBindingSource.DataSource = tbGrupo
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub GroupControl5_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        ' seleciona cliente
        stClienteSeleciona.confirma = False
        stClienteSeleciona.codtipo = 1
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = False
        stClienteSeleciona.codclirelaciona = 0
        frmBuscarCadastro.ShowDialog()
        If Not stClienteSeleciona.confirma Then Exit Sub
        lblCliente.Text = stClienteSeleciona.nome
        ' seta cliente das propostas
        stPropostasGeral.codcli = stClienteSeleciona.codcli
    End Sub
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If stPropostasGeral.codcli = 0 Then
            mensagem("Atenção!", "Selecione o cliente para consulta.")
            Exit Sub
        End If
        dsGrafico.Tables.Clear()
        Dim wd_inicio As Date
        ' The start date goes through data12 before being sent as the query's lower bound, and
        ' optData and optRelaciona pass their EditValue as is.
        wd_inicio = data12(dtInicioData.DateTime)
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsGrafico = webservicelocal.dsScoreCliente(wc_wregcliente, stPropostasGeral.codcli, wd_inicio, optData.EditValue, optRelaciona.EditValue)
            Else
                Dim auxweb As New webSyteLio.ServiceSoapClient
                auxweb = criar_obj_web(0)
                dsGrafico = auxweb.dsScoreCliente(wc_wregcliente, stPropostasGeral.codcli, wd_inicio, optData.EditValue, optRelaciona.EditValue)
            End If
            fechar_aguardando()
            ' A reply with no tables counts as a server failure and leaves the bindings unchanged.
            If dsGrafico.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
            ' descricao_original must be filled before gerar_legendas runs, because gerar_legendas
            ' rebuilds descricao from it.
            preencher_descricao_original(dsGrafico.Tables("ramo"))
            gerar_legendas(dsGrafico.Tables("ramo"))
            AtivasramoBindingSource.DataSource = dsGrafico.Tables("ramo")
            ScoreClienteBindingSource.DataSource = dsGrafico.Tables("producao")
            totalizar_valores()
        Catch ex As Exception
            erro_comum(ex.Message)
        End Try

    End Sub
    Private Sub optVer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVer.SelectedIndexChanged
        If dsGrafico.Tables.Count = 0 Then Exit Sub
        ' Changing the display option only rebuilds the legend text; no new request is made.
        gerar_legendas(dsGrafico.Tables("ramo"))
    End Sub
    ''' <summary>
    ''' Copies each row's descricao into descricao_original so later legend rebuilds start from the
    ''' plain text instead of adding to an earlier suffix; AcceptChanges then leaves the rows
    ''' unmodified.
    ''' </summary>
    Public Function preencher_descricao_original(ByVal tb As DataTable) As Boolean
        Dim actr As Integer
        For actr = 0 To tb.Rows.Count - 1
            With tb.Rows(actr)
                .Item("descricao_original") = .Item("descricao")
            End With
        Next
        tb.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Sums qtd over all rows, then rewrites each descricao from descricao_original, appending the
    ''' count when optVer is 1 and otherwise the share of the total rounded to two decimals. For
    ''' example, rows Auto with qtd 30 and Vida with qtd 10 give a total of 40, so Auto becomes
    ''' "Auto/30" or "Auto = 75 %".
    ''' </summary>
    Public Function gerar_legendas(ByVal tb As DataTable) As Boolean
        Dim actr As Integer
        Dim wn_porc As Single = 0
        Dim wn_tot As Single = 0
        For actr = 0 To tb.Rows.Count - 1
            With tb.Rows(actr)
                wn_tot += .Item("qtd")
            End With
        Next
        For actr = 0 To tb.Rows.Count - 1
            With tb.Rows(actr)
                wn_porc = Math.Round((.Item("qtd") * 100) / wn_tot, 2)
                If optVer.EditValue = 1 Then
                    .Item("descricao") = .Item("descricao_original") & "/" & Format(.Item("qtd"), "n0")
                Else
                    .Item("descricao") = .Item("descricao_original") & " = " & wn_porc & " %"
                End If
            End With
        Next
        tb.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Sums parcelacalculo, valorcomissao, qtdsinistros and valorsinistros over every producao row
    ''' into the four labels, then puts the sum of qtd over the ramo rows in the chart title, such
    ''' as "Seguros Ativos: 40" for qtd 30 and 10. Both tables must already exist, so it runs only
    ''' after a query returned them.
    ''' </summary>
    Public Function totalizar_valores() As Boolean
        Dim actr As Integer
        Dim wn_tot_premio As Single = 0
        Dim wn_tot_comissao As Single = 0
        ' The claim count is summed as an Integer and shown without decimals, while the money
        ' totals are Single and shown with two.
        Dim wn_tot_sinistros As Integer = 0
        Dim wn_tot_tot_sinistros As Single = 0
        Dim wn_qtd_total As Integer = 0
        For actr = 0 To dsGrafico.Tables("producao").Rows.Count - 1
            With dsGrafico.Tables("producao").Rows(actr)
                wn_tot_premio += .Item("parcelacalculo")
                wn_tot_comissao += .Item("valorcomissao")
                wn_tot_sinistros += .Item("qtdsinistros")
                wn_tot_tot_sinistros += .Item("valorsinistros")
            End With
        Next
        lblPremio.Text = Format(wn_tot_premio, "n2")
        lblComissao.Text = Format(wn_tot_comissao, "n2")
        lblQtdSinistros.Text = Format(wn_tot_sinistros, "n0")
        lblValorSinistros.Text = Format(wn_tot_tot_sinistros, "n2")
        '
        ' Ramos
        For actr = 0 To dsGrafico.Tables("ramo").Rows.Count - 1
            With dsGrafico.Tables("ramo").Rows(actr)
                wn_qtd_total += .Item("qtd")
            End With
        Next
        ChartControl1.Titles(0).Text = "Seguros Ativos: " & Format(wn_qtd_total, "n0")
        Return True
    End Function
    Private Sub navImprimir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Nothing is printed before a query has run or when the producao table has no rows.
        If dsGrafico.Tables.Count = 0 Then Exit Sub
        If dsGrafico.Tables("producao").Rows.Count = 0 Then Exit Sub
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Score do Cliente " & lblCliente.Text & " a partir de " & format_data(dtInicioData.DateTime), False)
    End Sub
    Private Sub navImprimirGrafico_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirGrafico.LinkClicked
        If dsGrafico.Tables.Count = 0 Then Exit Sub
        If dsGrafico.Tables("ramo").Rows.Count = 0 Then Exit Sub
        Dim aux_msg As String = ""
        ' The chart is printed through its own link, stretched onto a landscape page with 40-unit
        ' side margins.
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Component = ChartControl1
        ' The header handler is attached and wc_auxtitulogrid is set before CreateDocument, so
        ' both are in place when the document is built.
        AddHandler link.CreateMarginalHeaderArea, AddressOf ImpressaoDev.Link_CreateMarginalHeaderArea
        wc_auxtitulogrid = "Score do Cliente " & lblCliente.Text & " a partir de " & format_data(dtInicioData.DateTime)
        link.Margins.Left = 40
        link.Margins.Right = 40
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()


    End Sub
    Private Sub navSair_LinkClicked_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarLayout.Click
        ' The grid layout is saved and deleted under this form's Name, the same key Load uses to
        ' restore it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
