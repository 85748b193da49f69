' Handles the toolbar commands of the paid-bills grid: reversing a payment through a web service,
' printing, attaching digital files, opening a support ticket, issuing a receipt, saving or
' deleting the grid layout, and closing. Each row-based command finds its data in tbTitulo through
' wn_linhadev(GridView1), after linha_valida accepts the grid. Dialogs get their input through
' shared structures such as stDigital, stChamado and wc_nomeform, which are filled before
' ShowDialog is called.
Imports DevExpress.XtraBars

Partial Public Class frmTitulo_Pagos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reverses the payment of one selected bill. If the server accepts, the row is removed from
    ''' the local table.
    ''' </summary>
    Private Sub cmdBaixar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdBaixar.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If GridView1.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' Only the row returned by wn_linhadev is processed, so a selection of more than one row
        ' is refused rather than reversing just one of them.
        If GridView1.SelectedRowsCount > 1 Then
            mensagem("Atenção!", "Apenas um lançamento deve estar selecionado para estorno.")
            Exit Sub
        End If

        Dim wregcliente As Integer = 0
        With tbTitulo.Rows(wn_linhadev(GridView1))


            ' When stRegiao.codigo is 2, the prompt uses the region's currency literal; any other
            ' region shows a fixed "R$".
            If stRegiao.codigo = 2 Then
                If confirma("Estornar Baixa", "Pode estornar a baixa do título do fornecedor: " & .Item("fornecedor_descricao") & ", valor " & Format(.Item("vloriginal"), "n2") & " " & stRegiao.literal_moeda & " ?", True) = False Then
                    Exit Sub
                End If
            Else
                If confirma("Estornar Baixa", "Pode estornar a baixa do título do fornecedor: " & .Item("fornecedor_descricao") & ", valor R$ " & Format(.Item("vloriginal"), "n2") & " ?", True) = False Then
                    Exit Sub
                End If
            End If
            ' The row's codigo is the bill key, sent as the second argument of the reversal call.
            wregcliente = .Item("codigo")
        End With

        Dim wst_historico As String = ""
        Dim wst_valor As Decimal = 0
        Dim wst_cc As Integer = 0
        With tbTitulo.Rows(wn_linhadev(GridView1))
            wst_historico = "ESTORNO: " & Trim(.Item("grupo_descricao")) & "/" & Trim(.Item("subgrupo_descricao"))
            ' A row with cod_status 3 sends cost centre 0 and value 0. Any other status sends its
            ' own values; for example, cod_status 1 with vlpago 150.00 sends 150.00 and its
            ' cod_cc.
            If .Item("cod_status") = 3 Then
                wst_cc = 0
                wst_valor = 0
            Else
                wst_cc = .Item("cod_cc")
                wst_valor = .Item("vlpago")
            End If

        End With

        ' vf only records a failed call. A rejection by the server comes back in the returned
        ' table.
        Dim vf As Boolean = True

        Dim tb1 As New DataTable
        ' Access type "D" calls webservicelocal directly; any other type goes through a SOAP
        ' client. Both paths use the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()


                tb1 = webservicelocal.frmTitulo_Pagos_Estorno(wc_wregcliente, wregcliente, wst_cc, wst_historico, wst_valor, stUsuario.codigo)


            Catch ex As Exception
                vf = False
            Finally
                ' The waiting indicator is closed in Finally, so it also closes when the call
                ' throws.
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()

                Dim ws As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient
                ' The client created with New is replaced by the one from criar_obj_web(0).
                ws = criar_obj_web(0)


                tb1 = ws.frmTitulo_Pagos_Estorno(wc_wregcliente, wregcliente, wst_cc, wst_historico, wst_valor, stUsuario.codigo)


            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The outcome is read from the first row's vf and mensagem columns.
        If tb1.Rows(0).Item("vf") = False Then
            erro_comum(tb1.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The row is deleted locally to match the server, and AcceptChanges commits the deletion
        ' so no pending change remains.
        tbTitulo.Rows(wn_linhadev(GridView1)).Delete()
        tbTitulo.AcceptChanges()
    End Sub


    Private Sub cmdImprimir_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdImprimir.ItemClick
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Contas Pagas", True)
    End Sub

    Private Sub cmdDigital_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDigital.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The digital viewer opens only after configura_pastas_digitais succeeds. It is given
        ' origin 7 and the row's cod_nota as its key.
        If configura_pastas_digitais() = False Then
            Exit Sub
        End If

        stDigital.label1 = "CONTAS À PAGAR"
        stDigital.label2 = tbTitulo.Rows(wn_linhadev(GridView1)).Item("fornecedor_descricao")
        stDigital.origem = 7
        stDigital.codorigem = tbTitulo.Rows(wn_linhadev(GridView1)).Item("cod_nota")

        frmDigital.ShowDialog()
    End Sub

    Private Sub cmdChamado_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdChamado.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' Builds a three-line ticket text from the supplier, the group and subgroup, and the
        ' payment date and amount.
        Dim wst As String = ""
        With tbTitulo.Rows(wn_linhadev(GridView1))
            wst &= "FORNECEDOR: " & .Item("fornecedor_descricao") & vbNewLine
            wst &= "GRUPO: " & .Item("grupo_descricao") & " - SUBGRUPO: " & .Item("subgrupo_descricao") & vbNewLine
            wst &= "PAGAMENTO: " & format_data(.Item("dtpagamento")) & " - VALOR PAGO: " & Format(.Item("vlpago"), "n2")
        End With

        stChamado.descricao = wst

        stChamado.confirma = False
        stChamado.nomeform = Me.Name
        stChamado.cod_tipo = 5
        stChamado.cod_cliente = 0
        stChamado.descricao_tipo = "FINANCEIRO"

        frmChamadosIncluir.ShowDialog()
    End Sub

    Private Sub cmdRecibo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdRecibo.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Records this form's name in wc_nomeform before the receipt dialog opens.
        wc_nomeform = Me.Name
        frmCP_ReciboPagamento.ShowDialog()

    End Sub


    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' Grid layouts are saved and deleted under this form's name.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub


End Class
