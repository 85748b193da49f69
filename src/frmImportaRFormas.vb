''' <summary>
''' Windows form that lets the user give each payment form (table seg_formapag) an import code and
''' then saves those codes. On load, carrega_dataset fetches the records either from the local
''' service or from the SOAP client, and binds them to the grid; if that fails, the form closes.
''' Saving first runs consiste_campos, then asks for confirmation, then sends codigo/id_importacao
''' pairs through the same service route. The form closes when the server reports success. The
''' shared tbFormas table carries the data from loading through validation to saving.
''' </summary>
Public Class frmImportaRFormas

    ''' <summary>
    ''' carrega_dataset replaces this table with the one the service returns, so the binding source
    ''' must be pointed at it again after each load.
    ''' </summary>
    Dim tbFormas As New DataTable

    Private Sub frmImportaRFormas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A failed load disposes the form before it is shown.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub
    Public Function carrega_dataset()

        tbFormas.Rows.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" uses the local service; any other value uses the SOAP client from
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbFormas = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seg_formapag", "descricao", "")
            Else
                Dim objWebSeg As New webSyteLio.ServiceSoapClient
                objWebSeg = criar_obj_web(0)
                tbFormas = objWebSeg.carrega_cadastro_padrao(wc_wregcliente, "seg_formapag", "descricao", "")
            End If

            fechar_aguardando()

            ' An empty result counts as failure, and the binding source keeps its previous data.
            If tb_Vazia(tbFormas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                SegformapagBindingSource.DataSource = tbFormas
            End If

            Return True

        Catch ex As Exception

            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        If Not consiste_campos() Then
            Exit Sub
        End If

        If Not confirma("Salvar", "Pode salvar configuração ?", True) Then
            Exit Sub
        End If

        Dim tabela_save As New DataTable("seg_formapag")

        tabela_save.Columns.Add("codigo", GetType(Integer))
        tabela_save.Columns.Add("id_importacao", GetType(Integer))

        ' Rows are copied by index, so row i of tabela_save matches row i of tbFormas; only the
        ' two key columns are sent.
        For i = 0 To tbFormas.Rows.Count - 1
            Dim w_lin = tbFormas.Rows(i)
            tabela_save.Rows.Add()
            tabela_save.Rows(i)("codigo") = w_lin("codigo")
            tabela_save.Rows(i)("id_importacao") = w_lin("id_importacao")
            w_lin = Nothing
        Next
        tabela_save.AcceptChanges()

        Dim w_OK = True
        Dim w_result As New DataTable

        'RODAR WEBSERVICE
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                w_result = webservicelocal.frmImportaRFormas_salvar(wc_wregcliente, tabela_save)
            Catch ex As Exception
                ' An exception from either service ends up as the generic connection message
                ' below.
                w_OK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim objWebSeg As New webSyteLio.ServiceSoapClient
                objWebSeg = criar_obj_web(0)
                w_result = objWebSeg.frmImportaRFormas_salvar(wc_wregcliente, tabela_save)
            Catch ex As Exception
                w_OK = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not w_OK Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the reply holds a success flag vf and a mensagem; on false the form
        ' stays open so the user can edit again.
        If w_result.Rows(0)("vf") = False Then
            erro_comum(w_result.Rows(0)("mensagem"))
            Exit Sub
        Else
            Me.Dispose()
        End If

    End Sub

    Public Function consiste_campos() As Boolean

        ' EndEdit pushes any pending grid edit into tbFormas, so the check sees the value that was
        ' just typed.
        SegformapagBindingSource.EndEdit()
        tbFormas.AcceptChanges()

        Dim i, x As Integer

        For i = 0 To tbFormas.Rows.Count - 1

            Dim w_lin = tbFormas.Rows(i)

            ' Zero means no import code, so any number of rows may keep it. For example, codes
            ' 3,0,0 pass but 3,0,3 fail.
            If w_lin("id_importacao") <> 0 Then

                For x = 0 To tbFormas.Rows.Count - 1
                    ' The x <> i test keeps a row from matching itself.
                    If w_lin("id_importacao") = tbFormas.Rows(x)("id_importacao") And x <> i Then
                        mensagem("Atenção!", "Não podem haver códigos de importação repetidos.")
                        Return False
                    End If
                Next
            End If

            w_lin = Nothing
        Next

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Closes without saving, and unsaved edits in tbFormas are lost.
        Me.Dispose()

    End Sub

End Class
