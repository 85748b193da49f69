' A form that sets one standard list of coverages and clauses for the items of the current
' proposal. On load it asks the server, in one request, for the coverage and clause catalogs of
' the proposal's line, for the two item-link tables and for the proposal's item keys. It binds
' those tables to the grids through the shared dsSeguro dataset. The user then fills the link
' tables from the catalogs. Saving sends the whole dataset, with two flags, to the server, which
' applies it to the items.
Imports DevExpress.XtraEditors

Public Class frmPadronizarCoberturasClausulas

    Public dsSeguro As New DataSet


    Private Sub frmPadronizarCoberturasClausulas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chkCoberturas.Checked = False
        chkClausulas.Checked = False


        ' The checkboxes start cleared, so both frames are enabled and both groups are included by
        ' default. If loading fails the form closes itself, because every handler below reads
        ' tables from dsSeguro.
        If Not carrega_datasets() Then Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True only when the server returned at least one table and the binding sources were
    ''' set. Every failure is reported to the user through erro_comum before returning False.
    ''' </summary>
    Function carrega_datasets() As Boolean
        Dim dt As New dsApoio.TabelasSelectDataTable

        ' Each call adds one row to dt giving a result table name, a source table, a column list,
        ' a filter field with its value and an ordering field. The catalogs are filtered by the
        ' proposal's line, the link tables by chaveitem 0, and the item list by the proposal key.
        Call inserir_pedido_select(dt, "coberturas", "coberturas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        Call inserir_pedido_select(dt, "clausulas", "clausulas", "*", "cod_ramo", stProposta.cod_ramo, "", 0, "ordem")
        Call inserir_pedido_select(dt, "seg_itenscobertura", "seg_itenscobertura", "*", "chaveitem", 0, "", 0, "chave")
        Call inserir_pedido_select(dt, "seg_itensclausula", "seg_itensclausula", "*", "chaveitem", 0, "", 0, "chave")
        Call inserir_pedido_select(dt, "seg_itens", "seg_itens", "chave", "chaveproposta", stProposta.chave, "", 0, "chave")

        ' If the request below throws, dsSeguro stays emptied rather than keeping old tables.
        dsSeguro.Tables.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" goes through the local service object; any other value goes through
            ' the SOAP client. Both receive the same client id and request table.
            If wc_tipoacesso = "D" Then
                dsSeguro = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dt)
            Else
                Dim objweb As New webSyteLio.ServiceSoapClient
                objweb = Rotinas.criar_obj_web(0)
                dsSeguro = objweb.carrega_lista_tabelas(wc_wregcliente, dt)
            End If
            Call fechar_aguardando()



            ' An empty result is treated as a failed load, even though no exception was raised.
            If dsSeguro.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CoberturasBindingSource.DataSource = dsSeguro.Tables("coberturas")

            ClausulasBindingSource.DataSource = dsSeguro.Tables("clausulas")

            SegitenscoberturaBindingSource.DataSource = dsSeguro.Tables("seg_itenscobertura")

            SegitensclausulaBindingSource.DataSource = dsSeguro.Tables("seg_itensclausula")

            Return True
        Catch ex As Exception
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Acts on the row selected in GridView1, in the item-coverage link table.
        Call excluir_linha_dataset_accept(GridView1, dsSeguro.Tables("seg_itenscobertura"))
    End Sub

    Private Sub GridControl2_DoubleClick(sender As Object, e As EventArgs) Handles GridControl2.DoubleClick
        If Not linha_valida(GridView2) Then Exit Sub
        ' Only a valid row in the coverage catalog grid is passed on, together with both tables
        ' and the current item key. The button handler below does the same thing.
        Call Rotinas.incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not linha_valida(GridView2) Then Exit Sub
        Call Rotinas.incluir_cobertura_geral(True, stItem.chaveitem, dsSeguro.Tables("Coberturas"), dsSeguro.Tables("seg_itenscobertura"), GridView2)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim vnLinha As Integer
        ' Users with cod_tipo 1 skip the check. All other users need a row with this cod_principal
        ' in their access table, and a result of 0 means no such row.
        If stUsuario.cod_tipo <> 1 Then
            vnLinha = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500230)
            If vnLinha = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If

        ' Adds a new coverage to the catalog of the proposal's line through its binding source, so
        ' the grid shows it.
        incluir_nova_cobertura_item(stProposta.cod_ramo, CoberturasBindingSource, dsSeguro.Tables("Coberturas"))
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Call excluir_linha_dataset_accept(GridView3, dsSeguro.Tables("seg_itensclausula"))
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        If Not linha_valida(GridView4) Then Exit Sub
        Call Rotinas.incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub GridControl4_DoubleClick(sender As Object, e As EventArgs) Handles GridControl4.DoubleClick
        If Not linha_valida(GridView4) Then Exit Sub
        Call Rotinas.incluir_clausulas_geral(True, stItem.chaveitem, dsSeguro.Tables("clausulas"), dsSeguro.Tables("seg_itensclausula"), GridView4)
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Dim vnLinha As Integer
        If stUsuario.cod_tipo <> 1 Then
            ' The same permission gate as for coverages, but with this code, before a new clause
            ' is added to the catalog.
            vnLinha = find_dataset_int(frmInicial.dsAcesso.Tables("acesso_usuario_principal"), "cod_principal", "cod_principal", 500240)
            If vnLinha = 0 Then
                mensagem("Atenção!", "Usuário não tem acesso a esta opção.")
                Exit Sub
            End If
        End If
        incluir_nova_clausula_item(stProposta.cod_ramo, ClausulasBindingSource, dsSeguro.Tables("clausulas"))
    End Sub

    Private Sub chkCoberturas_CheckedChanged(sender As Object, e As EventArgs) Handles chkCoberturas.CheckedChanged
        ' Checking a box leaves that group out of the standardization, so its frame is locked.
        fraCob.Enabled = Not chkCoberturas.Checked
    End Sub

    Private Sub chkClausulas_CheckedChanged(sender As Object, e As EventArgs) Handles chkClausulas.CheckedChanged
        fraCla.Enabled = Not chkClausulas.Checked
    End Sub

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ' Commits pending grid edits into the tables before their rows are counted and sent.
        SegitenscoberturaBindingSource.EndEdit()
        SegitensclausulaBindingSource.EndEdit()

        ' When both boxes are checked nothing would be standardized, so saving is refused.
        If chkCoberturas.Checked And chkClausulas.Checked Then
            mensagem("Atenção!", "Para utilizar a rotina é preciso que Coberturas e/ou Cláusulas sejam padronizadas.")
            Exit Sub
        Else
            ' vsComp names what will be changed in the confirmation. For example, coverages
            ' unchecked and clauses checked gives "Coberturas".
            Dim vsComp As String = ""
            If Not chkCoberturas.Checked And Not chkClausulas.Checked Then
                vsComp = "Coberturas e Cláusulas"
            Else
                If Not chkCoberturas.Checked Then
                    vsComp = "Coberturas"
                Else
                    vsComp = "Cláusulas"
                End If
            End If

            If Not chkCoberturas.Checked Then
                ' An empty included list is allowed, but it clears that group on every item, so
                ' the user must confirm it.
                If dsSeguro.Tables("seg_itenscobertura").Rows.Count = 0 Then
                    If Not confirma("Atenção", "Não foi informada nenhuma COBERTURA. Neste caso as coberturas dos itens serão apagadas. Deseja continuar ?", True) Then Exit Sub
                End If
            End If

            If Not chkClausulas.Checked Then
                If dsSeguro.Tables("seg_itensclausula").Rows.Count = 0 Then
                    If Not confirma("Atenção", "Não foi informada nenhuma CLÁUSULA. Neste caso as cláusulas dos itens serão apagadas. Deseja continuar ?", True) Then Exit Sub
                End If
            End If

            If Not confirma("Salvar", "Deseja padronzar as " & vsComp & " ?", True) Then Exit Sub
            ' vf becomes False only when the call throws. The server's own verdict is read from
            ' dtRetorna afterwards.
            Dim vf As Boolean = True
            Dim dtRetorna As New DataTable
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    ' The flags tell the server which groups to leave alone, and the full dataset
                    ' carries the lists.
                    dtRetorna = webservicelocal.frmPadronizaCoberturaClausula(wc_wregcliente, stProposta.chave, chkCoberturas.Checked, chkClausulas.Checked, dsSeguro)

                Catch ex As Exception
                    vf = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim objweb As New webSyteLio.ServiceSoapClient
                    objweb = Rotinas.criar_obj_web(0)
                    dtRetorna = objweb.frmPadronizaCoberturaClausula(wc_wregcliente, stProposta.chave, chkCoberturas.Checked, chkClausulas.Checked, dsSeguro)
                Catch ex As Exception
                    vf = False
                Finally
                    fechar_aguardando()
                End Try

            End If

            If Not vf Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' The server reports its result in the first row: column "vf" holds success and
                ' column "mensagem" holds the error text.
                If dtRetorna.Rows(0).Item("vf") = False Then
                    Call erro_comum(dtRetorna.Rows(0).Item("mensagem"))
                Else
                    Call mensagem("Atenção!", "Padronização realizda com sucesso.")
                    ' The form closes only after a successful standardization. On any failure it
                    ' stays open, so the user can retry.
                    Me.Dispose()
                End If
            End If
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closing discards the edits in dsSeguro, since nothing is sent to the server.
        If confirma("Sair", "Deseja sair sem alterar ?", True) Then Me.Dispose()
    End Sub
End Class
