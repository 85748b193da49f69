''' <summary>
''' Lists accessory records in a grid. On load, two tables (accessories and accessory types) are
''' fetched from a web service and bound to the form's binding sources. A failed load disposes the
''' form. Navigation links fill the shared stVar fields and open the maintenance dialog for adding
''' or editing, or delete the selected record through excluir_registro.
''' </summary>
Public Class frmAcessorios
    Public tbAcessorios As New DataTable
    Public tbTipo As New DataTable
    Private Sub frmAcessorios_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A false result means the error was already reported, so the form closes itself during
        ' Load.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If


    End Sub

    Public Function carrega_dataset() As Boolean
        tbAcessorios.Rows.Clear()
        tbTipo.Rows.Clear()

        Try
            exibir_aguardando()
            ' With access type "D" the local web service is used; otherwise a SOAP client from
            ' criar_obj_web(0) supplies the same calls.
            If wc_tipoacesso = "D" Then
                tbAcessorios = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "acessorios", "chavetipo", "descricao")
                tbTipo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "acessorios_tipo", "descricao", "")
            Else
                Dim objWS As New webSyteLio.ServiceSoapClient
                objWS = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                tbAcessorios = objWS.carrega_cadastro_padrao(wc_wregcliente, "acessorios", "chavetipo", "descricao")
                tbTipo = objWS.carrega_cadastro_padrao(wc_wregcliente, "acessorios_tipo", "descricao", "")
            End If
            fechar_aguardando()

            ' If either table is empty, the error is shown and the binding sources are left
            ' unchanged.
            If tb_Vazia(tbAcessorios) Or tb_Vazia(tbTipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            AcessoriosBindingSource.DataSource = tbAcessorios
            AcessoriostipoBindingSource.DataSource = tbTipo
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 and an empty description are passed to the dialog for a new record.
        stVar.codigo = 0
        stVar.descricao = ""
        frmAcessoriosManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' Key and description come from the tbAcessorios row at the index wn_linhadev returns for
        ' the grid.
        stVar.codigo = tbAcessorios.Rows(wn_linhadev(GridView1)).Item("chave")
        stVar.descricao = tbAcessorios.Rows(wn_linhadev(GridView1)).Item("descricao")
        frmAcessoriosManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbAcessorios, wn_linhadev(GridView1), "acessorios", "chave", "descricao", GridView1, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub



End Class
