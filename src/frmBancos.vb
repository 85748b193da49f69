' Shows the bank records in a grid and handles add, edit, delete and exit actions. On load, the
' a_banco table is fetched either from a local service or from a web client, depending on
' wc_tipoacesso. The form closes if that fetch fails. The add and edit actions fill stFormulario,
' set wc_operacao and reset wl_confirma before opening frmBancosManutencao modally.
Imports DevExpress.XtraNavBar
Imports System.Data.SqlClient

Public Class frmBancos
    Public tbPadrao As New DataTable


    Private Sub frmBancos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' carrega_dataset has already reported the error, so the form only closes here.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub
    Function carrega_dataset() As Boolean
        Dim lc_descres As String = ""


        tbPadrao.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            ' "D" uses the local service, and any other value goes through a web client.
            If wc_tipoacesso = "D" Then
                tbPadrao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_banco", "descricao", "")
            Else
                Dim wc_funcao As New webSyteLio.ServiceSoapClient
                ' The client created on the line above is replaced by the one from criar_obj_web.
                wc_funcao = Rotinas.criar_obj_web(0)
                tbPadrao = wc_funcao.carrega_cadastro_padrao(wc_wregcliente, "a_banco", "descricao", "")
            End If

            Rotinas.fechar_aguardando()

            ' An empty result counts as a failure, just like an exception.
            If Rotinas.tb_Vazia(tbPadrao) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If


            GridControl1.DataSource = tbPadrao

            carrega_dataset = True
        Catch ex As Exception
            ' The wait indicator is closed here too, so an exception does not leave it showing.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            carrega_dataset = False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 and an empty description, with "I", mark a new record, while editing uses "A".
        stFormulario.codigo = 0
        stFormulario.descricao = ""

        wc_operacao = "I"
        wl_confirma = False

        frmBancosManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Editing stops here unless linha_valida accepts the grid's current row.
        If Not Rotinas.linha_valida(GridView1) Then
            Exit Sub
        End If

        With tbPadrao.Rows(wn_linhadev(GridView1))
            stFormulario.codigo = .Item("codigo")
            stFormulario.descricao = .Item("descricao")
        End With

        wc_operacao = "A"
        wl_confirma = False

        frmBancosManutencao.ShowDialog()
    End Sub
    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        excluir_registro(tbPadrao, wn_linhadev(GridView1), "a_banco", "codigo", "descricao", GridView1, False)

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
