' Shows the history of one claim in a grid, for the insured or for a third party as
' stSinistro.tipohistorico selects, and prints it as a report. Data is loaded through
' webservicelocal when wc_tipoacesso is "D", and otherwise through a SOAP client from
' criar_obj_web(0). Include and alter set the global wc_operacao and open
' frmSinistroHistoricoManutencao. Delete first calls the service and removes the local row only
' when the service reports success. The globals stSinistro, wc_wregcliente and wc_tipoacesso must
' be set before the form loads.
Imports DevExpress.XtraReports.UI

Public Class frmSinistroHistorico

    ''' <summary>
    ''' Holds the loaded history rows and feeds the grid through SinistrohistoricoBindingSource;
    ''' delete and printing index into it directly.
    ''' </summary>
    Public tbMovimento As New DataTable
    Dim tbUsuarios As New DataTable


    Private Sub frmSinistroHistorico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restores the grid layout saved under the form name, the same key used by cmdSalvarLayout
        ' and cmdExcluirLayout.
        carregar_layout_grid(GridView1, Me.Name)

        ' "S" gives the insured caption; any other value gives the third-party caption.
        If stSinistro.tipohistorico = "S" Then
            Me.Text = "Histórico do Sinistro - Segurado"
        Else
            Me.Text = "Histórico do Sinistro - Terceiro"
        End If

        ' If loading fails, the form is disposed while it is still loading.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Both tables are replaced by the service results. Clearing them first empties the instances
    ''' the binding sources still hold, so a failed reload leaves the grid empty rather than showing
    ''' old rows.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbMovimento.Rows.Clear()
        tbUsuarios.Rows.Clear()

        Try
            exibir_aguardando()

            ' Both branches send the same client, claim code and history type; only the transport
            ' differs.
            If wc_tipoacesso = "D" Then

                'Usuários
                tbUsuarios = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")

                tbMovimento = webservicelocal.dsSinistro_SinistrosCarregaHistorico(wc_wregcliente, stSinistro.codigo, stSinistro.tipohistorico)

            Else

                ' The client actually used is the one returned by criar_obj_web(0), which replaces
                ' the new instance.
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)

                'Usuários
                tbUsuarios = ws.carrega_cadastro_padrao(wc_wregcliente, "usuarios", "nome", "")

                tbMovimento = ws.dsSinistro_SinistrosCarregaHistorico(wc_wregcliente, stSinistro.codigo, stSinistro.tipohistorico)


            End If

            fechar_aguardando()

            ' Or evaluates both checks, and either table being empty fails the whole load.
            If tb_Vazia(tbMovimento) Or tb_Vazia(tbUsuarios) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            'Atribui origem de dados as tabelas de domínio
            UsuariosBindingSource.DataSource = tbUsuarios

            ' The bindings are switched to the new tables only after both pass the emptiness
            ' check.
            SinistrohistoricoBindingSource.DataSource = tbMovimento

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' wc_operacao must be set before ShowDialog so the maintenance dialog knows whether to
        ' insert or alter.
        wc_operacao = "I"
        frmSinistroHistoricoManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        frmSinistroHistoricoManutencao.ShowDialog()
        ' Once the dialog closes, the focused row is expanded again.
        GridView1.SetRowExpanded(GridView1.FocusedRowHandle, True)
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        If Not confirma("Excluir", "Pode excluir o histórico ?", True) Then Exit Sub

        ' The key is read at the index wn_linhadev returns for the grid, and that same index picks
        ' the row deleted below.
        Dim wn_codigo As Integer = tbMovimento.Rows(wn_linhadev(GridView1))("codigo")
        ' Any exception on either path only sets wb_ok to False, so the user sees a generic
        ' connection message.
        Dim wb_ok As Boolean = True
        Dim tbResultado As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tbResultado = webservicelocal.frmSinistroHistorico_Excluir(wc_wregcliente, wn_codigo, stSinistro.tipohistorico)

            Catch ex As Exception
                wb_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)

                tbResultado = ws.frmSinistroHistorico_Excluir(wc_wregcliente, wn_codigo, stSinistro.tipohistorico)

            Catch ex As Exception
                wb_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If


        If Not wb_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' In the first result row, "vf" False means the server refused and "mensagem" holds its
        ' text.
        If tbResultado.Rows(0)("vf") = False Then
            erro_comum(tbResultado.Rows(0)("mensagem"))
        Else
            tbMovimento.Rows(wn_linhadev(GridView1)).Delete()
            ' AcceptChanges commits the deletion, so the row leaves the table instead of staying
            ' in the Deleted state.
            tbMovimento.AcceptChanges()
        End If

    End Sub

    Private Sub NavImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        imprime_historico_sinistro()
    End Sub

    ''' <summary>
    ''' Returns True in every case that reaches the end. The header is a single row 0 filled from
    ''' stSinistroImpressao.
    ''' </summary>
    Public Function imprime_historico_sinistro()

        'carrega objeto "DataSet"
        Dim ds As New dsSinistro


        'Cabeçalho do impresso
        ds.cabec.Rows.Add()
        ds.cabec.Rows(0)("nomecliente") = stSinistroImpressao.nome
        ds.cabec.Rows(0)("dataaviso") = format_data(stSinistroImpressao.datasinistro)
        ds.cabec.Rows(0)("numeroaviso") = stSinistroImpressao.numroaviso
        ds.cabec.Rows(0)("numerovistoria") = stSinistroImpressao.numerovistoria

        ds.cabec.Rows(0)("naturezasinistro") = stSinistroImpressao.naturezasinistro
        ds.cabec.Rows(0)("statusprocesso") = stSinistroImpressao.statusprocesso

        Dim i As Integer

        ' The same three fields go into historico_segurado or historico_terceiro, matching the
        ' detail band made visible further down.
        If stSinistro.tipohistorico = "S" Then


            For i = 0 To tbMovimento.Rows.Count - 1
                ds.historico_segurado.Rows.Add()

                With ds.historico_segurado.Rows(ds.historico_segurado.Rows.Count - 1)
                    ' "d" formats the date as a short date in the current culture; the hour is
                    ' copied as text.
                    .Item("data") = Format(tbMovimento.Rows(i)("dtmovimento"), "d")
                    .Item("hora") = tbMovimento.Rows(i)("hrmovimento").ToString
                    .Item("descricao") = tbMovimento.Rows(i)("descricao")
                End With

            Next
        Else

            For i = 0 To tbMovimento.Rows.Count - 1
                ds.historico_terceiro.Rows.Add()

                With ds.historico_terceiro.Rows(ds.historico_terceiro.Rows.Count - 1)
                    .Item("data") = Format(tbMovimento.Rows(i)("dtmovimento"), "d")
                    .Item("hora") = tbMovimento.Rows(i)("hrmovimento").ToString
                    .Item("descricao") = tbMovimento.Rows(i)("descricao")
                End With

            Next

        End If

        'Instancia impresso
        Dim rpt As New rptHistoricoSinistro


        'logo_imp
        Try
            ' A missing or unreadable logo falls into the empty Catch, and the report is still
            ' previewed without an image.
            Dim imageData As Byte()
            imageData = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("logo_imp")
            Dim ms As New System.IO.MemoryStream(imageData)
            rpt.pctLogo.Image = Image.FromStream(ms)
        Catch ex As Exception

        End Try

        rpt.DataSource = ds
        rpt.lblDataHora.Text = format_data(Today()) & " - " & hora_atual() & " - Página:"
        rpt.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome")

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
        ' Closing disposes the form rather than hiding it.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
