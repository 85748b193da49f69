''' <summary>
''' The migration step of frmMigrarSegFlex. The SegFlex database's own layout (its tables and how they
''' map to this program's) is not part of this program's sources, so the step cannot copy the data: it
''' returns the message that navMigrar shows, and the form discards what it loaded.
''' </summary>
Partial Public Class frmMigrarSegFlex

    Public Function fazer_migracao() As String
        Return "A migração do Banco de Dados do SegFlex não está disponível nesta instalação."
    End Function

End Class
