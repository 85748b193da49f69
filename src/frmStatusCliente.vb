Public Class frmStatusCliente
    ''' <summary>
    ''' Rows bound to GridControl1, replaced on each load. The edit and delete handlers index it
    ''' with the row number wn_linhadev gives for GridView1, so it must stay in step with the grid.
    ''' </summary>
    Public tbPadrao As New DataTable

    Private Sub frmStatusCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself during Load, so it never appears with an
        ' empty grid.
        If carrega_dataset() = False Then
            Me.Dispose()
            Return
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        Dim sSQL As String = ""

        tbPadrao.Rows.Clear()

        Try
            exibir_aguardando()

            ' When wc_tipoacesso is "D", the table comes from webservicelocal. Any other value
            ' uses the web client returned by criar_obj_web(0). Both make the same a_statuscliente
            ' request.
            If wc_tipoacesso = "D" Then
                tbPadrao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_statuscliente", "descricao", "")
            Else
                Dim wcl As New webSyteLio.ServiceSoapClient
                wcl = criar_obj_web(0)
                tbPadrao = wcl.carrega_cadastro_padrao(wc_wregcliente, "a_statuscliente", "descricao", "")
            End If

            fechar_aguardando()

            ' An empty result counts as a failure, like an exception, and makes Load close the
            ' form.
            If tb_Vazia(tbPadrao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            GridControl1.DataSource = tbPadrao

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        ' Inclusion starts from codigo 0 and a blank descricao, with wl_confirma reset before the
        ' modal dialog opens.
        stFormulario.codigo = 0
        stFormulario.descricao = ""

        wc_operacao = "I"
        wl_confirma = False

        frmStatusClienteManutencao.ShowDialog()

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Any codigo of 2 or less is a system record: codigo 2 is refused here, while codigo 3
        ' goes on to editing.
        If tbPadrao.Rows(wn_linhadev(GridView1)).Item("codigo") <= 2 Then
            mensagem("Atenção!", "Registro padrão do sistema. Não pode ser alterado.")
            Exit Sub
        End If

        With tbPadrao.Rows(wn_linhadev(GridView1))
            stFormulario.codigo = .Item("codigo")
            stFormulario.descricao = .Item("descricao")
        End With

        wc_operacao = "A"
        wl_confirma = False

        frmStatusClienteManutencao.ShowDialog()

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If tbPadrao.Rows(wn_linhadev(GridView1)).Item("codigo") <= 2 Then
            mensagem("Atenção!", "Registro padrão do sistema. Não pode ser excluido.")
            Exit Sub
        End If

        ' The row is deleted from a_statuscliente by its codigo. The same protection for codigo ≤
        ' 2 is checked just above.
        excluir_registro(tbPadrao, wn_linhadev(GridView1), "a_statuscliente", "codigo", "descricao", GridView1, False)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Closing disposes the form rather than hiding it.
        Me.Dispose()

    End Sub
End Class
