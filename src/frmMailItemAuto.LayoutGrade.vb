' Connects the form's save-layout and delete-layout buttons to shared helpers, passing the form's
' Name to each, plus GridView1 when saving.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Partial Public Class frmMailItemAuto
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(Me.GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Takes the same Name value as the save call, so both buttons address the same form.
        excluir_layout_grid(Name, True)
    End Sub
End Class
