' A print panel that loads a list of name-and-address records from a web service into tbPainel,
' binds it to the grid, and lets the user tick rows through their "ok" column. The user can then
' print envelopes or labels for the ticked rows, tick or untick every row, delete ticked rows, or
' print the grid listing. Every action reads the "ok" flags straight from tbPainel, not from the
' grid. Deletion goes to the server first, and ticked rows are removed locally only after the
' server reports success.
Imports DevExpress.XtraNavBar

Public Class frmPainelImpressao
    Public tbPainel As New DataTable
    Private Sub frmPainelImpressao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stRegiao.codigo = 2 Then
            GridView1.Columns("estado").Caption = "Província"
            GridView1.Columns("cep").Caption = "Cod.Postal"
        End If
        ' A failed or empty load disposes the form, so it never stays open without data.
        If carrega_dataset() = False Then Me.Dispose()
    End Sub
    ''' <summary>
    ''' Picks the direct service when wc_tipoacesso is "D", otherwise a SOAP client from
    ''' criar_obj_web(0), and replaces tbPainel with the table returned. The wait indicator is
    ''' closed on both the success path and the exception path. Returns False and shows an error
    ''' when the table comes back empty.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbPainel.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPainel = webservicelocal.frmPainelImpressao_carregar(wc_wregcliente)
            Else
                Dim wk As New webSyteLio.ServiceSoapClient
                wk = criar_obj_web(0)
                tbPainel = wk.frmPainelImpressao_carregar(wc_wregcliente)
            End If
            fechar_aguardando()
            If tb_Vazia(tbPainel) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            PainelimpressaoBindingSource.DataSource = tbPainel
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navEnvelope_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEnvelope.LinkClicked
        If GridView1.RowCount = 0 Then Exit Sub
        Dim wn_qtdemails As Integer = 0
        wn_qtdemails = verifica_marcados_envio()
        If wn_qtdemails = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para impressão.")
            Exit Sub
        End If
        ' Resetting the flag first stops a True left over from an earlier dialog from deleting
        ' rows when this dialog is cancelled.
        stEnvelope.confirma = False
        frmEnvelopeVarios.ShowDialog()
        If stEnvelope.confirma Then
            ' No second confirmation is asked here: False skips the question in excluir_marcados.
            Call excluir_marcados(wn_qtdemails, False)
        End If
    End Sub
    Private Sub navEtiqueta_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navEtiqueta.LinkClicked
        If GridView1.RowCount = 0 Then Exit Sub
        Dim wn_qtdemails As Integer = 0
        wn_qtdemails = verifica_marcados_envio()
        If wn_qtdemails = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para impressão.")
            Exit Sub
        End If
        ' Both flags are cleared before the dialog, so only a choice made in this dialog can
        ' generate labels or trigger the deletion below.
        stEnvelope.confirma = False
        wl_confirma = False
        stEnvelope.exibirpainelexclui = True
        frmSelecionaEtiqueta.ShowDialog()
        If wl_confirma = False Then Exit Sub
        Call gerar_etiquetas()
        ' stEnvelope.confirma is the dialog's "Excluir do Painel de Impressão após gerar relatório":
        ' the preview does not wait, so the labels are removed once generated, without a further question.
        If stEnvelope.confirma Then
            Call excluir_marcados(wn_qtdemails, False)
        End If
    End Sub
    ''' <summary>
    ''' Fills a dsComunicacao.impEnvelope table with one row per ticked record and sizes the
    ''' rptEtiq01 layout for the chosen sheet type before previewing it. Always returns True.
    ''' </summary>
    Function gerar_etiquetas() As Boolean
        Dim wk_dsetiqueta As New dsComunicacao
        Dim x As Integer
        Dim rw As DataRow
        Dim wk_rpt As New rptEtiq01
        wk_rpt.DataSource = wk_dsetiqueta
        Dim wcLarguraPadrao As String
        ' Adds wn_primeiraetiqueta - 1 empty rows so the first real label lands in a later slot.
        ' For example, a value of 3 adds two blanks and the first address fills the third slot. A
        ' value of 1 or less adds none.
        For x = 1 To wn_primeiraetiqueta - 1
            wk_dsetiqueta.impEnvelope.Rows.Add()
        Next
        For x = 0 To tbPainel.Rows.Count - 1
            If tbPainel.Rows(x).Item("ok") = True Then
                wk_dsetiqueta.impEnvelope.Rows.Add()
                rw = wk_dsetiqueta.impEnvelope.Rows(wk_dsetiqueta.impEnvelope.Rows.Count - 1)
                rw("nome") = Trim(tbPainel.Rows(x).Item("nome"))
                rw("endereco") = Trim(tbPainel.Rows(x).Item("endereco"))
                rw("bairro") = Trim(tbPainel.Rows(x).Item("bairro"))
                ' City and state share one label line as "cidade - estado".
                rw("cidade") = Trim(tbPainel.Rows(x).Item("cidade")) & " - " & Trim(tbPainel.Rows(x).Item("estado"))
                rw("cep") = Trim(tbPainel.Rows(x).Item("cep"))
            End If
        Next
        wcLarguraPadrao = 0
        With wk_rpt
            ' Type 1 is two columns 1016 wide with 50 spacing. Type 2 is three columns 667 wide
            ' with 30 spacing. In both cases the text lines are 90 narrower than the column (926
            ' and 577). With any other value, margins and columns keep the report's own settings
            ' and the line width stays 0.
            Select Case wn_tipoetiqueta
                Case 1
                    .Margins.Bottom = 1
                    .Margins.Left = 42
                    .Margins.Right = 1
                    .Margins.Top = 135
                    .dtlEtiqueta.Height = 254
                    .dtlEtiqueta.MultiColumn.ColumnCount = 2
                    .dtlEtiqueta.MultiColumn.ColumnSpacing = 50
                    .dtlEtiqueta.MultiColumn.ColumnWidth = 1016
                    .pnlEtiqueta.Size = New System.Drawing.Size(1016, 254)
                    wcLarguraPadrao = 926
                Case 2
                    .Margins.Bottom = 1
                    .Margins.Left = 55
                    .Margins.Right = 1
                    .Margins.Top = 135
                    .dtlEtiqueta.Height = 254
                    .dtlEtiqueta.MultiColumn.ColumnCount = 3
                    .dtlEtiqueta.MultiColumn.ColumnSpacing = 30
                    .dtlEtiqueta.MultiColumn.ColumnWidth = 667
                    .pnlEtiqueta.Size = New System.Drawing.Size(667, 254)
                    wcLarguraPadrao = 577
            End Select
            ' wcLarguraPadrao is a String, so it is converted to a number here for each Size.
            .tabEtiqueta.Size = New Size(wcLarguraPadrao, 20)
            .linNome.Size = New Size(wcLarguraPadrao, 20)
            .linEndereco.Size = New Size(wcLarguraPadrao, 20)
            .linBairro.Size = New Size(wcLarguraPadrao, 20)
            .linCidade.Size = New Size(wcLarguraPadrao, 20)
            .linCEP.Size = New Size(wcLarguraPadrao, 20)
            .PrintingSystem.ShowMarginsWarning = False
        End With
        wk_rpt.ShowPreview()
        Return True
    End Function
    Private Sub navMarcar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        Dim x As Integer
        For x = 0 To tbPainel.Rows.Count - 1
            With tbPainel.Rows(x)
                .Item("ok") = True
            End With
        Next
        ' AcceptChanges leaves every row Unchanged after the bulk edit, which matters later when
        ' rows are deleted and accepted again.
        tbPainel.AcceptChanges()
    End Sub
    Private Sub navDesmarcar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        Dim x As Integer
        For x = 0 To tbPainel.Rows.Count - 1
            With tbPainel.Rows(x)
                .Item("ok") = False
            End With
        Next
        tbPainel.AcceptChanges()
    End Sub
    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If GridView1.RowCount = 0 Then Exit Sub
        Dim wn_qtdemails As Integer = 0
        wn_qtdemails = verifica_marcados_envio()
        If wn_qtdemails = 0 Then
            mensagem("Atenção!", "Não existem registros marcados para exclusão.")
            Exit Sub
        End If
        ' True makes excluir_marcados ask the user before deleting.
        Call excluir_marcados(wn_qtdemails, True)
    End Sub
    ''' <summary>
    ''' Sends the codigo of every ticked row to the server, then removes the same rows from tbPainel
    ''' only if the server replies vf = True. A connection exception and a server refusal both
    ''' return False and leave local data untouched. wn_qtdemails is used only in the confirmation
    ''' text.
    ''' </summary>
    Function excluir_marcados(wn_qtdemails As Integer, wl_pergunta As Boolean) As Boolean
        Dim x As Integer
        Dim wc_txt As String
        If wl_pergunta Then
            wc_txt = "Confirma exclusão de " & wn_qtdemails & " registro(s) ?"
            If confirma("Excluir", wc_txt, True) = False Then Return False
        End If
        ' Only the codigo column is sent, one row per ticked record.
        Dim tbEnv As New DataTable("envio")
        Dim rwEnv As DataRow
        Dim wl_vf As Boolean
        Dim tbRetorno As DataTable
        With tbEnv
            .Columns.Add("codigo", GetType(System.Int32))
        End With
        For x = 0 To tbPainel.Rows.Count - 1
            With tbPainel.Rows(x)
                If .Item("ok") = True Then
                    tbEnv.Rows.Add()
                    rwEnv = tbEnv.Rows(tbEnv.Rows.Count - 1)
                    rwEnv.Item("codigo") = tbPainel.Rows(x).Item("codigo")
                End If
            End With
        Next
        tbEnv.AcceptChanges()
        wl_vf = True
        tbRetorno = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' The reply is read as a table whose first row carries "vf" and "mensagem".
                tbRetorno = webservicelocal.frmPainelImpressao_Excluir(wc_wregcliente, tbEnv)
            Catch ex As Exception
                ' Any exception here is reported below as a connection failure; its message is not
                ' shown.
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wk As New webSyteLio.ServiceSoapClient
                wk = criar_obj_web(0)
                tbRetorno = wk.frmPainelImpressao_Excluir(wc_wregcliente, tbEnv)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            If tbRetorno.Rows(0).Item("vf") = False Then
                erro_comum(tbRetorno.Rows(0).Item("mensagem"))
                Return False
            Else
                'apaga dos dados locais
                For x = tbPainel.Rows.Count - 1 To 0 Step -1
                    ' The loop runs from the last row back so that rows removed at once do not
                    ' shift the indexes still to be visited. Each row's "ok" is read before that
                    ' row is deleted.
                    With tbPainel.Rows(x)
                        If .Item("ok") = True Then
                            .Delete()
                        End If
                    End With
                Next
                ' Removes the rows marked as deleted, so the grid no longer shows them.
                tbPainel.AcceptChanges()
                Return True
            End If
        End If
    End Function
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Call botao_imprimir(GridControl1, GridView1, "Listagem da Central de Impressão", True)
    End Sub
    ''' <summary>
    ''' Counts the rows whose "ok" is True. Callers treat 0 as "nothing ticked" and stop there.
    ''' </summary>
    Function verifica_marcados_envio() As Integer
        Dim x As Integer
        Dim wn_qtdemails As Integer = 0
        For x = 0 To tbPainel.Rows.Count - 1
            With tbPainel.Rows(x)
                If .Item("ok") = True Then
                    wn_qtdemails += 1
                End If
            End With
        Next
        Return wn_qtdemails
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
End Class
