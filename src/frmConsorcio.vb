''' <summary>
''' Edits one consortium item of a proposal. carrega_datasets fetches the item tables, the type list
''' and the product list into dsSeguro, either from the local service or from the web service
''' depending on wc_tipoacesso. Load adds default rows for a new item and copies both item tables
''' into dsCompara as a snapshot. Save validates, fills the parent row and compares against the
''' snapshot to flag changed tables in tbTrueFalse. It then copies the flagged tables into dsEnvio,
''' calls frmItens_Salvar and writes the result back to stItem. Cancel runs the same comparison and
''' asks before discarding changes.
''' </summary>
Public Class frmConsorcio

    Public dsSeguro As New DataSet
    Dim dsCompara As New DataSet
    Dim dsEnvio As New DataSet
    ''' <summary>
    ''' Two entries, indices 0 and 1. Each index must match the row with the same index in
    ''' tbTrueFalse: row 0 is seg_itens and row 1 is seg_itensconsorcio.
    ''' </summary>
    Dim vet_tabelas(1) As String
    ''' <summary>
    ''' Holds one Boolean per entry of vet_tabelas and is sent to the server with dsEnvio, so it
    ''' knows which tables carry data.
    ''' </summary>
    Dim tbTrueFalse As New DataTable("tbTrueFalse")
    ''' <summary>
    ''' Font size of RichTextBox1, kept between 8 and 22 by the font buttons.
    ''' </summary>
    Dim wn_font As Integer = 11
    Const CP_NOCLOSE_BUTTON = &H200
    ''' <summary>
    ''' ORs the Win32 CS_NOCLOSE class style into the window class, which disables the title-bar
    ''' close button.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmConsorcio_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        LookUpEdit8.Focus()
        wn_font = 11
    End Sub
    Private Sub frmConsorcio_Load(sender As Object, e As EventArgs) Handles Me.Load
        wn_font = 11
        ' When the tables cannot be loaded, the form disposes itself and none of the setup below
        ' runs.
        If Not carrega_datasets() Then
            Me.Dispose()
            Exit Sub
        End If

        ' Adds two rows, one for each entry of vet_tabelas.
        tbTrueFalse.Columns.Add("valor", GetType(Boolean))
        tbTrueFalse.Rows.Add()
        tbTrueFalse.Rows.Add()

        cmdSalvar.Enabled = Not stProposta.bloqueio

        ' A chaveitem of 0 marks a new item. A row is added to each table so that Rows(0) exists
        ' for binding, validation and save. Text columns start as "" so the Trim checks see text
        ' rather than DBNull. For example, an ultimoitem of 3 gives nitem 4.
        If stItem.chaveitem = 0 Then
            dsSeguro.Tables("seg_itens").Rows.Add()
            dsSeguro.Tables("seg_itensconsorcio").Rows.Add()
            Dim wRow As DataRow = dsSeguro.Tables("seg_itensconsorcio").Rows(0)
            wRow("nitem") = stItem.ultimoitem + 1
            wRow("observacoes") = ""
            wRow("codtipo") = 1
            wRow("grupo") = ""
            wRow("cota") = ""
            wRow("prazo") = ""
            wRow("indice") = ""
            wRow("bemreferencia") = ""
            wRow("valorcredito") = 0
            wRow("produto") = ""
            wRow = Nothing
        End If
        carrega_combo_produto_item(cmbProdutoItem, dsSeguro.Tables("produtos_item"))
        Dim j As Integer
        vet_tabelas(0) = "seg_itens"
        vet_tabelas(1) = "seg_itensconsorcio"
        ' The snapshot is taken after the defaults are set, so the defaults alone do not count as
        ' a change on Cancel.
        For j = 0 To vet_tabelas.Length - 1
            criar_tabela(vet_tabelas(j), dsCompara)
            transfere_dados_tb(dsSeguro.Tables(vet_tabelas(j)), dsCompara.Tables(vet_tabelas(j)), True)
        Next
    End Sub
    Public Function carrega_datasets() As Boolean
        Dim wtb = New dsApoio.TabelasSelectDataTable
        ' Each call queues one request in wtb, and all of them go to the server in a single
        ' carrega_lista_tabelas call. The item tables are requested by the current item key;
        ' products are requested by the proposal's cod_ramo and cod_seguradora.
        inserir_pedido_select(wtb, "seg_itens", "seg_itens", "*", "chave", stItem.chaveitem, "", 0, "nitem")

        inserir_pedido_select(wtb, "seg_itensconsorcio", "seg_itensconsorcio", "*", "chaveitem", stItem.chaveitem, "", 0, "")
        inserir_pedido_select(wtb, "seg_itenscosorciotipo", "seg_itenscosorciotipo", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(wtb, "produtos_item", "produtos_item", "*", "cod_ramo", stProposta.cod_ramo, "cod_seguradora", stProposta.cod_seguradora, "descricao")
        dsSeguro.Tables.Clear()
        Try
            exibir_aguardando()
            ' "D" selects the local service directly; any other value uses the web client returned
            ' by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsSeguro = webservicelocal.carrega_lista_tabelas(wc_wregcliente, wtb)
            Else
                Dim wwebservice As New webSyteLio.ServiceSoapClient
                wwebservice = criar_obj_web(0)
                dsSeguro = wwebservice.carrega_lista_tabelas(wc_wregcliente, wtb)
            End If
            fechar_aguardando()
            ' A result with no tables counts as a load failure.
            If dsSeguro.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_datasets = False
                Exit Function
            End If

            ' The binding sources are pointed at the new tables, because dsSeguro was replaced by
            ' the returned DataSet.
            BindingSourceItensPai.DataSource = dsSeguro.Tables("seg_itens")
            SegitensfilhoBindingSource.DataSource = dsSeguro.Tables("seg_itensconsorcio")
            SegitenscosorciotipoBindingSource.DataSource = dsSeguro.Tables("seg_itenscosorciotipo")
            carrega_datasets = True
        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_datasets = False
        End Try
    End Function

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ' Pushes pending grid or field edits into the row before it is validated and compared.
        SegitensfilhoBindingSource.EndEdit()
        If Not consiste_campos() Then Exit Sub
        If Not Rotinas.confirma("Salvar", "Pode salvar item ?", False) Then
            Exit Sub
        End If
        Dim wn_row As DataRow
        wn_row = dsSeguro.Tables("seg_itens").Rows(0)
        wn_row("chaveproposta") = stProposta.chave
        wn_row("descricaoseguro") = retorna_descricao_item()
        ' The parent row takes its item number from the consortium row.
        wn_row("nitem") = Trim(dsSeguro.Tables("seg_itensconsorcio").Rows(0)("nitem"))
        wn_row("ativo") = True
        wn_row = Nothing
        dsSeguro.Tables("seg_itens").AcceptChanges()

        Dim wi As Integer
        ' For any operation other than "A", every table is flagged to be sent. For "A", the flags
        ' start as False and the comparison below sets them.
        For wi = 0 To tbTrueFalse.Rows.Count - 1
            If stItem.operacao <> "A" Then
                tbTrueFalse.Rows(wi)("valor") = True
            Else
                tbTrueFalse.Rows(wi)("valor") = False
            End If
        Next

        If stItem.operacao = "A" Then
            For wi = 0 To tbTrueFalse.Rows.Count - 1
                ' For example, if only the consortium row differs from the snapshot, the flags
                ' become False, True and only seg_itensconsorcio is filled in dsEnvio.
                tbTrueFalse.Rows(wi)("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(wi)), dsSeguro.Tables(vet_tabelas(wi)))
            Next
        End If

        Dim OK As Boolean
        OK = True
        For wi = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(wi)("valor") = True Then
                OK = False
                Exit For
            End If
        Next
        ' With no flag set there is nothing to save, so the form closes without calling the server
        ' and stItem is left unchanged.
        If OK Then
            Me.Dispose()
            Exit Sub
        End If
        ' Both tables are created in dsEnvio, but only the flagged ones receive data.
        For wi = 0 To vet_tabelas.Count - 1
            criar_tabela(vet_tabelas(wi), dsEnvio)
            If tbTrueFalse.Rows(wi)("valor") = True Then
                transfere_dados_tb(dsSeguro.Tables(vet_tabelas(wi)), dsEnvio.Tables(vet_tabelas(wi)), True)
            End If
        Next
        Dim OK1 As Boolean = True
        Dim wTabela_retorno As New DataTable
        ' The process code depends only on whether the item already has a key, not on
        ' stItem.operacao.
        Dim wProcesso As String = IIf(stItem.chaveitem = 0, "I", "A")
        If wc_tipoacesso = "D" Then            ' Conectar Direto
            Try
                exibir_aguardando()
                wTabela_retorno = webservicelocal.frmItens_Salvar(wc_wregcliente, wProcesso, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                OK1 = False
            Finally
                fechar_aguardando()
            End Try
        Else                                      'Acesso Internet
            Try
                exibir_aguardando()
                Dim wwebservice As New webSyteLio.ServiceSoapClient
                wwebservice = criar_obj_web(0)
                wTabela_retorno = wwebservice.frmItens_Salvar(wc_wregcliente, wProcesso, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                OK1 = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' On a connection failure the form stays open with the edits intact.
        If Not OK1 Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first returned row carries vf as the success flag, mensagem as the error text and
        ' codigo as the saved item's key.
        If wTabela_retorno.Rows(0)("vf") = False Then
            erro_comum(wTabela_retorno.Rows(0)("mensagem"))
            Exit Sub
        Else
            ' On success the item's key, number and description are written back to stItem, and
            ' confirma is set to True.
            stItem.chaveitem = CInt(wTabela_retorno.Rows(0)("codigo"))
            stItem.nitem = CInt(Trim(dsSeguro.Tables("seg_itensconsorcio").Rows(0)("nitem")))
            stItem.descricaoseguro = retorna_descricao_item()
            stItem.ativo = True
            stItem.confirma = True
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' For example, bemreferencia "CASA", grupo "12" and cota "3" give "BEM REF.: CASA - GRUPO: 12
    ''' - COTA: 3". A blank bemreferencia gives "GRUPO: 12 - COTA: 3".
    ''' </summary>
    Function retorna_descricao_item() As String
        retorna_descricao_item = ""
        Dim wRow As DataRow = dsSeguro.Tables("seg_itensconsorcio").Rows(0)
        If Trim(wRow("bemreferencia")) <> "" Then
            retorna_descricao_item = "BEM REF.: " & wRow("bemreferencia") & " - GRUPO: " & Trim(wRow("grupo")) & " - COTA: " & Trim(wRow("cota"))
        Else
            retorna_descricao_item = "GRUPO: " & Trim(wRow("grupo")) & " - COTA: " & Trim(wRow("cota"))
        End If

        wRow = Nothing
    End Function
    ''' <summary>
    ''' Checks grupo, then cota, then nitem, and stops at the first failure with a message. An nitem
    ''' that is null or 0 is rejected.
    ''' </summary>
    Function consiste_campos() As Boolean
        Dim wRow As DataRow = dsSeguro.Tables("seg_itensconsorcio").Rows(0)
        If Trim(wRow("grupo")) = "" Then
            mensagem("Atenção!", "Informe o Grupo.")
            Return (False)
        End If
        If Trim(wRow("cota")) = "" Then
            mensagem("Atenção!", "Informe a Cota.")
            Return (False)
        End If

        If IsDBNull(wRow("nitem")) OrElse wRow("nitem") = 0 Then
            mensagem("Atenção!", "Informe o número do item.")
            Return (False)
        End If
        wRow = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Compares both tables regardless of operation. If nothing changed, the form closes at once;
    ''' otherwise the user must confirm leaving without saving.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        SegitensfilhoBindingSource.EndEdit()
        Dim wi As Integer
        For wi = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(wi)("valor") = False
        Next
        For wi = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(wi)("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(wi)), dsSeguro.Tables(vet_tabelas(wi)))
        Next
        Dim OK As Boolean
        OK = True
        For wi = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(wi)("valor") = True Then
                OK = False
                Exit For
            End If
        Next
        If OK Then
            Me.Dispose()
            Exit Sub
        End If
        If confirma("Atenção", "Deseja sair sem salvar o ITEM DA PROPOSTA ?", True) Then
            Me.Dispose()
        End If
    End Sub
    Private Sub cmdFonteMais_Click(sender As Object, e As EventArgs) Handles cmdFonteMais.Click
        ' At the upper limit the size stays at 22, but the font is still reapplied.
        If wn_font < 22 Then
            wn_font += 1
        End If
        RichTextBox1.Font = New System.Drawing.Font("Tahoma", wn_font)
    End Sub
    Private Sub cmdFonteMenos_Click(sender As Object, e As EventArgs) Handles cmdFonteMenos.Click
        If wn_font > 8 Then
            wn_font -= 1
        End If
        RichTextBox1.Font = New System.Drawing.Font("Tahoma", wn_font)
    End Sub
End Class
