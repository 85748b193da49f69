' Edits one envelope layout, either a new one or the row currently selected in the envelope list's
' grid, and writes the result back into that list's table. On load, a zero stVar.codigo means a
' new envelope and the fields get defaults; any other code fills them from the selected row of
' frmEnvelopes.tbEnvelope. Confirming trims and checks the fields, then sends them to the server
' through webservicelocal or a SOAP client, chosen by wc_tipoacesso. Only after the server reports
' success is the local row updated or appended and stVar.confirma set to True; the form disposes
' itself on confirm and on cancel.
Imports DevExpress.XtraEditors

Public Class frmEnvelopesManutencao
    Private Sub frmEnvelopesManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A zero code marks an insert; the sender option defaults to "S", so the name and address
        ' frames start disabled, as optRemetente_SelectedIndexChanged would set them.
        If stVar.codigo = 0 Then
            txtDescricao.Text = ""
            spLargura.Value = 0
            spAltura.Value = 0
            optLogo.EditValue = "N"
            optRodape.EditValue = "S"
            optOrienta.EditValue = 0
            spSubir.Value = 0
            txtNome.Text = ""
            txtEndereco.Text = ""
            optRemetente.EditValue = "S"
            fraNome.Enabled = False
            fraEndereco.Enabled = False
        Else
            ' The row index comes from wn_linhadev on the list's grid, so that grid must still
            ' have the envelope selected; cmdConfirma_Click uses the same index when saving an
            ' edit.
            With frmEnvelopes.tbEnvelope.Rows(wn_linhadev(frmEnvelopes.GridView1))
                txtDescricao.Text = .Item("descricao")
                spLargura.Value = .Item("largura")
                spAltura.Value = .Item("altura")
                optLogo.EditValue = .Item("imprimelogo")
                optRodape.EditValue = .Item("imprimerodape")
                optOrienta.EditValue = .Item("orientacao")
                spSubir.Value = .Item("subir")
                txtNome.Text = .Item("corretora")
                txtEndereco.Text = .Item("endereco")
                optRemetente.EditValue = .Item("usacorretora")
                If .Item("usacorretora") = "S" Then
                    fraNome.Enabled = False
                    fraEndereco.Enabled = False
                Else
                    fraNome.Enabled = True
                    fraEndereco.Enabled = True
                End If
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim vf As Boolean
        Dim rowInc As Integer
        Dim Tb As DataTable

        ' Trimming writes back into the text boxes, so the blank check and the values sent and
        ' stored are all trimmed; a description made only of spaces is rejected.
        txtDescricao.Text = Trim(txtDescricao.Text)
        txtNome.Text = Trim(txtNome.Text)
        txtEndereco.Text = Trim(txtEndereco.Text)

        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição para o envelope.")
            txtDescricao.Focus()
            Exit Sub
        End If

        ' A zero width or height blocks saving; each failed check focuses its field and leaves the
        ' form open.
        If spLargura.Value = 0 Then
            mensagem("Atenção!", "Informe a largura para o envelope.")
            spLargura.Focus()
            Exit Sub
        End If

        If spAltura.Value = 0 Then
            mensagem("Atenção!", "Informe a altura para o envelope.")
            spAltura.Focus()
            Exit Sub
        End If

        vf = True
        Tb = New DataTable

        ' Both branches call the same server operation with the same arguments; any exception only
        ' clears vf, and Finally hides the waiting indicator in either case.
        If wc_tipoacesso = "D" Then
            Try

                exibir_aguardando()

                Tb = webservicelocal.frmEnvelopes_IncluirAlterar(wc_wregcliente, stVar.codigo, txtDescricao.Text, spLargura.Value, spAltura.Value,
                                                                  optLogo.EditValue, optRodape.EditValue, optRemetente.EditValue, txtNome.Text, txtEndereco.Text, optOrienta.EditValue, spSubir.Value)
            Catch ex As Exception
                vf = False

            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()

                Dim svc As New webSyteLio.ServiceSoapClient
                ' The client built by New is replaced by the object returned from
                ' criar_obj_web(0), which is the one actually called.
                svc = criar_obj_web(0)

                Tb = svc.frmEnvelopes_IncluirAlterar(wc_wregcliente, stVar.codigo, txtDescricao.Text, spLargura.Value, spAltura.Value, optLogo.EditValue, optRodape.EditValue, optRemetente.EditValue, txtNome.Text, txtEndereco.Text, optOrienta.EditValue, spSubir.Value)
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

        ' The first row of the returned table carries a vf flag and, on failure, the server's
        ' message; the local table is left untouched in that case.
        If Tb.Rows(0)("vf") = False Then
            erro_comum(Tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        If stVar.codigo = 0 Then
            frmEnvelopes.tbEnvelope.Rows.Add()
            ' Rows.Add appends at the end, so the new index is Count - 1; with 5 rows already
            ' present, the new row is index 4.
            rowInc = frmEnvelopes.tbEnvelope.Rows.Count - 1
            ' A new envelope takes the code assigned by the server and is saved as not the default.
            frmEnvelopes.tbEnvelope.Rows(rowInc)("codigo") = Tb.Rows(0)("codigo")
            frmEnvelopes.tbEnvelope.Rows(rowInc)("padrao") = 0
        Else
            rowInc = wn_linhadev(frmEnvelopes.GridView1)
        End If

        With frmEnvelopes.tbEnvelope.Rows(rowInc)
            .Item("descricao") = txtDescricao.Text
            .Item("largura") = spLargura.Value
            .Item("altura") = spAltura.Value
            .Item("imprimelogo") = optLogo.EditValue
            .Item("imprimerodape") = optRodape.EditValue
            .Item("orientacao") = optOrienta.EditValue
            .Item("subir") = spSubir.Value
            .Item("corretora") = txtNome.Text
            .Item("endereco") = txtEndereco.Text
            .Item("usacorretora") = optRemetente.EditValue
            ' AcceptChanges leaves the row unchanged in the local table, since the server already
            ' holds these values.
            .AcceptChanges()
        End With

        stVar.confirma = True
        Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    Private Sub optRemetente_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optRemetente.SelectedIndexChanged
        ' Choosing "S" empties name and address, so a save then sends empty strings for both.
        If optRemetente.EditValue = "S" Then
            fraNome.Enabled = False
            fraEndereco.Enabled = False
            txtNome.Text = ""
            txtEndereco.Text = ""
        Else
            fraNome.Enabled = True
            fraEndereco.Enabled = True
        End If
    End Sub
End Class
