''' <summary>
''' Lists employees in a grid and lets the user search them by status and name, open a record dialog
''' to add, edit or view one, delete a row, attach digital documents, print, and save or drop the
''' grid layout. Data comes from `webservicelocal` when `wc_tipoacesso` is "D", and otherwise from a
''' SOAP client. `dsTabelas` and `tbFuncionarios` are shared by loading, searching and the row
''' actions. The row actions read `tbFuncionarios` at the index that `Rotinas.wn_linhadev` returns
''' for the grid. Dialogs get their parameters through `stFuncionario` or `stDigital`, which are set
''' before `ShowDialog`.
''' </summary>
Public Class frmCadastroFuncionarios
    ''' <summary>
    ''' Holds the lookup tables returned by the server, reached by table name (`func_status`,
    ''' `func_funcao`, `func_tipo` and so on).
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Backs the grid; each search replaces it with the table the server returns.
    ''' </summary>
    Public tbFuncionarios As New DataTable

    Private Sub frmCadastroFuncionarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The saved grid layout is keyed by the form name, the same key that `cmdSalvarLayout` and
        ' `cmdExcluirLayout` use.
        Call Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)

        ' If loading fails, the form disposes itself and skips the remaining setup.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Value 1 is the choice under which a search filters by the status picked in
        ' `LookUpEdit1`.
        radioStatus.EditValue = 1

        txtNome.Text = ""


        GridView1.CollapseAllGroups()

        GridView1.RefreshEditor(True)

    End Sub

    ''' <summary>
    ''' Queues one select request per lookup table, each ordered by `descricao` or `codigo`, and
    ''' sends them in one call. It returns True only once the tables have arrived and are bound; any
    ''' exception is shown to the user and yields False.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Dim dstemp As New dsApoio.TabelasSelectDataTable

        Call Rotinas.inserir_pedido_select(dstemp, "func_funcao", "func_funcao", "*", "", 0, "", 0, "descricao")
        Call Rotinas.inserir_pedido_select(dstemp, "func_tipo", "func_tipo", "*", "", 0, "", 0, "descricao")
        Call Rotinas.inserir_pedido_select(dstemp, "func_status", "func_status", "*", "", 0, "", 0, "descricao")
        Call Rotinas.inserir_pedido_select(dstemp, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo")
        Call Rotinas.inserir_pedido_select(dstemp, "a_ecivil", "a_ecivil", "*", "", 0, "", 0, "codigo")
        Call Rotinas.inserir_pedido_select(dstemp, "func_escolaridade", "func_escolaridade", "*", "", 0, "", 0, "codigo")

        ' Both are emptied before the call, so if it throws they stay empty instead of holding
        ' earlier data.
        dsTabelas.Tables.Clear()
        tbFuncionarios.Rows.Clear()

        Try

            Call Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dstemp)
                ' The first list is requested with status 0 and an empty name, the same arguments
                ' a search sends when no status filter is set and no name is typed.
                tbFuncionarios = webservicelocal.frmFuncLista(wc_wregcliente, 0, "")

            Else
                Dim wsSyteLio As New webSyteLio.ServiceSoapClient
                wsSyteLio = Rotinas.criar_obj_web(0)
                dsTabelas = wsSyteLio.carrega_lista_tabelas(wc_wregcliente, dstemp)
                tbFuncionarios = wsSyteLio.frmFuncLista(wc_wregcliente, 0, "")

            End If

            Call Rotinas.fechar_aguardando()

            ' Only the dataset is checked here; an empty employee list is still bound.
            If dsTabelas.Tables.Count = 0 Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            FuncstatusBindingSource.DataSource = dsTabelas.Tables("func_status")
            FuncfuncaoBindingSource.DataSource = dsTabelas.Tables("func_funcao")
            FunctipoBindingSource.DataSource = dsTabelas.Tables("func_tipo")
            FunccadastroBindingSource.DataSource = tbFuncionarios

            ' Preselects the first status row. If `func_status` has no rows, this throws and the
            ' Catch returns False.
            LookUpEdit1.EditValue = dsTabelas.Tables("func_status").Rows(0).Item("codigo")

            Return True
        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Private Sub radioStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioStatus.SelectedIndexChanged
        ' The status picker is usable only while `radioStatus` is 1.
        LookUpEdit1.Enabled = IIf(radioStatus.EditValue = 1, True, False)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        tbFuncionarios.Rows.Clear()

        ' Status 0 means no status filter. For example, when `radioStatus` is 2, 0 is sent and
        ' only the name filters.
        Dim wn_codstatus As Integer = 0
        Dim wn_codtipo As Integer = 0

        If radioStatus.EditValue = 1 Then
            wn_codstatus = LookUpEdit1.EditValue
        End If

        Try
            Call Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbFuncionarios = webservicelocal.frmFuncLista(wc_wregcliente, wn_codstatus, txtNome.Text)

            Else
                Dim wsSyteLio As New webSyteLio.ServiceSoapClient
                wsSyteLio = Rotinas.criar_obj_web(0)
                tbFuncionarios = wsSyteLio.frmFuncLista(wc_wregcliente, wn_codstatus, txtNome.Text)

            End If

            Call Rotinas.fechar_aguardando()

            ' An empty result is reported as an error, and the grid is not rebound.
            If Rotinas.tb_Vazia(tbFuncionarios) = True Then
                Call Rotinas.erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            FunccadastroBindingSource.DataSource = tbFuncionarios

            GridView1.CollapseAllGroups()

            GridView1.RefreshEditor(True)

        Catch ex As Exception
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
        End Try

    End Sub


    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        ' Code 0 with operation "I" opens the record dialog for a new employee; `verbotoes` True
        ' shows its buttons.
        stFuncionario.codigo = 0
        stFuncionario.verbotoes = True
        stFuncionario.operacao = "I"

        frmFichaFuncionario.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' `wn_linhadev` turns the focused grid row into an index into `tbFuncionarios`.
        Dim drDados As DataRow = tbFuncionarios.Rows(Rotinas.wn_linhadev(GridView1))

        stFuncionario.codigo = drDados.Item("codigo")

        drDados = Nothing

        stFuncionario.verbotoes = True
        stFuncionario.operacao = "A"

        frmFichaFuncionario.ShowDialog()

    End Sub

    Private Sub navVerFicha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerFicha.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim drDados As DataRow = tbFuncionarios.Rows(Rotinas.wn_linhadev(GridView1))

        stFuncionario.codigo = drDados.Item("codigo")

        drDados = Nothing

        ' Same as Alterar, except `verbotoes` False, which opens the record without its buttons.
        stFuncionario.verbotoes = False
        stFuncionario.operacao = "A"

        frmFichaFuncionario.ShowDialog()

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Deletion is delegated: it passes the table, row index, server table `func_cadastro`, key
        ' column `codigo`, and `nome`, together with the grid.
        Call RotinasDados.excluir_registro(tbFuncionarios, Rotinas.wn_linhadev(GridView1), "func_cadastro", "codigo", "nome", GridView1, True)
    End Sub

    Private Sub navDigital_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigital.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Digital folders must be configured first, or nothing opens.
        If Rotinas.configura_pastas_digitais() = False Then
            Exit Sub
        End If

        ' These labels head the digital document dialog; `codorigem` links the documents to this
        ' employee's code.
        stDigital.label1 = "FUNCIONÁRIO"
        stDigital.label2 = tbFuncionarios.Rows(Rotinas.wn_linhadev(GridView1)).Item("nome")
        stDigital.origem = 12 'Funcionário
        stDigital.codorigem = tbFuncionarios.Rows(Rotinas.wn_linhadev(GridView1)).Item("codigo")

        frmDigital.ShowDialog()

    End Sub


    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid under the given title.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Cadastro de Funcionários", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        Call Rotinas.salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        Call Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub GroupControl1_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl1.Paint

    End Sub
End Class
