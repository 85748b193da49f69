' Lets a user browse one client's insurance policies and each policy folder's proposal history,
' then open, create, renew or add proposals for them. The load handler fetches lookup tables and
' then the client's policy table. It binds both to their grids and sets the ribbon for the client
' tab. Each data load uses webservicelocal when wc_tipoacesso is "D" and a SOAP client from
' Rotinas.criar_obj_web otherwise. wn_opcao_botao and the selected tab record which grid is
' active: 1 and tab 0 for policies, 2 and tab 1 for history. Every command fills the shared
' VariaveisPublicas.stProposta record before calling Rotinas.abrir_form(frmCapaProposta, True),
' and reads stProposta.confirma after that call to decide whether to reload.
Imports DevExpress.XtraEditors
Imports SyteLio.webSyteLio
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports MimeTypeMap
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmPastas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Lookups load before the policy table. If either load returns False the form is disposed and
    ''' no layouts, ribbon or grid setup runs. The suffixes "2" and "3" keep the saved layouts of
    ''' the two grids under separate names.
    ''' </summary>
    Private Sub frmPastas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.True
        wn_opcao_botao = 1
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        Else
            If carrega_dataset_arquivo() = False Then
                Me.Dispose()
                Exit Sub
            Else
                Rotinas.carregar_layout_grid(GridView2, Me.Name & "2")
                Rotinas.carregar_layout_grid(GridView3, Me.Name & "3")
                LabelControl1.Text = VariaveisPublicas.stCliente.nome
            End If
            Rotinas.liberar_bloquear_botoes_ribbon(RibbonControl1)
        End If

        GridView2.ExpandAllGroups()
        GridView2.Focus()
        ' The first row is focused only when the grid has rows, because row handle 0 has no row
        ' behind it on an empty grid.
        If GridView2.RowCount <> 0 Then
            GridView2.FocusedRowHandle = 0
        End If

        'desabilita as Regras de Formatação do Grid de Arquidos de Seguros para seguros Vencidos
        GridView2.FormatRules(5).Enabled = Not VariaveisPublicas.stProposta.exibirfinalvigencia
        ' The indexes 5 and 1 are positions in each view's FormatRules collection, so reordering
        ' the rules in the designer changes which rule these lines switch.
        GridView3.FormatRules(1).Enabled = Not VariaveisPublicas.stProposta.exibirfinalvigencia

        ' The ribbon starts in policy mode (tab 0, wn_opcao_botao 1), and the claim-related groups
        ' follow the current folder layout.
        botoes_seguros_clientes()
        ocultar_mostrar_botoes_sinistro()

    End Sub

    ''' <summary>
    ''' Only "PADRAO" and "SINISTRO" change the groups. With any other layout value, ribCapa,
    ''' ribOutros and ribSinistro keep the visibility they already had. The function always returns
    ''' True.
    ''' </summary>
    Public Function ocultar_mostrar_botoes_sinistro() As Boolean
        Select Case VariaveisPublicas.stPasta.layout

            Case "PADRAO"
                ribCapa.Visible = True
                ribOutros.Visible = True
                ribSinistro.Visible = False
            Case "SINISTRO"
                ribCapa.Visible = False
                ribOutros.Visible = False
                ribSinistro.Visible = True
        End Select

        Return True
    End Function
    ''' <summary>
    ''' The tables are replaced by the objects the service returns, not filled in place. A failure
    ''' is reported through Rotinas.erro_comum, and the function returns False, which makes the load
    ''' handler dispose the form.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        ' Tabelas do construtor
        tbTipoEndosso.Rows.Clear()
        tbTipoProposta.Rows.Clear()
        tbStatusProposta.Rows.Clear()
        tbRamo.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbTipoEndosso = webservicelocal.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "a_tipoendosso", "descricao", "")
                tbTipoProposta = webservicelocal.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "a_tipoproposta", "descricao", "")
                tbStatusProposta = webservicelocal.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "a_statusproposta", "descricao", "")
                tbStatusProspect = webservicelocal.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "prospect_status", "descricao", "")
                tbRamo = webservicelocal.dsCadastros_ramos(VariaveisPublicas.wc_wregcliente)
            Else
                Dim ws As New ServiceSoapClient
                ' ws is the object returned by Rotinas.criar_obj_web(0), and all five lookups
                ' below go through it.
                ws = Rotinas.criar_obj_web(0)
                tbTipoEndosso = ws.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "a_tipoendosso", "descricao", "")
                tbTipoProposta = ws.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "a_tipoproposta", "descricao", "")
                tbStatusProposta = ws.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "a_statusproposta", "descricao", "")
                tbStatusProspect = ws.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "prospect_status", "descricao", "")
                tbRamo = ws.dsCadastros_ramos(VariaveisPublicas.wc_wregcliente)
            End If
            Rotinas.fechar_aguardando()

            ' Or, unlike OrElse, evaluates tb_Vazia on all five tables before deciding. A single
            ' empty lookup, including the prospect status table, fails the whole load.
            If tb_Vazia(tbTipoEndosso) Or tb_Vazia(tbTipoProposta) Or tb_Vazia(tbStatusProposta) Or tb_Vazia(tbRamo) Or tb_Vazia(tbStatusProspect) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Each binding source is pointed at the new table object, because the assignments
            ' above replaced the table references.
            AtipoendossoBindingSource.DataSource = tbTipoEndosso
            AtipopropostaBindingSource.DataSource = tbTipoProposta
            AstatuspropostaBindingSource.DataSource = tbStatusProposta
            BindingSourceRamos.DataSource = tbRamo
            ProspectstatusBindingSource.DataSource = tbStatusProspect

            Return True

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Loads the policy rows for stCliente.codcli and binds them to GridView2. It then adds two
    ''' derived values to every row. After this function runs, tbArquivoDeSeguros is a new table
    ''' object, so any row index taken before the call refers to the new data.
    ''' </summary>
    Public Function carrega_dataset_arquivo() As Boolean
        tbArquivoDeSeguros.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbArquivoDeSeguros = webservicelocal.dsSeguros_arquivo_de_seguros(VariaveisPublicas.wc_wregcliente, VariaveisPublicas.stCliente.codcli, True)
            Else
                Dim ws As webSyteLio.ServiceSoapClient
                ws = New webSyteLio.ServiceSoapClient
                ' This load uses criar_obj_web(5), while the lookup and history loads use
                ' criar_obj_web(0).
                ws = Rotinas.criar_obj_web(5)
                tbArquivoDeSeguros = ws.dsSeguros_arquivo_de_seguros(VariaveisPublicas.wc_wregcliente, VariaveisPublicas.stCliente.codcli, True)
            End If
            Rotinas.fechar_aguardando()

            If tb_Vazia(tbArquivoDeSeguros) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ArquivodesegurosBindingSource.DataSource = tbArquivoDeSeguros
            Rotinas.expandir_grid(GridControl2, GridView2)

            'Verifica se o seguro esta "vencido"
            tbArquivoDeSeguros.Columns.Add("vencido", GetType(String))
            Dim wb_registro As DataRow
            ' "vencido" is a client-side column. It is "S" only when renovar is True and
            ' dtfinalvig is before today. For example, renovar True with dtfinalvig yesterday
            ' gives "S", and renovar False gives "N" whatever the date.
            For i = 0 To tbArquivoDeSeguros.Rows.Count - 1
                wb_registro = tbArquivoDeSeguros.Rows(i)

                wb_registro("vencido") = "N"
                If wb_registro("renovar") = True Then
                    If wb_registro("dtfinalvig") < Today Then wb_registro("vencido") = "S"
                End If

                'Apenas "PROSPECÇÃO" pode ser marcado como Prospect
                If wb_registro("cod_status") <> 3 Then
                    ' Rows with cod_status 3 keep their prospect status, and every other status
                    ' gets 0. A row with cod_status 1 and cod_statusprospect 2 ends with 0.
                    wb_registro("cod_statusprospect") = 0
                End If

            Next

            ' AcceptChanges marks the derived edits as Unchanged, so vencido and the zeroed
            ' prospect status do not show up as pending row changes.
            tbArquivoDeSeguros.AcceptChanges()

            Return True

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Loads every proposal of folder wn_chavepasta into tbHistoricoPropostas for GridView3. It
    ''' applies the same vencido rule as the policy table but leaves the prospect status untouched.
    ''' The grid is then re-sorted so the newest entries come first.
    ''' </summary>
    Public Function carrega_dataset_historico(wn_chavepasta As Integer) As Boolean
        tbHistoricoPropostas.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbHistoricoPropostas = webservicelocal.dsSeguros_arquivo_de_seguros_pasta(VariaveisPublicas.wc_wregcliente, wn_chavepasta)
            Else
                Dim ws As New ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)
                tbHistoricoPropostas = ws.dsSeguros_arquivo_de_seguros_pasta(VariaveisPublicas.wc_wregcliente, wn_chavepasta)
            End If
            Rotinas.fechar_aguardando()

            ' An empty history counts as a load failure: the error message is shown and the caller
            ' keeps its current mode.
            If tb_Vazia(tbHistoricoPropostas) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            BindingSourceAnteriores.DataSource = tbHistoricoPropostas

            'Verifica se o seguro esta "vencido"
            tbHistoricoPropostas.Columns.Add("vencido", GetType(String))
            Dim wb_registro As DataRow
            For i = 0 To tbHistoricoPropostas.Rows.Count - 1
                wb_registro = tbHistoricoPropostas.Rows(i)

                wb_registro("vencido") = "N"
                If wb_registro("renovar") = True Then
                    If wb_registro("dtfinalvig") < Today Then wb_registro("vencido") = "S"
                End If

            Next

            tbHistoricoPropostas.AcceptChanges()

            With GridView3
                ' start sorting all columns 
                .BeginSort()
                ' BeginSort and EndSort apply the four sort changes as one batch. Finally makes
                ' sure EndSort still runs if a column name is missing and throws.
                Try
                    GridView3.ClearSorting()
                    ' Columns are added to the sort in this order, so atual is the primary key and
                    ' chave breaks any remaining ties, all descending.
                    GridView3.Columns("atual").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                    GridView3.Columns("dtfinalvig").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                    GridView3.Columns("dtiniciovig").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                    GridView3.Columns("chave").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                Finally
                    ' end sorting the columns 
                    .EndSort()
                End Try
            End With

            Return True

        Catch ex As Exception
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' One button toggles the view. In policy mode it needs a valid focused policy and switches to
    ''' history only if that policy's folder history loads. In history mode it returns to the policy
    ''' tab without reloading anything.
    ''' </summary>
    Private Sub cmdSelecionarTipoProposta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSelecionarTipoProposta.ItemClick

        If wn_opcao_botao = 1 Then 'Seguros do Cliente

            If linha_valida(GridView2) = False Then
                Rotinas.mensagem("Atenção!", "Selecione um seguro para visualizar o Histórico de Propostas.")
                Exit Sub
            End If
            Dim wb_registro As DataRow
            ' The row comes from tbArquivoDeSeguros at the index Rotinas.wn_linhadev returns for
            ' GridView2, and its chavepasta selects the folder whose history is loaded.
            wb_registro = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))

            If carrega_dataset_historico(wb_registro("chavepasta")) = False Then Exit Sub

            botoes_historico_propostas()
        Else
            botoes_seguros_clientes()
        End If

    End Sub
    ''' <summary>
    ''' The caption and icon name the view the next click will open. Policy-level actions are shown,
    ''' proposal-level ones hidden, and tab 0 and mode 1 are set together so the toggle and the tab
    ''' stay in step.
    ''' </summary>
    Public Function botoes_seguros_clientes() As Boolean
        cmdSelecionarTipoProposta.Caption = "Histórico de Propostas"
        cmdSelecionarTipoProposta.ImageOptions.SvgImage = ribImg1.ImageOptions.SvgImage

        cmdRenovarSeguro2.Visibility = BarItemVisibility.Always
        cmdEndossarSeguro2.Visibility = BarItemVisibility.Always
        cmdCancelarSeguro2.Visibility = BarItemVisibility.Always
        cmdNovoSeguro2.Visibility = BarItemVisibility.Always
        cmdExcluirProposta2.Visibility = BarItemVisibility.Never
        cmdPropostaAntiga2.Visibility = BarItemVisibility.Never
        cmdAlterarStatus2.Visibility = BarItemVisibility.Always

        XtraTabControl1.SelectedTabPageIndex = 0
        wn_opcao_botao = 1


        Return True
    End Function
    ''' <summary>
    ''' Mirror of botoes_seguros_clientes: only delete and old-proposal actions stay visible, with
    ''' tab 1 and mode 2.
    ''' </summary>
    Public Function botoes_historico_propostas() As Boolean
        cmdSelecionarTipoProposta.Caption = "Seguros do Cliente"
        cmdSelecionarTipoProposta.ImageOptions.SvgImage = ribImg2.ImageOptions.SvgImage

        cmdRenovarSeguro2.Visibility = BarItemVisibility.Never
        cmdEndossarSeguro2.Visibility = BarItemVisibility.Never
        cmdCancelarSeguro2.Visibility = BarItemVisibility.Never
        cmdNovoSeguro2.Visibility = BarItemVisibility.Never
        cmdExcluirProposta2.Visibility = BarItemVisibility.Always
        cmdPropostaAntiga2.Visibility = BarItemVisibility.Always
        cmdAlterarStatus2.Visibility = BarItemVisibility.Never


        XtraTabControl1.SelectedTabPageIndex = 1
        wn_opcao_botao = 2

        Return True
    End Function

    ''' <summary>
    ''' Stores the focused row handle of the grid on the selected tab. linha_grid_posicionar writes
    ''' it back into the grid of whichever tab is selected then, so both calls must happen on the
    ''' same tab.
    ''' </summary>
    Public Function linha_grid_marcar() As Boolean

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            wn_indicegrid = GridView2.FocusedRowHandle
        Else
            wn_indicegrid = GridView3.FocusedRowHandle
        End If

        Return True
    End Function

    ''' <summary>
    ''' A row handle is a position in the view, not a record key. After a reload, this restores the
    ''' row at the same position, which is not necessarily the same proposal.
    ''' </summary>
    Public Function linha_grid_posicionar() As Boolean

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            GridView2.FocusedRowHandle = wn_indicegrid
        Else
            GridView3.FocusedRowHandle = wn_indicegrid
        End If

        Return True
    End Function

    ''' <summary>
    ''' Opens the focused policy's proposal with bloqueio True, as operation "A". The producer check
    ''' runs after chave and cod_ramo are written, so a refused check leaves those values in
    ''' stProposta. No reload follows, because confirma is not read here.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        'Informações para abertura da PROPOSTA
        If Rotinas.linha_valida(GridView2) = False Then
            Exit Sub
        End If

        VariaveisPublicas.stProposta.chave = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("chave")
        VariaveisPublicas.stProposta.cod_ramo = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("cod_ramo")
        VariaveisPublicas.stProposta.bloqueio = True

        If Not RotinasWeb.acesso_produtor_proposta(VariaveisPublicas.stUsuario.cod_produtor, tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("cod_produtor")) Then
            Exit Sub
        End If

        VariaveisPublicas.stProposta.chavepasta = 0
        VariaveisPublicas.stProposta.confirma = False
        VariaveisPublicas.stProposta.operacao = "A"
        VariaveisPublicas.stProposta.operacaodetalhe = "A"
        VariaveisPublicas.stProposta.codcli = VariaveisPublicas.stCliente.codcli
        VariaveisPublicas.stProposta.excluiraosair = False
        VariaveisPublicas.stProposta.ativarchave = 0
        VariaveisPublicas.stProposta.nomecliente = VariaveisPublicas.stCliente.nome
        VariaveisPublicas.stProposta.nomeform = Me.Name

        Rotinas.abrir_form(frmCapaProposta, True)

    End Sub

    ''' <summary>
    ''' Same flow as the policy double-click, but it reads the focused row of the history grid and
    ''' tbHistoricoPropostas.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        'Informações para abertura da PROPOSTA
        If Rotinas.linha_valida(GridView3) = False Then
            Exit Sub
        End If

        VariaveisPublicas.stProposta.chave = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("chave")
        VariaveisPublicas.stProposta.cod_ramo = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("cod_ramo")
        VariaveisPublicas.stProposta.bloqueio = True

        If Not RotinasWeb.acesso_produtor_proposta(VariaveisPublicas.stUsuario.cod_produtor, tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("cod_produtor")) Then
            Exit Sub
        End If

        VariaveisPublicas.stProposta.chavepasta = 0
        VariaveisPublicas.stProposta.confirma = False
        VariaveisPublicas.stProposta.operacao = "A"
        VariaveisPublicas.stProposta.operacaodetalhe = "A"
        VariaveisPublicas.stProposta.codcli = VariaveisPublicas.stCliente.codcli
        VariaveisPublicas.stProposta.excluiraosair = False
        VariaveisPublicas.stProposta.ativarchave = 0
        VariaveisPublicas.stProposta.nomecliente = VariaveisPublicas.stCliente.nome
        VariaveisPublicas.stProposta.nomeform = Me.Name

        Rotinas.abrir_form(frmCapaProposta, True)

    End Sub

    ''' <summary>
    ''' frmRamos (tipo 2) asks for a branch first. Only when it confirms is a blank proposal opened
    ''' with operacao "N", operacaodetalhe "I", chave 0 and the chosen stRamo.codigo. The policy
    ''' list reloads only if the proposal form sets confirma.
    ''' </summary>
    Private Sub cmdNovoSeguro2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdNovoSeguro2.ItemClick
        VariaveisPublicas.stRamo.confirma = False
        VariaveisPublicas.stRamo.tipo = 2
        VariaveisPublicas.stRamo.configuraimportacao = False
        Rotinas.abrir_form(frmRamos, True)
        If VariaveisPublicas.stRamo.confirma = True Then

            VariaveisPublicas.stProposta.operacao = "N"
            VariaveisPublicas.stProposta.operacaodetalhe = "I"
            VariaveisPublicas.stProposta.chave = 0
            VariaveisPublicas.stProposta.chavepasta = 0
            VariaveisPublicas.stProposta.confirma = False
            VariaveisPublicas.stProposta.codcli = VariaveisPublicas.stCliente.codcli

            VariaveisPublicas.stProposta.cod_ramo = VariaveisPublicas.stRamo.codigo
            VariaveisPublicas.stProposta.excluiraosair = False
            VariaveisPublicas.stProposta.ativarchave = 0
            VariaveisPublicas.stProposta.bloqueio = False
            VariaveisPublicas.stProposta.nomecliente = VariaveisPublicas.stCliente.nome
            VariaveisPublicas.stProposta.nomeform = Me.Name

            Rotinas.abrir_form(frmCapaProposta, True)

            If VariaveisPublicas.stProposta.confirma = True Then
                carrega_dataset_arquivo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Creates a proposal inside the open folder with operacao "NA" and chave 0. chavepasta is
    ''' taken from the first history row, and cod_ramo from the focused history row.
    ''' </summary>
    Private Sub cmdPropostaAntiga2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdPropostaAntiga2.ItemClick

        If Rotinas.linha_valida(GridView3) = False Then
            Exit Sub
        End If

        VariaveisPublicas.stProposta.operacao = "NA"
        VariaveisPublicas.stProposta.chave = 0
        VariaveisPublicas.stProposta.chavepasta = tbHistoricoPropostas.Rows(0)("chavepasta")
        VariaveisPublicas.stProposta.confirma = False
        VariaveisPublicas.stProposta.codcli = VariaveisPublicas.stCliente.codcli
        VariaveisPublicas.stProposta.cod_ramo = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("cod_ramo")
        VariaveisPublicas.stProposta.excluiraosair = False
        VariaveisPublicas.stProposta.ativarchave = 0
        VariaveisPublicas.stProposta.bloqueio = False
        VariaveisPublicas.stProposta.nomecliente = VariaveisPublicas.stCliente.nome
        VariaveisPublicas.stProposta.nomeform = Me.Name

        Rotinas.abrir_form(frmCapaProposta, True)

        If VariaveisPublicas.stProposta.confirma = True Then
            Dim wb_registro As DataRow
            ' After a confirmed save, the history is reloaded for the chavepasta of the row
            ' focused in GridView2, the policy whose history was opened.
            wb_registro = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))

            If carrega_dataset_historico(wb_registro("chavepasta")) = False Then Exit Sub

        End If


    End Sub

    ''' <summary>
    ''' Edits the focused proposal of whichever tab is active. Unlike the double-click, bloqueio
    ''' comes from the row's own column. The row handle is saved first so the same grid position can
    ''' be restored after the reloads.
    ''' </summary>
    Private Sub cmdAlterarSeguro2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAlterarSeguro2.ItemClick

        linha_grid_marcar()

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            ' ************** Está na Aba de Seguros do Cliente

            If Rotinas.linha_valida(GridView2) = False Then
                Exit Sub
            End If

            VariaveisPublicas.stProposta.chave = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("chave")
            VariaveisPublicas.stProposta.cod_ramo = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("cod_ramo")
            VariaveisPublicas.stProposta.bloqueio = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("bloqueio")

            If Not RotinasWeb.acesso_produtor_proposta(VariaveisPublicas.stUsuario.cod_produtor, tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("cod_produtor")) Then
                Exit Sub
            End If
        Else
            ' ************** Está na Aba de Histórico de Propostas
            If Rotinas.linha_valida(GridView3) = False Then
                Exit Sub
            End If


            VariaveisPublicas.stProposta.chave = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("chave")
            VariaveisPublicas.stProposta.cod_ramo = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("cod_ramo")
            VariaveisPublicas.stProposta.bloqueio = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("bloqueio")

            If Not RotinasWeb.acesso_produtor_proposta(VariaveisPublicas.stUsuario.cod_produtor, tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("cod_produtor")) Then
                Exit Sub
            End If
        End If

        VariaveisPublicas.stProposta.chavepasta = 0
        VariaveisPublicas.stProposta.confirma = False
        VariaveisPublicas.stProposta.operacao = "A"
        VariaveisPublicas.stProposta.operacaodetalhe = "A"

        VariaveisPublicas.stProposta.codcli = VariaveisPublicas.stCliente.codcli
        VariaveisPublicas.stProposta.excluiraosair = False
        VariaveisPublicas.stProposta.ativarchave = 0
        VariaveisPublicas.stProposta.nomecliente = VariaveisPublicas.stCliente.nome
        VariaveisPublicas.stProposta.nomeform = Me.Name
        Rotinas.abrir_form(frmCapaProposta, True)

        ' On confirm the policy table always reloads. On the history tab, the history is reloaded
        ' as well, using the folder key read from the focused history row before replacing the
        ' table. Focus is then restored to the saved handle.
        If VariaveisPublicas.stProposta.confirma Then
            carrega_dataset_arquivo()

            'recarrega historico de propostas do seguro
            If XtraTabControl1.SelectedTabPageIndex = 1 Then
                Dim wb_registro As DataRow
                wb_registro = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))
                If carrega_dataset_historico(wb_registro("chavepasta")) = False Then Exit Sub
            End If

            linha_grid_posicionar()
        End If
    End Sub

    ''' <summary>
    ''' Renewal goes through the focused policy only. PROSPECÇÃO rows (cod_status 3) are refused
    ''' with a message, and the producer must pass the access check before anything is duplicated.
    ''' </summary>
    Private Sub cmdRenovarSeguro2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdRenovarSeguro2.ItemClick

        If Rotinas.linha_valida(GridView2) = False Then
            Exit Sub
        End If

        linha_grid_marcar()

        Dim wb_registro As DataRow
        wb_registro = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))

        If wb_registro("cod_status") = 3 Then
            Rotinas.mensagem("Atenção!", "Propostas de PROSPECÇÃO não podem ser renovadas. Altere o Status antes de executar a operação.")
            Exit Sub
        End If

        If Not RotinasWeb.acesso_produtor_proposta(VariaveisPublicas.stUsuario.cod_produtor, wb_registro("cod_produtor")) Then
            Exit Sub
        End If

        ' duplica_proposta is called with the policy key, "R" and codtipo_ramo. On True, the new
        ' key in stDuplica.chavepropostagerada is opened for editing with operacaodetalhe "R".
        ' ativarchave holds the original policy key, and excluiraosair is True.
        If duplica_proposta(wb_registro("chave"), "R", wb_registro("codtipo_ramo")) = True Then
            VariaveisPublicas.stProposta.chave = VariaveisPublicas.stDuplica.chavepropostagerada
            VariaveisPublicas.stProposta.chavepasta = 0
            VariaveisPublicas.stProposta.cod_ramo = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("cod_ramo")
            VariaveisPublicas.stProposta.confirma = False
            VariaveisPublicas.stProposta.operacao = "A"
            VariaveisPublicas.stProposta.operacaodetalhe = "R"
            VariaveisPublicas.stProposta.codcli = VariaveisPublicas.stCliente.codcli
            VariaveisPublicas.stProposta.excluiraosair = True
            VariaveisPublicas.stProposta.ativarchave = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("chave")
            VariaveisPublicas.stProposta.bloqueio = False
            VariaveisPublicas.stProposta.nomecliente = VariaveisPublicas.stCliente.nome
            VariaveisPublicas.stProposta.nomeform = Me.Name
            Rotinas.abrir_form(frmCapaProposta, True)
            ' The policy list reloads and focus is restored even when the proposal form was not
            ' confirmed, because confirma is not checked on this path.
            carrega_dataset_arquivo()
            linha_grid_posicionar()
        End If


    End Sub




End Class
