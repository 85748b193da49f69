''' <summary>
''' The digital-folder paths of this computer, kept in config.xml: the server folder (used
''' whenever it can be reached), the local folder (used otherwise) and the folder where new files
''' are looked for. Confirma saves them, checks them again and sets wl_confirma.
''' </summary>
Public Class frmDigitalPastas

    Private Sub frmDigitalPastas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtServidor.Text = stDigital.pastadigitalservidor
        txtLocal.Text = stDigital.pastadigitallocal
        txtPadrao.Text = stDigital.pastapadrao
    End Sub

    ''' <summary>
    ''' Opens the folder dialog at the box's current folder when that folder exists, and changes the
    ''' box only when the dialog ends with OK.
    ''' </summary>
    Private Sub escolher_pasta(txt As DevExpress.XtraEditors.ButtonEdit)
        If Trim(txt.Text) <> "" AndAlso IO.Directory.Exists(Trim(txt.Text)) Then
            FolderBrowserDialog1.SelectedPath = Trim(txt.Text)
        End If
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            txt.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub txtServidor_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtServidor.ButtonClick
        escolher_pasta(txtServidor)
    End Sub

    Private Sub txtLocal_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtLocal.ButtonClick
        escolher_pasta(txtLocal)
    End Sub

    Private Sub txtPadrao_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPadrao.ButtonClick
        escolher_pasta(txtPadrao)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' The trimmed values are the ones both checked and saved.
        txtServidor.Text = Trim(txtServidor.Text)
        txtLocal.Text = Trim(txtLocal.Text)
        txtPadrao.Text = Trim(txtPadrao.Text)

        ' At least one of the two digital folders must be given; the default folder is optional.
        If txtServidor.Text = "" And txtLocal.Text = "" Then
            mensagem("Atenção!", "Informe a Pasta Digital do Servidor ou a Pasta Digital Local.")
            txtServidor.Focus()
            Exit Sub
        End If
        ' Directory.Exists is False for an empty path, so one reachable folder is enough. For
        ' example, an offline server path passes when the local folder exists.
        If Not IO.Directory.Exists(txtServidor.Text) And Not IO.Directory.Exists(txtLocal.Text) Then
            mensagem("Atenção!", "Nenhuma das pastas informadas está acessível nesta máquina.")
            txtServidor.Focus()
            Exit Sub
        End If
        ' A default folder, when one is given, must exist.
        If txtPadrao.Text <> "" And Not IO.Directory.Exists(txtPadrao.Text) Then
            mensagem("Atenção!", "A Pasta Padrão informada não está acessível nesta máquina.")
            txtPadrao.Focus()
            Exit Sub
        End If

        ' The values are stored in stDigital, then written by gravar_config and checked by
        ' verifica_nomes_pastas_digitais, in that order.
        stDigital.pastadigitalservidor = txtServidor.Text
        stDigital.pastadigitallocal = txtLocal.Text
        stDigital.pastapadrao = txtPadrao.Text
        gravar_config()
        verifica_nomes_pastas_digitais()

        ' wl_confirma is set only on this path; Cancel leaves it as it was.
        wl_confirma = True
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
