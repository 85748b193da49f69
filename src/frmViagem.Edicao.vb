' Edits one insurance item held in the first row of the dsSeguro tables, with grids for coverages,
' clauses and companions. Save and cancel both commit the four binding sources and then compare
' each table named in vet_tabelas with its copy in dsCompara. They keep one flag per table in
' tbTrueFalse, at the same index as the name in vet_tabelas. Save copies only the flagged tables
' into dsEnvio and sends them with the flags to frmItens_Salvar, either on webservicelocal or on a
' client from Rotinas.criar_obj_web, chosen by wc_tipoacesso. On success the returned key and the
' holder data go back into the shared stItem, and its confirma flag marks the item as saved. Other
' handlers fill the holder from a client record, add or remove grid rows, and change the font and
' grid layout.
Partial Public Class frmViagem
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        Dim result As Boolean
        Dim ws_salvar As String
        Dim linha As DataRow
        Dim i As Integer
        Dim tbsalvar As DataTable


        ' Commits any cell still being edited in the grids into the tables, so validation and the
        ' change comparison see the latest values.
        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()
        SegitensacompanhanteBindingSource.EndEdit()


        If consiste_campos() = False Then
            Exit Sub
        End If

        If Rotinas.confirma("Salvar", "Pode salvar item ?", False) = False Then
            Exit Sub
        End If

        ' Fills the seg_itens header row from the holder row; AcceptChanges then commits these
        ' fields in that table.
        linha = Me.dsSeguro.Tables("seg_itens").Rows(0)
        linha("chaveproposta") = stProposta.chave
        linha("descricaoseguro") = Trim(Me.dsSeguro.Tables("seg_itensviagem").Rows(0)("nome"))
        linha("nitem") = Trim(Me.dsSeguro.Tables("seg_itensviagem").Rows(0)("nitem"))
        linha("ativo") = True
        linha = Nothing
        Me.dsSeguro.Tables("seg_itens").AcceptChanges()


        ' For any operation other than "A", every table is flagged so all of them are sent; for
        ' "A" the flags are cleared here and recomputed below.
        For i = 0 To (tbTrueFalse.Rows.Count - 1)
            If stItem.operacao <> "A" Then
                tbTrueFalse.Rows(i)("valor") = True
            Else
                tbTrueFalse.Rows(i)("valor") = False
            End If
        Next

        If stItem.operacao = "A" Then
            For i = 0 To (tbTrueFalse.Rows.Count - 1)
                ' Flag i belongs to vet_tabelas(i), so tbTrueFalse rows and vet_tabelas entries
                ' must stay in the same order and have the same count.
                tbTrueFalse.Rows(i)("valor") = Rotinas.verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(i)), Me.dsSeguro.Tables(vet_tabelas(i)))
            Next
        End If

        ' result stays True only when no table is flagged; for example, an "A" edit with no
        ' changes closes the form without calling the server, and stItem.confirma is left as it
        ' was.
        result = True
        For i = 0 To (tbTrueFalse.Rows.Count - 1)
            If tbTrueFalse.Rows(i)("valor") = True Then
                result = False
                Exit For
            End If
        Next


        If result = True Then
            Me.Dispose()
            Exit Sub
        End If

        ' cria tabela do dataset que serão atualizados
        For i = 0 To vet_tabelas.Count - 1
            ' criar_tabela is called for every name, but rows are copied only for flagged tables,
            ' so unchanged tables carry no data to the server.
            Rotinas.criar_tabela(vet_tabelas(i), dsEnvio)

            If tbTrueFalse.Rows(i)("valor") = True Then
                Rotinas.transfere_dados_tb(Me.dsSeguro.Tables(vet_tabelas(i)), dsEnvio.Tables(vet_tabelas(i)), True)

            End If
        Next

        result = True
        tbsalvar = New DataTable
        ' A chaveitem of 0 means the item has no key yet, so "I" is sent; any other key sends "A".
        ws_salvar = IIf(stItem.chaveitem = 0, "I", "A")

        ' Both branches call frmItens_Salvar with the same arguments and differ only in the
        ' service object. Any exception sets result to False, and Finally closes the waiting
        ' indicator on success or failure.
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbsalvar = webservicelocal.frmItens_Salvar(wc_wregcliente, ws_salvar, stItem.chaveitem, tbTrueFalse, dsEnvio)
            Catch ex As Exception
                result = False
            Finally
                Rotinas.fechar_aguardando()

            End Try

        Else
            Try
                Rotinas.exibir_aguardando()
                Dim webSyteLio As New webSyteLio.ServiceSoapClient

                webSyteLio = Rotinas.criar_obj_web(0)
                tbsalvar = webSyteLio.frmItens_Salvar(wc_wregcliente, ws_salvar, stItem.chaveitem, tbTrueFalse, dsEnvio)

            Catch ex As Exception
                result = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        End If


        ' On a call failure the form stays open with the edits intact, so the user can try again.
        If result = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply is read as one row with vf, mensagem and codigo; when vf is False the server
        ' message is shown and the form stays open.
        If tbsalvar.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tbsalvar.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' codigo becomes the item key, so a new item takes the key the server assigned.
        stItem.chaveitem = tbsalvar.Rows(0)("codigo")
        stItem.nitem = Trim(Me.dsSeguro.Tables("seg_itensviagem").Rows(0)("nitem"))
        stItem.descricaoseguro = Trim(Me.dsSeguro.Tables("seg_itensviagem").Rows(0)("nome"))
        stItem.ativo = True
        stItem.confirma = True
        ' Closing the form here hands control back to the caller, which reads the updated stItem.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns False after showing a message for the first missing field; otherwise it sets empty
    ''' coverage amounts to 0 and returns True.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        Dim linha As DataRow
        Dim i As Integer

        linha = Me.dsSeguro.Tables("seg_itensviagem").Rows(0)

        If Trim(linha("nome")) = "" Then
            Rotinas.mensagem("Atenção!", "Informe nome do titular para o seguro.")
            Return False
        End If


        ' OrElse stops before the comparison, so a DBNull item number is never compared with 0.
        If IsDBNull(linha("nitem")) OrElse linha("nitem") = 0 Then
            Rotinas.mensagem("Atenção!", "Informe o número do item.")

            Return False
        End If

        linha = Nothing

        ' Sets valoris, premio and franquia to 0 in each coverage row that has them empty; for
        ' example, a row with only premio empty keeps its other values and gets premio = 0.
        For i = 0 To (Me.dsSeguro.Tables("seg_itenscobertura").Rows.Count - 1)
            Dim lin As DataRow = Me.dsSeguro.Tables("seg_itenscobertura").Rows(i)

            If IsDBNull(lin("valoris")) Then lin("valoris") = 0
            If IsDBNull(lin("premio")) Then lin("premio") = 0
            If IsDBNull(lin("franquia")) Then lin("franquia") = 0
            lin = Nothing
        Next

        ' Commits the zero fills so they count as the table's current state.
        Me.dsSeguro.Tables("seg_itenscobertura").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Runs the same commit and compare as save, but for every operation, so a new item left
    ''' unchanged since loading closes without asking.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Dim result As Boolean
        Dim i As Integer

        SegitensfilhoBindingSource.EndEdit()
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()
        SegitensacompanhanteBindingSource.EndEdit()

        For i = 0 To (tbTrueFalse.Rows.Count - 1)
            tbTrueFalse.Rows(i)("valor") = False
        Next

        For i = 0 To (tbTrueFalse.Rows.Count - 1)
            tbTrueFalse.Rows(i)("valor") = verifica_alteracao_tb(dsCompara.Tables(vet_tabelas(i)), Me.dsSeguro.Tables(vet_tabelas(i)))
        Next

        result = True
        For i = 0 To (tbTrueFalse.Rows.Count - 1)
            If tbTrueFalse.Rows(i)("valor") = True Then
                result = False
                Exit For
            End If
        Next


        If result = True Then
            Me.Dispose()
            Exit Sub
        End If

        ' Asks only when some table differs; if the user declines, the form stays open with its
        ' edits.
        If confirma("Atenção", "Deseja sair sem salvar o ITEM DA PROPOSTA ?", True) = True Then
            Me.Dispose()
        End If

    End Sub


