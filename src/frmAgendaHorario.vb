' Lets the user change an agenda time setting. On load, the saved value fills RadioGroup1.
' Confirming sends the chosen integer to a web service for wc_wregcliente and the current user.
' The choice is applied locally through definir_horario_agenda, and the form disposed, only after
' the call succeeds and its first returned row has vf true.
Imports SyteLio.webSyteLio
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraEditors
Public Class frmAgendaHorario

    Private Sub frmAgendaHorario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Assumes the retorno table already holds a row.
        RadioGroup1.EditValue = frmInicial.dsAcesso.Tables("retorno").Rows(0)("agenda_horario")
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim vf As Boolean = True
        Dim dtAux As New DataTable

        ' Access type D calls webservicelocal directly; any other type gets a ServiceSoapClient
        ' from criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    dtAux = webservicelocal.frmAgenda_definirhorario(wc_wregcliente, stUsuario.codigo, CInt(RadioGroup1.EditValue))
                Catch ex As Exception
                    vf = False
                End Try
            Finally
                ' Runs even when the call throws, so fechar_aguardando always follows
                ' exibir_aguardando.
                fechar_aguardando()
            End Try
        Else

            Try
                Try
                    exibir_aguardando()
                    Dim w As New ServiceSoapClient
                    w = CType(criar_obj_web(0), ServiceSoapClient)
                    dtAux = w.frmAgenda_definirhorario(wc_wregcliente, stUsuario.codigo, CInt(RadioGroup1.EditValue))
                Catch ex As Exception
                    vf = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Failure is reported in the returned row, with mensagem holding the text shown.
        If dtAux.Rows(0)("vf") = False Then
            erro_comum(CStr(dtAux.Rows(0)("mensagem")))
            Exit Sub
        Else
            definir_horario_agenda(CInt(RadioGroup1.EditValue))
            Me.Dispose()
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
