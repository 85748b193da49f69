' Settles ticked commission entries in bulk, deletes extra commissions, and handles the grid
' layout and closing of the form. The bulk settle first counts and sums the ticked rows. It then
' gets a settlement date, from a dialog or from each entry's predicted date, and builds a
' DataTable with one settlement per ticked row. After the user confirms, the table goes to the
' server. The deletion works on the focused row only. Both operations call either a local web
' service or a SOAP client, read the reply from the first row's "vf" and "mensagem" columns, and
' change tbComissoes only after the server accepts.
Imports System.ComponentModel.Design
Imports System.Data.SqlClient
Imports System.Windows.Forms.ComponentModel.Com2Interop
Imports DevExpress.Charts.Model
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler
Imports Google.Apis.Drive.v2
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports DevExpress.CodeParser
Imports DevExpress.Printing.Pdf.AcroForms.Native
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraVerticalGrid.Rows
Partial Public Class frmBaixaComisao
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdBaixarMarcados_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBaixarMarcados.ItemClick
        ' Commits any checkbox still being edited, so a tick made just before clicking counts as
        ' marked.
        GridView1.PostEditor()
        Dim ln As Integer
        Dim linhas_marcadas As Integer = 0
        Dim soma_comissao As Decimal = 0
        ' Column layout of the table sent to frmBaixaComissao_Baixar; each ticked row becomes one
        ' row here.
        Dim tb_baixas As New DataTable("baixas")
        tb_baixas.Columns.Add("codigo", GetType(Integer))
        tb_baixas.Columns.Add("cod_cabec", GetType(Integer))
        tb_baixas.Columns.Add("dtrecebe", GetType(DateTime))
        tb_baixas.Columns.Add("vlrecebe", GetType(Decimal))
        tb_baixas.Columns.Add("temsaldo", GetType(String))
        tb_baixas.Columns.Add("destinosaldo", GetType(String))
        tb_baixas.Columns.Add("vlsaldo", GetType(Decimal))
        tb_baixas.Columns.Add("nparcela", GetType(Integer))
        tb_baixas.Columns.Add("automatica", GetType(Boolean))
        tb_baixas.Columns.Add("dtprevistasaldogerar", GetType(DateTime))
        tb_baixas.Columns.Add("obs", GetType(String))
        tb_baixas.Columns.Add("faturaseguradora", GetType(String))
        tb_baixas.Columns.Add("datafaturaseguradora", GetType(DateTime))
        ' Walks the rows the view shows, mapping each view position to its tbComissoes row, so
        ' ticked rows hidden by a filter are neither counted nor settled.
        For ln = 0 To GridView1.RowCount - 1
            With tbComissoes.Rows(GridView1.GetDataSourceRowIndex(ln))
                If .Item("chkbaixa") = True Then
                    linhas_marcadas = linhas_marcadas + 1
                    ' For two ticked rows of 150.00 and 50.00 this gives 2 rows and a sum of
                    ' 200.00, which is used only in the confirmation text.
                    soma_comissao = soma_comissao + .Item("vlprevisto")
                End If
            End With
        Next
        If linhas_marcadas = 0 Then
            mensagem("Atenção!", "Necessário marcar os lançamentos de comissão para serem baixados.")
            Exit Sub
        End If
        ' When the setting is 3 no dialog opens and each entry settles on its own dtprevista.
        ' Otherwise confirma is reset first, so closing the dialog without confirming cancels the
        ' whole operation.
        If stFinanceiro.datapadraobaixacomissao <> 3 Then
            stBaixaComissao.confirma = False
            frmPegaDataBaixa.ShowDialog()
            If stBaixaComissao.confirma = False Then Exit Sub
        End If
        ' Second pass with the same view-to-table mapping and tick test, so the rows sent match
        ' the ones counted and summed.
        For ln = 0 To GridView1.RowCount - 1
            With tbComissoes.Rows(GridView1.GetDataSourceRowIndex(ln))
                If .Item("chkbaixa") = True Then
                    tb_baixas.Rows.Add()
                    tb_baixas.Rows(tb_baixas.Rows.Count - 1)("codigo") = .Item("codigo")
                    tb_baixas.Rows(tb_baixas.Rows.Count - 1)("cod_cabec") = .Item("cod_cabec")
                    ' Under setting 3 the date comes from the entry's dtprevista; otherwise every
                    ' row gets the single date chosen in the dialog.
                    If stFinanceiro.datapadraobaixacomissao <> 3 Then
                        tb_baixas.Rows(tb_baixas.Rows.Count - 1)("dtrecebe") = data12(stBaixaComissao.pegadata_databaixa)
                    Else
                        tb_baixas.Rows(tb_baixas.Rows.Count - 1)("dtrecebe") = data12(.Item("dtprevista"))
                    End If
                    ' The full predicted value is settled, so no balance is recorded: temsaldo
                    ' "N", empty destination and zero vlsaldo.
                    tb_baixas.Rows(tb_baixas.Rows.Count - 1)("vlrecebe") = .Item("vlprevisto")
                    tb_baixas.Rows(tb_baixas.Rows.Count - 1)("temsaldo") = "N"
                    tb_baixas.Rows(tb_baixas.Rows.Count - 1)("destinosaldo") = ""
                    tb_baixas.Rows(tb_baixas.Rows.Count - 1)("vlsaldo") = 0
                    tb_baixas.Rows(tb_baixas.Rows.Count - 1)("nparcela") = .Item("nparcela")
                    tb_baixas.Rows(tb_baixas.Rows.Count - 1)("automatica") = .Item("automatica")
                    tb_baixas.Rows(tb_baixas.Rows.Count - 1)("dtprevistasaldogerar") = data12(Today)

                    ' Type 4 is the extra commission, which keeps its own note. Other types get an
                    ' instalment label, such as "RECEBIMENTO COMISSÃO (2/6)" for instalment 2 of
                    ' 6. If building that text throws, the note is left empty.
                    If .Item("cod_tipolanca") = 4 Then
                        tb_baixas.Rows(tb_baixas.Rows.Count - 1)("obs") = .Item("obs")
                    Else
                        Try
                            tb_baixas.Rows(tb_baixas.Rows.Count - 1)("obs") = "RECEBIMENTO COMISSÃO (" & .Item("nparcela") & "/" & .Item("qtd_comissao") & ")"
                        Catch ex As Exception
                            tb_baixas.Rows(tb_baixas.Rows.Count - 1)("obs") = ""
                        End Try
                    End If

                    ' Invoice number and date come from the dialog; under setting 3 the number is
                    ' empty and the invoice date repeats dtprevista.
                    If stFinanceiro.datapadraobaixacomissao <> 3 Then
                        tb_baixas.Rows(tb_baixas.Rows.Count - 1)("faturaseguradora") = stBaixaComissao.pegadata_fatura
                        tb_baixas.Rows(tb_baixas.Rows.Count - 1)("datafaturaseguradora") = data12(stBaixaComissao.pegadata_datafatura)
                    Else
                        tb_baixas.Rows(tb_baixas.Rows.Count - 1)("faturaseguradora") = ""
                        tb_baixas.Rows(tb_baixas.Rows.Count - 1)("datafaturaseguradora") = data12(.Item("dtprevista"))
                    End If
                End If
            End With
        Next


        ' Region 2 shows the region's own currency literal and other regions show R$. The date
        ' part either names the chosen date or refers to Data Prevista.
        If stRegiao.codigo = 2 Then
            If stFinanceiro.datapadraobaixacomissao <> 3 Then
                If Not confirma("Baixa Múltipla", "Confirma a baixa de " & linhas_marcadas & " lançamento(s), valor total de " & format_decimal(soma_comissao) & " " & stRegiao.literal_moeda & ", data de baixa para " & format_data(stBaixaComissao.pegadata_databaixa) & " ?", True) Then Exit Sub
            Else
                If Not confirma("Baixa Múltipla", "Confirma a baixa de " & linhas_marcadas & " lançamento(s), valor total de " & format_decimal(soma_comissao) & " " & stRegiao.literal_moeda & ", data de baixa conforme Data Prevista ?", True) Then Exit Sub
            End If
        Else
            If stFinanceiro.datapadraobaixacomissao <> 3 Then
                If Not confirma("Baixa Múltipla", "Confirma a baixa de " & linhas_marcadas & " lançamento(s), valor total de R$ " & format_decimal(soma_comissao) & ", data de baixa para " & format_data(stBaixaComissao.pegadata_databaixa) & " ?", True) Then Exit Sub
            Else
                If Not confirma("Baixa Múltipla", "Confirma a baixa de " & linhas_marcadas & " lançamento(s), valor total de R$ " & format_decimal(soma_comissao) & ", data de baixa conforme Data Prevista ?", True) Then Exit Sub
            End If
        End If
        ' retorno only records a failed call; a rejection by the server is reported through
        ' tb_retorno instead.
        Dim retorno As Boolean = True
        Dim tb_retorno As New DataTable()
        ' Access type "D" calls webservicelocal directly. Any other value calls the SOAP client
        ' that criar_obj_web(0) returns.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = webservicelocal.frmBaixaComissao_Baixar(wc_wregcliente, stUsuario.codigo, -1, tb_baixas)
            Catch ex As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wbSyteLio = New SyteLio.webSyteLio.ServiceSoapClient()
                wbSyteLio = criar_obj_web(0)
                tb_retorno = wbSyteLio.frmBaixaComissao_Baixar(wc_wregcliente, stUsuario.codigo, -1, tb_baixas)
            Catch ex As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception during the call is reported as a connection failure, and nothing local
        ' changes.
        If retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server's verdict is in the first row: a false "vf" shows its "mensagem" and leaves
        ' the grid untouched.
        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Deleted rows drop out of the view and positions shift, so the settled rows are
        ' collected first and deleted afterwards.
        Dim linhas_baixadas As New List(Of DataRow)
        ' Uses the same selection again, so the rows removed are exactly the rows that were sent.
        For ln = 0 To GridView1.RowCount - 1
            Dim r = tbComissoes.Rows(GridView1.GetDataSourceRowIndex(ln))
            If r("chkbaixa") = True Then linhas_baixadas.Add(r)
        Next
        For Each linha_baixada As DataRow In linhas_baixadas
            linha_baixada.Delete()
        Next
        ' Commits the deletions, so the settled rows leave the table and are not kept as pending
        ' changes.
        tbComissoes.AcceptChanges()

        ' Keeps the invoice entered in the dialog in stBaixaComissao.faturaseguradora and
        ' datafaturaseguradora. Under setting 3 these are left as they were.
        If stFinanceiro.datapadraobaixacomissao <> 3 Then
            stBaixaComissao.faturaseguradora = stBaixaComissao.pegadata_fatura
            stBaixaComissao.datafaturaseguradora = data12(stBaixaComissao.pegadata_datafatura)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the focused extra commission on the server, then removes it from the grid.
    ''' </summary>
    Private Sub cmdExcluirExtra_LinkClicked(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirExtra.ItemClick
        ' Stops when no valid row is focused in the grid.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Only type 4 rows (extra commissions) may be deleted here.
        If tbComissoes.Rows(wn_linhadev(GridView1)).Item("cod_tipolanca") <> 4 Then
            mensagem("Atenção!", "Apenas Comissões Extras podem ser excluídas.")
            Exit Sub
        End If
        If Not confirma("Excluir", "Pode excluir Comissão Extra ?", True) Then
            Exit Sub
        End If
        ' The entry's cod_cabec is the only key sent to the server to identify what to delete.
        Dim cod_cabec As Integer = tbComissoes.Rows(wn_linhadev(GridView1)).Item("cod_cabec")
        Dim retorno As Boolean = True
        Dim tb_retorno As New DataTable()
        ' Same two ways of reaching the server as the bulk settlement, with the same handling of
        ' failures and replies.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = webservicelocal.frmBaixaComissao_ExcluirExtra(wc_wregcliente, cod_cabec)
            Catch ex As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wbSyteLio = New SyteLio.webSyteLio.ServiceSoapClient()
                wbSyteLio = criar_obj_web(0)
                tb_retorno = wbSyteLio.frmBaixaComissao_ExcluirExtra(wc_wregcliente, cod_cabec)
            Catch ex As Exception
                retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        If tb_retorno.Rows(0).Item("vf") = False Then
            erro_comum(tb_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The local row is removed only after the server reports success, then committed so it
        ' does not stay as a pending deletion.
        tbComissoes.Rows(wn_linhadev(GridView1)).Delete()
        tbComissoes.AcceptChanges()
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        ' Fills the due-date range controls dtVence1 and dtVence2.
        aciona_data_completa(dtVence1, dtVence2)
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is saved under the form's name, so reopening this form can restore it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout1.ItemClick
        ' Removes the layout saved under this form's name.
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair3.ItemClick
        ' Disposing the form closes it.
        Dispose()
    End Sub

End Class
