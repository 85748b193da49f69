' Moves clients, proposals or both from one producer to another through a web service call. On
' load, both producer pickers are bound to the producer table held by frmProdutores, and both
' transfer options are set to "N". The confirm button validates the choices and asks for
' confirmation. It then calls the service and reads the status row that comes back.
Imports System.Data.SqlClient
Public Class frmProdutoresTransferencia

    Private Sub frmProdutoresTransferencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ProdutoresBindingSource.DataSource = frmProdutores.tbProdutores

        ' Both pickers start on the first producer row, so the user must change one before
        ' confirming; this needs the table to hold at least one row.
        Me.cProdutorOrigem.EditValue = frmProdutores.tbProdutores.Rows(0).Item("codprod")
        Me.cProdutorDestino.EditValue = frmProdutores.tbProdutores.Rows(0).Item("codprod")
        Me.optClientes.EditValue = "N"
        Me.optPropostas.EditValue = "N"
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Choosing the same producer on both sides would move nothing, so it is rejected before
        ' any call.
        If Me.cProdutorOrigem.EditValue = Me.cProdutorDestino.EditValue Then
            mensagem("Atenção!", "Produtor Destino deve ser diferente do Produtor Origem.")
            Exit Sub
        End If

        If Me.optClientes.EditValue = "N" And Me.optPropostas.EditValue = "N" Then
            mensagem("Atenção!", "Você deve escolher pelo menos uma opção de transferência. Clientes e/ou Propostas.")
            Exit Sub
        End If

        If confirma("Transferência", "Confirma Transferência entre Produtores ?", True) = False Then
            Exit Sub
        End If

        Dim conectou As Boolean = True
        Dim dtTransferir As New DataTable

        ' Access type "D" calls the webservicelocal object; any other value builds a SOAP client
        ' through criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtTransferir = webservicelocal.frmProdutores_Transferencia(wc_wregcliente, Me.cProdutorOrigem.EditValue, Me.cProdutorDestino.EditValue, Me.optClientes.EditValue, Me.optPropostas.EditValue)
            Catch ex As Exception
                ' Any exception counts as a connection failure; the waiting indicator is closed in
                ' Finally either way.
                conectou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim server As New webSyteLio.ServiceSoapClient
                server = criar_obj_web(0)
                dtTransferir = server.frmProdutores_Transferencia(wc_wregcliente, Me.cProdutorOrigem.EditValue, Me.cProdutorDestino.EditValue, Me.optClientes.EditValue, Me.optPropostas.EditValue)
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

        ' The first returned row carries the outcome: vf False means failure, with the reason in
        ' mensagem.
        If dtTransferir.Rows(0).Item("vf") = False Then
            erro_comum(dtTransferir.Rows(0).Item("mensagem"))
        Else
            mensagem("Atenção!", "Transferência Efetuada!")
            ' The dialog closes only after a successful transfer; on failure it stays open so the
            ' user can retry.
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
