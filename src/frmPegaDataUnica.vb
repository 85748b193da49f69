''' <summary>
''' Edits one date held in the shared stPegaData: Load seeds the title and picker from it, confirm
''' writes the date back through data12 and sets confirma, and cancel only clears confirma.
''' </summary>
Public Class frmPegaDataUnica
    Private Sub frmPegaDataUnica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Size = New Point(210, 190)
        Me.fraTitulo.Text = stPegaData.titulo
        Me.dtInicio.DateTime = stPegaData.inicio
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stPegaData.inicio = data12(Me.dtInicio.DateTime)
        stPegaData.confirma = True
        Me.Dispose()
    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel leaves inicio unchanged, so callers must check confirma before using it.
        stPegaData.confirma = False
        Me.Dispose()
    End Sub
End Class
