' A form that lists the history entries of the current claim, either the insured's or the third
' party's depending on stSinistro.tipohistorico. On load it sets the title and calls
' carrega_dataset, which fetches users, history and third parties through webservicelocal or a
' SOAP client and binds them to the grid. Include and edit open a maintenance dialog, with the
' global wc_operacao telling it the mode. Delete asks the server first and then removes the row
' locally. Print copies the history into a dsSinistro and previews rptHistoricoSinistro.
Imports System.IO
Imports DevExpress.XtraReports.UI

Public Class frmSinistroHistoricoTerceiro
    ''' <summary>
    ''' Public, and replaced by a new table object on each carrega_dataset call, so the binding
    ''' sources are pointed at it again after every load.
    ''' </summary>
    Public tbMovimento As New DataTable
    Private tbUsuarios As New DataTable
    Public tbTerceiros As New DataTable
    Private Sub frmSinistroHistoricoTerceiro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rotinas.carregar_layout_grid(GridView1, Me.Name)
        ' "S" gives the insured title; any other value, empty included, gives the third-party
        ' title.
        If stSinistro.tipohistorico = "S" Then
            Me.Text = "Histórico do Sinistro - Segurado"
        Else
            Me.Text = "Histórico do Sinistro - Terceiro"
        End If

        ' The error text has already been shown inside carrega_dataset, so a failed load just
        ' disposes the form.
        If Not carrega_dataset() Then
            Me.Dispose()

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when all three server tables arrive and tb_Vazia reports none of them as
    ''' empty. The server results take the place of the table objects; the Rows.Clear calls below
    ''' empty only the instances that are currently bound.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbMovimento.Rows.Clear()
        tbUsuarios.Rows.Clear()
        tbTerceiros.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" goes through webservicelocal; any other access type uses the SOAP client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then

                tbUsuarios = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
                tbMovimento = webservicelocal.dsSinistro_SinistrosCarregaHistorico(wc_wregcliente, stSinistro.codigo, stSinistro.tipohistorico)
                tbTerceiros = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "sinistro_terceiro", "nome", "cod_processo", stSinistro.codigo)

            Else
                Dim conweb As New webSyteLio.ServiceSoapClient()
                conweb = criar_obj_web(0)
                tbUsuarios = conweb.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")
                tbMovimento = conweb.dsSinistro_SinistrosCarregaHistorico(wc_wregcliente, stSinistro.codigo, stSinistro.tipohistorico)
                tbTerceiros = conweb.carrega_cadastro_padrao_int(wc_wregcliente, "sinistro_terceiro", "nome", "cod_processo", stSinistro.codigo)

            End If
            fechar_aguardando()
            ' Or evaluates all three checks. Any single empty table fails the whole load.
            If tb_Vazia(tbMovimento) Or tb_Vazia(tbUsuarios) Or tb_Vazia(tbTerceiros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' Binding happens only after the emptiness check, so a failed load leaves the sources
            ' on the previous, now cleared, tables.
            Me.UsuariosBindingSource.DataSource = Me.tbUsuarios
            SinistrohistoricoBindingSource.DataSource = tbMovimento
            Me.SinistroterceiroBindingSource.DataSource = tbTerceiros

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' wc_operacao must be set before ShowDialog, because the shared maintenance dialog reads
        ' the mode from it.
        wc_operacao = "I"
        frmSinistroHistoricoTerceiroManutencao.ShowDialog()

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Editing proceeds only when linha_valida accepts GridView1's current row.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        wc_operacao = "A"
        frmSinistroHistoricoTerceiroManutencao.ShowDialog()
        ' Expands the focused row, which is the row that was just edited.
        GridView1.SetRowExpanded(GridView1.FocusedRowHandle, True)

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If Not confirma("Excluir", "Pode excluir o histórico ?", True) Then
            Exit Sub
        End If

        ' The same wn_linhadev index picks the code here and the row deleted below, so the grid
        ' selection has to stay the same in between.
        Dim cod As Integer = tbMovimento.Rows(wn_linhadev(GridView1))("codigo")
        ' vf records only a failed call. A refusal from the server comes back in the returned
        ' table instead.
        Dim vf As Boolean = True
        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmSinistroHistorico_Excluir(wc_wregcliente, cod, stSinistro.tipohistorico)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim conweb As New webSyteLio.ServiceSoapClient()
                conweb = criar_obj_web(0)
                tb = conweb.frmSinistroHistorico_Excluir(wc_wregcliente, cod, stSinistro.tipohistorico)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server replies with a table whose first row carries a vf success flag and a mensagem
        ' explaining a refusal.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' AcceptChanges right after Delete removes the row from the table outright instead of
        ' leaving it pending, so the grid drops it at once.
        tbMovimento.Rows(wn_linhadev(GridView1)).Delete()

        tbMovimento.AcceptChanges()

    End Sub
    Private Sub NavImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        imprime_historico_sinistro()

    End Sub

    ''' <summary>
    ''' Fills one header row from stSinistroImpressao and one detail row per tbMovimento row, in
    ''' table order. Returns True with no declared type.
    ''' </summary>
    Public Function imprime_historico_sinistro()

        Dim dsImprimir As New dsSinistro

        dsImprimir.cabec.Rows.Add()

        dsImprimir.cabec.Rows(0)("nomecliente") = stSinistroImpressao.nome
        dsImprimir.cabec.Rows(0)("dataaviso") = format_data(stSinistroImpressao.datasinistro)
        dsImprimir.cabec.Rows(0)("numeroaviso") = stSinistroImpressao.numroaviso
        dsImprimir.cabec.Rows(0)("numerovistoria") = stSinistroImpressao.numerovistoria
        dsImprimir.cabec.Rows(0)("naturezasinistro") = stSinistroImpressao.naturezasinistro
        dsImprimir.cabec.Rows(0)("statusprocesso") = stSinistroImpressao.statusprocesso

        Dim wind As Integer

        If stSinistro.tipohistorico = "S" Then

            ' With no history rows the loop body never runs and the report shows only the header.
            For wind = 0 To tbMovimento.Rows.Count - 1 Step 1

                dsImprimir.historico_segurado.Rows.Add()

                With dsImprimir.historico_segurado.Rows(dsImprimir.historico_segurado.Rows.Count - 1)

                    ' "d" is the short date pattern of the current culture.
                    .Item("data") = Format(tbMovimento.Rows(wind)("dtmovimento"), "d")
                    .Item("hora") = tbMovimento.Rows(wind)("hrmovimento").ToString
                    .Item("descricao") = tbMovimento.Rows(wind)("descricao")

                End With
            Next

        Else

            For wind = 0 To tbMovimento.Rows.Count - 1 Step 1

                dsImprimir.historico_terceiro.Rows.Add()

                With dsImprimir.historico_terceiro.Rows(dsImprimir.historico_terceiro.Rows.Count - 1)

                    .Item("data") = Format(tbMovimento.Rows(wind)("dtmovimento"), "d")
                    .Item("hora") = tbMovimento.Rows(wind)("hrmovimento").ToString
                    .Item("descricao") = tbMovimento.Rows(wind)("descricao")

                End With

            Next

        End If

        Dim rpt As New rptHistoricoSinistro

        Try

            Dim bt As Byte()
            ' Any failure while reading or decoding the logo bytes is swallowed, so the report
            ' still previews without a logo.
            bt = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("logo_imp")
            Dim ms As MemoryStream = New MemoryStream(bt)
            rpt.pctLogo.Image = System.Drawing.Image.FromStream(ms)

        Catch ex As Exception

        End Try

        rpt.DataSource = dsImprimir

        rpt.lblDataHora.Text = format_data(Today) + " - " + hora_atual() + " - Página:"
        ' Requires parametros_corretora to have a first row; the title and both labels above are
        ' set directly on the report.
        rpt.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome")

        ' Only the detail band whose table was filled above is made visible, keeping the band and
        ' the data in step.
        If stSinistro.tipohistorico = "S" Then
            rpt.detailHSegurado.Visible = True
            rpt.detailHTerceiro.Visible = False
            rpt.lblTitulo.Text = "Histórico do Sinistro - SEGURADO"
        Else
            rpt.detailHSegurado.Visible = False
            rpt.detailHTerceiro.Visible = True
            rpt.lblTitulo.Text = "Histórico do Sinistro - TERCEIRO"
        End If

        rpt.ShowPreview()

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under Me.Name, the same key that carregar_layout_grid reads in the
        ' Load handler.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)

    End Sub

End Class
