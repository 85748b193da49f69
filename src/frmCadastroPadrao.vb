''' <summary>
''' Generic lookup-table form: on load it fetches the table named in stFormulario, sorted by up to
''' two configured fields, and binds it to the grid. Insert and edit set the shared stFormulario,
''' wc_operacao and wl_confirma values before opening frmCadastroPadraoManutencao as a modal dialog,
''' so that dialog reads them. Delete is passed to excluir_registro along with the table, field
''' names and grid.
''' </summary>
Public Class frmCadastroPadrao
    Public tbPadrao As New DataTable

    Private Sub frmCadastroPadrao_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = stFormulario.titulo
        ' If loading fails, the form is disposed rather than shown with an empty grid.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when a non-empty table was fetched and bound. On any exception the message
    ''' is shown and False is returned.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim lc_ordene As String

        lc_ordene = ""
        tbPadrao.Rows.Clear()
        Try


            ' Builds the ORDER clause. For example, campoorder1 "nome" and campoorder2 "codigo"
            ' give "nome,codigo".
            If stFormulario.campoorder1 <> "" Then
                lc_ordene = stFormulario.campoorder1
            End If
            If stFormulario.campoorder2 <> "" Then
                lc_ordene = lc_ordene + "," + stFormulario.campoorder2
            End If
            exibir_aguardando()
            ' Access type "D" calls webservicelocal directly. Any other value goes through the
            ' SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbPadrao = webservicelocal.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, stFormulario.tabela_sql, lc_ordene, "")
            Else

                Dim Proxysvc As New webSyteLio.ServiceSoapClient()
                Proxysvc = criar_obj_web(0)
                tbPadrao = Proxysvc.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, stFormulario.tabela_sql, lc_ordene, "")
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, just like an exception.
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
        ' Clears the code and description so the dialog opens blank for a new record.
        stFormulario.codigo = 0
        stFormulario.descricao = ""
        wc_operacao = "I"
        wl_confirma = False
        frmCadastroPadraoManutencao.ShowDialog()
        If wl_confirma Then

        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        Dim rrow As DataRow

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' The index from wn_linhadev is used directly as a position in tbPadrao.
        rrow = tbPadrao.Rows(wn_linhadev(GridView1))
        ' CInt and CStr throw if the key or description field holds DBNull or a value that cannot
        ' be converted.
        stFormulario.codigo = CInt(rrow(stFormulario.campocodigo))
        stFormulario.descricao = CStr(rrow(stFormulario.campodescricao))

        wc_operacao = "A"
        wl_confirma = False
        frmCadastroPadraoManutencao.ShowDialog()
        If wl_confirma Then

        End If
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbPadrao, wn_linhadev(GridView1), stFormulario.tabela_sql, stFormulario.campocodigo, stFormulario.campodescricao, GridView1, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
