' Builds the form on load: it adjusts grid captions for the region, fetches the lookup tables from
' the server in one request and binds them to the form's binding sources. The grid layout and
' combos are set up only after that fetch succeeds. The fetched tables are kept in dsTabelas, and
' the navigation link reloads recipients on demand.
Imports DevExpress.XtraNavBar

Partial Public Class frmImpItemAuto
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmImpItemAuto_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Region 2 renames the state and postal code captions before any data is loaded.
        If stRegiao.codigo = 2 Then
            GridView1.Columns("estado").Caption = "Província"
            GridView1.Columns("cep").Caption = "Cod.Postal"
        End If


        ' On failure the form disposes itself and exits, so the grid layout and combos are never
        ' initialized.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        Rotinas.carregar_layout_grid(Me.GridView1, Me.Name)

        ' AcceptChanges marks every loaded row as unchanged, so later edits stand apart from what
        ' the server returned.
        dsTabelas.AcceptChanges()

        inicializa_combos()

    End Sub


    Public Function carrega_dataset() As Boolean
        Dim dspedido As New dsApoio.TabelasSelectDataTable

        ' Each call adds one request row with the table name, column list and ordering key, and
        ' the whole list is sent in a single call.
        Rotinas.inserir_pedido_select(dspedido, "parametros", "parametros", "nome,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep,fones,email,website,logo_imp", "", 0, "", 0, "chave")
        Rotinas.inserir_pedido_select(dspedido, "a_tipocliente", "a_tipocliente", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(dspedido, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(dspedido, "produtores", "produtores", "codprod,nome,email,corretora,fones,email,nomeemail", "", 0, "", 0, "codprod")
        Rotinas.inserir_pedido_select(dspedido, "a_statusproposta", "a_statusproposta", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(dspedido, "a_pessoa", "a_pessoa", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(dspedido, "a_meses", "a_meses", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(dspedido, "a_rastreador", "a_rastreador", "*", "", 0, "", 0, "codigo")
        Rotinas.inserir_pedido_select(dspedido, "a_licenciamentomeses", "a_licenciamentomeses", "*", "", 0, "", 0, "codigo")

        Rotinas.inserir_pedido_select(dspedido, "a_statuscliente", "a_statuscliente", "*", "", 0, "", 0, "codigo")

        ' Clearing first keeps tables from an earlier load out of the new result.
        dsTabelas.Tables.Clear()
        tbMala.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" uses the local service object, while any other value goes through
            ' the SOAP client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dspedido)
            Else

                Dim wc As New SyteLio.webSyteLio.ServiceSoapClient
                wc = Rotinas.criar_obj_web(0)
                dsTabelas = wc.carrega_lista_tabelas(wc_wregcliente, dspedido)

            End If
            fechar_aguardando()
            ' A reply with no tables counts as a failed load.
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
            ' Closes the waiting indicator before showing the error, so it does not stay open.
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Private Sub navFiltrar_LinkClicked(sender As System.Object, e As NavBarLinkEventArgs) Handles navFiltrar.LinkClicked

        carrega_destinatarios()

    End Sub

End Class
