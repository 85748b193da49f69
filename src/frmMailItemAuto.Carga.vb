' Loads the form's lookup tables from a server in one batched request and binds them to the form's
' binding sources. The Load handler depends on carrega_dataset succeeding. On failure the form
' disposes itself before the grid layout or combos are touched. Each load replaces dsTabelas with
' the DataSet the server returns, so the binding sources are reassigned every time.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports SyteLio.dsApoio

Partial Public Class frmMailItemAuto
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmMailItemAuto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A False result means an error was already shown, so the form is disposed and Load stops.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        Rotinas.carregar_layout_grid(GridView1, Me.Name)

        ' Marks every freshly loaded row as unchanged before the combos are set up.
        dsTabelas.AcceptChanges()
        inicializa_combos()
    End Sub

    ''' <summary>
    ''' Returns True only when the server returned at least one table. Any exception closes the wait
    ''' indicator, shows its message and returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim tbTabelas As New dsApoio.TabelasSelectDataTable
        ' Each call adds one select request (table, columns, ordering column) to tbTabelas, and
        ' all nine requests are sent together in a single call.
        Rotinas.inserir_pedido_select(tbTabelas, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(tbTabelas, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(tbTabelas, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")
        Rotinas.inserir_pedido_select(tbTabelas, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(tbTabelas, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(tbTabelas, "a_meses", "a_meses", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(tbTabelas, "a_rastreador", "a_rastreador", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(tbTabelas, "a_licenciamentomeses", "a_licenciamentomeses", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(tbTabelas, "a_statuscliente", "a_statuscliente", "*", "", 0, "", 0, "codigo")

        dsTabelas.Tables.Clear()
        tbMala.Clear()

        Try
            Rotinas.exibir_aguardando()

            ' Access type "D" calls the in-process webservicelocal object. Any other value goes
            ' through the SOAP client from Rotinas.criar_obj_web.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, tbTabelas)
            Else
                Dim wbc As New webSyteLio.ServiceSoapClient

                wbc = Rotinas.criar_obj_web(0)

                dsTabelas = wbc.carrega_lista_tabelas(wc_wregcliente, tbTabelas)
            End If

            Rotinas.fechar_aguardando()

            ' An empty DataSet is treated as a failed load, even though no exception was thrown.
            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            AtipoclienteBindingSource.DataSource = dsTabelas.Tables("a_tipocliente")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            AstatuspropostaBindingSource.DataSource = dsTabelas.Tables("a_statusproposta")
            ApessoaBindingSource.DataSource = dsTabelas.Tables("a_pessoa")
            AmesesBindingSource.DataSource = dsTabelas.Tables("a_meses")
            ArastreadorBindingSource.DataSource = dsTabelas.Tables("a_rastreador")

            AstatusclienteBindingSource.DataSource = dsTabelas.Tables("a_statuscliente")

            Return True
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navFiltrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFiltrar.LinkClicked
        ' Recipient filtering is left entirely to carrega_destinatarios.
        carrega_destinatarios()
    End Sub

End Class
