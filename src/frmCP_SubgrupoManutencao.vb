' Inserts or edits one account subgroup, with its description and parent group, using data held by
' the subgroup list form. On load, the group lookup is bound to that form's group table. The
' fields are then either reset for an insert or filled from the subgroup row selected in its grid.
' Confirming sends the subgroup code, description, group and a group-changed flag to the server,
' either through the local web service object or a SOAP client. The reply table decides whether an
' error is shown or the form closes with wl_confirma set.
Imports DevExpress.Utils.Toolbox
Imports DevExpress.XtraEditors

Public Class frmCP_SubgrupoManutencao
    ''' <summary>
    ''' Group code captured at load (0 when inserting), compared on confirm to detect whether an
    ''' edit moved the subgroup to another group.
    ''' </summary>
    Private wn_grupoincio As Integer
    Private Sub frmCP_SubgrupoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CpgrupoBindingSource.DataSource = frmCP_SubgrupoConta.tbGrupo
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
            ' New subgroups default to the first group row, so the group table must hold at least
            ' one row here.
            LookUpEdit1.EditValue = frmCP_SubgrupoConta.tbGrupo.Rows(0)("codigo")
            wn_grupoincio = 0
        Else
            With frmCP_SubgrupoConta.tbSubGrupo.Rows(wn_linhadev(frmCP_SubgrupoConta.GridView1))
                txtDescricao.Text = .Item("descricao")
                LookUpEdit1.EditValue = .Item("cod_grupo")
                wn_grupoincio = .Item("cod_grupo")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wn_cod_mae As Integer, wb_troca_grupo As Boolean, wc_erro As Boolean
        ' Trimming first means a description of only spaces is rejected and the trimmed text is
        ' what gets sent and stored.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do subgrupo de conta.")
            txtDescricao.Focus()
            Return
        End If

        If wc_operacao = "I" Then
            wn_cod_mae = 0
        Else
            wn_cod_mae = frmCP_SubgrupoConta.tbSubGrupo.Rows(wn_linhadev(frmCP_SubgrupoConta.GridView1))("codigo")
        End If

        wb_troca_grupo = False
        If wc_operacao = "A" Then
            ' For example, loaded with group 3 and saved with group 5 sets the flag; inserts never
            ' set it.
            If LookUpEdit1.EditValue <> wn_grupoincio Then
                wb_troca_grupo = True
            End If
        End If
        ' True means the call succeeded; either catch block turns it False.
        wc_erro = True
            Dim tabelalocal As New DataTable
            If wc_tipoacesso = "D" Then                                                               'Acesso direto workstation
                Try
                    Call exibir_aguardando()
                    tabelalocal = webservicelocal.frmCP_SubgrupoManutencao_UI(wc_wregcliente, wn_cod_mae, txtDescricao.Text, LookUpEdit1.EditValue, wb_troca_grupo)
                Catch ex As Exception
                    wc_erro = False
                Finally
                    Call fechar_aguardando()
                End Try
            Else
                'Acesso via SyteLio Service
                Try
                    Call exibir_aguardando()

                    Dim newobj As New webSyteLio.ServiceSoapClient
                    newobj = criar_obj_web(0)

                    tabelalocal = newobj.frmCP_SubgrupoManutencao_UI(wc_wregcliente, wn_cod_mae, txtDescricao.Text, LookUpEdit1.EditValue, wb_troca_grupo)
                Catch ex As Exception
                    wc_erro = False
                Finally
                    Call fechar_aguardando()
                End Try
            End If

            If wc_erro = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Return
            Else
                ' The server's first row carries a success flag (vf) and a message shown when it
                ' is false.
                If tabelalocal.Rows(0)("vf") = False Then
                    Call erro_comum(tabelalocal.Rows(0)("mensagem"))
                    Exit Sub
                Else
                    If wc_operacao = "A" Then
                        With frmCP_SubgrupoConta.tbSubGrupo.Rows(wn_linhadev(frmCP_SubgrupoConta.GridView1))
                            .Item("descricao") = txtDescricao.Text
                            .Item("cod_grupo") = LookUpEdit1.EditValue
                            ' AcceptChanges leaves the edited grid row unmodified, since the
                            ' server has already saved it.
                            .AcceptChanges()
                        End With
                    End If

                    ' Only edits patch the grid in place; wl_confirma tells the caller the save
                    ' succeeded.
                    wl_confirma = True
                    Me.Dispose()
                End If
            End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closing here leaves wl_confirma untouched.
        Me.Dispose()
    End Sub
End Class
