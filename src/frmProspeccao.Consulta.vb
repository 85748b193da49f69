' Runs a prospect query screen. On load it fetches the producer and prospect-status tables and
' binds them. It then sets default filters: the current month, all statuses, and either the first
' producer or the logged-in user's own producer. Radio groups switch each filter's editor on or
' off. The filter button sends their values to dsProspect_Visualizar, through webservicelocal when
' wc_tipoacesso is "D" or otherwise through a client from criar_obj_web. Returned rows get a
' prioridade from their dtprospeccao and are shown in the grid.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports SyteLio.webSyteLio

Partial Public Class frmProspeccao
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmProspeccao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form is disposed and the rest of Load is skipped, so the code
        ' below can read row 0 of both tables.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        carregar_layout_grid(Me.GridView1, Me.Name)
        ' Setting EditValue fires the SelectedIndexChanged handlers, so the editor Enabled states
        ' below and the lock for type 3 must come after these assignments.
        radioData.EditValue = 1
        dtInicio.Enabled = True
        dtFinal.Enabled = True
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        radioStatus.EditValue = 2
        ' carrega_dataset has already rejected an empty status table, so row 0 exists here.
        LookUpEdit2.EditValue = tbStatusProspect.Rows.Item(0).Item("codigo")
        radioProdutor.EditValue = 1

        ' For user type 3, the producer radio stays on option 1 and both controls are disabled, so
        ' carrega_filtro always sends stUsuario.cod_produtor.
        If stUsuario.cod_tipo = 3 Then
            radioProdutor.Enabled = False
            LookUpEdit1.EditValue = stUsuario.cod_produtor
            LookUpEdit1.Enabled = False
        Else
            radioProdutor.Enabled = True
            LookUpEdit1.EditValue = tbProdutores.Rows.Item(0).Item("codprod")
            LookUpEdit1.Enabled = True
        End If

        liberar_bloquear_botoes_ribbon(Me.RibbonControl1)
    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        aciona_data_completa(dtInicio, dtFinal)
    End Sub

    Function carrega_dataset()
        ' The old producer rows are cleared before the call, and the table reference is then
        ' replaced by the service result.
        tbProdutores.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbProdutores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbStatusProspect = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "prospect_status", "codigo", "")
            Else
                Dim webService As New webSyteLio.ServiceSoapClient
                webService = criar_obj_web(0)

                tbProdutores = webService.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbStatusProspect = webService.carrega_cadastro_padrao(wc_wregcliente, "prospect_status", "codigo", "")

            End If
            fechar_aguardando()

            ' An empty table on either side returns False, which makes Load dispose the form.
            If tb_Vazia(tbProdutores) Or tb_Vazia(tbStatusProspect) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ProdutoresBindingSource.DataSource = tbProdutores
            ProspectstatusBindingSource.DataSource = tbStatusProspect

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub radioData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioData.SelectedIndexChanged
        If radioData.EditValue = 1 Then
            dtInicio.Enabled = True
            dtFinal.Enabled = True
        Else
            dtInicio.Enabled = False
            dtFinal.Enabled = False
        End If
    End Sub

    Private Sub radioProdutor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioProdutor.SelectedIndexChanged
        If radioProdutor.EditValue = 1 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub radioStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioStatus.SelectedIndexChanged
        If radioStatus.EditValue = 1 Then
            LookUpEdit2.Enabled = True
        Else
            LookUpEdit2.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        carrega_filtro()
    End Sub

    Function carrega_filtro() As Boolean
        Dim cod_produtor As Integer = 0
        Dim cod_status As Integer = 0
        Dim dtinicial As DateTime = dtInicio.DateTime
        Dim dtfinalSel As DateTime = dtFinal.DateTime
        Dim todasdatas As Boolean = True

        ' todasdatas is False only for date option 2 ("Todos"), and the flag is passed to the
        ' service as it stands: dsProspect_Visualizar takes it as wl_periodo, so True (option 1,
        ' "Escolher") filters by the chosen dates.
        If radioData.EditValue = 2 Then
            todasdatas = False
        End If
        ' With any option other than 1, the producer or status code stays 0 and is sent as 0.
        If radioProdutor.EditValue = 1 Then cod_produtor = LookUpEdit1.EditValue

        If radioStatus.EditValue = 1 Then cod_status = LookUpEdit2.EditValue

        ' This clears the table the grid is currently bound to. After an empty or failed query,
        ' the grid therefore shows no rows.
        tbProspect.Rows.Clear()
        ' Both dates pass through data12 before the call, like the dates in the priority loop
        ' below.
        Dim dtiniFiltro As Date = data12(dtInicio.DateTime)
        Dim dtfimFiltro As Date = data12(dtFinal.DateTime)

        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbProspect = webservicelocal.dsProspect_Visualizar(wc_wregcliente, todasdatas, dtiniFiltro, dtfimFiltro, cod_produtor, cod_status)
            Else
                Dim webService As New webSyteLio.ServiceSoapClient
                webService = criar_obj_web(0)
                tbProspect = webService.dsProspect_Visualizar(wc_wregcliente, todasdatas, dtiniFiltro, dtfimFiltro, cod_produtor, cod_status)
            End If
            fechar_aguardando()

            ' An empty result is reported with the same server-load message and returns False,
            ' without binding the new table.
            If tb_Vazia(tbProspect) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            VisualizaprospectBindingSource.DataSource = tbProspect

            ' Each row is ranked against today: 1 for an earlier dtprospeccao, 2 for today, 3 for
            ' later. If today is the 10th, rows dated the 9th, 10th and 11th get 1, 2 and 3.
            For i As Integer = 0 To tbProspect.Rows.Count - 1 Step 1
                Dim lin As DataRow = tbProspect.Rows(i)
                If data12(lin.Item("dtprospeccao")) = data12(Today) Then
                    lin.Item("prioridade") = 2
                Else
                    If data12(lin.Item("dtprospeccao")) < data12(Today) Then
                        lin.Item("prioridade") = 1
                    Else
                        lin.Item("prioridade") = 3
                    End If
                End If

            Next

            ' Commits the prioridade edits so the rows are not left marked as modified.
            tbProspect.AcceptChanges()
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function

    Private Sub cmdMovimento_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdMovimento.ItemClick
        ' The movement dialog opens only when linha_valida accepts the current GridView1 row.
        If linha_valida(Me.GridView1) = False Then Exit Sub
        frmProspeccaoMovimento.ShowDialog()
    End Sub

End Class
