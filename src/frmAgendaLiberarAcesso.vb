''' <summary>
''' Lets the logged-in user pick which other users get access to their agenda, starting from the
''' access already granted. On load, carrega_usuario fetches the user list and the existing
''' agenda_usuario rows, and preparar_tabelas then turns them into checkbox rows in
''' DsAgenda.usuarios_acesso. It must run in that order because the second method reads the two
''' tables the first one fills. Choosing navSelecionar sends the checked user codes to the server
''' and closes the form if the server accepts them.
''' </summary>
Public Class frmAgendaLiberarAcesso

    Dim tbusuario As New DataTable
    Dim tbusuarioAcesso As New DataTable


    ''' <summary>
    ''' If either step fails, the form is disposed and loading stops, so preparar_tabelas only ever
    ''' sees tables that loaded successfully.
    ''' </summary>
    Private Sub frmAgendaLiberarAcesso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_usuario() Then
            Me.Dispose()
            Exit Sub
        End If

        If Not preparar_tabelas() Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

#Region "Pesquisar"
    Public Function carrega_usuario() As Boolean
        ' Everything is cleared first, so calling this again rebuilds the list instead of
        ' appending to old rows.
        tbusuario.Rows.Clear()
        tbusuarioAcesso.Rows.Clear()
        DsAgenda.usuarios_acesso.Rows.Clear()

        Try
            exibir_aguardando()
            ' A value of "D" uses the webservicelocal object; any other value creates a SOAP
            ' client through criar_obj_web(0). Both paths call the same two methods with the same
            ' arguments.
            If wc_tipoacesso = "D" Then
                tbusuario = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
                tbusuarioAcesso = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "agenda_usuario", "codigo", "codpai", stUsuario.codigo)
            Else
                Dim svc As New webSyteLio.ServiceSoapClient
                svc = criar_obj_web(0)
                tbusuario = svc.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
                tbusuarioAcesso = svc.carrega_cadastro_padrao_int(wc_wregcliente, "agenda_usuario", "codigo", "codpai", stUsuario.codigo)
            End If
            fechar_aguardando()
            ' If either table comes back empty, it counts as a load failure, even when the server
            ' call itself did not throw.
            If tb_Vazia(tbusuario) Or tb_Vazia(tbusuarioAcesso) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
#End Region

#Region "Preparar"
    Public Function preparar_tabelas() As Boolean
        Dim i, z As Integer

        'REMOVER USUARIO LOGADO DA TABELA USUÁRIOS
        For i = tbusuario.Rows.Count - 1 To 0 Step -1
            With tbusuario.Rows(i)
                If .Item("codigo") = stUsuario.codigo Then
                    .Delete()
                End If
            End With
        Next
        tbusuario.AcceptChanges()

        If tbusuario.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem usuários para liberar uso de agenda.")
            Return False
        End If

        ' Rows are added in the same order, so index i refers to the same user in both tables.
        For i = 0 To tbusuario.Rows.Count - 1
            DsAgenda.usuarios_acesso.Rows.Add()
            With DsAgenda.usuarios_acesso.Rows(i)
                .Item("ok") = False
                .Item("nome") = tbusuario.Rows(i).Item("nome")
                .Item("codigo") = tbusuario.Rows(i).Item("codigo")
            End With
        Next

        'VAI VERIFICAR QUAIS USUÁRIOS TEM ACESSOS E JÁ MARCAR
        For i = 0 To DsAgenda.usuarios_acesso.Rows.Count - 1
            With DsAgenda.usuarios_acesso.Rows(i)
                For z = 0 To tbusuarioAcesso.Rows.Count - 1
                    If .Item("codigo") = tbusuarioAcesso.Rows(z).Item("codfilho") Then
                        .Item("ok") = True
                    End If
                Next
            End With
        Next
        ' Accepting the changes makes the grid start with no pending edits.
        DsAgenda.usuarios_acesso.AcceptChanges()
        Return True
    End Function
#End Region
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        ' Only checked users are sent, as one-column rows of codfilho.
        Dim tbenvio As New DataTable("envio")
        tbenvio.Columns.Add("codfilho", GetType(Integer))
        Dim z As Integer

        For z = 0 To DsAgenda.usuarios_acesso.Rows.Count - 1
            With DsAgenda.usuarios_acesso.Rows(z)
                If .Item("ok") = True Then
                    tbenvio.Rows.Add()
                    tbenvio.Rows(tbenvio.Rows.Count - 1).Item("codfilho") = .Item("codigo")
                End If
            End With
        Next
        tbenvio.AcceptChanges()

        ' ret becomes False only when the call throws, and that case shows the connection message.
        Dim ret As Boolean = True
        Dim mt As New DataTable
        If wc_tipoacesso = "D" Then


            Try
                exibir_aguardando()
                mt = webservicelocal.frmAgenda_liberaracesso(wc_wregcliente, stUsuario.codigo, tbenvio)
            Catch ex As Exception
                ret = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webSyteLio.ServiceSoapClient
                svc = criar_obj_web(0)
                mt = svc.frmAgenda_liberaracesso(wc_wregcliente, stUsuario.codigo, tbenvio)
            Catch ex As Exception
                ret = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If ret = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The reply's first row carries vf and mensagem. A False vf shows the server's message
            ' and keeps the form open so the user can try again.
            If mt.Rows(0).Item("vf") = False Then
                erro_comum(mt.Rows(0).Item("mensagem"))
            Else
                Me.Dispose()
                Exit Sub
            End If
        End If


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form without sending anything.
        Me.Dispose()
        Exit Sub
    End Sub
End Class
