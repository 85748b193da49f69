''' <summary>
''' Edits one franchise-type record (a code and a description), saves it through a web service, then
''' copies the saved values into the tbPadrao table of frmTipoFranquia. Load fills the description
''' from stFormulario. Confirm trims and checks the description, picks the code, and calls the
''' service on a local or remote path depending on wc_tipoacesso. When wc_operacao is "I" it adds a
''' row; otherwise it overwrites the row at the grid's current line, then closes.
''' </summary>
Public Class frmTipoFranquiaManutencao

    Private Sub frmTipoFranquiaManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.txtDescricao.Text = stFormulario.descricao

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim wl_execucao As Boolean = True
        Dim dtret As New DataTable
        Dim wn_codigo As Integer = 0

        Me.txtDescricao.Text = Trim(Me.txtDescricao.Text)

        If Me.txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            Me.txtDescricao.Focus()
            Exit Sub
        End If

        If wc_operacao = "I" Then

            ' The new code is one more than the largest code in tbPadrao; for example, codes 3, 7
            ' and 5 give 8, and an empty table gives 1.
            For j As Integer = 0 To frmTipoFranquia.tbPadrao.Rows.Count - 1
                With frmTipoFranquia.tbPadrao.Rows(j)
                    If wn_codigo < .Item("codigo") Then
                        wn_codigo = .Item("codigo")
                    End If
                End With
            Next

            wn_codigo = wn_codigo + 1
        Else
            wn_codigo = stFormulario.codigo
        End If

        ' "D" uses the local service object directly; any other value gets a client from
        ' criar_obj_web(0). Both paths send the same arguments.
        If wc_tipoacesso = "D" Then

            Try
                Rotinas.exibir_aguardando()
                dtret = webservicelocal.frmTipoFranquia_IncluirAlterar(wc_wregcliente, wn_codigo, Me.txtDescricao.Text, wc_operacao)
            Catch ex As Exception
                wl_execucao = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                Rotinas.exibir_aguardando()
                Dim oWs As New webSyteLio.ServiceSoapClient
                oWs = Rotinas.criar_obj_web(0)
                dtret = oWs.frmTipoFranquia_IncluirAlterar(wc_wregcliente, wn_codigo, Me.txtDescricao.Text, wc_operacao)
            Catch ex As Exception
                wl_execucao = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        End If

        ' Any exception from either call ends up here and is reported as a connection failure,
        ' whatever its cause.
        If wl_execucao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row holds the success flag vf and, on failure, the text in mensagem.
        If dtret.Rows(0).Item("vf") = False Then
            erro_comum(dtret.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            If wc_operacao = "I" Then
                ' Only inserts set wl_confirma.
                wl_confirma = True
                With frmTipoFranquia.tbPadrao
                    .Rows.Add()
                    With .Rows(frmTipoFranquia.tbPadrao.Rows.Count - 1)
                        .Item("codigo") = wn_codigo
                        .Item("descricao") = Me.txtDescricao.Text
                    End With
                    ' AcceptChanges marks the new row as unchanged, so tbPadrao keeps no pending
                    ' edits for it.
                    .AcceptChanges()
                End With
            Else
                With frmTipoFranquia.tbPadrao
                    ' wn_linhadev picks the row from the grid, so the grid's selection must still
                    ' point at the record being edited.
                    With .Rows(wn_linhadev(frmTipoFranquia.GridView1))
                        .Item("codigo") = wn_codigo
                        .Item("descricao") = Me.txtDescricao.Text
                        .AcceptChanges()
                    End With
                End With
            End If

            ' The form closes only after a successful save; after a validation or service error it
            ' stays open.
            Dispose()
        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click

        Dispose()

    End Sub
End Class
