' Prepares the main screen after login by showing the user and connection type, and blocks an
' administrator still on a default password until frmUsuariosSenha confirms.
Imports System.Management
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports DevExpress.Charts.ServerView
Imports DevExpress.XtraBars
Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function montagem_tela() As Boolean

        If stLocal.usuario <> stLogin.usuario Then
            gravar_config()
        End If

        lblUsuario.Text = stLogin.usuario

        lblConexao.Text = IIf(VariaveisPublicas.wc_tipoacesso = "W", "Servidor em Nuvem", "Servidor Local")

        acerta_cor_chamado()

        panelClientes.Visible = True
        ButtonEdit1.Focus()

        If stUsuario.descricao = "ADMINISTRADOR" And (stUsuario.senha = "123" Or stUsuario.senha = "12345678") Then
            wc_nomeform = Me.Name
            ' The flag is reset before the dialog opens, so a leftover True cannot skip the check.
            stUsuario.confirmasenhaADM = False
            frmUsuariosSenha.ShowDialog()

            ' Without confirmation the form is disposed and False is returned, so the agenda is
            ' never loaded.
            If stUsuario.confirmasenhaADM = False Then
                Dispose()
                Return False
            End If
        End If

        carregar_agenda_uso_atual()

        Return True
    End Function

End Class
