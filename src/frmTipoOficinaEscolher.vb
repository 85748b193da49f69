''' <summary>
''' Lets the user pick a row of the sinistro_oficinatipo table held by frmSinistroProcesso and
''' returns the choice through shared stRelacionamentoEscolher fields, which callers read once the
''' form is disposed.
''' </summary>
Public Class frmTipoOficinaEscolher
    Private Sub frmTipoOficinaEscolher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SinistrooficinatipoBindingSource.DataSource = frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_oficinatipo")
        ' Preselects the first row's codigo, so an empty table makes Rows(0) throw.
        Me.LookUpEdit1.EditValue = frmSinistroProcesso.dsTabelasSinistro.Tables("sinistro_oficinatipo").Rows(0).Item("codigo")
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel leaves codigo and descricao holding earlier values, so callers must check
        ' confirma first.
        stRelacionamentoEscolher.confirma = False
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stRelacionamentoEscolher.confirma = True
        stRelacionamentoEscolher.codigo = CInt(Me.LookUpEdit1.EditValue)
        stRelacionamentoEscolher.descricao = Me.LookUpEdit1.Text
        Me.Dispose()
    End Sub
End Class
