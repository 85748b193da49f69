' Runs the rental form's buttons for the people linked to the insurance record, plus a postal-code
' lookup, an address pick, the text font size and the grid layout. Each person list is a pair of
' tables in dsSeguro: the one named by wc_tabela holds only codclirelacao, and its "aux" twin
' holds the same code with nome and codtipo, so a row index means the same person in both. Dialogs
' are driven through shared structures (stCliente, stClienteSeleciona, stEndereco): fields are set
' before ShowDialog and read back after, with confirma telling whether the user accepted. Each
' change to dsSeguro is committed at once with AcceptChanges.
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmAluguel
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The locatário buttons pair the table name seg_itenslocatario with GridView5, and the
    ''' imobiliária buttons pair seg_itensimobiliaria with GridView7.
    ''' </summary>
    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        excluir_pessoa("seg_itenslocatario", GridView5)
    End Sub

    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        ver_cadastro_pessoa("seg_itenslocatario", GridView5)
    End Sub

    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        editar_cadastro_pessoa("seg_itenslocatario", GridView5)
    End Sub

    Private Sub SimpleButton23_Click(sender As Object, e As EventArgs) Handles SimpleButton23.Click
        incluir_proprio_cliente("seg_itenslocatario", "Este locatário já foi incluído.")
    End Sub

    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        ' The 6 reaches the search dialog through stClienteSeleciona.codtipo.
        incluir_pessoa("seg_itensimobiliaria", "Esta imobiliária já foi incluída.", 6)
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        excluir_pessoa("seg_itensimobiliaria", GridView7)
    End Sub

    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        ver_cadastro_pessoa("seg_itensimobiliaria", GridView7)
    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        editar_cadastro_pessoa("seg_itensimobiliaria", GridView7)
    End Sub

    Private Sub SimpleButton24_Click(sender As Object, e As EventArgs) Handles SimpleButton24.Click
        incluir_proprio_cliente("seg_itensimobiliaria", "Esta imobiliária já foi incluída.")
    End Sub

    ''' <summary>
    ''' Adds the current client in stCliente unless its code is already listed, which gives a
    ''' warning and False; the code row is written before the aux row so both tables grow together.
    ''' </summary>
    Function incluir_proprio_cliente(wc_tabela As String, wc_msg As String) As Boolean
        If verificar_chave_existe_dataset("codclirelacao", dsSeguro.Tables(wc_tabela), stCliente.codcli) Then
            mensagem("Atenção!", wc_msg)
            Return False
        Else
            ' Rows.Add() with no values appends an empty row, which is then reached as the last
            ' index and filled.
            dsSeguro.Tables(wc_tabela).Rows.Add()
            With dsSeguro.Tables(wc_tabela).Rows(dsSeguro.Tables(wc_tabela).Rows.Count - 1)
                .Item("codclirelacao") = stCliente.codcli
            End With
            dsSeguro.Tables(wc_tabela + "aux").Rows.Add()
            With dsSeguro.Tables(wc_tabela + "aux").Rows(dsSeguro.Tables(wc_tabela + "aux").Rows.Count - 1)
                .Item("codclirelacao") = stCliente.codcli
                .Item("nome") = CStr(stCliente.nome)
                .Item("codtipo") = stCliente.codtipo
            End With
            dsSeguro.Tables(wc_tabela).AcceptChanges()
            dsSeguro.Tables(wc_tabela + "aux").AcceptChanges()
            Return True
        End If
    End Function

    ''' <summary>
    ''' Opens the search dialog set to the given type, to search all records and to allow a new
    ''' record, then adds the chosen person if confirmed and not yet listed. Cancelling still
    ''' returns True; only a duplicate returns False.
    ''' </summary>
    Function incluir_pessoa(wc_tabela As String, wc_msg As String, wn_codtipo As Integer) As Boolean
        stClienteSeleciona.confirma = False
        stClienteSeleciona.codtipo = wn_codtipo
        stClienteSeleciona.buscatodos = True
        stClienteSeleciona.novocadastro = True
        stClienteSeleciona.codclirelaciona = stCliente.codcli
        frmBuscarCadastro.ShowDialog()
        ' Whatever the dialog did, stCliente is reloaded from the row selected in
        ' frmInicial.GridView1 before the choice is checked, so later code sees that client again.
        stCliente.codcli = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1))("codcli")
        stCliente.nome = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1))("nome")
        stCliente.codtipo = frmInicial.dsInicial.Tables("clientes").Rows(wn_linhadev(frmInicial.GridView1))("codtipo")
        If stClienteSeleciona.confirma Then
            If verificar_chave_existe_dataset("codclirelacao", dsSeguro.Tables(wc_tabela), stClienteSeleciona.codcli) Then
                mensagem("Atenção!", wc_msg)
                Return False
            Else
                dsSeguro.Tables(wc_tabela).Rows.Add()
                With dsSeguro.Tables(wc_tabela).Rows(dsSeguro.Tables(wc_tabela).Rows.Count - 1)
                    .Item("codclirelacao") = stClienteSeleciona.codcli
                End With
                dsSeguro.Tables(wc_tabela + "aux").Rows.Add()
                With dsSeguro.Tables(wc_tabela + "aux").Rows(dsSeguro.Tables(wc_tabela + "aux").Rows.Count - 1)
                    .Item("codclirelacao") = stClienteSeleciona.codcli
                    .Item("nome") = CStr(stClienteSeleciona.nome)
                    .Item("codtipo") = stClienteSeleciona.codtipo
                End With
                dsSeguro.Tables(wc_tabela).AcceptChanges()
                dsSeguro.Tables(wc_tabela + "aux").AcceptChanges()
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' The index from wn_linhadev is used on both tables, which holds only while they stay aligned
    ''' row for row. AcceptChanges after Delete removes the row, so later rows shift down: deleting
    ''' index 1 of three rows puts the old index 2 at 1.
    ''' </summary>
    Function excluir_pessoa(wc_tabela As String, griddev As GridView) As Boolean
        If Not linha_valida(griddev) Then
            Return False
        End If
        Dim n_linha = wn_linhadev(griddev)
        dsSeguro.Tables(wc_tabela).Rows(n_linha).Delete()
        dsSeguro.Tables(wc_tabela).AcceptChanges()
        dsSeguro.Tables(wc_tabela + "aux").Rows(n_linha).Delete()
        dsSeguro.Tables(wc_tabela + "aux").AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Shows the client form without a save button for the selected person by swapping
    ''' stCliente.codcli to that person's code and restoring the saved code after the dialog; nome
    ''' and codtipo are not saved or restored here.
    ''' </summary>
    Function ver_cadastro_pessoa(wc_tabela As String, griddev As GridView) As Boolean
        If Not linha_valida(griddev) Then
            Return False
        End If
        Dim n_cod As Integer
        n_cod = stCliente.codcli
        stCliente.codcli = dsSeguro.Tables(wc_tabela + "aux").Rows(wn_linhadev(griddev))("codclirelacao")
        stCliente.confirma = False
        stCliente.operacao = "A"
        stCliente.botaosalvar = False
        stCliente.sairdireto = True
        ' Disposing the default instance first makes frmClientes be created anew, so it loads for
        ' the code just set.
        frmClientes.Dispose()
        frmClientes.ShowDialog()
        stCliente.codcli = n_cod
        Return True
    End Function

    ''' <summary>
    ''' Opens the client form with saving enabled and, if confirmed, copies the edited nome and
    ''' codtipo into the selected aux row. codcli, nome and codtipo of stCliente are kept beforehand
    ''' and put back afterwards.
    ''' </summary>
    Function editar_cadastro_pessoa(wc_tabela As String, griddev As GridView) As Boolean
        If Not linha_valida(griddev) Then
            Return False
        End If
        Dim n_cod As Integer
        n_cod = dsSeguro.Tables(wc_tabela + "aux").Rows(wn_linhadev(griddev))("codclirelacao")
        Dim n_cod_ref As Integer
        n_cod_ref = stCliente.codcli
        Dim c_nome_ref = stCliente.nome
        Dim n_codtipo_ref = stCliente.codtipo
        stCliente.codcli = n_cod
        stCliente.confirma = False
        stCliente.operacao = "A"
        stCliente.botaosalvar = True
        stCliente.sairdireto = False
        frmClientes.Dispose()
        frmClientes.ShowDialog()
        ' codcli is restored at once, but nome and codtipo are restored only after being copied,
        ' since they carry the edited values.
        stCliente.codcli = n_cod_ref
        If stCliente.confirma Then
            With dsSeguro.Tables(wc_tabela + "aux").Rows(wn_linhadev(griddev))
                .Item("nome") = stCliente.nome
                .Item("codtipo") = stCliente.codtipo
            End With
            dsSeguro.Tables(wc_tabela + "aux").AcceptChanges()
        End If
        stCliente.nome = c_nome_ref
        stCliente.codtipo = n_codtipo_ref
        Return True
    End Function
    Private Sub cmdBuscaCEP_Click(sender As Object, e As EventArgs) Handles cmdBuscaCEP.Click
        ' The hyphen is dropped and the digits are counted, so an incomplete code is refused.
        If Len(Trim(txtCEP.Text.Replace("-", ""))) < 8 Then
            mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If
        ' Clearing first keeps a row from an earlier search out of a lookup that finds nothing.
        DsComunicacao.completa_cep.Rows.Clear()
        popular_tabela_cep(txtCEP.Text, 1, DsComunicacao.completa_cep)
        If DsComunicacao.completa_cep.Count = 0 Then
            mensagem("Atenção", "CEP não encotrado.")
            txtCEP.Focus()
            Exit Sub
        End If
        With DsComunicacao.completa_cep.Rows(0)
            ' Mid(value, 1, n) keeps at most the first n characters, so a 75-character logradouro
            ' keeps 60, and UCase then uppercases it; the state goes in unchanged.
            cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
            txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
            txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
            txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
            cmbEstado.EditValue = .Item("estado")
        End With
        ' The lookup gives no house number, so focus moves there next.
        txtNumero.Focus()
    End Sub
    ''' <summary>
    ''' Copies the address picked in frmSelecionarEndereco, read from stEnderecoLinha, into row 0 of
    ''' seg_itensaluguel when confirmed; centralimpressao is set to False before the dialog opens.
    ''' </summary>
    Private Sub SimpleButton25_Click(sender As Object, e As EventArgs) Handles SimpleButton25.Click
        stEndereco.confirma = False
        stEndereco.centralimpressao = False
        frmSelecionarEndereco.ShowDialog()
        If stEndereco.confirma Then
            With dsSeguro.Tables("seg_itensaluguel").Rows(0)
                .Item("estado") = stEnderecoLinha.Item("estado")
                .Item("tipologradouro") = stEnderecoLinha.Item("tipologradouro")
                .Item("cep") = stEnderecoLinha.Item("cep")
                .Item("logradouro") = stEnderecoLinha.Item("logradouro")
                .Item("numero") = stEnderecoLinha.Item("numero")
                .Item("complemento") = stEnderecoLinha.Item("complemento")
                .Item("bairro") = stEnderecoLinha.Item("bairro")
                .Item("cidade") = stEnderecoLinha.Item("cidade")
            End With
            dsSeguro.Tables("seg_itensaluguel").AcceptChanges()
        End If
    End Sub
    Private Sub cmdFonteMais_Click(sender As Object, e As EventArgs) Handles cmdFonteMais.Click
        ' The size stays between 8 and 22: a click at 22 leaves it at 22, yet the font is still
        ' rebuilt from wn_font.
        If wn_font < 22 Then
            wn_font = wn_font + 1
        End If
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub
    Private Sub cmdFonteMenos_Click(sender As Object, e As EventArgs) Handles cmdFonteMenos.Click
        If wn_font > 8 Then
            wn_font = wn_font - 1
        End If
        RichTextBox1.Font = New Font("Tahoma", wn_font)
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The GridView1 layout is stored under the form's name, which SimpleButton10 passes again
        ' to remove it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