#Region "COBERTURAS GERAIS"


    ''' <summary>
    ''' The double-click and the button below do the same thing: add the selected general coverage
    ''' from Coberturas to seg_itenscobertura for the current item key.
    ''' </summary>
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        If Rotinas.linha_valida(GridView2) = False Then Exit Sub
        Rotinas.incluir_cobertura_geral(True, VariaveisPublicas.stItem.chaveitem, Me.dsSeguro.Tables("Coberturas"), Me.dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Rotinas.linha_valida(GridView2) = False Then Exit Sub
        Rotinas.incluir_cobertura_geral(True, VariaveisPublicas.stItem.chaveitem, Me.dsSeguro.Tables("Coberturas"), Me.dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Removes the selected row of GridView1 from the item's coverages.
        Rotinas.excluir_linha_dataset_accept(GridView1, Me.dsSeguro.Tables("seg_itenscobertura"))
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim i As Integer

        ' Users whose cod_tipo is not 1 need a row with cod_principal 500230 in the access table;
        ' a result of 0 denies the option.
        If VariaveisPublicas.stUsuario.cod_tipo <> 1 Then
            i = Rotinas.find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500230)
            If i = 0 Then
                Rotinas.mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If

        ' Registers a new coverage for the proposal's cod_ramo in the Coberturas list.
        RotinasDados.incluir_nova_cobertura_item(VariaveisPublicas.stProposta.cod_ramo, CoberturasBindingSource, Me.dsSeguro.Tables("Coberturas"))
    End Sub
#End Region

#Region "CLAUSULAS GERAIS"

    ''' <summary>
    ''' The button and the double-click below both add the selected general clause to
    ''' seg_itensclausula for the current item key.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        If Rotinas.linha_valida(GridView4) = False Then Exit Sub
        Rotinas.incluir_clausulas_geral(True, VariaveisPublicas.stItem.chaveitem, Me.dsSeguro.Tables("clausulas"), Me.dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub GridControl4_DoubleClick(sender As Object, e As EventArgs) Handles GridControl4.DoubleClick
        If Rotinas.linha_valida(GridView4) = False Then Exit Sub
        Rotinas.incluir_clausulas_geral(True, VariaveisPublicas.stItem.chaveitem, Me.dsSeguro.Tables("clausulas"), Me.dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Removes the selected row of GridView3 from the item's clauses.
        Rotinas.excluir_linha_dataset_accept(GridView3, Me.dsSeguro.Tables("seg_itensclausula"))
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Dim i As Integer

        ' Same access check as for coverages, using cod_principal 500240.
        If stUsuario.cod_tipo <> 1 Then
            i = Rotinas.find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500240)
            If i = 0 Then
                Rotinas.mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If
        ' Registers a new clause for the proposal's cod_ramo in the clausulas list.
        RotinasDados.incluir_nova_clausula_item(VariaveisPublicas.stProposta.cod_ramo, ClausulasBindingSource, Me.dsSeguro.Tables("clausulas"))

    End Sub

#End Region

    Private Sub cmdProprio_Click(sender As Object, e As EventArgs) Handles cmdProprio.Click
        Dim linha As DataRow

        ' A client with codpessoa 2 is rejected, as the message names it a legal entity.
        If Me.dsSeguro.Tables("clientes").Rows(0)("codpessoa") = 2 Then
            Rotinas.mensagem("Atenção!", "Pessoa Jurídica não pode ser selecionada.")
            Exit Sub
        End If

        ' Copies the main client's personal and ID fields into the holder row; AcceptChanges then
        ' commits them in that row.
        linha = Me.dsSeguro.Tables("seg_itensviagem").Rows(0)
        linha("nome") = Me.dsSeguro.Tables("clientes").Rows(0)("nome")
        linha("cpf") = Me.dsSeguro.Tables("clientes").Rows(0)("cpf")
        linha("nascimento") = Me.dsSeguro.Tables("clientes").Rows(0)("nascimento")
        linha("codsexo") = Me.dsSeguro.Tables("clientes").Rows(0)("codsexo")
        linha("codecivil") = Me.dsSeguro.Tables("clientes").Rows(0)("codecivil")
        linha("rg_numero") = Me.dsSeguro.Tables("clientes").Rows(0)("rg_numero")
        linha("rg_orgao") = Me.dsSeguro.Tables("clientes").Rows(0)("rg_orgao")
        linha("rg_data") = Me.dsSeguro.Tables("clientes").Rows(0)("rg_data")
        linha.AcceptChanges()
        linha = Nothing

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim linha As DataRow

        ' Sets the search flags before opening the dialog, which reports back through
        ' stClienteSeleciona; confirma still False on return means the search was cancelled.
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = False
        stClienteSeleciona.confirma = False

        stClienteSeleciona.codclirelaciona = stCliente.codcli
        frmBuscarCadastro.ShowDialog()

        If stClienteSeleciona.confirma = False Then Exit Sub


        If stClienteSeleciona.codpessoa = 2 Then
            Rotinas.mensagem("Atenção!", "Pessoa Jurídica não pode ser selecionada.")
            Exit Sub
        End If

        linha = Me.dsSeguro.Tables("seg_itensviagem").Rows(0)
        linha("nome") = stClienteSeleciona.nome
        linha("cpf") = stClienteSeleciona.cpfcnpj

        ' The search form uses this fixed date to mean "no date", so it is stored as DBNull
        ' instead.
        If stClienteSeleciona.nascimento = "01/01/1800" Then
            linha("nascimento") = DBNull.Value
        Else
            linha("nascimento") = stClienteSeleciona.nascimento
        End If


        linha("codsexo") = stClienteSeleciona.codsexo
        linha("codecivil") = stClienteSeleciona.codecivil
        linha("rg_numero") = stClienteSeleciona.rgnumero
        linha("rg_orgao") = stClienteSeleciona.rgorgao

        ' The same fixed-date rule applies to the ID issue date.
        If stClienteSeleciona.rgdata = "01/01/1800" Then
            linha("rg_data") = DBNull.Value
        Else
            linha("rg_data") = stClienteSeleciona.rgdata
        End If

        linha.AcceptChanges()
        linha = Nothing
    End Sub

    Private Sub NavBarItem1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked

        ' frmAcompanhante reads stPessoas.operacao: "I" adds a companion, while "A" below edits
        ' the selected row.
        VariaveisPublicas.stPessoas.operacao = "I"
        frmAcompanhante.ShowDialog()
    End Sub

    Private Sub NavBarItem6_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem6.LinkClicked
        If Rotinas.linha_valida(GridView6) = False Then Exit Sub
        VariaveisPublicas.stPessoas.operacao = "A"
        frmAcompanhante.ShowDialog()
    End Sub

    Private Sub NavBarItem2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        If Rotinas.linha_valida(GridView6) = False Then Exit Sub
        If Rotinas.confirma("Excluir", "Pode excluir acompanhante ?", True) = False Then Exit Sub

        ' Deletes the selected companion after confirmation.
        Rotinas.excluir_linha_dataset_accept(GridView6, Me.dsSeguro.Tables("seg_itensacompanhante"))

    End Sub

    Private Sub cmdFonteMais_Click(sender As Object, e As EventArgs) Handles cmdFonteMais.Click
        ' The font size is kept between 8 and 22; at 22 this leaves the size as it is but still
        ' applies the font again.
        If wn_font < 22 Then wn_font += 1
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

    Private Sub cmdFonteMenos_Click(sender As Object, e As EventArgs) Handles cmdFonteMenos.Click
        ' The lower bound is 8, so pressing this at 8 keeps size 8.
        If wn_font > 8 Then wn_font -= 1
        RichTextBox1.Font = New Font("Tahoma", wn_font)

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Saves the GridView1 layout under this form's name; the next handler removes the saved
        ' layout.
        Rotinas.salvar_layout_grid(Me.GridView1, Me.Name, True)

    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        Rotinas.excluir_layout_grid(Me.Name, True)

    End Sub

End Class
