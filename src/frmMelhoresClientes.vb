''' <summary>
''' A filter form that fetches lookup tables from a server, lets the user pick filters, and asks the
''' same service for a client table that it shows in a grid. On load it restores the grid layout,
''' requests all lookup tables in one batch, binds them to the combos and sets defaults;
''' inicializa_combos must run after carrega_dataset because it reads the first row of those tables.
''' The Filtrar link turns each checked filter into a flag or code, where 0 means unused, and binds
''' the returned table to the grid. Each filter checkbox enables its own editor, and the type option
''' switches the period caption and the parcela_total column.
''' </summary>
Public Class frmMelhoresClientes
    ''' <summary>
    ''' dsTabelas is replaced wholesale by the service result in carrega_dataset; tbPropostas is
    ''' cleared and then replaced on each filter run.
    ''' </summary>
    Public dsTabelas As New DataSet, tbPropostas As New DataTable
    Private Sub frmMelhoresClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The layout is keyed by Me.Name, the same key the save and delete layout buttons use.
        Rotinas.carregar_layout_grid(GridView1, Me.Name)
        ' On failure the form is disposed before inicializa_combos runs, because that method would
        ' fail on missing lookup tables.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        dsTabelas.AcceptChanges()
        inicializa_combos()
    End Sub
    Function carrega_dataset() As Boolean
        ' dsA holds the batch of table requests; each call adds one request with a table name, a
        ' column list and, in the last argument, a sort expression such as "codigo desc".
        Dim dsA As New dsApoio.TabelasSelectDataTable
        '-------------------------------------------------------------------------------------------------------------
        Rotinas.inserir_pedido_select(dsA, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        Rotinas.inserir_pedido_select(dsA, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        Rotinas.inserir_pedido_select(dsA, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        Rotinas.inserir_pedido_select(dsA, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "descricao")
        Rotinas.inserir_pedido_select(dsA, "com_tipolanca", "com_tipolanca", "codigo,descricao", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(dsA, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(dsA, "a_truefalse", "a_truefalse", "*", "", 0, "", 0, "codigo desc")
        Rotinas.inserir_pedido_select(dsA, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(dsA, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")

        '-------------------------------------------------------------------------------------------------------------
        dsTabelas.Tables.Clear()
        tbPropostas.Clear()

        Try
            Call Rotinas.exibir_aguardando()
            ' A value of "D" calls webservicelocal directly; any other value goes through the SOAP
            ' client from criar_obj_web(0). Both branches take the same arguments and return a
            ' DataSet.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsA)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wc_wregcliente, dsA)
            End If
            ' The wait indicator is closed on both the success and the exception path so it never
            ' stays open.
            Call Rotinas.fechar_aguardando()
            ' A DataSet with no tables counts as failure; returning False makes the Load handler
            ' dispose the form.
            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            ' Binding is by table name, so each name here must match a name requested in dsA
            ' above.
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")
            ComtipolancaBindingSource.DataSource = dsTabelas.Tables("com_tipolanca")
            AstatuspropostaBindingSource.DataSource = dsTabelas.Tables("a_statusproposta")
            AtruefalseBindingSource.DataSource = dsTabelas.Tables("a_truefalse")
            ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")
            AtipopropostaBindingSource.DataSource = dsTabelas.Tables("a_tipoproposta")

            carrega_dataset = True
        Catch ee As Exception
            Call Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ee.Message)
            carrega_dataset = False
        End Try
    End Function
    Function inicializa_combos() As Boolean
        ' Value 1 selects production and 2 selects installments; these values must match the cases
        ' in optTipo_SelectedIndexChanged.
        optTipo.EditValue = 1 'producao
        fraPeriodo.Text = "Período de Produção"
        GridView1.Columns("parcela_total").Visible = False


        ' This value is sent as the last argument to dsProducaoMelhoresClientes.
        SpinEdit1.Value = 30

        ' The start and end date filters begin checked, covering the current month from its first
        ' day to its last.
        rData1.Checked = True
        rData2.Checked = True
        dtInicioData.DateTime = Rotinas.primeiro_dia(Today)
        dtFinalData.DateTime = Rotinas.ultimo_dia(Today)
        dtInicioData.Enabled = True
        dtFinalData.Enabled = True

        rRamo.Checked = False
        cRamo.Enabled = False
        ' Rows(0) needs each lookup table to have at least one row. An empty table throws here,
        ' and the Load handler does not catch it.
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

        ' Status is the only code filter checked by default, so a first Filtrar click already
        ' sends a status code.
        rStatus.Checked = True
        cStatus.Enabled = True
        cStatus.EditValue = dsTabelas.Tables("a_statusproposta").Rows(0).Item("codigo")

        rEmitido.Checked = False
        cEmitido.Enabled = False
        cEmitido.EditValue = dsTabelas.Tables("a_truefalse").Rows(0).Item("codigo")

        rVigencia1.Checked = False
        rVigencia2.Checked = False
        dtVigencia1.DateTime = Rotinas.primeiro_dia(Today)
        dtVigencia2.DateTime = Rotinas.ultimo_dia(Today)
        dtVigencia1.Enabled = False
        dtVigencia2.Enabled = False

        rEmissao1.Checked = False
        rEmissao2.Checked = False
        dtEmissao1.DateTime = Rotinas.primeiro_dia(Today)
        dtEmissao2.DateTime = Rotinas.ultimo_dia(Today)
        dtEmissao1.Enabled = False
        dtEmissao2.Enabled = False

        ' For cod_tipo 3 the producer filter is locked to the user's own producer code. Setting
        ' Checked to True raises rProdutor_CheckedChanged, which enables cProdutor, so the disable
        ' on the next lines must come after it.
        If stUsuario.cod_tipo = 3 Then  '3- produtor externo
            rProdutor.Checked = True
            rProdutor.Enabled = False
            cProdutor.Enabled = False
            cProdutor.EditValue = stUsuario.cod_produtor
        Else
            rProdutor.Enabled = True
        End If
        Return True
    End Function
    Private Sub navFiltrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        carrega_propostas()
    End Sub
    Function carrega_propostas() As Boolean
        ' Every flag and code starts at 0, which tells the service that filter is unused. A
        ' checked filter sets its flag to 1 or passes its combo code.
        Dim wdata1 As Integer = 0, wdata2 As Integer = 0, wariscod As Integer = 0, wseguradoracod As Integer = 0, wprodutorcod As Integer = 0, wgrupocod As Integer = 0
        Dim wstatuscod As Integer = 0, wemitido As Integer = 0, wvigencia1 As Integer = 0, wvigencia2 As Integer = 0
        Dim wemissao1 As Integer = 0, wemissao2 As Integer = 0, wsemfiltro As Boolean = False

        ' wsemfiltro becomes True as soon as any filter is checked; it stays False only when none
        ' is.
        If rData1.Checked = True Then wdata1 = 1 : wsemfiltro = True
        If rData2.Checked = True Then wdata2 = 1 : wsemfiltro = True
        ' EditValue is converted implicitly to Integer, so the combo's value member must be
        ' numeric.
        If rRamo.Checked = True Then wariscod = cRamo.EditValue : wsemfiltro = True
        If rSeguradora.Checked = True Then wseguradoracod = cSeguradora.EditValue : wsemfiltro = True
        If rProdutor.Checked = True Then wprodutorcod = cProdutor.EditValue : wsemfiltro = True
        If rGrupo.Checked = True Then wgrupocod = cGrupo.EditValue : wsemfiltro = True
        If rStatus.Checked = True Then wstatuscod = cStatus.EditValue : wsemfiltro = True
        If rEmitido.Checked = True Then
            ' Emitido uses three states: 0 means not filtered, 1 means the combo holds True, 2
            ' means it holds False.
            If cEmitido.EditValue = True Then wemitido = 1 Else wemitido = 2
            wsemfiltro = True
        End If
        If rVigencia1.Checked = True Then wvigencia1 = 1 : wsemfiltro = True
        If rVigencia2.Checked = True Then wvigencia2 = 1 : wsemfiltro = True
        If rEmissao1.Checked = True Then wemissao1 = 1 : wsemfiltro = True
        If rEmissao2.Checked = True Then wemissao2 = 1 : wsemfiltro = True

        ' With no filter checked, nothing is sent to the server and the current grid is kept.
        If wsemfiltro = False Then
            Rotinas.mensagem("Atenção!", "Selecione pelo menos um filtro.")
            carrega_propostas = False
            Exit Function
        End If

        ' The bound table is emptied before the call. If the call fails or returns nothing, the
        ' grid stays bound to this cleared table and shows no rows.
        tbPropostas.Rows.Clear()

        ' All six dates pass through data12 and are always sent, even when their flags are 0; the
        ' flags mark which ones apply.
        Dim data1 As Date = Rotinas.data12(dtInicioData.DateTime)
        Dim data2 As Date = Rotinas.data12(dtFinalData.DateTime)
        Dim vigencia1 As Date = Rotinas.data12(dtVigencia1.DateTime)
        Dim vigencia2 As Date = Rotinas.data12(dtVigencia2.DateTime)
        Dim emissao1 As Date = Rotinas.data12(dtEmissao1.DateTime)
        Dim emissao2 As Date = Rotinas.data12(dtEmissao2.DateTime)

        Try
            Call Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' This argument order must match the service signature exactly, and the SOAP
                ' branch below repeats the same list.
                tbPropostas = webservicelocal.dsProducaoMelhoresClientes(wc_wregcliente, optTipo.EditValue, wdata1, wdata2, data1, data2, wariscod, wseguradoracod, wprodutorcod,
                                                                         wgrupocod, wstatuscod, wemitido, wvigencia1, wvigencia2, vigencia1, vigencia2, wemissao1, wemissao2, emissao1, emissao2,
                                                                         SpinEdit1.Value)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbPropostas = ws.dsProducaoMelhoresClientes(wc_wregcliente, optTipo.EditValue, wdata1, wdata2, data1, data2, wariscod, wseguradoracod, wprodutorcod,
                                                            wgrupocod, wstatuscod, wemitido, wvigencia1, wvigencia2, vigencia1, vigencia2, wemissao1, wemissao2, emissao1, emissao2,
                                                            SpinEdit1.Value)
            End If
            Call Rotinas.fechar_aguardando()
            ' An empty result shows the same error as a failed load and returns False, so "no
            ' matches" and "server failure" look identical to the user.
            If tb_Vazia(tbPropostas) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_propostas = False
                Exit Function
            End If
            ' The grid is rebound to the new table because the assignment above replaced the
            ' object the binding source held.
            MelhoresclientesBindingSource.DataSource = tbPropostas
            carrega_propostas = True
        Catch ee As Exception
            Call Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ee.Message)
            carrega_propostas = False
        End Try
    End Function

    ''' <summary>
    ''' Each checkbox handler only toggles its editor's Enabled state. The editor's value is read in
    ''' carrega_propostas only when its checkbox is checked.
    ''' </summary>
    Private Sub rData1_CheckedChanged(sender As Object, e As EventArgs) Handles rData1.CheckedChanged
        dtInicioData.Enabled = rData1.Checked
    End Sub

    Private Sub rData2_CheckedChanged(sender As Object, e As EventArgs) Handles rData2.CheckedChanged
        dtFinalData.Enabled = rData2.Checked
    End Sub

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

    Private Sub rVigencia1_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia1.CheckedChanged
        dtVigencia1.Enabled = rVigencia1.Checked
    End Sub

    Private Sub rVigencia2_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia2.CheckedChanged
        dtVigencia2.Enabled = rVigencia2.Checked
    End Sub

    Private Sub rEmissao1_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao1.CheckedChanged
        dtEmissao1.Enabled = rEmissao1.Checked
    End Sub

    Private Sub rEmissao2_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao2.CheckedChanged
        dtEmissao2.Enabled = rEmissao2.Checked
    End Sub


    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        cStatus.Enabled = rStatus.Checked
    End Sub

    Private Sub rEmitido_CheckedChanged(sender As Object, e As EventArgs) Handles rEmitido.CheckedChanged
        cEmitido.Enabled = rEmitido.Checked
    End Sub

    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged
        ' Only values 1 and 2 are handled; any other value leaves the caption and the column as
        ' they were.
        Select Case optTipo.EditValue
            Case 1 'produção
                fraPeriodo.Text = "Período de Produção"
                GridView1.Columns("parcela_total").Visible = False
            Case 2 'parcelas
                fraPeriodo.Text = "Vencimeto da Parcela"
                GridView1.Columns("parcela_total").Visible = True
        End Select

    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The grid is printed as currently laid out and filtered, with "Melhores Clientes" as the
        ' title.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Melhores Clientes", False)
        Exit Sub
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form without saving the grid layout; that happens only through
        ' cmdSalvarLayout.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is saved under Me.Name, so the restore in the Load handler picks it up next
        ' time.
        Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        ' Each date group's header button passes its own pair of start and end editors to
        ' aciona_data_completa.
        Rotinas.aciona_data_completa(dtInicioData, dtFinalData)
    End Sub
    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        Rotinas.aciona_data_completa(dtVigencia1, dtVigencia2)
    End Sub
    Private Sub GroupControl6_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl6.CustomButtonClick
        Rotinas.aciona_data_completa(dtEmissao1, dtEmissao2)
    End Sub
End Class
