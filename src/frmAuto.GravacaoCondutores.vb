' Saves or cancels one auto insurance item and maintains the coverages, clauses and drivers
' attached to it, all held in dsSeguro. Saving commits pending edits, validates the vehicle row,
' works out which tables in vet_tabelas changed (one flag per table in tbTrueFalse, by index),
' copies only the flagged tables into dsEnvio and sends them through the local or remote
' frmItens_Salvar service. The returned key is written back into stItem. Dialogs exchange data
' through the shared stItem, stProposta, stCliente, stClienteSeleciona, stRelacionamentoEscolher
' and stFIPE values, which are set before each ShowDialog and read after it. Drivers live in two
' parallel tables, seg_itenscondutor and seg_itenscondutoraux, which are added to, edited and
' deleted at the same row index and must stay aligned.
Partial Public Class frmAuto
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdSalvar_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalvar.Click
        Dim w As Integer
        Dim vf As Boolean

        ' Pending grid and editor edits are pushed into dsSeguro first, so validation and change
        ' detection see the value still being typed in the last edited cell.
        SegitensautoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()
        SegitenscondutorauxBindingSource.EndEdit()
        SegitensperfilauxBindingSource.EndEdit()
        SegitensacessoriosBindingSource.EndEdit()

        ' consiste_campos also overwrites null coverage amounts with 0, so those changes remain
        ' even if the user then declines the confirmation below.
        If consiste_campos() = False Then
            Exit Sub
        End If

        If confirma("Salvar", "Pode salvar item ?", False) = False Then
            Exit Sub
        End If

        ' The item header row is filled from the proposal key, the built description and the
        ' trimmed item number, then accepted so its row state shows no pending change.
        With dsSeguro.Tables("seg_itens").Rows(0)
            .Item("chaveproposta") = stProposta.chave
            .Item("descricaoseguro") = retorna_descricao_item()
            .Item("nitem") = Trim(dsSeguro.Tables("seg_itensauto").Rows(0).Item("nitem"))
            .Item("ativo") = True
        End With

        dsSeguro.Tables("seg_itens").AcceptChanges()

        ' tbTrueFalse holds one flag per name in vet_tabelas, matched by index. For any operation
        ' other than "A" every table is flagged to be sent, and for "A" all flags start False and
        ' are recalculated below.
        For w = 0 To tbTrueFalse.Rows.Count - 1
            If stItem.operacao <> "A" Then
                tbTrueFalse.Rows(w).Item("valor") = True
            Else
                tbTrueFalse.Rows(w).Item("valor") = False
            End If
        Next

        If stItem.operacao = "A" Then
            For w = 0 To tbTrueFalse.Rows.Count - 1
                ' Each table is compared with its snapshot in dsCompara under the same name, so
                ' only tables the user actually changed are flagged.
                tbTrueFalse.Rows(w).Item("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(w)), dsSeguro.Tables(vet_tabelas(w)))
            Next
        End If

        ' vf stays True only when no flag is set. In that case the form closes without calling the
        ' service and without setting stItem.confirma.
        vf = True
        For w = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(w).Item("valor") = True Then
                vf = False
                Exit For
            End If
        Next

        If vf = True Then
            Me.Dispose()
            Exit Sub
        End If

        ' The loop runs over vet_tabelas.Count while the flags are indexed by the same w, so both
        ' must have the same length. Every table is created in dsEnvio, but rows are copied only
        ' into the flagged ones.
        For w = 0 To vet_tabelas.Count - 1
            criar_tabela(vet_tabelas(w), dsEnvio)
            If tbTrueFalse.Rows(w).Item("valor") = True Then
                transfere_dados_tb(dsSeguro.Tables(vet_tabelas(w)), dsEnvio.Tables(vet_tabelas(w)), True)
            End If
        Next

        vf = True
        Dim tb1 As DataTable
        tb1 = New DataTable
        Dim operacao As String
        ' The service operation depends on the stored key and not on stItem.operacao: chaveitem 0
        ' means the item has never been saved, so "I" is sent; any other key sends "A".
        operacao = IIf(stItem.chaveitem = 0, "I", "A")
        ' Access type "D" calls webservicelocal directly. Otherwise a SOAP client is obtained from
        ' criar_obj_web(0). Both paths send the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb1 = webservicelocal.frmItens_Salvar(wc_wregcliente, operacao, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim CServidor As New webSyteLio.ServiceSoapClient
                CServidor = criar_obj_web(0)
                tb1 = CServidor.frmItens_Salvar(wc_wregcliente, operacao, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries vf, mensagem and codigo. When vf is False the server
        ' message is shown and the form stays open so the user can correct the data and retry.
        If tb1.Rows(0)("vf") = False Then
            erro_comum(tb1.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Storing the returned codigo means a later save of this same item sends operation "A"
        ' instead of "I".
        stItem.chaveitem = tb1.Rows(0)("codigo")

        stItem.nitem = Trim(dsSeguro.Tables("seg_itensauto").Rows(0).Item("nitem"))
        stItem.descricaoseguro = retorna_descricao_item()
        stItem.ativo = True
        ' The caller can read confirma, together with the refreshed nitem, description and ativo,
        ' to see that the item was saved.
        stItem.confirma = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Builds the item description from the vehicle row as "descricao - anofab/anomod", adding " -
    ''' 0Km" when zero is True and " - placa" when placa is not empty. For example, "GOL 1.0", 2019,
    ''' 2020, zero True and placa "XYZ0000" give "GOL 1.0 - 2019/2020 - 0Km - XYZ0000". With zero
    ''' False and an empty placa the result is "GOL 1.0 - 2019/2020".
    ''' </summary>
    Public Function retorna_descricao_item() As String
        Dim rw As DataRow
        Dim desc As String = ""
        rw = dsSeguro.Tables("seg_itensauto").Rows(0)
        desc = Trim(rw("descricao"))

        desc = desc + " - " & rw("anofab") & "/" & rw("anomod")

        If rw("zero") = True Then
            desc = desc + " - " + "0Km"
        End If

        If rw("placa") <> "" Then
            desc = desc + " - " & rw("placa")
        End If
        rw = Nothing
        Return desc
    End Function

    ''' <summary>
    ''' Shows a message and returns False at the first rule broken. It returns True only after every
    ''' check passes and null coverage amounts have been replaced with zero.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        Dim i As Integer
        Dim rw As DataRow
        Dim rw1 As DataRow

        rw = dsSeguro.Tables("seg_itensauto").Rows(0)

        ' Both years must lie in 1800 to 2200 inclusive, and the model year may not be earlier
        ' than the manufacture year. For example, anofab 2020 with anomod 2019 is rejected, while
        ' 2019 with 2020 passes.
        If rw("anofab") < 1800 Then
            mensagem("Atenção!", "Ano de fabricação inválido.")
            Return False
        End If

        If rw("anofab") > 2200 Then
            mensagem("Atenção!", "Ano de fabricação inválido.")
            Return False
        End If

        If rw("anomod") < 1800 Then
            mensagem("Atenção!", "Ano de modelo inválido.")
            Return False
        End If

        If rw("anomod") > 2200 Then
            mensagem("Atenção!", "Ano de modelo inválido.")
            Return False
        End If

        If rw("anomod") < rw("anofab") Then
            mensagem("Atenção!", "Ano de modelo não pode ser menor que ano de fabricação.")
            Return False
        End If

        If Trim(rw("descricao")) = "" Then
            mensagem("Atenção!", "Informe a descrição do modelo.")
            Return False
        End If

        ' IsDBNull is tested first and OrElse short-circuits, so a null item number is never
        ' compared with 0.
        If IsDBNull(rw("nitem")) OrElse rw("nitem") = 0 Then
            mensagem("Atenção!", "Informe o número do item.")
            Return False
        End If

        rw = Nothing

        ' Null valoris, premio and franquia in each coverage row become 0. Rows that already hold
        ' a value are left unchanged.
        For i = 0 To dsSeguro.Tables("seg_itenscobertura").Rows.Count - 1
            rw1 = dsSeguro.Tables("seg_itenscobertura").Rows(i)
            If IsDBNull(rw1("valoris")) Then
                rw1("valoris") = 0
            End If

            If IsDBNull(rw1("premio")) Then
                rw1("premio") = 0
            End If

            If IsDBNull(rw1("franquia")) Then
                rw1("franquia") = 0
            End If
            rw1 = Nothing

        Next
        ' The zero-filled coverage rows are accepted so they show no pending change afterwards.
        dsSeguro.Tables("seg_itenscobertura").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Uses the same change detection as saving, but always compares against dsCompara whatever the
    ''' operation. The form closes at once when nothing changed; otherwise the user must confirm
    ''' leaving without saving.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        Dim w As Integer
        Dim vf As Boolean

        ' Edits are committed first so a change still being typed counts as a change when deciding
        ' whether to ask.
        SegitensautoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()
        SegitenscondutorauxBindingSource.EndEdit()
        SegitensperfilauxBindingSource.EndEdit()
        SegitensacessoriosBindingSource.EndEdit()

        For w = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(w).Item("valor") = False
        Next

        For w = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(w).Item("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(w)), dsSeguro.Tables(vet_tabelas(w)))
        Next

        vf = True
        For w = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(w).Item("valor") = True Then
                vf = False
                Exit For
            End If
        Next

        If vf = True Then
            Me.Dispose()
        Else
            If confirma("Atenção", "Deseja sair sem salvar o ITEM DA PROPOSTA ?", True) = True Then
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the search text and opens frmFIPE with it, copying the chosen vehicle into the
    ''' item row only when the dialog confirms.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        txtVeiculo.Text = Trim(txtVeiculo.Text)
        If txtVeiculo.Text = "" Then
            mensagem("Atenção!", "Informe parte da descrição do veículo.")
            Exit Sub
        End If

        ' One character is always rejected. Two characters are accepted only for "KA" or when at
        ' least one of them is numeric, so "A3" passes while "AB" is rejected. Three or more
        ' characters are accepted.
        If Len(txtVeiculo.Text) = 1 Then
            mensagem("Atenção!", "Informe parte da descrição do veículo com 3 caracteres.")
            Exit Sub
        End If

        If Len(txtVeiculo.Text) = 2 Then
            If txtVeiculo.Text <> "KA" Then
                If Not IsNumeric(Mid(txtVeiculo.Text, 1, 1)) And Not IsNumeric(Mid(txtVeiculo.Text, 2, 1)) Then
                    mensagem("Atenção!", "Informe parte da descrição do veículo com 3 caracteres.")
                    Exit Sub
                End If
            End If
        End If

        stFIPE.descricao = txtVeiculo.Text
        stFIPE.confirma = False
        frmFIPE.ShowDialog()
        If stFIPE.confirma = True Then
            With dsSeguro.Tables("seg_itensauto").Rows(0)
                ' The chosen description is cut to its first 100 characters before storing, and
                ' EndEdit pushes the new values to the bound editors.
                .Item("descricao") = Mid(stFIPE.descricao, 1, 100)
                .Item("licenciamento") = stFIPE.tipo
                .Item("codigofipestring") = stFIPE.codigofipestring
                SegitensautoBindingSource.EndEdit()
            End With
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking the grid does the same as SimpleButton2: it adds the selected row of
    ''' Coberturas to the item's coverages, provided GridView2 has a valid current row.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl2.DoubleClick
        If Not linha_valida(GridView2) Then
            Exit Sub
        End If
        incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        If Not linha_valida(GridView2) Then
            Exit Sub
        End If
        incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        ' Removes the coverage row currently selected in GridView1 from seg_itenscobertura.
        excluir_linha_dataset_accept(GridView1, dsSeguro.Tables("seg_itenscobertura"))
    End Sub

    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        Dim dv As Integer
        ' Users whose cod_tipo is 1 skip the check. Any other user needs code 500230 in
        ' acesso_usuario_principal, and a lookup result of 0 is treated as no access.
        If stUsuario.cod_tipo <> 1 Then
            dv = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500230)
            If dv = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If
        incluir_nova_cobertura_item(stProposta.cod_ramo, CoberturasBindingSource, dsSeguro.Tables("Coberturas"))
    End Sub

    Private Sub SimpleButton9_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton9.Click
        If Not linha_valida(GridView4) Then
            Exit Sub
        End If
        ' Same flow as the coverage buttons, adding the selected row of clausulas to
        ' seg_itensclausula.
        incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub GridControl4_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl4.DoubleClick
        If Not linha_valida(GridView4) Then
            Exit Sub
        End If
        incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub SimpleButton7_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton7.Click
        excluir_linha_dataset_accept(GridView3, dsSeguro.Tables("seg_itensclausula"))
    End Sub

    Private Sub SimpleButton8_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton8.Click
        Dim dv As Integer
        ' Same access rule as SimpleButton4, here checking code 500240 before a new clause can be
        ' added.
        If stUsuario.cod_tipo <> 1 Then
            dv = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500240)
            If dv = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If
        incluir_nova_clausula_item(stProposta.cod_ramo, ClausulasBindingSource, dsSeguro.Tables("clausulas"))
    End Sub

    ''' <summary>
    ''' Adds a related person as a driver: the relationship type is chosen first, then a person is
    ''' found or registered through frmBuscarCadastro.
    ''' </summary>
    Private Sub NavBarItem1_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        Dim dv As Integer
        stRelacionamentoEscolher.operacao = "I"
        stRelacionamentoEscolher.codigo = 0
        stRelacionamentoEscolher.confirma = False
        frmRelacionamentosEscolher.ShowDialog()
        If stRelacionamentoEscolher.confirma = True Then
            dv = stRelacionamentoEscolher.codigo
            stClienteSeleciona.confirma = False
            stClienteSeleciona.codtipo = 4
            stClienteSeleciona.buscatodos = True
            stClienteSeleciona.novocadastro = True
            stClienteSeleciona.codclirelaciona = stCliente.codcli
            frmBuscarCadastro.ShowDialog()

            ' stCliente is reloaded from the row currently selected in frmInicial.GridView1
            ' whether or not the search was confirmed.
            stCliente.codcli = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("codcli")
            stCliente.nome = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("nome")
            stCliente.codtipo = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("codtipo")

            ' A legal entity (codpessoa 2) is rejected, and so is a person whose codcli already
            ' appears as codclirelacao in seg_itenscondutoraux.
            If stClienteSeleciona.confirma = True Then
                If stClienteSeleciona.codpessoa = 2 Then
                    mensagem("Atenção!", "Pessoa Jurídica não pode ser selecionada.")
                    Exit Sub
                End If

                If verificar_chave_existe_dataset("codclirelacao", dsSeguro.Tables("seg_itenscondutoraux"), stClienteSeleciona.codcli) = True Then
                    mensagem("Atenção!", "Este condutor já foi incluído.")
                    Exit Sub
                End If

                ' One row is appended to each driver table, in the same order, so the new driver
                ' has the same index in both. Both tables are then accepted.
                dsSeguro.Tables("seg_itenscondutor").Rows.Add()
                With dsSeguro.Tables("seg_itenscondutor").Rows(dsSeguro.Tables("seg_itenscondutor").Rows.Count - 1)
                    .Item("codclirelacao") = stClienteSeleciona.codcli
                    .Item("codtiporelacao") = dv
                End With
                dsSeguro.Tables("seg_itenscondutoraux").Rows.Add()
                With dsSeguro.Tables("seg_itenscondutoraux").Rows(dsSeguro.Tables("seg_itenscondutoraux").Rows.Count - 1)
                    .Item("codclirelacao") = stClienteSeleciona.codcli
                    .Item("codtiporelacao") = dv
                    .Item("nome") = stClienteSeleciona.nome
                    .Item("codtipo") = stClienteSeleciona.codtipo
                End With

                dsSeguro.Tables("seg_itenscondutor").AcceptChanges()
                dsSeguro.Tables("seg_itenscondutoraux").AcceptChanges()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Adds the current client itself as a driver. The entity type is read from the row selected in
    ''' frmInicial.GridView1, and the duplicate check runs before the relationship dialog opens.
    ''' </summary>
    Private Sub NavBarItem5_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem5.LinkClicked
        Dim dv As Integer

        If frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1)).Item("codpessoa") = 2 Then
            mensagem("Atenção!", "Pessoa Jurídica não pode ser selecionada.")
            Exit Sub
        End If

        stClienteSeleciona.codcli = stCliente.codcli
        stClienteSeleciona.nome = stCliente.nome
        stClienteSeleciona.codtipo = stCliente.codtipo

        If verificar_chave_existe_dataset("codclirelacao", dsSeguro.Tables("seg_itenscondutoraux"), stClienteSeleciona.codcli) = True Then
            mensagem("Atenção!", "Este condutor já foi incluído.")
            Exit Sub
        End If

        stRelacionamentoEscolher.operacao = "I"
        stRelacionamentoEscolher.codigo = 0
        stRelacionamentoEscolher.confirma = False
        frmRelacionamentosEscolher.ShowDialog()
        If stRelacionamentoEscolher.confirma = True Then
            dv = stRelacionamentoEscolher.codigo
            dsSeguro.Tables("seg_itenscondutor").Rows.Add()
            With dsSeguro.Tables("seg_itenscondutor").Rows(dsSeguro.Tables("seg_itenscondutor").Rows.Count - 1)
                .Item("codclirelacao") = stClienteSeleciona.codcli
                .Item("codtiporelacao") = dv
            End With
            dsSeguro.Tables("seg_itenscondutoraux").Rows.Add()
            With dsSeguro.Tables("seg_itenscondutoraux").Rows(dsSeguro.Tables("seg_itenscondutoraux").Rows.Count - 1)
                .Item("codclirelacao") = stClienteSeleciona.codcli
                .Item("codtiporelacao") = dv
                .Item("nome") = stClienteSeleciona.nome
                .Item("codtipo") = stClienteSeleciona.codtipo
            End With

            dsSeguro.Tables("seg_itenscondutor").AcceptChanges()
            dsSeguro.Tables("seg_itenscondutoraux").AcceptChanges()

        End If
    End Sub

    Private Sub NavBarItem6_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem6.LinkClicked
        Dim j As Integer
        If Not linha_valida(GridView6) Then
            Exit Sub
        End If
        stRelacionamentoEscolher.confirma = False
        stRelacionamentoEscolher.operacao = "A"

        ' The row index taken from GridView6 is used for both driver tables, which relies on the
        ' two tables staying aligned. The dialog opens in "A" mode with the current relationship
        ' type preselected.
        With dsSeguro.Tables("seg_itenscondutoraux").Rows(wn_linhadev(GridView6))
            stRelacionamentoEscolher.codigo = .Item("codtiporelacao")
            j = .Item("codclirelacao")
        End With
        frmRelacionamentosEscolher.ShowDialog()
        If stRelacionamentoEscolher.confirma = True Then
            ' On confirmation the new relationship type is written to the same index in both
            ' tables, so they keep matching.
            With dsSeguro.Tables("seg_itenscondutoraux").Rows(wn_linhadev(GridView6))
                .Item("codtiporelacao") = stRelacionamentoEscolher.codigo
            End With
            With dsSeguro.Tables("seg_itenscondutor").Rows(wn_linhadev(GridView6))
                .Item("codtiporelacao") = stRelacionamentoEscolher.codigo
            End With

            dsSeguro.Tables("seg_itenscondutor").AcceptChanges()
            dsSeguro.Tables("seg_itenscondutoraux").AcceptChanges()

        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected driver from both tables at the same index.
    ''' </summary>
    Private Sub NavBarItem2_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        If Not linha_valida(GridView6) Then
            Exit Sub
        End If

        Dim j As Integer
        j = wn_linhadev(GridView6)
        ' Accepting right after each Delete removes the row at once, so both tables shrink
        ' together and later indices stay aligned.
        dsSeguro.Tables("seg_itenscondutor").Rows(j).Delete()
        dsSeguro.Tables("seg_itenscondutor").AcceptChanges()
        dsSeguro.Tables("seg_itenscondutoraux").Rows(j).Delete()
        dsSeguro.Tables("seg_itenscondutoraux").AcceptChanges()
    End Sub

    ''' <summary>
    ''' Opens the driver's client record for viewing only, with saving disabled and direct exit
    ''' enabled. stCliente.codcli is swapped for the driver's code and restored afterwards.
    ''' </summary>
    Private Sub NavBarItem3_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        Dim j As Integer
        If Not linha_valida(GridView6) Then
            Exit Sub
        End If
        j = stCliente.codcli
        stCliente.codcli = dsSeguro.Tables("seg_itenscondutoraux").Rows(wn_linhadev(GridView6)).Item("codclirelacao")
        stCliente.confirma = False
        stCliente.operacao = "A"
        stCliente.botaosalvar = False
        stCliente.sairdireto = True
        ' The form instance is disposed before ShowDialog so a fresh instance is created and loads
        ' the record for the swapped code.
        frmClientes.Dispose()
        frmClientes.ShowDialog()
        stCliente.codcli = j
    End Sub

    ''' <summary>
    ''' Opens the driver's client record for editing. The current client's codcli, nome and codtipo
    ''' are kept aside and restored after the dialog, so the proposal's client is unchanged.
    ''' </summary>
    Private Sub NavBarItem4_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem4.LinkClicked
        Dim j, k As Integer
        Dim nomeAnt As Object
        Dim tipoAnt As Object
        If Not linha_valida(GridView6) Then
            Exit Sub
        End If
        j = dsSeguro.Tables("seg_itenscondutoraux").Rows(wn_linhadev(GridView6)).Item("codclirelacao")
        k = stCliente.codcli
        nomeAnt = stCliente.nome
        tipoAnt = stCliente.codtipo

        stCliente.codcli = j
        stCliente.confirma = False
        stCliente.operacao = "A"
        stCliente.botaosalvar = True
        stCliente.sairdireto = False
        frmClientes.Dispose()
        frmClientes.ShowDialog()
        stCliente.codcli = k

        ' When the edit is confirmed, the edited nome and codtipo are read from stCliente before
        ' being restored, and are copied into the driver's aux row so the grid shows them.
        If stCliente.confirma = True Then
            With dsSeguro.Tables("seg_itenscondutoraux").Rows(wn_linhadev(GridView6))
                .Item("nome") = stCliente.nome
                .Item("codtipo") = stCliente.codtipo
            End With
            dsSeguro.Tables("seg_itenscondutoraux").AcceptChanges()
        End If
        stCliente.nome = nomeAnt
        stCliente.codtipo = tipoAnt
    End Sub
End Class
