' Each function here serves one screen or dataset over SQL Server: questionnaire headers
' (perfil_qcabec), their question items (perfil_qitens), a prospect listing and deletion of a
' prospect entry. Every function builds its connection from string_conexao(wc_registro). The write
' functions follow one pattern: open with abrir_cnSQL, begin a transaction, bind every command to
' it, run the commands, then commit or roll back and close with fechar_cn. They report the outcome
' in a single-row dsRetornoWeb.retornoDataTable whose vf is True only after a commit. The read
' functions let a SqlDataAdapter fill a plain DataTable named "retorno" and signal failure by
' returning it with its columns cleared.
Imports System.Data.SqlClient
Partial Module webservicelocal
    ''' <summary>
    ''' Inserts a questionnaire header when wn_chave is 0 and otherwise renames the header with that
    ''' chave. On success, codigo carries the new key for an insert and 0 for an update.
    ''' </summary>
    Function frmQuestionario_IncluirAlterar(wc_registro As String, wn_chave As Integer, wc_descricao As String) As DataTable
        Dim cn As New SqlConnection() : cn.ConnectionString = string_conexao(wc_registro)
        ' The single result row starts as a failure (codigo 0, empty message, vf False), so every
        ' early Return hands back a complete row.
        Dim rt As New dsRetornoWeb.retornoDataTable() : rt.Rows.Add() : rt.Rows(0).Item("codigo") = 0 : rt.Rows(0).Item("mensagem") = "" : rt.Rows(0).Item("vf") = False
        '
        'cmd_incluir
        Dim cmd_incluir As New SqlCommand() : cmd_incluir.Connection = cn
        cmd_incluir.CommandText = "insert into perfil_qcabec (descricao) values (@pdescricao)"
        cmd_incluir.Parameters.Add("pdescricao", SqlDbType.VarChar) : cmd_incluir.Parameters("pdescricao").Value = wc_descricao
        'cmd_incluir_codigo
        Dim cmd_incluir_codigo As New SqlCommand() : cmd_incluir_codigo.Connection = cn
        ' The new key is read as the highest chave in perfil_qcabec, inside the same transaction
        ' as the insert.
        cmd_incluir_codigo.CommandText = "select top 1 chave from perfil_qcabec order by chave desc"
        'cmd_alterar
        Dim cmd_alterar As New SqlCommand() : cmd_alterar.Connection = cn
        cmd_alterar.CommandText = "update perfil_qcabec set descricao=@pdescricao where chave=@pchave"
        cmd_alterar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd_alterar.Parameters.Add("pchave", SqlDbType.Int)
        cmd_alterar.Parameters("pdescricao").Value = wc_descricao : cmd_alterar.Parameters("pchave").Value = wn_chave
        '
        Dim n_chave As Integer = 0
        '
        Dim txAplicacao As SqlTransaction
        ' All three commands are bound to the transaction before any of them runs; ADO.NET refuses
        ' to execute a command without its Transaction set while the connection has one pending.
        Try : Call abrir_cnSQL(cn) : txAplicacao = cn.BeginTransaction() : cmd_incluir.Transaction = txAplicacao : cmd_incluir_codigo.Transaction = txAplicacao : cmd_alterar.Transaction = txAplicacao
        Catch ex As Exception : Call fechar_cn(cn) : rt.Rows(0).Item("codigo") = 0 : rt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados." : rt.Rows(0).Item("vf") = False : Return rt : End Try
        Try
            ' Example: wn_chave = 0 runs the insert, and if the top chave then reads 15, codigo
            ' becomes 15. wn_chave = 7 runs only the update, and codigo stays at n_chave's initial
            ' 0.
            If wn_chave = 0 Then : cmd_incluir.ExecuteNonQuery() : n_chave = cmd_incluir_codigo.ExecuteScalar()
            Else : cmd_alterar.ExecuteNonQuery()
            End If
            '
            txAplicacao.Commit() : Call fechar_cn(cn) : rt.Rows(0).Item("codigo") = n_chave : rt.Rows(0).Item("mensagem") = "" : rt.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' The insert or update is undone before the message is built by mensagem_erro_comum
            ' from the exception text. If Rollback itself throws, the inner Catch replaces that
            ' with a generic communication message.
            Try : txAplicacao.Rollback() : Call fechar_cn(cn) : rt.Rows(0).Item("codigo") = 0 : rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True) : rt.Rows(0).Item("vf") = False
            Catch ex1 As Exception : rt.Rows(0).Item("codigo") = 0 : rt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente." : rt.Rows(0).Item("vf") = False
            End Try
        End Try
        '
        Return rt
        '
    End Function
    ''' <summary>
    ''' Deletes a questionnaire header together with all its question items, in one transaction.
    ''' Success is reported only through mensagem and vf; this result row never sets codigo.
    ''' </summary>
    Function frmQuestionario_Excluir(wc_registro As String, wn_chave As Integer) As DataTable
        Dim cn As New SqlConnection() : cn.ConnectionString = string_conexao(wc_registro)
        Dim rt As New dsRetornoWeb.retornoDataTable() : rt.Rows.Add() : rt.Rows(0).Item("mensagem") = "" : rt.Rows(0).Item("vf") = False
        '
        'cmd_excluir
        Dim cmd_excluir As New SqlCommand() : cmd_excluir.Connection = cn
        cmd_excluir.CommandText = "delete from perfil_qcabec where chave=@pchave"
        cmd_excluir.Parameters.Add("pchave", SqlDbType.Int) : cmd_excluir.Parameters("pchave").Value = wn_chave
        'cmd_excluir_desc
        Dim cmd_excluir_desc As New SqlCommand() : cmd_excluir_desc.Connection = cn
        ' Items are matched by chave_qcabec, the same key that identifies the header deleted by
        ' cmd_excluir.
        cmd_excluir_desc.CommandText = "delete from perfil_qitens where chave_qcabec=@pchave_qcabec"
        cmd_excluir_desc.Parameters.Add("pchave_qcabec", SqlDbType.Int)
        cmd_excluir_desc.Parameters("pchave_qcabec").Value = wn_chave
        '
        Dim txAplicacao As SqlTransaction
        Try : Call abrir_cnSQL(cn) : txAplicacao = cn.BeginTransaction() : cmd_excluir.Transaction = txAplicacao : cmd_excluir_desc.Transaction = txAplicacao
        Catch ex As Exception : Call fechar_cn(cn) : rt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados." : rt.Rows(0).Item("vf") = False : Return rt : End Try
        Try
            ' Items go first and the header second, so the header is never removed while items
            ' still point at it. Because both share the transaction, either both deletes persist
            ' or neither does.
            cmd_excluir_desc.ExecuteNonQuery()
            cmd_excluir.ExecuteNonQuery()
            '
            txAplicacao.Commit() : Call fechar_cn(cn) : rt.Rows(0).Item("mensagem") = "" : rt.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' A failure in either delete rolls back both, and the message comes from
            ' mensagem_erro_comum.
            Try : txAplicacao.Rollback() : Call fechar_cn(cn) : rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True) : rt.Rows(0).Item("vf") = False
            Catch ex1 As Exception : rt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente." : rt.Rows(0).Item("vf") = False
            End Try
        End Try
        '
        Return rt
        '
    End Function
    ''' <summary>
    ''' Lists the questions linked to questionnaire wn_chave, joined to perfil_perguntas for their
    ''' text and sorted by ordem. No transaction is used; Fill opens the closed connection itself
    ''' and closes it again.
    ''' </summary>
    Function dsPerfil_PerguntasQuestionario(wc_registro As String, wn_chave As Integer) As DataTable
        Dim cn As New SqlConnection() : cn.ConnectionString = string_conexao(wc_registro)
        Dim rt As New DataTable("retorno")
        '
        Dim adapt As SqlDataAdapter
        Dim cmd_pesquisa_perguntas As New SqlCommand() : cmd_pesquisa_perguntas.Connection = cn
        cmd_pesquisa_perguntas.CommandText = "select chave_pergunta,ordem,perfil_perguntas.pergunta from perfil_qitens inner join perfil_perguntas on perfil_qitens.chave_pergunta=perfil_perguntas.chave where chave_qcabec=@pchave_qcabec order by ordem"
        cmd_pesquisa_perguntas.Parameters.Add("pchave_qcabec", SqlDbType.Int) : cmd_pesquisa_perguntas.Parameters("pchave_qcabec").Value = wn_chave
        ' If anything fails, the table is returned with no columns. Callers can tell this apart
        ' from a questionnaire that simply has no questions, which keeps its three columns and has
        ' zero rows.
        Try : adapt = New SqlDataAdapter(cmd_pesquisa_perguntas) : adapt.Fill(rt)
        Catch ex As Exception : rt.Columns.Clear()
        End Try
        Return rt
        '
    End Function
    ''' <summary>
    ''' Replaces the full question list of questionnaire wn_chave with the rows of tbPerguntas,
    ''' which must supply chave_pergunta and ordem columns. An empty tbPerguntas leaves the
    ''' questionnaire with no items.
    ''' </summary>
    Function frmQuestionarioPerguntas_Salvar(wc_registro As String, wn_chave As Integer, tbPerguntas As DataTable) As DataTable
        Dim cn As New SqlConnection() : cn.ConnectionString = string_conexao(wc_registro)
        Dim rt As New dsRetornoWeb.retornoDataTable() : rt.Rows.Add() : rt.Rows(0).Item("mensagem") = "" : rt.Rows(0).Item("vf") = False
        '
        'cmd_incluir_perguntas
        Dim cmd_incluir_perguntas As New SqlCommand() : cmd_incluir_perguntas.Connection = cn
        cmd_incluir_perguntas.CommandText = "insert into perfil_qitens (chave_qcabec,chave_pergunta,ordem) values (@pchave_qcabec,@pchave_pergunta,@pordem)"
        cmd_incluir_perguntas.Parameters.Add("pchave_qcabec", SqlDbType.Int)
        cmd_incluir_perguntas.Parameters.Add("pchave_pergunta", SqlDbType.Int)
        cmd_incluir_perguntas.Parameters.Add("pordem", SqlDbType.Int)
        'cmd_excluir_perguntas
        Dim cmd_excluir_perguntas As New SqlCommand() : cmd_excluir_perguntas.Connection = cn
        ' The old list is deleted wholesale rather than diffed, so the saved order always matches
        ' tbPerguntas exactly.
        cmd_excluir_perguntas.CommandText = "delete from perfil_qitens where chave_qcabec=@pchave_qcabec"
        cmd_excluir_perguntas.Parameters.Add("pchave_qcabec", SqlDbType.Int)
        cmd_excluir_perguntas.Parameters("pchave_qcabec").Value = wn_chave
        '
        '
        Dim txAplicacao As SqlTransaction
        Try
            Call abrir_cnSQL(cn) : txAplicacao = cn.BeginTransaction()
            ' Both commands are bound to the same transaction, so the delete and every insert
            ' commit or roll back together.
            cmd_incluir_perguntas.Transaction = txAplicacao : cmd_excluir_perguntas.Transaction = txAplicacao
        Catch ex As Exception : Call fechar_cn(cn) : rt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados." : rt.Rows(0).Item("vf") = False : Return rt : End Try
        Try
            'primeiro exluir as anteriores
            cmd_excluir_perguntas.ExecuteNonQuery()
            'agora incluir as perguntas
            Dim i As Integer
            ' Any failing insert, such as a missing column in tbPerguntas, jumps to the Catch and
            ' rolls back, and the previous list survives untouched.
            For i = 0 To tbPerguntas.Rows.Count - 1
                With tbPerguntas.Rows(i)
                    ' One command object is reused for every row; its three parameter values are
                    ' overwritten before each ExecuteNonQuery.
                    cmd_incluir_perguntas.Parameters("pchave_qcabec").Value = wn_chave
                    cmd_incluir_perguntas.Parameters("pchave_pergunta").Value = .Item("chave_pergunta")
                    cmd_incluir_perguntas.Parameters("pordem").Value = .Item("ordem")
                    cmd_incluir_perguntas.ExecuteNonQuery()
                End With
            Next
            '
            txAplicacao.Commit() : Call fechar_cn(cn) : rt.Rows(0).Item("mensagem") = "" : rt.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' The rollback restores the deleted items too, because they were removed under the
            ' same transaction.
            Try : txAplicacao.Rollback() : Call fechar_cn(cn) : rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True) : rt.Rows(0).Item("vf") = False
            Catch ex1 As Exception : rt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente." : rt.Rows(0).Item("vf") = False
            End Try
        End Try
        '
        Return rt
        '
    End Function
    ''' <summary>
    ''' Returns prospect proposals (seg_proposta.cod_status = 3) with client, branch and status
    ''' details, sorted by prospection date and time. It adds a multi-line telefones text and a
    ''' multi-line emails text built in memory from two further queries.
    ''' </summary>
    Function dsProspect_Visualizar(wc_registro As String, wl_periodo As Boolean, wd_dtinicio As Date, wd_dtfinal As Date, wn_produtor As Integer, wn_statusprospect As Integer) As DataTable
        ' Both dates pass through primeira_hora and ultima_hora before they are bound, and they
        ' are used only when wl_periodo is True.
        wd_dtinicio = primeira_hora(wd_dtinicio) : wd_dtfinal = ultima_hora(wd_dtfinal)
        Dim cn As New SqlConnection() : cn.ConnectionString = string_conexao(wc_registro)
        Dim rt As New DataTable("retorno")
        Dim rt_fones As New DataTable("fones")
        Dim rt_emails As New DataTable("emails")
        '
        Dim wc_where As String = "seg_proposta.cod_status=3"
        If wl_periodo Then : wc_where += " and dtprospeccao>=@pdtinicio and dtprospeccao<=@pdtfinal" : End If
        If wn_produtor <> 0 Then : wc_where += " and seg_proposta.cod_produtor=@pcod_produtor" : End If
        If wn_statusprospect <> 0 Then : wc_where += " and seg_proposta.cod_statusprospect=@pcod_statusprospect" : End If
        'retorno
        Dim adapt As SqlDataAdapter
        Dim cmd_retorno As New SqlCommand() : cmd_retorno.Connection = cn
        ' telefones, emails and prioridade come back as empty or zero placeholder columns, so the
        ' loops below can write into them. The same wc_where text is reused by cmd_fones and
        ' cmd_emails, so all three queries cover the same proposals.
        cmd_retorno.CommandText = "select seg_proposta.chave,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.dtprospeccao,seg_proposta.hrprospeccao,seg_proposta.descricaoseguro,seg_proposta.cod_produtor,seg_proposta.cod_statusprospect,seg_proposta.bloqueio,seg_proposta.motivoinativo,ramos.descricao as ramos_descricao,ramos.codigo as codigo_ramo,clientes.nome as clientes_nome,clientes.codcli,clientes.datacadastro,clientes.fonesms,clientes.email,prospect_status.descricao as status_descricao,cast('' as varchar) as telefones,cast('' as varchar) as emails,cast(0 as int) as prioridade from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join ramos on seg_pasta.cod_ramo=ramos.codigo inner join prospect_status on seg_proposta.cod_statusprospect=prospect_status.codigo where " + wc_where + " order by seg_proposta.dtprospeccao,seg_proposta.hrprospeccao"
        ' The parameters added here must mirror the conditions appended to wc_where. A placeholder
        ' in the text without a matching parameter makes the query fail.
        If wl_periodo Then
            cmd_retorno.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            cmd_retorno.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cmd_retorno.Parameters("pdtinicio").Value = wd_dtinicio : cmd_retorno.Parameters("pdtfinal").Value = wd_dtfinal
        End If
        If wn_produtor <> 0 Then
            cmd_retorno.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmd_retorno.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_statusprospect <> 0 Then
            cmd_retorno.Parameters.Add("pcod_statusprospect", SqlDbType.Int)
            cmd_retorno.Parameters("pcod_statusprospect").Value = wn_statusprospect
        End If
        '
        'cmd_fones
        Dim cmd_fones As New SqlCommand() : cmd_fones.Connection = cn
        ' Fetches the phones of every client behind the selected proposals. GROUP BY collapses the
        ' duplicates that arise when one client has several matching proposals.
        cmd_fones.CommandText = "select clientes_fones.codcli,clientes_fones.fone,clientes_fones.obs,a_fone.descricao as fone_descricao from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join clientes_fones on clientes_fones.codcli=clientes.codcli inner join a_fone on clientes_fones.codtipofone=a_fone.codigo where " + wc_where + " group by clientes_fones.codcli,clientes_fones.fone,clientes_fones.obs,a_fone.descricao"
        'cmd_emails
        Dim cmd_emails As New SqlCommand() : cmd_emails.Connection = cn
        cmd_emails.CommandText = "select clientes_internet.codcli,clientes_internet.internet,clientes_internet.obs,a_internet.descricao as internet_descricao from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join clientes_internet on clientes_internet.codcli=clientes.codcli inner join a_internet on clientes_internet.codtipointernet=a_internet.codigo where " + wc_where + " group by clientes_internet.codcli,clientes_internet.internet,clientes_internet.obs,a_internet.descricao"
        '
        If wl_periodo Then
            ' cmd_fones and cmd_emails share wc_where, so each needs its own copy of every
            ' parameter that cmd_retorno got.
            cmd_fones.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime) : cmd_fones.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cmd_fones.Parameters("pdtinicio").Value = wd_dtinicio : cmd_fones.Parameters("pdtfinal").Value = wd_dtfinal
            cmd_emails.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime) : cmd_emails.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            cmd_emails.Parameters("pdtinicio").Value = wd_dtinicio : cmd_emails.Parameters("pdtfinal").Value = wd_dtfinal
        End If
        If wn_produtor <> 0 Then
            cmd_fones.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmd_fones.Parameters("pcod_produtor").Value = wn_produtor
            cmd_emails.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmd_emails.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_statusprospect <> 0 Then
            cmd_fones.Parameters.Add("pcod_statusprospect", SqlDbType.Int)
            cmd_fones.Parameters("pcod_statusprospect").Value = wn_statusprospect
            cmd_emails.Parameters.Add("pcod_statusprospect", SqlDbType.Int)
            cmd_emails.Parameters("pcod_statusprospect").Value = wn_statusprospect
        End If
        '
        Try
            adapt = New SqlDataAdapter(cmd_retorno) : adapt.Fill(rt)
            ' The same adapter variable is reassigned for each of the three fills. A failure in
            ' any fill or in the merge below ends in the Catch that clears the columns.
            adapt = New SqlDataAdapter(cmd_fones) : adapt.Fill(rt_fones)
            adapt = New SqlDataAdapter(cmd_emails) : adapt.Fill(rt_emails)
            '
            Dim i, j As Integer
            ' Each phone is compared against every result row by codcli, so a client with two
            ' proposals gets the phones added to both rows.
            For i = 0 To rt_fones.Rows.Count - 1
                Dim r_fone As DataRow = rt_fones.Rows(i)
                For j = 0 To rt.Rows.Count - 1
                    If r_fone.Item("codcli") = rt.Rows(j).Item("codcli") Then
                        ' The empty-string test relies on the placeholder being '' rather than
                        ' DBNull. The first entry is stored as is, and later entries are appended
                        ' after a CRLF.
                        If rt.Rows(j).Item("telefones") = "" Then
                            ' Example: fone_descricao "Celular", fone "1234" and an empty obs give
                            ' "Celular 1234"; the outer Trim drops the trailing space left by the
                            ' empty obs.
                            rt.Rows(j).Item("telefones") = Trim(r_fone.Item("fone_descricao") & " " & Trim(r_fone.Item("fone")) & " " & Trim(r_fone.Item("obs")))
                        Else
                            rt.Rows(j).Item("telefones") = rt.Rows(j).Item("telefones") & vbCrLf & Trim(r_fone.Item("fone_descricao") & " " & Trim(r_fone.Item("fone")) & " " & Trim(r_fone.Item("obs")))
                        End If
                    End If
                Next
            Next
            '
            For i = 0 To rt_emails.Rows.Count - 1
                ' Email addresses are merged exactly as the phones are, matched on codcli and
                ' joined into the emails column with CRLF between entries.
                Dim r_email As DataRow = rt_emails.Rows(i)
                For j = 0 To rt.Rows.Count - 1
                    If r_email.Item("codcli") = rt.Rows(j).Item("codcli") Then
                        If rt.Rows(j).Item("emails") = "" Then
                            rt.Rows(j).Item("emails") = Trim(r_email.Item("internet_descricao") & " " & Trim(r_email.Item("internet")) & " " & Trim(r_email.Item("obs")))
                        Else
                            rt.Rows(j).Item("emails") = rt.Rows(j).Item("emails") & vbCrLf & Trim(r_email.Item("internet_descricao") & " " & Trim(r_email.Item("internet")) & " " & Trim(r_email.Item("obs")))
                        End If
                    End If
                Next
            Next
            '
            rt.AcceptChanges()
            '
        Catch ex As Exception : rt.Columns.Clear()
        End Try
        ' Just before this, AcceptChanges marks the merged telefones and emails edits as
        ' unchanged. Only the two placeholder columns were written, so the table comes back as
        ' freshly loaded data.
        Return rt
        '
    End Function
    ''' <summary>
    ''' Deletes one prospect row by codigo inside a transaction. A codigo that matches no row still
    ''' commits and reports vf True.
    ''' </summary>
    Function frmProspect_ExcluirMovimento(wc_registro As String, wn_codigomovimento As Integer) As DataTable
        Dim cn As New SqlConnection() : cn.ConnectionString = string_conexao(wc_registro)
        Dim rt As New dsRetornoWeb.retornoDataTable() : rt.Rows.Add() : rt.Rows(0).Item("mensagem") = "" : rt.Rows(0).Item("vf") = False
        '
        'cmd_excluir
        Dim cmd_excluir As New SqlCommand() : cmd_excluir.Connection = cn
        cmd_excluir.CommandText = "delete from prospect where codigo=@pcodigo"
        cmd_excluir.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_excluir.Parameters("pcodigo").Value = wn_codigomovimento
        '
        Dim txAplicacao As SqlTransaction
        ' As in the other write functions, the command is bound to the transaction before it runs,
        ' and a connection failure returns immediately with the fixed message.
        Try : Call abrir_cnSQL(cn) : txAplicacao = cn.BeginTransaction() : cmd_excluir.Transaction = txAplicacao
        Catch ex As Exception : Call fechar_cn(cn) : rt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados." : rt.Rows(0).Item("vf") = False : Return rt : End Try
        Try
            cmd_excluir.ExecuteNonQuery()
            '
            txAplicacao.Commit() : Call fechar_cn(cn) : rt.Rows(0).Item("mensagem") = "" : rt.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' On a failed delete the transaction is rolled back and mensagem_erro_comum builds the
            ' message. If the rollback also fails, the generic communication message is used.
            Try : txAplicacao.Rollback() : Call fechar_cn(cn) : rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True) : rt.Rows(0).Item("vf") = False
            Catch ex1 As Exception : rt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente." : rt.Rows(0).Item("vf") = False
            End Try
        End Try
        '
        Return rt
        '
    End Function
End Module
