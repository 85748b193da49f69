' Lists account subgroups together with their groups in two binding sources, fetching both tables
' from the server at load time. When wc_tipoacesso is "D" the tables come from webservicelocal;
' otherwise they come from a SOAP client returned by criar_obj_web(0). The insert and alter links
' set the shared wc_operacao flag before opening frmCP_SubgrupoManutencao, and only the insert
' link reloads afterwards, and only when wl_confirma comes back True.
Imports DevExpress.XtraNavBar
Public Class frmCP_SubgrupoConta

    '-----< Desabilitar Botão Fechar >----------------------
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' The flag is OR-ed into the base class style so the inherited bits are kept, and the
            ' form can then be left only through the Sair link.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    '-------------------------------------------------------
    Private Sub frmCP_SubgrupoConta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form, so no empty grid is left open.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub
    Public tbSubGrupo As New DataTable
    Public tbGrupo As New DataTable

    Public Function carrega_dataset() As Boolean
        tbSubGrupo.Rows.Clear()
        tbGrupo.Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbSubGrupo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_subgrupo", "cod_grupo", "descricao")
                tbGrupo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                tbSubGrupo = ws.carrega_cadastro_padrao(wc_wregcliente, "cp_subgrupo", "cod_grupo", "descricao")
                tbGrupo = ws.carrega_cadastro_padrao(wc_wregcliente, "cp_grupo", "descricao", "")
            End If
            Call fechar_aguardando()
            ' An empty result in either table counts as failure, and the binding sources then keep
            ' whatever they were bound to before.
            If tb_Vazia(tbSubGrupo) Or tb_Vazia(tbGrupo) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.CpsubgrupoBindingSource.DataSource = tbSubGrupo
            Me.CpgrupoBindingSource.DataSource = tbGrupo
            Return True
        Catch ex As Exception
            ' The wait indicator is closed here too, because an exception skips the call above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' The flag is reset first, so a reload runs only when the dialog sets it during this call.
        wl_confirma = False
        frmCP_SubgrupoManutencao.ShowDialog()
        If wl_confirma Then
            Call carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        frmCP_SubgrupoManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        Call excluir_registro(tbSubGrupo, wn_linhadev(GridView1), "cp_subgrupo", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
