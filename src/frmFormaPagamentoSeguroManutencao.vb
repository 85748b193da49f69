''' <summary>
''' Lets the user add a payment form entry when stVar.codigo is zero, or edit the description of an
''' existing one. On load it fills the fields from stVar. On confirm it saves through a web service
''' picked by wc_tipoacesso, copies the saved values into tbForma on frmFormaPagamentoSeguro, and
''' sets stVar.confirma to True.
''' </summary>
Public Class frmFormaPagamentoSeguroManutencao
    Private Sub frmFormaPagamentoSeguroManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A zero codigo means a new entry, so the type can be chosen and defaults to "N". An
        ' existing entry keeps its stored type locked.
        If stVar.codigo = 0 Then
            TextEdit1.Text = ""
            RadioGroup1.EditValue = "N"
            RadioGroup1.Enabled = True
        Else
            TextEdit1.Text = stVar.descricao
            RadioGroup1.EditValue = stVar.descraux
            RadioGroup1.Enabled = False
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming first makes an all-space description count as empty, and the trimmed text is
        ' what gets saved.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da forma de pagamento.")
            TextEdit1.Focus()
            Exit Sub
        End If
        Dim vf As Boolean = True
        Dim tabela As New DataTable
        ' "D" calls webservicelocal directly. Any other value builds a SOAP client through
        ' criar_obj_web(0).
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tabela = webservicelocal.frmFormaPagamentoSeguro_IncluirAlterar(VariaveisPublicas.wc_wregcliente, stVar.codigo, TextEdit1.Text, CType(RadioGroup1.EditValue, String))
            Catch ex As Exception
                ' Any exception only clears vf, so its details are lost.
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                tabela = ws.frmFormaPagamentoSeguro_IncluirAlterar(VariaveisPublicas.wc_wregcliente, stVar.codigo, TextEdit1.Text, CType(RadioGroup1.EditValue, String))
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The service replies with one row whose vf flag tells whether the save worked. When it is
        ' False, its mensagem text is shown.
        If tabela.Rows(0).Item("vf") = False Then
            erro_comum(tabela.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' A new entry is appended with the codigo the service returned. An edit overwrites the
        ' grid's current row.
        If stVar.codigo = 0 Then
            frmFormaPagamentoSeguro.tbForma.Rows.Add()
            With frmFormaPagamentoSeguro.tbForma.Rows(frmFormaPagamentoSeguro.tbForma.Rows.Count - 1)
                .Item("codigo") = tabela.Rows(0).Item("codigo")
                .Item("descricao") = TextEdit1.Text
                .Item("tipodado") = RadioGroup1.EditValue
            End With
        Else
            With frmFormaPagamentoSeguro.tbForma.Rows(wn_linhadev(frmFormaPagamentoSeguro.GridView1))
                .Item("descricao") = TextEdit1.Text
                .Item("tipodado") = RadioGroup1.EditValue
            End With
        End If
        frmFormaPagamentoSeguro.tbForma.AcceptChanges()
        VariaveisPublicas.stVar.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling never sets stVar.confirma and leaves tbForma untouched.
        Me.Dispose()
    End Sub

End Class
