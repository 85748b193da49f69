''' <summary>
''' Lets the user pick whose agenda to view from the users released to them. On load,
''' carrega_usuario fills tbusuario from webservicelocal when wc_tipoacesso is "D", or from a web
''' service client otherwise, and binds it to the grid. The form disposes itself if loading fails or
''' no rows come back. Choosing a row copies its codigo, nome and agenda_visual into stAgenda and
''' sets confirma.
''' </summary>
Public Class frmAgendaSelecionaUsuario


    Private tbusuario As DataTable = New DataTable()

    Private Sub frmAgendaSelecionaUsuario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_usuario() = False Then
            Me.Dispose()

        Else
            ' Loading succeeded but returned no users, so warn and close instead of showing an
            ' empty list.
            If tbusuario.Rows.Count = 0 Then
                Call Rotinas.mensagem("Atenção!", "Não existe usuário liberado para ver agenda.")
                Me.Dispose()
            End If

        End If

    End Sub

    Public Function carrega_usuario() As Boolean
        tbusuario.Rows.Clear()
        Try

            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbusuario = webservicelocal.frmAgenda_carregar_usuario_liberados(wc_wregcliente, stUsuario.codigo)
            Else
                Dim ws As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient()
                ws = Rotinas.criar_obj_web(0)
                tbusuario = ws.frmAgenda_carregar_usuario_liberados(wc_wregcliente, stUsuario.codigo)
            End If

            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbusuario) = True Then
                Call Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            UsuariosselecionarBindingSource.DataSource = tbusuario

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so a failed service call does not leave it
            ' on screen.
            Rotinas.fechar_aguardando()
            Call Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' Without a valid selected row the form stays open.
        If Not Rotinas.linha_valida(GridView1) Then Return

        ' Picking the user already in stAgenda closes the form without setting confirma or
        ' changing any field.
        If stAgenda.codigousuario <> tbusuario.Rows(wn_linhadev(GridView1))("codigo") Then

            stAgenda.confirma = True
            stAgenda.codigousuario = tbusuario.Rows(wn_linhadev(GridView1))("codigo")
            stAgenda.nomeusuario = tbusuario.Rows(wn_linhadev(GridView1))("nome")
            stAgenda.visual = tbusuario.Rows(wn_linhadev(GridView1))("agenda_visual")
        End If


        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
