''' <summary>
''' Form for editing the "topo" (title) and "rodape" (footer) values of the nfe_parametros table.
''' Both loading and saving go through webservicelocal when wc_tipoacesso is "D", and otherwise
''' through a SOAP client from criar_obj_web(0). On load, the form reads the first returned row into
''' the two text boxes. Confirm sends the trimmed texts for wc_wregcliente and closes the form only
''' when the server's reply marks success.
''' </summary>
Public Class frmNFE_Preferencias
#Disable Warning IDE1006 ' Estilos de Nomenclatura
    Dim tbPreferencias As New DataTable()
#Enable Warning IDE1006 ' Estilos de Nomenclatura

    Private Sub frmNFE_Preferencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing here stops the form before Rows(0) is read, so the fields are filled only when
        ' the load returned True, meaning the call did not throw and tb_Vazia did not flag the
        ' table.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub

        With tbPreferencias.Rows(0)
            Me.txtTitulo.Text = Trim(.Item("topo"))
            Me.txtRodape.Text = Trim(.Item("rodape"))
        End With

    End Sub
    Function carrega_dataset() As Boolean
        tbPreferencias.Rows.Clear()
        Try

            Call exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbPreferencias = webservicelocal.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "nfe_parametros", "chave", "")
            Else
                Dim vp As New webSyteLio.ServiceSoapClient
                vp = criar_obj_web(0)
                tbPreferencias = vp.carrega_cadastro_padrao(VariaveisPublicas.wc_wregcliente, "nfe_parametros", "chave", "")
            End If

            Call fechar_aguardando()

            ' An empty reply is treated as a failed load, so the caller sees False just as it does
            ' when an exception is caught.
            If tb_Vazia(tbPreferencias) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim vf As Boolean = True
        Dim rret As New DataTable()
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                rret = webservicelocal.frmNFE_Preferencias_Salvar(VariaveisPublicas.wc_wregcliente, Trim(txtTitulo.Text), Trim(txtRodape.Text))
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim vp As New webSyteLio.ServiceSoapClient
                vp = criar_obj_web(0)
                rret = vp.frmNFE_Preferencias_Salvar(VariaveisPublicas.wc_wregcliente, Trim(txtTitulo.Text), Trim(txtRodape.Text))
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If


        ' vf is False only when the service call threw. Otherwise, the first row's "vf" column
        ' decides: False shows the server's "mensagem" and keeps the form open, and True closes
        ' it.
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            If rret.Rows(0).Item("vf") = False Then
                erro_comum(rret.Rows(0).Item("mensagem"))
            Else
                Me.Dispose()
                Exit Sub
            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes the form without sending anything, so edited texts are discarded.
        Me.Dispose()
    End Sub
End Class
