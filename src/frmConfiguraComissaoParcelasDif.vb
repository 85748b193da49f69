''' <summary>
''' Edits the per-installment commission percentages for the row selected in the parent form's
''' com_calculoitem table, which are stored in com_calculoitemdif under that row's qtdpcliente
''' value. On load it copies the matching rows into the local parcelasdif table and pads them with
''' zero-percent rows up to qtdpcomissao. Confirm accepts the list only if no percentage is zero and
''' the total is exactly 100. It then replaces the parent's matching rows with the local ones, sets
''' stConfiguraComissao.confirma and disposes the form. Delete removes one local row, and cancel
''' disposes the form without writing anything back. The key read on load, wn_controle, is the one
''' confirm uses to find and rewrite the parent rows.
''' </summary>
Public Class frmConfiguraComissaoParcelasDif
    Dim wn_controle As Integer
    Private Sub frmConfiguraComissaoParcelasDif_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dtrow As DataRow
        Dim wn_num As Integer
        Dim wn_parcelas As Integer
        Dim wn_I As Integer

        wn_num = 0
        ' The row index comes from the parent's GridView3, so that form must still be open with a
        ' row selected when this form loads.
        dtrow = frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitem").Rows(wn_linhadev(frmConfiguraComissaoParcelas.GridView3))
        wn_parcelas = dtrow("qtdpcomissao")
        wn_controle = dtrow("qtdpcliente")
        DsConfiguraComissao.parcelasdif.Rows.Clear()
        For wn_I = 0 To frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitemdif").Rows.Count - 1
            dtrow = frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitemdif").Rows(wn_I)
            ' Only rows whose controleparcela equals the selected row's qtdpcliente belong to this
            ' edit.
            If dtrow("controleparcela") = wn_controle Then
                DsConfiguraComissao.parcelasdif.Rows.Add()
                DsConfiguraComissao.parcelasdif.Rows(DsConfiguraComissao.parcelasdif.Rows.Count - 1)("parcela") = dtrow("parcela")
                DsConfiguraComissao.parcelasdif.Rows(DsConfiguraComissao.parcelasdif.Rows.Count - 1)("percentual") = dtrow("percentual")
                wn_num = wn_num + 1
            End If
        Next
        ' Example: if 2 rows match and qtdpcomissao is 5, rows 3, 4 and 5 are added with 0
        ' percent. If more rows match than qtdpcomissao, nothing is padded or removed.
        If wn_num < wn_parcelas Then
            wn_num = wn_num + 1
            For wn_I = wn_num To wn_parcelas
                DsConfiguraComissao.parcelasdif.Rows.Add()
                DsConfiguraComissao.parcelasdif.Rows(DsConfiguraComissao.parcelasdif.Rows.Count - 1)("parcela") = wn_I
                DsConfiguraComissao.parcelasdif.Rows(DsConfiguraComissao.parcelasdif.Rows.Count - 1)("percentual") = 0
            Next
        End If
        DsConfiguraComissao.parcelasdif.AcceptChanges()
    End Sub


    Private Sub navConfirma_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfirma.LinkClicked
        Dim dtrow As DataRow
        Dim wn_I As Integer
        Dim wn_percentual As Decimal

        wn_percentual = 0
        For wn_I = 0 To DsConfiguraComissao.parcelasdif.Rows.Count - 1
            dtrow = DsConfiguraComissao.parcelasdif.Rows(wn_I)
            ' A blank percentage is set to zero and then rejected by the check below.
            If IsDBNull(dtrow("percentual")) Then
                dtrow("percentual") = 0
                dtrow.AcceptChanges()
            End If
            If dtrow("percentual") = 0 Then
                Call mensagem("Atencão!", "Percentual não pode ser zero.")
                Exit Sub
            End If
            wn_percentual = wn_percentual + CDec(dtrow("percentual"))
        Next
        ' The sum is compared exactly as a Decimal, so 33.33 three times gives 99.99 and is
        ' refused.
        If wn_percentual <> 100 Then
            Call mensagem("Atencão!", "O percentual total deve ser 100%.")
            Exit Sub
        End If
        'Exclui do Dataset principal todas as parcelas referentes ao controle aqui.
        For wn_I = frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitemdif").Rows.Count - 1 To 0 Step -1
            dtrow = frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitemdif").Rows(wn_I)
            ' The loop runs backwards so that deleting rows cannot shift the indices of rows it
            ' has not reached yet.
            If dtrow("controleparcela") = wn_controle Then dtrow.Delete()
        Next
        frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitemdif").AcceptChanges()
        'Inclui novamente as parcelas que estão no DataSet daqui.
        For wn_I = 0 To DsConfiguraComissao.parcelasdif.Rows.Count - 1
            frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitemdif").Rows.Add()
            dtrow = frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitemdif").Rows(frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitemdif").Rows.Count - 1)
            ' Parcels are renumbered from 1 in grid order. For example, after deleting parcel 2 of
            ' 3, the old parcel 3 is saved as parcel 2.
            dtrow("parcela") = wn_I + 1
            dtrow("percentual") = DsConfiguraComissao.parcelasdif.Rows(wn_I)("percentual")
            dtrow("controleparcela") = wn_controle
        Next
        frmConfiguraComissaoParcelas.dsParcelas.Tables("com_calculoitemdif").AcceptChanges()
        ' This flag is how the caller can tell that changes were written back, because cancel
        ' leaves it untouched.
        stConfiguraComissao.confirma = True
        Me.Dispose()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Excluir", "Pode excluir linha ref. a Parcela " & DsConfiguraComissao.parcelasdif.Rows(wn_linhadev(GridView1))("parcela") & " ?", True) Then Exit Sub
        ' Deleting a row can leave a gap in the parcel numbers, and confirm closes that gap when
        ' it renumbers.
        DsConfiguraComissao.parcelasdif.Rows(wn_linhadev(GridView1)).Delete()
        DsConfiguraComissao.parcelasdif.AcceptChanges()
    End Sub

    Private Sub navCancela_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancela.LinkClicked
        Me.Dispose()
    End Sub
End Class
