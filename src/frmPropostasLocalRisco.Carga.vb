' On load, the form fetches its lookup tables from the server in one batched request and binds
' each one to its binding source. It then applies the saved grid layout, turns row wrapping on and
' resets the filter controls. If the fetch fails, the form disposes itself and none of those later
' steps run. Wrapping is toggled through the shared flag wl_quebra, which always holds the state
' the next call will apply. The button handler at the end runs the proposal query.
Imports DevExpress.XtraGrid.Views.Grid
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraBars
Imports SyteLio.AutomacaoAtividade

Partial Public Class frmPropostasLocalRisco
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPropostasLocalRisco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In region 2, the CPF and CNPJ column captions are replaced with the wording stored in
        ' stRegiao.
        If stRegiao.codigo = 2 Then
            GridView1.Columns("cpf").Caption = stRegiao.literal_cpf
            GridView1.Columns("cnpj").Caption = stRegiao.literal_cnpj
        End If
        ' quebrar_linhas applies this flag and then inverts it, so setting True here makes the
        ' first call turn wrapping on.
        wl_quebra = True

        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            carregar_layout_grid(GridView1, Me.Name)
            quebrar_linhas()

            ' Marks every row just loaded as unchanged, so change tracking only sees edits made
            ' after the load.
            dsTabelas.AcceptChanges()
            inicializa_combos()
        End If
    End Sub
    Function quebrar_linhas() As Boolean
        ' With wl_quebra True, rows grow to fit wrapped text and the base height is 25; when
        ' False, it is 20.
        GridView1.OptionsView.RowAutoHeight = wl_quebra

        GridView1.RowHeight = IIf(wl_quebra, 25, 20)

        GridView1.RefreshData()
        ' Inverting after applying makes each call alternate: on, off, on, and so on.
        wl_quebra = Not wl_quebra

        Return True
    End Function

    Function carrega_dataset() As Boolean

        Dim objnewquery As dsApoio.TabelasSelectDataTable = New dsApoio.TabelasSelectDataTable

        ' Each call only queues one request in objnewquery; nothing is sent until the single call
        ' below. The table names given here must match the names looked up when binding.
        Call inserir_pedido_select(objnewquery, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(objnewquery, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(objnewquery, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        Call inserir_pedido_select(objnewquery, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        Call inserir_pedido_select(objnewquery, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        Call inserir_pedido_select(objnewquery, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")
        Call inserir_pedido_select(objnewquery, "a_tipoendosso", "a_tipoendosso", "*", "", 0, "", 0, "codigo")
        Call inserir_pedido_select(objnewquery, "seg_grupo", "seg_grupo", "*", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(objnewquery, "clientes_intermedio", "clientes_intermedio", "*", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(objnewquery, "usuarios", "usuarios", "codigo,nome", "", 0, "", 0, "nome")

        ' Old tables are dropped first, so a reload never mixes new rows with earlier ones.
        dsTabelas.Tables.Clear()
        tbPropostas.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" uses the local service object; any other value goes through a SOAP
            ' client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, objnewquery)
            Else
                Dim proxy_service As New webSyteLio.ServiceSoapClient
                proxy_service = criar_obj_web(0)
                dsTabelas = proxy_service.carrega_lista_tabelas(wc_wregcliente, objnewquery)
            End If
            fechar_aguardando()

            ' A reply with no tables is treated as a failure, and Load then disposes the form.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            Me.SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            Me.ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            Me.AstatuspropostaBindingSource.DataSource = dsTabelas.Tables("a_statusproposta")
            Me.ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")
            Me.AtipopropostaBindingSource.DataSource = dsTabelas.Tables("a_tipoproposta")
            Me.AtipoendossoBindingSource.DataSource = dsTabelas.Tables("a_tipoendosso")
            Me.SeggrupoBindingSource.DataSource = dsTabelas.Tables("seg_grupo")
            Me.ClientesintermedioBindingSource.DataSource = dsTabelas.Tables("clientes_intermedio")
            Me.UsuariosBindingSource.DataSource = dsTabelas.Tables("usuarios")

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Each date filter pair starts unchecked and disabled, preset from primeiro_dia and ultimo_dia
    ''' of today. The status filter is the only one left enabled.
    ''' </summary>
    Function inicializa_combos() As Boolean
        rEmissao1.Checked = False
        rEmissao2.Checked = False
        dtInicioEmissao.DateTime = primeiro_dia(Today)
        dtFinalEmissao.DateTime = ultimo_dia(Today)
        dtInicioEmissao.Enabled = False
        dtFinalEmissao.Enabled = False

        rInicio1.Checked = False
        rInicio2.Checked = False
        dtInicio1.DateTime = primeiro_dia(Today)
        dtInicio2.DateTime = ultimo_dia(Today)
        dtInicio1.Enabled = False
        dtInicio2.Enabled = False

        rCadastro1.Checked = False
        rCadastro2.Checked = False
        dtCadastro1.DateTime = primeiro_dia(Today)
        dtCadastro2.DateTime = ultimo_dia(Today)
        dtCadastro1.Enabled = False
        dtCadastro2.Enabled = False

        rStatus.Checked = True
        cStatus.Enabled = True
        rUltimaProposta.Checked = False
        rUltimaProposta.Enabled = True


        cStatus.EditValue = 1

        rVigencia1.Checked = False
        rVigencia2.Checked = False
        dtInicioVig.DateTime = primeiro_dia(Today)
        dtFinalVig.DateTime = ultimo_dia(Today)
        dtInicioVig.Enabled = False
        dtFinalVig.Enabled = False

        Return True
    End Function


    ''' <summary>
    ''' Runs the proposal query using whatever filters the user has set.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        carrega_propostas()

    End Sub

End Class
