''' <summary>
''' Copies to a local folder the files that exist in a server folder but not locally, matching by
''' file name. On load, two name tables in ds are prepared and carregar_arquivos lists both folders,
''' putting each server name with no local match into DsDigital.digital_atualiza. If listing fails,
''' the form disposes itself. Clicking navAtualiza copies every listed file with overwrite,
''' advancing a progress bar, then closes the form; navSair closes it without copying.
''' </summary>
Public Class frmDigitalAtualiza
    ''' <summary>
    ''' Holds two tables, "origem" and "destino", each with one string column "arquivo" of file
    ''' names; they are created once per form instance and only emptied on later loads.
    ''' </summary>
    Dim ds As New DataSet
    Private Sub frmDigitalAtualiza_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProgressBarControl1.Visible = False
        LabelControl1.Text = stDigital.pastadigitalservidor
        LabelControl2.Text = stDigital.pastadigitallocal
        ' A repeated load on the same instance clears the rows, so names from an earlier listing
        ' do not linger.
        If ds.Tables.Count = 0 Then
            Call criar_tabela("origem", ds)
            Call criar_tabela("destino", ds)
            ds.Tables("origem").Columns.Add("arquivo", GetType(String))
            ds.Tables("destino").Columns.Add("arquivo", GetType(String))
        Else
            ds.Tables("origem").Rows.Clear()
            ds.Tables("destino").Rows.Clear()
        End If
        ' Emptied so the list of files to copy reflects only the current comparison.
        DsDigital.digital_atualiza.Rows.Clear()
        If Me.carregar_arquivos() = False Then
            Me.Dispose()
        End If

    End Sub
    Function carregar_arquivos() As Boolean
        exibir_aguardando()
        Try
            Dim dirInfoOrigem As New IO.DirectoryInfo(stDigital.pastadigitalservidor)
            For Each f As IO.FileSystemInfo In dirInfoOrigem.GetFileSystemInfos("*")
                ' Equality, not a flag test: only entries whose attributes are exactly Archive or
                ' Normal (a plain file without the Archive bit, as Mono gives every file) are listed,
                ' so folders and files that are also read-only or hidden are skipped.
                If f.Attributes = IO.FileAttributes.Archive OrElse f.Attributes = IO.FileAttributes.Normal Then
                    ds.Tables("origem").Rows.Add()
                    With ds.Tables("origem").Rows(ds.Tables("origem").Rows.Count - 1)
                        .Item("arquivo") = f.Name
                    End With
                End If
            Next

            Dim dirInfoDestino As New IO.DirectoryInfo(stDigital.pastadigitallocal)
            ' The local listing has no attribute filter, so folder names count too: a server file
            ' named like a local subfolder is not listed for copying.
            For Each f As IO.FileSystemInfo In dirInfoDestino.GetFileSystemInfos("*")
                ds.Tables("destino").Rows.Add()
                With ds.Tables("destino").Rows(ds.Tables("destino").Rows.Count - 1)
                    .Item("arquivo") = f.Name
                End With
            Next
            Dim i, j As Integer
            Dim achou As Boolean
            ' Each server name is compared with every local name, stopping at the first match; for
            ' example, server {a.pdf, b.pdf} and local {a.pdf} put only b.pdf into
            ' digital_atualiza.
            For i = 0 To ds.Tables("origem").Rows.Count - 1
                With ds.Tables("origem").Rows(i)
                    achou = False
                    For j = 0 To ds.Tables("destino").Rows.Count - 1
                        If .Item("arquivo") = ds.Tables("destino").Rows(j).Item("arquivo") Then
                            achou = True
                            Exit For
                        End If
                    Next
                End With
                If achou = False Then
                    DsDigital.digital_atualiza.Rows.Add()
                    With DsDigital.digital_atualiza.Rows(DsDigital.digital_atualiza.Rows.Count - 1)
                        .Item("origem") = ds.Tables("origem").Rows(i).Item("arquivo")
                    End With
                End If
            Next

            DsDigital.digital_atualiza.AcceptChanges()
            fechar_aguardando()
        Catch ex As Exception
            ' The wait indicator is closed on the error path as well, before the error is shown.
            fechar_aguardando()
            erro_comum(Err.Description)
            Return False
        End Try
        Return True
    End Function

    Private Sub navAtualiza_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualiza.LinkClicked
        If DsDigital.digital_atualiza.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem arquivos para atualizar.")
            Exit Sub
        End If
        If confirma("Atualizar", "Pode atualizar arquivos digitais?", True) = False Then Exit Sub
        ProgressBarControl1.Visible = True
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = DsDigital.digital_atualiza.Rows.Count - 1
        ProgressBarControl1.Properties.Minimum = 0

        Try
            Dim i As Integer
            Dim fileOrigem As IO.FileInfo
            For i = 0 To DsDigital.digital_atualiza.Rows.Count - 1
                With DsDigital.digital_atualiza.Rows(i)
                    fileOrigem = New IO.FileInfo(stDigital.pastadigitalservidor & "\" & .Item("origem"))
                    ' Overwrite is on, so a file that appeared locally after the listing is
                    ' replaced rather than raising an error.
                    fileOrigem.CopyTo(stDigital.pastadigitallocal & "\" & .Item("origem"), True)
                End With
                ProgressBarControl1.PerformStep()
                ' The loop runs on the UI thread, so Update repaints the bar between copies.
                ProgressBarControl1.Update()
            Next
            mensagem("Atualização", "Atualização Efetuada com Sucesso!")
            Me.Dispose()
        Catch ex As Exception
            ' A failed copy stops the loop with earlier files already copied; the form stays open,
            ' and a retry copies the whole list again.
            erro_comum(Err.Description)
        End Try
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
