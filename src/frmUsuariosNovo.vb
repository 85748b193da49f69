' Creates a new user record or edits the selected one, depending on the global wc_operacao ("I"
' means insert). Load fills the controls either with defaults or from the selected row of
' frmUsuarios.tbusuario. cmdConfirma_Click validates the input and sets the two fields below, then
' calls gravar_i or gravar_u. These send the data either to webservicelocal or to a SOAP client,
' depending on wc_tipoacesso, and mirror the server's accepted result into frmUsuarios.tbusuario.
' The form closes only after a successful save.
Imports DevExpress.XtraEditors.Repository

Public Class frmUsuariosNovo
    ''' <summary>
    ''' Set by cmdConfirma_Click just before it calls gravar_i or gravar_u, which both read them;
    ''' calling either save function without that click sends whatever values were left here.
    ''' </summary>
    Dim wl_chcliente, wl_choutros As Boolean
    Private Sub frmUsuariosNovo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If wc_operacao = "I" Then
            fraTopo.Enabled = True
            fraComissao.Enabled = True
            fraRateio.Enabled = True
        Else
            ' In edit mode the row is the one at the index wn_linhadev gives for
            ' frmUsuarios.GridView1; rows with adm = "S" lock the three frames so those settings
            ' cannot be changed for that account.
            If frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1)).Item("adm") = "S" Then
                fraTopo.Enabled = False
                fraComissao.Enabled = False
                fraRateio.Enabled = False
            Else
                fraTopo.Enabled = True
                fraComissao.Enabled = True
                fraRateio.Enabled = True
            End If
        End If
        ' The lookups get their data sources before any EditValue below is assigned.
        ProdutoresBindingSource.DataSource = frmUsuarios.tbProdutores
        UsuariotipoBindingSource.DataSource = frmUsuarios.tbusuario_tipo
        If wc_operacao = "I" Then
            txtNome.Text = ""
            LookUpEdit1.EditValue = frmUsuarios.tbusuario_tipo.Rows(0).Item("codigo")
            LookUpEdit2.EditValue = frmUsuarios.tbProdutores.Rows(0).Item("codprod")
            CheckEdit1.Checked = True
            chkRateio.Checked = True
            CheckEdit2.Checked = False
            chkChamadoCliente.Checked = False
            chkOutrosChamados.Checked = False
            chkWebComissao.Checked = False
            chkhorariorestrito.Checked = False
            ' "00:00" matches the default that gravar_i and gravar_u send when the
            ' restricted-hours option is off.
            timeInicio.EditValue = "00:00"
            timeFim.EditValue = "00:00"

        Else
            With frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1))
                txtNome.Text = .Item("nome")
                LookUpEdit1.EditValue = .Item("cod_tipo")
                LookUpEdit2.EditValue = .Item("cod_produtor")

                CheckEdit1.Checked = .Item("vercomissao")
                chkRateio.Checked = .Item("verrateio")
                CheckEdit2.Checked = .Item("confirma_duplica")
                chkChamadoCliente.Checked = .Item("verchamandoscliente")
                chkOutrosChamados.Checked = .Item("veroutroschamandos")
                chkWebComissao.Checked = .Item("WebComissao")
                chkhorariorestrito.Checked = .Item("horariorestrito")
                ' Stored times are converted back to editor values through retorna_hora_timespam.
                timeInicio.EditValue = retorna_hora_timespam(.Item("horaincial"))
                timeFim.EditValue = retorna_hora_timespam(.Item("horafinal"))
            End With


        End If
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes the form without saving anything.
        Me.Dispose()
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The name is trimmed first, so a name of only spaces counts as empty and the length check
        ' sees the trimmed text: "  ab " becomes "ab", length 2, and is rejected.
        txtNome.Text = Trim(txtNome.Text)
        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do usuário.")
            txtNome.Focus()
            Exit Sub
        End If

        If Len(txtNome.Text) < 3 Then
            mensagem("Atenção!", "Nome do usuário deve ter pelo menos 3 caracteres.")
            txtNome.Focus()
            Exit Sub
        End If
        If chkhorariorestrito.Checked Then
            ' AndAlso keeps insert mode from reading a selected row; new users are always stored
            ' with adm "N" in gravar_i.
            If wc_operacao <> "I" AndAlso frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1)).Item("adm") = "S" Then
                mensagem("Atenção!", "Horário de utilização não pode ser restrito para o usuário ADMINISTRADOR.")
                Exit Sub
            End If
            ' Start must be strictly earlier than end, so 08:00–08:00 is rejected, and so is a
            ' range that wraps past midnight such as 22:00–06:00.
            If timeInicio.Time >= timeFim.Time Then
                mensagem("Atenção!", "Horário de utilização do sistema inválido.")
                Exit Sub
            End If
        End If
        ' Type code 1 forces both flags True whatever the checkboxes show; any other type takes
        ' the checkbox states.
        If LookUpEdit1.EditValue = 1 Then
            wl_chcliente = True
            wl_choutros = True
        Else
            wl_chcliente = chkChamadoCliente.Checked
            wl_choutros = chkOutrosChamados.Checked
        End If
        If wc_operacao = "I" Then
            ' The form closes only when the save returns True; on any failure it stays open with
            ' the user's input intact.
            If gravar_i() Then Me.Dispose()
        Else
            Dim pn_cod_produtor As Integer
            If IsDBNull(LookUpEdit2.EditValue) Then pn_cod_produtor = -1 Else pn_cod_produtor = LookUpEdit2.EditValue

            If gravar_u() Then Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Sends a new user to the server and, when the first row of the returned table reports
    ''' success, appends the matching row to frmUsuarios.tbusuario. Returns False on a connection
    ''' error or a server refusal, leaving the local table untouched.
    ''' </summary>
    Public Function gravar_i() As Boolean

        txtNome.Text = Trim(txtNome.Text)
        Dim pn_cod_produtor As Integer = 0
        ' A producer code is sent only for type 3; any other type sends 0. The local row, however,
        ' stores LookUpEdit2.EditValue as it is.
        If LookUpEdit1.EditValue = 3 Then
            pn_cod_produtor = LookUpEdit2.EditValue
        End If
        Dim wc_horainicio As String = "00:00"
        Dim wc_horafinal As String = "00:00"
        ' Times are taken from the editors only when restriction is on; otherwise both stay
        ' "00:00".
        If chkhorariorestrito.Checked Then
            wc_horainicio = retorna_hora(timeInicio.Time)
            wc_horafinal = retorna_hora(timeFim.Time)
        End If
        Dim wl_vf As Boolean = True
        Dim wdtb As New DataTable
        Dim ws_senha As String
        ' With wc_tipoacesso "D" the call goes through webservicelocal; otherwise a client is
        ' obtained from criar_obj_web(0). Both branches pass the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wdtb = webservicelocal.frmUsuarioNovo_Gravar_I(wc_wregcliente, txtNome.Text, LookUpEdit1.EditValue, pn_cod_produtor,
                                                               CheckEdit1.Checked, CheckEdit2.Checked, wl_chcliente, wl_choutros,
                                                               chkRateio.Checked, chkWebComissao.Checked,
                                                               chkhorariorestrito.Checked, wc_horainicio, wc_horafinal)
            Catch ex As Exception
                ' Any exception during the call is reduced to wl_vf = False and reported below as
                ' a connection failure. Finally closes the waiting indicator in both outcomes.
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wdtb = ws.frmUsuarioNovo_Gravar_I(wc_wregcliente, txtNome.Text, LookUpEdit1.EditValue, pn_cod_produtor,
                                                               CheckEdit1.Checked, CheckEdit2.Checked, wl_chcliente, wl_choutros,
                                                               chkRateio.Checked, chkWebComissao.Checked,
                                                               chkhorariorestrito.Checked, wc_horainicio, wc_horafinal)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If wl_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The server answers with a table whose first row holds a "vf" success flag and a
        ' "mensagem" text that erro_comum shows on refusal.
        If wdtb.Rows(0).Item("vf") = False Then
            erro_comum(wdtb.Rows(0).Item("mensagem"))
            Return False
        End If

        ' The stored password is the fixed initial password "123", encrypted by Senhas.criptografa
        ' with the server-assigned code formatted by strzeron to width 4. This is why the code
        ' must come from the server's reply.
        ws_senha = Senhas.criptografa("123", strzeron(wdtb.Rows(0).Item("codigo"), 4))

        ' Set only after the server has accepted the insert.
        wl_confirma = True

        ' The new row is appended at the end and filled in. AcceptChanges then marks it unchanged,
        ' so the table does not keep it as a pending addition.
        frmUsuarios.tbusuario.Rows.Add()
        With frmUsuarios.tbusuario.Rows(frmUsuarios.tbusuario.Rows.Count - 1)
            .Item("codigo") = wdtb.Rows(0).Item("codigo")
            .Item("nome") = txtNome.Text
            .Item("cod_tipo") = LookUpEdit1.EditValue
            .Item("cod_produtor") = LookUpEdit2.EditValue
            .Item("senha") = ws_senha
            .Item("adm") = "N"
            .Item("ativo") = True
            .Item("vercomissao") = CheckEdit1.Checked
            .Item("verrateio") = chkRateio.Checked
            .Item("confirma_duplica") = CheckEdit2.Checked
            .Item("verchamandoscliente") = wl_chcliente
            .Item("veroutroschamandos") = wl_choutros
            .Item("webcomissao") = chkWebComissao.Checked
            .Item("horariorestrito") = chkhorariorestrito.Checked
            .Item("horaincial") = wc_horainicio
            .Item("horafinal") = wc_horafinal
        End With
        frmUsuarios.tbusuario.AcceptChanges()

        mensagem("Atenção!", "Usuário " & txtNome.Text & " cadastrado com a senha inicial 123. Orientar o usuário para que a senha seja alterada.")
        Return True
    End Function
    ''' <summary>
    ''' Asks for confirmation first; declining returns False, so cmdConfirma_Click leaves the form
    ''' open. Otherwise it follows the same call and result handling as gravar_i, but sends the
    ''' selected user's code and updates that row in place.
    ''' </summary>
    Public Function gravar_u() As Boolean

        If Not confirma("Alterar Usuário", "Confirma alterações do usuário ?", True) Then Return False
        txtNome.Text = Trim(txtNome.Text)
        Dim pn_cod_produtor As Integer = 0
        If LookUpEdit1.EditValue = 3 Then
            pn_cod_produtor = LookUpEdit2.EditValue
        End If
        Dim wc_horainicio As String = "00:00"
        Dim wc_horafinal As String = "00:00"
        If chkhorariorestrito.Checked Then
            wc_horainicio = retorna_hora(timeInicio.Time)
            wc_horafinal = retorna_hora(timeFim.Time)
        End If
        ' The selected row's "codigo" identifies which user the server updates.
        Dim wn_codusuario As Integer = frmUsuarios.tbusuario.Rows(wn_linhadev(frmUsuarios.GridView1)).Item("codigo")
        Dim wl_vf As Boolean = True
        Dim wdtb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wdtb = webservicelocal.frmUsuarioNovo_Gravar_U(wc_wregcliente, txtNome.Text, LookUpEdit1.EditValue,
                                                               pn_cod_produtor, wn_codusuario,
                                                               CheckEdit1.Checked, CheckEdit2.Checked, wl_chcliente, wl_choutros,
                                                               chkRateio.Checked, chkWebComissao.Checked,
                                                               chkhorariorestrito.Checked, wc_horainicio, wc_horafinal)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wdtb = ws.frmUsuarioNovo_Gravar_U(wc_wregcliente, txtNome.Text, LookUpEdit1.EditValue, pn_cod_produtor,
                                                               wn_codusuario,
                                                               CheckEdit1.Checked, CheckEdit2.Checked, wl_chcliente, wl_choutros,
                                                               chkRateio.Checked, chkWebComissao.Checked,
                                                               chkhorariorestrito.Checked, wc_horainicio, wc_horafinal)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If wl_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' On refusal the local row keeps its old values because the update below is skipped.
        If wdtb.Rows(0).Item("vf") = False Then
            erro_comum(wdtb.Rows(0).Item("mensagem"))
            Return False
        End If


        wl_confirma = True


        ' Uses the grid's current selection again, so the row changed here is whichever one is
        ' selected at save time.
        Dim wn_linha As Integer = wn_linhadev(frmUsuarios.GridView1)
        With frmUsuarios.tbusuario.Rows(wn_linha)
            .Item("nome") = txtNome.Text
            .Item("cod_tipo") = LookUpEdit1.EditValue
            .Item("cod_produtor") = LookUpEdit2.EditValue
            .Item("vercomissao") = CheckEdit1.Checked
            .Item("verrateio") = chkRateio.Checked
            .Item("confirma_duplica") = CheckEdit2.Checked
            .Item("verchamandoscliente") = wl_chcliente
            .Item("veroutroschamandos") = wl_choutros
            .Item("webcomissao") = chkWebComissao.Checked
            .Item("horariorestrito") = chkhorariorestrito.Checked
            .Item("horaincial") = wc_horainicio
            .Item("horafinal") = wc_horafinal
        End With
        ' Commits the edited values so the row is not left marked as modified.
        frmUsuarios.tbusuario.AcceptChanges()

        Return True

    End Function

    ''' <summary>
    ''' Reads the type code from tbusuario_tipo at the lookup's selected index. Only type 3 enables
    ''' the producer lookup and resets it to the first producer; every other type clears it to
    ''' DBNull and disables it.
    ''' </summary>
    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        If frmUsuarios.tbusuario_tipo.Rows(LookUpEdit1.ItemIndex).Item("codigo") <> 3 Then
            LookUpEdit2.EditValue = DBNull.Value
            LookUpEdit2.Enabled = False
        Else
            LookUpEdit2.EditValue = frmUsuarios.tbProdutores.Rows(0).Item("codprod")
            LookUpEdit2.Enabled = True
        End If

    End Sub
End Class
