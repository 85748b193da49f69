''' <summary>
''' Loads the produtos, ramos and seguradoras tables for wc_wregcliente and binds them to the form's
''' binding sources. It then lets the user add, alter or delete products. When wc_tipoacesso is "D"
''' every server call goes through webservicelocal; for any other value it goes through a SOAP
''' client returned by criar_obj_web(0). Adding and altering put a code in stVar.codigo, set
''' stVar.confirma to False and open frmProdutosManutencao modally. Deleting is refused when the
''' selected product is the only one for its ramo/seguradora pair. Otherwise the row leaves the grid
''' only after the server reports success.
''' </summary>
Public Class frmProdutos

    Public tbProdutos As New DataTable
    Public tbRamos As New DataTable
    Public tbSeguradoras As New DataTable

    ''' <summary>
    ''' If loading fails, the form disposes itself instead of staying open with empty grids.
    ''' </summary>
    Private Sub frmProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Each table is first cleared and then replaced by the one the service returns. The function
    ''' returns False, after showing an error, when a call throws or tb_Vazia reports any of the
    ''' three tables. The binding sources are assigned only when all three loads succeed.
    ''' </summary>
    Function carrega_dataset()
        tbProdutos.Rows.Clear()
        tbRamos.Rows.Clear()
        tbSeguradoras.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbProdutos = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtos", "descricao", "")
                tbRamos = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ramos", "descricao", "")
                tbSeguradoras = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
            Else
                Dim xV_webService As New webSyteLio.ServiceSoapClient
                xV_webService = criar_obj_web(0)
                tbProdutos = xV_webService.carrega_cadastro_padrao(wc_wregcliente, "produtos", "descricao", "")
                tbRamos = xV_webService.carrega_cadastro_padrao(wc_wregcliente, "ramos", "descricao", "")
                tbSeguradoras = xV_webService.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbProdutos) Or tb_Vazia(tbRamos) Or tb_Vazia(tbSeguradoras) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ProdutosBindingSource.DataSource = tbProdutos
            RamosBindingSource.DataSource = tbRamos
            SeguradorasBindingSource.DataSource = tbSeguradoras
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 marks a new product, while altering passes the selected row's codigo.
        stVar.codigo = 0
        stVar.confirma = False
        frmProdutosManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' The index from wn_linhadev(GridView1) is used directly as a row position in tbProdutos.
        With tbProdutos.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With
        stVar.confirma = False
        frmProdutosManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then : Exit Sub : End If
        Dim wx As Integer
        Dim xV_cont As Integer = 0
        ' Counts the products that share the selected row's cod_ramo and cod_seguradora, including
        ' the selected row itself. For example, two products with ramo 3 and seguradora 5 give a
        ' count of 2 and deletion goes on. A lone product gives 1 and is kept.
        For wx = 0 To tbProdutos.Rows.Count - 1
            With tbProdutos.Rows(wx)
                If (.Item("cod_ramo") = tbProdutos.Rows(wn_linhadev(GridView1)).Item("cod_ramo")) And (.Item("cod_seguradora") = tbProdutos.Rows(wn_linhadev(GridView1)).Item("cod_seguradora")) Then
                    xV_cont += 1
                End If
            End With
        Next
        If xV_cont < 2 Then
            mensagem("Atenção!", "O Ramo/Seguradora deve ter pelo menos um Produto cadastrado. Cadastre um novo produto antes de excluir este.")
            Exit Sub
        End If
        If Not confirma("Excluir", "Pode excluir " & tbProdutos.Rows(wn_linhadev(GridView1)).Item("descricao") & " ?", True) Then
            Exit Sub
        End If
        Dim wV_codigo As Integer = tbProdutos.Rows(wn_linhadev(GridView1)).Item("codigo")
        ' wV_pode turns False only when the service call throws.
        Dim wV_pode As Boolean = True
        Dim wV_tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wV_tb = webservicelocal.web_excluir_registro(wc_wregcliente, "produtos", "codigo", wV_codigo)
            Catch ex As Exception
                wV_pode = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim xV_webService As New webSyteLio.ServiceSoapClient
                xV_webService = criar_obj_web(0)
                wV_tb = xV_webService.web_excluir_registro(wc_wregcliente, "produtos", "codigo", wV_codigo)
            Catch ex As Exception
                wV_pode = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wV_pode Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first row of the reply carries vf and mensagem. When vf is False, the server's
        ' message is shown and the local row stays.
        If wV_tb.Rows(0).Item("vf") = False Then
            erro_comum(wV_tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' AcceptChanges makes the table drop the row instead of holding it in the Deleted state.
        tbProdutos.Rows(wn_linhadev(GridView1)).Delete()
        tbProdutos.AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

End Class
