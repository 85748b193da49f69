''' <summary>
''' Edits the document code and note held in stDigital; after the form closes, the caller can read
''' confirma to tell Confirm from Cancel.
''' </summary>
Public Class frmDigitalAlterar


    Private Sub frmDigitalAlterar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The lookup's choices come from frmDigital's document table.
        DigitaldocBindingSource.DataSource = frmDigital.tbDigitalDoc
        LookUpEdit1.EditValue = stDigital.coddoc
        TextEdit1.Text = stDigital.obs

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stDigital.coddoc = LookUpEdit1.EditValue
        ' The note is saved without surrounding spaces.
        stDigital.obs = Trim(TextEdit1.Text)
        stDigital.confirma = True
        Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stDigital.confirma = False
        Dispose()
    End Sub
End Class
