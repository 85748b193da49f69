''' <summary>
''' Lets the user choose the scope of a new commission configuration and returns the choice through
''' the shared stConfiguraComissao structure. The scope is set by optTipo: 1 for an insurer, 2 for
''' an insurer and line pair, or 3 for a product. On load, the grids are bound to tables of
''' frmConfiguraComissao.dsComissao, which must already be filled, and a local table of every
''' insurer and line pair is built. The value of optTipo decides both which grid is visible and
''' which table the selected row's codes are read from. A choice matching an existing
''' com_calculocabec row is refused; otherwise the structure is filled and the form disposes itself.
''' </summary>
Public Class frmConfiguraComissaoIncluir
    Private Sub frmConfiguraComissaoIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set before exibir_grid so the form opens showing only the insurer grid.
        optTipo.EditValue = 1
        exibir_grid()
        RamosBindingSource.DataSource = frmConfiguraComissao.dsComissao.Tables("ramos")
        SeguradorasBindingSource.DataSource = frmConfiguraComissao.dsComissao.Tables("seguradoras")
        ProdutosBindingSource.DataSource = frmConfiguraComissao.dsComissao.Tables("produtos")
        gerar_seguradora_ramo()
    End Sub
    ''' <summary>
    ''' Builds the cross product of insurers and lines: 3 insurers and 4 lines give 12 rows. The
    ''' table is cleared first so a repeat call does not duplicate pairs.
    ''' </summary>
    Public Function gerar_seguradora_ramo() As Boolean
        Dim linha As DataRow
        DsConfiguraComissao.seguradora_ramo.Rows.Clear()
        Dim Contador As Integer
        Dim Contador1 As Integer
        Dim wn_seguradora As Integer
        Dim wn_ramo As Integer
        For Contador = 0 To frmConfiguraComissao.dsComissao.Tables("seguradoras").Rows().Count - 1
            wn_seguradora = frmConfiguraComissao.dsComissao.Tables("seguradoras").Rows(Contador)("codigo")
            For Contador1 = 0 To frmConfiguraComissao.dsComissao.Tables("ramos").Rows().Count - 1
                wn_ramo = frmConfiguraComissao.dsComissao.Tables("ramos").Rows(Contador1)("codigo")
                DsConfiguraComissao.seguradora_ramo.Rows.Add()
                linha = DsConfiguraComissao.seguradora_ramo.Rows(DsConfiguraComissao.seguradora_ramo.Rows.Count - 1)
                linha("cod_seguradora") = wn_seguradora
                linha("cod_ramo") = wn_ramo
                linha = Nothing
            Next
        Next
        ' Marks the generated rows as unchanged, so they are not treated as pending additions.
        DsConfiguraComissao.seguradora_ramo.AcceptChanges()
        Return True
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        Dim wn_seguradora As Integer = 0
        Dim wn_ramo As Integer = 0
        Dim wn_produto As Integer = 0
        ' Only the codes relevant to the chosen type are read; the rest stay 0. For example, type
        ' 1 yields seguradora only, with ramo 0 and produto 0.
        Select Case optTipo.EditValue
            Case 1
                If linha_valida(GridView1) = False Then
                    Exit Sub
                End If
                wn_seguradora = frmConfiguraComissao.dsComissao.Tables("seguradoras").Rows(wn_linhadev(GridView1))("codigo")
            Case 2
                If linha_valida(GridView3) = False Then
                    Exit Sub
                End If
                wn_seguradora = DsConfiguraComissao.seguradora_ramo.Rows(wn_linhadev(GridView3))("cod_seguradora")
                wn_ramo = DsConfiguraComissao.seguradora_ramo.Rows(wn_linhadev(GridView3))("cod_ramo")
            Case 3
                If linha_valida(GridView2) = False Then
                    Exit Sub
                End If
                wn_seguradora = frmConfiguraComissao.dsComissao.Tables("produtos").Rows(wn_linhadev(GridView2))("cod_seguradora")
                wn_ramo = frmConfiguraComissao.dsComissao.Tables("produtos").Rows(wn_linhadev(GridView2))("cod_ramo")
                wn_produto = frmConfiguraComissao.dsComissao.Tables("produtos").Rows(wn_linhadev(GridView2))("codigo")
        End Select
        ' The zeros take part in the match, so a type 1 choice only collides with a stored row
        ' whose ramo and produto are also 0.
        If configuracao_ja_cadastrada(optTipo.EditValue, wn_seguradora, wn_ramo, wn_produto) = True Then
            Exit Sub
        End If
        stConfiguraComissao.tipo = optTipo.EditValue
        stConfiguraComissao.seguradora = wn_seguradora
        stConfiguraComissao.ramo = wn_ramo
        stConfiguraComissao.produto = wn_produto
        ' confirma is set last, after every field is filled; navSair closes the form without
        ' touching any of these fields.
        stConfiguraComissao.confirma = True
        Me.Dispose()
    End Sub
    Function configuracao_ja_cadastrada(ByVal wn_tipo As Integer, ByVal wn_seguradora As Integer, ByVal wn_ramo As Integer, ByVal wn_produto As Integer) As Boolean
        Dim Contador As Integer
        Dim linha As DataRow
        For Contador = 0 To frmConfiguraComissao.dsComissao.Tables("com_calculocabec").Rows().Count - 1
            linha = frmConfiguraComissao.dsComissao.Tables("com_calculocabec").Rows(Contador)
            ' VB's And does not short-circuit, so all four columns are read on every row.
            If linha("cod_tipo") = wn_tipo And
                linha("cod_seguradora") = wn_seguradora And
                linha("cod_ramo") = wn_ramo And
                linha("cod_produto") = wn_produto Then
                ' The warning is shown here, so the caller only has to exit.
                mensagem("Atenção!", "Já existe uma configuração para as opções selecionadas.")
                Return True
            End If
            linha = Nothing
        Next
        Return False
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged
        exibir_grid()
    End Sub
    ''' <summary>
    ''' Exactly one grid is visible for types 1 to 3; any other value leaves visibility as it was.
    ''' </summary>
    Public Function exibir_grid() As Boolean
        Select Case optTipo.EditValue
            Case 1
                GridControl1.Visible = True
                GridControl3.Visible = False
                GridControl2.Visible = False
            Case 2
                GridControl1.Visible = False
                GridControl3.Visible = True
                GridControl2.Visible = False
            Case 3
                GridControl1.Visible = False
                GridControl3.Visible = False
                GridControl2.Visible = True
        End Select
        Return True
    End Function

End Class
