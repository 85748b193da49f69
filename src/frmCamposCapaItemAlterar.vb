''' <summary>
''' Edits the description of the row selected in another form's grid and saves it through a web
''' service. On load it copies that row's "descricao" into the text box. On confirm it validates the
''' text, asks the user, and then calls either webservicelocal or a SOAP client, depending on
''' whether wc_tipoacesso is "D". The first returned row's "vf" column decides success, and on
''' success it sets stVar.confirma to True and disposes the form.
''' </summary>
Public Class frmCamposCapaItemAlterar
    Private Sub frmCamposCapaItemAlterar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The row index comes from the other form's GridView1 through wn_linhadev, so that form
        ' must still be open with a row selected.
        With frmCamposCapaItem.tbCampos.Rows(wn_linhadev(frmCamposCapaItem.GridView1))
            TextEdit1.Text = .Item("descricao")
        End With
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not consiste_campos() Then
            Exit Sub
        End If
        If Not confirma("Salvar", "Pode salvar campo ?", False) Then
            Exit Sub
        End If
        Dim wln_funcionou = True
        Dim wobjRetorno As New DataTable
        ' Both branches send the same arguments. Any exception only clears wln_funcionou, and
        ' Finally closes the waiting indicator either way.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wobjRetorno = webservicelocal.frmCamposCapaItem_Alterar(wc_wregcliente, stExtrasCadastro.tipo, stVar.codigo, TextEdit1.Text)
            Catch objException As Exception
                wln_funcionou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wobjRetorno = ws.frmCamposCapaItem_Alterar(wc_wregcliente, stExtrasCadastro.tipo, stVar.codigo, TextEdit1.Text)
            Catch objException As Exception
                wln_funcionou = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wln_funcionou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' A "vf" of False passes the server's "mensagem" to erro_comum and leaves the form open.
        If wobjRetorno.Rows(0)("vf") = False Then
            erro_comum(wobjRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If
        stVar.confirma = True
        Me.Dispose()
    End Sub
    Function consiste_campos() As Boolean
        ' Trimming writes back to the box, so blank input is rejected and the saved text has no
        ' outer spaces.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do campo.")
            TextEdit1.Focus()
            consiste_campos = False
            Exit Function
        End If
        consiste_campos = True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without setting stVar.confirma.
        Me.Dispose()
    End Sub
End Class
