' Searches paid payable titles, filtered by supplier, by a date range or both, and shows them in
' GridView1 through TitulospagosBindingSource. Load sets the defaults: the date filter is on, with
' bounds from primeiro_dia and ultimo_dia of Today, and the supplier filter is off. The radio
' handlers keep the supplier button, its label and the date pickers enabled only while their
' filter is chosen (value 1). The supplier dialog passes its choice back through the shared
' stFornecedor, which SimpleButton5_Click later reads. The search turns both filters into ranges
' and loads tbTitulo from the local or the remote web service.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class frmTitulo_Pagos
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmTitulo_Pagos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        tbTitulo.Rows.Clear()

        radioData.EditValue = 1
        radioFornecedor.EditValue = 2
        ' Sets the same state radioFornecedor_SelectedIndexChanged sets for value 2, so the form
        ' opens with the supplier filter off however that event fires.
        GroupControl4.CustomHeaderButtons(0).Properties.Enabled = False
        lblFornecedor.Visible = False
        radioVence.EditValue = 1
        dtVence1.Enabled = True
        dtVence2.Enabled = True
        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)


        liberar_bloquear_botoes_ribbon(RibbonControl1)

    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        aciona_data_completa(dtVence1, dtVence2)
    End Sub

    Private Sub GroupControl4_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl4.CustomButtonClick
        ' codigo and confirma are reset before the dialog; cancelling leaves confirma False and
        ' restores the previous codigo, so the search matches the supplier the label shows.
        Dim iCodigo_anterior As Integer = stFornecedor.codigo
        stFornecedor.codigo = 0
        stFornecedor.confirma = False
        stFornecedor.mostrarelecionar = True
        stFornecedor.mostrartodos = False
        stFornecedor.somenteselecionar = True
        stFornecedor.permitirindefinido = True
        frmFornecedor.ShowDialog()
        If stFornecedor.confirma = True Then
            lblFornecedor.Text = stFornecedor.fantasia
        Else
            stFornecedor.codigo = iCodigo_anterior
        End If
    End Sub

    Private Sub radioFornecedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioFornecedor.SelectedIndexChanged
        ' Value 1 means filter by one supplier, and the header button opens the supplier dialog.
        If radioFornecedor.EditValue = 1 Then
            GroupControl4.CustomHeaderButtons(0).Properties.Enabled = True
            lblFornecedor.Visible = True
        Else
            GroupControl4.CustomHeaderButtons(0).Properties.Enabled = False
            lblFornecedor.Visible = False
        End If
    End Sub

    Private Sub radioVence_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioVence.SelectedIndexChanged
        If radioVence.EditValue = 1 Then
            dtVence1.Enabled = True
            dtVence2.Enabled = True
        Else
            dtVence1.Enabled = False
            dtVence2.Enabled = False
        End If
    End Sub


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Value 2 on both radios means no filter at all, so the search is refused.
        If radioFornecedor.EditValue = 2 And radioVence.EditValue = 2 Then
            mensagem("Atenção!", "Você deve selecionar pelo menos um filtro.")
            Exit Sub
        End If
        ' These wide bounds stand when a filter is off, so that side of the query matches every
        ' supplier or date.
        Dim iFornecedor_ini As Integer = 0
        Dim iFornecedor_fim As Integer = 999999
        Dim dtVence_ini As Date = "01/01/1980"
        Dim dtVence_fim As Date = "31/12/2050"

        If radioFornecedor.EditValue = 1 Then
            ' Equal bounds narrow the range to the supplier last confirmed in the dialog, for
            ' example 37 to 37.
            iFornecedor_ini = stFornecedor.codigo
            iFornecedor_fim = stFornecedor.codigo
        End If

        If radioVence.EditValue = 1 Then
            dtVence_ini = dtVence1.DateTime
            dtVence_fim = dtVence2.DateTime
        End If
        ' data12 runs on both bounds, whether they are the defaults or the picked dates.
        dtVence_ini = data12(dtVence_ini)
        dtVence_fim = data12(dtVence_fim)

        tbTitulo.Rows.Clear()


        Try
            exibir_aguardando()
            ' Access type "D" calls webservicelocal; any other type calls the client built by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbTitulo = webservicelocal.dsPagar_titulos_pagos_datas(wc_wregcliente, radioData.EditValue, dtVence_ini, dtVence_fim, iFornecedor_ini, iFornecedor_fim)
            Else
                Dim wc As New webSyteLio.ServiceSoapClient
                wc = criar_obj_web(0)
                tbTitulo = wc.dsPagar_titulos_pagos_datas(wc_wregcliente, radioData.EditValue, dtVence_ini, dtVence_fim, iFornecedor_ini, iFornecedor_fim)
            End If
            ' The wait indicator is closed before the empty check, and again in Catch, so it
            ' closes on every path.
            fechar_aguardando()
            ' An empty result is reported as a server error, and the binding source is not pointed
            ' at the new table.
            If tb_Vazia(tbTitulo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            TitulospagosBindingSource.DataSource = tbTitulo
            GridView1.Focus()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

End Class
