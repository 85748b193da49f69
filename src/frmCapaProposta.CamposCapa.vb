' Handles the field events of the proposal cover form: choosing an endorsement type code, setting
' a checkbox from typed values, filling the end date, opening an item editor on a grid
' double-click, sizing the notes font, changing the registration date through a web service, and
' switching between generated and typed descriptions. The handlers share the dsCapa dataset, whose
' SegProposta table is always read at row 0. Several handlers return early while wl_primeira is
' set. Item editing passes state through stItem, which is reset before the editor opens; its
' confirma value then decides whether acerto_alteracao_item runs.
Partial Public Class frmCapaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Tries three searches of tipoendosso in turn. First it looks for a trimmed description equal
    ''' to SUBSTITUIÇÃO DE ITEM, then for a description starting with SUBSTITUI, then for the first
    ''' row whose cancela flag is false. It returns that row's codigo, or 0 when the table is empty
    ''' or nothing matches.
    ''' </summary>
    Public Function retorna_codigo_endosso() As Integer
        retorna_codigo_endosso = 0

        For I = 0 To dsCapa.Tables("tipoendosso").Rows.Count - 1
            If Trim(dsCapa.Tables("tipoendosso").Rows(I)("descricao")) = "SUBSTITUIÇÃO DE ITEM" Then
                retorna_codigo_endosso = dsCapa.Tables("tipoendosso").Rows(I)("codigo")
                Exit For
            End If
        Next

        ' A matching row whose codigo is 0 counts as no match here, so the next, looser search
        ' still runs.
        If retorna_codigo_endosso <> 0 Then Exit Function

        For I = 0 To dsCapa.Tables("tipoendosso").Rows.Count - 1
            ' Mid is 1-based, so this compares the first nine characters; for example, SUBSTITUIR
            ' VEÍCULO would match.
            If Mid(dsCapa.Tables("tipoendosso").Rows(I)("descricao"), 1, 9) = "SUBSTITUI" Then
                retorna_codigo_endosso = dsCapa.Tables("tipoendosso").Rows(I)("codigo")
                Exit For
            End If
        Next


        If retorna_codigo_endosso <> 0 Then Exit Function

        For I = 0 To dsCapa.Tables("tipoendosso").Rows.Count - 1
            ' cancela is read as a Boolean, and the first non-cancelling type is the last
            ' fallback.
            If Not dsCapa.Tables("tipoendosso").Rows(I)("cancela") Then
                retorna_codigo_endosso = dsCapa.Tables("tipoendosso").Rows(I)("codigo")
                Exit For
            End If
        Next
        If retorna_codigo_endosso <> 0 Then Exit Function
        Exit Function

    End Function

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        If wl_primeira Then Exit Sub
        ' The check follows this field only when LookUpEdit1 is 1 or 2. TextEdit5 covers 3 and 4,
        ' so whichever of the two fields was edited last sets the box.
        Me.CheckEdit2.Checked = (TextEdit2.Text <> "" And (LookUpEdit1.EditValue = 1 Or LookUpEdit1.EditValue = 2))

    End Sub

    Private Sub TextEdit5_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit5.EditValueChanged
        If wl_primeira Then Exit Sub
        Me.CheckEdit2.Checked = (TextEdit5.Text <> "" And (LookUpEdit1.EditValue = 3 Or LookUpEdit1.EditValue = 4))

    End Sub

    Private Sub DateEdit1_LostFocus(sender As Object, e As EventArgs) Handles DateEdit1.LostFocus
        ' For types 1 and 2, leaving the start date sets the end date one year later. For example,
        ' 15/03 of one year gives 15/03 of the next, and AddYears turns 29 February into 28
        ' February.
        If (LookUpEdit1.EditValue = 1 Or LookUpEdit1.EditValue = 2) Then
            If IsDate(Me.DateEdit1.DateTime) Then

                Dim wd_fim As Date
                wd_fim = Me.DateEdit1.DateTime.AddYears(1)

                Me.DateEdit2.DateTime = wd_fim
            End If
        End If

    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' When the proposal settings ask for it, the final-term frame stays visible whatever
        ' CheckEdit1 says.
        If stProposta.exibirfinalvigencia Then
            fraFinalVigencia.Visible = True
        Else
            fraFinalVigencia.Visible = CheckEdit1.Checked
        End If

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        ' Pushes pending edits into the SegProposta row before its key is read.
        SegpropostaBindingSource.EndEdit()

        If Not linha_valida(GridView1) Then Exit Sub

        ' wn_linhadev maps the focused grid row to its SegItem row, and that row's key tells the
        ' item editor which item to load.
        stItem.chaveitem = dsCapa.Tables("SegItem").Rows(wn_linhadev(GridView1))("chave")

        ' confirma starts false, so only an editor that sets it leads to the update below.
        ' Operacao A marks an edit of an existing item.
        stItem.confirma = False
        stItem.operacao = "A"

        stProposta.chave = dsCapa.Tables("SegProposta").Rows(0)("chave")
        stProposta.cod_seguradora = find_dataset_int(dsCapa.Tables("seguradora_produto"), "codigo", "cod_seguradora", cmbSeguradoraProduto.EditValue)

        ' The branch's codigo_tipo picks the editor. A value outside 1 to 8 opens nothing, and
        ' confirma then stays false.
        Select Case dsCapa.Tables("Ramo").Rows(0)("codigo_tipo")
            Case Is = 1
                Call abrir_form(frmAuto, True)

            Case Is = 2
                Call abrir_form(frmLocalRisco, True)

            Case Is = 3
                Call abrir_form(frmREDescricao, True)

            Case Is = 4
                Call abrir_form(frmPessoas, True)

            Case Is = 5
                abrir_form(frmAluguel, True)

            Case Is = 6
                abrir_form(frmViagem, True)

            Case Is = 7
                abrir_form(frmConsorcio, True)

            Case Is = 8
                abrir_form(frmPrevidencia, True)

        End Select

        If stItem.confirma Then
            Call acerto_alteracao_item(True, "A")
        End If

    End Sub

    Private Sub GroupControl15_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl15.CustomButtonClick
        dsCapa.Tables("SegProposta").Rows(0)("obs") = caracteres_validos_obs(RichTextBox1.Text)
    End Sub

    Private Sub cmdFonteMais_Click(sender As Object, e As EventArgs) Handles cmdFonteMais.Click
        ' Each click moves the size by one point, and the size is kept between 8 and 22.
        If wn_font < 22 Then wn_font = wn_font + 1

        RichTextBox1.Font = New Font("Tahoma", wn_font)

    End Sub

    Private Sub cmdFonteMenos_Click(sender As Object, e As EventArgs) Handles cmdFonteMenos.Click
        If wn_font > 8 Then wn_font = wn_font - 1

        RichTextBox1.Font = New Font("Tahoma", wn_font)

    End Sub

    Private Sub GroupControl18_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl18.CustomButtonClick
        ' Only allowed while editing an existing proposal, and only for users whose cod_tipo is 1.
        If stProposta.operacao <> "A" Then Exit Sub

        If stUsuario.cod_tipo <> 1 Then
            mensagem("Atenção!", "Opção disponível apenas para usuários Administradores.")
            Exit Sub
        End If

        ' The dialog opens on the date currently shown. Cancelling leaves confirma false and ends
        ' the handler.
        stPegaData.inicio = CDate(LabelControl3.Text)
        stPegaData.confirma = False
        stPegaData.titulo = "Data de Cadastro"
        frmPegaDataUnica.ShowDialog()
        If Not stPegaData.confirma Then
            Exit Sub
        End If

        Dim wn_chave As Integer
        Dim wl_result As DataTable
        Dim wl_retorno As Boolean
        Dim wruby As webSyteLio.ServiceSoapClient
        wn_chave = dsCapa.Tables("SegProposta").Rows(0)("chave")
        wl_retorno = True
        wl_result = New DataTable
        ' Access type D calls the local service, and any other type calls the SOAP client from
        ' criar_obj_web. An exception in either path sets wl_retorno false, and Finally always
        ' closes the waiting indicator.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wl_result = webservicelocal.frmCapaProposta_AlterarDataCadastro(wc_wregcliente, wn_chave, stPegaData.inicio)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                wruby = New webSyteLio.ServiceSoapClient
                wruby = criar_obj_web(0)
                wl_result = wruby.frmCapaProposta_AlterarDataCadastro(wc_wregcliente, wn_chave, stPegaData.inicio)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service replies with a one-row table. When vf is false the change was refused, and
        ' its mensagem is shown.
        If wl_result.Rows(0)("vf") = False Then
            erro_comum(wl_result.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The label changes only after the server has accepted the new date, and it is shown as a
        ' short date.
        LabelControl3.Text = Format(stPegaData.inicio, "d")
    End Sub

    Private Sub fraDescricao_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraDescricao.CustomButtonClick
        If wl_primeira Then Exit Sub
        Dim wl_c As Boolean
        SegpropostaBindingSource.EndEdit()

        ' gerarnome toggles between the generated and typed modes, and the button caption offers
        ' the other mode.
        If Me.dsCapa.Tables("SegProposta").Rows(0)("gerarnome") = True Then
            Me.dsCapa.Tables("SegProposta").Rows(0)("gerarnome") = False
            fraDescricao.CustomHeaderButtons.Item(0).Properties.Caption = "Gerar Descrição"
            wl_c = False

        Else
            Me.dsCapa.Tables("SegProposta").Rows(0)("gerarnome") = True
            fraDescricao.CustomHeaderButtons.Item(0).Properties.Caption = "Digitar Descrição"
            wl_c = True
        End If

        ' The memo can only be edited in typed mode. EndEdit commits gerarnome true before
        ' acerto_alteracao_item runs, so that call sees the new mode.
        Me.MemoEdit2.Enabled = Not wl_c
        If wl_c Then
            SegpropostaBindingSource.EndEdit()
            acerto_alteracao_item(False, "X")
        End If

    End Sub
End Class
