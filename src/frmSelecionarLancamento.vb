''' <summary>
''' Lets the user pick a record from the com_cabec table, which is shared through
''' frmFinanceiroSeguro.dsFinanceiroWeb. Double-clicking the grid or the Selecionar link calls
''' selecionar_lancamento, which stores confirma and codigocabec in stFinanceiro. The form is
''' disposed only when that call returns True. Sair disposes the form without setting either value.
''' </summary>
Public Class frmSelecionarLancamento
    Private Sub frmSelecionarLancamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both grids bind to tables of the other form's dataset, so that dataset must already be
        ' filled.
        ComcabecBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec")
        ComtipolancaBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_tipolanca")
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If selecionar_lancamento() Then
            Dispose()
        End If
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecionar_lancamento() Then
            Dispose()
        End If
    End Sub
    Public Function selecionar_lancamento() As Boolean
        If linha_valida(GridView1) = False Then
            Return False
        End If

        stFinanceiro.confirma = True
        ' The index from wn_linhadev is used directly as a row position in com_cabec, not as a
        ' grid handle.
        stFinanceiro.codigocabec = CInt(frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(GridView1))!codigo)
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
