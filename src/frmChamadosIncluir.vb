''' <summary>
''' Opens a new ticket of type stChamado.cod_tipo (descricao_tipo shown), for the client or
''' supplier stChamado.cod_cliente when not 0, with the description the caller prepared in
''' stChamado.descricao. The ticket starts pending (status 1), for the chosen user and date.
''' On success stChamado.codigo holds its code and stChamado.confirma is True; opened from the
''' ticket list, the list is reloaded.
''' </summary>
Public Class frmChamadosIncluir

    ''' <summary>
    ''' Lookup sources filled by carrega_dataset: sub-types of stChamado.cod_tipo only, active users
    ''' only, and the closing types. Each is bound to its BindingSource once loaded.
    ''' </summary>
    Dim tbSubTipo As New DataTable
    Dim tbUsuarios As New DataTable
    Dim tbFecha As New DataTable

    Private Sub frmChamadosIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' When any lookup fails to load, the form disposes itself before showing anything and
        ' leaves stChamado untouched.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        lblTipo.Text = stChamado.descricao_tipo
        ' Defaults are the first sub-type when the type has any, the logged user as responsible
        ' and closing type 1.
        If tbSubTipo.Rows.Count > 0 Then LookUpEdit1.EditValue = tbSubTipo.Rows(0).Item("codigo")
        LookUpEdit2.EditValue = stUsuario.codigo
        LookUpEdit3.EditValue = 1
        ' The due date is today plus stUsuario.datachamado days, so 2 gives the day after tomorrow
        ' and 0 gives today.
        DateEdit1.DateTime = Today.AddDays(stUsuario.datachamado)
        RichTextBox1.Text = stChamado.descricao

    End Sub

    Function carrega_dataset() As Boolean

        Try
            exibir_aguardando()
            ' "D" calls the in-process webservicelocal; any other access type goes through the
            ' SOAP client from criar_obj_web(0) with the same arguments.
            If wc_tipoacesso = "D" Then
                tbSubTipo = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "ch_subtipo", "descricao", "cod_tipo", stChamado.cod_tipo)
                tbUsuarios = webservicelocal.carrega_cadastro_padrao_bit(wc_wregcliente, "usuarios", "nome", "ativo", True)
                tbFecha = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ch_fecha", "codigo", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbSubTipo = ws.carrega_cadastro_padrao_int(wc_wregcliente, "ch_subtipo", "descricao", "cod_tipo", stChamado.cod_tipo)
                tbUsuarios = ws.carrega_cadastro_padrao_bit(wc_wregcliente, "usuarios", "nome", "ativo", True)
                tbFecha = ws.carrega_cadastro_padrao(wc_wregcliente, "ch_fecha", "codigo", "")
            End If
            fechar_aguardando()

            ' Failure is reported here and returned as False, so the Load handler only has to
            ' dispose.
            If tb_Vazia(tbSubTipo) Or tb_Vazia(tbUsuarios) Or tb_Vazia(tbFecha) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ChsubtipoBindingSource.DataSource = tbSubTipo
            UsuariosBindingSource.DataSource = tbUsuarios
            ChfechaBindingSource.DataSource = tbFecha
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed on the error path too, before the message is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming first makes a text of only spaces count as empty, and the trimmed text is what
        ' gets sent.
        RichTextBox1.Text = Trim(RichTextBox1.Text)
        If RichTextBox1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do chamado.")
            Exit Sub
        End If
        If IsNothing(LookUpEdit2.EditValue) OrElse IsDBNull(LookUpEdit2.EditValue) Then
            mensagem("Atenção!", "Informe o usuário responsável.")
            Exit Sub
        End If
        If IsNothing(LookUpEdit3.EditValue) OrElse IsDBNull(LookUpEdit3.EditValue) Then
            mensagem("Atenção!", "Informe o tipo de fechamento.")
            Exit Sub
        End If
        If Not IsDate(DateEdit1.EditValue) Then
            mensagem("Atenção!", "Informe a data para resolver o chamado.")
            Exit Sub
        End If
        ' Only the date part is compared, so today is accepted and any earlier day is refused.
        If DateEdit1.DateTime.Date < Today Then
            mensagem("Atenção!", "A data para resolver não pode ser anterior a hoje.")
            Exit Sub
        End If

        ' With tipoletra 1 the description is stored in upper case, and the box shows it that way
        ' too.
        If stChamado.tipoletra = 1 Then
            RichTextBox1.Text = UCase(RichTextBox1.Text)
        End If

        ' The sub-type is optional; with nothing chosen the server receives 0.
        Dim wn_subtipo As Integer = 0
        If Not IsNothing(LookUpEdit1.EditValue) AndAlso Not IsDBNull(LookUpEdit1.EditValue) Then wn_subtipo = LookUpEdit1.EditValue

        Dim tb As New DataTable
        Dim wl_ok As Boolean = True
        ' wl_ok separates a failed call, where no table came back, from a refusal by the server,
        ' which arrives as a row whose vf is False with the reason in mensagem.
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = webservicelocal.frmChamado_Incluir(wc_wregcliente, stUsuario.codigo, stChamado.cod_tipo, wn_subtipo, LookUpEdit3.EditValue, DateEdit1.DateTime.Date, LookUpEdit2.EditValue, RichTextBox1.Text, stChamado.cod_cliente, 1)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmChamado_Incluir(wc_wregcliente, stUsuario.codigo, stChamado.cod_tipo, wn_subtipo, LookUpEdit3.EditValue, DateEdit1.DateTime.Date, LookUpEdit2.EditValue, RichTextBox1.Text, stChamado.cod_cliente, 1)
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
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The new ticket's code comes from the server's reply.
        stChamado.codigo = tb.Rows(0)("codigo")
        stChamado.confirma = True

        ' The ticket list is reloaded only when this form was opened from it; any other caller
        ' gets the new ticket only through stChamado.
        If stChamado.nomeform = "frmChamados" Then
            frmChamados.carrega_dataset(False)
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Cancel disposes without touching stChamado, so confirma keeps the value it had before the
    ''' form opened.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
