' Command handlers for a client's insurance folder form, each acting on the row selected in one of
' two grids. Tab 0 shows GridView2 over tbArquivoDeSeguros; the other tab shows GridView3 over
' tbHistoricoPropostas. Each handler checks for a valid row with Rotinas.linha_valida and maps the
' grid position to a table row with Rotinas.wn_linhadev. It then either calls data or web routines
' directly, or fills a field group in VariaveisPublicas, opens another form through
' Rotinas.abrir_form and reads that group's confirma flag after the call returns. Transfers,
' copies, selection and exit end by disposing this form, and stPasta.confirma tells the caller
' whether a folder row was chosen.
Imports DevExpress.XtraEditors.Repository
Imports SyteLio.webSyteLio
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Data.OleDb

Partial Public Class frmPastas
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Comandos"


    ''' <summary>
    ''' Deletes the proposal selected in the history grid. Before deleting, it checks that the row
    ''' is valid, that the user's producer may access the row's producer, that no digital file is
    ''' attached to the proposal and that the user confirms. Any failed check exits without changes.
    ''' </summary>
    Private Sub cmdExcluirProposta2_Click(sender As Object, e As ItemClickEventArgs) Handles cmdExcluirProposta2.ItemClick

        If Rotinas.linha_valida(GridView3) = False Then
            Exit Sub
        End If
        Dim selecao As DataRow
        ' The row is captured once and used through to the end, including after the deletion for
        ' the reload or local removal.
        selecao = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))


        If RotinasWeb.acesso_produtor_proposta(VariaveisPublicas.stUsuario.cod_produtor, selecao("cod_produtor")) = False Then
            Exit Sub
        End If

        ' A proposal with an attached digital file is refused outright, so the user must remove
        ' the file first rather than have it deleted with the proposal.
        If RotinasDados.verifica_existe_arquivodigital(31, selecao("chave")) Then
            Rotinas.mensagem("Atenção!", "Existe ARQUIVO DIGITAL para a proposta. Exclua o ARQUIVO DIGITAL antes de excluir a proposta.")
            Exit Sub
        End If

        If Rotinas.confirma("Excluir Proposta", "Deseja excluir a proposta do seguro " & selecao("descricaoseguro") & " ?", True) = False Then
            Exit Sub
        End If

        Dim resultado As Boolean = False


        ' Builds a one-column list of detail table names that RotinasDados.excluir_proposta
        ' receives along with the keys. Example: codtipo_ramo 4 yields six names:
        ' seg_itenspessoas, seg_itenscobertura, seg_itensclausula, seg_itensdependente,
        ' seg_itensbeneficiario and seg_itensmovimento. A value outside 1 to 8 matches no Case, so
        ' the list stays empty but is still passed.
        Dim tbTabelasOrigem As New DataTable("tabelas")
        tbTabelasOrigem.Columns.Add("nome", GetType(String))
        ' Each ramo type lists its own item table first, and every type except 7 also lists the
        ' shared coverage and clause tables. Adding a ramo type means adding a Case here, or its
        ' detail tables are not included.
        Select Case selecao("codtipo_ramo")

            Case 1
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensauto"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensclausula"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenscondutor"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensperfil"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensacessorios"
            Case 2
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenslocal"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensclausula"
            Case 3
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensdescricao"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensclausula"
            Case 4
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenspessoas"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensclausula"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensdependente"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensbeneficiario"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensmovimento"
            Case 5
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensaluguel"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensclausula"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenslocador"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenslocatario"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensimobiliaria"
            Case 6
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensviagem"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensclausula"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensacompanhante"
            Case 7
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensconsorcio"
            Case 8
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensprevidencia"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itenscobertura"
                tbTabelasOrigem.Rows.Add()
                tbTabelasOrigem.Rows(tbTabelasOrigem.Rows.Count - 1)("nome") = "seg_itensclausula"
        End Select
        ' The proposal key, folder key, current flag and origin key all come from the selected
        ' history row.
        resultado = RotinasDados.excluir_proposta(selecao("chave"), selecao("chavepasta"), selecao("atual"), selecao("chaveorigem"), tbTabelasOrigem)

        If resultado = True Then
            ' Deleting the current proposal changes what the main grid shows, so both datasets are
            ' reloaded from the source. Deleting an older entry only removes its row from the
            ' history table in memory.
            If selecao("atual") Then
                carrega_dataset_arquivo()
                carrega_dataset_historico(selecao("chavepasta"))
            Else
                ' AcceptChanges after Delete removes the row from tbHistoricoPropostas entirely,
                ' so no pending deletion is left on the table.
                selecao.Delete()
                tbHistoricoPropostas.AcceptChanges()
            End If


        End If

        selecao = Nothing


    End Sub

    ''' <summary>
    ''' Opens the status change form for the row in the current-insurance grid. This handler always
    ''' reads GridView2, whichever tab is selected.
    ''' </summary>
    Private Sub cmdAlterarStatus2_Click(sender As Object, e As ItemClickEventArgs) Handles cmdAlterarStatus2.ItemClick

        If Rotinas.linha_valida(GridView2) = False Then
            Exit Sub
        End If

        ' The block check comes before the producer access check, so a blocked proposal is refused
        ' even for users with access.
        If tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("bloqueio") Then
            Rotinas.mensagem("Atenção!", "Proposta BLOQUEADA não pode ter o Status alterado.")
            Exit Sub
        End If

        If RotinasWeb.acesso_produtor_proposta(VariaveisPublicas.stUsuario.cod_produtor, tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("cod_produtor")) = False Then
            Exit Sub
        End If
        ' The calling form's name is stored for the status form to read.
        VariaveisPublicas.wc_nomeform = Me.Name
        Call Rotinas.abrir_form(frmAlteraStatusProposta, True)

    End Sub

    ''' <summary>
    ''' Prepares a new support call of type 2 ("SEGURO") for this client and opens the call entry
    ''' form. The description is taken from whichever tab is selected.
    ''' </summary>
    Private Sub cmdChamado2_Click(ByVal sender As System.Object, ByVal e As ItemClickEventArgs) Handles cmdChamado2.ItemClick

        If XtraTabControl1.SelectedTabPageIndex = 0 Then


            If Rotinas.linha_valida(GridView2) = False Then
                Exit Sub
            End If
            ' The description holds three CRLF-separated lines: "CLIENTE: <client label>",
            ' "SEGURO: <insurance description>" and "SEGURADORA: <insurer description>".
            VariaveisPublicas.stChamado.descricao = "CLIENTE: " & Trim(Me.LabelControl1.Text) & vbCrLf & "SEGURO: " & tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("descricaoseguro") & vbCrLf & "SEGURADORA: " & tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("descricao_seguradora")

        Else

            If Rotinas.linha_valida(GridView3) = False Then
                Exit Sub
            End If
            VariaveisPublicas.stChamado.descricao = "CLIENTE: " & Trim(Me.LabelControl1.Text) & vbCrLf & "SEGURO: " & tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("descricaoseguro") & vbCrLf & "SEGURADORA: " & tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("descricao_seguradora")

        End If

        ' confirma is reset before the form opens, so a value left over from an earlier call is
        ' not read as a new confirmation.
        VariaveisPublicas.stChamado.confirma = False
        VariaveisPublicas.stChamado.nomeform = Me.Name
        VariaveisPublicas.stChamado.cod_tipo = 2
        VariaveisPublicas.stChamado.cod_cliente = VariaveisPublicas.stCliente.codcli
        VariaveisPublicas.stChamado.descricao_tipo = "SEGURO"
        Call Rotinas.abrir_form(frmChamadosIncluir, True)

    End Sub

    ''' <summary>
    ''' Opens the client's call list in view-only mode. Supplier code 0 leaves the supplier unset,
    ''' and only the client code applies.
    ''' </summary>
    Private Sub cmdChamadosCliente_Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdChamadosCliente.ItemClick

        VariaveisPublicas.stChamado.cod_cliente = VariaveisPublicas.stCliente.codcli
        VariaveisPublicas.stChamado.cod_fornecedor = 0
        VariaveisPublicas.stChamado.sovisualizar = True
        Call Rotinas.abrir_form(frmChamados, True)

    End Sub

    ''' <summary>
    ''' A valid row must be selected on the active tab, but only the client code is passed to the
    ''' receipt form, not any value from the row.
    ''' </summary>
    Private Sub cmdRecibos_Click(sender As Object, e As ItemClickEventArgs) Handles cmdRecibos.ItemClick

        If XtraTabControl1.SelectedTabPageIndex = 0 Then

            If Rotinas.linha_valida(GridView2) = False Then
                Exit Sub
            End If

        Else

            If Rotinas.linha_valida(GridView3) = False Then
                Exit Sub
            End If

        End If

        VariaveisPublicas.stProposta.codcli = VariaveisPublicas.stCliente.codcli
        Call Rotinas.abrir_form(frmImprimeRecibo, True)

    End Sub

    ''' <summary>
    ''' Moves every proposal in the selected folder to another client chosen through the search
    ''' form. The server does the transfer and returns a result table. On success this form is
    ''' disposed rather than reloaded.
    ''' </summary>
    Private Sub cmdTransferirCliente_Click(ByVal sender As System.Object, ByVal e As ItemClickEventArgs) Handles cmdTransferirCliente.ItemClick
        Dim codigo_pasta As Integer = 0
        Dim codigo_cliente As Integer = 0

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            If Rotinas.linha_valida(GridView2) = False Then
                Exit Sub
            End If
            codigo_pasta = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("chavepasta")
        Else
            If Rotinas.linha_valida(GridView3) = False Then
                Exit Sub
            End If
            codigo_pasta = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("chavepasta")

        End If

        ' Configures the search form before opening it: type code 1, search all records, no new
        ' registration and no related client. confirma is reset so only a real selection counts.
        VariaveisPublicas.stClienteSeleciona.confirma = False
        VariaveisPublicas.stClienteSeleciona.codtipo = 1
        VariaveisPublicas.stClienteSeleciona.buscatodos = True
        VariaveisPublicas.stClienteSeleciona.novocadastro = False
        VariaveisPublicas.stClienteSeleciona.codclirelaciona = 0
        Call Rotinas.abrir_form(frmBuscarCadastro, True)


        If VariaveisPublicas.stClienteSeleciona.confirma = False Then
            Exit Sub
        End If
        codigo_cliente = VariaveisPublicas.stClienteSeleciona.codcli

        If Rotinas.confirma("Transferir Cliente", "Deseja Transferir TODAS as Propostas desse seguro para outro cliente ?", True) = False Then
            Exit Sub
        End If

        ' This check runs after the confirmation prompt. A folder key or chosen client code of 0
        ' aborts silently with no server call.
        If codigo_pasta = 0 Or codigo_cliente = 0 Then
            Exit Sub
        End If

        Dim funcionou As Boolean = True
        Dim tbResultado As New DataTable

        ' Access type "D" calls the local webservicelocal object directly. Any other type uses a
        ' SOAP client from Rotinas.criar_obj_web(0). Both paths pass the same three arguments.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                ' Any exception, such as a connection failure, is turned into funcionou = False.
                ' The Finally block closes the wait indicator whether or not the call succeeds.
                tbResultado = webservicelocal.frmPastas_TransferirCliente(VariaveisPublicas.wc_wregcliente, codigo_pasta, codigo_cliente)
            Catch ex As Exception
                funcionou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        Else
            Try
                Rotinas.exibir_aguardando()
                Dim WebSe As New webSyteLio.ServiceSoapClient
                WebSe = Rotinas.criar_obj_web(0)
                tbResultado = WebSe.frmPastas_TransferirCliente(VariaveisPublicas.wc_wregcliente, codigo_pasta, codigo_cliente)
            Catch ex As Exception
                funcionou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If


        If funcionou = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The result contract expects at least one row, with a boolean "vf" and an error text in
        ' "mensagem" for when vf is False.
        If tbResultado.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tbResultado.Rows(0)("mensagem"))
            Exit Sub

        End If
        Rotinas.mensagem("Concluído", "Transferência efetuada com sucesso!")
        ' The form closes after the transfer, so its grids are never shown with folder data that
        ' has moved.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Moves every proposal in the selected folder to another ramo chosen in frmRamos, using the
    ''' same server call pattern and result contract as the client transfer.
    ''' </summary>
    Private Sub cmdTransferirRamo_Click(ByVal sender As System.Object, ByVal e As ItemClickEventArgs) Handles cmdTransferirRamo.ItemClick
        Dim codigo_pasta As Integer = 0

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            If Rotinas.linha_valida(GridView2) = False Then
                Exit Sub
            End If
            codigo_pasta = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("chavepasta")
            ' The selected row's ramo code is placed in ramocompativel before frmRamos opens, so
            ' it is available to that form when it offers a target ramo.
            VariaveisPublicas.stRamo.ramocompativel = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))("cod_ramo")
        Else
            If Rotinas.linha_valida(GridView3) = False Then
                Exit Sub
            End If
            codigo_pasta = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("chavepasta")
            VariaveisPublicas.stRamo.ramocompativel = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))("cod_ramo")

        End If

        ' Type 3 and configuraimportacao False configure frmRamos for this use. After it closes,
        ' stRamo.codigo and stRamo.descricao hold the chosen ramo.
        VariaveisPublicas.stRamo.confirma = False
        VariaveisPublicas.stRamo.tipo = 3
        VariaveisPublicas.stRamo.configuraimportacao = False
        Call Rotinas.abrir_form(frmRamos, True)

        If VariaveisPublicas.stRamo.confirma = False Then
            Exit Sub
        End If

        If Rotinas.confirma("Transferir Ramo", "Deseja Transferir TODAS as Propostas desse seguro para o ramo " & VariaveisPublicas.stRamo.descricao & " ?", True) = False Then
            Exit Sub
        End If

        ' A folder key of 0 aborts after confirmation, without any server call.
        If codigo_pasta = 0 Then
            Exit Sub
        End If

        Dim funcionou As Boolean = True
        Dim tbResultado As New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbResultado = webservicelocal.frmPastas_TransferirRamo(VariaveisPublicas.wc_wregcliente, codigo_pasta, VariaveisPublicas.stRamo.codigo)
            Catch ex As Exception
                funcionou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        Else
            Try
                Rotinas.exibir_aguardando()
                Dim WebSe As New webSyteLio.ServiceSoapClient
                WebSe = Rotinas.criar_obj_web(0)
                tbResultado = WebSe.frmPastas_TransferirRamo(VariaveisPublicas.wc_wregcliente, codigo_pasta, VariaveisPublicas.stRamo.codigo)
            Catch ex As Exception
                funcionou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If funcionou = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' A server-side refusal is shown through erro_comum with the server's own message, and the
        ' form stays open.
        If tbResultado.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tbResultado.Rows(0)("mensagem"))
            Exit Sub

        End If
        Rotinas.mensagem("Concluído", "Transferência efetuada com sucesso!")
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Opens the identical-copy form for the proposal in the current-insurance grid. The proposal
    ''' key and ramo type are passed through stDuplica. This handler reads GridView2 regardless of
    ''' the selected tab.
    ''' </summary>
    Private Sub cmdSalvarCopia_Click(ByVal sender As System.Object, ByVal e As ItemClickEventArgs) Handles cmdSalvarCopia2.ItemClick

        If Rotinas.linha_valida(GridView2) = False Then
            Exit Sub
        End If

        ' linha_grid_marcar runs before the row is read and before the copy form opens.
        Me.linha_grid_marcar()

        Dim selecao As DataRow

        selecao = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))
        VariaveisPublicas.stDuplica.confirma = False
        VariaveisPublicas.stDuplica.chaveproposta = selecao("chave")
        VariaveisPublicas.stDuplica.tiporamo = selecao("codtipo_ramo")
        Call Rotinas.abrir_form(frmDuplicaIdentica, True)

        ' The form closes only when the copy form reports success. A cancelled copy leaves it
        ' open.
        If VariaveisPublicas.stDuplica.confirma = True Then
            Rotinas.mensagem("Concluído", "Cópia realizada com sucesso.")
            Me.Dispose()
        End If

        selecao = Nothing


    End Sub

    ''' <summary>
    ''' Prints the grid on the active tab. The title names the client and says whether it is the
    ''' current insurance or the history.
    ''' </summary>
    Private Sub cmdImprimir2_Click(ByVal sender As System.Object, ByVal e As ItemClickEventArgs) Handles cmdImprimir2.ItemClick

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            ImpressaoDev.botao_imprimir(GridControl2, GridView2, "Seguro do Cliente: " & VariaveisPublicas.stCliente.nome, True)
        Else
            ImpressaoDev.botao_imprimir(GridControl1, GridView3, "Histórico de Seguros do Cliente: " & VariaveisPublicas.stCliente.nome, True)
        End If


    End Sub

    ''' <summary>
    ''' Returns the selected proposal to the caller. The row's fields are copied into stPasta,
    ''' confirma is set to True and the form is disposed. The same fields are copied whichever grid
    ''' supplied the row.
    ''' </summary>
    Private Sub cmdSelecionar_ItemClick(ByVal sender As System.Object, ByVal e As ItemClickEventArgs) Handles cmdSelecionar.ItemClick
        Dim selecao As DataRow

        If XtraTabControl1.SelectedTabPageIndex = 0 Then


            If Rotinas.linha_valida(GridView2) = False Then
                Exit Sub
            End If

            selecao = tbArquivoDeSeguros.Rows(Rotinas.wn_linhadev(GridView2))
            VariaveisPublicas.stPasta.codigoproposta = selecao("chave")
            VariaveisPublicas.stPasta.codigoramo = selecao("cod_ramo")
            ' The ramo type is looked up in tbRamo using the row's ramo code, not read from the
            ' row itself.
            VariaveisPublicas.stPasta.codtiporamo = Rotinas.find_dataset_int(tbRamo, "codigo", "codigo_tipo", VariaveisPublicas.stPasta.codigoramo)

            VariaveisPublicas.stPasta.dtiniciovig = selecao("dtiniciovig")
            VariaveisPublicas.stPasta.dtfinalvig = selecao("dtfinalvig")

            VariaveisPublicas.stPasta.napolice = selecao("napolice")
            VariaveisPublicas.stPasta.ramo = selecao("descricao_ramo")
            VariaveisPublicas.stPasta.segurdora = selecao("descricao_seguradora")
            VariaveisPublicas.stPasta.produtor = selecao("nome_produtor")
            selecao = Nothing
        Else

            If Rotinas.linha_valida(GridView3) = False Then
                Exit Sub
            End If

            selecao = tbHistoricoPropostas.Rows(Rotinas.wn_linhadev(GridView3))

            VariaveisPublicas.stPasta.codigoproposta = selecao("chave")
            VariaveisPublicas.stPasta.codigoramo = selecao("cod_ramo")
            VariaveisPublicas.stPasta.codtiporamo = Rotinas.find_dataset_int(tbRamo, "codigo", "codigo_tipo", VariaveisPublicas.stPasta.codigoramo)
            VariaveisPublicas.stPasta.dtiniciovig = selecao("dtiniciovig")
            VariaveisPublicas.stPasta.dtfinalvig = selecao("dtfinalvig")
            VariaveisPublicas.stPasta.napolice = selecao("napolice")
            VariaveisPublicas.stPasta.ramo = selecao("descricao_ramo")
            VariaveisPublicas.stPasta.segurdora = selecao("descricao_seguradora")
            VariaveisPublicas.stPasta.produtor = selecao("nome_produtor")
            selecao = Nothing
        End If


        VariaveisPublicas.stPasta.confirma = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Saves the active grid's layout under the form name plus "2" or "3", so each grid keeps its
    ''' own saved layout.
    ''' </summary>
    Private Sub BarButtonItem28_ItemClick(ByVal sender As System.Object, ByVal e As ItemClickEventArgs) Handles BarButtonItem28.ItemClick
        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            Rotinas.salvar_layout_grid(GridView2, Me.Name & "2", True)
        Else
            Rotinas.salvar_layout_grid(GridView3, Me.Name & "3", True)
        End If

    End Sub

    ''' <summary>
    ''' Deletes the saved layout for the active grid. The keys must match those used when saving, or
    ''' the wrong layout, or none, is removed.
    ''' </summary>
    Private Sub BarButtonItem29_ItemClick(ByVal sender As System.Object, ByVal e As ItemClickEventArgs) Handles BarButtonItem29.ItemClick
        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            Rotinas.excluir_layout_grid(Me.Name & "2", True)
        Else
            Rotinas.excluir_layout_grid(Me.Name & "3", True)
        End If

    End Sub

    ''' <summary>
    ''' Closing through this button sets stPasta.confirma to False, so the caller sees no selection.
    ''' </summary>
    Private Sub cmdSair1_ItemClick(ByVal sender As System.Object, ByVal e As ItemClickEventArgs) Handles cmdSair1.ItemClick

        VariaveisPublicas.stPasta.confirma = False
        Me.Dispose()

    End Sub

#End Region


End Class
