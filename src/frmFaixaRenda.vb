''' <summary>
''' Lists the a_renda records in a grid and lets the user add, change or delete them. On load,
''' carrega_dataset fetches the table either directly (access type "D") or through the web service
''' client, binds it to ArendaBindingSource, and disposes the form if that fails. Before opening
''' frmFaixaRendaManutencao, include and alter set stFormulario, wc_operacao ("I" or "A") and
''' wl_confirma.
''' </summary>
Public Class frmFaixaRenda
    Public tbPadrao As New DataTable

    Private Sub frmFaixaRenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Dim sWhere As String = ""

        tbPadrao.Rows.Clear()

        Try
            Call Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then  'se tem acesso direto ao banco SQL
                tbPadrao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_renda", "codigo", "")
            Else
                Dim wdll As New webSyteLio.ServiceSoapClient
                wdll = Rotinas.criar_obj_web(0)
                tbPadrao = wdll.carrega_cadastro_padrao(wc_wregcliente, "a_renda", "codigo", "")
            End If

            ' Closed before the result check, so the waiting indicator is gone before any error
            ' message.
            Call Rotinas.fechar_aguardando()
            ' tb_Vazia flags only a failed load (no columns): an a_renda with no rows still opens.
            If Rotinas.tb_Vazia(tbPadrao) Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ArendaBindingSource.DataSource = tbPadrao
                Return True
            End If
        Catch ex As Exception
            ' The exception path closes the indicator too, so it never stays open after a failure.
            Call Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' A new record starts with code 0 and an empty description.
        stFormulario.codigo = 0
        stFormulario.descricao = ""
        wc_operacao = "I"
        wl_confirma = False

        frmFaixaRendaManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        Dim wn_ind As Integer

        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' This value indexes tbPadrao.Rows directly, so it must be a data-source row index rather
        ' than a visual position.
        wn_ind = Rotinas.wn_linhadev(GridView1)

        With tbPadrao.Rows(wn_ind)
            stFormulario.codigo = CInt(.Item("codigo"))
            stFormulario.descricao = CStr(.Item("descricao"))
        End With

        wc_operacao = "A"
        wl_confirma = False

        frmFaixaRendaManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Deletion receives the table, the row index, the table name, its key and description
        ' columns, and the grid.
        Call RotinasDados.excluir_registro(tbPadrao, Rotinas.wn_linhadev(GridView1), "a_renda", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form, the same way a failed load does.
        Me.Dispose()
    End Sub
End Class
