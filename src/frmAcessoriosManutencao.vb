''' <summary>
''' Adds or edits one accessory record. On load, the type lookup is bound to frmAcessorios.tbTipo.
''' When stVar.codigo is zero the form starts blank with the first type selected; otherwise it is
''' filled from stVar.descricao and the type of the grid's current row. Confirm trims the
''' description and requires it, then saves through either the local service or the web service,
''' depending on wc_tipoacesso. The result is copied into frmAcessorios.tbAcessorios, and
''' stVar.confirma is set only after a successful save, so the caller can tell confirm from cancel.
''' </summary>
Public Class frmAcessoriosManutencao

    Private Sub frmAcessoriosManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AcessoriostipoBindingSource.DataSource = frmAcessorios.tbTipo
        If stVar.codigo = 0 Then
            TextEdit1.Text = ""
            ' Needs tbTipo to hold at least one row.
            LookUpEdit1.EditValue = frmAcessorios.tbTipo.Rows(0)("codigo")
        Else
            TextEdit1.Text = stVar.descricao
            LookUpEdit1.EditValue = frmAcessorios.tbAcessorios.Rows(wn_linhadev(frmAcessorios.GridView1))("chavetipo")
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do acessório.")
            TextEdit1.Focus()
            Exit Sub
        End If

        'Efetua registro
        Dim vf As Boolean = True
        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then 'Direto Server
            Try
                exibir_aguardando()
                ' Both save paths return a table whose first row holds "vf" and "mensagem", plus
                ' "codigo" for the new key.
                tb = webservicelocal.frmAcessorios_IncluirAlterar(wc_wregcliente, stVar.codigo, TextEdit1.Text, CInt(LookUpEdit1.EditValue))
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else 'WebService
            Try
                exibir_aguardando()
                Dim wk As New webSyteLio.ServiceSoapClient
                wk = criar_obj_web(0)
                tb = wk.frmAcessorios_IncluirAlterar(wc_wregcliente, stVar.codigo, TextEdit1.Text, CInt(LookUpEdit1.EditValue))
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' vf is false only when the call threw; server-side rejections come back as vf False in
        ' the returned row.
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        If stVar.codigo = 0 Then
            frmAcessorios.tbAcessorios.Rows.Add()
            With frmAcessorios.tbAcessorios.Rows(frmAcessorios.tbAcessorios.Rows.Count - 1)
                .Item("chave") = tb.Rows(0)("codigo")
                .Item("descricao") = TextEdit1.Text
                .Item("chavetipo") = LookUpEdit1.EditValue
            End With
        Else
            With frmAcessorios.tbAcessorios.Rows(wn_linhadev(frmAcessorios.GridView1))
                .Item("descricao") = TextEdit1.Text
                .Item("chavetipo") = LookUpEdit1.EditValue
            End With
        End If

        ' The server already holds these values, so the rows are marked unchanged.
        frmAcessorios.tbAcessorios.AcceptChanges()

        stVar.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
