' Builds the filter screen for the vidas query and runs it. On load, carrega_dataset fetches the
' ramos, seguradoras and produtores tables into dsTabelas, binds them to the combos and sets
' defaults. Each checkbox enables its combo, optEmissao enables the date range, and the client
' frame fills or clears wn_clienteescolhido. SimpleButton1_Click turns these choices into
' parameters, fills dsConsulta from webservicelocal or the SOAP client depending on wc_tipoacesso,
' and passes it to preencher_tabelas. Both loads first clear the same DsConsultas tables.
Partial Public Class frmConsultaVidas
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmConsultaVidas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself and leaves, so none of the defaults below are
        ' set.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' CheckedChanged fires only on a change, so Enabled is also set here to match the
        ' unchecked state.
        rRamo.Checked = False
        cRamo.Enabled = False
        ' A lookup table may hold no rows, so Rows(0) is read only when a row exists. The combo gets
        ' a value even while disabled whenever its table has rows.
        If dsTabelas.Tables("ramos").Rows.Count > 0 Then
            cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0)("codigo")
        End If

        rSeguradora.Checked = False
        cSeguradora.Enabled = False
        If dsTabelas.Tables("seguradoras").Rows.Count > 0 Then
            cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0)("codigo")
        End If

        rProdutor.Checked = False
        cProdutor.Enabled = False
        If dsTabelas.Tables("produtores").Rows.Count > 0 Then
            cProdutor.EditValue = dsTabelas.Tables("produtores").Rows(0)("codprod")
        End If

        lblCliente.Text = ""
        ' A value of 0 means no client is chosen, and the search button sends it unchanged.
        wn_clienteescolhido = 0

        optEmissao.EditValue = 1

        dtInicioData.DateTime = primeiro_dia(Today)
        dtFinalData.DateTime = ultimo_dia(Today)
        ' These match option 1, which optEmissao_SelectedIndexChanged also pairs with disabled
        ' dates.
        dtInicioData.Enabled = False
        dtFinalData.Enabled = False

        ' Users with cod_tipo 3 are locked to their own producer. Setting Checked to True fires
        ' the handler, which enables cProdutor, so it is disabled again afterwards. The search
        ' then always sends stUsuario.cod_produtor.
        If stUsuario.cod_tipo = 3 Then
            rProdutor.Checked = True
            rProdutor.Enabled = False
            cProdutor.Enabled = False
            cProdutor.EditValue = stUsuario.cod_produtor
        Else
            rProdutor.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each request row names a table, its columns and its sort column. Returns False after showing
    ''' a message if the call throws or returns no tables.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        Dim dsTabelasSelecionar As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(dsTabelasSelecionar, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsTabelasSelecionar, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsTabelasSelecionar, "produtores", "produtores", "codprod,nome,email,corretora", "", 0, "", 0, "codprod")

        ' Empties the old lookups before the call.
        dsTabelas.Tables.Clear()

        ' Clears result rows so grids show nothing from an earlier query.
        Me.DsConsultas.vidasdetalhado.Rows.Clear()
        Me.DsConsultas.vidasfaixaetaria.Rows.Clear()
        Me.DsConsultas1.vidasfaixaetaria.Rows.Clear()
        Me.DsConsultas2.vidasfaixaetaria.Rows.Clear()
        Me.DsConsultas.gvidaramo.Rows.Clear()
        Me.DsConsultas.gvidaseguradora.Rows.Clear()
        Me.DsConsultas.gvidaprodutor.Rows.Clear()
        Me.DsConsultas.vidasdetalhadocliente.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" calls webservicelocal directly. Any other value goes through the
            ' SOAP client.
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsTabelasSelecionar)
            Else
                Dim webSyteLio_Service As New webSyteLio.ServiceSoapClient
                ' The client built with New is replaced by the one from criar_obj_web(0).
                webSyteLio_Service = criar_obj_web(0)
                dsTabelas = webSyteLio_Service.carrega_lista_tabelas(wc_wregcliente, dsTabelasSelecionar)
            End If
            fechar_aguardando()
            ' A dataset with no tables counts as a failed load, the same as an exception.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            ProdutoresBindingSource.DataSource = dsTabelas.Tables("produtores")
            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        cRamo.Enabled = rRamo.Checked
    End Sub

    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        cSeguradora.Enabled = rSeguradora.Checked
    End Sub

    Private Sub rProdutor_CheckedChanged(sender As Object, e As EventArgs) Handles rProdutor.CheckedChanged
        cProdutor.Enabled = rProdutor.Checked
    End Sub

    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        ' Only value 1 disables the range, and any other option enables both pickers.
        If optEmissao.EditValue = 1 Then
            dtInicioData.Enabled = False
            dtFinalData.Enabled = False
        Else
            dtInicioData.Enabled = True
            dtFinalData.Enabled = True
        End If

    End Sub

    Private Sub fraCliente_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCliente.CustomButtonClick
        ' Tag 1 opens the client search, and tag 2 clears the chosen client.
        Select Case e.Button.Properties.Tag
            Case 1
                ' Resetting confirma means closing the dialog without confirming leaves the
                ' previous client in place.
                stClienteSeleciona.confirma = False
                stClienteSeleciona.codtipo = 1
                stClienteSeleciona.buscatodos = True
                stClienteSeleciona.novocadastro = False
                stClienteSeleciona.codclirelaciona = 0
                frmBuscarCadastro.ShowDialog()
                If Not stClienteSeleciona.confirma Then
                    Exit Sub
                End If

                lblCliente.Text = stClienteSeleciona.nome
                wn_clienteescolhido = stClienteSeleciona.codcli
            Case 2
                lblCliente.Text = ""
                wn_clienteescolhido = 0
        End Select

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Each code stays 0 when its checkbox is off. For example, with only rSeguradora checked,
        ' the ramo and produtor codes are sent as 0.
        Dim codigo_ramo As Integer = 0
        Dim codigo_seguradora As Integer = 0
        Dim codigo_produtor As Integer = 0
        Dim msomentevalidos As Boolean = False

        If rRamo.Checked Then
            codigo_ramo = cRamo.EditValue
        End If
        If rSeguradora.Checked Then
            codigo_seguradora = cSeguradora.EditValue
        End If
        If rProdutor.Checked Then
            codigo_produtor = cProdutor.EditValue
        End If
        ' Only option 2 sets msomentevalidos. With any other option, it is sent as False.
        If optEmissao.EditValue = 2 Then
            msomentevalidos = True
        End If

        dsConsulta.Tables.Clear()

        Me.DsConsultas.vidasdetalhado.Rows.Clear()
        Me.DsConsultas.vidasfaixaetaria.Rows.Clear()
        Me.DsConsultas1.vidasfaixaetaria.Rows.Clear()
        Me.DsConsultas2.vidasfaixaetaria.Rows.Clear()
        Me.DsConsultas.gvidaramo.Rows.Clear()
        Me.DsConsultas.gvidaseguradora.Rows.Clear()
        Me.DsConsultas.gvidaprodutor.Rows.Clear()
        Me.DsConsultas.vidasdetalhadocliente.Rows.Clear()

        ' Both dates go through data12 and are always sent, even while the pickers are disabled.
        Dim wdata_inicio As Date = data12(dtInicioData.DateTime)
        Dim wdata_final As Date = data12(dtFinalData.DateTime)

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsConsulta = webservicelocal.dsConsultaVidas(wc_wregcliente, codigo_ramo, codigo_seguradora, codigo_produtor, wn_clienteescolhido, msomentevalidos, wdata_inicio, wdata_final)
            Else
                Dim webSyteLio_Service As New webSyteLio.ServiceSoapClient
                webSyteLio_Service = criar_obj_web(0)
                dsConsulta = webSyteLio_Service.dsConsultaVidas(wc_wregcliente, codigo_ramo, codigo_seguradora, codigo_produtor, wn_clienteescolhido, msomentevalidos, wdata_inicio, wdata_final)
            End If
            fechar_aguardando()
            ' Stops before preencher_tabelas when the server returns no tables, so the grids stay
            ' empty.
            If dsConsulta.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub

            End If
            ' Expanding the groups after filling shows all rows of the grouped GridView1 at once.
            preencher_tabelas()
            GridView1.ExpandAllGroups()
        Catch ex As Exception
            erro_comum(ex.Message)
        End Try


    End Sub

End Class
