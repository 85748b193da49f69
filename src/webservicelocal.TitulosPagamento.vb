' Records payments, edits and cancellations of payable titles (cp_titulo) and reads the related
' note and group data. The batch payment function is the main path: for each row of the incoming
' table it marks the title paid, appends a debit entry to the account statement (cp_extrato) with
' a running balance, and, when the row is flagged "S", copies the title's note into a new note and
' opens a new title due one month later. The write functions all follow the same pattern: prepare
' parameterized commands, open the connection, begin a transaction, execute, then commit or roll
' back. They report the outcome through a one-row table whose mensagem and vf columns tell the
' caller whether it worked. The two read functions fill a plain table and return it with no
' columns if the query fails.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Pays every row of tbBaixa inside one transaction, so a failure on any row undoes all earlier
    ''' rows. Each row must carry codigo, cod_cc, cod_formapagto, dtpagamento, vldesconto, vljuros,
    ''' vlpago, documento, descricao and cod_usuario, and also automatico. When automatico is "S"
    ''' the row also needs cod_nota, dtvencimento, titulo, cod_local and vloriginal. If tbBaixa is
    ''' empty, the loop does nothing, the empty transaction commits, and the result has vf True and
    ''' codigo 0.
    ''' </summary>
    Function frmTitulo_Pagar_Multiplo_Confirma(ByVal wc_registro As String, ByVal tbBaixa As DataTable) As DataTable
        Dim i As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' The result starts as failure (vf False, empty mensagem) and is only set to True after a
        ' commit.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False
        Dim tbNota As New DataTable("nota")
        Dim da As SqlDataAdapter
        Dim dataA As Date
        ' Stays 0 unless an automatic note is created, and keeps the code of the last note
        ' generated in the batch.
        Dim codigo_gerado As Integer
        '
        Dim cm_insere_prj As New SqlCommand
        ' Inserts the follow-up title created for rows with automatico "S"; it is linked to the
        ' new note through pcod_nota.
        cm_insere_prj.Connection = cn
        cm_insere_prj.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,dtvencimento,vloriginal,vldesconto,documento) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pdtvencimento,@pvloriginal,@pvldesconto,@pdocumento)"
        cm_insere_prj.Parameters.Add("pcod_nota", SqlDbType.Int)
        cm_insere_prj.Parameters.Add("pnparcela", SqlDbType.Int)
        cm_insere_prj.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cm_insere_prj.Parameters.Add("pcod_local", SqlDbType.Int)
        cm_insere_prj.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_insere_prj.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cm_insere_prj.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cm_insere_prj.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm_insere_prj.Parameters.Add("pdocumento", SqlDbType.VarChar)
        '
        Dim cm_atualiza_titulo As New SqlCommand
        ' Marks one title as paid, taking the payment fields from the batch row and matching on
        ' codigo.
        cm_atualiza_titulo.Connection = cn
        cm_atualiza_titulo.CommandText = "update cp_titulo set cod_cc=@pcod_cc,cod_formapagto=@pcod_formapagto,dtpagamento=@pdtpagamento,vldesconto=@pvldesconto,vljuros=@pvljuros,vlpago=@pvlpago,documento=@pdocumento,cod_status=@pcod_status,dtbaixa=@pdtbaixa where codigo=@pcodigo"
        cm_atualiza_titulo.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm_atualiza_titulo.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cm_atualiza_titulo.Parameters.Add("pdtpagamento", SqlDbType.SmallDateTime)
        cm_atualiza_titulo.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm_atualiza_titulo.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cm_atualiza_titulo.Parameters.Add("pvlpago", SqlDbType.Decimal)
        cm_atualiza_titulo.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cm_atualiza_titulo.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_atualiza_titulo.Parameters.Add("pdtbaixa", SqlDbType.SmallDateTime)
        cm_atualiza_titulo.Parameters.Add("pcodigo", SqlDbType.Int)
        '
        Dim cm_verifica_titulo_automatico As New SqlCommand
        ' Reads the source note of the title being paid so its fields can be copied into a new
        ' note.
        cm_verifica_titulo_automatico.Connection = cn
        cm_verifica_titulo_automatico.CommandText = "select * from cp_nota where codigo=@pcodigo"
        cm_verifica_titulo_automatico.Parameters.Add("pcodigo", SqlDbType.Int)
        '
        Dim cm_nova_titulo_nota As New SqlCommand
        cm_nova_titulo_nota.Connection = cn
        ' The second statement returns the identity of the inserted note, which ExecuteScalar
        ' picks up as the new note code.
        cm_nova_titulo_nota.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_usuario,automatico,obs) values (@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_usuario,@pautomatico,@pobs); select cast(scope_identity() as int)"
        cm_nova_titulo_nota.Parameters.Add("pnota", SqlDbType.VarChar)
        cm_nova_titulo_nota.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cm_nova_titulo_nota.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm_nova_titulo_nota.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm_nova_titulo_nota.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cm_nova_titulo_nota.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cm_nova_titulo_nota.Parameters.Add("pdtlanca", SqlDbType.SmallDateTime)
        cm_nova_titulo_nota.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cm_nova_titulo_nota.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm_nova_titulo_nota.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm_nova_titulo_nota.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_nova_titulo_nota.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cm_nova_titulo_nota.Parameters.Add("pobs", SqlDbType.VarChar)
        '
        Dim vsaldo As Decimal = 0
        Dim dr As SqlDataReader
        Dim cm_retorna_saldo As New SqlCommand
        cm_retorna_saldo.Connection = cn
        ' Reads the balance from the statement row with the highest codigo for the account, which
        ' the loop treats as the current balance.
        cm_retorna_saldo.CommandText = "select top 1 saldo from cp_extrato where cod_cc=@pcod_cc order by codigo desc"
        cm_retorna_saldo.Parameters.Add("pcod_cc", SqlDbType.Int)
        '
        Dim cm_insere_extrato As New SqlCommand
        cm_insere_extrato.Connection = cn
        ' Appends one statement entry; payments fill valord and leave valorc at zero.
        cm_insere_extrato.CommandText = "insert into cp_extrato (descricao,data,hora,cod_cc,cod_titulo,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_cc,@pcod_titulo,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cm_insere_extrato.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm_insere_extrato.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm_insere_extrato.Parameters.Add("phora", SqlDbType.VarChar)
        cm_insere_extrato.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm_insere_extrato.Parameters.Add("pcod_titulo", SqlDbType.Int)
        cm_insere_extrato.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm_insere_extrato.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cm_insere_extrato.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cm_insere_extrato.Parameters.Add("pvalord", SqlDbType.Decimal)
        cm_insere_extrato.Parameters.Add("psaldo", SqlDbType.Decimal)
        '
        Dim t As SqlTransaction
        ' Each command has to be bound to the transaction, because SqlClient refuses to run a
        ' command without it while the connection has a local transaction pending.
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cm_insere_prj.Transaction = t
            cm_atualiza_titulo.Transaction = t
            cm_verifica_titulo_automatico.Transaction = t
            cm_nova_titulo_nota.Transaction = t
            cm_retorna_saldo.Transaction = t
            cm_insere_extrato.Transaction = t
        Catch ex As Exception
            ' A failure while opening or starting the transaction returns right away; no row has
            ' been touched yet.
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            'insere titulos
            For i = 0 To tbBaixa.Rows.Count - 1
                ' Within this block, .Item refers to the batch row, except inside the nested With
                ' on tbNota further down.
                With tbBaixa.Rows(i)
                    'Ajusta OC do titulo do projeto
                    cm_atualiza_titulo.Parameters("pcod_cc").Value = .Item("cod_cc")
                    cm_atualiza_titulo.Parameters("pcod_formapagto").Value = .Item("cod_formapagto")
                    cm_atualiza_titulo.Parameters("pdtpagamento").Value = data12(.Item("dtpagamento"))
                    cm_atualiza_titulo.Parameters("pvldesconto").Value = .Item("vldesconto")
                    cm_atualiza_titulo.Parameters("pvljuros").Value = .Item("vljuros")
                    cm_atualiza_titulo.Parameters("pvlpago").Value = .Item("vlpago")
                    cm_atualiza_titulo.Parameters("pdocumento").Value = .Item("documento")
                    ' Paid titles get status 2; new titles are inserted with 1 and cancelled ones
                    ' are set to 3 elsewhere in this module.
                    cm_atualiza_titulo.Parameters("pcod_status").Value = 2
                    ' dtpagamento comes from the batch row, while dtbaixa is always today.
                    cm_atualiza_titulo.Parameters("pdtbaixa").Value = data12(Today)
                    cm_atualiza_titulo.Parameters("pcodigo").Value = .Item("codigo")
                    cm_atualiza_titulo.ExecuteNonQuery()
                    ' Reset so that an account with no statement rows yet starts from zero rather
                    ' than from the previous row's balance.
                    vsaldo = 0
                    'verifica ultimo saldo do caixa
                    cm_retorna_saldo.Parameters("pcod_cc").Value = .Item("cod_cc")
                    ' Reads run inside the same transaction, so they see statement rows inserted
                    ' earlier in this batch; two payments on the same account therefore chain
                    ' their balances, as long as codigo grows with each insert.
                    dr = cm_retorna_saldo.ExecuteReader
                    If dr.Read Then
                        vsaldo = dr.GetDecimal(0)
                    End If
                    ' The reader must be closed before the next command runs on this connection,
                    ' or that command fails because a reader is still open.
                    dr.Close()
                    ' Worked example: a last balance of 500 with vlpago 120 gives a new balance of
                    ' 380, stored with valord 120. With no earlier entry, the new balance is -120.
                    vsaldo -= .Item("vlpago")
                    cm_insere_extrato.Parameters("pdescricao").Value = .Item("descricao")
                    cm_insere_extrato.Parameters("pdata").Value = data12(Today)
                    ' The entry's time is built from the current hour and minute joined by a
                    ' colon, separately from the date field.
                    cm_insere_extrato.Parameters("phora").Value = Rotinas.strzeron(Hour(Now), 2) & ":" & Rotinas.strzeron(Minute(Now), 2)
                    cm_insere_extrato.Parameters("pcod_cc").Value = .Item("cod_cc")
                    cm_insere_extrato.Parameters("pcod_titulo").Value = .Item("codigo")
                    cm_insere_extrato.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                    ' Payments are always written as debit entries ("D").
                    cm_insere_extrato.Parameters("ptipodc").Value = "D"
                    cm_insere_extrato.Parameters("pvalorc").Value = 0
                    cm_insere_extrato.Parameters("pvalord").Value = .Item("vlpago")
                    cm_insere_extrato.Parameters("psaldo").Value = vsaldo
                    cm_insere_extrato.ExecuteNonQuery()
                    'gera titulo conta a pagar se caso o titulo baixado tem outro titulo a pagar associado
                    If .Item("automatico") = "S" Then
                        ' Fill adds rows to the table rather than replacing them, so without this
                        ' clear Rows(0) would still be the note fetched for an earlier row.
                        tbNota.Rows.Clear()
                        cm_verifica_titulo_automatico.Parameters("pcodigo").Value = .Item("cod_nota")
                        da = New SqlDataAdapter(cm_verifica_titulo_automatico)
                        da.Fill(tbNota)
                        ' If no note matches cod_nota, Rows(0) throws and the whole batch rolls
                        ' back. The copied note gets today as both its issue and entry dates,
                        ' keeps the source note's values, and its new code comes back from
                        ' ExecuteScalar.
                        With tbNota.Rows(0)
                            'insercao nota fiscal
                            cm_nova_titulo_nota.Parameters("pnota").Value = .Item("nota")
                            cm_nova_titulo_nota.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
                            cm_nova_titulo_nota.Parameters("pcod_fornecedor").Value = .Item("cod_fornecedor")
                            cm_nova_titulo_nota.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                            cm_nova_titulo_nota.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                            cm_nova_titulo_nota.Parameters("pdtemissao").Value = data12(Today)
                            cm_nova_titulo_nota.Parameters("pdtlanca").Value = data12(Today)
                            cm_nova_titulo_nota.Parameters("pvlbruto").Value = .Item("vlbruto")
                            cm_nova_titulo_nota.Parameters("pvldesconto").Value = .Item("vldesconto")
                            cm_nova_titulo_nota.Parameters("pvlliquido").Value = .Item("vlliquido")
                            cm_nova_titulo_nota.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                            cm_nova_titulo_nota.Parameters("pautomatico").Value = .Item("automatico")
                            cm_nova_titulo_nota.Parameters("pobs").Value = .Item("obs")
                            'obtem cod nota fiscal
                            codigo_gerado = cm_nova_titulo_nota.ExecuteScalar
                        End With
                        'monta titulo conta a pagar
                        dataA = .Item("dtvencimento")
                        ' AddMonths clamps to the end of shorter months, so a due date of 31
                        ' January gives the last day of February.
                        dataA = dataA.AddMonths(1)
                        ' The new title uses the note just created and gets installment 1, status
                        ' 1 and an empty documento.
                        cm_insere_prj.Parameters("pcod_nota").Value = codigo_gerado
                        cm_insere_prj.Parameters("pnparcela").Value = 1
                        ' Past the nested With, .Item again reads the batch row, so titulo,
                        ' cod_local, vloriginal and vldesconto come from the paid title's row, not
                        ' from the note.
                        cm_insere_prj.Parameters("ptitulo").Value = .Item("titulo")
                        cm_insere_prj.Parameters("pcod_local").Value = .Item("cod_local")
                        cm_insere_prj.Parameters("pcod_status").Value = 1
                        cm_insere_prj.Parameters("pdtvencimento").Value = data12(dataA)
                        cm_insere_prj.Parameters("pvloriginal").Value = .Item("vloriginal")
                        cm_insere_prj.Parameters("pvldesconto").Value = .Item("vldesconto")
                        cm_insere_prj.Parameters("pdocumento").Value = ""
                        cm_insere_prj.ExecuteNonQuery()
                    End If
                End With
            Next
            '
            t.Commit()
            ' The connection is closed only after a successful commit; the error paths below close
            ' it themselves.
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
            ' codigo holds the last note generated, or 0 when no row in the batch was automatic.
            retorno.Rows(0)("codigo") = codigo_gerado
        Catch ex As Exception
            ' The rollback is wrapped in its own Try because it can fail too, for example when the
            ' connection has dropped. That case falls through to the generic message below.
            Try
                t.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
                retorno.Rows(0)("codigo") = 0
            Catch exx As Exception
                fechar_cn(cn)
                ' Used only when the rollback itself failed, so the exception text from the
                ' original error is not passed on.
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
                retorno.Rows(0)("codigo") = 0
            End Try
        End Try
        Return retorno
    End Function


    ''' <summary>
    ''' Overwrites the editable fields of one title, matched by wn_codigotitulo, in a
    ''' single-statement transaction. Payment fields and status are left unchanged.
    ''' </summary>
    Function frmCP_TituloEditar(ByVal wc_registro As String, ByVal wn_codigotitulo As Integer, ByVal wn_nparcela As Integer, ByVal wc_titulo As String, ByVal wd_dtvencimento As Date, ByVal wn_vloriginal As Decimal, ByVal wn_vldesconto As Decimal, ByVal wn_codlocal As Integer, ByVal wc_documento As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False
        Dim cm_insere_prj As New SqlCommand
        cm_insere_prj.Connection = cn
        cm_insere_prj.CommandText = "update cp_titulo set nparcela=@pnparcela,titulo=@ptitulo,cod_local=@pcod_local,dtvencimento=@pdtvencimento,vloriginal=@pvloriginal,vldesconto=@pvldesconto,documento=@pdocumento where codigo=@pcodigo"
        cm_insere_prj.Parameters.Add("pnparcela", SqlDbType.Int)
        cm_insere_prj.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cm_insere_prj.Parameters.Add("pcod_local", SqlDbType.Int)
        cm_insere_prj.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cm_insere_prj.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cm_insere_prj.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm_insere_prj.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cm_insere_prj.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Values are set before the connection opens; only the transaction binding has to wait
        ' until the connection is open.
        cm_insere_prj.Parameters("pnparcela").Value = wn_nparcela
        cm_insere_prj.Parameters("ptitulo").Value = wc_titulo
        cm_insere_prj.Parameters("pcod_local").Value = wn_codlocal
        cm_insere_prj.Parameters("pdtvencimento").Value = data12(wd_dtvencimento)
        cm_insere_prj.Parameters("pvloriginal").Value = wn_vloriginal
        cm_insere_prj.Parameters("pvldesconto").Value = wn_vldesconto
        cm_insere_prj.Parameters("pdocumento").Value = wc_documento
        cm_insere_prj.Parameters("pcodigo").Value = wn_codigotitulo
        Dim t As SqlTransaction
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cm_insere_prj.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            cm_insere_prj.ExecuteNonQuery()
            t.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            ' vf True means the update ran and committed; the number of affected rows is not
            ' checked, so an unknown codigo also reports success.
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno
    End Function

    ''' <summary>
    ''' Cancels one title by its codigo and sets both its payment and write-off dates to today.
    ''' </summary>
    Function frmTitulo_Pagar_Cancelar(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False
        Dim cm_insere_titulo As New SqlCommand
        cm_insere_titulo.Connection = cn
        ' Status 3 marks cancellation. No statement entry is written, unlike the payment path.
        cm_insere_titulo.CommandText = "update cp_titulo set cod_status=3,dtpagamento=@pdtpagamento,dtbaixa=@pdtbaixa where codigo=@pcodigo"
        cm_insere_titulo.Parameters.Add("pdtpagamento", SqlDbType.SmallDateTime)
        cm_insere_titulo.Parameters.Add("pdtbaixa", SqlDbType.SmallDateTime)
        cm_insere_titulo.Parameters.Add("pcodigo", SqlDbType.Int)

        cm_insere_titulo.Parameters("pdtpagamento").Value = data12(Today)
        cm_insere_titulo.Parameters("pdtbaixa").Value = data12(Today)
        cm_insere_titulo.Parameters("pcodigo").Value = wn_codigo
        Dim t As SqlTransaction
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cm_insere_titulo.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            cm_insere_titulo.ExecuteNonQuery()
            t.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch exx As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno
    End Function

    ''' <summary>
    ''' Returns the note with the given code, plus the supplier's fantasia name as
    ''' fornecedor_descricao.
    ''' </summary>
    Function dsPagar_editar_cnota_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        ' Because of the inner join, a note whose cod_fornecedor has no matching supplier returns
        ' no rows.
        cm.CommandText = "select cp_nota.*,fornecedor.fantasia as fornecedor_descricao from cp_nota inner join fornecedor on cp_nota.cod_fornecedor=fornecedor.codigo where cp_nota.codigo=@pcodigo"
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigo
        Try
            ' The connection is never opened explicitly; the adapter opens it for the fill and
            ' closes it again.
            da = New SqlDataAdapter(cm)
            da.Fill(retorno)
        Catch ex As Exception
            ' On any error the columns are cleared, so callers get a table with no schema instead
            ' of an exception.
            retorno.Columns.Clear()
        End Try
        Return retorno
    End Function

    ''' <summary>
    ''' Lists every subgroup with its group, ordered by group description and then subgroup
    ''' description.
    ''' </summary>
    Public Function dsPagar_selecionagrupo(ByVal wc_registro As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New DataTable("retorno")
        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        ' descricao_completa joins both descriptions with " - ", so group "A" and subgroup "B"
        ' give "A - B". The separate columns are kept for callers that need each part.
        cm.CommandText = "select cp_subgrupo.codigo,cp_subgrupo.cod_grupo,cp_grupo.descricao + ' - ' +  cp_subgrupo.descricao as descricao_completa,cp_grupo.descricao as descricao_grupo,cp_subgrupo.descricao as descricao_subgrupo from cp_subgrupo inner join cp_grupo on cp_subgrupo.cod_grupo=cp_grupo.codigo order by cp_grupo.descricao,cp_subgrupo.descricao"
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try
        Return retorno
    End Function

End Module
