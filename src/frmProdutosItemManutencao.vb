''' <summary>
''' Creates or edits one product in frmProdutosItem.tbProdutos. On load it fills the fields from
''' that form's tables, with stVar.codigo 0 meaning a new product and any other value the grid's
''' current row. On confirm it validates, sends the values to a web service and writes the accepted
''' result back to the table, setting stVar.confirma to True only after a successful save.
''' </summary>
Public Class frmProdutosItemManutencao
    Private Sub frmProdutosItemManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RamosBindingSource.DataSource = frmProdutosItem.tbRamos
        SeguradorasBindingSource.DataSource = frmProdutosItem.tbSeguradoras
        If stVar.codigo = 0 Then
            TextEdit1.Text = ""
            ' New products default to the first branch and insurer rows, so each table must hold
            ' at least one row.
            LookUpEdit1.EditValue = frmProdutosItem.tbRamos.Rows(0).Item("codigo")
            LookUpEdit2.EditValue = frmProdutosItem.tbSeguradoras.Rows(0).Item("codigo")
            fraTopo.Enabled = True
        Else
            With frmProdutosItem.tbProdutos.Rows(wn_linhadev(frmProdutosItem.GridView1))
                TextEdit1.Text = .Item("descricao")
                LookUpEdit1.EditValue = .Item("cod_ramo")
                LookUpEdit2.EditValue = .Item("cod_seguradora")
            End With
            ' Editing locks branch and insurer; the save path writes back only descricao.
            fraTopo.Enabled = False
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If consiste_campos() = False Then Exit Sub
        If confirma("Salvar", "Pode salvar produto ?", True) = False Then Exit Sub
        Dim wjanela As Boolean = True
        Dim tb_result As New DataTable
        ' Access type "D" calls webservicelocal; any other value goes through a SOAP client from
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_result = webservicelocal.frmProdutos_IncluirAlterar(wc_wregcliente, stVar.codigo, LookUpEdit1.EditValue, LookUpEdit2.EditValue, TextEdit1.Text, True)
            Catch ex As Exception
                ' Any exception becomes wjanela False and is reported below as a connection
                ' failure.
                wjanela = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsoapsytelio As New webSyteLio.ServiceSoapClient
                wsoapsytelio = criar_obj_web(0)
                tb_result = wsoapsytelio.frmProdutos_IncluirAlterar(wc_wregcliente, stVar.codigo, LookUpEdit1.EditValue, LookUpEdit2.EditValue, TextEdit1.Text, True)
            Catch ex As Exception
                wjanela = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If wjanela = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The one-row reply carries vf; when False, mensagem is shown and the form stays open,
        ' otherwise codigo gives a new product's code.
        If tb_result.Rows(0).Item("vf") = False Then
            erro_comum(tb_result.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        If stVar.codigo = 0 Then
            frmProdutosItem.tbProdutos.Rows.Add()
            With frmProdutosItem.tbProdutos.Rows(frmProdutosItem.tbProdutos.Rows.Count - 1)
                .Item("codigo") = tb_result.Rows(0).Item("codigo")
                .Item("cod_ramo") = LookUpEdit1.EditValue
                .Item("cod_seguradora") = LookUpEdit2.EditValue
                .Item("descricao") = TextEdit1.Text
            End With
        Else
            With frmProdutosItem.tbProdutos.Rows(wn_linhadev(frmProdutosItem.GridView1))
                .Item("descricao") = TextEdit1.Text
            End With
        End If
        ' Marks the local change as already saved, leaving no pending edits in the table.
        frmProdutosItem.tbProdutos.AcceptChanges()
        stVar.confirma = True
        Me.Dispose()

    End Sub
    Function consiste_campos() As Boolean
        ' Trimming first makes whitespace-only input count as empty and saves the trimmed text.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do produto.")
            TextEdit1.Focus()
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        If confirma("Sair", "Pode sair sem salvar ?", True) = False Then Exit Sub
        ' Closes without changing tbProdutos or stVar.confirma.
        Me.Dispose()
    End Sub
End Class
