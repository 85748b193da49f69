''' <summary>
''' Edits the instance, database and password values kept in fields of frmConfiguraConexao. Load
''' copies those values into three text boxes. Each change handler shades its box Honeydew when the
''' box equals a fixed literal and White otherwise. Only the confirm button writes the boxes back
''' before disposing the form; the other button disposes it without writing.
''' </summary>
Public Class frmDetalhesConexao
    Private Sub frmDetalhesConexao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.txtInstancia.Text = frmConfiguraConexao.wc_nomeinstancia
        Me.txtBanco.Text = frmConfiguraConexao.wc_nomebanco
        Me.txtSenha.Text = frmConfiguraConexao.wc_senhabanco

        Me.Size = New Point(530, 238)

    End Sub
    Private Sub txtInstancia_EditValueChanged(sender As Object, e As EventArgs) Handles txtInstancia.EditValueChanged

        ' Trimming before the comparison means a name with leading or trailing spaces still
        ' matches the literal and is stored without them.
        Me.txtInstancia.Text = Trim(Me.txtInstancia.Text)

        If Me.txtInstancia.Text = "SYTELIOSQL" Then
            Me.txtInstancia.BackColor = Color.Honeydew
        Else
            Me.txtInstancia.BackColor = Color.White
        End If
    End Sub
    Private Sub txtBanco_EditValueChanged(sender As Object, e As EventArgs) Handles txtBanco.EditValueChanged
        Me.txtBanco.Text = Trim(Me.txtBanco.Text)

        If Me.txtBanco.Text = "DBLOCAL" Then
            Me.txtBanco.BackColor = Color.Honeydew
        Else
            Me.txtBanco.BackColor = Color.White
        End If
    End Sub

    Private Sub txtSenha_EditValueChanged(sender As Object, e As EventArgs) Handles txtSenha.EditValueChanged
        ' Unlike the names above, the password is kept as typed: a space may be part of it.
        If Me.txtSenha.Text = "SENHA_PADRAO" Then
            Me.txtSenha.BackColor = Color.Honeydew
        Else
            Me.txtSenha.BackColor = Color.White
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Values reach frmConfiguraConexao only here, so closing any other way keeps the earlier
        ' settings.
        frmConfiguraConexao.wc_nomeinstancia = Me.txtInstancia.Text
        frmConfiguraConexao.wc_nomebanco = Me.txtBanco.Text
        frmConfiguraConexao.wc_senhabanco = Me.txtSenha.Text

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Disposes the form without copying back, which discards any edits.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        Me.Dispose()

    End Sub
End Class
