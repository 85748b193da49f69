' Edits the description of the movement row selected in frmChamadosMovimento's grid. Load copies
' that row's description and code, and Confirm sends the new text through either a local web
' service or a SOAP client. Only after a successful reply does it write the text back into the
' in-memory tables. When header updating is on and the selected row is the last in tbMovimento,
' the parent ticket's description in frmChamados is changed too.
Imports DevExpress.XtraEditors.Controls

Public Class frmChamadoMovimentoAlterar
    Private wn_codigomovimento As Integer
    Private Sub frmChamadoMovimentoAlterar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The same grid index is read again on confirm, so the selection must not change while
        ' this form is open.
        Dim dr As DataRow = frmChamadosMovimento.tbMovimento.Rows(wn_linhadev(frmChamadosMovimento.GridView1))
        RichTextBox1.Text = dr("descricao")
        wn_codigomovimento = dr("codigo")
        dr = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        RichTextBox1.Text = Trim(RichTextBox1.Text)
        If RichTextBox1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do chamado.")
            Exit Sub
        End If

        ' With tipoletra set to 1, the text is uppercased before sending, so the server and local
        ' copies match.
        If stChamado.tipoletra = 1 Then
            RichTextBox1.Text = UCase(RichTextBox1.Text)
        End If

        Dim wl_alterar_chamado As Boolean = False
        Dim wn_codigochamado As Integer = 0
        If stChamado.atualizarcabec Then
            ' Only the last row updates the header; with 5 rows, index 4 sends the ticket code and
            ' True, and any other row sends 0 and False.
            If wn_linhadev(frmChamadosMovimento.GridView1) = frmChamadosMovimento.tbMovimento.Rows.Count - 1 Then
                wl_alterar_chamado = True
                wn_codigochamado = frmChamadosMovimento.tbMovimento.Rows(wn_linhadev(frmChamadosMovimento.GridView1))("cod_chamado")
            End If
        End If

        Dim wl_function_retorno As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmChamadoMovimento_Alterar(wc_wregcliente, wn_codigomovimento, RichTextBox1.Text, wn_codigochamado, wl_alterar_chamado)
            Catch ex As Exception
                wl_function_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim Servico As New webSyteLio.ServiceSoapClient
                Servico = criar_obj_web(0)
                tb = Servico.frmChamadoMovimento_Alterar(wc_wregcliente, wn_codigomovimento, RichTextBox1.Text, wn_codigochamado, wl_alterar_chamado)
            Catch ex As Exception
                wl_function_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception from either service path is reported as a connection failure.
        If wl_function_retorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first row of the reply carries vf as the success flag and mensagem as the error
        ' text.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        Dim dr = frmChamadosMovimento.tbMovimento.Rows(wn_linhadev(frmChamadosMovimento.GridView1))
        dr("descricao") = RichTextBox1.Text
        dr.AcceptChanges()
        dr = Nothing

        If wl_alterar_chamado Then
            Try
                Dim drCh = frmChamados.tbChamados.Rows(wn_linhadev(frmChamados.GridView1))
                ' Keeps the first 1000 characters; errors here are ignored because the server
                ' already accepted the change.
                drCh("descricao") = Mid(RichTextBox1.Text, 1, 1000)
                drCh = Nothing
            Catch ex As Exception

            End Try
        End If

        ' Tells the calling form that the edit succeeded.
        stVar.confirma = True
        Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub
End Class
