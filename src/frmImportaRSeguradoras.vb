''' <summary>
''' Loads the insurer register into tbSeguradoras, exposes it through SeguradorasBindingSource for
''' editing each row's import code, validates the codes and sends the code pairs to the server. When
''' wc_tipoacesso is "D", both load and save call webservicelocal; otherwise they call a SOAP client
''' from criar_obj_web(0). Both paths call the same methods. Load closes the form if it fails, and
''' save closes it only when the server reports success. tbSeguradoras is the state shared by
''' loading, validation and saving.
''' </summary>
Public Class frmImportaRSeguradoras
    Dim tbSeguradoras As DataTable = New DataTable

    Private Sub frmImportaRSeguradoras_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A failed load has already shown its error, so the form is closed rather than left empty.
        If Not carrega_dataset() Then Dispose()
    End Sub

    Function carrega_dataset()
        tbSeguradoras.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' The returned table replaces tbSeguradoras, so the Clear above only matters if
                ' this call fails.
                tbSeguradoras = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
            Else
                Dim ws As New SyteLio.webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbSeguradoras = ws.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, and the caller closes the form.
            If tb_Vazia(tbSeguradoras) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            SeguradorasBindingSource.DataSource = tbSeguradoras
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Validation runs before confirmation, so the user is only asked about data that passes
        ' the checks.
        If Not consiste_campos() Then Exit Sub
        If Not confirma("Salvar", "Pode salvar configuração ?", True) Then Exit Sub
        ' Only codigo and codigosusep go to the server. Rows are filled by index k, which works
        ' because tb_up starts empty and gains one row per source row.
        Dim tb_up As DataTable = New DataTable("seguradoras")
        tb_up.Columns.Add("codigo", GetType(Integer))
        tb_up.Columns.Add("codigosusep", GetType(String))
        Dim k As Integer
        With tbSeguradoras
            For k = 0 To .Rows.Count - 1
                Dim drow As DataRow = .Rows(k)
                tb_up.Rows.Add()
                tb_up.Rows(k)("codigo") = drow("codigo")
                tb_up.Rows(k)("codigosusep") = drow("codigosusep")
                drow = Nothing
            Next
        End With
        tb_up.AcceptChanges()
        ' Any exception on either path is reported as a connection failure, whatever its real
        ' cause.
        Dim bb As Boolean = True
        Dim tb_err As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_err = webservicelocal.frmImportaRSeguradoras_salvar(wc_wregcliente, tb_up)
            Catch ex As Exception
                bb = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New SyteLio.webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb_err = ws.frmImportaRSeguradoras_salvar(wc_wregcliente, tb_up)
            Catch ex As Exception
                bb = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not bb Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a table whose first row carries a vf flag and a mensagem. If vf
        ' is false, the message is shown and the form stays open for correction.
        If tb_err.Rows(0)("vf") = False Then
            erro_comum(tb_err.Rows(0)("mensagem"))
        Else
            Dispose()
        End If
    End Sub

    Function consiste_campos() As Boolean
        ' EndEdit commits a cell still being edited, so the checks below see its value.
        SeguradorasBindingSource.EndEdit()
        tbSeguradoras.AcceptChanges()
        Dim k, j As Integer
        With tbSeguradoras
            For k = 0 To .Rows.Count - 1
                Dim dRow As DataRow = tbSeguradoras.Rows(k)
                ' The length must be exactly 5, so "1234" is rejected.
                If Len(dRow("codigosusep")) <> 5 Then
                    mensagem("Atenção!", "Existem código errados. O código deve ter 5 caracteres.")
                    Return False
                End If
                ' "00000" is exempt from the duplicate check, so many rows may share it.
                If dRow("codigosusep") <> "00000" Then
                    For j = 0 To .Rows.Count - 1
                        If dRow("codigosusep") = .Rows(j)("codigosusep") And Not j = k Then
                            mensagem("Atenção!", "Não podem haver códigos de importação repetidos." & vbCrLf & _
                                     "Código repetido: " & dRow("codigosusep") & ".")
                            Return False
                        End If
                    Next
                End If
                dRow = Nothing
            Next
        End With
        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
