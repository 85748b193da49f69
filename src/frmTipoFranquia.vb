''' <summary>
''' Lists franchise-type records from the "a_franquia" table in a grid and opens a maintenance
''' dialog for adding or changing them. On load the table is fetched, through the local web service
''' when wc_tipoacesso is "D" or through a SOAP client otherwise, and bound to the grid. If loading
''' fails, the form disposes itself. Add and edit pass the code and description through the shared
''' stFormulario structure and set wc_operacao to "I" or "A" before showing the dialog. Delete hands
''' the selected row to excluir_registro.
''' </summary>
Public Class frmTipoFranquia
    Public tbPadrao As DataTable = New DataTable
    Private Sub frmTipoFranquia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub
    Public Function carrega_dataset() As Boolean
        Dim wc_comando As String = ""
        tbPadrao.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPadrao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_franquia", "codigo", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbPadrao = ws.carrega_cadastro_padrao(wc_wregcliente, "a_franquia", "codigo", "")
            End If
            fechar_aguardando()
            ' An empty result counts as a failed load, and returning False here makes the Load
            ' handler dispose the form.
            If tb_Vazia(tbPadrao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If
            AfranquiaBindingSource.DataSource = tbPadrao
            carrega_dataset = True
        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' A new record starts with code 0 and an empty description.
        stFormulario.codigo = 0
        stFormulario.descricao = ""
        wc_operacao = "I"
        wl_confirma = False
        frmTipoFranquiaManutencao.ShowDialog()
    End Sub
    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' The row is read from tbPadrao at the index that wn_linhadev returns, after linha_valida
        ' has let the action proceed.
        With tbPadrao.Rows(wn_linhadev(GridView1))
            stFormulario.codigo = .Item("codigo")
            stFormulario.descricao = .Item("descricao")
        End With
        wc_operacao = "A"
        wl_confirma = False
        frmTipoFranquiaManutencao.ShowDialog()
    End Sub
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        excluir_registro(tbPadrao, wn_linhadev(GridView1), "a_franquia", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
