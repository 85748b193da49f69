''' <summary>
''' Adds a new financial history entry for the current proposal and user. Confirm queues an insert
''' of the proposal key, user code, today's date and the trimmed text. It sends this through the
''' local service or the SOAP client, whichever wc_tipoacesso selects. The result's first row
''' reports success and the generated codigo. The new record is then appended to
''' frmHistoricoFinanceiro's dataset, so its grid shows the record without reloading, and the form
''' closes.
''' </summary>
Public Class frmHistoricoFinanceiroIncluir

    Private Sub frmHistoricoFinanceiroIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Text = ""

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim tabelas, campos As DataTable

        RichTextBox1.Text = Trim(RichTextBox1.Text)
        If RichTextBox1.Text = "" Then Exit Sub

        tabelas = New DataTable("tabelas")
        campos = New DataTable("campos")

        tabelas_IUD_criar(tabelas, campos)

        tabelas_IUD_inserirtabela(tabelas, "insert", "ch_historicofinanceiro", "", 0)
        ' Each call fills one value slot by type. Int fields use the numeric argument, Date fields
        ' the date argument (dtcadastro gets Today, its 0 unused) and String fields the text
        ' argument.
        tabelas_IUD_inserircampo(campos, "ch_historicofinanceiro", "cod_proposta", "Int", stProposta.chave, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "ch_historicofinanceiro", "cod_usuario", "Int", stUsuario.codigo, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "ch_historicofinanceiro", "dtcadastro", "Date", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "ch_historicofinanceiro", "descricao", "String", 0, Today, RichTextBox1.Text, 0, False)

        Dim conectou As Boolean = True
        Dim ds_salvar As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' Unlike the update form, the table and key name are passed so the server can hand
                ' back the generated codigo.
                ds_salvar = webservicelocal.atualizar_tabelas_padrao(wc_wregcliente, tabelas, campos, "ch_historicofinanceiro", "codigo", 0)

            Catch ex As Exception
                conectou = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                ds_salvar = ws.atualizar_tabelas_padrao(wc_wregcliente, tabelas, campos, "ch_historicofinanceiro", "codigo", 0)

            Catch ex As Exception
                conectou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If conectou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub

        End If

        ' A failed insert shows the server's message and keeps the form open with the typed text
        ' intact.
        If ds_salvar.Rows(0)("vf") = False Then
            erro_comum(ds_salvar.Rows(0)("mensagem"))
            Exit Sub

        End If

        ' Rows.Add() appends an empty row, which is then addressed as the last row so its columns
        ' can be filled.
        My.Forms.frmHistoricoFinanceiro.ds.Tables("ch_historicofinanceiro").Rows.Add()
        With My.Forms.frmHistoricoFinanceiro.ds.Tables("ch_historicofinanceiro").Rows(My.Forms.frmHistoricoFinanceiro.ds.Tables("ch_historicofinanceiro").Rows.Count - 1)
            ' The local row copies the server key and the values sent, so later edits through
            ' frmHistoricoFinanceiroAlterar target the right record.
            .Item("codigo") = ds_salvar.Rows(0)("codigo")
            .Item("cod_proposta") = stProposta.chave
            .Item("cod_usuario") = stUsuario.codigo
            .Item("dtcadastro") = Today
            .Item("descricao") = RichTextBox1.Text
            ' AcceptChanges is called on the whole table, so every pending change in
            ' ch_historicofinanceiro is committed locally, not just this row.
            My.Forms.frmHistoricoFinanceiro.ds.Tables("ch_historicofinanceiro").AcceptChanges()
        End With

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()

    End Sub
End Class
