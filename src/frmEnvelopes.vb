''' <summary>
''' Lists envelope records in a grid and lets the user add, edit, delete and mark one envelope as
''' the default. The table comes from the local service object when wc_tipoacesso is "D", and
''' otherwise from a SOAP client, and it is bound to the grid through EnvelopeBindingSource. Add and
''' edit pass a code to the maintenance dialog through stVar.codigo: 0 for add, or the selected
''' row's codigo for edit. Setting the default calls the server first, and only after it succeeds
''' are the local padrao flags rewritten.
''' </summary>
Public Class frmEnvelopes
    Public tbEnvelope As New DataTable()
    ''' <summary>
    ''' If loading fails, the form disposes itself during Load, so it never stays open with an empty
    ''' grid.
    ''' </summary>
    Private Sub frmEnvelopes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Exibe os dados na tela.
        If Not carrega_dataset() Then Me.Dispose()
    End Sub
    ''' <summary>
    ''' Returns True only when the server returns a non-empty table and it has been bound to the
    ''' grid. An empty result or an exception shows an error and returns False. Because tbEnvelope
    ''' is then replaced by the returned table, the Rows.Clear call only empties the previous
    ''' instance.
    ''' </summary>
    Public Function carrega_dataset()
        'Limpa tabela existente em memória.
        tbEnvelope.Rows.Clear()

        Try
            'Exibe tela de aguardando.
            exibir_aguardando()
            'Carrega os dados no servidor.
            If wc_tipoacesso = "D" Then
                tbEnvelope = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "envelope", "descricao", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbEnvelope = ws.carrega_cadastro_padrao(wc_wregcliente, "envelope", "descricao", "")
            End If
            'Fecha tela de aguardando.
            fechar_aguardando()

            'Verifica se tabela está vazia.
            If tb_Vazia(tbEnvelope) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            EnvelopeBindingSource.DataSource = tbEnvelope
            Return True
        Catch ex As Exception
            'Fecha tela de aguardando.
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' A code of 0 marks a new record.
        stVar.codigo = 0
        frmEnvelopesManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Return
        With tbEnvelope.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With

        frmEnvelopesManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbEnvelope, wn_linhadev(GridView1), "envelope", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navPadrao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPadrao.LinkClicked
        If Not linha_valida(GridView1) Then Return
        Dim dwr As DataRow
        dwr = tbEnvelope.Rows(wn_linhadev(GridView1))

        ' If the row is already the default, the method stops before asking for confirmation or
        ' calling the server.
        If dwr.Item("padrao") = 1 Then
            mensagem("Atenção!", "Este envelope já está definido como padrão.")
            Return
        End If

        If Not confirma("Padrão", "Deseja definir o envelope " & dwr.Item("descricao") & " como padrão?", True) Then Return
        stVar.codigo = dwr.Item("codigo")

        dwr = Nothing
        Dim tb As New DataTable
        ' vf records only whether the server call threw an exception. Finally closes the waiting
        ' screen in both cases.
        Dim vf As Boolean = True

        If wc_tipoacesso = "D" Then
            Try
                'Exibe tela de aguardando.
                exibir_aguardando()
                'Define como padrão envelope.
                tb = webservicelocal.frmEnvelopes_DefinirPadrao(wc_wregcliente, stVar.codigo)
            Catch ex As Exception
                vf = False
            Finally
                'Fecha tela de aguardando.
                fechar_aguardando()
            End Try
        Else
            Try
                'Exibe tela de aguardando.
                exibir_aguardando()
                'Define como padrão envelope.
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmEnvelopes_DefinirPadrao(wc_wregcliente, stVar.codigo)
            Catch ex As Exception
                vf = False
            Finally
                'Fecha tela de aguardando.
                fechar_aguardando()
            End Try
        End If


        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The first row of the reply carries vf and mensagem. When vf is false, the server's
            ' message is shown and the local flags are left as they were.
            If tb.Rows(0).Item("vf") = False Then
                erro_comum(tb.Rows(0).Item("mensagem"))
            Else
                ' For example, if row 0 was the default and row 2 is selected, this loop sets
                ' padrao to 0 on every row and the next line sets row 2 to 1. Exactly one row ends
                ' up flagged.
                For I As Integer = 0 To tbEnvelope.Rows.Count - 1
                    With tbEnvelope.Rows(I)
                        .Item("padrao") = 0
                    End With
                Next
                tbEnvelope.Rows(wn_linhadev(GridView1)).Item("padrao") = 1
                ' AcceptChanges commits these local edits so that the rows are no longer marked as
                ' modified.
                tbEnvelope.AcceptChanges()
            End If
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
End Class
