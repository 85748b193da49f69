''' <summary>
''' Records a debit or credit entry on a checking account through a web service. On load, it binds
''' to the account table and the selected account of frmContaCorrente. Confirming validates the
''' description, the type (C or D) and a positive value. It then sends the entry to the service and
''' closes the form only when the service accepts it. The outcome is left in stPagarNota.confirma:
''' True on success and False on cancel.
''' </summary>
Public Class frmContaCorrenteLancar

    Private Sub frmContaCorrenteLancar_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.CpcontacorrenteBindingSource.DataSource = frmContaCorrente.tbConta

        Me.lookConta.EditValue = frmContaCorrente.lookConta.EditValue
        Me.txtDescricao.Text = ""
        ' "N" is neither C nor D, so the type check below fails until the user picks a type
        ' explicitly.
        Me.RadioGroup1.EditValue = "N"
        Me.calValor.Value = 0

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming first means a description of only spaces is rejected, and the service receives
        ' the trimmed text.
        Me.txtDescricao.Text = Trim(Me.txtDescricao.Text)

        If Me.txtDescricao.Text = "" Then

            mensagem("Atenção!", "Informe a descrição do lançamento.")
            Exit Sub

        End If

        If Me.RadioGroup1.EditValue <> "C" And Me.RadioGroup1.EditValue <> "D" Then

            mensagem("Atenção!", "Informe o tipo de lançamento.")
            Exit Sub

        End If

        If Me.calValor.Value <= 0 Then

            mensagem("Atenção!", "Valor do lançamento inválido.")
            Exit Sub

        End If

        Dim ijValor As Double = Me.calValor.Value
        Dim ivRotina As Boolean = True
        Dim itMsg As New DataTable


        ' When wc_tipoacesso is "D", the call goes to webservicelocal; any other value builds a
        ' SOAP client through criar_obj_web(0). Both send the same six arguments.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()

                itMsg = webservicelocal.frmContaCorrente_Lancar(wc_wregcliente _
                                                           , Me.lookConta.EditValue _
                                                           , Me.txtDescricao.Text _
                                                           , Me.RadioGroup1.EditValue _
                                                           , Me.calValor.Value _
                                                           , stUsuario.codigo)
            Catch ex As Exception

                ' Any exception, not only a network failure, is reported below as a failure to
                ' reach the server.
                ivRotina = False

            Finally

                fechar_aguardando()

            End Try

        Else

            Try

                exibir_aguardando()

                Dim iWS As New webSyteLio.ServiceSoapClient
                iWS = criar_obj_web(0)

                itMsg = iWS.frmContaCorrente_Lancar(wc_wregcliente _
                                                    , Me.lookConta.EditValue _
                                                    , Me.txtDescricao.Text _
                                                    , Me.RadioGroup1.EditValue _
                                                    , ijValor _
                                                    , stUsuario.codigo)

            Catch ex As Exception

                ivRotina = False

            Finally

                fechar_aguardando()

            End Try

        End If

        If ivRotina = False Then

            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        ' The reply table's first row carries the success flag vf and, on failure, the text shown
        ' to the user in mensagem.
        If itMsg.Rows(0)("vf") = False Then

            erro_comum(itMsg.Rows(0)("mensagem"))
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
