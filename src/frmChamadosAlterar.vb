''' <summary>
''' Lets the user edit the description of the record selected in frmChamados' grid. On load it
''' copies that row's description into the text box and keeps its code in a field. On confirm the
''' text is trimmed, checked, optionally uppercased and sent either to webservicelocal or to the
''' SOAP client, depending on the access type. The grid row is updated, stVar.confirma is set and
''' the form is disposed only when the call succeeds and the returned vf flag is true.
''' </summary>
Public Class frmChamadosAlterar
    Dim wn_codigochamado As Integer
    Private Sub frmChamadosAlterar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt_linha = My.Forms.frmChamados.tbChamados.Rows(wn_linhadev(My.Forms.frmChamados.GridView1))

        Me.RichTextBox1.Text = dt_linha("descricao")
        wn_codigochamado = dt_linha("codigo")
        dt_linha = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming first makes whitespace-only text count as empty.
        Me.RichTextBox1.Text = Trim(Me.RichTextBox1.Text)

        If Me.RichTextBox1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do chamado.")
            Exit Sub
        End If

        ' The uppercased text is what gets both sent and written to the grid.
        If stChamado.tipoletra = 1 Then
            Me.RichTextBox1.Text = UCase(Me.RichTextBox1.Text)
        End If

        Dim wvf As Boolean = True
        Dim wtabela As New DataTable()
        Dim webwork As webSyteLio.ServiceSoapClient
        ' Both paths return a table whose first row holds vf and mensagem.
        If wc_tipoacesso = "D" Then
            ' DEMO
            Try
                exibir_aguardando()
                wtabela = webservicelocal.frmChamado_Alterar(wc_wregcliente, wn_codigochamado, Me.RichTextBox1.Text)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                webwork = New webSyteLio.ServiceSoapClient
                webwork = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                wtabela = webwork.frmChamado_Alterar(wc_wregcliente, wn_codigochamado, Me.RichTextBox1.Text)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' A server rejection shows its message and leaves the grid row untouched.
        If wtabela.Rows(0)("vf") = False Then
            erro_comum(wtabela.Rows(0)("mensagem"))
            Exit Sub
        End If

        Dim dt_linha = My.Forms.frmChamados.tbChamados.Rows(wn_linhadev(My.Forms.frmChamados.GridView1))
        dt_linha("descricao") = Me.RichTextBox1.Text
        ' AcceptChanges keeps the local edit from showing as a pending change.
        dt_linha.AcceptChanges()
        dt_linha = Nothing

        ' Only this success path sets confirma; cancelling leaves it as it was.
        stVar.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
