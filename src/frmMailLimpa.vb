' Lets the user delete stored e-mails dated before a chosen day, filtered by status. Load presets
' the date and the status boxes. Confirma checks them and asks for confirmation. It then sends the
' date and status flags to frmMailLimpeza, on webservicelocal when the access type is "D" or
' otherwise on a client from criar_obj_web(0). The form closes only when the first returned row
' reports success.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Public Class frmMailLimpa

    Private Sub frmMailLimpa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default cutoff is three months back: a form opened on 15 June starts at 15 March.
        ' Pending mail is excluded by default.
        dtInicio.DateTime = Today().AddMonths(-3)
        chkCancelado.Checked = True
        chkFalha.Checked = True
        chkEnviado.Checked = True
        chkPendente.Checked = False
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If chkPendente.Checked = False And chkEnviado.Checked = False And chkCancelado.Checked = False And chkFalha.Checked = False Then
            mensagem("Atenção!", "Escolha ao menos um status.")
            Exit Sub
        End If

        Dim ret As Boolean = confirma("Excluir", "Pode excluir E-mails anteriores a " & dtInicio.DateTime & " ?", True)
        If ret = False Then
            Exit Sub
        End If

        Dim data_final As Date = data12(dtInicio.DateTime)
        Dim vf As Boolean = True
        Dim dt As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The flags go in the order pending, failure, sent, cancelled, which both service
                ' calls share.
                dt = webservicelocal.frmMailLimpeza(wc_wregcliente, data_final, chkPendente.Checked, chkFalha.Checked, chkEnviado.Checked, chkCancelado.Checked)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim wsSyteLio As New webSyteLio.ServiceSoapClient
                wsSyteLio = criar_obj_web(0)

                dt = wsSyteLio.frmMailLimpeza(wc_wregcliente, data_final, chkPendente.Checked, chkFalha.Checked, chkEnviado.Checked, chkCancelado.Checked)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        ' An exception from either service call ends up here and is reported as a connection
        ' failure.
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service reports its own outcome in row 0, in the vf and mensagem columns.
        If dt.Rows(0)("vf") = False Then
            erro_comum(dt.Rows(0)("mensagem"))
            Exit Sub
        End If

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
