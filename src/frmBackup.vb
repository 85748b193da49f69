Imports System.Data.SqlClient
''' <summary>
''' Backup of the local database (direct access only, menu 600160 and the days-without-backup
''' frame): BACKUP DATABASE into the chosen folder on the shared connection cn (closed again, as
''' the other users of cn leave it), then parametros_sistema.databackup takes today and the main window's warning is refreshed. A failed
''' command is reported with erro_comum, as the other raw SQL screens do.
''' </summary>
Public Class frmBackup

    Private Sub frmBackup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtPasta.Text = CurDir() & "\Backup"
        lblUltimo.Text = Format(wd_dataultimobackup, "dd/MM/yyyy")
        lblArquivo.Text = ""
    End Sub

    Private Sub txtPasta_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPasta.ButtonClick
        Dim dlg As New FolderBrowserDialog
        dlg.SelectedPath = Trim(txtPasta.Text)
        If dlg.ShowDialog() = DialogResult.OK Then
            txtPasta.Text = dlg.SelectedPath
        End If
    End Sub

    Private Sub cmdBackup_Click(sender As Object, e As EventArgs) Handles cmdBackup.Click
        If Trim(txtPasta.Text) = "" Then
            mensagem("Atenção!", "Informe a pasta onde o backup será gravado.")
            txtPasta.Focus()
            Exit Sub
        End If
        If confirma("Backup", "Confirma o backup do banco de dados ?", True) = False Then Exit Sub

        Dim wc_arquivo As String = Trim(txtPasta.Text) & "\" & wc_nomebanco & "_" & Format(Now, "yyyyMMdd_HHmmss") & ".bak"

        Dim cms As New SqlCommand
        cms.Connection = cn
        cms.CommandTimeout = 0
        cms.CommandText = "BACKUP DATABASE @pbanco TO DISK = @parquivo WITH INIT"
        cms.Parameters.Add("pbanco", SqlDbType.VarChar).Value = wc_nomebanco
        cms.Parameters.Add("parquivo", SqlDbType.VarChar).Value = wc_arquivo

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros_sistema set databackup=@pdata"
        cmd.Parameters.Add("pdata", SqlDbType.DateTime).Value = data12(Today)

        Try
            exibir_aguardando()
            If Not IO.Directory.Exists(Trim(txtPasta.Text)) Then IO.Directory.CreateDirectory(Trim(txtPasta.Text))
            abrir_cnSQL(cn)
            cms.ExecuteNonQuery()
            cmd.ExecuteNonQuery()
            fechar_cn(cn)
            fechar_aguardando()
        Catch ex As Exception
            fechar_cn(cn)
            fechar_aguardando()
            erro_comum(Err.Description)
            Exit Sub
        End Try

        wd_dataultimobackup = data12(Today)
        aviso_bakup_tela_inicial(wd_dataultimobackup)
        lblUltimo.Text = Format(wd_dataultimobackup, "dd/MM/yyyy")
        lblArquivo.Text = wc_arquivo
        mensagem("Atenção!", "Backup efetuado com sucesso!")
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub
End Class
