' The form loads four lookup tables (ramos, seguradoras, produtores, proposal types) and binds
' them to filter combos. On SimpleButton1 it fetches chart tables filtered by those combos, from
' `webservicelocal` when `wc_tipoacesso` is "D" and otherwise through a SOAP client. Each filter
' pairs an option group with a combo: value 1 enables the combo and sends its code, any other
' value sends 0. The chart tables keep their original descriptions so that `optVer` can relabel
' them as counts or percentages at any time without refetching. `dsTabelas` and `dsGrafico` carry
' this state between the handlers.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frmSegurosAtivos
    ''' <summary>
    ''' Stays without tables until `carrega_graficos` succeeds, and `optVer_SelectedIndexChanged`
    ''' relies on that to skip relabeling.
    ''' </summary>
    Dim dsGrafico As New DataSet
    Dim dsTabelas As New DataSet
    Dim wl_primeira As Boolean = True

    Private Sub frmSegurosAtivos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_primeira = True
        ' `inicializa_combos` reads Rows(0) of every lookup table, so it runs only after a
        ' successful load; otherwise the form is disposed.
        If carrega_dataset() = False Then
            Me.Dispose()
        Else
            Call inicializa_combos()
        End If
    End Sub

    ''' <summary>
    ''' Each filter starts at option 2 with its combo disabled but preset to the first row's code,
    ''' so a value exists once the user switches to option 1. Each lookup table needs at least one
    ''' row.
    ''' </summary>
    Function inicializa_combos() As Boolean
        optRamo.EditValue = 2
        cRamo.Enabled = False
        cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0)("codigo")

        optSeguradora.EditValue = 2
        cSeguradora.Enabled = False
        cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0)("codigo")

        optProdutor.EditValue = 2
        cProdutor.Enabled = False
        cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0)("codprod")

        optTipo.EditValue = 2
        cTipo.Enabled = False
        cTipo.EditValue = dsTabelas.Tables("a_tipoproposta").Rows(0)("codigo")

        optVer.EditValue = 1


        ' Users with `cod_tipo` 3 are locked to option 1 with their own producer code, so every
        ' chart request is filtered to that producer.
        If stUsuario.cod_tipo = 3 Then
            optProdutor.EditValue = 1
            optProdutor.Enabled = False
            cProdutor.Enabled = False
            cProdutor.EditValue = stUsuario.cod_produtor
        Else
            optProdutor.Enabled = True
        End If



        Return True
    End Function


    ''' <summary>
    ''' Builds the request list of table, columns and sort order, then fetches all four tables in
    ''' one call. It returns False after showing an error if the result has no tables or any
    ''' exception occurs.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim ds_tabelas As New dsApoio.TabelasSelectDataTable
        Call inserir_pedido_select(ds_tabelas, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(ds_tabelas, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        Call inserir_pedido_select(ds_tabelas, "produtores", "produtores", "codprod,nome", "", 0, "", 0, "codprod")
        Call inserir_pedido_select(ds_tabelas, "a_tipoproposta", "a_tipoproposta", "*", "", 0, "", 0, "codigo")

        dsTabelas.Tables.Clear()
        dsGrafico.Tables.Clear()

        Dim wr As webSyteLio.ServiceSoapClient
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, ds_tabelas)
            Else
                wr = New webSyteLio.ServiceSoapClient
                ' The client returned by `criar_obj_web(0)` replaces the one constructed on the
                ' line above.
                wr = criar_obj_web(0)
                dsTabelas = wr.carrega_lista_tabelas(wc_wregcliente, ds_tabelas)
            End If

            Call fechar_aguardando()
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Dim i As Integer
            ' Drops the first proposal type with codigo 4 so it cannot be chosen. The loop exits
            ' right after Delete because a deleted row stays in Rows until AcceptChanges.
            For i = 0 To dsTabelas.Tables("a_tipoproposta").Rows.Count - 1
                With dsTabelas.Tables("a_tipoproposta").Rows(i)
                    If .Item("codigo") = 4 Then
                        .Delete()
                        Exit For
                    End If
                End With
            Next
            ' Commits the deletion so the row leaves the collection and the binding no longer
            ' shows it.
            dsTabelas.Tables("a_tipoproposta").AcceptChanges()

            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            AtipopropostaBindingSource.DataSource = dsTabelas.Tables("a_tipoproposta")

            Return True
        Catch ex As Exception
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Call carrega_graficos()
    End Sub
    Function carrega_graficos() As Boolean
        ' On reloads, clears the previous chart rows before the service result replaces the
        ' dataset.
        If dsGrafico.Tables.Count <> 0 Then
            dsGrafico.Tables("ramo").Rows.Clear()
            dsGrafico.Tables("seguradora").Rows.Clear()
            dsGrafico.Tables("produtor").Rows.Clear()
            dsGrafico.Tables("tipo").Rows.Clear()
        End If

        ' 0 means "no filter". With `optRamo` at 2, `wc_ramo` stays 0 whatever `cRamo` shows.
        Dim wc_ramo, wc_seguradora, wc_produtor, wc_tipo As Integer
        wc_ramo = 0 : wc_seguradora = 0 : wc_produtor = 0 : wc_tipo = 0
        If optRamo.EditValue = 1 Then wc_ramo = cRamo.EditValue
        If optSeguradora.EditValue = 1 Then wc_seguradora = cSeguradora.EditValue
        If optProdutor.EditValue = 1 Then wc_produtor = cProdutor.EditValue
        If optTipo.EditValue = 1 Then wc_tipo = cTipo.EditValue

        Dim wr As webSyteLio.ServiceSoapClient
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsGrafico = webservicelocal.dsGrafico_seguros_ativos(wc_wregcliente, wc_ramo, wc_seguradora, wc_produtor, wc_tipo)
            Else
                wr = New webSyteLio.ServiceSoapClient
                wr = criar_obj_web(0)
                dsGrafico = wr.dsGrafico_seguros_ativos(wc_wregcliente, wc_ramo, wc_seguradora, wc_produtor, wc_tipo)
            End If
            Call fechar_aguardando()
            If dsGrafico.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Must run before `gerar_legendas`, which builds each label from `descricao_original`.
            ' Without it, labels would come from an empty or stale original.
            Call preencher_descricao_original(dsGrafico.Tables("ramo"))
            Call preencher_descricao_original(dsGrafico.Tables("seguradora"))
            Call preencher_descricao_original(dsGrafico.Tables("produtor"))
            Call preencher_descricao_original(dsGrafico.Tables("tipo"))


            Call gerar_legendas(dsGrafico.Tables("ramo"))
            Call gerar_legendas(dsGrafico.Tables("seguradora"))
            Call gerar_legendas(dsGrafico.Tables("produtor"))
            Call gerar_legendas(dsGrafico.Tables("tipo"))

            ' Commits the relabeling so the bound tables carry no pending row edits.
            dsGrafico.AcceptChanges()

            ramosBindingSource1.DataSource = dsGrafico.Tables("ramo")
            seguradorasBindingSource1.DataSource = dsGrafico.Tables("seguradora")
            produtoresBindingSource1.DataSource = dsGrafico.Tables("produtor")
            tiposBindingSource1.DataSource = dsGrafico.Tables("tipo")

            Return True
        Catch ex As Exception
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Relabels the already loaded tables in the newly chosen mode without calling the service.
    ''' </summary>
    Private Sub optVer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optVer.SelectedIndexChanged
        If dsGrafico.Tables.Count = 0 Then Exit Sub
        Call gerar_legendas(dsGrafico.Tables("ramo"))
        Call gerar_legendas(dsGrafico.Tables("seguradora"))
        Call gerar_legendas(dsGrafico.Tables("produtor"))
        Call gerar_legendas(dsGrafico.Tables("tipo"))
    End Sub

    ''' <summary>
    ''' Saves the server description so repeated relabeling starts from the original text instead of
    ''' stacking suffixes.
    ''' </summary>
    Function preencher_descricao_original(ByVal tb As DataTable) As Boolean
        Dim i As Integer
        For i = 0 To tb.Rows.Count - 1
            With tb.Rows(i)
                .Item("descricao_original") = .Item("descricao")
            End With
        Next

        tb.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' The first pass sums `qtd` and the second computes each row's share rounded to 2 decimals.
    ''' With qtd 30 and 70 the total is 100, giving "X/30" when `optVer` is 1 or "X = 30 %"
    ''' otherwise. Format "n0" adds group separators and no decimals.
    ''' </summary>
    Function gerar_legendas(ByVal tb As DataTable) As Boolean
        Dim i As Integer

        Dim wc_t, wc_perc As Single
        wc_t = 0 : wc_perc = 0
        For i = 0 To tb.Rows.Count - 1
            With tb.Rows(i)
                wc_t += .Item("qtd")
            End With
        Next
        For i = 0 To tb.Rows.Count - 1
            With tb.Rows(i)
                wc_perc = Math.Round(.Item("qtd") * 100 / wc_t, 2)
                If optVer.EditValue = 1 Then
                    .Item("descricao") = .Item("descricao_original") & "/" & Format(.Item("qtd"), "n0")
                Else
                    .Item("descricao") = .Item("descricao_original") & " = " & wc_perc & " %"
                End If
            End With
        Next

        tb.AcceptChanges()
        Return True
    End Function


    ''' <summary>
    ''' Enables `cRamo` only when option 1 is chosen. Its value is read in `carrega_graficos` only
    ''' in that case.
    ''' </summary>
    Private Sub optRamo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optRamo.SelectedIndexChanged
        If optRamo.EditValue = 1 Then
            cRamo.Enabled = True
        Else
            cRamo.Enabled = False
        End If
    End Sub

    Private Sub optSeguradora_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optSeguradora.SelectedIndexChanged
        If optSeguradora.EditValue = 1 Then
            cSeguradora.Enabled = True
        Else
            cSeguradora.Enabled = False
        End If
    End Sub

    Private Sub optProdutor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optProdutor.SelectedIndexChanged
        If optProdutor.EditValue = 1 Then
            cProdutor.Enabled = True
        Else
            cProdutor.Enabled = False
        End If
    End Sub

    Private Sub optTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipo.SelectedIndexChanged
        If optTipo.EditValue = 1 Then
            cTipo.Enabled = True
        Else
            cTipo.Enabled = False
        End If
    End Sub

   
    ''' <summary>
    ''' Closes the form by disposing it, as the load path does on failure.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
