''' <summary>
''' Adds or edits one ticket subtype (a description plus its parent type) for frmChamadosSubTipo. A
''' subtype is new when stVar.codigo is 0; otherwise it is that form's current grid row. On confirm,
''' the form checks the input and the type change, then sends the record to a local or remote web
''' service, chosen by wc_tipoacesso. When the reply succeeds, it updates tbSubtipo in memory, sets
''' stVar.confirma and disposes itself. Cancel only disposes the form.
''' </summary>
Public Class frmChamadosSubTipoManutencao
    Private Sub frmChamadosSubTipoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ChtipoBindingSource.DataSource = frmChamadosSubTipo.tbTipo
        If stVar.codigo = 0 Then
            TextEdit1.Text = ""
            ' A new subtype defaults to the first type row, so tbTipo must have at least one row.
            LookUpEdit1.EditValue = frmChamadosSubTipo.tbTipo.Rows(0).Item("codigo")
        Else
            TextEdit1.Text = stVar.descricao
            ' In edit mode, the type comes from the tbSubtipo row whose index wn_linhadev gives
            ' for the grid view.
            LookUpEdit1.EditValue = frmChamadosSubTipo.tbSubtipo.Rows(wn_linhadev(frmChamadosSubTipo.GridView1)).Item("cod_tipo")
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wj As Integer
        Dim dt_temp As New DataTable
        Dim wok As Boolean = True
        ' Trimming before the empty check rejects a description of only spaces and saves the
        ' trimmed text.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do subtipo.")
            TextEdit1.Focus()
            Exit Sub
        End If
        If mudanca_de_tipo() = False Then Exit Sub
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Any exception only clears wok, so every failure shows the same connection
                ' message.
                dt_temp = webservicelocal.frmSubtipoChamado_IncluirAlterar(wc_wregcliente, stVar.codigo, TextEdit1.Text, LookUpEdit1.EditValue)
            Catch ex As Exception
                wok = False
            Finally
                fechar_aguardando()
            End Try
        Else ' ============================================================== SERVIDOR
            Try
                exibir_aguardando()
                Dim ws_servidor As New webSyteLio.ServiceSoapClient
                ' The instance created on the previous line is replaced by the one
                ' criar_obj_web(0) returns.
                ws_servidor = criar_obj_web(0)
                dt_temp = ws_servidor.frmSubtipoChamado_IncluirAlterar(wc_wregcliente, stVar.codigo, TextEdit1.Text, LookUpEdit1.EditValue)

            Catch ex As Exception
                wok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first row of the reply holds a boolean vf, plus a mensagem text that is shown when
        ' vf is False.
        If dt_temp.Rows(0).Item("vf") = False Then
            erro_comum(dt_temp.Rows(0).Item("mensagem"))
        Else
            If stVar.codigo = 0 Then
                frmChamadosSubTipo.tbSubtipo.Rows.Add()
                With frmChamadosSubTipo.tbSubtipo.Rows(frmChamadosSubTipo.tbSubtipo.Rows.Count - 1)
                    ' A new row takes the code the server returned.
                    .Item("codigo") = dt_temp.Rows(0).Item("codigo")
                    .Item("descricao") = TextEdit1.Text
                    .Item("cod_tipo") = LookUpEdit1.EditValue
                End With
            Else
                With frmChamadosSubTipo.tbSubtipo.Rows(wn_linhadev(frmChamadosSubTipo.GridView1))
                    .Item("descricao") = TextEdit1.Text
                    .Item("cod_tipo") = LookUpEdit1.EditValue
                End With
            End If
            ' Accepting changes marks the rows unchanged, since the server already holds them.
            frmChamadosSubTipo.tbSubtipo.AcceptChanges()
            stVar.confirma = True
            Me.Dispose()
        End If
    End Sub
    Function mudanca_de_tipo() As Boolean
        mudanca_de_tipo = True
        If stVar.codigo = 0 Then Exit Function
        If LookUpEdit1.EditValue = frmChamadosSubTipo.tbSubtipo.Rows(wn_linhadev(frmChamadosSubTipo.GridView1)).Item("cod_tipo") Then
            Exit Function
        End If
        Dim wind As Integer
        Dim wqtd As Integer = 0
        For wind = 0 To frmChamadosSubTipo.tbSubtipo.Rows.Count - 1
            With frmChamadosSubTipo.tbSubtipo.Rows(wind)
                ' This counts the subtypes that share the edited row's current type, itself
                ' included. With only this row, wqtd is 1 and the change is refused; with one
                ' other row, wqtd is 2 and the change is allowed.
                If .Item("cod_tipo") = frmChamadosSubTipo.tbSubtipo.Rows(wn_linhadev(frmChamadosSubTipo.GridView1)).Item("cod_tipo") Then
                    wqtd = wqtd + 1
                End If
            End With
        Next
        If wqtd < 2 Then
            mensagem("Atenção!", "O Tipo de Chamado deve ter pelo menos um Subtipo cadastrado. Cadastre um novo Subtipo antes de alterar o tipo.")
            mudanca_de_tipo = False
            Exit Function
        End If
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
