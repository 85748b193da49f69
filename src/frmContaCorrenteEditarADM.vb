''' <summary>
''' Edits an existing current-account entry picked in frmContaCorrente's grid. Load copies the
''' selected tbExtrato row into the controls and records its original date and value. Confirm
''' validates the input, reads the same grid row again to get its codigo, and sends the edit through
''' either the local call or the web service. The outcome is left in stPagarNota.confirma before the
''' form disposes itself. Both load and confirm locate the row by the grid's current position, so
''' the selection must not move while this form is open.
''' </summary>
Public Class frmContaCorrenteEditarADM

    ''' <summary>
    ''' The original date and value are kept so confirm can tell whether either one was changed.
    ''' </summary>
    Private wd_datainicial As Date
    Private wn_valorinicial As Single

    Private Sub frmContaCorrenteEditarADM_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CpcontacorrenteBindingSource.DataSource = frmContaCorrente.tbConta

        Dim wr_linha As DataRow
        wr_linha = frmContaCorrente.tbExtrato.Rows(wn_linhadev(frmContaCorrente.GridView1))

        lookConta.EditValue = wr_linha("cod_cc")
        txtDescricao.Text = wr_linha("descricao")
        RadioGroup1.EditValue = wr_linha("tipodc")
        ' tipodc decides which column holds the amount: "C" reads valorc, anything else reads
        ' valord.
        If wr_linha("tipodc") = "C" Then
            calValor.Value = wr_linha("valorc")
            wn_valorinicial = wr_linha("valorc")
        Else
            calValor.Value = wr_linha("valord")
            wn_valorinicial = wr_linha("valord")
        End If
        dtLanca.DateTime = wr_linha("data")
        wd_datainicial = wr_linha("data")

        wr_linha = Nothing

        ' The account and debit/credit type are locked, so only the description, value and date
        ' can be edited.
        lookConta.Enabled = False
        RadioGroup1.Enabled = False
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do lançamento.")
            Exit Sub
        End If

        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor do lançamento inválido.")
            Exit Sub
        End If

        ' The same data12 result is used both for the change test and in the call.
        Dim wd_datahora As Date = data12(dtLanca.DateTime)

        Dim wn_codigo As Integer
        Dim wr_linha As DataRow

        wr_linha = frmContaCorrente.tbExtrato.Rows(wn_linhadev(frmContaCorrente.GridView1))
        wn_codigo = wr_linha("codigo")
        wr_linha = Nothing

        Dim wl_alterardata As Boolean = False
        ' Converting to Single matches wn_valorinicial's type, so an unchanged value such as 100.5
        ' does not count as a change.
        If wd_datahora <> wd_datainicial Or Convert.ToSingle(calValor.Value) <> wn_valorinicial Then
            wl_alterardata = True
        End If

        Dim wl_con As Boolean = True
        Dim wtb2 As New Data.DataTable

        If wc_tipoacesso = "D" Then
            'se servidor dedicado use as chamadas locais
            Try

                exibir_aguardando()

                wtb2 = webservicelocal.frmContaCorrente_EditarADM(wc_wregcliente, wn_codigo, lookConta.EditValue, txtDescricao.Text, RadioGroup1.EditValue, calValor.Value, stUsuario.codigo, wd_datahora, wl_alterardata)

            Catch ex As Exception
                wl_con = False
            Finally
                fechar_aguardando()
            End Try
        Else
            ' Any access type other than "D" uses the SOAP client returned by criar_obj_web(0).
            Try
                exibir_aguardando()
                Dim _ws As New webSyteLio.ServiceSoapClient
                _ws = criar_obj_web(0)

                wtb2 = _ws.frmContaCorrente_EditarADM(wc_wregcliente, wn_codigo, lookConta.EditValue, txtDescricao.Text, RadioGroup1.EditValue, calValor.Value, stUsuario.codigo, wd_datahora, wl_alterardata)

            Catch ex As Exception
                wl_con = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' An exception in either branch ends up only as this connection message.
        If wl_con = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row carries the vf success flag and the mensagem text.
        If wtb2.Rows(0)("vf") = False Then
            erro_comum(wtb2.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The calling code reads confirma to learn whether the edit was saved; cancel sets it to
        ' False.
        stPagarNota.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPagarNota.confirma = False
        Me.Dispose()
    End Sub

End Class
