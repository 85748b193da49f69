' Fills a 120-row commission table with the percentages that the selected grade defines in the
' shared grade_comissao table, and turns each percentage into a value from the installment amount
' less an optional tax rate. The table is then bound to the grid, and a warning is shown when the
' grade has no nonzero percentage.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports Google.Apis.Drive.v3


Partial Public Class frmFinanceiroSeguroGrade
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function monta_grade() As Boolean
        Dim nCont, nCont1 As Integer

        Dim wn_valorcomissao As Single
        Dim wb_registros As Boolean = False

        tbComissao.Rows.Clear()

        ' Rows always cover installments 1 to 120 with zeros, so grade entries above 120 never
        ' show.
        For nCont = 1 To 120
            tbComissao.Rows.Add()
            tbComissao.Rows(nCont - 1)("nparcela") = nCont
            tbComissao.Rows(nCont - 1)("comissao") = 0
            tbComissao.Rows(nCont - 1)("valorcomissao") = 0
        Next
        tbComissao.AcceptChanges()

        For nCont = 0 To tbComissao.Rows.Count - 1
            Dim dRow As DataRow = tbComissao.Rows(nCont)
            For nCont1 = 0 To frmFinanceiroSeguro.dsFinanceiroWeb.Tables("grade_comissao").Rows.Count - 1
                ' Each row scans every grade_comissao row, keeping only the selected grade and the
                ' same installment; zero percentages keep the default 0.
                If LookUpEdit1.EditValue = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("grade_comissao").Rows(nCont1)("cod_grade") Then
                    If dRow("nparcela") = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("grade_comissao").Rows(nCont1)("nparcela") Then
                        If frmFinanceiroSeguro.dsFinanceiroWeb.Tables("grade_comissao").Rows(nCont1)("comissao") <> 0 Then
                            wb_registros = True
                            wn_valorcomissao = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("grade_comissao").Rows(nCont1)("comissao")
                            dRow("comissao") = wn_valorcomissao

                            ' E.g. installment 1000 at 10% gives 100; a 15% tax then gives 85.00.
                            wn_valcomissao = calParcelaCalculo.Value * wn_valorcomissao / 100.0F

                            ' A tax of 0, 100 or out of range is ignored.
                            If calImposto.Value < 100 And calImposto.Value > 0 Then
                                wn_valcomissao *= (1 - (calImposto.Value / 100))
                            End If

                            wn_valcomissao = Math.Round(wn_valcomissao, 2)
                            dRow("valorcomissao") = wn_valcomissao
                        End If
                    End If
                End If
            Next

        Next
        tbComissao.AcceptChanges()

        GradecomissaoBindingSource.DataSource = tbComissao

        ' The table is bound even when False is returned.
        If wb_registros = False Then
            Rotinas.mensagem("Atenção!", "Grade não possui percentuais de comissão.")
            Return False
        End If
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub


End Class
