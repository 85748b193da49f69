''' <summary>
''' Lets the user pick one installment of the current financial entry. On load it copies the shared
''' seg_parcelas rows whose cod_cabec matches stFinanceiro.codigocabec into a local table bound to
''' the grid. Selecting a row with status 1 stores its codigo in stFinanceiro.codigoparcela, sets
''' confirma, and the form disposes itself. A single installment is selected automatically, and an
''' entry with none closes the form after a warning.
''' </summary>
Public Class frmSelecionarParcela
    Dim tbParcelas As New DataTable
    Private Sub frmSelecionarParcela_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clone copies only the schema, so the local table starts empty and copia_campos_linha
        ' fills it.
        tbParcelas = DsFinanceiroSeguro.seg_parcelas.Clone
        ' Unlock codigo so the copied values can be assigned to it.
        tbParcelas.Columns("codigo").ReadOnly = False
        SegparcelasBindingSource.DataSource = tbParcelas
        ComstatusBindingSource.DataSource = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_status")

        Dim vcont As Integer = 0
        For vcont = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count - 1
            Dim dr = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas").Rows(vcont)
            With dr
                If .Item("cod_cabec") = stFinanceiro.codigocabec Then
                    copia_campos_linha(vcont, frmFinanceiroSeguro.dsFinanceiroWeb.Tables("seg_parcelas"))
                End If
            End With
        Next

        ' Marks the copied rows as unchanged.
        tbParcelas.AcceptChanges()

        If tbParcelas.Rows.Count = 0 Then
            mensagem("Atenção!", "Lançamento não possui parcelas.")
            Dispose()
        End If

        ' With exactly one row, selecting skips the grid. If that row's status is not 1, the form
        ' stays open after the warning.
        If tbParcelas.Rows.Count = 1 Then
            If selecionar_parcela() Then
                Dispose()
            End If
        End If
    End Sub
    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        If selecionar_parcela() Then
            Dispose()
        End If
    End Sub
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecionar_parcela() Then
            Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns False, leaving stFinanceiro untouched, when no valid grid row is chosen or the
    ''' status is not 1.
    ''' </summary>
    Function selecionar_parcela() As Boolean
        Dim wn_row As Integer
        If tbParcelas.Rows.Count = 1 Then
            wn_row = 0
        Else
            If Not linha_valida(GridView3) Then
                Return False
            End If
            wn_row = wn_linhadev(GridView3)
        End If

        If tbParcelas.Rows(wn_row)("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas parcela com Status ABERTO podem ser alteradas.")
            Return False
        End If


        stFinanceiro.confirma = True
        stFinanceiro.codigoparcela = CInt(tbParcelas.Rows(wn_row)("codigo"))

        Return True
    End Function

    ''' <summary>
    ''' Columns are matched by name, so every local column must exist in tbOrigem. Always returns
    ''' True.
    ''' </summary>
    Function copia_campos_linha(wn_linha As Integer, tbOrigem As DataTable) As Boolean
        tbParcelas.Rows.Add()
        Dim dr = tbParcelas.Rows(tbParcelas.Rows.Count - 1)
        Dim campo As String = ""
        For wn As Integer = 0 To tbParcelas.Columns.Count - 1
            campo = tbParcelas.Columns(wn).ColumnName
            dr.Item(campo) = tbOrigem.Rows(wn_linha).Item(campo)
        Next
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
