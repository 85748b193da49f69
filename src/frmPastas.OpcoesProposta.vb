' Handles the proposal toolbar actions of frmPastas: endorsing, cancelling, blocking,
' standardizing coverages and clauses, finance, digital files, printing and summaries. Most
' handlers take the current row from tbArquivoDeSeguros through GridView2 when tab index 0 is
' selected, or from tbHistoricoPropostas through GridView3 otherwise. They copy that row's fields
' into the shared stProposta structure, check producer access with acesso_produtor_proposta, and
' then open another form that reads those shared structures. The shared structure must be filled
' before abrir_form is called. Endorsement and cancellation first duplicate the proposal, open
' frmCapaProposta on the copy, and then reload the grid.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.Utils

Partial Public Class frmPastas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Endorsement always works on the GridView2 row, whichever tab is selected, and runs the same
    ''' flow as cancellation except that it passes "E" instead of "C".
    ''' </summary>
    Private Sub cmdEndossarSeguro2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEndossarSeguro2.ItemClick

        If Not linha_valida(GridView2) Then Exit Sub
        ' Marks the row before anything changes, so that linha_grid_posicionar can return to it
        ' after carrega_dataset_arquivo rebuilds the table at the end.
        linha_grid_marcar()

        ' wn_linhadev converts the grid's current row into a row index of tbArquivoDeSeguros, and
        ' the With block reads every field from that same row.
        With tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))

            ' Status codes 2 and 3 are rejected here, before the access check, so these messages
            ' appear even to a user without access to the proposal.
            If .Item("cod_status") = 2 Then
                mensagem("Atenção!", "Propostas INATIVAS não podem ser endossadas. Altere o Status antes de executar a operação.")
                Exit Sub
            End If

            If .Item("cod_status") = 3 Then
                mensagem("Atenção!", "Propostas de PROSPECÇÃO não podem ser endossadas. Altere o Status antes de executar a operação.")
                Exit Sub
            End If

            ' The access check follows the status checks, so nothing is duplicated unless the
            ' user's producer code is allowed for the proposal's producer.
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, .Item("cod_produtor")) Then Exit Sub

            '-- gera uma copia da proposta selecionada --
            If duplica_proposta(.Item("chave"), "E", .Item("codtipo_ramo")) Then

                '-- chama formulario de proposta --
                stProposta.chave = stDuplica.chavepropostagerada
                ' From here on stProposta.chave is the key of the new copy, not of the selected
                ' proposal; the original key is kept only in ativarchave.
                stProposta.chavepasta = 0                     'limpa variavel, para nao exibir mensagem de pasta cliente ja definido
                ' Reads the row again through wn_linhadev instead of the With row; both point to
                ' the same row because nothing has moved the grid yet.
                stProposta.cod_ramo = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_ramo")    'passagem do ramo do seguro
                stProposta.confirma = False                   'Variavel para saber se confirmou a exclusao da proposta ou nao
                ' Operation "A" (alter) together with detail "E" tells frmCapaProposta to open the
                ' copy as an endorsement; the cancel handler sends "C" with the same "A".
                stProposta.operacao = "A"                     'Variavel para enviar "INCLUIR", "ALTERAR, "CONSULTAR"
                stProposta.operacaodetalhe = "E"              'Variavel para enviar detalhe do motivo da alteracao. Usado para enviar a data de cancelamento caso o cliente opte por apenas endossar 
                stProposta.codcli = stCliente.codcli
                ' With excluiraosair set to True, the proposal form is told the generated copy may
                ' be discarded on exit; ativarchave below keeps the original key for that case.
                stProposta.excluiraosair = True
                stProposta.ativarchave = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("chave")  'chave para reativar, caso a proposta seja cancea. Se nao reativa
                stProposta.bloqueio = False
                stProposta.nomecliente = stCliente.nome
                stProposta.nomeform = Me.Name
                abrir_form(frmCapaProposta, True)
                ' Reloads the proposals table so that the copy made by duplica_proposta, or its
                ' removal, is shown; the grid position is then restored from the mark set at the
                ' start.
                carrega_dataset_arquivo()
                linha_grid_posicionar()

            End If

        End With

    End Sub

    ''' <summary>
    ''' Validates the row and producer access on the grid of the active tab, and fills no shared
    ''' structure before opening frmAlteraBloqueioProposta.
    ''' </summary>
    Private Sub cmdBloquearProposta2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBloquearProposta2.ItemClick

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            If Not linha_valida(GridView2) Then Exit Sub
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_produtor")) Then Exit Sub
        Else
            If Not linha_valida(GridView3) Then Exit Sub
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_produtor")) Then Exit Sub
        End If
        abrir_form(frmAlteraBloqueioProposta, True)

    End Sub

    Private Sub cmdPadraoCobertura_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPadraoCobertura.ItemClick

        ' The row is marked before the tab is checked, so it is marked even when validation fails
        ' afterwards.
        linha_grid_marcar()

        ' stProposta is filled before the access check, so a refused user still leaves chave,
        ' cod_ramo and bloqueio changed in the shared structure.
        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            If Not linha_valida(GridView2) Then Exit Sub

            '-- carrega estrutura necessaria para funcionar o form frmPadraocoberturas --
            stProposta.chave = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("chave")
            stProposta.cod_ramo = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_ramo")
            stProposta.bloqueio = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("bloqueio")

            If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_produtor")) Then Exit Sub
        Else
            If Not linha_valida(GridView3) Then Exit Sub

            '-- carrega estrutura necessaria para funcionar o form frmPadraocoberturas --
            stProposta.chave = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("chave")
            stProposta.cod_ramo = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_ramo")
            stProposta.bloqueio = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("bloqueio")
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_produtor")) Then Exit Sub
        End If

        ' Uses the bloqueio value just copied from the row. For example, a row with bloqueio True
        ' stops here and frmPadronizarCoberturasClausulas never opens.
        If stProposta.bloqueio Then
            mensagem("Atenção!", "Proposta BLOQUEADA não pode ter Coberturas e Cláusulas modificadas.")
            Exit Sub
        End If

        ' Opened with ShowDialog directly, not through abrir_form as the other handlers do.
        frmPadronizarCoberturasClausulas.ShowDialog()

    End Sub

    ''' <summary>
    ''' Copies more fields than the other handlers (descricao, produto, seguradora, produtor),
    ''' because the finance form also produces receipts from stProposta.
    ''' </summary>
    Private Sub cmdFinanceiro2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFinanceiro2.ItemClick


        If XtraTabControl1.SelectedTabPageIndex = 0 Then

            If Not linha_valida(GridView2) Then Exit Sub

                '-- carrega estrutura necessaria para funcionar o form --
                stProposta.chave = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("chave")
                stProposta.cod_ramo = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_ramo")
                stProposta.bloqueio = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("bloqueio")

                'usado nos recibos. Menos rotinas. 
                stProposta.descricao = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("descricaoseguro")
                stProposta.cod_produto = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_produto")
                stProposta.cod_seguradora = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_seguradora")
                stProposta.cod_produtor = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_produtor")
                If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_produtor")) Then Exit Sub

        Else

            If Not linha_valida(GridView3) Then Exit Sub

            '-- carrega estrutura necessaria para funcionar o form --
            stProposta.chave = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("chave")
            stProposta.cod_ramo = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_ramo")
            stProposta.bloqueio = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("bloqueio")

            'usado nos recibos. Menos rotinas. 
            stProposta.descricao = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("descricaoseguro")
            stProposta.cod_produto = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_produto")
            stProposta.cod_seguradora = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_seguradora")
            stProposta.cod_produtor = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_produtor")
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_produtor")) Then Exit Sub

        End If

        'habilita todas as operacoes possiveis no financeiro, ja que é operação de produtor
        stVisible.Incluir_FinanceiroSeguro = True
        stVisible.Alterar_FinanceiroSeguro = True
        stVisible.Excluir_FinanceiroSeguro = True
        stVisible.SemMovimento_FinanceiroSeguro = True
        stVisible.Recibo_FinanceiroSeguro = True

        ' Client identifiers come from the clientes table of frmInicial at GridView1's current
        ' row, not from this form, so that grid must still point to the same client.
        With frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1))
            stVisible.codpessoa = .Item("codpessoa")
            stVisible.cpf = .Item("cpf")
            stVisible.cnpj = .Item("cnpj")
        End With

        abrir_form(frmFinanceiroSeguro, True)

    End Sub

    Private Sub cmdArquivoDigital2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdArquivoDigital2.ItemClick

        ' Both labels start empty and are filled from stCliente and the selected row before the
        ' digital form is configured.
        Dim stnomecliente, stdescricao As String
        stnomecliente = "" : stdescricao = ""

        If XtraTabControl1.SelectedTabPageIndex = 0 Then

            If Not linha_valida(GridView2) Then Exit Sub

            With tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))

                stProposta.chave = .Item("chave")
                stProposta.chavepasta = 0
                stnomecliente = stCliente.nome
                stdescricao = .Item("descricaoseguro")

                ' Leaving inside the With block skips every stDigital assignment below, so
                ' stProposta.chave and chavepasta are already changed even when access is refused.
                If Not acesso_produtor_proposta(stUsuario.cod_produtor, .Item("cod_produtor")) Then Exit Sub

            End With

        Else

            If Not linha_valida(GridView3) Then Exit Sub

            With tbHistoricoPropostas.Rows(wn_linhadev(GridView3))

                stProposta.chave = .Item("chave")
                stProposta.chavepasta = 0
                stnomecliente = stCliente.nome
                stdescricao = .Item("descricaoseguro")

                If Not acesso_produtor_proposta(stUsuario.cod_produtor, .Item("cod_produtor")) Then Exit Sub

            End With

        End If

        ' If configura_pastas_digitais returns False, the digital form is not opened and stDigital
        ' keeps its previous values.
        If Not configura_pastas_digitais() Then Exit Sub
        stDigital.label1 = stnomecliente
        stDigital.label2 = stdescricao
        ' Origin 31 together with codorigem set to the proposal key tells frmDigital which record
        ' the files belong to.
        stDigital.origem = 31
        stDigital.codorigem = stProposta.chave   'como pode ser vinda de aba de proposta, arquivo de seguros ou consultas, uso stProposta.chave por ser mais generico
        ' somentevisualizar is False, so the digital form opens for editing and not only for
        ' viewing.
        stDigital.somentevisualizar = False
        abrir_form(frmDigital, True)

        '1.0.3
        'precisei criar nova opcao em pastas de seguro atraves da suspeita de que clientes estavam imprimindo este dentro do sistema, quando pessoa portas a portas 
        'precisa de uma via em papel, porem esqueceu de tirar em outra ocasiao e esta com arquivos faltando em sua pasta de arquivos

    End Sub

    ''' <summary>
    ''' Requires a valid row in GridView2 even when the history tab is active, but passes only the
    ''' client code; no proposal key and no producer check are involved.
    ''' </summary>
    Private Sub cmdTodosItens_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTodosItens.ItemClick

        If Not linha_valida(GridView2) Then Exit Sub

        stProposta.codcli = stCliente.codcli

        abrir_form(frmTodosItens, True)

    End Sub

    ''' <summary>
    ''' Fills chave, descricao and tipoproposta from the active tab's grid; stFichaSeguro.tipo is
    ''' set to 1 and frmImprimeFichaAuto opens whatever codtipo_ramo the row has.
    ''' </summary>
    Private Sub cmdImprimirFicha_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirFicha.ItemClick

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            If Not linha_valida(GridView2) Then Exit Sub
            stProposta.chave = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("chave")
            stProposta.descricao = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("descricaoseguro")
            stProposta.tipoproposta = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("codtipo_ramo")
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_produtor")) Then Exit Sub
        Else
            If Not linha_valida(GridView3) Then Exit Sub
            stProposta.chave = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("chave")
            stProposta.descricao = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("descricaoseguro")
            stProposta.tipoproposta = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("codtipo_ramo")
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_produtor")) Then Exit Sub
        End If

        stFichaSeguro.tipo = 1
        abrir_form(frmImprimeFichaAuto, True)

    End Sub

    ''' <summary>
    ''' Fills the same three fields as the print handler, then picks a summary form from
    ''' codtipo_ramo.
    ''' </summary>
    Private Sub cmdResumoItens_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdResumoItens.ItemClick

        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            If Not linha_valida(GridView2) Then Exit Sub
            stProposta.chave = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("chave")
            stProposta.descricao = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("descricaoseguro")
            stProposta.tipoproposta = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("codtipo_ramo")
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_produtor")) Then Exit Sub
        Else
            If Not linha_valida(GridView3) Then Exit Sub
            stProposta.chave = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("chave")
            stProposta.descricao = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("descricaoseguro")
            stProposta.tipoproposta = tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("codtipo_ramo")
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbHistoricoPropostas.Rows(wn_linhadev(GridView3))("cod_produtor")) Then Exit Sub
        End If

        ' Each value from 1 to 8 opens its own summary form; for example codtipo_ramo 4 opens
        ' frmResumoPessoas. Any other value opens nothing and gives no message.
        Select Case stProposta.tipoproposta
            Case 1 : abrir_form(frmResumoAuto, True)
            Case 2 : abrir_form(frmResumoLocal, True)
            Case 3 : abrir_form(frmResumoDescricao, True)
            Case 4 : abrir_form(frmResumoPessoas, True)
            Case 5 : abrir_form(frmResumoAluguel, True)
            Case 6 : abrir_form(frmResumoViagem, True)
            Case 7 : abrir_form(frmResumoConsorcio, True)    '1.0.6
            Case 8 : abrir_form(frmResumoPrevidencia, True)
        End Select

    End Sub

    ''' <summary>
    ''' Cancellation duplicates the GridView2 row with "C" and opens the copy in frmCapaProposta;
    ''' the selected proposal stays untouched and its key is passed in ativarchave.
    ''' </summary>
    Private Sub cmdCancelarSeguro2_Click(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelarSeguro2.ItemClick

        If Not linha_valida(GridView2) Then Exit Sub

        linha_grid_marcar()

        With tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))

            ' Here status 2 is reported as already cancelled, while the endorsement handler
            ' reports the same code as inactive.
            If .Item("cod_status") = 2 Then
                mensagem("Atenção!", "Esta proposta já foi cancelada.")
                Exit Sub
            End If

            If .Item("cod_status") = 3 Then
                mensagem("Atenção!", "Propostas de PROSPECÇÃO não podem ser canceladas. Altere o Status antes de executar a operação.")
                Exit Sub
            End If

            'alterado em 1.1.5
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, .Item("cod_produtor")) Then Exit Sub

            ' Only when duplica_proposta returns True do the stProposta fields change, the
            ' proposal form open and the grid reload; on False the handler ends silently.
            If duplica_proposta(.Item("chave"), "C", .Item("codtipo_ramo")) Then

                '-- chama formulario de proposta --
                stProposta.chave = stDuplica.chavepropostagerada
                stProposta.chavepasta = 0                     'limpa variavel, para nao exibir mensagem de pasta cliente ja definido
                stProposta.cod_ramo = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("cod_ramo")    'passagem do ramo do seguro
                stProposta.confirma = False                   'Variavel para saber se confirmou a exclusao da proposta ou nao
                stProposta.operacao = "A"                     'Variavel para enviar "INCLUIR", "ALTERAR, "CONSULTAR"
                ' Detail "C" marks this alteration as a cancellation, so the proposal form can ask
                ' for the cancellation date.
                stProposta.operacaodetalhe = "C"              'Variavel para enviar detalhe do motivo da alteracao. Usado para enviar a data de cancelamento caso o cliente opte por apenas endossar 
                stProposta.codcli = stCliente.codcli
                stProposta.excluiraosair = True
                stProposta.ativarchave = tbArquivoDeSeguros.Rows(wn_linhadev(GridView2))("chave")  'chave para reativar, caso a proposta seja cancea. Se nao reativa
                stProposta.bloqueio = False
                stProposta.nomecliente = stCliente.nome
                stProposta.nomeform = Me.Name
                abrir_form(frmCapaProposta, True)
                ' Reloads after frmCapaProposta returns, so the grid shows the result of the
                ' cancellation; linha_grid_posicionar then returns to the row marked at the start.
                carrega_dataset_arquivo()
                linha_grid_posicionar()

            End If

        End With

    End Sub

End Class
