' Lets the user pick one vehicle from the FIPE list, using the shared stFIPE structure for both
' the search term and the result. On load, stFIPE.descricao is sent to a SOAP service and the
' returned rows feed the grid; an empty result or an exception shows an error and closes the form.
' Choosing a row by link or double-click copies it into stFIPE before closing.
Imports DevExpress.XtraEditors
Imports System.ServiceModel

Public Class frmFIPE

    Dim tbFIPE As New DataTable

    Private Sub frmFIPE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing inside Load closes the form before it appears when loading fails.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        GridView1.ShowFindPanel()
    End Sub

    Public Function carrega_dataset() As Object
        tbFIPE.Rows.Clear()
        Try
            exibir_aguardando()
            Dim cliente As New webAdmSyteLio.ServiceSoapClient
            cliente.Endpoint.Address = New EndpointAddress(wc_cnWebAutorun)
            ' The returned table replaces tbFIPE, so the Clear above only matters if this call
            ' throws.
            tbFIPE = cliente.busca_veiculo("<ACCESS_KEY>", stFIPE.descricao)
            fechar_aguardando()

            If tb_Vazia(tbFIPE) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                FipeBindingSource.DataSource = tbFIPE
                Return True
            End If

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        seleciona_veiculo()
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        seleciona_veiculo()
        Me.Dispose()
    End Sub

    Public Function seleciona_veiculo() As Boolean
        With tbFIPE.Rows.Item(wn_linhadev(GridView1))

            ' Only the first four characters count: a tipo starting with "CAMI" gives 2, anything
            ' else gives 1.
            If Mid(.Item("tipo"), 1, 4) = "CAMI" Then
                stFIPE.tipo = 2
            Else
                stFIPE.tipo = 1
            End If

            stFIPE.descricao = Trim(.Item("marca")) & " " & Trim(.Item("descricao"))
            stFIPE.codigofipe = .Item("codigofipe")
            stFIPE.codigofipestring = .Item("codigofipestring")
            ' confirma marks that a row was chosen; navSair closes without setting it.
            stFIPE.confirma = True

        End With

        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
