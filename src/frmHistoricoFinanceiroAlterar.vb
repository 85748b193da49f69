''' <summary>
''' Lets the user change the description of one financial history record. On load the form shows the
''' description held in stChamado. On confirm it builds an update request for ch_historicofinanceiro
''' keyed by codigo and sends it. If wc_tipoacesso is "D" the request goes through webservicelocal;
''' otherwise it goes through a SOAP client from criar_obj_web. On success it copies the new text
''' into the selected row of frmHistoricoFinanceiro's dataset and closes.
''' </summary>
Public Class frmHistoricoFinanceiroAlterar
    Private Sub frmHistoricoFinanceiroAlterar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Text = stChamado.descricao
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tabelas, campos As DataTable

        ' Trimming writes back into the box, so the saved and displayed text has no outer spaces;
        ' whitespace-only input leaves the form open and sends nothing.
        RichTextBox1.Text = Trim(RichTextBox1.Text)
        If RichTextBox1.Text = "" Then Exit Sub

        tabelas = New DataTable("tabelas")
        campos = New DataTable("campos")

        tabelas_IUD_criar(tabelas, campos)

        tabelas_IUD_inserirtabela(tabelas, "update", "ch_historicofinanceiro", "codigo", stChamado.codigo)
        tabelas_IUD_inserircampo(campos, "ch_historicofinanceiro", "descricao", "String", 0, Today, RichTextBox1.Text, 0, False)


        Dim conectou As Boolean = True
        Dim ds_salvar As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ds_salvar = webservicelocal.atualizar_tabelas_padrao(wc_wregcliente, tabelas, campos, "", "", 0)

            Catch ex As Exception
                conectou = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                ds_salvar = ws.atualizar_tabelas_padrao(wc_wregcliente, tabelas, campos, "", "", 0)

            Catch ex As Exception
                conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If conectou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        ' The first result row carries the success flag vf and the server message. This is reached
        ' only after a call that did not throw.
        If ds_salvar.Rows(0)("vf") = False Then
            erro_comum(ds_salvar.Rows(0)("mensagem"))
            Exit Sub

        End If

        ' The row index comes from the grid's current position. AcceptChanges keeps the edited row
        ' from being left marked as modified.
        With My.Forms.frmHistoricoFinanceiro.ds.Tables("ch_historicofinanceiro").Rows(wn_linhadev(My.Forms.frmHistoricoFinanceiro.GridView1))
            .Item("descricao") = RichTextBox1.Text
            .AcceptChanges()
        End With

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closing here discards any typed text without contacting the server.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()

    End Sub
End Class
