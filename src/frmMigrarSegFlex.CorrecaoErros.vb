' Cleans, loads and migrates data from an Access (Jet) database file chosen by the user, working
' through the shared connection cnMDB and the dataset ds. eliminar_erros_segflex deletes orphan
' rows from parent to child, so rows whose parents were removed by an earlier statement are caught
' by a later one. carrega_tabela_unica fills one table of ds, adding the branch code codramo to
' the three item tables through a join. limpar_todas_tabelas_access clears those tables and the
' per-table counters in DsManutencao.migrar. The migrate link sums the counters to size the
' progress bar, asks for confirmation and runs fazer_migracao; on failure it clears the loaded
' data and disables itself, and the form is disposed either way.
Partial Public Class frmMigrarSegFlex
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns an empty string on success or the error text on failure, so callers test the result
    ''' against "". Statements run one by one with no transaction, so an error leaves the deletes
    ''' already executed in place.
    ''' </summary>
    Public Function eliminar_erros_segflex() As String
        Dim ws_mensagem As String

        ws_mensagem = ""

        ' The data source is the file path shown in lblEscolhido, so a file must be chosen before
        ' this runs.
        cnMDB.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Jet OLEDB:Database Password=<DB_PASSWORD>;" & "Data Source=" & lblEscolhido.Text

        Dim ql As New OleDb.OleDbCommand()
        ql.Connection = cnMDB
        Dim qlr As New OleDb.OleDbCommand()
        qlr.Connection = cnMDB
        ' OleDb binds parameters by position, so this single parameter fills the @ppcodramo
        ' placeholder in every query below even though the names differ.
        qlr.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)

        Dim i As Integer

        Dim tabelaramos As New DataTable("ramos")
        Dim qlp As New OleDb.OleDbCommand()
        qlp.Connection = cnMDB
        qlp.CommandText = "select * from ramos"
        exibir_aguardando()
        Try
            cnMDB.Open()
            Dim dap As New OleDb.OleDbDataAdapter(qlp)
            ' The branch list is read first because the cleanup loop below needs each branch's
            ' type.
            dap.Fill(tabelaramos)

            'INICIO DA ELIMINAÇÃO DOS ERROS DO SEGFLEX:
            ql.CommandText = "delete from seg_pasta where codcli not in (select codcli from clientes)"
            ' The order matters: a folder whose client code, say 7, is missing from clientes is
            ' deleted here, then its proposals on the next statement, then their items, and
            ' finally the coverage rows of those items inside the loop.
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from seg_proposta where chavepasta not in (select chavepasta from seg_pasta)"
            ql.ExecuteNonQuery()

            'Excluir os itens em que nçao existem
            ql.CommandText = "delete from seg_itensauto where chaveproposta not in (select chaveproposta from seg_proposta)"
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from seg_itensre where chaveproposta not in (select chaveproposta from seg_proposta)"
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from seg_itenspessoas where chaveproposta not in (select chaveproposta from seg_proposta)"
            ql.ExecuteNonQuery()

            ql.CommandText = "delete from camposcliente where codcli not in (select codcli from clientes)"
            ql.ExecuteNonQuery()

            ' Attendance records are kept rather than deleted; any unknown user code is reassigned
            ' to user 1.
            ql.CommandText = "update atendimentocliente set codigousuario=1 where codigousuario not in (select codusuario from usuarios)"
            ql.ExecuteNonQuery()

            ' The coverage, clause and item-field tables hold rows for every branch type, so each
            ' branch is checked only against the item table of its own type; a branch whose
            ' tiporamo is not "A", "R" or "P" matches no Case and its rows are left alone.
            For i = 0 To tabelaramos.Rows.Count - 1
                With tabelaramos.Rows(i)
                    Select Case .Item("tiporamo")
                        Case "A"
                            'Excluir os itenscobertura que não possuem auto
                            qlr.CommandText = "delete from seg_itenscobertura where codramo=@ppcodramo and chaveitem not in (select chaveitem from seg_itensauto)"
                            qlr.Parameters("pcodramo").Value = .Item("codramo")
                            qlr.ExecuteNonQuery()

                            'Excluir itensclausula 
                            qlr.CommandText = "delete from seg_itensclausula where codramo=@ppcodramo  and chaveitem not in (select chaveitem from seg_itensauto)"
                            qlr.Parameters("pcodramo").Value = .Item("codramo")
                            qlr.ExecuteNonQuery()

                            'Excluir camposseguro item
                            qlr.CommandText = "delete from camposseguroitem where codramo=@ppcodramo and codorigem not in (select chaveitem from seg_itensauto)"
                            qlr.Parameters("pcodramo").Value = .Item("codramo")
                            qlr.ExecuteNonQuery()
                        Case "R"
                            'Excluir os itenscobertura que não possuem item
                            qlr.CommandText = "delete from seg_itenscobertura where codramo=@ppcodramo and chaveitem not in (select chaveitem from seg_itensre)"
                            qlr.Parameters("pcodramo").Value = .Item("codramo")
                            qlr.ExecuteNonQuery()

                            'Excluir itensclausula 
                            qlr.CommandText = "delete from seg_itensclausula where codramo=@ppcodramo  and chaveitem not in (select chaveitem from seg_itensre)"
                            qlr.Parameters("pcodramo").Value = .Item("codramo")
                            qlr.ExecuteNonQuery()

                            'Excluir camposseguro item
                            qlr.CommandText = "delete from camposseguroitem where codramo=@ppcodramo and codorigem not in (select chaveitem from seg_itensre)"
                            qlr.Parameters("pcodramo").Value = .Item("codramo")
                            qlr.ExecuteNonQuery()

                        Case "P"
                            'Excluir os itenscobertura que não possuem item
                            qlr.CommandText = "delete from seg_itenscobertura where codramo=@ppcodramo and chaveitem not in (select chaveitem from seg_itenspessoas)"
                            qlr.Parameters("pcodramo").Value = .Item("codramo")
                            qlr.ExecuteNonQuery()

                            'Excluir itensclausula 
                            qlr.CommandText = "delete from seg_itensclausula where codramo=@ppcodramo  and chaveitem not in (select chaveitem from seg_itenspessoas)"
                            qlr.Parameters("pcodramo").Value = .Item("codramo")
                            qlr.ExecuteNonQuery()

                            'Excluir camposseguro item
                            qlr.CommandText = "delete from camposseguroitem where codramo=@ppcodramo and codorigem not in (select chaveitem from seg_itenspessoas)"
                            qlr.Parameters("pcodramo").Value = .Item("codramo")
                            qlr.ExecuteNonQuery()

                    End Select
                End With
            Next

            'ITENS COM MAIS DE UM PAI ------------------------------------------
            'Excluir itensperfil que não possuem pai
            ql.CommandText = "delete from seg_itensperfil where chaveitem not in (select chaveitem from seg_itensauto)"
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from seg_itenscondutor where chaveitem not in (select chaveitem from seg_itensauto)"
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from seg_itensacessorio where chaveitem not in (select chaveitem from seg_itensauto)"
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from seg_dependentes where chaveitem not in (select chaveitem from seg_itenspessoas)"
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from seg_beneficiarios where chaveitem not in (select chaveitem from seg_itenspessoas)"
            ql.ExecuteNonQuery()

            ql.CommandText = "delete from camposcliente where codcli not in (select codcli from clientes)"
            ql.ExecuteNonQuery()
            ' Proposal-level fields also use codorigem, here holding the proposal key.
            ql.CommandText = "delete from campossegurocapa where codorigem not in (select chaveproposta from seg_proposta)"
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from sinistro_processo where chaveproposta not in (select chaveproposta from seg_proposta)"
            ql.ExecuteNonQuery()
            ' History, loss and third-party rows depend on claims, so they follow the claim delete
            ' on the line above.
            ql.CommandText = "delete from sinistro_historico where chavesinistro not in (select chavesinistro from sinistro_processo)"
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from sinistro_prejuizo where chavesinistro not in (select chavesinistro from sinistro_processo)"
            ql.ExecuteNonQuery()
            ql.CommandText = "delete from sinistro_terceiros where chavesinistro not in (select chavesinistro from sinistro_processo)"
            ql.ExecuteNonQuery()

            ' Profile answers are also removed when their question no longer exists in
            ' perfil_pergunta.
            ql.CommandText = "delete from seg_itensperfil where chavepergunta not in (select chavepergunta from perfil_pergunta)"
            ql.ExecuteNonQuery()

            cnMDB.Close()
            ws_mensagem = ""
        Catch ex As Exception
            ' The connection is closed here too, because the Close in the Try block is skipped
            ' when a statement throws.
            ws_mensagem = Err.Description
            cnMDB.Close()

        End Try

        ' Matches exibir_aguardando above; it runs on both success and failure because the Catch
        ' does not rethrow.
        fechar_aguardando()
        Return ws_mensagem

    End Function
    ''' <summary>
    ''' Returns False and records the table name and error in wc_errocarregaMDB on failure. ds must
    ''' already hold a table named wc_nometabela, and Fill opens cnMDB itself if it is closed and
    ''' closes it again afterwards.
    ''' </summary>
    Public Function carrega_tabela_unica(wc_nometabela As String) As Boolean
        Dim q As New OleDb.OleDbCommand
        q.Connection = cnMDB

        Try

            Select Case wc_nometabela
                Case "seg_itensauto"
                    ' The inner joins add codramo from the folder, so items without a matching
                    ' proposal or folder are not loaded at all.
                    q.CommandText = "select seg_itensauto.*,seg_pasta.codramo from (seg_itensauto" &
                        " inner join seg_proposta on seg_itensauto.chaveproposta=seg_proposta.chaveproposta)" &
                        " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta"
                Case "seg_itensre"
                    q.CommandText = "select seg_itensre.*,seg_pasta.codramo from (seg_itensre" &
                        " inner join seg_proposta on seg_itensre.chaveproposta=seg_proposta.chaveproposta)" &
                        " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta"
                Case "seg_itenspessoas"
                    ' Only the people items come back sorted, by proposal and then by item key.
                    q.CommandText = "select seg_itenspessoas.*,seg_pasta.codramo from (seg_itenspessoas" &
                        " inner join seg_proposta on seg_itenspessoas.chaveproposta=seg_proposta.chaveproposta)" &
                        " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta" &
                        " order by seg_itenspessoas.chaveproposta,seg_itenspessoas.chaveitem"
                Case Else
                    ' Any other name is read whole, with the name concatenated into the SQL as
                    ' given.
                    q.CommandText = "select * from " & wc_nometabela
            End Select
            ' Clearing first makes a reload start empty instead of adding to rows from an earlier
            ' load.
            ds.Tables(wc_nometabela).Rows.Clear()

            Dim da As New OleDb.OleDbDataAdapter(q)

            da.Fill(ds.Tables(wc_nometabela))
            Return True
        Catch ex As Exception
            wc_errocarregaMDB = wc_nometabela & " - " & Err.Description
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resets the loaded data and the qtd and migrado counters to 0 for every table entry; it
    ''' always returns True.
    ''' </summary>
    Public Function limpar_todas_tabelas_access() As Boolean
        Dim i As Integer
        For i = 0 To ds.Tables.Count - 1
            ds.Tables(i).Rows.Clear()
        Next

        For i = 0 To DsManutencao.migrar.Rows.Count - 1
            With DsManutencao.migrar.Rows(i)
                .Item("qtd") = 0
                .Item("migrado") = 0
            End With
        Next

        Return True
    End Function

    Private Sub navCancela_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancela.LinkClicked
        ' Cancelling disposes the form without touching the database.
        Me.Dispose()
    End Sub

    Private Sub navMigrar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMigrar.LinkClicked
        lblEscolhido.Text = Trim(lblEscolhido.Text)

        ' Migration is refused when the qtd recorded for the "clientes" entry is 0.
        If find_dataset_string(DsManutencao.migrar, "tabela", "qtd", "clientes") = 0 Then
            mensagem("Atenção!", "Não foram encontrados clientes para fazer a migração!")
            Exit Sub

        End If

        Dim i As Integer
        Dim wl_acumula As Integer = 0
        ' The maximum is the total rows counted over all tables; for example 120 clients and 300
        ' proposals give 420.
        For i = 0 To DsManutencao.migrar.Rows.Count - 1
            With DsManutencao.migrar.Rows(i)
                wl_acumula += .Item("qtd")
            End With
        Next

        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = wl_acumula
        ProgressBarControl1.Properties.Minimum = 0


        ' The progress bar is set up before the question, so declining leaves it sized but unused.
        If confirma("Migrar", "Confirma migração do Banco de Dados ?", True) = False Then Exit Sub

        Dim ws_mensagem As String = ""
        exibir_aguardando()

        ' fazer_migracao follows the same convention as eliminar_erros_segflex: an empty string
        ' means success.
        ws_mensagem = fazer_migracao()
        fechar_aguardando()
        If ws_mensagem = "" Then
            mensagem("Migração", "Migração do Banco de Dados do SegFlex concluída com sucesso!")
        Else
            erro_comum(ws_mensagem)
            ' On failure the loaded data and counters are reset and the migrate link is disabled,
            ' so the partly loaded state cannot be migrated again.
            limpar_todas_tabelas_access()
            navMigrar.Enabled = False
        End If

        ' The form is closed in both outcomes.
        Me.Dispose()

    End Sub
End Class
