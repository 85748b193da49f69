' Shows the custom access menus in a grid and lets the user add, edit, reorder or delete them. On
' load, the menu table is fetched from the server, either through the local service object or a
' SOAP client, depending on the access-type flag. A load failure closes the form. Edit and delete
' first check that a valid row is selected and that it is not flagged padrao. Insert and edit set
' wc_operacao and then open the maintenance dialog modally.
Option Explicit On

Imports DevExpress.XtraNavBar

Public Class frmCriarMenuPersonalizado

    ''' <summary>
    ''' Replaced by the server result on each load; after a confirmed delete, rows are removed here
    ''' rather than reloaded.
    ''' </summary>
    Public tbMenu As New DataTable

    Private Sub frmCriarMenuPersonalizado_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The form disposes itself if the data can't be loaded.
        If Not carrega_datasets() Then Dispose() : Exit Sub

    End Sub

    ''' <summary>
    ''' Returns False on an empty result or any exception; the wait indicator is closed on both
    ''' paths.
    ''' </summary>
    Function carrega_datasets() As Boolean

        tbMenu.Rows.Clear()

        Try

            exibir_aguardando()

            ' "D" uses the local service object; any other value uses a SOAP client built by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbMenu = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "acesso_personalizado", "descricao", "")
            Else
                Dim wcServico As New webSyteLio.ServiceSoapClient
                wcServico = criar_obj_web(0)
                tbMenu = wcServico.carrega_cadastro_padrao(wc_wregcliente, "acesso_personalizado", "descricao", "")
            End If

            fechar_aguardando()

            ' An empty table is treated as a server failure, not as an empty menu list.
            If tb_Vazia(tbMenu) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False

            AcessopersonalizadoBindingSource.DataSource = tbMenu


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message) : Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        wc_operacao = "I"

        frmCriarMenuPersonalizadoManutencao.ShowDialog()

    End Sub

    Private Sub navStatus_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navStatus.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        ' Rows whose padrao column is True are protected from editing.
        If tbMenu.Rows(wn_linhadev(GridView1))("padrao") = True Then
            mensagem("Atenção!", "Este menu não pode ser alterado.")
            Exit Sub
        End If

        wc_operacao = "A"

        frmCriarMenuPersonalizadoManutencao.ShowDialog()

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        If tbMenu.Rows(wn_linhadev(GridView1))("padrao") = True Then
            mensagem("Atenção!", "Este menu não pode ser excluido.")
            Exit Sub
        End If

        Dim wdescricao As String = tbMenu.Rows(wn_linhadev(GridView1))("descricao")

        If Not confirma("Excluir", "Deseja excluir o menu personalizado " & wdescricao & " ?", True) Then Exit Sub

        Dim wcodigo As Integer = tbMenu.Rows(wn_linhadev(GridView1))("codigo")

        ' cabec stays True unless the service call throws; Finally closes the wait indicator
        ' either way.
        Dim cabec As Boolean = True
        Dim wtbMenu As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtbMenu = webservicelocal.frmMenuPersonalizado_Excluir(wc_wregcliente, wcodigo)
            Catch ex As Exception
                cabec = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                Dim wcServico As New webSyteLio.ServiceSoapClient
                wcServico = criar_obj_web(0)
                wtbMenu = wcServico.frmMenuPersonalizado_Excluir(wc_wregcliente, wcodigo)
            Catch ex As Exception
                cabec = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not cabec Then mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub

        ' The server answers with a one-row table: vf marks success, and mensagem carries the
        ' error text.
        If wtbMenu.Rows(0).Item("vf") = False Then
            erro_comum(wtbMenu.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            ' AcceptChanges drops the deleted row outright, so no pending delete stays in the
            ' table.
            tbMenu.Rows(wn_linhadev(GridView1)).Delete()
            tbMenu.AcceptChanges()
        End If


    End Sub

    Private Sub navOrdenar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navOrdenar.LinkClicked

        ' A valid selected row is required before the ordering dialog opens.
        If Not linha_valida(GridView1) Then Exit Sub

        frmCriarMenuPersonalizadoOrdenar.ShowDialog()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked

        Dispose()

    End Sub

End Class
