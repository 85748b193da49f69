' Lists the questionnaire headers of "perfil_qcabec" in a grid and lets the user either pick one
' or maintain the list, depending on stPerfil.nomeform. Data is loaded and deleted through
' webservicelocal when wc_tipoacesso is "D", and through a SOAP client otherwise. The handlers
' pass the selected row's "chave" and "descricao" to other forms through the shared stPerfil and
' stVar fields. tbPerfil is the grid's data source, so wn_linhadev indexes rows of it directly.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar

Public Class frmQuestionarioPerfil
    ''' <summary>
    ''' Bound to GridControl1; carrega_dataset replaces this instance and rebinds the grid.
    ''' </summary>
    Public tbPerfil As New DataTable

    Private Sub frmQuestionarioPerfil_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' If loading fails, the form disposes itself before any link visibility is set.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub

        ' "frmAuto" shows only the selection link and "frmInicial" shows only the maintenance
        ' links; any other value leaves the designer visibility unchanged.
        Select Case stPerfil.nomeform
            Case "frmAuto"
                Me.navIncluir.Visible = False
                Me.navAlterar.Visible = False
                Me.navExcluir.Visible = False
                Me.navPerguntas.Visible = False
                Me.navSelecionar.Visible = True

            Case "frmInicial"
                Me.navIncluir.Visible = True
                Me.navAlterar.Visible = True
                Me.navExcluir.Visible = True
                Me.navPerguntas.Visible = True
                Me.navSelecionar.Visible = False
        End Select
    End Sub

    Function carrega_dataset() As Boolean
        Me.tbPerfil.Rows.Clear()

        Try
            Call exibir_aguardando()

            ' Both paths ask for the same table with "descricao" and an empty last argument; only
            ' the transport differs.
            If wc_tipoacesso = "D" Then
                Me.tbPerfil = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "perfil_qcabec", "descricao", "")
            Else
                Dim meuproxy As New webSyteLio.ServiceSoapClient
                meuproxy = criar_obj_web(0)
                Me.tbPerfil = meuproxy.carrega_cadastro_padrao(wc_wregcliente, "perfil_qcabec", "descricao", "")
            End If

            fechar_aguardando()
            ' An empty result counts as failure, so Load closes the form.
            If tb_Vazia(Me.tbPerfil) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.GridControl1.DataSource = Me.tbPerfil

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub
        ' The chosen key and confirma = True are stored before disposing, so stPerfil carries the
        ' result after the form is gone.
        stPerfil.qcabec = Me.tbPerfil.Rows(wn_linhadev(Me.GridView1))("chave")
        stPerfil.confirma = True
        Me.Dispose()
        Exit Sub
    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 and an empty description go to the maintenance dialog, where Alterar passes the
        ' selected row's values; the grid is not reloaded afterwards.
        stVar.codigo = 0
        stVar.descricao = ""
        frmQuestionarioPerfilManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub
        stVar.codigo = Me.tbPerfil.Rows(wn_linhadev(Me.GridView1))("chave")
        stVar.descricao = Me.tbPerfil.Rows(wn_linhadev(Me.GridView1))("descricao")
        frmQuestionarioPerfilManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub

        stVar.codigo = Me.tbPerfil.Rows(wn_linhadev(Me.GridView1))("chave")
        stVar.descricao = Me.tbPerfil.Rows(wn_linhadev(Me.GridView1))("descricao")

        ' The record with key 1 is refused before the confirmation prompt or any server call.
        If stVar.codigo = 1 Then
            mensagem("Atenção!", "Questionário: " & stVar.descricao & " não pode ser excluído.")
            Exit Sub
        End If

        If Not confirma("Excluir", "Confirma exclusão do questionário: " & stVar.descricao & " ?", True) Then
            Exit Sub
        End If

        ' Cleared by an exception on either path; the waiting indicator is closed in Finally in
        ' both cases.
        Dim wvf As Boolean = True

        Dim tbRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tbRetorno = webservicelocal.frmQuestionario_Excluir(wc_wregcliente, stVar.codigo)
            Catch ex As Exception
                wvf = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim meuproxy As New webSyteLio.ServiceSoapClient
                meuproxy = criar_obj_web(0)
                tbRetorno = meuproxy.frmQuestionario_Excluir(wc_wregcliente, stVar.codigo)
            Catch ex As Exception
                wvf = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If Not wvf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server's reply is read from its first row: "vf" False shows "mensagem" and leaves
        ' the row in place.
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' AcceptChanges removes the deleted row from the table outright instead of keeping it in
        ' the Deleted state.
        Me.tbPerfil.Rows(wn_linhadev(Me.GridView1)).Delete()
        Me.tbPerfil.AcceptChanges()
    End Sub

    Private Sub navPerguntas_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navPerguntas.LinkClicked
        If Not linha_valida(Me.GridView1) Then Exit Sub

        ' Passes the same key and description as Alterar, but to the questions form.
        stVar.codigo = Me.tbPerfil.Rows(wn_linhadev(Me.GridView1))("chave")
        stVar.descricao = Me.tbPerfil.Rows(wn_linhadev(Me.GridView1))("descricao")

        frmQuestionarioPerguntas.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
