''' <summary>
''' Loads the subtypes for stChamado.cod_tipo from the server into LookUpEdit2 and preselects the
''' current cod_subtipo. On confirmation, it sends the chosen subtype back to the server. Both the
''' load and the save call webservicelocal when wc_tipoacesso is "D", and a webSyteLio SOAP client
''' otherwise. Once the server accepts the change, the selected row of frmChamados.tbChamados is
''' updated and stVar.confirma is set to True. Cancelling or any failure leaves both as they were.
''' </summary>
Public Class frmChamadosAlterarSubtipo

    Dim tbSubTipo As New DataTable


    Private Sub frmChamadosAlterarSubtipo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the subtype list cannot be loaded, the form disposes itself and skips filling the
        ' label and lookup.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub

        LabelControl1.Text = stChamado.descricao_tipo
        LookUpEdit2.EditValue = stChamado.cod_subtipo
    End Sub

    Public Function carrega_dataset() As Boolean
        tbSubTipo.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbSubTipo = webservicelocal.carrega_cadastro_padrao_int(wc_wregcliente, "ch_subtipo", "descricao", "cod_tipo", stChamado.cod_tipo)
            Else
                Dim wrensara As New webSyteLio.ServiceSoapClient
                wrensara = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                tbSubTipo = wrensara.carrega_cadastro_padrao_int(wc_wregcliente, "ch_subtipo", "descricao", "cod_tipo", stChamado.cod_tipo)
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, and False tells the Load handler to close the
            ' form.
            If tb_Vazia(tbSubTipo) Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ChsubtipoBindingSource.DataSource = tbSubTipo

            Return True
        Catch ex As Exception
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Nothing is sent when the selection matches the current subtype, and execution falls
        ' through to the Dispose below.
        If stChamado.cod_subtipo <> LookUpEdit2.EditValue Then
            Dim vF As Boolean = True
            Dim tb As New DataTable
            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tb = webservicelocal.frmChamado_AlterarSubTipo(wc_wregcliente, stChamado.codigo, CInt(LookUpEdit2.EditValue))
                Catch ex As Exception
                    vF = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim wrensara As New webSyteLio.ServiceSoapClient
                    wrensara = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                    tb = wrensara.frmChamado_AlterarSubTipo(wc_wregcliente, stChamado.codigo, CInt(LookUpEdit2.EditValue))
                Catch ex As Exception
                    vF = False
                Finally
                    fechar_aguardando()
                End Try
            End If

            If vF = False Then
                Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            ' The server replies with a table whose first row holds a vf success flag and a
            ' mensagem error text.
            If tb.Rows(0).Item("vf") = False Then
                Call erro_comum(tb.Rows(0).Item("mensagem"))
                Exit Sub
            End If

            With frmChamados.tbChamados.Rows(wn_linhadev(frmChamados.GridView1))
                .Item("subtipo_descricao") = LookUpEdit2.Text
                .Item("cod_subtipo") = LookUpEdit2.EditValue
                ' Commits the edit so the grid row is not left flagged as modified.
                .AcceptChanges()
            End With
            stVar.confirma = True
            Me.Dispose()
        End If
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
