''' <summary>
''' Shows one title's paid/open details: on load it fetches the title from a web service, binds it
''' to the form, then sizes the form from the first row's status. Status 1 hides two panels for a
''' compact 696x276 layout, status 2 shows them at 696x396, and any other status keeps the designer
''' size. A failed load disposes the form before it appears.
''' </summary>
Public Class frmConsultaTituloPago

    Private tbTitulo As New DataTable

    Private Sub frmConsultaTituloPago_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            Me.Dispose()
            Return
        End If

        Dim st As Object = tbTitulo.Rows(0)("cod_status")
        If (st = 1) Then
            Me.PanelControl1.Visible = False
            Me.PanelControl6.Visible = False
            Me.Size = New Point(696, 276)
        ElseIf (st = 2) Then
            Me.PanelControl1.Visible = True
            Me.PanelControl6.Visible = True
            Me.Size = New Point(696, 396)
        End If
        Me.CenterToParent()
    End Sub

    Function carrega_dataset() As Boolean

        tbTitulo.Rows.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" calls the service through webservicelocal; any other value builds a
            ' client from criar_obj_web(0).
            If wc_tipoacesso = "D" Then

                tbTitulo = webservicelocal.dsPagar_consulta_titulo_aberto_pago(wc_wregcliente, True, stPagarNota.codtitulo)

            Else

                Dim wsConsulta As New webSyteLio.ServiceSoapClient
                wsConsulta = criar_obj_web(0)

                tbTitulo = wsConsulta.dsPagar_consulta_titulo_aberto_pago(wc_wregcliente, True, stPagarNota.codtitulo)

            End If

            fechar_aguardando()

            If tb_Vazia(tbTitulo) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ConsultapagoBindingSource.DataSource = tbTitulo

            Return True

        Catch ex As Exception

            ' The wait indicator is closed here too, so an exception never leaves it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
