''' <summary>
''' Lists the commission calculation headers (com_calculocabec) in a grid and drives the dialogs
''' that add, edit, delete and configure installments for them. On load, seven tables are fetched in
''' one request, through either webservicelocal or a SOAP client, and each is bound to its
''' BindingSource; if that fails, the form disposes itself. Before opening a dialog, the edit and
''' installment actions copy the focused row's fields into the shared stConfiguraComissao state,
''' then read stConfiguraComissao.confirma after the dialog closes. A deletion is sent to the server
''' first, and the local row is removed only when the server's reply reports success.
''' </summary>
Public Class frmConfiguraComissao
    ''' <summary>
    ''' Holds the server's result, replaced on every carrega_dataset call; the other handlers index
    ''' its com_calculocabec table directly.
    ''' </summary>
    Public dsComissao As New DataSet
    Private Sub frmConfiguraComissao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If loading fails, the form is disposed before the grid layout is applied.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        GridView1.CollapseAllGroups()
        ' The layout is keyed on Me.Name, the same key that the save and delete layout buttons
        ' use.
        carregar_layout_grid(GridView1, Me.Name)

    End Sub
    ''' <summary>
    ''' Has no declared return type, so it returns Object. It yields True only after a non-empty
    ''' result has been bound; an empty result or any exception reports an error and yields False.
    ''' </summary>
    Public Function carrega_dataset()

        Dim dtselect As New dsApoio.TabelasSelectDataTable
        ' Each call queues one table request in dtselect, and the last argument is its ordering;
        ' for example, com_calculotipofluxo comes back sorted by codigo descending.
        inserir_pedido_select(dtselect, "com_calculotipo", "com_calculotipo", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dtselect, "com_calculotipofluxo", "com_calculotipofluxo", "*", "", 0, "", 0, "codigo desc")
        inserir_pedido_select(dtselect, "a_truefalse", "a_truefalse", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dtselect, "produtos", "produtos", "*", "", 0, "", 0, "codigo")
        inserir_pedido_select(dtselect, "ramos", "ramos", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(dtselect, "seguradoras", "seguradoras", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(dtselect, "com_calculocabec", "com_calculocabec", "*", "", 0, "", 0, "cod_tipo")


        dsComissao.Tables.Clear()
        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D", the local service object is called; otherwise a SOAP
            ' client from criar_obj_web(0) is used. Both take the same client id and request
            ' table.
            If wc_tipoacesso = "D" Then
                dsComissao = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dtselect)
            Else
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                dsComissao = servico.carrega_lista_tabelas(wc_wregcliente, dtselect)
            End If
            fechar_aguardando()
            ' A reply with zero tables counts as failure even though no exception was raised.
            If dsComissao.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If
            ' Tables are looked up by the names given in the requests above.
            ComcalculotipoBindingSource.DataSource = dsComissao.Tables("com_calculotipo")
            ComcalculotipofluxoBindingSource.DataSource = dsComissao.Tables("com_calculotipofluxo")
            AtruefalseBindingSource.DataSource = dsComissao.Tables("a_truefalse")
            ProdutosBindingSource.DataSource = dsComissao.Tables("produtos")
            RamosBindingSource.DataSource = dsComissao.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsComissao.Tables("seguradoras")
            ComcalculocabecBindingSource.DataSource = dsComissao.Tables("com_calculocabec")
            carrega_dataset = True
        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_dataset = False

        End Try


    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        ' confirma is cleared so that only the include dialog can set it; if that dialog is not
        ' confirmed, the header dialog never opens.
        stConfiguraComissao.confirma = False
        frmConfiguraComissaoIncluir.ShowDialog()
        If stConfiguraComissao.confirma = False Then
            Exit Sub
        End If
        ' Unlike the edit path, codigo is set to 0 here rather than taken from a grid row.
        stConfiguraComissao.codigo = 0
        stConfiguraComissao.confirma = False
        frmConfiguraComissaoCabec.ShowDialog()

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' The index from wn_linhadev is used directly as the DataTable row index, so the grid row
        ' and the table row must line up.
        With dsComissao.Tables("com_calculocabec").Rows(wn_linhadev(GridView1))
            stConfiguraComissao.codigo = .Item("codigo")
            stConfiguraComissao.confirma = False
            stConfiguraComissao.seguradora = .Item("cod_seguradora")
            stConfiguraComissao.ramo = .Item("cod_ramo")
            stConfiguraComissao.produto = .Item("cod_produto")
            stConfiguraComissao.tipo = .Item("cod_tipo")
            stConfiguraComissao.configurado = .Item("configurado")
        End With
        frmConfiguraComissaoCabec.ShowDialog()

    End Sub

    Private Sub navExcuir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcuir.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        If confirma("Excluir", "Pode excluir configuração ?", True) = False Then Exit Sub
        ' The key is captured before the server call, and both access routes then send the same
        ' codigo.
        stConfiguraComissao.codigo = dsComissao.Tables("com_calculocabec").Rows(wn_linhadev(GridView1)).Item("codigo")
        Dim wok As Boolean = True
        Dim dtComissao As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtComissao = webservicelocal.frmConfiguraComissaoCabec_Excluir(wc_wregcliente, stConfiguraComissao.codigo)
            Catch ex As Exception
                wok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                dtComissao = servico.frmConfiguraComissaoCabec_Excluir(wc_wregcliente, stConfiguraComissao.codigo)
            Catch ex As Exception
                wok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' A connection failure stops here with a generic message, before the reply is inspected.
        If wok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a table whose first row carries a vf success flag and a mensagem
        ' to show on refusal.
        If dtComissao.Rows(0).Item("vf") = False Then
            erro_comum(dtComissao.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' AcceptChanges right after Delete drops the row outright instead of leaving it in the
        ' Deleted state.
        dsComissao.Tables("com_calculocabec").Rows(wn_linhadev(GridView1)).Delete()
        dsComissao.Tables("com_calculocabec").AcceptChanges()
    End Sub

    Private Sub navParcelas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navParcelas.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        With dsComissao.Tables("com_calculocabec").Rows(wn_linhadev(GridView1))
            stConfiguraComissao.codigo = .Item("codigo")
            stConfiguraComissao.confirma = False
            stConfiguraComissao.seguradora = .Item("cod_seguradora")
            stConfiguraComissao.ramo = .Item("cod_ramo")
            stConfiguraComissao.produto = .Item("cod_produto")
            stConfiguraComissao.tipo = .Item("cod_tipo")
            stConfiguraComissao.configurado = .Item("configurado")
        End With
        frmConfiguraComissaoParcelas.ShowDialog()
        ' After a confirmed installment setup, the row is marked configurado locally, and
        ' AcceptChanges keeps it from staying Modified.
        If stConfiguraComissao.confirma = True Then
            dsComissao.Tables("com_calculocabec").Rows(wn_linhadev(GridView1)).Item("configurado") = True
            dsComissao.Tables("com_calculocabec").Rows(wn_linhadev(GridView1)).AcceptChanges()

        End If
    End Sub

    ''' <summary>
    ''' Closing is done by disposing the form.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
