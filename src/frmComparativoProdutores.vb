' Loads two lookup lists from a server and sets the filter defaults. The user then picks a period,
' a date basis and optional ramo and seguradora filters, and the search button fetches a producer
' comparison dataset into dsWeb. Its producao, comissao and quantity tables feed the binding
' sources. dsWeb is shared with the optEmitidos handler, which swaps the quantity table between
' qtd_emissao and qtd_vigencia without another fetch. Both server calls use webservicelocal when
' wc_tipoacesso is "D" and a SOAP client from criar_obj_web otherwise.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar

Public Class frmComparativoProdutores
    Public dsTabelas As New DataSet
    Public dsWeb As New DataSet
    Private Sub frmComparativoProdutores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On failure the form disposes itself before inicia_combos runs, because inicia_combos
        ' reads row 0 of the loaded tables.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        inicia_combos()
    End Sub
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        aciona_data_completa(Me.dtInicioData, Me.dtFinalData)
    End Sub

    Function carrega_dataset() As Boolean

        Dim dtPedidos As New dsApoio.TabelasSelectDataTable


        ' Both lookups go in one request, each asking for codigo and descricao ordered by
        ' descricao, with the remaining arguments empty or zero.
        inserir_pedido_select(dtPedidos, "ramos", "ramos", "codigo,descricao", "", 0, "", 0, "descricao")
        inserir_pedido_select(dtPedidos, "seguradoras", "seguradoras", "codigo,descricao", "", 0, "", 0, "descricao")
        ' Clearing both datasets and the EvolucaoProducao rows starts each load from an empty
        ' state.
        dsTabelas.Tables.Clear()
        dsWeb.Tables.Clear()
        DsConsultas.EvolucaoProducao.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dtPedidos)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ' The client built on the line above is replaced by the one criar_obj_web(0)
                ' returns.
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wc_wregcliente, dtPedidos)
            End If
            fechar_aguardando()
            ' A reply with no tables is treated as a failure, the same as an exception.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.RamosBindingSource.DataSource = dsTabelas.Tables("ramos")
            Me.SeguradorasBindingSource.DataSource = dsTabelas.Tables("seguradoras")
            Return True
        Catch ex As Exception

            erro_comum(ex.Message)
            Return False
        End Try


    End Function
    Function inicia_combos() As Boolean

        ' The default period is the current month, running from its first day to its last day.
        Me.dtInicioData.DateTime = primeiro_dia(Today)
        Me.dtFinalData.DateTime = ultimo_dia(Today)
        Me.optData.EditValue = 1
        Me.optEmitidos.EditValue = 1
        Me.rRamo.Checked = False
        Me.cRamo.Enabled = False
        ' Each combo preselects the codigo of its table's first row, so each lookup table needs at
        ' least one row.
        Me.cRamo.EditValue = dsTabelas.Tables("ramos").Rows(0)("codigo")
        Me.rSeguradora.Checked = False
        Me.cSeguradora.Enabled = False
        Me.cSeguradora.EditValue = dsTabelas.Tables("seguradoras").Rows(0)("codigo")
        Me.optCorretora.EditValue = True
        Return True
    End Function
    Private Sub rRamo_CheckedChanged(sender As Object, e As EventArgs) Handles rRamo.CheckedChanged
        Me.cRamo.Enabled = Me.rRamo.Checked
    End Sub
    Private Sub rSeguradora_CheckedChanged(sender As Object, e As EventArgs) Handles rSeguradora.CheckedChanged
        Me.cSeguradora.Enabled = Me.rSeguradora.Checked
    End Sub
    Private Sub optEmitidos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmitidos.SelectedIndexChanged
        ' Before the first successful search dsWeb has no tables, so changing this option does
        ' nothing.
        If dsWeb.Tables.Count = 0 Then Exit Sub
        If Me.optEmitidos.EditValue = 1 Then
            Me.qtdBindingSource1.DataSource = dsWeb.Tables("qtd_emissao")
        Else
            Me.qtdBindingSource1.DataSource = dsWeb.Tables("qtd_vigencia")

        End If

    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim iRamo As Integer = 0
        Dim iSeguradora As Integer = 0
        Dim dtInicio As Date
        Dim dtFinal As Date

        ' An unchecked filter is sent as 0, and a checked one sends the selected codigo.
        If Me.rRamo.Checked Then iRamo = Me.cRamo.EditValue
        If Me.rSeguradora.Checked Then iSeguradora = Me.cSeguradora.EditValue

        DsConsultas.EvolucaoProducao.Rows.Clear()
        dsWeb.Tables.Clear()

        ' Both dates pass through data12 before they are sent to the server.
        dtInicio = data12(Me.dtInicioData.DateTime)
        dtFinal = data12(Me.dtFinalData.DateTime)

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' optData chooses the date basis, and optCorretora's value is passed to the server
                ' unchanged.
                dsWeb = webservicelocal.dsGraficoComparativoProdutores(wc_wregcliente, dtInicio, dtFinal, Me.optData.EditValue, iRamo, iSeguradora, Me.optCorretora.EditValue)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                dsWeb = ws.dsGraficoComparativoProdutores(wc_wregcliente, dtInicio, dtFinal, Me.optData.EditValue, iRamo, iSeguradora, Me.optCorretora.EditValue)
            End If
            fechar_aguardando()
            If dsWeb.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

        Catch ex As Exception

            erro_comum(ex.Message)
            Exit Sub
        End Try
        ' The grids are rebound only after a non-empty reply, since every failure path exits
        ' before this point.
        Me.ComparativoprodutorBindingSource.DataSource = dsWeb.Tables("producao")
        Me.comissaoBindingSource1.DataSource = dsWeb.Tables("comissao")
        ' Keep this choice in step with optEmitidos_SelectedIndexChanged, since both pick the
        ' quantity table the same way.
        If Me.optEmitidos.EditValue = 1 Then
            Me.qtdBindingSource1.DataSource = dsWeb.Tables("qtd_emissao")
        Else
            Me.qtdBindingSource1.DataSource = dsWeb.Tables("qtd_vigencia")

        End If
    End Sub

    Private Sub frmComparativoProdutores_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Dim height As Double
        Dim knh As Integer

        ' 50 pixels are reserved and the rest is split into thirds for the four frames. For
        ' example, a height of 650 gives 600 / 3 = 200 per frame.
        height = Me.Size.Height - 50

        knh = Math.Round(height / 3, 0)
        Me.fra1.Size = New Point(Me.fra1.Size.Width, knh)
        Me.fra2.Size = New Point(Me.fra2.Size.Width, knh)

        Me.fra3.Size = New Point(Me.fra3.Size.Width, knh)
        Me.fra4.Size = New Point(Me.fra4.Size.Width, knh)

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving disposes the form directly rather than calling Close.
        Me.Dispose()
        Exit Sub
    End Sub


End Class
