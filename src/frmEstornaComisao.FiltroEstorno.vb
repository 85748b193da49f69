' Lets the user find commission settlement entries and reverse them. On load it fetches the
' insurer, producer and proposal-group tables and binds them to their lookups. The search button
' then fills tbComissoes, the grid's source, filtered by optional period, insurer and client.
' Every server call goes to webservicelocal when wc_tipoacesso is "D", and otherwise to a SOAP
' client returned by criar_obj_web(0). Ticked chkestorna rows are sent one by one to
' estornar_baixa. The detail commands copy the focused row into the shared st* structures before
' opening another form.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Helpers

Partial Public Class frmEstornaComisao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The saved grid layout is restored before anything else. If the lookup tables fail to load,
    ''' the form is disposed. Otherwise the defaults are set: the period filter is on and covers the
    ''' current month from primeiro_dia to ultimo_dia, the insurer filter is on, and the client
    ''' filter is off.
    ''' </summary>
    Private Sub frmEstornaComisao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        carregar_layout_grid(Me.GridView1, Me.Name)

        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            radioData.EditValue = 1
            dtVence1.Enabled = True
            dtVence2.Enabled = True
            dtVence1.DateTime = primeiro_dia(Today())
            dtVence2.DateTime = ultimo_dia(Today())

            radioSeguradora.EditValue = 1
            lookSeguradora.Enabled = True
            ' Row 0 exists here because carrega_dataset returns True only after tb_Vazia was False
            ' for tbSeguradora.
            lookSeguradora.EditValue = tbSeguradora.Rows(0).Item("codigo")

            ' Value 2 turns the client filter off, so a search sends an empty client.
            radioCliente.EditValue = 2
            txtCliente.Text = ""
        End If

        ' The grid starts empty until the user runs a search.
        tbComissoes.Rows.Clear()

    End Sub
    Private Sub GroupControl6_CustomButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl6.CustomButtonClick
        aciona_data_completa(dtVence1, dtVence2)
    End Sub
    ''' <summary>
    ''' Returns True only when all three tables arrive and pass tb_Vazia and are bound to their
    ''' binding sources. An empty table or an exception shows erro_comum and returns False, which
    ''' makes the load handler dispose the form. The waiting indicator is closed on both paths.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbSeguradora.Rows.Clear()
        tbProdutor.Rows.Clear()
        tbGrupoProposta.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbSeguradora = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
                tbProdutor = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbGrupoProposta = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seg_grupo", "codigo", "")
            Else
                ' A new client is created and then replaced by the object from criar_obj_web(0),
                ' which is the one actually used.
                Dim WS_SyteLio As New webSyteLio.ServiceSoapClient
                WS_SyteLio = criar_obj_web(0)
                tbSeguradora = WS_SyteLio.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
                tbProdutor = WS_SyteLio.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbGrupoProposta = WS_SyteLio.carrega_cadastro_padrao(wc_wregcliente, "seg_grupo", "codigo", "")
            End If
            fechar_aguardando()
            ' Or, unlike OrElse, evaluates all three checks. Any single empty table fails the
            ' whole load.
            If tb_Vazia(tbSeguradora) Or tb_Vazia(tbProdutor) Or tb_Vazia(tbGrupoProposta) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            SeguradorasBindingSource.DataSource = tbSeguradora
            ProdutoresBindingSource.DataSource = tbProdutor
            SeggrupoBindingSource.DataSource = tbGrupoProposta
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub radioData_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioData.SelectedIndexChanged
        ' Value 1 means filter by period. Any other value disables both editors, and the search
        ' then uses its wide default range.
        If radioData.EditValue = 1 Then
            dtVence1.Enabled = True
            dtVence2.Enabled = True
        Else
            dtVence1.Enabled = False
            dtVence2.Enabled = False
        End If
    End Sub
    Private Sub radioSeguradora_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSeguradora.SelectedIndexChanged
        If radioSeguradora.EditValue = 1 Then
            lookSeguradora.Enabled = True
        Else
            lookSeguradora.Enabled = False
        End If
    End Sub
    Private Sub radioCliente_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioCliente.SelectedIndexChanged
        If radioCliente.EditValue = 1 Then
            txtCliente.Enabled = True
        Else
            txtCliente.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' A filter applies only when its radio is 1. Otherwise the defaults are used: 01/01/1980 to
    ''' 31/12/2050, insurer 0 and client "". These date strings are converted under the current
    ''' culture, which must read them day first, as 31/12/2050 shows.
    ''' </summary>
    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click

        Dim datainicio, datafim As Date
        Dim wn_seguradora As Integer = 0
        Dim wc_cliente As String = ""

        datainicio = "01/01/1980"
        datafim = "31/12/2050"
        If radioData.EditValue = 1 Then
            datainicio = dtVence1.DateTime
            datafim = dtVence2.DateTime
        End If
        If radioSeguradora.EditValue = 1 Then
            ' The lookup's EditValue holds an insurer codigo, the same field set as the default at
            ' load.
            wn_seguradora = lookSeguradora.EditValue
        End If
        If radioCliente.EditValue = 1 Then
            wc_cliente = Trim(txtCliente.Text)
        End If

        ' The old results are cleared first, so a failed search never leaves stale rows to be
        ' reversed.
        tbComissoes.Rows.Clear()

        datainicio = data12(datainicio)
        datafim = data12(datafim)

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbComissoes = webservicelocal.dsEstornaBaixaComissao(wc_wregcliente, datainicio, datafim, wn_seguradora, wc_cliente)
            Else
                Dim WS_SyteLio As New webSyteLio.ServiceSoapClient
                WS_SyteLio = criar_obj_web(0)
                tbComissoes = WS_SyteLio.dsEstornaBaixaComissao(wc_wregcliente, datainicio, datafim, wn_seguradora, wc_cliente)
            End If
            fechar_aguardando()
            ' An empty result gives the same message as a failure, and the binding source is left
            ' unchanged.
            If tb_Vazia(tbComissoes) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            Else
                EstornacomissaoBindingSource.DataSource = tbComissoes
                GridView1.Focus()
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Status 2 calls the confirm method with the current user's code. Status 3 calls the
    ''' cancelled-entry variant, which takes no user code. wl_erro works in reverse: it stays True
    ''' while no exception occurs. The result is the "vf" field of the first returned row. For
    ''' example, status 2 with vf False returns False, and the caller keeps the row.
    ''' </summary>
    Function estornar_baixa(ByVal wn_codigo As Integer, ByVal wn_codstatus As Integer) As Boolean

        Dim wl_erro As Boolean = True
        Dim rw As DataTable = New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Select Case wn_codstatus
                    Case 2
                        rw = webservicelocal.frmEstonarComissao_Confirma(wc_wregcliente, stUsuario.codigo, wn_codigo)
                    Case 3
                        rw = webservicelocal.frmEstonarComissaoCancelada_Confirma(wc_wregcliente, wn_codigo)
                End Select
            Catch ex As Exception
                wl_erro = False
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WS_SyteLio As New webSyteLio.ServiceSoapClient
                WS_SyteLio = criar_obj_web(0)
                Select Case wn_codstatus
                    Case 2
                        rw = WS_SyteLio.frmEstonarComissao_Confirma(wc_wregcliente, stUsuario.codigo, wn_codigo)
                    Case 3
                        rw = WS_SyteLio.frmEstonarComissaoCancelada_Confirma(wc_wregcliente, wn_codigo)
                End Select
            Catch ex As Exception
                wl_erro = False
            End Try
        End If

        If Not wl_erro Then
            Return False
        End If

        If rw.Rows(0).Item("vf") = False Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' EndEdit and PostEditor run first so that a checkbox still being edited reaches chkestorna
    ''' before the count. For example, three ticked rows produce the plural prompt with "3".
    ''' </summary>
    Private Sub cmdEstornar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEstornar.ItemClick

        EstornacomissaoBindingSource.EndEdit()
        GridView1.PostEditor()

        '=== quantos lancamentos estao marcados
        Dim wn_qtdeestorna As Integer = 0
        For ln As Integer = 0 To tbComissoes.Rows.Count - 1
            With tbComissoes.Rows(ln)
                If .Item("chkestorna") = True Then wn_qtdeestorna += 1
            End With
        Next
        If wn_qtdeestorna = 0 Then
            mensagem("Atenção!", "Necessário marcar os lançamentos de comissão para serem estornados.")
            Exit Sub
        End If
        '=== mensagem conforme a qtde marcada
        If wn_qtdeestorna = 1 Then
            If Not confirma("Estorno", "Confirma estorno da baixa?", True) Then Exit Sub
        Else
            If Not confirma("Estorno", "Confirma estorno da baixa de " & Format(wn_qtdeestorna, "n0") & " lançamentos ?", True) Then Exit Sub
        End If
        Dim wn_codigo, wn_codstatus As Integer
        Dim wl_okestorno As Boolean
        wn_codigo = tbComissoes.Rows(wn_linhadev(GridView1))("codigo")
        wn_codstatus = tbComissoes.Rows(wn_linhadev(GridView1)).Item("cod_status")
        exibir_aguardando()
        ' The loop runs backwards so that deleting a row never shifts the index of rows still to
        ' be visited. A row is deleted only when the server confirms the reversal, so failed rows
        ' stay in the table and stay ticked.
        For ln As Integer = tbComissoes.Rows.Count - 1 To 0 Step -1
            With tbComissoes.Rows(ln)
                If .Item("chkestorna") = True Then
                    wl_okestorno = False
                    wl_okestorno = estornar_baixa(.Item("codigo"), .Item("cod_status"))
                    If wl_okestorno Then
                        tbComissoes.Rows(ln).Delete()
                    End If
                End If
            End With
        Next
        ' AcceptChanges finalises the deleted rows, so they leave the table and the grid.
        tbComissoes.AcceptChanges()
        fechar_aguardando()

    End Sub
    ''' <summary>
    ''' Needs a valid focused row. Entries with cod_tipolanca 4 are free commission and have no
    ''' financial detail. The proposal and client keys are copied into stProposta and stCliente. The
    ''' editing flags in stVisible are cleared before frmFinanceiroSeguro opens, so the dialog is
    ''' read-only.
    ''' </summary>
    Private Sub cmdVerFinanceiro_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerFinanceiro.ItemClick

        If Not linha_valida(Me.GridView1) Then Exit Sub

        With tbComissoes.Rows(wn_linhadev(Me.GridView1))

            If .Item("cod_tipolanca") = 4 Then
                mensagem("Atenção!", "Lançamentos de comissão LIVRE não possuem detalhamento.")
                Exit Sub
            End If

            stProposta.chave = .Item("chave_proposta")
            stProposta.cod_ramo = .Item("cod_ramo")
            stProposta.descricao = .Item("descricaoseguro")
            stProposta.cod_produto = .Item("cod_produto")
            stProposta.cod_seguradora = .Item("cod_seguradora")
            stCliente.codcli = .Item("codcli")

        End With

        stVisible.Incluir_FinanceiroSeguro = False
        stVisible.Alterar_FinanceiroSeguro = False
        stVisible.Excluir_FinanceiroSeguro = False
        stVisible.SemMovimento_FinanceiroSeguro = False
        stVisible.Recibo_FinanceiroSeguro = False
        stVisible.codpessoa = 1
        stVisible.cpf = ""
        stVisible.cnpj = ""
        frmFinanceiroSeguro.ShowDialog()

    End Sub
    ''' <summary>
    ''' The digital file is keyed by origin 31 and the proposal key. When
    ''' verifica_nomes_pastas_digitais fails, the user may configure the folders. wl_confirma is
    ''' reset beforehand, and frmDigital opens only if it is True after frmDigitalPastas closes.
    ''' </summary>
    Private Sub cmdDigital_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDigital.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub
        With tbComissoes.Rows(wn_linhadev(GridView1))

            If .Item("cod_tipolanca") = 4 Then
                mensagem("Atenção!", "Lançamentos de comissão LIVRE não possuem arquivo digital.")
                Exit Sub
            End If
            stProposta.chave = .Item("chave_proposta")
            stProposta.chavepasta = 0
            stDigital.label1 = .Item("nome")
            stDigital.label2 = .Item("descricaoseguro")
        End With
        stDigital.origem = 31
        stDigital.codorigem = stProposta.chave
        If Not verifica_nomes_pastas_digitais() Then
            If confirma("Pasta Digital", "A pasta padrão para o Arquivo Digital ainda não foi configurada nesta máquina. Deseja configurar ?", True) Then
                wl_confirma = False
                frmDigitalPastas.ShowDialog()
                If Not wl_confirma Then Exit Sub
            Else
                Exit Sub
            End If
        End If
        frmDigital.ShowDialog()

    End Sub
    Private Sub cmdImprimir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirExportar.ItemClick
        ' Nothing is printed when the result table has no rows.
        If tbComissoes.Rows.Count = 0 Then Exit Sub
        botao_imprimir(Me.GridControl1, Me.GridView1, "Relatório de Estorno de Baixa de Comissões", True)
    End Sub
    ''' <summary>
    ''' Loops over the grid's visible rows and maps each one through GetDataSourceRowIndex, so only
    ''' rows passing the grid's filter are ticked, whatever the sort order. Grouping is refused
    ''' because the loop treats row handles 0 to RowCount - 1 as a flat list. The period filter must
    ''' also be on. AcceptChanges commits the flag edits.
    ''' </summary>
    Private Sub cmdMarcaTodas_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarcaTodas.ItemClick

        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.GroupCount <> 0 Then
            mensagem("Atenção!", "Para marcar todos os lançamentos, não pode ser feito agrupamento de colunas.")
            Exit Sub
        End If
        If radioData.EditValue = 2 Then
            mensagem("Atenção!", "Para marcar todos os lançamentos, você deve habilitar o filtro de período.")
            Exit Sub
        End If

        Dim i As Integer
        For i = 0 To GridView1.RowCount - 1
            With tbComissoes.Rows(GridView1.GetDataSourceRowIndex(i))
                .Item("chkestorna") = True
            End With
        Next
        tbComissoes.AcceptChanges()

    End Sub
    ''' <summary>
    ''' Same mapping as marking all, but without the period requirement. Rows hidden by a grid
    ''' filter keep their current tick.
    ''' </summary>
    Private Sub cmdDesmarcaTodos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDesmarcaTodos.ItemClick

        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.GroupCount <> 0 Then
            mensagem("Atenção!", "Para desmarcar todos os lançamentos, não pode ser feito agrupamento de colunas.")
            Exit Sub
        End If

        Dim i As Integer
        For i = 0 To GridView1.RowCount - 1
            With tbComissoes.Rows(GridView1.GetDataSourceRowIndex(i))
                .Item("chkestorna") = False
            End With
        Next
        tbComissoes.AcceptChanges()

    End Sub
    ''' <summary>
    ''' The layout is stored under the form name, which the load handler reads back through
    ''' carregar_layout_grid.
    ''' </summary>
    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluiLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout1.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub
    Private Sub cmdSair3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair3.ItemClick
        Me.Dispose()
    End Sub
End Class
