''' <summary>
''' Loads the customer's registered e-mail addresses into tbEmails and binds them to a binding
''' source. It uses the local web service when wc_tipoacesso is "D" and a SOAP client otherwise. The
''' form closes during Load if loading fails or returns no rows. On select, the marked addresses are
''' joined with semicolons into the copy field of frmMailDigital.
''' </summary>
Public Class frmMailDigitalEmails
    Inherits DevExpress.XtraEditors.XtraForm
    Dim tbEmails As New DataTable

    Private Sub frmMailDigitalEmails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' carrega_dataset has already shown the error, so Load only disposes the form.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If

        ' Se não existe e-mail, então sai.
        If tbEmails.Rows.Count = 0 Then
            Call mensagem("Atenção!", "Não existem E-mails cadastrados para o cliente.")
            Dispose()
        End If

    End Sub

    Function carrega_dataset() As Boolean
        tbEmails.Rows.Clear()

        Try

            Call exibir_aguardando()

            ' The access type picks the data source, and both calls take the same customer
            ' arguments.
            If wc_tipoacesso = "D" Then
                tbEmails = webservicelocal.dsDigital_CarregaEmails(wc_wregcliente, stDigital.codigocliente)
            Else
                Dim wobj As New webSyteLio.ServiceSoapClient
                wobj = criar_obj_web(0)
                tbEmails = wobj.dsDigital_CarregaEmails(wc_wregcliente, stDigital.codigocliente)
            End If

            Call fechar_aguardando()

            'Verifica conteúdo da tabela
            If tb_Vazia(tbEmails) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ClientesinternetBindingSource.DataSource = tbEmails

            Return True

        Catch ex As Exception
            ' The waiting indicator is closed here as well, because an exception can skip the
            ' close above.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        Dim row As DataRow
        Dim i As Integer
        Dim wcopia As String = ""

        ' Monta string com todos os emails marcados.
        For i = 0 To tbEmails.Rows.Count - 1
            row = tbEmails.Rows(i)
            'Se marcado adiciona na string de e-mails
            If row("marcar") = True Then
                If wcopia = "" Then
                    wcopia = Trim(row("internet"))
                Else
                    wcopia = wcopia & ";" & Trim(row("internet"))
                End If
            End If
            row = Nothing
        Next

        ' If no row is marked, the form stays open so the user can choose.
        If wcopia = "" Then
            Call mensagem("Atenção!", "Não foi marcado e-mail para cópia.")
            Exit Sub
        End If

        'Passa string de e-mails para o formulário de mensagem de Concluir E-mail
        frmMailDigital.txtCopia.Text = wcopia
        Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
