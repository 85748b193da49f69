''' <summary>
''' Inserts or edits one customer-status record from a small dialog. On load the dialog shows the
''' description held in VariaveisPublicas.stFormulario. On confirm the description must not be
''' blank, and the code is either the highest code in frmStatusCliente.tbPadrao plus one (operation
''' "I") or the stored code. The record goes through the local webservice when wc_tipoacesso is "D",
''' or through a remote client otherwise. On success the code and description are written into both
''' tbPadrao and the report table a_statuscliente in frmInicial.dsInicial, and the dialog disposes
''' itself; cancel disposes without saving.
''' </summary>
Public Class frmStatusClienteManutencao

    Private Sub frmStatusClienteManutencao_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Prefills with whatever description the calling form stored before opening this dialog.
        txtDescricao.Text = VariaveisPublicas.stFormulario.descricao
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Writing the trimmed text back means the saved description carries no surrounding spaces,
        ' and input made only of spaces counts as blank.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            Call Rotinas.mensagem("Atenção!", "Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim wc_sucesso As Boolean = True
        Dim wobj_dados As DataTable = New DataTable()
        Dim wcodigo As Integer = 0

        If VariaveisPublicas.wc_operacao = "I" Then

            'ultimo codigo
            Dim qtde As Integer = frmStatusCliente.tbPadrao.Rows.Count - 1
            ' Finds the highest existing code, e.g. codes 1, 4, 2 give 4 and the new record gets
            ' 5; an empty table leaves 0, so the first code is 1.
            For i As Integer = 0 To qtde
                With frmStatusCliente.tbPadrao.Rows(i)
                    If wcodigo < .Item("codigo") Then
                        wcodigo = .Item("codigo")
                    End If
                End With
            Next
            'proximo codigo
            wcodigo = wcodigo + 1
        Else
            ' An edit keeps the record's existing code.
            wcodigo = VariaveisPublicas.stFormulario.codigo
        End If

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Call Rotinas.exibir_aguardando()
                ' Any exception only clears wc_sucesso; its details are dropped and the user later
                ' sees a generic connection message.
                wobj_dados = webservicelocal.frmStatusCliente_IncluirAlterar(VariaveisPublicas.wc_wregcliente, wcodigo, txtDescricao.Text, VariaveisPublicas.wc_operacao)
            Catch objException As Exception
                '1 erro de comunicação com o servidor
                wc_sucesso = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Call Rotinas.exibir_aguardando()


                Dim objwebservice = New webSyteLio.ServiceSoapClient()
                ' The client built just above is replaced by the one returned from
                ' criar_obj_web(0).
                objwebservice = Rotinas.criar_obj_web(0)
                wobj_dados = objwebservice.frmStatusCliente_IncluirAlterar(VariaveisPublicas.wc_wregcliente, wcodigo, txtDescricao.Text, VariaveisPublicas.wc_operacao)
            Catch objException As Exception
                '1 erro de comunicação com o servidor
                wc_sucesso = False
            Finally
                Call Rotinas.fechar_aguardando()
            End Try
        End If

        If wc_sucesso = False Then
            Call Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' Only the first returned row is read: vf tells success, and mensagem holds the server's
        ' error text.
        If wobj_dados.Rows(0).Item("vf") = False Then
            Call Rotinas.erro_comum(wobj_dados.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            If VariaveisPublicas.wc_operacao = "I" Then
                ' wl_confirma is raised only on insert, not on edit.
                VariaveisPublicas.wl_confirma = True

                'incluindo tabela original
                frmStatusCliente.tbPadrao.Rows.Add()
                With frmStatusCliente.tbPadrao.Rows(frmStatusCliente.tbPadrao.Rows.Count - 1)
                    .Item("codigo") = wcodigo
                    .Item("descricao") = txtDescricao.Text
                End With
                ' AcceptChanges marks the new row as unchanged, so the table holds no pending
                ' edits.
                frmStatusCliente.tbPadrao.AcceptChanges()

                'incluindo tabela auxiliar (para relatório)
                frmInicial.dsInicial.Tables("a_statuscliente").Rows.Add()
                With frmInicial.dsInicial.Tables("a_statuscliente").Rows(frmInicial.dsInicial.Tables("a_statuscliente").Rows.Count - 1)
                    .Item("codigo") = wcodigo
                    .Item("descricao") = txtDescricao.Text
                End With
                frmInicial.dsInicial.Tables("a_statuscliente").AcceptChanges()

            Else
                ' The edited row is found from the grid's current row through wn_linhadev, which
                ' is used as an index into tbPadrao.
                With frmStatusCliente.tbPadrao.Rows(Rotinas.wn_linhadev(frmStatusCliente.GridView1))
                    .Item("codigo") = wcodigo
                    .Item("descricao") = txtDescricao.Text
                    .AcceptChanges()
                End With

                'alterando tabela auxiliar (para relatório)
                Dim qtde As Integer = frmInicial.dsInicial.Tables("a_statuscliente").Rows.Count - 1
                ' The report table is matched by code, so every row with that code receives the
                ' new description.
                For i As Integer = 0 To qtde
                    With frmInicial.dsInicial.Tables("a_statuscliente").Rows(i)
                        If wcodigo = .Item("codigo") Then
                            .Item("descricao") = txtDescricao.Text
                        End If
                    End With
                Next
                frmInicial.dsInicial.Tables("a_statuscliente").AcceptChanges()

            End If
            ' Disposal happens only after a successful save; on any error the dialog stays open
            ' for another try.
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without sending anything or touching either table.
        Me.Dispose()
    End Sub
End Class
