' Edits one receipt record (name, title, notes) for frmCadastroRecibos, inserting a new one when
' wc_operacao is "I" and otherwise altering the row selected in that form's grid. Load fills the
' boxes from tbPadrao at the grid's current row. Confirm validates the name, then saves through
' frmRecibos_IncluirAlterar, locally or via the web service. It then copies the saved values into
' tbPadrao so the parent grid reflects them.
Imports DevExpress.XtraEditors

Imports SyteLio.webSyteLio
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmCadastroRecibosManutencao

    Private Sub frmCadastroRecibosManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Name is reset to enabled before the row check below may disable it.
        txtNome.Enabled = True
        If wc_operacao = "I" Then
            txtNome.Text = ""
            txtTitulo.Text = ""
            txtObs.Text = ""
        Else
            With frmCadastroRecibos
                With .tbPadrao.Rows(wn_linhadev(.GridView1))
                    ' Receipts flagged reciboparcela keep their name locked; only title and notes
                    ' can change.
                    If .Item("reciboparcela") = True Then
                        txtNome.Enabled = False
                    End If
                    txtNome.Text = .Item("nomerecibo")
                    txtTitulo.Text = .Item("titulorecibo")
                    txtObs.Text = .Item("obsrecibo")
                End With
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming writes back into the boxes, so the validated, saved and displayed values all
        ' match.
        txtNome.Text = Trim(txtNome.Text)
        txtTitulo.Text = Trim(txtTitulo.Text)
        txtObs.Text = Trim(txtObs.Text)

        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o Nome do Recibo.")
            txtNome.Focus()
            Exit Sub
        End If

        Dim vf_processo As Boolean = True
        Dim tb_retorno As New DataTable
        ' Only alter mode passes the selected row's key; inserts send 0.
        Dim wc_chaverecibo As Integer = 0
        If wc_operacao = "A" Then
            With frmCadastroRecibos
                wc_chaverecibo = .tbPadrao.Rows(wn_linhadev(.GridView1)).Item("chaverecibo")
            End With
        End If

        ' "D" calls the routine in-process; any other access type calls the same routine through
        ' the client from criar_obj_web(0). An exception in either path only sets vf_processo to
        ' False.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = frmRecibos_IncluirAlterar(wc_wregcliente, wc_chaverecibo, txtNome.Text, txtTitulo.Text, txtObs.Text)
            Catch ex As Exception
                vf_processo = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New ServiceSoapClient
                ws = criar_obj_web(0)
                tb_retorno = ws.frmRecibos_IncluirAlterar(wc_wregcliente, wc_chaverecibo, txtNome.Text, txtTitulo.Text, txtObs.Text)
            Catch ex As Exception
                vf_processo = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf_processo = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row carries the success flag vf and, on failure, the message shown.
        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        If wc_operacao = "I" Then
            wl_confirma = True
            ' The new row takes its key from the returned codigo; AcceptChanges leaves it
            ' unchanged rather than pending.
            With frmCadastroRecibos.tbPadrao
                .Rows.Add()
                With .Rows(.Rows.Count - 1)
                    .Item("chaverecibo") = tb_retorno.Rows(0).Item("codigo")
                    .Item("nomerecibo") = txtNome.Text
                    .Item("titulorecibo") = txtTitulo.Text
                    .Item("obsrecibo") = txtObs.Text
                    .Item("reciboparcela") = False
                End With
                .AcceptChanges()
            End With
        Else
            ' The grid position is read again here, so this assumes the selection has not moved
            ' since load.
            With frmCadastroRecibos
                With .tbPadrao.Rows(wn_linhadev(.GridView1))
                    .Item("nomerecibo") = txtNome.Text
                    .Item("titulorecibo") = txtTitulo.Text
                    .Item("obsrecibo") = txtObs.Text
                    .AcceptChanges()
                End With
            End With
        End If
        ' Closes the form only after a successful save.
        MyBase.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel closes without touching tbPadrao.
        MyBase.Dispose()
    End Sub

End Class
