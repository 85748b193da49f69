' Collects a receipt date plus an insurer invoice number and date, and passes them back through
' fields on stBaixaComissao. Confirm fills those fields and sets confirma True, cancel sets it
' False, and both dispose the form.
Imports DevExpress.XtraBars.Docking2010

Public Class frmPegaDataBaixa

    Private Sub frmPegaDataBaixa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtRecebe.DateTime = Today
        txtFaturaSeguradora.Text = ""
        dtFaturaSeguradora.DateTime = Today
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stBaixaComissao.pegadata_databaixa = data12(dtRecebe.DateTime)
        stBaixaComissao.pegadata_fatura = Trim(txtFaturaSeguradora.Text)
        stBaixaComissao.pegadata_datafatura = data12(dtFaturaSeguradora.DateTime)
        ' Callers can tell a confirmed entry from a cancel only by this flag.
        stBaixaComissao.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stBaixaComissao.confirma = False
        Me.Dispose()
    End Sub

    Private Sub GroupControl7_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl7.CustomButtonClick
        ' Fills the fields from the invoice number and date already held on stBaixaComissao,
        ' skipping database nulls.
        If Not IsDBNull(stBaixaComissao.faturaseguradora) Then txtFaturaSeguradora.Text = stBaixaComissao.faturaseguradora
        ' The date is copied only when an invoice number is also present.
        If Not IsDBNull(stBaixaComissao.datafaturaseguradora) And stBaixaComissao.faturaseguradora <> Nothing Then dtFaturaSeguradora.DateTime = stBaixaComissao.datafaturaseguradora
    End Sub
End Class
