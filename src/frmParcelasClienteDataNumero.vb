''' <summary>
''' Lets the user change the due date and installment number of the row selected in
''' frmParcelasCliente's grid. On load it copies codigo, dtvencimento and nparcela from that tbMala
''' row into the controls. On confirm it sends the change to webservicelocal when wc_tipoacesso is
''' "D", otherwise to the SOAP client from criar_obj_web(0). The grid row is updated only if the
''' call does not throw and the first returned row has vf true. Load and confirm each look the row
''' up again through wn_linhadev, so both expect the same row to stay selected.
''' </summary>
Public Class frmParcelasClienteDataNumero
    Dim wn_codigo As Integer
    Private Sub frmParcelasClienteDataNumero_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim dr As DataRow

        dr = frmParcelasCliente.tbMala.Rows(wn_linhadev(frmParcelasCliente.GridView1))
        wn_codigo = CInt(dr("codigo"))
        dtInicio.DateTime = CType(dr("dtvencimento"), Date)
        spinParcela.Value = CDec(dr("nparcela"))


        dr = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Set to false when either service call throws, so any exception shows the connection
        ' message.
        Dim vl_fl As Boolean = True
        Dim dt As DataTable = New DataTable()
        Dim dtInicio2 As Date = CDate(data12(dtInicio.DateTime))

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                dt = webservicelocal.frmParcelasCliente_AlteraVencimento(wc_wregcliente, wn_codigo, CInt(spinParcela.Value), dtInicio2)
            Catch ex As Exception
                vl_fl = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim ws As New webSyteLio.ServiceSoapClient
                ws = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dt = ws.frmParcelasCliente_AlteraVencimento(wc_wregcliente, wn_codigo, CInt(spinParcela.Value), dtInicio2)
            Catch ex As Exception
                vl_fl = False
            Finally
                fechar_aguardando()

            End Try
        End If
        If vl_fl = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Row 0 of the reply carries the success flag vf and, on refusal, the text in mensagem.
        If dt.Rows(0)("vf") = False Then
            erro_comum(CStr(dt.Rows(0)("mensagem")))
            Exit Sub
        End If

        Dim dr As DataRow
        dr = frmParcelasCliente.tbMala.Rows(wn_linhadev(frmParcelasCliente.GridView1))

        dr("nparcela") = spinParcela.Value
        dr("dtvencimento") = dtInicio.DateTime

        ' Marks the edited row unchanged, so tbMala does not keep it as a pending modification.
        dr.AcceptChanges()

        dr = Nothing
        Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub
End Class
