Imports System.Data.OleDb
''' <summary>
''' The Access (.mdb) connection of the migration screens. Mono has no OleDb: its OleDbConnection
''' constructor throws and the half-built object's finalizer then aborts the process, so there the
''' connection is not created and the screen reports it and closes.
''' </summary>
Public Module RotinasMDB
    Public Function nova_conexao_mdb() As OleDbConnection
        If Type.GetType("Mono.Runtime") IsNot Nothing Then Return Nothing
        Return New OleDbConnection
    End Function

    Public Function conexao_mdb_disponivel(ByVal cnMDB As OleDbConnection) As Boolean
        If cnMDB IsNot Nothing Then Return True
        erro_comum("Leitura de arquivos Access (OleDb) não disponível neste sistema.")
        Return False
    End Function
End Module
