' Loads and manages the payment statement of one producer. The filter button fetches that
' producer's payments and balance for a date range, either from the local service or from a SOAP
' client, binds the payments to the grid and shows the balance in lblSaldo. The toolbar actions
' work on the selected grid row, and the actions that change data reload the statement by calling
' filtrar_extrato again. A blank lblSaldo means no filter has run for the current producer, and
' several actions refuse to run while it is blank.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports System.Windows.Forms
Imports DevExpress.Data

Partial Public Class frmPagamentosProdutores
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_extrato()
    End Sub

    ''' <summary>
    ''' Clears the previous dataset, binding and balance before fetching, so a failed load leaves an
    ''' empty grid and a blank balance. Returns True only when the tables arrive and the balance has
    ''' been read.
    ''' </summary>
    Function filtrar_extrato() As Boolean

        dsExtrato.Tables.Clear()

        PagamentoprodutorBindingSource.DataSource = Nothing
        lblSaldo.Text = ""
        wn_saldoprodutor = 0

        Dim Datai As Date = CDate(data12(dtVence1.DateTime))
        Dim Dataf As Date = CDate(data12(dtVence2.DateTime))

        Try

            exibir_aguardando()

            ' Access type "D" calls webservicelocal directly, and any other type calls the remote
            ' client from criar_obj_web(0). Both paths send the same arguments and fill dsExtrato
            ' the same way.
            If wc_tipoacesso = "D" Then
                dsExtrato = webservicelocal.dsPagamentosProdutores(wc_wregcliente, Datai, Dataf, CInt(lookProdutor.EditValue))
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                dsExtrato = ws.dsPagamentosProdutores(wc_wregcliente, Datai, Dataf, CInt(lookProdutor.EditValue))
            End If

            ' The wait indicator is closed before the result is checked, and the Catch closes it
            ' too, so it does not stay open after an exception.
            fechar_aguardando()

            ' A dataset with no tables counts as a server failure, and lblSaldo stays blank.
            If dsExtrato.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            PagamentoprodutorBindingSource.DataSource = dsExtrato.Tables("com_pagprodutor")

            ' The grid is already bound by this point. If the saldoprodutor table has no rows, the
            ' exception goes to the Catch and the grid shows payments while the balance stays
            ' blank, so the actions that need a filter remain blocked.
            wn_saldoprodutor = CSng(dsExtrato.Tables("saldoprodutor").Rows(0)("saldo"))

            lblSaldo.Text = format_decimal(wn_saldoprodutor)

            GridView1.Focus()

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Private Sub cmdPagar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdPagar.ItemClick

    End Sub

    ''' <summary>
    ''' confirma is reset before the dialog, so only a confirmation made inside this dialog triggers
    ''' the reload.
    ''' </summary>
    Private Sub cmdPagar_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdPagar.ItemClick

        If lblSaldo.Text = "" Then
            mensagem("Atenção!", "Faça o filtro do produtor desejado antes de utilizar esta opção!")
            Exit Sub
        End If

        stPagarNota.confirma = False

        frmPagarProdutor.ShowDialog()

        If stPagarNota.confirma Then filtrar_extrato()

    End Sub

    Private Sub cmdCancelar_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdCancelar.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        ' The grid row is turned into a dataset row index by wn_linhadev, and the same index is
        ' used for the prompt and for reading the row.
        If Not confirma("Cancelar", "Tem certeza que deseja cancelar: " & dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(GridView1))("descricao") & " ?", True) Then Exit Sub

        Dim Row As DataRow = dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(GridView1))

        Dim wcodpagamento As Integer = CInt(Row("codigo"))
        Dim wcodprodutor As Integer = CInt(Row("cod_produtor"))
        Dim wn_valor As Single = CSng(Row("valor"))

        Row = Nothing

        ' wv turns False only when the call throws. A business refusal instead arrives in the
        ' first row of dtRetorno.
        Dim wv As Boolean = True
        Dim dtRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = webservicelocal.frmPagamentosProdutores_Cancelar(wc_wregcliente, wcodprodutor, wcodpagamento, wn_valor, stUsuario.codigo)
            Catch ex As Exception
                wv = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                dtRetorno = ws.frmPagamentosProdutores_Cancelar(wc_wregcliente, wcodprodutor, wcodpagamento, wn_valor, stUsuario.codigo)
            Catch ex As Exception
                wv = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wv = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers with a row holding a vf flag and a mensagem text. When vf is False,
        ' that text is shown and nothing is reloaded.
        If dtRetorno.Rows(0)("vf") = False Then
            erro_comum(CStr(dtRetorno.Rows(0)("mensagem")))
            Exit Sub
        End If

        ' The reload shows the updated status and balance after the cancellation.
        filtrar_extrato()

    End Sub

    Private Sub cmdExcluir_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdExcluir.ItemClick

        Dim wc_cod As Integer = 0

        If Not linha_valida(GridView1) Then Exit Sub

        Dim Row As DataRow = dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(GridView1))

        ' Only rows whose ativo flag is False (cancelled payments) reach deletion.
        If Row("ativo") = True Then
            mensagem("Atenção!", "Apenas pagamentos CANCELADOS podem ser excluidos.")
            Exit Sub
        Else
            wc_cod = CInt(Row("codigo"))
        End If

        Row = Nothing

        ' excluir_registro receives the table, the row index, the table name, the key column
        ' "codigo" and the description column to delete the selected row.
        excluir_registro(dsExtrato.Tables("com_pagprodutor"), wn_linhadev(GridView1), "com_pagprodutor", "codigo", "descricao", GridView1, True)

    End Sub

    Private Sub cmdDigital_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdDigital.ItemClick

        If lblSaldo.Text = "" Then
            mensagem("Atenção!", "Faça o filtro do produtor desejado antes de utilizar esta opção!")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then Exit Sub

        ' Stops here if configura_pastas_digitais fails, before any stDigital value is set.
        If Not configura_pastas_digitais() Then Exit Sub

        ' frmDigital reads these shared stDigital values: the producer name, the payment
        ' description, origin 6 and the payment code.
        stDigital.label1 = lookProdutor.Text
        stDigital.label2 = CStr(dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(GridView1))("descricao"))
        stDigital.origem = 6
        stDigital.codorigem = CInt(dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(GridView1))("codigo"))

        frmDigital.ShowDialog()

    End Sub

    Private Sub cmdRecibo_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdRecibo.ItemClick

        If lblSaldo.Text = "" Then
            mensagem("Atenção!", "Faça o filtro do produtor desejado antes de utilizar esta opção!")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then Exit Sub

        ' The same receipt form is opened with tipo 1 here and tipo 2 in cmdReciboGeral, so the
        ' form tells the two requests apart only by this shared value.
        stVar.tipo = 1

        frmReciboPagamentoComissao.ShowDialog()

    End Sub

    Private Sub cmdReciboGeral_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdReciboGeral.ItemClick

        If lblSaldo.Text = "" Then
            mensagem("Atenção!", "Faça o filtro do produtor desejado antes de utilizar esta opção!")
            Exit Sub
        End If

        If Not linha_valida(GridView1) Then Exit Sub

        stVar.tipo = 2

        frmReciboPagamentoComissao.ShowDialog()

    End Sub

    Private Sub cmdImprimir_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdImprimirExportar.ItemClick

        ' The print title repeats the producer and the date range, taken from the editors as they
        ' are now.
        botao_imprimir(GridControl1, GridView1, "Pagamentos ao Produtor: " & lookProdutor.Text & " - Período: " & format_data(dtVence1.DateTime) & " até " & format_data(dtVence2.DateTime), False)


    End Sub

    Private Sub cmdEditar_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdEditar.ItemClick

        If Not linha_valida(GridView1) Then Exit Sub

        frmPagamentoProdutorEditar.ShowDialog()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Only sets the range, for example the last seven days ending today; the user must still
        ' press the filter button.
        dtVence1.DateTime = Today.AddDays(-7)
        dtVence2.DateTime = Today


    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        dtVence1.DateTime = Today.AddDays(-15)
        dtVence2.DateTime = Today

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        dtVence1.DateTime = Today.AddDays(-30)
        dtVence2.DateTime = Today

    End Sub

    Private Sub lookProdutor_EditValueChanged(sender As Object, e As EventArgs) Handles lookProdutor.EditValueChanged

        ' Changing the producer blanks the balance while the old grid rows stay visible, so the
        ' actions that need a filter are blocked until the statement is loaded again.
        lblSaldo.Text = ""
        wn_saldoprodutor = 0

    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The layout is stored under the form's name, and cmdExcluiLayout1 removes it under that
        ' same key.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout1.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair3.ItemClick
        Me.Dispose()
    End Sub
End Class
