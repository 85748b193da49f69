''' <summary>
''' Lets the user view, replace or remove the email logo of the producer selected in frmProdutores,
''' then saves the change through a web service and copies it into frmProdutores.tbProdutores. The
''' text of txtLogoEmail carries the pending action between handlers: empty means no change, "X"
''' means removal, and any other value is the path of a chosen file. The load handler shows the
''' stored logo and the buttons set the action. cmdSalvar_Click reads the action, converts the file
''' with retorna_byte, calls the clearing or including service method, and updates the grid row only
''' after the server reports success.
''' </summary>
Public Class frmProdutoresAssinatura

    Private Sub frmProdutoresAssinatura_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' With no pending action, saving without choosing or removing a logo only closes the form.
        txtLogoEmail.Text = ""

        Dim drvM As DataRow
        drvM = frmProdutores.tbProdutores.Rows(wn_linhadev(frmProdutores.GridView1))
        lblProdutor.Text = drvM("nome")

        ' A null or unreadable logo_email value makes the cast or the Bitmap constructor throw,
        ' and the catch leaves the picture empty.
        Try
            Dim logoB As Byte() = frmProdutores.tbProdutores.Rows(wn_linhadev(frmProdutores.GridView1)).Item("logo_email")
            Dim ms As New System.IO.MemoryStream(logoB)
            Dim bm As New Bitmap(ms)
            pctLogoEmail.Image = bm
        Catch ex As Exception
            pctLogoEmail.Image = Nothing
            pctLogoEmail.Refresh()

        End Try

        drvM = Nothing

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        OpenFileDialog1.InitialDirectory = "c:\"
        OpenFileDialog1.Filter = "Imagens|(*.BMP;*.JPG;*.GIF;*.bmp;*.jpg;*.gif)"

        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""

        OpenFileDialog1.ShowDialog()

        If OpenFileDialog1.FileName.ToString = "" Then
            Exit Sub
        End If

        Dim tam_arq As IO.FileInfo = New IO.FileInfo(OpenFileDialog1.FileName)

        ' A file over 20000 bytes is rejected and txtLogoEmail keeps its previous value, so the
        ' pending action does not change.
        If tam_arq.Length > 20000 Then
            mensagem("Atenção!", "Tamanho máximo permitido para o arquivo é de 20 Kb.")
            Exit Sub
        Else
            pctLogoEmail.Load(OpenFileDialog1.FileName)
            txtLogoEmail.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        pctLogoEmail.Image = Nothing
        ' The "X" marker becomes DBNull at save time, which selects the clearing service method.
        txtLogoEmail.Text = "X"
    End Sub

    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click

        ' Empty text means no change was made, so the form closes without asking or contacting the
        ' server.
        If txtLogoEmail.Text = "" Then
            Me.Dispose()
            Exit Sub
        End If
        If confirma("Salvar", "Pode salvar assinatura ?", False) = False Then
            Exit Sub
        End If

        ' Stays DBNull for a removal, so the clear request is sent and DBNull is written to the
        ' grid row.
        Dim wc_logo_email As Object = DBNull.Value
        Dim wc_informacoes_logo_email As Boolean = True
        If Trim(txtLogoEmail.Text) <> "X" Then
            Try
                wc_logo_email = retorna_byte(txtLogoEmail.Text)
            Catch ex2 As Exception
                mensagem("Atenção!", "Não foi possível converter a imagem.")
                wc_informacoes_logo_email = False
            End Try
        End If

        If wc_informacoes_logo_email = False Then
            Me.Dispose()
            Exit Sub
        End If

        Dim wc_conectar As Boolean = True

        Dim tbProdutores_Assinatura As New DataTable
        ' Access type D uses webservicelocal, and any other type builds a client with
        ' criar_obj_web(0). Both branches choose the same pair of service methods and report a
        ' failed call the same way.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                If IsDBNull(wc_logo_email) = True Then
                    tbProdutores_Assinatura = webservicelocal.frmProdutores_AssinaturaLimpar(wc_wregcliente, stVar.codigo)
                Else
                    tbProdutores_Assinatura = webservicelocal.frmProdutores_AssinaturaIncluir(wc_wregcliente, stVar.codigo, wc_logo_email)
                End If
            Catch ex As Exception
                wc_conectar = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webClient As New webSyteLio.ServiceSoapClient
                webClient = criar_obj_web(0)
                If IsDBNull(wc_logo_email) = True Then
                    tbProdutores_Assinatura = webClient.frmProdutores_AssinaturaLimpar(wc_wregcliente, stVar.codigo)
                Else
                    tbProdutores_Assinatura = webClient.frmProdutores_AssinaturaIncluir(wc_wregcliente, stVar.codigo, wc_logo_email)
                End If
            Catch ex As Exception
                wc_conectar = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wc_conectar = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the returned table holds a vf success flag and a mensagem text. On
        ' failure the local row is left unchanged and the form stays open.
        If tbProdutores_Assinatura.Rows(0).Item("vf") = False Then
            erro_comum(tbProdutores_Assinatura.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        With frmProdutores
            .tbProdutores.Rows(wn_linhadev(.GridView1)).Item("logo_email") = wc_logo_email
            .tbProdutores.Rows(wn_linhadev(.GridView1)).AcceptChanges()
        End With

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Reads the whole file into an array sized from FileInfo.Length, so a 15000-byte file fills
    ''' indexes 0 to 14999. Open or conversion errors propagate to the caller's catch.
    ''' </summary>
    Public Function retorna_byte(wc_nomearquivo) As Object
        Dim imagem As New System.IO.FileStream(wc_nomearquivo, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Dim myInfoImg As New System.IO.FileInfo(wc_nomearquivo)

        Dim numBytes As Long
        numBytes = myInfoImg.Length

        Dim numInt As Long
        numInt = Convert.ToInt32(numBytes)

        Dim dados(numInt - 1) As Byte

        imagem.Read(dados, 0, numInt)
        imagem.Close()

        Return dados

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
