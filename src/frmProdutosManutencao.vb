' Edits or adds a product through a small form whose lookups and grid data belong to frmProdutos.
' On load, stVar.codigo of zero starts a new product; any other value fills the fields from the
' grid's current row. Confirm validates the description, asks for confirmation and sends the data
' to the server's frmProdutos_IncluirAlterar. On success it copies the result into
' frmProdutos.tbProdutos and sets stVar.confirma.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Public Class frmProdutosManutencao

    Private Sub frmProdutosManutencao_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.RamosBindingSource.DataSource = frmProdutos.tbRamos
        Me.SeguradorasBindingSource.DataSource = frmProdutos.tbSeguradoras

        ' A new product defaults to the first row of each lookup table, so both tables need at
        ' least one row.
        If stVar.codigo = 0 Then
            TextEdit1.Text = ""
            LookUpEdit1.EditValue = frmProdutos.tbRamos.Rows(0)("codigo")
            LookUpEdit2.EditValue = frmProdutos.tbSeguradoras.Rows(0)("codigo")
            fraTopo.Enabled = True
        Else
            ' The row index from wn_linhadev is read again on save, so the grid selection must
            ' stay on the same row.
            With frmProdutos.tbProdutos.Rows(wn_linhadev(frmProdutos.GridView1))
                TextEdit1.Text = .Item("descricao")
                LookUpEdit1.EditValue = .Item("cod_ramo")
                LookUpEdit2.EditValue = .Item("cod_seguradora")
            End With
            ' Locking the top frame keeps ramo and seguradora fixed while editing, which is why
            ' only descricao is copied back on save.
            fraTopo.Enabled = False
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not consiste_campos() Then Exit Sub
        If Not confirma("Salvar", "Pode salvar produto ?", False) Then Exit Sub

        Dim wvf As Boolean = True
        Dim tb As New DataTable
        ' "D" sends the call to webservicelocal, and any other value uses a SOAP client. In both
        ' paths an exception only clears wvf, and the waiting indicator is closed in Finally.
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tb = webservicelocal.frmProdutos_IncluirAlterar(wc_wregcliente, stVar.codigo, LookUpEdit1.EditValue, LookUpEdit2.EditValue, TextEdit1.Text, False)

            Catch ex As Exception
                wvf = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmProdutos_IncluirAlterar(wc_wregcliente, stVar.codigo, LookUpEdit1.EditValue, LookUpEdit2.EditValue, TextEdit1.Text, False)
            Catch ex As Exception
                wvf = False
            Finally
                Call fechar_aguardando()
            End Try
        End If
        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first result row carries vf and mensagem, and on insert it also carries the new
        ' codigo.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        If stVar.codigo = 0 Then
            frmProdutos.tbProdutos.Rows.Add()
            With frmProdutos.tbProdutos.Rows(frmProdutos.tbProdutos.Rows.Count - 1)
                .Item("codigo") = tb.Rows(0)("codigo")
                .Item("cod_ramo") = LookUpEdit1.EditValue
                .Item("cod_seguradora") = LookUpEdit2.EditValue
                .Item("descricao") = TextEdit1.Text
            End With
        Else
            With frmProdutos.tbProdutos.Rows(wn_linhadev(frmProdutos.GridView1))
                .Item("descricao") = TextEdit1.Text
            End With
        End If
        ' The server has already stored the change, so the local rows are marked unchanged.
        frmProdutos.tbProdutos.AcceptChanges()

        stVar.confirma = True

        Me.Dispose()
    End Sub

    Function consiste_campos() As Boolean
        ' Writing the trimmed text back makes a description of only spaces count as empty.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do produto.")
            TextEdit1.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        If confirma("Sair", "Pode sair sem salvar ?", True) = False Then
            Exit Sub
        End If
        Me.Dispose()
    End Sub
End Class
