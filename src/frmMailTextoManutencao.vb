''' <summary>
''' Edits one e-mail text record (type, subject, title, body, alignment) kept in frmMailTexto's
''' tbMailTexto table, with stMail.operacao choosing insert ("I") or change ("A"). On load the
''' fields are either blanked or filled from the row at wn_linhadev(frmMailTexto.GridView1). Saving
''' trims and validates the fields, checks that ¶ link markers pair up, sends the record to a web
''' service chosen by wc_tipoacesso, and then copies the values into the same table row. navLink
''' places a ¶text:link¶ block at the cursor from values that frmLink leaves in stMail.
''' </summary>
Public Class frmMailTextoManutencao
    Private Sub frmMailTextoManutencao_Load(sender As Object, e As EventArgs) Handles Me.Load
        MailtipoBindingSource.DataSource = frmMailTexto.tbMailTipo
        LookUpEdit1.Enabled = True
        optAlinhamento.Enabled = True

        If stMail.operacao = "I" Then
            ' An insert defaults the type to the first tbMailTipo row, so that table needs at
            ' least one row.
            LookUpEdit1.EditValue = frmMailTexto.tbMailTipo.Rows(0)("codigo")
            MemoEdit3.Text = ""
            MemoEdit2.Text = ""
            MemoEdit1.Text = ""
            optAlinhamento.EditValue = "E"
        Else
            With frmMailTexto.tbMailTexto.Rows(wn_linhadev(frmMailTexto.GridView1))
                LookUpEdit1.EditValue = .Item("cod_tipo")
                MemoEdit3.Text = .Item("titulo")
                MemoEdit2.Text = .Item("assunto")
                MemoEdit1.Text = troca_vbcr(.Item("texto"))
                ' Records of type code 1 keep their type and alignment locked, while subject,
                ' title and body stay editable.
                If .Item("cod_tipo") = 1 Then
                    LookUpEdit1.Enabled = False
                End If
                optAlinhamento.EditValue = .Item("alinhamento")
                If .Item("cod_tipo") = 1 Then
                    optAlinhamento.Enabled = False
                End If
            End With
        End If
    End Sub
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        Dim vg_codigo As Integer
        Dim vg_novalinha As Integer

        ' The trimmed values are written back into the controls, so both the service and the local
        ' row receive them without surrounding spaces.
        MemoEdit3.Text = Trim(MemoEdit3.Text)
        MemoEdit2.Text = Trim(MemoEdit2.Text)
        MemoEdit1.Text = Trim(MemoEdit1.Text)

        ' Checks run in the order subject, title, body, and only the first empty field gets a
        ' message and focus.
        If MemoEdit2.Text = "" Then
            mensagem("Atenção!", "Informe o Assunto para a mensagem de e-mail.")
            MemoEdit2.Focus()
            Exit Sub
        End If

        If MemoEdit3.Text = "" Then
            mensagem("Atenção!", "Informe o Título.")
            MemoEdit3.Focus()
            Exit Sub
        End If

        If MemoEdit1.Text = "" Then
            mensagem("Atenção!", "Informe o Texto.")
            MemoEdit1.Focus()
            Exit Sub
        End If

        If Not consistencia_link() Then
            Exit Sub
        End If

        If Not confirma("Salvar", "Pode salvar texto?", True) Then
            Exit Sub
        End If

        ' An insert sends code 0, and a change sends the selected row's existing codigo.
        vg_codigo = 0
        If stMail.operacao = "A" Then
            vg_codigo = frmMailTexto.tbMailTexto.Rows(wn_linhadev(frmMailTexto.GridView1))("codigo")
        End If

        Dim vf As Boolean = True
        Dim dt As New DataTable
        ' Access type "D" calls webservicelocal, and any other value calls the proxy returned by
        ' criar_obj_web(0). Both paths take the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = webservicelocal.frmMailTexto_salvar(wc_wregcliente,
                                                               vg_codigo,
                                                               LookUpEdit1.EditValue,
                                                               MemoEdit2.Text,
                                                               MemoEdit3.Text,
                                                               MemoEdit1.Text,
                                                               optAlinhamento.EditValue)

            Catch ex As Exception
                ' Any exception, including a failed connection, only clears vf, and the user then
                ' sees the generic server message below.
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webServiceProxy As New webSyteLio.ServiceSoapClient
                webServiceProxy = criar_obj_web(0)
                dt = webServiceProxy.frmMailTexto_salvar(wc_wregcliente,
                                                               vg_codigo,
                                                               LookUpEdit1.EditValue,
                                                               MemoEdit2.Text,
                                                               MemoEdit3.Text,
                                                               MemoEdit1.Text,
                                                               optAlinhamento.EditValue)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service answers with a table whose first row holds the vf success flag, an error
        ' mensagem, and on insert the new codigo.
        If dt.Rows(0)("vf") = False Then
            erro_comum(dt.Rows(0)("mensagem"))
            Exit Sub
        End If

        If stMail.operacao = "I" Then
            ' New rows are appended at the end, take the server's codigo and start active.
            frmMailTexto.tbMailTexto.Rows.Add()
            vg_novalinha = frmMailTexto.tbMailTexto.Rows.Count - 1
            frmMailTexto.tbMailTexto.Rows(vg_novalinha)("codigo") = dt.Rows(0)("codigo")
            frmMailTexto.tbMailTexto.Rows(vg_novalinha)("ativo") = True
        Else
            vg_novalinha = wn_linhadev(frmMailTexto.GridView1)
        End If

        With frmMailTexto.tbMailTexto.Rows(vg_novalinha)
            .Item("cod_tipo") = LookUpEdit1.EditValue
            .Item("titulo") = MemoEdit3.Text
            .Item("assunto") = MemoEdit2.Text
            .Item("texto") = MemoEdit1.Text
            .Item("alinhamento") = optAlinhamento.EditValue
        End With
        ' Accepting changes leaves the local row unmodified, so the table matches what the server
        ' saved.
        frmMailTexto.tbMailTexto.AcceptChanges()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Counts ¶ characters in the body and passes only an even count, zero included. For example,
    ''' "¶A:B¶" has 2 and passes, but a text with 3 markers shows the message and returns False.
    ''' </summary>
    Function consistencia_link() As Boolean
        Dim vg_i As Integer
        Dim vg_conta As Integer = 0

        For vg_i = 1 To Len(MemoEdit1.Text)
            If Mid(MemoEdit1.Text, vg_i, 1) = "¶" Then
                vg_conta = vg_conta + 1
            End If
        Next vg_i

        If vg_conta = 0 Then
            consistencia_link = True
            Exit Function
        End If

        If (vg_conta Mod 2) = 0 Then
            consistencia_link = True
            Exit Function
        End If

        mensagem("Atenção!", "Existem inconsistências nos links inseridos.")
        Return False

    End Function

    Private Sub navLink_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLink.LinkClicked
        Dim vg_posicao As Integer
        Dim vg_texto As String
        Dim vg_left As String
        Dim vg_right As String

        vg_posicao = MemoEdit1.SelectionStart
        ' A cursor at position 0 is rejected, so a link can never go before the first character.
        If vg_posicao = 0 Then
            mensagem("Atenção!", "Posicione o cursor no local onde deseja inserir o link.")
            Exit Sub
        End If

        ' The flag is cleared first so that closing frmLink without confirming leaves the text
        ' unchanged.
        stMail.confirma = False
        frmLink.ShowDialog()
        If Not stMail.confirma Then
            Exit Sub
        End If


        ' Text "Home" and link "L" produce "¶Home:L¶", a pair of markers that consistencia_link
        ' counts as 2.
        vg_texto = "¶" + stMail.linktexto + ":" + stMail.link + "¶"


        Try
            ' Mid is 1-based, so with the cursor at 4 the left part is characters 1–4 and the
            ' right part starts at character 5. A length past the end just returns the rest.
            vg_left = Mid(MemoEdit1.Text, 1, vg_posicao)
            vg_right = Mid(MemoEdit1.Text, vg_posicao + 1, Len(MemoEdit1.Text))
            MemoEdit1.Text = vg_left + vg_texto + vg_right
        Catch ex As Exception
            erro_comum(Err.Description)
            Exit Sub
        End Try

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes without saving or touching tbMailTexto.
        Me.Dispose()
    End Sub
End Class
