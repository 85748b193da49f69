''' <summary>
''' Lists the current client's insurance claims in a grid and, from the side menu, opens dialogs to
''' create, edit, delete, attach files to, view history of, open tickets about or print the selected
''' claim. Data comes from a service chosen by wc_tipoacesso: "D" uses webservicelocal, any other
''' value builds a SOAP client through criar_obj_web(0). Dialogs are fed through shared structures
''' (stCliente, stPasta, stSinistro, stDigital, stSinistroImpressao, stChamado) filled before each
''' ShowDialog; some are read back afterwards through confirma or codigoitem. Row actions first pass
''' linha_valida and then map the focused grid row to a tbSinistros row through wn_linhadev.
''' </summary>
Public Class frmSinistrosCliente
    ''' <summary>
    ''' Filled by carrega_dataset_itens; navIncluir reads its "sinistro_natureza" and "seg_itens"
    ''' tables by name.
    ''' </summary>
    Public dsItensSinistro As New DataSet
    ''' <summary>
    ''' Replaced wholesale by the service result and bound to SinistrosBindingSource, so grid rows
    ''' and table rows are addressed with the same index from wn_linhadev.
    ''' </summary>
    Public tbSinistros As New DataTable
    Private Sub frmSinistrosCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'carrega o padrão do grid
        LabelControl1.Text = stCliente.nome
        ' If loading fails the form disposes itself and returns before the grid layout or button
        ' state is applied.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        carregar_layout_grid(GridView1, Me.Name)
        liberar_bloquear_botoes(NavBarControl1)

    End Sub

    ''' <summary>
    ''' Returns True only when the service call succeeds and yields a non-empty table; an empty
    ''' result shows a generic error, and any exception shows its message, both returning False.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbSinistros.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The whole table object is replaced, not just its rows, so the Clear above only
                ' empties the previous instance.
                tbSinistros = webservicelocal.dsSinistro_SinistrosCliente(wc_wregcliente, stCliente.codcli)
            Else
                Dim objsegflex As New webSyteLio.ServiceSoapClient
                ' The client created with New is immediately replaced by the object returned from
                ' criar_obj_web(0).
                objsegflex = criar_obj_web(0)
                tbSinistros = objsegflex.dsSinistro_SinistrosCliente(wc_wregcliente, stCliente.codcli)
            End If
            fechar_aguardando()
            If tb_Vazia(tbSinistros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' The binding source is repointed only after a non-empty result, so the grid follows
            ' the new table object.
            SinistrosBindingSource.DataSource = tbSinistros
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the items and claim natures for one proposal and branch type; the result replaces
    ''' dsItensSinistro as a whole.
    ''' </summary>
    Public Function carrega_dataset_itens(wn_codigoproposta As Integer, wn_tiporamo As Integer) As Boolean
        dsItensSinistro.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsItensSinistro = webservicelocal.dsSinistro_carrega_itens(wc_wregcliente, wn_codigoproposta, wn_tiporamo)
            Else
                Dim objsegflex As New webSyteLio.ServiceSoapClient
                objsegflex = criar_obj_web(0)
                dsItensSinistro = objsegflex.dsSinistro_carrega_itens(wc_wregcliente, wn_codigoproposta, wn_tiporamo)
            End If
            fechar_aguardando()
            ' Only the table count is checked; tables with zero rows pass here and are handled by
            ' the caller.
            If dsItensSinistro.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The folder dialog reads this layout name to know it was opened for a claim.
        stPasta.layout = "SINISTRO"                          'como o form frmPasta consulta outro form(frmSegJuridico) não há uma outra forma de informar a pasta
        stPasta.confirma = False
        ' Disposing the default instance first makes ShowDialog open a newly created form rather
        ' than a reused one.
        frmPastas.Dispose()
        frmPastas.ShowDialog()
        If Not stPasta.confirma Then Exit Sub
        If Not carrega_dataset_itens(stPasta.codigoproposta, stPasta.codtiporamo) Then Exit Sub
        If dsItensSinistro.Tables("sinistro_natureza").Rows.Count = 0 Then
            mensagem("Atenção!", "Não existe Natureza de Sinistro cadastrada para este Ramo. Cadastre a Natureza do Sinistro antes continuar.")
            Exit Sub
        End If
        ' Zero is the "no item chosen" value tested after the selection dialog.
        stPasta.codigoitem = 0
        'se possuir mais de uma ITEM, então abre a tela para o usuário escolher de qual ITEM quer abrir um sinistro
        Select Case dsItensSinistro.Tables("seg_itens").Rows.Count
            Case 0
                mensagem("Atenção!", "Para abrir um sinistro, é preciso que o Item da Proposta seja cadastrado.")
                Exit Sub
            Case 1
                ' With a single item no choice is needed, so its key is taken directly.
                stPasta.codigoitem = CType(dsItensSinistro.Tables("seg_itens").Rows(0)("chave"), Integer)
            Case Else
                ' The selection dialog is expected to write the chosen key into
                ' stPasta.codigoitem; 0 means the user cancelled.
                frmSinistrosSelecionaItem.ShowDialog()
                If stPasta.codigoitem = 0 Then Exit Sub
                'se o usuario escolher entre varias apólices, então eliminamoso restante deixando apenas a escolhida
                Dim wn_linha As Integer
                ' Walks backwards so deleting rows does not shift indexes still to be visited;
                ' AcceptChanges then removes them physically, leaving the chosen item at Rows(0).
                ' Example: keys 10, 20, 30 with 20 chosen: rows 30 and 10 are deleted, and Rows(0)
                ' becomes key 20.
                For wn_linha = dsItensSinistro.Tables("seg_itens").Rows.Count - 1 To 0 Step -1       'excluí todos menos o escolhido
                    With dsItensSinistro.Tables("seg_itens").Rows(wn_linha)
                        If .Item("chave") <> stPasta.codigoitem Then
                            .Delete()
                        End If
                    End With
                Next
                dsItensSinistro.Tables("seg_itens").AcceptChanges()
        End Select
        ' A new claim is launched with codigo 0, whereas navAlterar passes the existing row's
        ' code.
        stSinistro.codigo = 0
        stSinistro.chaveproposta = dsItensSinistro.Tables("seg_itens").Rows(0)("chaveproposta")
        stSinistro.codigoitem = dsItensSinistro.Tables("seg_itens").Rows(0)("chave")
        stSinistro.nomeform = Me.Name
        stSinistro.nomecliente = stCliente.nome
        frmSinistroProcesso.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copies the focused claim's code, item key and proposal key into stSinistro and opens the
    ''' same process dialog used for creation.
    ''' </summary>
    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        With tbSinistros.Rows(wn_linhadev(GridView1))
            stSinistro.codigo = .Item("codigo")
            stSinistro.codigoitem = .Item("chaveitem")
            stSinistro.chaveproposta = .Item("chaveproposta")
            stSinistro.nomeform = Me.Name
            stSinistro.nomecliente = stCliente.nome
            frmSinistroProcesso.ShowDialog()
        End With
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        With tbSinistros.Rows(wn_linhadev(GridView1))
            ' Deletion is refused while digital files exist under origin 5, the same origin
            ' navDigital uses for claim attachments.
            If verifica_existe_arquivodigital(5, .Item("codigo")) Then
                mensagem("Atenção!", "Existe ARQUIVO DIGITAL para o sinistro. Exclua o ARQUIVO DIGITAL antes de excluir o sinistro.")
                Exit Sub
            End If
            If Not confirma("Excluir Sinistro", "Deseja excluir o sinistro do item " & .Item("descricaoseguro") & " ?", True) Then Exit Sub
            stSinistro.codigo = .Item("codigo")
        End With
        Dim tbsinistro As New DataTable
        ' Tracks whether the service call threw; any exception ends up as the same generic
        ' connection message and its own text is dropped.
        Dim conectou As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbsinistro = webservicelocal.frmSinistro_Excluir(wc_wregcliente, stSinistro.codigo)
            Catch ex As Exception
                conectou = False
            Finally
                ' Finally closes the waiting indicator whether the call succeeded or threw.
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objsegflex As New webSyteLio.ServiceSoapClient
                objsegflex = criar_obj_web(0)
                tbsinistro = objsegflex.frmSinistro_Excluir(wc_wregcliente, stSinistro.codigo)
            Catch ex As Exception
                conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a one-row table: "vf" False means it refused the deletion, and
        ' "mensagem" carries its reason.
        If tbsinistro.Rows(0)("vf") = False Then
            erro_comum(tbsinistro.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' The local row is removed only after the server confirms, so the grid reflects the
        ' deletion without reloading.
        tbSinistros.Rows(wn_linhadev(GridView1)).Delete()
        tbSinistros.AcceptChanges()

    End Sub

    Private Sub navDigital_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigital.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If Not configura_pastas_digitais() Then Exit Sub
        stDigital.label1 = LabelControl1.Text
        stDigital.label2 = "SINISTRO: " & tbSinistros.Rows(wn_linhadev(GridView1)).Item("descricaoseguro")
        ' Origin 5 with the claim code opens the claim's own files in editable mode.
        stDigital.origem = 5
        stDigital.codorigem = tbSinistros.Rows(wn_linhadev(GridView1)).Item("codigo")
        stDigital.somentevisualizar = False
        frmDigital.ShowDialog()
    End Sub

    Private Sub navDigitalProposta_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigitalProposta.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If Not configura_pastas_digitais() Then Exit Sub
        With tbSinistros.Rows(wn_linhadev(GridView1))
            ' Proposal files use origin 31 keyed by the proposal, and open read-only.
            stProposta.chave = .Item("chaveproposta")            'vincula o chavepasta abaixo             
            stProposta.chavepasta = 0

            stDigital.label1 = stCliente.nome
            stDigital.label2 = .Item("descricaoseguro")

            stDigital.origem = 31
            stDigital.codorigem = stProposta.chave
            stDigital.somentevisualizar = True
        End With
        frmDigital.ShowDialog()
    End Sub

    Private Sub navHistorico_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navHistorico.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        With tbSinistros.Rows(wn_linhadev(GridView1))
            stSinistro.codigo = .Item("codigo")
            ' "S" selects the claim's own history; navHistoricoTerceiro fills the same fields with
            ' "T" and opens a different dialog.
            stSinistro.tipohistorico = "S"
            stSinistroImpressao.nome = LabelControl1.Text
            stSinistroImpressao.datasinistro = .Item("dtsinistro")
            stSinistroImpressao.numroaviso = .Item("naviso")
            stSinistroImpressao.numerovistoria = .Item("nvistoria")
            stSinistroImpressao.naturezasinistro = .Item("natureza_descricao")
            stSinistroImpressao.statusprocesso = .Item("status_descricao")
            frmSinistroHistorico.ShowDialog()
        End With
    End Sub

    Private Sub navHistoricoTerceiro_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navHistoricoTerceiro.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        With tbSinistros.Rows(wn_linhadev(GridView1))
            stSinistro.codigo = .Item("codigo")
            ' "T" marks the third-party history; the remaining fields copied match navHistorico.
            stSinistro.tipohistorico = "T"
            stSinistroImpressao.nome = LabelControl1.Text
            stSinistroImpressao.datasinistro = .Item("dtsinistro")
            stSinistroImpressao.numroaviso = .Item("naviso")
            stSinistroImpressao.numerovistoria = .Item("nvistoria")
            stSinistroImpressao.naturezasinistro = .Item("natureza_descricao")
            stSinistroImpressao.statusprocesso = .Item("status_descricao")
            frmSinistroHistoricoTerceiro.ShowDialog()
        End With
    End Sub

    Private Sub navChamado_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navChamado.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        stChamado.confirma = False
        stChamado.nomeform = Me.Name
        ' Builds a two-line description joined by vbCrLf, with the client label trimmed, followed
        ' by the claim's item description.
        stChamado.descricao = "CLIENTE: " & Trim(LabelControl1.Text) & vbCrLf & "SINISTRO: " & tbSinistros.Rows(wn_linhadev(GridView1)).Item("descricaoseguro")
        ' Ticket type 3 is paired with the "SINISTRO" type description below.
        stChamado.cod_tipo = 3
        stChamado.cod_cliente = stCliente.codcli
        stChamado.descricao_tipo = "SINISTRO"
        frmChamadosIncluir.ShowDialog()
    End Sub

    Private Sub navImprimirAviso_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirAviso.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        Dim wn_tiporamo As Integer
        Dim wn_chave As Integer
        Dim nome As String
        With tbSinistros.Rows(wn_linhadev(GridView1))
            ' Branch type and claim code are captured before the options dialog so printing uses
            ' the row selected at click time.
            wn_tiporamo = .Item("codigo_tipo")
            wn_chave = .Item("codigo")
            nome = stCliente.nome
        End With
        stSinistroImpressao.confirma = False
        stSinistroImpressao.tiporamo = wn_tiporamo
        stSinistroImpressao.nome = nome
        frmOpcoesImpressaoSinistro.ShowDialog()
        ' The options dialog sets confirma; printing runs only when it was confirmed.
        If stSinistroImpressao.confirma Then
            imprimir_aviso_sinistro(wn_tiporamo, wn_chave, nome)
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layout is saved under the form name, the same key carregar_layout_grid reads on load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Removes the layout stored under this form's name.
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
