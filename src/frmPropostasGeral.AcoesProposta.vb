' Toolbar and group-box button handlers for a grid of insurance proposals. Most row actions first
' confirm a grid row is selected with linha_valida, read that row from tbPropostas through
' wn_linhadev, and check the user's producer code against the row's. They then copy row fields
' into shared structures such as stProposta, stVisible, stDigital or stChamado before opening a
' modal dialog, so those fields are always set before the ShowDialog call.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010

Partial Public Class frmPropostasGeral
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The seven stProposta fields are overwritten before the producer access check, so they hold
    ''' the selected row even when access is then refused.
    ''' </summary>
    Private Sub cmdFinanceiro_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdFinanceiro.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        stProposta.chave = tbPropostas.Rows(wn_linhadev(GridView1)).Item("chaveproposta")
        stProposta.cod_ramo = tbPropostas.Rows(wn_linhadev(GridView1)).Item("cod_ramo")
        stProposta.bloqueio = tbPropostas.Rows(wn_linhadev(GridView1)).Item("bloqueio")
        stProposta.descricao = tbPropostas.Rows(wn_linhadev(GridView1)).Item("descricaoseguro")
        stProposta.cod_produto = tbPropostas.Rows(wn_linhadev(GridView1)).Item("cod_produto")
        stProposta.cod_seguradora = tbPropostas.Rows(wn_linhadev(GridView1)).Item("cod_seguradora")
        stProposta.cod_produtor = tbPropostas.Rows(wn_linhadev(GridView1)).Item("cod_produtor")

        If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbPropostas.Rows(wn_linhadev(GridView1)).Item("cod_produtor")) Then Exit Sub


        ' All five Financeiro flags are reset to False before every opening, so no earlier setting
        ' carries over into this dialog.
        stVisible.Incluir_FinanceiroSeguro = False
        stVisible.Alterar_FinanceiroSeguro = False
        stVisible.Excluir_FinanceiroSeguro = False
        stVisible.SemMovimento_FinanceiroSeguro = False
        stVisible.Recibo_FinanceiroSeguro = False


        With tbPropostas.Rows(wn_linhadev(GridView1))
            stVisible.codpessoa = !codpessoa
            stVisible.cpf = !cpf
            stVisible.cnpj = !cnpj
        End With
        frmFinanceiroSeguro.ShowDialog()

    End Sub

    ''' <summary>
    ''' Renewal duplicates the selected proposal and, on success, drops the source row from the
    ''' grid's table.
    ''' </summary>
    Private Sub cmdRenovar_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdRenovar.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        With tbPropostas.Rows(wn_linhadev(GridView1))
            ' Status 3 is the status the message calls prospection; such rows are rejected before
            ' any access check or duplication.
            If !cod_status = 3 Then
                mensagem("Atenção!", "Propostas de PROSPECÇÃO não podem ser renovadas. Altere o Status antes de executar a operação.")
                Exit Sub
            End If

            If Not acesso_produtor_proposta(stUsuario.cod_produtor, !cod_produtor) Then Exit Sub

            ' Only when duplica_proposta reports success is the row deleted; AcceptChanges then
            ' commits the deletion in tbPropostas, so the row leaves the grid and is not kept as a
            ' pending change.
            If duplica_proposta(!chaveproposta, "R", !codtipo_ramo) Then
                .Delete()
                tbPropostas.AcceptChanges()
            End If
        End With

    End Sub

    Private Sub cmdDigital_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdDigital.ItemClick

        Dim nomecliente As String = "", descricaoseguro As String = ""

        If Not linha_valida(GridView1) Then Exit Sub

        With tbPropostas.Rows(wn_linhadev(GridView1))
            stProposta.chave = !chaveproposta
            ' chavepasta is reset to 0 so the folder key from an earlier action does not carry
            ' over.
            stProposta.chavepasta = 0
            nomecliente = !nome
            descricaoseguro = !descricaoseguro
            ' Exiting inside the With block skips configura_pastas_digitais and leaves stDigital
            ' untouched.
            If Not acesso_produtor_proposta(stUsuario.cod_produtor, !cod_produtor) Then Exit Sub
        End With

        If Not configura_pastas_digitais() Then Exit Sub

        stDigital.label1 = nomecliente
        stDigital.label2 = descricaoseguro
        stDigital.origem = 31
        ' codorigem ties the digital folder to the same proposal key stored in stProposta.chave
        ' above.
        stDigital.codorigem = stProposta.chave
        stDigital.somentevisualizar = False

        frmDigital.ShowDialog()

    End Sub

    Private Sub cmdStatus_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdStatus.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        ' A blocked proposal is refused before the producer check, so both conditions must pass
        ' before the status dialog opens.
        If tbPropostas.Rows(wn_linhadev(GridView1)).Item("bloqueio") Then
            mensagem("Atenção!", "Proposta BLOQUEADA não pode ter o Status alterado.")
            Exit Sub
        End If

        If Not acesso_produtor_proposta(stUsuario.cod_produtor, tbPropostas.Rows(wn_linhadev(GridView1)).Item("cod_produtor")) Then Exit Sub

        ' wc_nomeform is set to this form's name just before the dialog opens.
        wc_nomeform = Me.Name
        frmAlteraStatusProposta.ShowDialog()

    End Sub

    Private Sub cmdSinistros_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdSinistros.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        ' Only the claims count decides whether this dialog opens; no row fields are copied into
        ' shared state here.
        If tbPropostas.Rows(wn_linhadev(GridView1)).Item("qtdsinitros") = 0 Then
            mensagem("Atenção!", "Esta proposta não tem sinistros cadastrados.")
            Exit Sub
        End If

        frmSinistrosProposta.ShowDialog()

    End Sub

    Private Sub cmdImprimir_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdImprimirRel.ItemClick
        ' The report title follows stPropostasGeral.codigo; any value other than 1, 2 or 3 prints
        ' nothing.
        Select Case stPropostasGeral.codigo
            Case 1
                botao_imprimir(GridControl1, GridView1, "Relatório de Renovações", True)
            Case 2
                botao_imprimir(GridControl1, GridView1, "Relatório de Seguros Inativos", True)
            Case 3
                botao_imprimir(GridControl1, GridView1, "Relatório Geral de Propostas", True)
        End Select
    End Sub

    Private Sub cmdFichas_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdFichas.ItemClick

        ' Record sheets cover every visible grid row, not only the selected one, so an empty grid
        ' does nothing.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.GroupCount > 0 Then
            mensagem("Atenção!", "Para impressão das fichas, não pode haver agrupamento de colunas.")
            Exit Sub
        End If

        ' The sheet count is the grid's RowCount, taken once grouping is ruled out; with 12
        ' visible rows, quantidade becomes 12.
        stFichaSeguro.quantidade = GridView1.RowCount
        stFichaSeguro.tipo = 2
        frmImprimeFichaAuto.ShowDialog()
    End Sub

    Private Sub cmdChamado_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdChamado.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        With tbPropostas.Rows(wn_linhadev(GridView1))
            ' The ticket text puts the client name and insurance description on two lines, for
            ' example "CLIENTE: name" then "SEGURO: description".
            stChamado.descricao = "CLIENTE: " & !nome & vbNewLine & "SEGURO: " & !descricaoseguro
            stChamado.confirma = False
            stChamado.nomeform = Me.Name
            stChamado.cod_tipo = 2
            ' codcli is read again through the row lookup, giving the same row the With block
            ' already uses.
            stChamado.cod_cliente = tbPropostas.Rows(wn_linhadev(GridView1)).Item("codcli")
            stChamado.descricao_tipo = "SEGURO"
        End With
        frmChamadosIncluir.ShowDialog()
    End Sub

    Private Sub cmdQuebraLinha_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdQuebraLinha.ItemClick
        quebrar_linhas()
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout1.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair3.ItemClick
        ' Dispose closes this form and releases it.
        Dispose()
    End Sub

    ''' <summary>
    ''' Each group box's custom button passes its own start and end date editors to
    ''' aciona_data_completa, paired the same way in each of these four handlers.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(dtInicioVig, dtFinalVig)
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        aciona_data_completa(dtInicioEmissao, dtFinalEmissao)
    End Sub

    Private Sub GroupControl10_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl10.CustomButtonClick
        aciona_data_completa(dtInicio1, dtInicio2)
    End Sub

    Private Sub GroupControl11_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl11.CustomButtonClick
        aciona_data_completa(dtCadastro1, dtCadastro2)
    End Sub

End Class
