''' <summary>
''' Adds or edits one row of frmFaixaRenda.tbPadrao. The description comes from stFormulario on
''' load. On confirm the form trims and checks the description, picks a code, and sends both with
''' wc_operacao to the server. Only after the server accepts does it write the row into the shared
''' table and close. wc_operacao and stFormulario must be set before the form opens.
''' </summary>
Public Class frmFaixaRendaManutencao
    Private Sub frmFaixaRendaManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.txtDescricao.Text = stFormulario.descricao
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming first makes a description of only spaces fail the empty check and keeps
        ' surrounding blanks out of what is sent.
        txtDescricao.Text = Trim(txtDescricao.Text)

        If txtDescricao.Text = "" Then
            ' ATENCAO!!! Falta preencher algum campo da linha!
            mensagem("Atenção!", "Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim blRetorno As Boolean = True
        Dim tbRetorno As New DataTable
        Dim nCodigo As Integer = 0

        ' For inclusion the new code is the highest "codigo" plus one; codes 3, 7 and 5 give 8,
        ' and an empty table gives 1.
        If wc_operacao = "I" Then
            For n As Integer = 0 To frmFaixaRenda.tbPadrao.Rows.Count - 1
                With frmFaixaRenda.tbPadrao.Rows(n)
                    If nCodigo < .Item("codigo") Then nCodigo = .Item("codigo")
                End With
            Next

            nCodigo += 1
        Else
            nCodigo = stFormulario.codigo
        End If

        ' With "D" the call goes through webservicelocal; any other value builds a client from
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = webservicelocal.frmFaixaRenda_IncluirAlterar(wc_wregcliente, nCodigo, Me.txtDescricao.Text, wc_operacao)
            Catch ex As Exception
                ' Any exception is reported below as a server connection failure.
                blRetorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim objWebService As New webSyteLio.ServiceSoapClient
                objWebService = criar_obj_web(0)

                tbRetorno = objWebService.frmFaixaRenda_IncluirAlterar(wc_wregcliente, nCodigo, Me.txtDescricao.Text, wc_operacao)

            Catch ex As Exception
                blRetorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If blRetorno = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries a "vf" success flag and, on failure, the text in
        ' "mensagem".
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        If wc_operacao = "I" Then
            wl_confirma = True

            ' The grid table changes only after the server confirms, and AcceptChanges leaves the
            ' new row marked unchanged.
            frmFaixaRenda.tbPadrao.Rows.Add()

            With frmFaixaRenda.tbPadrao.Rows(frmFaixaRenda.tbPadrao.Rows.Count - 1)
                .Item("codigo") = nCodigo
                .Item("descricao") = Me.txtDescricao.Text
            End With

            frmFaixaRenda.tbPadrao.AcceptChanges()
        Else
            ' In edit mode the row overwritten is the grid's current line, as returned by
            ' wn_linhadev.
            With frmFaixaRenda.tbPadrao.Rows(wn_linhadev(frmFaixaRenda.GridView1))
                .Item("codigo") = nCodigo
                .Item("descricao") = Me.txtDescricao.Text

                .AcceptChanges()
            End With
        End If

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
