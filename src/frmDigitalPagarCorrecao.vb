Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class frmDigitalPagarCorrecao

    Dim tbDigital As New DataTable
    Dim tbExtensao As New DataTable
    Dim cnMDB As OleDbConnection = nova_conexao_mdb()

    Private Sub frmDigitalPagarCorrecao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not conexao_mdb_disponivel(cnMDB) Then Me.Dispose() : Exit Sub

        cnMDB.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<database-password>;Data Source=c:\lixo\sfdb.mdb"

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim cmd As New OleDbCommand
        Dim da As OleDbDataAdapter

        cmd.Connection = cnMDB
        cmd.CommandText = "select * from digital where origem=7"
        da = New OleDbDataAdapter(cmd)
        ' Fill opens and closes the closed connection by itself.
        tbDigital.Clear()
        da.Fill(tbDigital)

        Dim cmdexte As New OleDbCommand
        Dim daexte As OleDbDataAdapter

        cmdexte.Connection = cnMDB
        cmdexte.CommandText = "select * from digital_extensao"
        daexte = New OleDbDataAdapter(cmdexte)
        daexte.Fill(tbExtensao)

        ' The insert loop reads this same table, so rows as held in the grid are what get copied.
        GridControl1.DataSource = tbDigital

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If Not confirma("Incluir", "Pode incluir ?", True) Then Return

        Dim cmdinsert As New SqlCommand
        cmdinsert.CommandText = "insert into digital (chave,chaveextensao,origem,coddoc,codorigem,nomearquivo,data,descricao) values (@pchave,@pchaveextensao,@porigem,@pcoddoc,@pcodorigem,@pnomearquivo,@pdata,@pdescricao)"
        cmdinsert.Connection = cn
        cmdinsert.Parameters.Add("pchave", SqlDbType.Int)
        cmdinsert.Parameters.Add("pchaveextensao", SqlDbType.Int)
        cmdinsert.Parameters.Add("porigem", SqlDbType.Int)
        cmdinsert.Parameters.Add("pcoddoc", SqlDbType.Int)
        cmdinsert.Parameters.Add("pcodorigem", SqlDbType.Int)
        cmdinsert.Parameters.Add("pnomearquivo", SqlDbType.VarChar)
        cmdinsert.Parameters.Add("pdata", SqlDbType.Date)
        cmdinsert.Parameters.Add("pdescricao", SqlDbType.VarChar)

        Dim cmdIdentityOn As New SqlCommand
        cmdIdentityOn.Connection = cn
        Dim cmdIdentityOff As New SqlCommand
        cmdIdentityOff.Connection = cn

        Dim tran As SqlTransaction
        ' Open and BeginTransaction sit in their own Try, so a failure here returns before
        ' Rollback is reached with no transaction.
        Try
            cn.Open()
            tran = cn.BeginTransaction
            cmdIdentityOn.Transaction = tran
            cmdIdentityOff.Transaction = tran
            cmdinsert.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            erro_comum(Err.Description)
            Return
        End Try

        Try
            ' Inserting an explicit value into an identity column needs IDENTITY_INSERT ON for
            ' this table. It must run on the same connection and transaction as the inserts.
            cmdIdentityOn.CommandText = "SET IDENTITY_INSERT digital ON"
            cmdIdentityOn.ExecuteNonQuery()

            Dim rw As DataRow
            Dim wc_nomearquivo As String
            Dim wc_ext As String
            Dim i As Integer
            For i = 0 To tbDigital.Rows.Count - 1
                rw = tbDigital.Rows(i)
                wc_nomearquivo = ""
                wc_ext = ""
                ' Extension keys 0, 15, 16 and 17 take the free-text extensaodesconhecida and are
                ' stored as 0. Every other key is looked up in digital_extensao.
                If rw("chaveextensao") = 0 Or rw("chaveextensao") = 15 Or rw("chaveextensao") = 16 Or rw("chaveextensao") = 17 Then
                    wc_ext = Trim(rw("extensaodesconhecida"))
                Else
                    wc_ext = find_dataset(tbExtensao, "chaveextensao", "extensao", rw("chaveextensao"))
                End If

                ' The load query keeps only origem 7, so only the "R" case fires here. An origin
                ' with no case leaves the name empty, and the row is skipped silently.
                Select Case rw("origem")
                    Case 1
                        wc_nomearquivo = "G" & strzeron(rw("chave"), 8) & "." & wc_ext
                    Case 2
                        wc_nomearquivo = "S" & strzeron(rw("chave"), 8) & "." & wc_ext
                    Case 30
                        wc_nomearquivo = "C" & strzeron(rw("chave"), 8) & "." & wc_ext
                    Case 31
                        wc_nomearquivo = "C" & strzeron(rw("chave"), 8) & "." & wc_ext
                    Case 4
                        wc_nomearquivo = "P" & strzeron(rw("chave"), 8) & "." & wc_ext
                    Case 5
                        wc_nomearquivo = "X" & strzeron(rw("chave"), 8) & "." & wc_ext
                    Case 7
                        wc_nomearquivo = "R" & strzeron(rw("chave"), 8) & "." & wc_ext
                    Case 8
                        wc_nomearquivo = "T" & strzeron(rw("chave"), 8) & "." & wc_ext
                End Select

                If wc_nomearquivo <> "" Then

                    ' The Access key is written as is, which is why IDENTITY_INSERT is on.
                    cmdinsert.Parameters("pchave").Value = rw("chave")
                    If rw("chaveextensao") = 0 Or rw("chaveextensao") = 15 Or rw("chaveextensao") = 16 Or rw("chaveextensao") = 17 Then
                        cmdinsert.Parameters("pchaveextensao").Value = 0
                    Else
                        cmdinsert.Parameters("pchaveextensao").Value = rw("chaveextensao")
                    End If
                    cmdinsert.Parameters("porigem").Value = rw("origem")
                    cmdinsert.Parameters("pcoddoc").Value = rw("coddoc")
                    cmdinsert.Parameters("pcodorigem").Value = rw("codorigem")
                    cmdinsert.Parameters("pnomearquivo").Value = wc_nomearquivo
                    cmdinsert.Parameters("pdata").Value = dtValida(rw("data"))
                    cmdinsert.Parameters("pdescricao").Value = stValido(rw("descricao"))

                    cmdinsert.ExecuteNonQuery()
                End If

                rw = Nothing
            Next

            ' Only one table per session can have IDENTITY_INSERT on, so it is switched off before
            ' commit.
            cmdIdentityOff.CommandText = "SET IDENTITY_INSERT digital OFF"
            cmdIdentityOff.ExecuteNonQuery()


            tran.Commit()
            cn.Close()
        Catch ex As Exception
            ' One failing row rolls back every insert of the batch.
            tran.Rollback()
            fechar_cn(cn)
            erro_comum(Err.Description)
        End Try

    End Sub

    Function dtValida(wd_data) As Object

        dtValida = DBNull.Value

        If IsDBNull(wd_data) Then

            dtValida = DBNull.Value

        Else

            If IsDate(wd_data) Then
                ' Dates outside 01/01/1900–01/01/2079 are clamped to these bounds, not rejected.
                ' Day and month are both 01, so the culture's date order does not matter.
                If wd_data < CDate("01/01/1900") Then
                    dtValida = CDate("01/01/1900")
                Else
                    If wd_data > CDate("01/01/2079") Then
                        dtValida = CDate("01/01/2079")
                    Else
                        dtValida = wd_data
                    End If
                End If
            Else

                ' A value that is not a date becomes NULL.
                dtValida = DBNull.Value

            End If

        End If

    End Function

    Function stValido(wc_string) As Object

        ' A DBNull description becomes an empty string, never NULL.
        stValido = ""

        If Not IsDBNull(wc_string) Then

            stValido = Trim(wc_string)

        End If

    End Function

End Class
