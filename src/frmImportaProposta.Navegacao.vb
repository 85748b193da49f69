' Shows a PDF either picked from a list of the default folder's PDFs or chosen in a file dialog,
' and records its full path in stImporta.arquivo. The import actions pull all of the viewer's text
' through the system clipboard into TextBox1, which carrega_proposta and
' carregar_proposta_selecionada then consume. On success the form sets stImporta.confirma and
' disposes itself. Import and text viewing need a loaded file first, while the already-copied
' action reads whatever the clipboard holds.
Imports System.IO
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Google.Apis.Drive.v3.Data

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False only when no default folder is set; a missing folder still returns True, with
    ''' the list left empty after clearing.
    ''' </summary>
    Public Function listar_arquivos_pasta_padrao() As Boolean
        If stDigital.pastapadrao = "" Then Return False

        Dim oFileDir = New DirectoryInfo(stDigital.pastapadrao)
        Dim vFile As FileInfo

        DsImporta.lista_arquivos.Rows.Clear()

        If oFileDir.Exists Then
            Dim liFiles As IList(Of FileInfo) = oFileDir.GetFiles("*.pdf")
            For iIdx = 0 To liFiles.Count - 1
                vFile = liFiles.Item(iIdx)
                DsImporta.lista_arquivos.Rows.Add()
                ' Only the file name is stored, so the click handler rebuilds the full path from
                ' the default folder.
                DsImporta.lista_arquivos.Rows(DsImporta.lista_arquivos.Rows.Count - 1).Item("arquivo") = vFile.Name
            Next
        End If

        Return True

    End Function

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' The index returned by wn_linhadev selects the table row, and its name is joined to the
        ' default folder with a backslash.
        Dim arquivo As String = stDigital.pastapadrao & "\" & DsImporta.lista_arquivos.Rows(wn_linhadev(GridView1)).Item("arquivo")

        Try
            PdfViewer1.LoadDocument(arquivo)
            ' The path is recorded only after LoadDocument succeeds, so a failed load keeps the
            ' previous file.
            stImporta.arquivo = arquivo
        Catch ex As Exception
            erro_comum("Não foi possível carregar arquivo " & arquivo & ".")
        End Try

    End Sub

    Private Sub navBuscar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navBuscar.LinkClicked

        With OpenFileDialog1
            .InitialDirectory = IIf(stDigital.pastapadrao = "", "c:", stDigital.pastapadrao)
            .FilterIndex = 2
            .FileName = "*.pdf"
        End With


        OpenFileDialog1.ShowDialog()

        If OpenFileDialog1.FileName.ToString = "" Then
            Exit Sub
        End If

        Dim vArquivo = OpenFileDialog1.FileName
        ' The extension is reduced to bare upper case, e.g. "a.Pdf" gives ".Pdf", then "Pdf", then
        ' "PDF".
        Dim vFormato = Path.GetExtension(OpenFileDialog1.FileName)
        vFormato = Trim(vFormato)
        vFormato = Mid(vFormato, 2)
        vFormato = UCase(vFormato)

        If IsDBNull(vArquivo) Then
            Exit Sub
        End If

        If vArquivo = vbNullString Then
            Exit Sub
        End If

        If vArquivo = "" Then
            Exit Sub
        End If

        ' FileName was preset to "*.pdf", so these wildcard checks stop a load when no real file
        ' was chosen.
        If vArquivo = "*.pdf" Then
            Exit Sub
        End If

        If vArquivo = "*.*" Then
            Exit Sub
        End If

        If vFormato <> "PDF" Then
            mensagem("Atenção!", "Apenas arquivos no formato PDF podem ser importados.")
            Exit Sub

        End If

        Try
            PdfViewer1.LoadDocument(vArquivo)
            stImporta.arquivo = vArquivo
        Catch ex As Exception
            erro_comum("Não foi possível carregar arquivo " & vArquivo & ".")
        End Try
    End Sub

    Private Sub navImportar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImportar.LinkClicked

        If stImporta.arquivo = "" Then
            Exit Sub
        End If

        ' Text extraction goes through the system clipboard, replacing whatever it held before.
        PdfViewer1.SelectAllText()

        PdfViewer1.CopyToClipboard()

        TextBox1.Clear()

        TextBox1.Paste()

        ' Normalize applies Unicode form C, so text the parser reads has the same composed form on
        ' each run.
        TextBox1.Text = TextBox1.Text.Normalize()

        PdfViewer1.ClearSelection()


        ' carrega_proposta reads TextBox1, so the paste above must come first.
        If Not carrega_proposta() Then
            Exit Sub
        End If

        ' Carga da proposta selecionada.

        If carregar_proposta_selecionada() Then

            ' The name check is skipped when local is "C"; a mismatch only warns and the import is
            ' still confirmed.
            If stImporta.local <> "C" Then
                If Not IsDBNull(stImporta.nomecliente) Then
                    If Not IsDBNull(stCliente.nome) Then
                        If Trim(stImporta.nomecliente) <> Trim(stCliente.nome) Then
                            mensagem("Atenção!", "Nome do cliente cadastrado " & stCliente.nome & " diverge do cliente da proposta " & stImporta.nomecliente & ".")
                        End If
                    End If

                End If
            End If

            ' Confirma is set before Dispose so the caller can tell a completed import from a
            ' closed form.
            stImporta.confirma = True
            Me.Dispose()
        End If
    End Sub

    Private Sub navJaCopiado_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navJaCopiado.LinkClicked

        ' No file is required here and the pasted text is not normalized.
        TextBox1.Clear()
        TextBox1.Paste()

        If carrega_proposta() = False Then
            Exit Sub
        End If

        ' Carga da proposta selecionada.

        If carregar_proposta_selecionada() Then
            stImporta.confirma = True
            Me.Dispose()
        End If

    End Sub

    Private Sub navClipboard_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navClipboard.LinkClicked

        If stImporta.arquivo = "" Then
            Exit Sub
        End If

        PdfViewer1.SelectAllText()

        PdfViewer1.CopyToClipboard()

        TextBox1.Clear()

        TextBox1.Paste()

        TextBox1.Text = TextBox1.Text.Normalize()

        PdfViewer1.ClearSelection()

        ' The text reaches the viewing form through stImporta.vertexto before it opens modally.
        stImporta.vertexto = TextBox1.Text
        frmImportaVerTexto.ShowDialog()

    End Sub

End Class
