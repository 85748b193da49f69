' Settles in one batch every title row selected in frmTitulo_Pagar's GridView1, reading those rows
' directly from that form's tbTitulo. On load it fetches the current-account and payment-method
' lists from the server, using webservicelocal when wc_tipoacesso is "D" and a SOAP client
' otherwise, and disposes itself if either list fails; it then totals the selected rows into the
' header labels. Confirming builds a "baixa" table with one row per selected title and sends it
' through the same two-way access choice. On success it sets stPagarNota.confirma and disposes the
' form, so frmTitulo_Pagar must keep its selection while this form is open.
Imports DevExpress.XtraEditors.Controls

Public Class frmTitulo_Pagar_Multiplo
    ''' <summary>
    ''' Lookup lists for the two LookUpEdits; carrega_dataset replaces them with the server results
    ''' and binds them to the BindingSources.
    ''' </summary>
    Dim tbContaCorrente As New DataTable, tbFormaPagto As New DataTable

    Private Sub frmTitulo_Pagar_Multiplo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' On failure the form is disposed and Exit Sub skips the rest of the setup.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        Call valores_cabecalho()
        DateEdit1.DateTime = Today
        ' Zero stands for no choice; cmdConfirma_Click refuses to continue while either lookup is
        ' still zero.
        LookUpEdit3.EditValue = 0
        LookUpEdit4.EditValue = 0
    End Sub

    Public Function carrega_dataset() As Boolean
        tbContaCorrente.Rows.Clear()
        tbFormaPagto.Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbContaCorrente = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbFormaPagto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
            Else
                Dim objSeg As New webSyteLio.ServiceSoapClient
                objSeg = criar_obj_web(0)
                tbContaCorrente = objSeg.carrega_cadastro_padrao(wc_wregcliente, "cp_contacorrente", "descricao", "")
                tbFormaPagto = objSeg.carrega_cadastro_padrao(wc_wregcliente, "cp_formapagto", "descricao", "")
            End If

            fechar_aguardando()
            ' An empty list counts as failure, because the user must pick from both lists before
            ' confirming.
            If tb_Vazia(tbContaCorrente) Or tb_Vazia(tbFormaPagto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                CpcontacorrenteBindingSource.DataSource = tbContaCorrente
                CpformapagtoBindingSource.DataSource = tbFormaPagto
                Return True
            End If
        Catch ex As Exception
            ' The waiting indicator is closed on the error path too, so it is not left open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function valores_cabecalho() As Boolean
        Dim I As Integer, vloriginal As Decimal = 0, vldesconto As Decimal = 0
        ' Walks the grid's row handles and maps each selected one to its tbTitulo index with
        ' GetDataSourceRowIndex, so grid sorting or filtering does not misalign rows. Example:
        ' selected titles of 100.00 with a 5.00 discount and 50.00 with no discount give 150.00,
        ' 5.00 and 145.00.
        For I = 0 To frmTitulo_Pagar.GridView1.RowCount - 1
            If frmTitulo_Pagar.GridView1.IsRowSelected(I) = True Then
                With frmTitulo_Pagar.tbTitulo.Rows(frmTitulo_Pagar.GridView1.GetDataSourceRowIndex(I))
                    vloriginal += .Item("vloriginal")
                    vldesconto += .Item("vldesconto")
                End With
            End If
        Next I
        lblOriginal.Text = Format(vloriginal, "n2")
        lblDesconto.Text = Format(vldesconto, "n2")
        lblPago.Text = Format(vloriginal - vldesconto, "n2")
        Return True
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If LookUpEdit3.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a CONTA CORRENTE para o título.")
            Exit Sub
        End If

        If LookUpEdit4.EditValue = 0 Then
            mensagem("Atenção!", "Selecione a FORMA DE PAGAMENTO para o título.")
            Exit Sub
        End If

        If confirma("Baixa Múltipla", "Confirma baixa múltipla de contas ?", True) = False Then Exit Sub

        ' The server confirm method receives this table as it is, so the column names and types
        ' must match what it reads.
        Dim tbBaixa As New DataTable("baixa")
        tbBaixa.Columns.Add("codigo", GetType(Integer))
        tbBaixa.Columns.Add("cod_nota", GetType(Integer))
        tbBaixa.Columns.Add("cod_cc", GetType(Integer))
        tbBaixa.Columns.Add("cod_formapagto", GetType(Integer))
        tbBaixa.Columns.Add("cod_local", GetType(Integer))
        tbBaixa.Columns.Add("dtvencimento", GetType(Date))
        tbBaixa.Columns.Add("dtpagamento", GetType(Date))
        tbBaixa.Columns.Add("vloriginal", GetType(Decimal))
        tbBaixa.Columns.Add("vldesconto", GetType(Decimal))
        tbBaixa.Columns.Add("vljuros", GetType(Decimal))
        tbBaixa.Columns.Add("vlpago", GetType(Decimal))
        tbBaixa.Columns.Add("titulo", GetType(String))
        tbBaixa.Columns.Add("documento", GetType(String))
        tbBaixa.Columns.Add("automatico", GetType(String))
        tbBaixa.Columns.Add("cod_usuario", GetType(Integer))
        tbBaixa.Columns.Add("descricao", GetType(String))

        Dim I As Integer, vf As Boolean, tbRetorno As New DataTable
        For I = 0 To frmTitulo_Pagar.GridView1.RowCount - 1
            If frmTitulo_Pagar.GridView1.IsRowSelected(I) = True Then
                With frmTitulo_Pagar.tbTitulo.Rows(frmTitulo_Pagar.GridView1.GetDataSourceRowIndex(I))
                    ' Each selected title adds one row, and the following lines always fill the
                    ' last row added.
                    tbBaixa.Rows.Add()
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("codigo") = .Item("codigo")
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("cod_nota") = .Item("cod_nota")
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("cod_cc") = LookUpEdit3.EditValue
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("cod_formapagto") = LookUpEdit4.EditValue
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("cod_local") = .Item("cod_local")
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("dtvencimento") = data12(.Item("dtvencimento"))
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("dtpagamento") = data12(DateEdit1.EditValue)
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("vloriginal") = .Item("vloriginal")
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("vldesconto") = .Item("vldesconto")
                    ' Interest is fixed at zero, so vlpago is original minus discount, the same
                    ' value the header shows in lblPago.
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("vljuros") = 0
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("vlpago") = .Item("vloriginal") - .Item("vldesconto")
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("titulo") = .Item("titulo")
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("documento") = .Item("documento")
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("automatico") = .Item("automatico")
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("cod_usuario") = stUsuario.codigo
                    ' Builds a label from the trimmed group and subgroup names, then a line break
                    ' and the supplier name.
                    tbBaixa.Rows(tbBaixa.Rows.Count - 1).Item("descricao") = Trim(.Item("grupo_descricao")) & "/" & Trim(.Item("subgrupo_descricao")) & vbNewLine & Trim(.Item("fornecedor_descricao"))
                End With
            End If
        Next I

        ' vf records only whether the server call threw an exception; the server's own verdict
        ' comes back in tbRetorno.
        vf = True : tbRetorno = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = webservicelocal.frmTitulo_Pagar_Multiplo_Confirma(wc_wregcliente, tbBaixa)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objSeg As New webSyteLio.ServiceSoapClient
                objSeg = criar_obj_web(0)
                tbRetorno = objSeg.frmTitulo_Pagar_Multiplo_Confirma(wc_wregcliente, tbBaixa)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The server reports success in column vf of the first row and gives the error text in
            ' mensagem.
            If tbRetorno.Rows(0).Item("vf") = False Then
                erro_comum(tbRetorno.Rows(0).Item("mensagem"))
                Exit Sub
            Else
                ' Success is signalled through the shared stPagarNota.confirma before the form is
                ' disposed.
                stPagarNota.confirma = True
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling disposes the form without setting stPagarNota.confirma.
        Me.Dispose()
    End Sub
End Class
