''' <summary>
''' Form for adding or editing a document type, working directly on the tbOrigem and tbTipo tables
''' of frmDigitalTipoDocumento. On load, stVar.codigo of zero means insert mode; otherwise the row
''' selected in that form's GridView1 is loaded for editing. Confirm validates the description and
''' sends it to a web service, chosen by wc_tipoacesso. On success it updates tbTipo in memory, sets
''' stVar.confirma and disposes the form.
''' </summary>
Public Class frmDigitalTipoDocumentoManutencao
    Private Sub frmDigitalTipoDocumentoManutencao_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.DigitalorigemBindingSource.DataSource = frmDigitalTipoDocumento.tbOrigem

        If stVar.codigo = 0 Then
            Me.TextEdit1.Text = ""
            ' Insert mode defaults the origin to the first tbOrigem row, so tbOrigem must not be
            ' empty here.
            Me.LookUpEdit1.EditValue = frmDigitalTipoDocumento.tbOrigem.Rows(0)("chave")
            Me.fraTopo.Enabled = True
        Else
            Dim datarow As DataRow
            ' The result of wn_linhadev is used as an index into tbTipo.Rows.
            datarow = frmDigitalTipoDocumento.tbTipo.Rows(wn_linhadev(frmDigitalTipoDocumento.GridView1))
            Me.TextEdit1.Text = datarow("descricao")
            Me.LookUpEdit1.EditValue = datarow("chaveorigem")
            datarow = Nothing
            Me.fraTipoRamo.Enabled = False
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If consiste_campos() = False Then
            Exit Sub
        End If

        If confirma("Salvar", "Pode salvar o Tipo de Documento ?", False) = False Then
            Exit Sub
        End If

        ' vSaida records whether either service call threw. On failure tbReal stays an empty
        ' table, and Finally closes the waiting indicator in both cases.
        Dim vSaida As Boolean = True
        Dim tbReal As New System.Data.DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbReal = webservicelocal.frmDigitalTipoDocumento_IncluirAlterar(wc_wregcliente, stVar.codigo, Me.LookUpEdit1.EditValue, Me.TextEdit1.Text.ToString)
            Catch ex As Exception
                vSaida = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try

                exibir_aguardando()
                Dim obj As New webSyteLio.ServiceSoapClient
                obj = criar_obj_web(0)
                tbReal = obj.frmDigitalTipoDocumento_IncluirAlterar(wc_wregcliente, stVar.codigo, Me.LookUpEdit1.EditValue, Me.TextEdit1.Text.ToString)


            Catch ex As Exception
                vSaida = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vSaida = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The service answers with one row: vf reports success and mensagem holds the error text.
        If tbReal.Rows(0).Item("vf") = False Then
            erro_comum(tbReal.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' A new record gets a row keyed by the codigo the service returned. An edit changes only
        ' descricao locally, although the origin value was also sent.
        If stVar.codigo = 0 Then
            frmDigitalTipoDocumento.tbTipo.Rows.Add()
            Dim datarow As DataRow
            datarow = frmDigitalTipoDocumento.tbTipo.Rows(frmDigitalTipoDocumento.tbTipo.Rows.Count - 1)
            datarow("chave") = tbReal.Rows(0)("codigo")
            datarow("chaveorigem") = Me.LookUpEdit1.EditValue
            datarow("descricao") = Me.TextEdit1.Text
            datarow = Nothing
        Else
            Dim datarow As DataRow
            datarow = frmDigitalTipoDocumento.tbTipo.Rows(wn_linhadev(frmDigitalTipoDocumento.GridView1))
            datarow("descricao") = Me.TextEdit1.Text
            datarow = Nothing
        End If
        ' The service has already stored the change, so the local rows are marked unchanged.
        frmDigitalTipoDocumento.tbTipo.AcceptChanges()

        stVar.confirma = True

        Me.Dispose()


    End Sub

    Public Function consiste_campos() As Boolean

        ' Trimming the control's own text rejects whitespace-only input and saves the trimmed
        ' value.
        Me.TextEdit1.Text = Trim(Me.TextEdit1.Text)
        If Me.TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe o Tipo de Documento.")
            Me.TextEdit1.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel closes without changing tbTipo or stVar.confirma.
        Me.Dispose()
    End Sub

End Class
