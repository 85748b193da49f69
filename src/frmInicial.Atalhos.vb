' Handles the main form's shortcut tiles and ribbon commands: opening the backup, support-ticket
' and phone-prompt forms, starting a WhatsApp chat, closing or logging out, toggling the agenda
' panel, and saving or deleting the ribbon toolbar layout. Several handlers pass data to the forms
' they open through shared structures (stChamado, stWA, stLogin). They set fields before opening
' the form and read them back after it closes. Both close buttons call gravar_config before
' disposing the form.
Imports DevExpress.XtraNavBar
Imports System.IO
Imports MimeTypeMap
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Columns

Partial Public Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub frameBackup_Click(sender As Object, e As EventArgs) Handles frameBackup.Click
        ' An access type of "W" blocks the backup, which is only for clients with a local
        ' database.
        If wc_tipoacesso = "W" Then
            mensagem("Atenção!", "Esta opção é de uso apenas para clientes com Banco de Dados Local.")
            Exit Sub
        End If
        Dim wi As Integer
        Dim w_acesso As Boolean = False

        ' A user with cod_tipo 1 gets access at once. Any other user needs a row in
        ' acesso_usuario_principal whose cod_principal is "600160", and the loop stops at the
        ' first match.
        If stUsuario.cod_tipo = 1 Then
            w_acesso = True
        Else
            For wi = 0 To dsAcesso.Tables("acesso_usuario_principal").Rows.Count - 1
                If dsAcesso.Tables("acesso_usuario_principal").Rows(wi).Item("cod_principal") = "600160" Then
                    w_acesso = True
                    Exit For
                End If
            Next
        End If

        If Not w_acesso Then
            mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
            Exit Sub
        End If

        abrir_form(frmBackup, True)
    End Sub

    Private Sub frameChamados_Click(sender As Object, e As EventArgs) Handles frameChamados.Click
        ' Zeroing the client and supplier codes and clearing sovisualizar keeps frmChamados from
        ' reusing values left there by an earlier caller.
        stChamado.cod_cliente = 0
        stChamado.cod_fornecedor = 0
        stChamado.sovisualizar = False
        abrir_form(frmChamados, False)
    End Sub

    Private Sub TimerChamados_Tick(sender As Object, e As EventArgs) Handles TimerChamados.Tick
        ' Exceptions are swallowed, so a failing colour refresh shows no error on each tick.
        Try
            verificar_cores_chamados()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim wfone As String = ""
        Dim wurl As String = "https://web.whatsapp.com/"
        ' The selected client's fonesms only pre-fills the prompt, and it is read only when the
        ' grid has a valid row.
        If linha_valida(GridView1) Then
            With dsInicial.Tables("clientes").Rows(wn_linhadev(GridView1))
                If Not IsDBNull(.Item("fonesms")) Then
                    wfone = Trim(.Item("fonesms"))
                End If
            End With
        End If
        stWA.confirma = False
        stWA.fone = wfone
        ' stWA.confirma is checked right after this call, so the prompt must set confirma to
        ' continue and may change fone.
        abrir_form(frmPedirTelefone, True)
        If Not stWA.confirma Then
            Exit Sub
        End If
        wfone = stWA.fone
        If wfone <> "" Then
            wfone = conteudo_string_caracteres_validos(wfone, "0123456789")
            wurl = "https://wa.me/55" & wfone
        End If
        Try
            Process.Start(wurl)
        Catch ex As Exception
            mensagem("Erro", Err.Description)
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Confirmation is asked only when perguntafechar is "S", and otherwise the form closes at
        ' once.
        If stLocal.perguntafechar = "S" Then
            If confirma("Fechar", "Deseja fechar o SyteLio ?", True) Then
                gravar_config()
                Me.Dispose()
            End If
        Else
            gravar_config()
            Me.Dispose()
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        If stLocal.perguntafechar = "S" Then
            If confirma("Fechar", "Deseja fechar o SyteLio ?", True) Then
                gravar_config()
                Me.Dispose()
            End If
        Else
            gravar_config()
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdLogout_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdLogout.ItemClick
        stLogin.confirma = False
        ' After the login dialog, a confirmed login rebuilds the screen with montagem_tela.
        ' Otherwise the form is disposed without calling gravar_config.
        frmUsuarioSenha1.ShowDialog()
        If stLogin.confirma Then
            montagem_tela()
        Else
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdAgenda_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAgenda.ItemClick
        panelAgenda.Visible = Not panelAgenda.Visible
    End Sub

    Private Sub cmdSalvarLayoutRibbon_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvarLayoutRibbon.ItemClick
        Dim wfile As String
        ' The path depends on the current directory and wc_nomeform, so the delete handler builds
        ' the same path to find this file.
        wfile = CurDir() & "\XML\" & Trim(wc_nomeform) & "_ribbon.xml"
        Try
            ribGeral.Toolbar.SaveLayoutToXml(wfile)
            mensagem("Atenção!", "Layout salvo com sucesso.")
        Catch ex As Exception
            erro_comum("Não foi possível salvar o layout. O erro foi:" & vbCrLf & Err.Description)
        End Try
    End Sub

    Private Sub cmdExcluirLayoutRibbon_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluirLayoutRibbon.ItemClick
        Dim wfile As String
        wfile = CurDir() & "\XML\" & Trim(wc_nomeform) & "_ribbon.xml"
        Dim objFileInfo As New System.IO.FileInfo(wfile)
        ' A missing file is reported before the user is asked to confirm, so no confirmation is
        ' shown for nothing.
        If Not objFileInfo.Exists Then
            mensagem("Atenção!", "Arquivo de layout não existe.")
            Exit Sub
        End If
        If Not confirma("Excluir", "Pode excluir o layout da Barra de Acesso Rápido ?", True) Then
            Exit Sub
        End If
        Try
            objFileInfo.Delete()
            mensagem("Atenção!", "Layout excluído com sucesso.")
        Catch ex As Exception
            erro_comum("Não foi possível excluir o Arquivo de layout.")
        End Try
    End Sub
End Class
