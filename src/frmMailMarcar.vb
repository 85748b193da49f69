' Sets or clears the "ok" flag on rows of frmPainelEnvio.tbPainelEmail: stMail.tipomarca 1 marks
' them, and any other value unmarks them. The user picks which status codes qualify and can cap
' how many rows change. Confirming walks the table in row order, commits the edits and disposes
' the form.
Imports System.Data.SqlClient
Imports System.Drawing.Text

Public Class frmMailMarcar

    Private Sub frmMailMarcar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If stMail.tipomarca = 1 Then
            Me.Text = "Marcar"
        Else
            Me.Text = "Desmarcar"
        End If

        ' Value 2 means no limit, so the spin box starts disabled. Only value 1 enables it and
        ' applies the cap.
        radioQTD.EditValue = 2
        SpinEdit1.Enabled = False
        SpinEdit1.Value = 10

        chkPendente.Checked = True
        chkEnviado.Checked = False
        chkCancelado.Checked = False
        chkFalha.Checked = False

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim i As Integer
        Dim contador As Integer

        If Not chkPendente.Checked And Not chkEnviado.Checked And Not chkCancelado.Checked And Not chkFalha.Checked Then
            mensagem("Atenção!", "Escolha ao menos um status.")
            Exit Sub
        End If


        contador = 0

        For i = 0 To frmPainelEnvio.tbPainelEmail.Rows.Count - 1

            Dim row As DataRow = frmPainelEnvio.tbPainelEmail.Rows(i)

            ' The cap is checked before each row is tested, so with a limit of 10 only the first
            ' 10 matching rows change.
            If radioQTD.EditValue = 1 AndAlso contador >= SpinEdit1.Value Then
                Exit For
            End If


            ' Status codes map to checkboxes: 1 pending, 2 failure, 3 sent, 4 cancelled.
            If (row.Item("cod_status") = 1 And chkPendente.Checked = True) Or _
               (row.Item("cod_status") = 2 And chkFalha.Checked = True) Or _
               (row.Item("cod_status") = 3 And chkEnviado.Checked = True) Or _
               (row.Item("cod_status") = 4 And chkCancelado.Checked = True) Then

                If stMail.tipomarca = 1 Then
                    row.Item("ok") = True
                Else
                    row.Item("ok") = False
                End If

                contador = contador + 1
            End If

            row = Nothing

        Next

        ' After AcceptChanges the table no longer reports these flag edits as modified rows.
        frmPainelEnvio.tbPainelEmail.AcceptChanges()

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        Me.Dispose()

    End Sub

    Private Sub radioQTD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioQTD.SelectedIndexChanged

        If radioQTD.EditValue = 1 Then
            SpinEdit1.Enabled = True
        Else
            SpinEdit1.Enabled = False
        End If

    End Sub
End Class
