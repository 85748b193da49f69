' Three buttons drive one routine that rewrites the "ok" flag on every row of the "seg_itens"
' table in dsInicialFicha: mark all, clear all, or clear all but the row with the highest "nitem".
' The cancel button disposes the form.
Imports DevExpress.XtraReports.UI

Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.CodeDom.Compiler


Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar

Imports DevExpress.Utils.Controls


Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    '**********************************************************************************
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
    '*************************************************************************************
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Each button passes its mode code: 1 marks all, 2 clears all, 3 keeps only the highest
        ' item.
        marca_desmarca(1)
    End Sub
    '*************************************************************************************
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        marca_desmarca(2)

    End Sub
    '*************************************************************************************
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        marca_desmarca(3)
    End Sub
    '*************************************************************************************
    Public Function marca_desmarca(ByVal wn_tipo As Integer) As Boolean
        Dim i As Integer
        ' Both start at -1 as "nothing found yet", so a row is picked only when its "nitem" is
        ' above -1.
        Dim wmax_item As Integer = -1
        Dim wmel_linha As Integer = -1
        'marca todos os itens como false, exceto o que tem valor do maior item
        'wn_tipo - 1 marca tudo
        '         - 2 desmarca tudo
        '          - 3 desmarca tudo, menos o que tem o maior item

        For i = 0 To dsInicialFicha.Tables("seg_itens").Rows.Count - 1
            Dim dtMascara As DataRow = dsInicialFicha.Tables("seg_itens").Rows(i)
            Select Case wn_tipo
                Case 1
                    dtMascara("ok") = True
                Case 2
                    dtMascara("ok") = False
                Case 3
                    dtMascara("ok") = False
                    ' Strictly greater means that on ties the first row wins. For example, with
                    ' nitem 2, 5, 5, row index 1 ends up marked.
                    If dtMascara("nitem") > wmax_item Then
                        wmel_linha = i
                        wmax_item = CInt(dtMascara("nitem"))
                    End If
            End Select
            dtMascara = Nothing
        Next
        If wn_tipo = 3 Then
            ' With an empty table, or no "nitem" above -1, no row gets marked.
            If Not (wmel_linha = -1) And Not (wmax_item = -1) Then
                dsInicialFicha.Tables("seg_itens").Rows(wmel_linha)("ok") = True
            End If
        End If
        ' The result is always True, whatever the mode.
        Return True
    End Function
    '*********************************************************************************

End Class
