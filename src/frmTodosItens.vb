' Loads every item for the current proposal's client from a web service into a table and binds it
' to the grid, showing the find panel once loading succeeds. The data comes from webservicelocal
' or from a SOAP client, depending on the access type.
Imports SyteLio.webSyteLio

Public Class frmTodosItens
    Dim tbItens As New DataTable

    Private Sub frmTodosItens_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A failed load, whether from an exception or an empty table, disposes the form before the
        ' find panel is shown.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        GridView1.ShowFindPanel()
    End Sub

    Public Function carrega_dataset() As Boolean
        tbItens.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" uses webservicelocal; any other value uses the client returned by
            ' criar_obj_web(0), which replaces the one created just above.
            If wc_tipoacesso = "D" Then
                tbItens = webservicelocal.dsTodosItens(wc_wregcliente, stProposta.codcli)
            Else
                Dim obj2 As webSyteLio.ServiceSoapClient = New ServiceSoapClient()
                obj2 = criar_obj_web(0)
                tbItens = obj2.dsTodosItens(wc_wregcliente, stProposta.codcli)
            End If

            fechar_aguardando()

            ' An empty result is treated as failure and leaves the binding source unchanged.
            If tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            TodositensBindingSource.DataSource = tbItens

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
