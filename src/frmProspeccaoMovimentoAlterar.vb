''' <summary>
''' Lets the user edit the description of the movement selected in frmProspeccaoMovimento's grid,
''' with the selected prospect's client name and insurance description shown as a header. On load it
''' reads both selected rows from the other forms' grids. On confirm it sends the movement code and
''' trimmed text to the server, then copies the text into the local row and closes.
''' </summary>
Public Class frmProspeccaoMovimentoAlterar

    Private Sub frmProspeccaoMovimentoAlterar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim row As DataRow
        ' wn_linhadev gives the data-row index of the grid's selection, so both forms must be open
        ' with a row selected.
        row = frmProspeccao.tbProspect.Rows(wn_linhadev(frmProspeccao.GridView1))
        Me.LabelControl1.Text = row("clientes_nome") & vbCrLf & row("descricaoseguro")
        row = Nothing

        Dim row1 As DataRow
        row1 = frmProspeccaoMovimento.tbMovimento.Rows(wn_linhadev(frmProspeccaoMovimento.GridView1))
        Me.MemoEdit1.Text = row1("descricao")
        row1 = Nothing

        ' A tipoletra of 1 forces typed text to upper case.
        If stProspect.tipoletra = 1 Then
            Me.MemoEdit1.Properties.CharacterCasing = CharacterCasing.Upper
        Else
            Me.MemoEdit1.Properties.CharacterCasing = CharacterCasing.Normal
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming first means whitespace-only input counts as empty and is rejected.
        Me.MemoEdit1.Text = Trim(Me.MemoEdit1.Text)
        If Me.MemoEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do movimento.")
            Exit Sub
        End If

        If Not confirma("Salvar", "Pode alterar o movimento ?", True) Then
            Exit Sub
        End If

        Dim wc_codigo0 As Integer
        Dim row As DataRow
        row = frmProspeccaoMovimento.tbMovimento.Rows(wn_linhadev(frmProspeccaoMovimento.GridView1))
        wc_codigo0 = row("codigo")
        row = Nothing

        Dim wc_vf As Boolean = True
        Dim wc_tabela As New DataTable
        ' "D" calls webservicelocal directly; any other value builds a SOAP client through
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                wc_tabela = webservicelocal.frmProspect_AlteraMovimento(wc_wregcliente, wc_codigo0, Me.MemoEdit1.Text)

            Catch ex As Exception
                wc_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wc_webservice As New webSyteLio.ServiceSoapClient
                wc_webservice = criar_obj_web(0)
                wc_tabela = wc_webservice.frmProspect_AlteraMovimento(wc_wregcliente, wc_codigo0, Me.MemoEdit1.Text)

            Catch ex As Exception
                wc_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception from either call path ends here.
        If Not wc_vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Row 0 of the server reply carries vf and mensagem; on failure the local row stays
        ' unchanged.
        If wc_tabela.Rows(0).Item("vf") = False Then
            erro_comum(wc_tabela.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Dim row1 As DataRow
        row1 = frmProspeccaoMovimento.tbMovimento.Rows(wn_linhadev(frmProspeccaoMovimento.GridView1))
        row1.Item("descricao") = Me.MemoEdit1.Text
        ' AcceptChanges keeps the edit from being reported as a pending change of tbMovimento.
        row1.AcceptChanges()
        row1 = Nothing

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
