' Toolbar command handlers for the claim tracking form. Most of them act on the focused grid line:
' they check it with linha_valida, take the matching tbSinistros row through wn_linhadev, copy
' fields into shared structures (stSinistro, stDigital, stProposta, stSinistroImpressao,
' stChamado) and then open a modal form. Those fields must be set before the ShowDialog call.
' Deletion goes through a web service chosen by wc_tipoacesso, and the local row is removed only
' after the reply reports success. The remaining handlers print the grid, break lines, save or
' delete the grid layout, or close the form.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.Windows.Forms.ListViewItem


Partial Public Class frmSinistroAcompanhamento
    Inherits DevExpress.XtraEditors.XtraForm

#Region "botoes"
    Private Sub cmdExcluirSinistro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirSinistro.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        ' The grid line is turned into a tbSinistros index by wn_linhadev, and the same
        ' translation is repeated when the row is finally deleted.
        Dim rowSinistros As DataRow = tbSinistros.Rows(wn_linhadev(GridView1))

        ' Origin 5 is the origin that cmdDigitalSinistro writes to stDigital, so this checks for
        ' files attached through that button. Deletion stops while any exist.
        If verifica_existe_arquivodigital(5, rowSinistros("codigo")) = True Then
            mensagem("Atenção!", "Existe ARQUIVO DIGITAL para o sinistro. Exclua o ARQUIVO DIGITAL antes de excluir o sinistro.")
            Exit Sub
        End If

        If confirma("Excluir Sinistro", "Deseja excluir o sinistro do item " & rowSinistros("descricaoseguro") & " ?", True) = False Then Exit Sub

        ' The claim code is kept in stSinistro before the row reference is dropped, so that either
        ' service branch can send it.
        stSinistro.codigo = rowSinistros("codigo")
        rowSinistros = Nothing

        ' wvf stays True unless a service call throws. Result starts as an empty table and is
        ' replaced only by a successful call.
        Dim wvf As Boolean = True
        Dim Result As New DataTable

        ' "D" uses webservicelocal, and any other value uses a SOAP client from criar_obj_web(0).
        ' In both branches fechar_aguardando sits in Finally, so the wait indicator closes even
        ' when the call fails.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                Result = webservicelocal.frmSinistro_Excluir(wc_wregcliente, stSinistro.codigo)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()

                Dim cnSinistroWeb = New webSyteLio.ServiceSoapClient()
                cnSinistroWeb = criar_obj_web(0)

                Result = cnSinistroWeb.frmSinistro_Excluir(wc_wregcliente, stSinistro.codigo)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception in either branch is reported only as a connection failure, and its details
        ' are discarded.
        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries the flag vf and the text mensagem. When vf is false the
        ' message is shown and the local row is kept.
        If Result.Rows(0)("vf") = False Then
            erro_comum(Result.Rows(0)("mensagem"))
            Exit Sub
        End If

        'remove linha da tabela local de dados
        tbSinistros.Rows(wn_linhadev(GridView1)).Delete()
        ' AcceptChanges after Delete removes the row from the table outright, instead of leaving
        ' it in the Deleted state.
        tbSinistros.AcceptChanges()

    End Sub

    Private Sub cmdExcluirTerceiro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirTerceiro.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        Dim rowSinistros As DataRow = tbSinistros.Rows(wn_linhadev(GridView1))

        ' Only the claim code is passed on, and the dialog receives it through stSinistro.
        stSinistro.codigo = rowSinistros("codigo")
        frmSinistroExcluirTerceiro.ShowDialog()
        rowSinistros = Nothing
    End Sub

    Private Sub cmdDigitalSinistro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDigitalSinistro.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        If configura_pastas_digitais() = False Then Exit Sub

        stDigital.label1 = LabelControl1.Text
        stDigital.label2 = "SINISTRO: " & tbSinistros.Rows(wn_linhadev(GridView1))("descricaoseguro")
        ' Origin 5 with the claim code as codorigem is the same key that cmdExcluirSinistro checks
        ' before deleting.
        stDigital.origem = 5
        stDigital.codorigem = tbSinistros.Rows(wn_linhadev(GridView1))("codigo")

        frmDigital.ShowDialog()
    End Sub

    Private Sub cmdDigitalProposta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDigitalProposta.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        If configura_pastas_digitais() = False Then Exit Sub

        Dim rowSinistros As DataRow = tbSinistros.Rows(wn_linhadev(GridView1))

        stProposta.chave = rowSinistros("chaveproposta")
        ' The proposal's files are opened under origin 31, keyed by chaveproposta, with chavepasta
        ' reset to 0 and view-only mode set.
        stProposta.chavepasta = 0

        stDigital.label1 = rowSinistros("cliente_nome")
        stDigital.label2 = rowSinistros("descricaoseguro")
        stDigital.origem = 31
        stDigital.codorigem = stProposta.chave
        stDigital.somentevisualizar = True
        rowSinistros = Nothing

        frmDigital.ShowDialog()
    End Sub

    Private Sub cmdHistoricoSegurado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdHistoricoSegurado.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub


        Dim rowSinistros As DataRow = tbSinistros.Rows(wn_linhadev(GridView1))

        stSinistro.codigo = rowSinistros("codigo")
        ' "S" here and "T" in cmdHistoricoTerceiro are, apart from the form opened, the only
        ' difference between the two history handlers.
        stSinistro.tipohistorico = "S"

        stSinistroImpressao.nome = rowSinistros("cliente_nome")
        stSinistroImpressao.datasinistro = rowSinistros("dtsinistro")
        stSinistroImpressao.numroaviso = rowSinistros("naviso")
        stSinistroImpressao.numerovistoria = rowSinistros("nvistoria")
        stSinistroImpressao.naturezasinistro = rowSinistros("natureza_descricao")
        stSinistroImpressao.statusprocesso = rowSinistros("status_descricao")

        frmSinistroHistorico.ShowDialog()

        rowSinistros = Nothing
    End Sub

    Private Sub cmdHistoricoTerceiro_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdHistoricoTerceiro.ItemClick

        If linha_valida(GridView1) = False Then Exit Sub


        Dim rowSinistros As DataRow = tbSinistros.Rows(wn_linhadev(GridView1))

        stSinistro.codigo = rowSinistros("codigo")
        stSinistro.tipohistorico = "T"

        stSinistroImpressao.nome = rowSinistros("cliente_nome")
        stSinistroImpressao.datasinistro = rowSinistros("dtsinistro")
        stSinistroImpressao.numroaviso = rowSinistros("naviso")
        stSinistroImpressao.numerovistoria = rowSinistros("nvistoria")
        stSinistroImpressao.naturezasinistro = rowSinistros("natureza_descricao")
        stSinistroImpressao.statusprocesso = rowSinistros("status_descricao")

        frmSinistroHistoricoTerceiro.ShowDialog()

        rowSinistros = Nothing
    End Sub

    Private Sub cmdChamado_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdChamado.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        ' confirma is reset before the dialog opens, so a value left over from an earlier call
        ' cannot carry over.
        stChamado.confirma = False
        stChamado.nomeform = Me.Name
        stChamado.descricao = "CLIENTE: " & Trim(tbSinistros.Rows(wn_linhadev(GridView1))("cliente_nome")) & vbNewLine &
            "SINISTRO: " & tbSinistros.Rows(wn_linhadev(GridView1))("descricaoseguro")

        ' Type 3 is paired with the description "SINISTRO". The customer code and the description
        ' are read from the same focused row.
        stChamado.cod_tipo = 3
        stChamado.cod_cliente = tbSinistros.Rows(wn_linhadev(GridView1))("cliente_codcli")
        stChamado.descricao_tipo = "SINISTRO"

        frmChamadosIncluir.ShowDialog()
    End Sub

    Private Sub cmdImpListagem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImpListagem.ItemClick
        ' The subtitle uses the period currently set in dtInicio and dtFinal, formatted by
        ' format_data, which may differ from the rows actually loaded.
        Dim w_SubTitulo As String = "Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime)
        botao_imprimir(GridControl1, GridView1, "Listagem de Sinistro - " & w_SubTitulo, True)
    End Sub

    Private Sub cmdImpAviso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImpAviso.ItemClick

        If linha_valida(GridView1) = False Then Exit Sub

        Dim rowSinistro As DataRow = tbSinistros.Rows(wn_linhadev(GridView1))

        ' The values are copied into locals before the row reference is released and before the
        ' dialog opens, and the print call uses these copies.
        Dim w_codigo_tipo As Integer = rowSinistro("codigo_tipo")
        Dim w_codigo_sinistro As Integer = rowSinistro("codigo")
        Dim w_nome As String = rowSinistro("cliente_nome")

        rowSinistro = Nothing

        ' With confirma reset to False, closing the options dialog without confirming makes the
        ' handler exit without printing.
        stSinistroImpressao.confirma = False
        stSinistroImpressao.tiporamo = w_codigo_tipo
        stSinistroImpressao.nome = w_nome

        frmOpcoesImpressaoSinistro.ShowDialog()
        If stSinistroImpressao.confirma = False Then Exit Sub

        imprimir_aviso_sinistro(w_codigo_tipo, w_codigo_sinistro, w_nome)

    End Sub

    Private Sub cmdQuebra_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdQuebra.ItemClick
        quebrar_linhas()
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

#End Region

End Class
