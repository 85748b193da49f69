''' <summary>
''' Records a manual credit or debit entry on a current account picked in frmContaCorrente. On load
''' it binds the account list to frmContaCorrente.tbConta, copies that form's selected account and
''' clears the inputs. Confirm checks the inputs, then sends the entry through webservicelocal or a
''' SOAP client, chosen by wc_tipoacesso. stPagarNota.confirma is set true only after the server
''' accepts the entry, and false on cancel. Both of those paths dispose the form.
''' </summary>
Public Class frmContaCorrenteLancarADM
    Private Sub frmContaCorrenteLancarADM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CpcontacorrenteBindingSource.DataSource = frmContaCorrente.tbConta
        lookConta.EditValue = frmContaCorrente.lookConta.EditValue

        txtDescricao.Text = ""
        ' "N" is neither "C" nor "D", so confirm is rejected until the user picks a type.
        RadioGroup1.EditValue = "N"
        calValor.Value = 0
        dtLanca.DateTime = Today
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            Call mensagem("Atenção!", "Informe a descrição do lançamento.")
            Exit Sub
        End If

        If RadioGroup1.EditValue <> "C" And RadioGroup1.EditValue <> "D" Then
            Call mensagem("Atenção!", "Informe o tipo de lançamento.")
            Exit Sub
        End If

        If calValor.Value <= 0 Then
            Call mensagem("Atenção!", "Valor do lançamento inválido.")
            Exit Sub
        End If

        Dim wd_data As Date
        wd_data = data12(dtLanca.DateTime)
        ' Any exception in either branch clears this flag, so a connection failure gets its own
        ' message, separate from a server rejection.
        Dim wl_condicao As Boolean = True
        Dim tb1 As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb1 = webservicelocal.frmContaCorrente_LancarADM(wc_wregcliente, CInt(lookConta.EditValue), txtDescricao.Text, RadioGroup1.EditValue, calValor.Value, stUsuario.codigo, wd_data)
            Catch ex As Exception
                wl_condicao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webSyteLio.ServiceSoapClient
                svc = criar_obj_web(0)
                tb1 = svc.frmContaCorrente_LancarADM(wc_wregcliente, CInt(lookConta.EditValue), txtDescricao.Text, RadioGroup1.EditValue, calValor.Value, stUsuario.codigo, wd_data)
            Catch ex As Exception
                wl_condicao = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wl_condicao = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server's reply carries the outcome in its first row: vf is the success flag and
        ' mensagem is the error text. On false the form stays open so the user can correct the
        ' entry.
        If tb1.Rows(0).Item("vf") = False Then
            Call erro_comum(tb1.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        stPagarNota.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPagarNota.confirma = False
        Me.Dispose()
    End Sub

End Class
