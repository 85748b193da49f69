' On load, the form restores the grid layout, then fills the producer and true/false lookup tables
' through carrega_dataset, and disposes itself if that fails. carrega_dataset reads through a
' local service object when wc_tipoacesso is "D", otherwise through a web service client, and
' binds both tables to their binding sources. Load then clears the balance state, sets a due-date
' range from seven days ago to today, and picks the producer.
Partial Public Class frmPagamentosProdutores
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPagamentosProdutores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        ' Exit Sub after Dispose stops the rest of Load, which reads tbProdutores.Rows(0) and
        ' would fail on an empty table.
        If carrega_dataset() = False Then Me.Dispose() : Exit Sub
        lblSaldo.Text = ""
        wn_saldoprodutor = 0
        dsExtrato.Tables.Clear()
        dtVence1.DateTime = Today.AddDays(-7)
        dtVence2.DateTime = Today
        ' A type 3 user is locked to their own producer, while other users start on the first
        ' loaded producer and may change it.
        If stUsuario.cod_tipo = 3 Then
            lookProdutor.ReadOnly = True
            lookProdutor.EditValue = stUsuario.cod_produtor
        Else
            lookProdutor.ReadOnly = False
            lookProdutor.EditValue = tbProdutores.Rows(0).Item("codprod")
        End If
        liberar_bloquear_botoes_ribbon(Me.RibbonControl1)
    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        aciona_data_completa(dtVence1, dtVence2)
    End Sub

    Public Function carrega_dataset() As Boolean
        tbProdutores.Rows.Clear()
        tbTruFalse.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then   'Local
                tbProdutores = webservicelocal.carrega_cadastro_padrao_bit(wc_wregcliente, "produtores", "nome", "cod_status", True)
                tbTruFalse = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_truefalse", "codigo", "")
            Else
                Dim srv As New webSyteLio.ServiceSoapClient
                srv = criar_obj_web(0)
                tbProdutores = srv.carrega_cadastro_padrao_bit(wc_wregcliente, "produtores", "nome", "cod_status", True)
                tbTruFalse = srv.carrega_cadastro_padrao(wc_wregcliente, "a_truefalse", "codigo", "")
            End If

            fechar_aguardando()
            ' Returning False here makes Load close the form.
            If tb_Vazia(tbProdutores) Or tb_Vazia(tbTruFalse) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ProdutoresBindingSource.DataSource = tbProdutores
            AtruefalseBindingSource.DataSource = tbTruFalse

            Return True
        Catch ex As Exception
            ' The waiting indicator is also closed on error so it does not stay on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

End Class
