''' <summary>
''' Lets the user change the production date of the com_cabec row selected in frmFinanceiroSeguro's
''' grid. Loading copies that row's codigo and dtproducao into the form. Confirming sends the new
''' date to frmAlteraDataProducao_Salvar, through webservicelocal when wc_tipoacesso is "D" and
''' through a SOAP client otherwise. Only after the server accepts it is the grid row updated.
''' </summary>
Public Class frmAlteraDataProducao

    Dim wd_datainicio As Date
    Dim wn_codigo As Integer

    Private Sub frmAlteraDataProducao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wrow As DataRow = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(frmFinanceiroSeguro.GridView1))
        wn_codigo = wrow!codigo
        dtProducao.DateTime = wrow!dtproducao
        ' Keeps the loaded date so that confirming without a change can close the form with no
        ' server call.
        wd_datainicio = wrow!dtproducao
        wrow = Nothing
        Me.Size = New System.Drawing.Point(210, 165)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If wd_datainicio = dtProducao.DateTime Then
            Me.Dispose()
            Exit Sub
        End If
        If Not confirma("Alterar", "Pode alterar a data da produção ?", True) Then Exit Sub
        ' The server receives the data12 result, while the grid row later gets the picker's raw
        ' DateTime.
        Dim wd_data As Date = data12(dtProducao.DateTime)
        Dim wvf As Boolean = True
        Dim wtb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtb = webservicelocal.frmAlteraDataProducao_Salvar(wc_wregcliente, wn_codigo, wd_data)
            Catch ex As Exception
                ' Any exception in the call, not only a network failure, leads to the "could not
                ' connect" message below.
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsevicoweb As New webSyteLio.ServiceSoapClient
                wsevicoweb = criar_obj_web(0)
                wtb = wsevicoweb.frmAlteraDataProducao_Salvar(wc_wregcliente, wn_codigo, wd_data)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wvf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The reply's first row carries vf and mensagem, and a false vf leaves the grid row
        ' untouched.
        If wtb.Rows(0)!vf = False Then
            erro_comum(wtb.Rows(0)!mensagem)
            Exit Sub
        End If
        Dim wrow As DataRow = frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec").Rows(wn_linhadev(frmFinanceiroSeguro.GridView1))
        wrow!dtproducao = dtProducao.DateTime
        wrow = Nothing
        ' AcceptChanges keeps the local edit from remaining a pending change in the dataset.
        frmFinanceiroSeguro.dsFinanceiroWeb.Tables("com_cabec").AcceptChanges()
        frmFinanceiroSeguro.GridView1.RefreshRow(wn_linhadev(frmFinanceiroSeguro.GridView1))
        stFinanceiro.confirmaoutras = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
