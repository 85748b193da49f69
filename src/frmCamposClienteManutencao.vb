''' <summary>
''' Defines an extra field of the client record: its description, its type (text or date) and the
''' person type it applies to. stVar.codigo 0 adds a field; otherwise it is the code of the field
''' of frmCamposCliente.tbCamposCliente to change. stVar.confirma is set after a save.
''' </summary>
Public Class frmCamposClienteManutencao

    Private Sub frmCamposClienteManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        AtipodataBindingSource.DataSource = frmCamposCliente.tbTipoData
        ApessoacampoBindingSource.DataSource = frmCamposCliente.tbPessoaCampo

        ' stVar.codigo 0 means a new field: empty description, with the first type and the first
        ' person preselected when those tables have rows.
        If stVar.codigo = 0 Then
            Me.Text = "Incluir Campo Extra do Cliente"
            txtDescricao.Text = ""
            If frmCamposCliente.tbTipoData.Rows.Count > 0 Then LookUpEdit1.EditValue = frmCamposCliente.tbTipoData.Rows(0).Item("codigo")
            If frmCamposCliente.tbPessoaCampo.Rows.Count > 0 Then LookUpEdit2.EditValue = frmCamposCliente.tbPessoaCampo.Rows(0).Item("codigo")
        Else
            Me.Text = "Alterar Campo Extra do Cliente"
            ' Looks up the field by codigo in the caller's table; if no row matches, the controls
            ' keep their designer values.
            For Each dr As DataRow In frmCamposCliente.tbCamposCliente.Rows
                If dr("codigo") = stVar.codigo Then
                    txtDescricao.Text = stValido(dr("descricao"))
                    LookUpEdit1.EditValue = dr("codtipo")
                    LookUpEdit2.EditValue = dr("codpessoa")
                    Exit For
                End If
            Next
        End If

    End Sub

    Function consiste_campos() As Boolean
        ' Trims the description in place, so both the empty check and the saved text use the
        ' trimmed value.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do campo.")
            txtDescricao.Focus()
            Return False
        End If
        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then
            mensagem("Atenção!", "Informe o tipo do campo.")
            LookUpEdit1.Focus()
            Return False
        End If
        If IsNothing(LookUpEdit2.EditValue) OrElse IsDBNull(LookUpEdit2.EditValue) Then
            mensagem("Atenção!", "Informe a pessoa do campo.")
            LookUpEdit2.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not consiste_campos() Then Exit Sub

        Dim wl_ok As Boolean = True
        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' stVar.codigo goes as it is, so one call serves both adding (0) and changing (the
                ' field's code).
                tb = webservicelocal.frmCamposCliente_IncluirAlterar(wc_wregcliente, stVar.codigo, txtDescricao.Text, LookUpEdit1.EditValue, LookUpEdit2.EditValue)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmCamposCliente_IncluirAlterar(wc_wregcliente, stVar.codigo, txtDescricao.Text, LookUpEdit1.EditValue, LookUpEdit2.EditValue)
            End If
        Catch ex As Exception
            ' Any exception, whether from building the client or from the call, is reported below
            ' as a connection failure; fechar_aguardando runs in Finally either way.
            wl_ok = False
        Finally
            fechar_aguardando()
        End Try

        If Not wl_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The reply's first row carries vf and mensagem; vf False shows the service's message and
        ' keeps the form open for another try.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Set only after an accepted save, so a cancel or a refused save leaves it as it was.
        stVar.confirma = True
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
