''' <summary>
''' Lets the user pick a client bank account from a grid bound to tables of the shared dataset on
''' frmFinanceiroSeguro. Selecting by nav link or double-click copies the chosen row into
''' stContaCliente, sets confirma to True and disposes the form. Leaving through navSair sets
''' confirma to False instead.
''' </summary>
Public Class frmContasCliente

    Private Sub frmContasCliente_Load(sender As Object, e As EventArgs) Handles Me.Load

        If stRegiao.codigo = 2 Then

            GridView1.Columns.Item("cpfcnpj").Caption = "NIF"

        End If

        AbancoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_banco")
        ApessoaBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_pessoa")

        ClientescontasBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas")

    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        ' The form is disposed only when a valid row was loaded; otherwise it stays open.
        If carregar_variaveis() = True Then Me.Dispose()

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick

        If carregar_variaveis() = True Then Me.Dispose()

    End Sub

    Public Function carregar_variaveis() As Boolean

        If (linha_valida(GridView1) = False) Then

            Return False

        End If

        ' The row is read from the clientes_contas table at the index wn_linhadev gives for the
        ' grid, not from the grid cells.
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_contas").Rows(wn_linhadev(GridView1))

            stContaCliente.codbanco = CInt(.Item("codbanco"))
            stContaCliente.agencia = CStr(.Item("agencia"))
            stContaCliente.conta = CStr(.Item("conta"))
            stContaCliente.codpessoa = CInt(.Item("codpessoa"))
            stContaCliente.cpfcnpj = CStr(.Item("cpfcnpj"))
            stContaCliente.confirma = True

        End With

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Cleared before disposing so a True left from an earlier selection is not taken as a new
        ' choice.
        stContaCliente.confirma = False

        Me.Dispose()

    End Sub

End Class
