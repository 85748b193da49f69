' Runs the toolbar commands of this form for the loaded proposal: deleting all its financial
' entries through a web service, opening the parcel receipt dialog, switching the "sem movimento"
' status, showing the history dialog, and saving or deleting grid layouts. The commands read and
' write the shared dsFinanceiroWeb tables com_cabec, seg_parcelas and seg_proposta, and the
' VariaveisPublicas.stFinanceiro structure, which carries settings into the dialog and its confirm
' flag back out. After a delete or a confirmed dialog, the grids are reloaded with
' prepara_grids_dataset_inicio and confirmaoutras is set to True.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraBars
Imports DevExpress.XtraTab
Imports DevExpress.XtraTab.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.Management
Imports DevExpress.Utils

Partial Public Class frmFinanceiroSeguro
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Deletes every financial entry of the proposal in one server call. It is refused when
    ''' qualquer_lancamento_baixado reports a settled entry. The proposal code is always read from
    ''' the first com_cabec row, whatever grid row is selected.
    ''' </summary>
    Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        Dim vp_cod_proposta As Integer
        Dim vl_conectado As Boolean
        Dim vl_retorno As New DataTable

        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Exit Sub

        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        If qualquer_lancamento_baixado() Then
            Rotinas.mensagem("Atenção!", "Existem lançamentos baixados. Esta opção não pode ser utilizada para esta proposta.")
            Exit Sub
        End If

        vp_cod_proposta = CInt(dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("cod_proposta"))

        If Not Rotinas.confirma("Excluir Todos", "Pode excluir todos os lançamentos financeiros desta proposta ?", True) Then Exit Sub

        vl_conectado = True
        ' When wc_tipoacesso is "D", the call goes through webservicelocal; otherwise a SOAP
        ' client comes from Rotinas.criar_obj_web(0). In both branches an exception only clears
        ' vl_conectado, and Finally closes the waiting indicator even on failure.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Call Rotinas.exibir_aguardando()

                vl_retorno = webservicelocal.frmFinanceiroSeguro_ExcluirTodos(VariaveisPublicas.wc_wregcliente, vp_cod_proposta)

            Catch ex As Exception
                vl_conectado = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Call Rotinas.exibir_aguardando()
                Dim scx As webSyteLio.ServiceSoapClient
                scx = New webSyteLio.ServiceSoapClient
                scx = Rotinas.criar_obj_web(0)

                vl_retorno = scx.frmFinanceiroSeguro_ExcluirTodos(VariaveisPublicas.wc_wregcliente, vp_cod_proposta)

            Catch ex As Exception
                vl_conectado = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        End If

        If Not vl_conectado Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The returned table is read as one row, where vf tells success and mensagem holds the
        ' error text shown to the user.
        If vl_retorno.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(vl_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        prepara_grids_dataset_inicio()
        VariaveisPublicas.stFinanceiro.confirmaoutras = True
    End Sub
    ''' <summary>
    ''' Opens frmAlteraParcelaCliente in receipt mode for one header. With a single com_cabec row,
    ''' that row is used directly. With more rows, the index comes from Rotinas.wn_linhadev on
    ''' GridView1, so it must match the com_cabec row order. The obs column, trimmed, is passed as
    ''' the title number.
    ''' </summary>
    Private Sub cmdReciboParcela_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdReciboParcela.ItemClick
        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 0 Then Exit Sub
        If dsFinanceiroWeb.Tables("seg_parcelas").Rows.Count = 0 Then Exit Sub

        If Not Rotinas.linha_valida(GridView1) Then Exit Sub

        If dsFinanceiroWeb.Tables("com_cabec").Rows.Count = 1 Then
            VariaveisPublicas.stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("codigo")
            VariaveisPublicas.stFinanceiro.numerotitulo = Trim(dsFinanceiroWeb.Tables("com_cabec").Rows(0).Item("obs"))
        Else
            VariaveisPublicas.stFinanceiro.codigocabec = dsFinanceiroWeb.Tables("com_cabec").Rows(Rotinas.wn_linhadev(GridView1)).Item("codigo")
            VariaveisPublicas.stFinanceiro.numerotitulo = Trim(dsFinanceiroWeb.Tables("com_cabec").Rows(Rotinas.wn_linhadev(GridView1)).Item("obs"))
        End If


        ' A header code of 0 stops here, so the dialog never opens.
        If VariaveisPublicas.stFinanceiro.codigocabec = 0 Then Exit Sub

        ' confirma is reset first, so the reload below runs only when the dialog sets it to True.
        ' restituicao False and reciboparcela True choose the dialog's mode.
        VariaveisPublicas.stFinanceiro.confirma = False
        VariaveisPublicas.stFinanceiro.restituicao = False
        VariaveisPublicas.stFinanceiro.reciboparcela = True
        Call Rotinas.abrir_form(frmAlteraParcelaCliente, True)

        If VariaveisPublicas.stFinanceiro.confirma Then
            VariaveisPublicas.stFinanceiro.confirmaoutras = True
            prepara_grids_dataset_inicio()

        End If
    End Sub
    ''' <summary>
    ''' Switches the sem_movimento flag of the single seg_proposta row. Turning it on is refused
    ''' while any com_cabec entry exists. The local row changes only after mudar_status_movimento
    ''' returns True. AcceptChanges then stops the dataset from marking the row as modified.
    ''' </summary>
    Private Sub cmdStatusMovimento_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdStatusMovimento.ItemClick
        Dim vl_retorno As Boolean

        If dsFinanceiroWeb.Tables("seg_proposta").Rows(0).Item("sem_movimento") Then
            If Not Rotinas.confirma("Status Movimento", "Pode tirar a proposta do status de SEM MOVIMENTO ?", True) Then Exit Sub
            vl_retorno = mudar_status_movimento(False)
            If vl_retorno Then
                dsFinanceiroWeb.Tables("seg_proposta").Rows(0).Item("sem_movimento") = False
                dsFinanceiroWeb.Tables("seg_proposta").Rows(0).AcceptChanges()
                visualizacao_sem_movimento(False)
            End If
        Else
            If dsFinanceiroWeb.Tables("com_cabec").Rows.Count <> 0 Then
                Rotinas.mensagem("Atenção!", "Para deixar a proposta como SEM MOVIMENTO, não pode haver lançamento financeiro.")
                Exit Sub
            End If

            If Not Rotinas.confirma("Status Movimento", "Pode colocar a proposta no status de SEM MOVIMENTO ?", True) Then Exit Sub
            vl_retorno = mudar_status_movimento(True)
            If vl_retorno Then
                dsFinanceiroWeb.Tables("seg_proposta").Rows(0).Item("sem_movimento") = True
                dsFinanceiroWeb.Tables("seg_proposta").Rows(0).AcceptChanges()
                visualizacao_sem_movimento(True)
            End If
        End If

    End Sub
    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        frmHistoricoFinanceiro.ShowDialog()
    End Sub
    ''' <summary>
    ''' Saves the layouts of all four grids under the form name with the suffixes 1 to 4. Only the
    ''' last call passes True.
    ''' </summary>
    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        Call Rotinas.salvar_layout_grid(GridView1, Me.Name & "1", False)
        Call Rotinas.salvar_layout_grid(GridView2, Me.Name & "2", False)
        Call Rotinas.salvar_layout_grid(GridView3, Me.Name & "3", False)
        Call Rotinas.salvar_layout_grid(GridView4, Me.Name & "4", True)
    End Sub

    ''' <summary>
    ''' Layouts 2 to 4 are deleted only when deleting layout 1 returns True. Only that first call
    ''' passes True.
    ''' </summary>
    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        If Rotinas.excluir_layout_grid(Me.Name & "1", True) Then
            Rotinas.excluir_layout_grid(Me.Name & "2", False)
            Rotinas.excluir_layout_grid(Me.Name & "3", False)
            Rotinas.excluir_layout_grid(Me.Name & "4", False)
        End If
    End Sub

    ''' <summary>
    ''' Disposes the form instead of calling Close.
    ''' </summary>
    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub

End Class
