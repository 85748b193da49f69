' Handles the buttons and grids of the pension proposal form's editing area. These remove and add
' coverages and clauses for the current item, fill the insured person's row from the client record
' or a search dialog, resize the text box font, and save or discard a grid layout. All data work
' reads tables by name from the form's dsSeguro dataset, and both person paths write into the
' first row of seg_itensprevidencia. Adding a new coverage or clause needs an access code unless
' the user's cod_tipo is 1. The search path resets the shared stClienteSeleciona structure before
' the dialog opens and reads it after it closes.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Partial Public Class frmPrevidencia
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' GridView1 and seg_itenscobertura are passed together, so the row selected in the
        ' coverage grid is the one taken out of that table.
        Call excluir_linha_dataset_accept(GridView1, dsSeguro.Tables("seg_itenscobertura"))
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Dim lin As Integer
        ' Users whose cod_tipo is 1 skip the lookup. Everyone else needs code 500230 in
        ' acesso_usuario_principal, and a result of 0 is treated as no access, ending the handler
        ' before anything is added.
        If stUsuario.cod_tipo <> 1 Then
            lin = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500230)
            If lin = 0 Then
                Call mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If

        Call incluir_nova_cobertura_item(stProposta.cod_ramo, CoberturasBindingSource, dsSeguro.Tables("Coberturas"))
    End Sub

    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        ' This button and a double-click on GridControl4 run the same clause insertion for
        ' stItem.chaveitem, and only when GridView4 has a valid row.
        If Not linha_valida(GridView4) Then
            Exit Sub
        End If
        Call incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub GridControl4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl4.DoubleClick
        If Not linha_valida(GridView4) Then
            Exit Sub
        End If
        Call incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        Call excluir_linha_dataset_accept(GridView3, dsSeguro.Tables("seg_itensclausula"))
    End Sub

    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        Dim lin As Integer
        ' Same gate as the coverage button, with code 500240 for new clauses.
        If stUsuario.cod_tipo <> 1 Then
            lin = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500240)
            If lin = 0 Then
                Call mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If
        Call incluir_nova_clausula_item(stProposta.cod_ramo, ClausulasBindingSource, dsSeguro.Tables("clausulas"))
    End Sub

    Private Sub cmdProprio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProprio.Click
        Dim lin As DataRow
        ' A codpessoa of 2 is refused with a message. Both clients and seg_itensprevidencia must
        ' hold at least one row, since row 0 is read directly.
        If dsSeguro.Tables("clientes").Rows(0).Item("codpessoa") = 2 Then
            Call mensagem("Atenção!", "Pessoa Jurídica não pode ser selecionada.")
            Exit Sub
        End If
        lin = dsSeguro.Tables("seg_itensprevidencia").Rows(0)
        lin.Item("nome") = dsSeguro.Tables("clientes").Rows(0).Item("nome")
        lin.Item("cpf") = dsSeguro.Tables("clientes").Rows(0).Item("cpf")
        lin.Item("nascimento") = dsSeguro.Tables("clientes").Rows(0).Item("nascimento")
        lin.Item("codsexo") = dsSeguro.Tables("clientes").Rows(0).Item("codsexo")
        lin.Item("codecivil") = dsSeguro.Tables("clientes").Rows(0).Item("codecivil")
        lin.Item("rg_numero") = dsSeguro.Tables("clientes").Rows(0).Item("rg_numero")
        lin.Item("rg_orgao") = dsSeguro.Tables("clientes").Rows(0).Item("rg_orgao")
        lin.Item("rg_data") = dsSeguro.Tables("clientes").Rows(0).Item("rg_data")
        ' AcceptChanges marks the copied values as unchanged, so the row's state no longer shows
        ' them as pending edits.
        lin.AcceptChanges()
        lin = Nothing
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim lin As DataRow
        ' The flags are reset before the modal dialog opens. Fields are copied only if the dialog
        ' sets confirma to True, so any other close leaves the row untouched.
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = False
        stClienteSeleciona.confirma = False
        stClienteSeleciona.codclirelaciona = 0
        frmBuscarCadastro.ShowDialog()
        If stClienteSeleciona.confirma = True Then
            If stClienteSeleciona.codpessoa = 2 Then
                Call mensagem("Atenção!", "Pessoa Jurídica não pode ser selecionada.")
                Exit Sub
            End If

            lin = dsSeguro.Tables("seg_itensprevidencia").Rows(0)
            lin.Item("nome") = stClienteSeleciona.nome
            lin.Item("cpf") = stClienteSeleciona.cpfcnpj
            ' A date equal to "01/01/1800" is taken as no date and stored as DBNull, and rg_data
            ' below follows the same rule.
            If stClienteSeleciona.nascimento = "01/01/1800" Then
                lin.Item("nascimento") = DBNull.Value
            Else
                lin.Item("nascimento") = stClienteSeleciona.nascimento
            End If
            lin.Item("codsexo") = stClienteSeleciona.codsexo
            lin.Item("codecivil") = stClienteSeleciona.codecivil
            lin.Item("rg_numero") = stClienteSeleciona.rgnumero
            lin.Item("rg_orgao") = stClienteSeleciona.rgorgao
            If stClienteSeleciona.rgdata = "01/01/1800" Then
                lin.Item("rg_data") = DBNull.Value
            Else
                lin.Item("rg_data") = stClienteSeleciona.rgdata
            End If
            lin.AcceptChanges()
            lin = Nothing
        End If
    End Sub

    Private Sub cmdFonteMais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFonteMais.Click
        ' The size stays between 8 and 22. At 21 a click gives 22, and at 22 it stays 22, with the
        ' font rebuilt either way.
        If wn_font < 22 Then
            wn_font = wn_font + 1
        End If
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

    Private Sub cmdFonteMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFonteMenos.Click
        If wn_font > 8 Then
            wn_font = wn_font - 1
        End If
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' The layout is saved under this form's Name, which the delete button below also passes,
        ' so both act on the same stored layout.
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub
End Class
