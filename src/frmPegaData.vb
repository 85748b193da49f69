''' <summary>
''' Date-range dialog that shares state through stPegaData: loading reads the title and dates from
''' it, and each button writes confirma back before disposing the form.
''' </summary>
Public Class frmPegaData

  Private Sub frmPegaData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Size = New Point(350, 190)
    fraTitulo.Text = stPegaData.titulo
    dtInicio.DateTime = stPegaData.inicio
    dtFinal.DateTime = stPegaData.final
  End Sub

  Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
    stPegaData.inicio = data12(dtInicio.DateTime)
    stPegaData.final = data12(dtFinal.DateTime)
    stPegaData.confirma = True
    Dispose()
  End Sub

  Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
    ' On cancel, inicio and final keep their incoming values, so callers must check confirma.
    stPegaData.confirma = False
    Dispose()
  End Sub

End Class
