''' <summary>
''' Edits the date and description of one producer-payment entry picked in the grid of
''' frmPagamentosProdutores. On load it reads the row at the grid's current position from that
''' form's dsExtrato table and keeps the entry code. On confirm it sends the code, trimmed
''' description and converted date to the server, through WebServiceLocal or a SOAP client depending
''' on wc_tipoacesso. The local row is updated and the form disposed only if the server reports
''' success. Both load and confirm find the row by grid position, so that position has to stay the
''' same while this form is open.
''' </summary>
Public Class frmPagamentoProdutorEditar
    ''' <summary>
    ''' Entry code read on load; it identifies the record in the server call.
    ''' </summary>
    Dim wn_codigolancameto As Integer
    Private Sub frmPagamentoProdutorEditar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim dr As DataRow = frmPagamentosProdutores.dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(frmPagamentosProdutores.GridView1))
        dtData.DateTime = dr("data")
        txtDescricao.Text = dr("descricao")
        wn_codigolancameto = dr("codigo")
        dr = Nothing

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do lançamento.")
            Exit Sub
        End If
        If Not confirma("Salvar", "Confirma operação ?", True) Then
            Exit Sub
        End If

        ' True means the call finished; it is set False only when either call throws.
        Dim wf_erro As Boolean = True
        Dim dsret As New DataTable

        ' The converted date goes to the server, while the local row below gets the raw picker
        ' value.
        Dim wd_data As Date = data12(dtData.DateTime)

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dsret = WebServiceLocal.frmPagamentosProdutores_Editar(wc_wregcliente, wn_codigolancameto, txtDescricao.Text, wd_data)
            Catch ex As Exception
                wf_erro = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                dsret = ws.frmPagamentosProdutores_Editar(wc_wregcliente, wn_codigolancameto, txtDescricao.Text, wd_data)
            Catch ex As Exception
                wf_erro = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wf_erro Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The first row of the server's reply holds a vf success flag and a mensagem text.
            If dsret.Rows(0).Item("vf") = False Then
                erro_comum(dsret.Rows(0).Item("mensagem"))
                Exit Sub
            End If
        End If

        ' The row is looked up again by grid position and changed only after the server has
        ' accepted the edit.
        frmPagamentosProdutores.dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(frmPagamentosProdutores.GridView1))("descricao") = txtDescricao.Text
        frmPagamentosProdutores.dsExtrato.Tables("com_pagprodutor").Rows(wn_linhadev(frmPagamentosProdutores.GridView1))("data") = dtData.DateTime
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
