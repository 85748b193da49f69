' Edits one five-line envelope address for the list held in frmEnvelopeOutros. On load,
' stVar.codigo selects the mode: zero opens blank fields for a new address, and any other value
' copies the parent grid's selected row into t1 to t5. Saving validates the fields, asks for
' confirmation and sends them to a web service. Only when the service reports success does it
' write them back into the parent's tbOutros and close.
Imports DevExpress.XtraEditors

Public Class frmEnvelopeOutrosManutencao

    Private Sub frmEnvelopeOutrosManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stRegiao.codigo = 2 Then
            fraEstado.Text = "Cidade/Província"
            fraCEP.Text = "Cod.Postal"
        End If

        If stVar.codigo = 0 Then
            t1.Text = ""
            t2.Text = ""
            t3.Text = ""
            t4.Text = ""
            t5.Text = ""
        Else
            ' The row is located through wn_linhadev on the parent grid, so that grid's selection
            ' must still match when saving.
            With frmEnvelopeOutros
                Dim rw As DataRow = frmEnvelopeOutros.tbOutros.Rows(wn_linhadev(.GridView1))
                t1.Text = rw("linha1")
                t2.Text = rw("linha2")
                t3.Text = rw("linha3")
                t4.Text = rw("linha4")
                t5.Text = rw("linha5")
                rw = Nothing
            End With
        End If


    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Validation runs first, so the trimmed text is what reaches the server.
        If Not consiste_campos() Then Exit Sub
        If Not confirma("Salvar", "Pode salvar endereço para envelope ?", False) Then Exit Sub


        Dim ok As Boolean = True
        Dim tb As New DataTable
        ' Both branches call the same operation with the same arguments, and only the client
        ' differs. Any exception sets ok to False, and Finally always closes the waiting
        ' indicator.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmEnvelopeOutros_IncluirAlterar(wc_wregcliente, stVar.codigo, t1.Text, t2.Text, t3.Text, t4.Text, t5.Text)
            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmEnvelopeOutros_IncluirAlterar(wc_wregcliente, stVar.codigo, t1.Text, t2.Text, t3.Text, t4.Text, t5.Text)
            Catch ex As Exception
                ok = False
            Finally
                fechar_aguardando()
            End Try
        End If


        If Not ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' Row 0 carries the outcome: "vf" flags success and "mensagem" explains a failure, in
            ' which case the form stays open.
            If tb.Rows(0)("vf") = False Then
                erro_comum(tb.Rows(0)("mensagem"))
            Else
                With frmEnvelopeOutros
                    Dim linha As Integer
                    ' New entries are appended at the end of tbOutros and take the server-assigned
                    ' codigo, while edits overwrite the selected row.
                    If stVar.codigo = 0 Then
                        .tbOutros.Rows.Add()
                        linha = .tbOutros.Rows.Count - 1
                    Else
                        linha = wn_linhadev(.GridView1)
                    End If

                    With .tbOutros.Rows(linha)
                        If stVar.codigo = 0 Then
                            .Item("codigo") = tb.Rows(0)("codigo")
                        End If

                        .Item("linha1") = t1.Text
                        .Item("linha2") = t2.Text
                        .Item("linha3") = t3.Text
                        .Item("linha4") = t4.Text
                        .Item("linha5") = t5.Text
                        ' Marks the row unchanged, since it is already stored on the server.
                        .AcceptChanges()
                    End With
                End With
                Me.Dispose()
            End If

        End If

    End Sub

    Public Function consiste_campos() As Boolean
        ' Only the first line is required. The others are trimmed but may stay empty.
        t1.Text = Trim(t1.Text)
        If t1.Text = "" Then
            mensagem("Atenção!", "Informe o nome do destinatário.")
            t1.Focus()
            Return False
        End If
        t2.Text = Trim(t2.Text)
        t3.Text = Trim(t3.Text)
        t4.Text = Trim(t4.Text)
        t5.Text = Trim(t5.Text)
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
