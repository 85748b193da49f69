' On load, relabels two grid columns for region code 2, loads the dataset, restores the grid
' layout saved under the form's name, then fills the combos; a failed load ends setup.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.Utils.Drawing
Imports System.Data.SqlClient
Imports SyteLio.SQLS
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Layout

Partial Public Class frmImpCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmImpCapaProposta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If stRegiao.codigo = 2 Then
            GridView1.Columns.Item("estado").Caption = "Província"
            GridView1.Columns.Item("cep").Caption = "Cod.Postal"
        End If
        ' Trap possible error in carrega_dataset()
        If Not carrega_dataset() Then
            ' Disposing here skips every step below.
            Me.Dispose()
            Exit Sub
        End If


        carregar_layout_grid(GridView1, Me.Name)
        ' Marks loaded rows unchanged so only later edits count as pending changes.
        dsTabelas.AcceptChanges()


        inicializa_combos()


    End Sub

End Class
