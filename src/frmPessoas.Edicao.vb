' Edits one person item held in row 0 of dsSeguro's seg_itenspessoas table, together with its
' child tables of coverages, clauses, dependents, beneficiaries and movements, and sends the
' changed tables to a server method on save. Save and cancel both commit pending grid edits and
' then fill tbTrueFalse, whose row i is the change flag for the table named in vet_tabelas(i).
' Only tables flagged True are filled in dsEnvio, and the flags travel with dsEnvio to
' frmItens_Salvar, through either webservicelocal or a ServiceSoapClient depending on
' wc_tipoacesso. On success the returned key and the person's number, name and active flag are
' written to VariaveisPublicas.stItem with confirma set, and the form disposes itself. Child
' dialogs read their mode from VariaveisPublicas.stPessoas, which is set before each ShowDialog.
Partial Public Class frmPessoas
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ' EndEdit on every binding source commits any cell still being edited into dsSeguro, so
        ' that validation and change detection see the latest values.
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()
        SegitensdependenteBindingSource.EndEdit()
        SegitensbeneficiarioBindingSource.EndEdit()
        SegitensmovimentoBindingSource.EndEdit()
        ' consiste_campos also turns DBNull coverage amounts into 0, so the amounts are filled
        ' before any comparison or copy.
        If Me.consiste_campos = False Then Exit Sub
        'seg_itens
        If confirma("Salvar", "Pode salvar item ?", False) = False Then Exit Sub
        Dim i As Integer
        ' Row 0 of seg_itens is filled from row 0 of seg_itenspessoas, so both tables must already
        ' hold at least one row.
        With dsSeguro.Tables("seg_itens").Rows(0)
            .Item("chaveproposta") = VariaveisPublicas.stProposta.chave
            .Item("descricaoseguro") = Trim(dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("nome"))
            .Item("nitem") = Trim(dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("nitem"))
            .Item("ativo") = Trim(dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("ativo"))
        End With
        ' AcceptChanges makes the copied values the row's current original values.
        dsSeguro.Tables("seg_itens").AcceptChanges()
        ' For any operacao other than "A", every flag is True and every table is sent. For "A",
        ' all flags start False and the next loop sets each one by comparing dsCompara with
        ' dsSeguro; if only the second table differs, the flags end as False, True, False.
        For i = 0 To tbTrueFalse.Rows.Count - 1
            If VariaveisPublicas.stItem.operacao <> "A" Then
                tbTrueFalse.Rows(i).Item("valor") = True
            Else
                tbTrueFalse.Rows(i).Item("valor") = False
            End If
        Next
        If VariaveisPublicas.stItem.operacao = "A" Then
            For i = 0 To tbTrueFalse.Rows.Count - 1
                ' The index pairs tbTrueFalse row i with vet_tabelas(i), so vet_tabelas needs at
                ' least as many entries as tbTrueFalse has rows, and both must be in the same
                ' order.
                tbTrueFalse.Rows(i).Item("valor") = Rotinas.verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(i)), dsSeguro.Tables(vet_tabelas(i)))
            Next
        End If
        'verifica se houve alteracao
        Dim wl_naoexistealteracao As Boolean = True
        ' The loop stops at the first True flag; one changed table is enough to go on to the
        ' server.
        For i = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(i).Item("valor") = True Then
                wl_naoexistealteracao = False
                Exit For
            End If
        Next
        ' When nothing changed, the form closes without calling the server and stItem.confirma is
        ' not set by this method.
        If wl_naoexistealteracao = True Then
            Me.Dispose()
            Exit Sub
        End If
        ' Every table in vet_tabelas gets a structure in dsEnvio, but only flagged tables receive
        ' rows, so the server can tell sent tables from skipped ones through tbTrueFalse.
        For i = 0 To vet_tabelas.Count - 1
            criar_tabela(vet_tabelas(i), dsEnvio)
            If tbTrueFalse.Rows(i).Item("valor") = True Then
                transfere_dados_tb(dsSeguro.Tables(vet_tabelas(i)), dsEnvio.Tables(vet_tabelas(i)), True)
            End If
        Next

        'Chama servidor
        Dim wl_tudo_ok As Boolean = True

        Dim wtable As New System.Data.DataTable
        ' "I" or "A" is chosen only by whether chaveitem holds a key, independent of the
        ' stItem.operacao value used for the flags above.
        Dim woperacao_item As String = IIf(VariaveisPublicas.stItem.chaveitem = Nothing, "I", "A")


        ' "D" uses webservicelocal. Any other value builds a client through criar_obj_web(0),
        ' which replaces the instance created by New.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                ' The waiting display is closed in Finally, so it goes away whether or not the
                ' call throws.
                exibir_aguardando()
                wtable = webservicelocal.frmItens_Salvar(VariaveisPublicas.wc_wregcliente, woperacao_item, VariaveisPublicas.stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                ' Any exception only clears wl_tudo_ok. The user sees the connection message below
                ' and the form stays open with its data.
                wl_tudo_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webproposta As New webSyteLio.ServiceSoapClient
                webproposta = Rotinas.criar_obj_web(0)
                wtable = webproposta.frmItens_Salvar(VariaveisPublicas.wc_wregcliente, woperacao_item, VariaveisPublicas.stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                wl_tudo_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_tudo_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The reply's row 0 carries vf and mensagem. When vf is False, the server text is shown
        ' and the form stays open for correction.
        If wtable.Rows(0).Item("vf") = False Then
            erro_comum(wtable.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ''entrada de dados
        VariaveisPublicas.stItem.chaveitem = wtable.Rows(0).Item("codigo")
        ' Once the key from codigo is stored, stItem is refreshed from the person row so the
        ' caller can show the saved item.
        VariaveisPublicas.stItem.nitem = Trim(dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("nitem"))
        VariaveisPublicas.stItem.descricaoseguro = Trim(dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("nome"))
        VariaveisPublicas.stItem.ativo = dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("ativo")
        ' confirma = True is how the caller learns that the save reached the server and succeeded.
        VariaveisPublicas.stItem.confirma = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Checks stop at the first failure with a message and return False: the name must not be
    ''' blank, and nitem must be neither DBNull nor 0. The coverage amounts valoris, premio and
    ''' franquia are then changed from DBNull to 0.
    ''' </summary>
    Function consiste_campos() As Boolean
        Dim dia As Integer
        With dsSeguro.Tables("seg_itenspessoas").Rows(0)
            If Trim(.Item("nome")) = "" Then
                mensagem("Atenção!", "Informe nome do titular para o seguro.")
                Return False
            End If
            If IsDBNull(.Item("nitem")) OrElse .Item("nitem") = 0 Then
                mensagem("Atenção!", "Informe o número do item.")
                Return False
            End If
        End With
        For dia = 0 To dsSeguro.Tables("seg_itenscobertura").Rows.Count - 1
            With dsSeguro.Tables("seg_itenscobertura").Rows(dia)
                If IsDBNull(.Item("valoris")) = True Then .Item("valoris") = 0
                If IsDBNull(.Item("premio")) = True Then .Item("premio") = 0
                If IsDBNull(.Item("franquia")) = True Then .Item("franquia") = 0
            End With
        Next
        ' Accepting the coverage table makes the zero-filled values its original values.
        dsSeguro.Tables("seg_itenscobertura").AcceptChanges()

        Return True
    End Function
    ''' <summary>
    ''' Cancel always compares every table, whatever the operacao, so even a new item closes
    ''' silently if nothing differs from dsCompara.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()
        SegitensdependenteBindingSource.EndEdit()
        SegitensbeneficiarioBindingSource.EndEdit()
        SegitensmovimentoBindingSource.EndEdit()
        Dim i As Integer
        ' The first loop clears every flag; the second overwrites each one with the comparison
        ' result.
        For i = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(i).Item("valor") = False
        Next
        For i = 0 To tbTrueFalse.Rows.Count - 1
            tbTrueFalse.Rows(i).Item("valor") = Rotinas.verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(i)), dsSeguro.Tables(vet_tabelas(i)))
        Next
        'verifica se houve alteracao
        Dim wl_naoexistealteracao As Boolean = True
        For i = 0 To tbTrueFalse.Rows.Count - 1
            If tbTrueFalse.Rows(i).Item("valor") = True Then
                wl_naoexistealteracao = False
                Exit For
            End If
        Next
        If wl_naoexistealteracao = True Then
            Me.Dispose()
            Exit Sub
        End If
        ' Declining the question leaves the form open with the edits kept.
        If confirma("Atenção", "Deseja sair sem salvar o ITEM DA PROPOSTA ?", True) = True Then
            Me.Dispose()
        End If



    End Sub

    ''' <summary>
    ''' Double-clicking GridControl2 and clicking SimpleButton2 do the same thing: the selected
    ''' Coberturas row is added to seg_itenscobertura for the current chaveitem, once linha_valida
    ''' accepts the focused row.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        If linha_valida(GridView2) = False Then Exit Sub
        incluir_cobertura_geral(True, VariaveisPublicas.stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If linha_valida(GridView2) = False Then Exit Sub
        incluir_cobertura_geral(True, VariaveisPublicas.stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Removes the focused GridView1 row from seg_itenscobertura through
        ' excluir_linha_dataset_accept.
        excluir_linha_dataset_accept(GridView1, dsSeguro.Tables("seg_itenscobertura"))
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim wgrupo As Integer
        ' Users with cod_tipo 1 skip the check. Any other user needs a cod_principal entry of
        ' 500230 in acesso_usuario_principal, and a result of 0 from find_dataset_int means no
        ' access.
        If stUsuario.cod_tipo <> 1 Then
            wgrupo = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500230)
            If wgrupo = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If
        ' Adds a new coverage to the Coberturas catalog for the proposal's cod_ramo, not directly
        ' to the item.
        RotinasDados.incluir_nova_cobertura_item(VariaveisPublicas.stProposta.cod_ramo, CoberturasBindingSource, dsSeguro.Tables("Coberturas"))
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        If linha_valida(GridView4) = False Then Exit Sub
        ' This mirrors the coverage handlers for clauses: the selected clausulas row from
        ' GridView4 goes into seg_itensclausula.
        incluir_clausulas_geral(True, VariaveisPublicas.stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub GridControl4_DoubleClick(sender As Object, e As EventArgs) Handles GridControl4.DoubleClick
        If linha_valida(GridView4) = False Then Exit Sub
        incluir_clausulas_geral(True, VariaveisPublicas.stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        excluir_linha_dataset_accept(GridView3, dsSeguro.Tables("seg_itensclausula"))
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Dim wgrupo As Integer
        If stUsuario.cod_tipo <> 1 Then
            ' The same access rule as for coverages applies, with the code 500240.
            wgrupo = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500240)
            If wgrupo = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If
        RotinasDados.incluir_nova_clausula_item(VariaveisPublicas.stProposta.cod_ramo, ClausulasBindingSource, dsSeguro.Tables("clausulas"))
    End Sub
    Private Sub LookUpEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit3.EditValueChanged
        ' While wl_primeira is True, the handler does nothing.
        If wl_primeira = True Then Exit Sub
        If IsDBNull(LookUpEdit3.EditValue) = False Then
            ' A DBNull EditValue leaves ativo as it was, and the date frames are still
            ' repositioned from that stored value.
            dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("ativo") = LookUpEdit3.EditValue
        End If
        posicionar_datas_exclusao(dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("ativo"))
    End Sub
    ''' <summary>
    ''' An active item hides both date frames and clears both dates. An inactive item shows them and
    ''' fills Today only where a date is empty; with dtexclusao already set and dtfinalvig empty,
    ''' only dtfinalvig becomes Today. The function always returns True.
    ''' </summary>
    Function posicionar_datas_exclusao(wl_ativo As Boolean) As Boolean
        fraDtExclusao.Visible = Not wl_ativo
        fraDtFinalVigencia.Visible = Not wl_ativo
        If wl_ativo = True Then
            dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("dtexclusao") = DBNull.Value
            dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("dtfinalvig") = DBNull.Value
        Else
            If IsDBNull(dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("dtexclusao")) = True Then
                dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("dtexclusao") = Today
            End If
            If IsDBNull(dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("dtfinalvig")) = True Then
                dsSeguro.Tables("seg_itenspessoas").Rows(0).Item("dtfinalvig") = Today
            End If
        End If
        dsSeguro.Tables("seg_itenspessoas").Rows(0).AcceptChanges()

        Return True
    End Function
    Private Sub cmdProprio_Click(sender As Object, e As EventArgs) Handles cmdProprio.Click
        ' A client whose codpessoa is 2 is rejected with the message and nothing is copied.
        If dsSeguro.Tables("clientes").Rows(0).Item("codpessoa") = 2 Then
            mensagem("Atenção!", "Pessoa Jurídica não pode ser selecionada.")
            Exit Sub
        End If
        ' Copies the name, document, birth date, sex and civil-status codes from row 0 of clientes
        ' onto the person row and accepts them.
        With dsSeguro.Tables("seg_itenspessoas").Rows(0)
            .Item("nome") = dsSeguro.Tables("clientes").Rows(0).Item("nome")
            .Item("cpf") = dsSeguro.Tables("clientes").Rows(0).Item("cpf")
            .Item("nascimento") = dsSeguro.Tables("clientes").Rows(0).Item("nascimento")
            .Item("codsexo") = dsSeguro.Tables("clientes").Rows(0).Item("codsexo")
            .Item("codecivil") = dsSeguro.Tables("clientes").Rows(0).Item("codecivil")
            .AcceptChanges()
        End With


    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The search dialog reads and writes stClienteSeleciona. Presetting confirma to False
        ' means that closing without a choice leaves the person row untouched.
        With VariaveisPublicas.stClienteSeleciona
            .buscatodos = True
            .novocadastro = False
            .confirma = False
            .codclirelaciona = VariaveisPublicas.stCliente.codcli
        End With

        frmBuscarCadastro.ShowDialog()
        If VariaveisPublicas.stClienteSeleciona.confirma = True Then
            If VariaveisPublicas.stClienteSeleciona.codpessoa = 2 Then
                mensagem("Atenção!", "Pessoa Jurídica não pode ser selecionada.")
                Exit Sub
            End If
            With dsSeguro.Tables("seg_itenspessoas").Rows(0)
                .Item("nome") = VariaveisPublicas.stClienteSeleciona.nome
                .Item("cpf") = VariaveisPublicas.stClienteSeleciona.cpfcnpj
                ' The date 01/01/1800 is treated as having no birth date and is stored as DBNull.
                If VariaveisPublicas.stClienteSeleciona.nascimento = CDate("01/01/1800") Then
                    .Item("nascimento") = DBNull.Value
                Else
                    .Item("nascimento") = VariaveisPublicas.stClienteSeleciona.nascimento
                End If
                .Item("codsexo") = VariaveisPublicas.stClienteSeleciona.codsexo
                .Item("codecivil") = VariaveisPublicas.stClienteSeleciona.codecivil
                .AcceptChanges()
            End With
        End If
    End Sub

    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        ' operacao "I" or "A" and tipo "D" or "B" tell frmDependenteBeneficiario what to do. "D"
        ' pairs with the GridView6 dependents and "B" with the GridView5 beneficiaries.
        VariaveisPublicas.stPessoas.operacao = "I"
        VariaveisPublicas.stPessoas.tipo = "D"
        frmDependenteBeneficiario.ShowDialog()
    End Sub

    Private Sub NavBarItem6_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem6.LinkClicked
        If linha_valida(GridView6) = False Then Exit Sub
        VariaveisPublicas.stPessoas.operacao = "A"
        VariaveisPublicas.stPessoas.tipo = "D"
        frmDependenteBeneficiario.ShowDialog()

    End Sub

    Private Sub NavBarItem2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        If linha_valida(GridView6) = False Then Exit Sub
        If confirma("Excluir", "Pode excluir dependente ?", True) = False Then Exit Sub
        ' Deletion runs only after linha_valida passes and the user confirms.
        excluir_linha_dataset_accept(GridView6, dsSeguro.Tables("seg_itensdependente"))
    End Sub

    Private Sub NavBarItem3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        VariaveisPublicas.stPessoas.operacao = "I"
        VariaveisPublicas.stPessoas.tipo = "B"
        frmDependenteBeneficiario.ShowDialog()
    End Sub

    Private Sub NavBarItem4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem4.LinkClicked
        If linha_valida(GridView5) = False Then Exit Sub
        VariaveisPublicas.stPessoas.operacao = "A"
        VariaveisPublicas.stPessoas.tipo = "B"
        frmDependenteBeneficiario.ShowDialog()

    End Sub

    Private Sub NavBarItem5_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem5.LinkClicked
        If linha_valida(GridView5) = False Then Exit Sub
        If confirma("Excluir", "Pode excluir beneficiário ?", True) = False Then Exit Sub
        excluir_linha_dataset_accept(GridView5, dsSeguro.Tables("seg_itensbeneficiario"))
    End Sub

    Private Sub NavBarItem7_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem7.LinkClicked
        ' The movement dialog frmPessoasAlteracoes also receives tipo "B", with "I" for a new row
        ' and "A" for the focused GridView7 row.
        VariaveisPublicas.stPessoas.operacao = "I"
        VariaveisPublicas.stPessoas.tipo = "B"
        frmPessoasAlteracoes.ShowDialog()

    End Sub

    Private Sub NavBarItem8_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem8.LinkClicked
        If linha_valida(GridView7) = False Then Exit Sub
        VariaveisPublicas.stPessoas.operacao = "A"
        VariaveisPublicas.stPessoas.tipo = "B"
        frmPessoasAlteracoes.ShowDialog()
    End Sub

    Private Sub NavBarItem9_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem9.LinkClicked
        ' Deletes the focused GridView7 row from seg_itensmovimento with no linha_valida check and
        ' no confirmation.
        excluir_linha_dataset_accept(GridView7, dsSeguro.Tables("seg_itensmovimento"))
    End Sub

    Private Sub cmdFonteMais_Click(sender As Object, e As EventArgs) Handles cmdFonteMais.Click
        ' The font size stays between 8 and 22 points. At 22, clicking only reapplies the same
        ' Tahoma font.
        If wn_font < 22 Then wn_font = wn_font + 1
        RichTextBox1.Font = New Font("Tahoma", wn_font)

    End Sub

    Private Sub cmdFonteMenos_Click(sender As Object, e As EventArgs) Handles cmdFonteMenos.Click
        If wn_font > 8 Then wn_font = wn_font - 1
        RichTextBox1.Font = New Font("Tahoma", wn_font)

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Saves the GridView1 layout under this form's name; SimpleButton10 deletes the layout
        ' stored under that name.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub GroupControl13_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl13.Paint

    End Sub
End Class
