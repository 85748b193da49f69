''' <summary>
''' A follow-up entry (movement) of the ticket stChamado.codigo, the ticket focused in
''' frmChamados. It may pass the ticket to another user and date, change its sub-type, close it
''' (status 2) and replace the ticket's description with its own. The server records the
''' ticket's previous user and date in the movement, so deleting the last movement restores them.
''' </summary>
Public Class frmChamadosMovimentoManutencao

    ''' <summary>
    ''' The ticket's responsible user and due date as they were when the form opened. Both go to the
    ''' server as the "before" values of the movement.
    ''' </summary>
    Dim wn_usuarioantes As Integer
    Dim wd_dtantes As Date

    Private Sub frmChamadosMovimentoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        UsuariosBindingSource.DataSource = frmChamados.tbUsuarios
        ChsubtipoBindingSource.DataSource = frmChamadosMovimento.tbSubTipo

        ' wn_linhadev turns the focused grid row into a row index of tbChamados. So this form must
        ' open while frmChamados has the ticket focused, and the same row is updated on confirm.
        With frmChamados.tbChamados.Rows(wn_linhadev(frmChamados.GridView1))
            wn_usuarioantes = .Item("cod_usuarioresolve")
            wd_dtantes = .Item("dtresolve")
            LookUpEdit1.EditValue = .Item("cod_usuarioresolve")
            LookUpEdit2.EditValue = .Item("cod_subtipo")
            DateEdit1.DateTime = .Item("dtresolve")
        End With

        ' Closing and replacing the description both start unchecked, and the movement text starts
        ' empty.
        chkFechar.Checked = False
        chkDescricao.Checked = False
        RichTextBox1.Text = ""

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        RichTextBox1.Text = Trim(RichTextBox1.Text)
        If RichTextBox1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do movimento.")
            Exit Sub
        End If
        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then
            mensagem("Atenção!", "Informe o usuário responsável.")
            Exit Sub
        End If
        ' Unlike ticket creation, a past due date is allowed here.
        If Not IsDate(DateEdit1.EditValue) Then
            mensagem("Atenção!", "Informe a data para resolver o chamado.")
            Exit Sub
        End If

        If stChamado.tipoletra = 1 Then
            RichTextBox1.Text = UCase(RichTextBox1.Text)
        End If

        Dim wn_subtipo As Integer = 0
        If Not IsNothing(LookUpEdit2.EditValue) AndAlso Not IsDBNull(LookUpEdit2.EditValue) Then wn_subtipo = LookUpEdit2.EditValue
        ' The responsible user was required above, so this conversion always has a value.
        Dim wn_usuarioatual As Integer = LookUpEdit1.EditValue
        Dim wd_dtatual As Date = data12(DateEdit1.DateTime)
        ' Status is 2 only when the box is checked. Otherwise 1 is sent and also written to the
        ' list row, even for a ticket that was closed.
        Dim wn_status As Integer = IIf(chkFechar.Checked, 2, 1)

        Dim tb As New DataTable
        Dim wl_ok As Boolean = True
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = webservicelocal.frmChamadoMovimento_Incluir(wc_wregcliente, stChamado.codigo, RichTextBox1.Text, stUsuario.codigo, wn_usuarioatual, wn_usuarioantes, wd_dtatual, wd_dtantes, wn_status, chkDescricao.Checked, wn_subtipo)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmChamadoMovimento_Incluir(wc_wregcliente, stChamado.codigo, RichTextBox1.Text, stUsuario.codigo, wn_usuarioatual, wn_usuarioantes, wd_dtatual, wd_dtantes, wn_status, chkDescricao.Checked, wn_subtipo)
            End If
        Catch ex As Exception
            wl_ok = False
        Finally
            fechar_aguardando()
        End Try

        If wl_ok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' A server refusal comes back as vf False with its reason in mensagem, and nothing local
        ' is changed then.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The movement grid gets the new row locally instead of being reloaded, with the time
        ' taken from the clock now as hours:minutes. AcceptChanges keeps the row from counting as
        ' a pending edit.
        With frmChamadosMovimento.tbMovimento
            .Rows.Add()
            With .Rows(.Rows.Count - 1)
                .Item("codigo") = tb.Rows(0)("codigo")
                .Item("cod_chamado") = stChamado.codigo
                .Item("dtmovimento") = Today
                .Item("hrmovimento") = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
                .Item("descricao") = RichTextBox1.Text
                .Item("cod_usuario") = stUsuario.codigo
                .Item("cod_usuarioatual") = wn_usuarioatual
                .Item("cod_usuarioantes") = wn_usuarioantes
                .Item("dtatual") = wd_dtatual
                .Item("dtantes") = wd_dtantes
            End With
            .AcceptChanges()
        End With

        ' The ticket row in the list is brought in line with what was saved, including the
        ' looked-up descriptions of sub-type and status.
        With frmChamados.tbChamados.Rows(wn_linhadev(frmChamados.GridView1))
            .Item("dtresolve") = wd_dtatual
            .Item("cod_usuarioresolve") = wn_usuarioatual
            .Item("cod_subtipo") = wn_subtipo
            .Item("subtipo_descricao") = find_dataset(frmChamadosMovimento.tbSubTipo, "codigo", "descricao", wn_subtipo)
            .Item("cod_status") = wn_status
            .Item("status_descricao") = find_dataset(frmChamados.tbStatus, "codigo", "descricao", wn_status)
            ' The list keeps at most the first 1000 characters of the new description.
            If chkDescricao.Checked Then .Item("descricao") = Mid(RichTextBox1.Text, 1, 1000)
            ' Priority for the list: closed 4, due today 2, overdue 1, later 3. For example, an
            ' open ticket moved to tomorrow gets 3, and one left at yesterday gets 1.
            If wn_status = 2 Then
                .Item("prioridade") = 4
            ElseIf wd_dtatual = Today Then
                .Item("prioridade") = 2
            ElseIf wd_dtatual < Today Then
                .Item("prioridade") = 1
            Else
                .Item("prioridade") = 3
            End If
        End With
        frmChamados.tbChamados.AcceptChanges()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Cancel sends nothing and leaves both lists as they were.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
