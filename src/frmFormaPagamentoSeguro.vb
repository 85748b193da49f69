''' <summary>
''' Lists the seg_formapag records in a grid and passes a chosen record to a maintenance dialog for
''' adding or editing. On load, carrega_dataset fills tbForma either through webservicelocal or
''' through a SOAP client, depending on wc_tipoacesso. It then binds the table to
''' SegformapagBindingSource. If the load fails, the form disposes itself. The include and alter
''' links place the record's values in the shared stVar fields before calling ShowDialog.
''' </summary>
Public Class frmFormaPagamentoSeguro
    Public tbForma As New DataTable

    Private Sub frmFormaPagamentoSeguro_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carrega_dataset() = False Then Me.Dispose()
    End Sub

    Public Function carrega_dataset() As Boolean
        tbForma.Rows.Clear()
        Try
            ' Any exception before fechar_aguardando jumps to the Catch, which returns False
            ' without reaching that call.
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbForma = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seg_formapag", "descricao", "")
            Else
                Dim srv As New webSyteLio.ServiceSoapClient
                srv = criar_obj_web(0)
                tbForma = srv.carrega_cadastro_padrao(wc_wregcliente, "seg_formapag", "descricao", "")
            End If

            fechar_aguardando()

            If tb_Vazia(tbForma) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after the empty-table check, so a failed load never reaches the
            ' grid.
            SegformapagBindingSource.DataSource = tbForma
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' New-record values are codigo 0, an empty description and descraux "N".
        stVar.codigo = 0
        stVar.descricao = ""
        stVar.descraux = "N"
        frmFormaPagamentoSeguroManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Return
        End If
        ' Fields are read from the tbForma row given by wn_linhadev(GridView1), only after
        ' linha_valida accepted the grid's row.
        stVar.codigo = CInt(tbForma.Rows(wn_linhadev(GridView1))("codigo"))
        stVar.descricao = CStr(tbForma.Rows(wn_linhadev(GridView1))("descricao"))
        stVar.descraux = CStr(tbForma.Rows(wn_linhadev(GridView1))("tipodado"))
        frmFormaPagamentoSeguroManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        RotinasDados.excluir_registro(tbForma, wn_linhadev(GridView1), "seg_formapag", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
