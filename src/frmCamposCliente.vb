''' <summary>
''' Lists customer extra fields in a grid, with person-field and date-type lookup tables alongside.
''' All three tables come from a web service: a local service object is used when wc_tipoacesso is
''' "D", and a SOAP client from criar_obj_web otherwise. carrega_dataset fills and binds the tables.
''' Include and alter pass a code to the maintenance dialog through the shared stVar and reload only
''' when it sets confirma. Delete, administrator delete and up/down reordering act on the focused
''' row's position in tbCamposCliente, as returned by wn_linhadev, and then refresh the grid locally
''' or from the server.
''' </summary>
Public Class frmCamposCliente
    Public tbPessoaCampo As New DataTable
    Public tbTipoData As New DataTable
    Public tbCamposCliente As New DataTable
    Private Sub frmCamposCliente_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' When loading fails, the form disposes itself during Load, so it never shows with empty
        ' grids.
        If carrega_dataset() = False Then
            Dispose()
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        ' Rows are cleared on the current table objects. If a service call then throws, these
        ' tables stay empty and bound.
        tbPessoaCampo.Rows.Clear()
        tbTipoData.Rows.Clear()
        tbCamposCliente.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" uses the local service object. Any other value goes through a SOAP client.
            If wc_tipoacesso = "D" Then
                tbPessoaCampo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_pessoacampo", "codigo", "")
                tbTipoData = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_tipodata", "codigo", "")
                tbCamposCliente = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_camposcliente", "ordem", "")
            Else
                Dim wsdb As New webSyteLio.ServiceSoapClient
                wsdb = criar_obj_web(0)
                tbPessoaCampo = wsdb.carrega_cadastro_padrao(wc_wregcliente, "a_pessoacampo", "codigo", "")
                tbTipoData = wsdb.carrega_cadastro_padrao(wc_wregcliente, "a_tipodata", "codigo", "")
                tbCamposCliente = wsdb.carrega_cadastro_padrao(wc_wregcliente, "a_camposcliente", "ordem", "")
            End If
            fechar_aguardando()

            ' Or evaluates all three checks, and an empty table counts as failure. In that case
            ' the binding sources keep the earlier tables, whose rows were just cleared.
            If tb_Vazia(tbPessoaCampo) Or tb_Vazia(tbTipoData) Or tb_Vazia(tbCamposCliente) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Rebinding is required because each call returns a new DataTable, not the instance
            ' the grid was bound to.
            ApessoacampoBindingSource.DataSource = tbPessoaCampo
            AtipodataBindingSource.DataSource = tbTipoData
            AcamposclienteBindingSource.DataSource = tbCamposCliente
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' stVar is shared with frmCamposClienteManutencao. Inclusion sends codigo 0, while
        ' alteration sends the row's codigo. A reload happens only if the dialog sets confirma to
        ' True.
        stVar.codigo = 0
        stVar.confirma = False
        frmCamposClienteManutencao.ShowDialog()
        If stVar.confirma Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        With tbCamposCliente.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With
        stVar.confirma = False
        frmCamposClienteManutencao.ShowDialog()
        If stVar.confirma Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' Passes the table, the mapped row index, the table name, the key column and the column
        ' used to describe the record.
        excluir_registro(tbCamposCliente, wn_linhadev(GridView1), "a_camposcliente", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navExcluirADM_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirADM.LinkClicked
        ' Only users whose adm flag is exactly "S" may continue.
        If stUsuario.adm <> "S" Then
            mensagem("Atenção!", "Apenas o usuários ADMINISTRADOR tem acesso a esta opção.")
            Exit Sub
        End If
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Excluir", "Campo " & tbCamposCliente.Rows(wn_linhadev(GridView1)).Item("descricao") & " será excluido mesmo que esteja sendo usado por algum cliente." & vbNewLine _
                        & "Deseja realmente excluir ?", True) Then
            Exit Sub
        End If
        Dim ncodigo As Integer = tbCamposCliente.Rows(wn_linhadev(GridView1)).Item("codigo")
        ' situacao tracks only connection or call failures. A refusal by the server comes back
        ' inside ret instead.
        Dim situacao As Boolean = True
        Dim ret As New DataTable
        If wc_tipoacesso = "D" Then
            'ws direto
            Try
                exibir_aguardando()
                ret = webservicelocal.frmCamposExtras_ExclusaoADM(wc_wregcliente, 1, ncodigo)
            Catch ex As Exception
                situacao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsdb As New webSyteLio.ServiceSoapClient
                wsdb = criar_obj_web(0)
                ret = wsdb.frmCamposExtras_ExclusaoADM(wc_wregcliente, 1, ncodigo)
            Catch ex As Exception
                situacao = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not situacao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first row of ret carries the vf flag and mensagem. When vf is False, the server's
        ' message is shown and the grid is left untouched.
        If ret.Rows(0).Item("vf") = False Then
            erro_comum(ret.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' The row is removed locally without a reload. AcceptChanges drops the deleted row from
        ' the table, so the grid updates at once.
        tbCamposCliente.Rows(wn_linhadev(GridView1)).Delete()
        tbCamposCliente.AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If Not linha_valida(GridView1) Then Exit Sub

        ' The focused row's position in tbCamposCliente is passed; moves are refused while a filter
        ' hides rows.
        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim linha As Integer = wn_linhadev(GridView1)
        ' On success the data is reloaded and sorted by "ordem", and focus moves to the handle
        ' before wn_reg_move. For example, wn_reg_move 3 focuses the row at visible index 2.
        If move_para_cima_dev(tbCamposCliente, "codigo", "ordem", "a_camposcliente", linha) Then
            carrega_dataset()
            GridView1.FocusedRowHandle = GridView1.GetRowHandle(wn_reg_move - 1)
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' These checks stand in for linha_valida. An empty grid or a negative focused handle ends
        ' the click.
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub

        If GridView1.ActiveFilter.Count <> 0 Then
            mensagem("Atenção!", "Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim linha As Integer = wn_linhadev(GridView1)
        ' Same flow as moving up, but focus goes to the handle after wn_reg_move. For example,
        ' wn_reg_move 3 focuses index 4.
        If move_para_baixo_dev(tbCamposCliente, "codigo", "ordem", "a_camposcliente", linha) Then
            carrega_dataset()
            GridView1.FocusedRowHandle = GridView1.GetRowHandle(wn_reg_move + 1)
        End If
    End Sub

End Class
