' Changes the registration date of the client held in stCliente. On load, carrega_dataset fetches
' that client's row and the form shows the name and stored date, with the picker set to today.
' Confirming compares the stored and new dates, asks the user, then sends the new date to a save
' method. Both calls use webservicelocal or a SOAP client, depending on wc_tipoacesso.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmAlteraDataCadastroCliente
    ''' <summary>
    ''' Holds the client row loaded by carrega_dataset; cmdConfirma_Click reads the stored date from
    ''' its first row.
    ''' </summary>
    Dim tbData As New DataTable

    Private Sub frmAlteraDataCadastroCliente_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' On failure the error was already shown, so the form disposes itself before filling any
        ' label.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        lblCliente.Text = stCliente.nome

        lblData.Text = Format(tbData.Rows(0)("datacadastro"), "d")

        dtNovaData.DateTime = Today

    End Sub

    ''' <summary>
    ''' Returns True only when a non-empty table came back; an exception or empty result shows a
    ''' message and returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbData.Rows.Clear()

        Try
            Call exibir_aguardando()

            ' Access type "D" calls webservicelocal directly; any other value uses the client from
            ' criar_obj_web(0), replacing the new instance.
            If wc_tipoacesso = "D" Then
                tbData = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "clientes", "codcli", "codcli", stCliente.codcli)
            Else
                Dim servidor As New SyteLio.webSyteLio.ServiceSoapClient
                servidor = criar_obj_web(0)

                tbData = servidor.carrega_cadastro_padrao_int(wc_wregcliente, "clientes", "codcli", "codcli", stCliente.codcli)
            End If

            Call fechar_aguardando()

            If tb_Vazia(tbData) = True Then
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
        Dim dt As Date

        dt = tbData.Rows(0)("datacadastro")
        ' Both dates go through data12 before comparison, so an unchanged date stops without a
        ' server call.
        dt = data12(dt)

        Dim dt2 As Date = dtNovaData.DateTime

        dt2 = data12(dt2)

        If dt = dt2 Then
            mensagem("Atenção!", "Data de Cadastro não foi alterada.")
            Exit Sub
        End If

        If Not confirma("Salvar", "Pode alterar a data de cadastro ?", True) Then Exit Sub


        ' Either Catch clears this flag, and Finally closes the wait indicator.
        Dim vFexec As Boolean = True

        Dim tb_retorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tb_retorno = webservicelocal.frmAlteraDataCadastroCliente_Salvar(wc_wregcliente, stCliente.codcli, dt2)
            Catch ex As Exception
                vFexec = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim servidor As New SyteLio.webSyteLio.ServiceSoapClient
                servidor = criar_obj_web(0)

                tb_retorno = servidor.frmAlteraDataCadastroCliente_Salvar(wc_wregcliente, stCliente.codcli, dt2)
            Catch ex As Exception
                vFexec = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If Not vFexec Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports failure in "vf" and its reason in "mensagem"; the form stays open
        ' then.
        If tb_retorno.Rows(0)("vf") = False Then
            erro_comum(tb_retorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        mensagem("Atenção!", "Data de Cadastro alterada com sucesso.")

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
