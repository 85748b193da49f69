Imports System.Data.SqlClient

Partial Public Class AdministracaoTests

    <Fact>
    Public Sub Backup_writes_the_database_to_a_file_and_keeps_its_date()
        AtrasDaLicenca()
        ' The database's name as this start read it from parametros.xml (a test starting the program on another folder changes it).
        wc_nomebanco = New SqlConnectionStringBuilder(wc_cnDireta).InitialCatalog
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("update parametros_sistema set databackup=@pdata", c)
            cmd.Parameters.AddWithValue("pdata", Today.AddDays(-40))
            cmd.ExecuteNonQuery()
        End Using
        Dim falhas As New List(Of String)
        Dim arquivo As String = ""
        Mensagens.Clear()
        ' Command 600160, the folder it offers (Backup in the data folder), Backup, confirmed.
        Dentro("frmBackup") = {Sub(f As frmBackup)
                                   f.cmdBackup.PerformClick()
                                   arquivo = f.lblArquivo.Text
                               End Sub}
        Dentro("frmConfirma") = {Sub(f As frmConfirma) f.SimpleButton2.PerformClick()}
        Dialogo(falhas, Sub() Comando("600160"))
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, Mensagens))
        Assert.Contains("frmMensagem: Backup efetuado com sucesso!", Mensagens)
        Assert.StartsWith(PastaComBanco(), arquivo)
        Assert.True(New FileInfo(arquivo).Length > 0, arquivo)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Assert.Equal(Today, CDate(New SqlCommand("select databackup from parametros_sistema", c).ExecuteScalar()).Date)
        End Using
    End Sub

End Class
