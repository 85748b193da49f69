' Shows a client's cards from frmFinanceiroSeguro's shared dataset in a grid and lets the user
' pick one. Picking a card, by the nav link or by a double-click, copies that row into
' stCartaoCliente, sets confirma to True and disposes the form. The exit link sets confirma to
' False instead. A caller therefore reads confirma after the form closes to learn whether a card
' was chosen.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraNavBar

Public Class frmCartoesCliente
    Private Sub frmCartoesCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both binding sources use tables from frmFinanceiroSeguro.dsFinanceiroWeb, so those
        ' tables must exist before the form loads, or the column lookups below fail.
        AbandeiracartaoBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("a_bandeiracartao")
        ClientescartoesBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes")

        GridView1.Columns("codbandeira").Width = 140
        GridView1.Columns("ncartao").Width = 140
        GridView1.Columns("validade").Width = 70
        GridView1.Columns("nomeimpresso").Width = 230
        GridView1.Columns("obs").Width = 140

    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If carregar_variaveis() Then
            Me.Dispose()
        End If
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If carregar_variaveis() Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' On a False result, stCartaoCliente is left untouched and the calling handlers keep the form
    ''' open.
    ''' </summary>
    Public Function carregar_variaveis() As Boolean
        If Not Rotinas.linha_valida(GridView1) Then
            Return False
        End If

        ' The index from Rotinas.wn_linhadev is applied directly to the DataTable's Rows
        ' collection, not to the grid's visible row order.
        With frmFinanceiroSeguro.dsFinanceiroWeb.Tables("clientes_cartoes").Rows(Rotinas.wn_linhadev(GridView1))
            stCartaoCliente.codbandeira = .Item("codbandeira")
            stCartaoCliente.ncartao = .Item("ncartao")
            stCartaoCliente.validade = .Item("validade")
            stCartaoCliente.obs = .Item("obs")
            stCartaoCliente.nomeimpresso = .Item("nomeimpresso")
            stCartaoCliente.confirma = True
        End With
        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Setting confirma to False keeps an earlier selection still held in stCartaoCliente from
        ' being read as a new choice.
        stCartaoCliente.confirma = False
        Me.Dispose()
    End Sub
End Class
