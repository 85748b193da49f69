' Saves a payable note (a cp_nota header) together with its instalments in cp_titulo, in one
' database transaction. It reports the outcome in a one-row result table. A note code of zero
' means a new note: the header is inserted, and its instalments are stored either as open or, when
' the settle flag is set, as paid. Each paid instalment also gets a debit row in cp_extrato with
' the account's new running balance. A non-zero code means an edit: the header is updated, and
' instalments are inserted, updated and deleted as the change flags and the three instalment
' tables say. Every command is prepared first, then all are bound to the same transaction, which
' commits only after every step has succeeded.
Imports SyteLio.dsRetornoWeb

Partial Module webservicelocal

    ''' <summary>
    ''' Only row 0 of tbCabecalho is read. The instalment tables must have the columns the loops
    ''' read, and tbTituloAlterar and tbTituloExcluir also need "codigo". On an edit, wl_baixar is
    ''' not consulted and the two change flags decide what is written. On a new note, both change
    ''' flags are ignored.
    ''' </summary>
    Public Function frmNotasLancar_Salvar(ByVal wc_registro As String, ByVal wn_codigonota As Integer, ByVal wl_alteroucabecalho As Boolean, ByVal wl_alteroutitulo As Boolean, ByVal tbCabecalho As DataTable, ByVal tbTituloIncluir As DataTable, ByVal tbTituloAlterar As DataTable, ByVal tbTituloExcluir As DataTable, ByVal wl_baixar As Boolean) As DataTable

        Dim cn As New SqlClient.SqlConnection
        Dim x As Integer
        ' The connection string is chosen by wc_registro, and the same value is passed on to the
        ' error-message builder in the final Catch.
        cn.ConnectionString = string_conexao(wc_registro)
        ' The result holds a single row with mensagem, vf and codigo. It starts out as empty text,
        ' False and 0, and every exit path overwrites all three.
        Dim tabelaR As New retornoDataTable
        tabelaR.Rows.Add()
        tabelaR.Rows(0)("mensagem") = ""
        tabelaR.Rows(0)("vf") = False
        tabelaR.Rows(0)("codigo") = 0
        ' The mode comes from the note code alone. Zero gives "I" (insert) and any other value
        ' gives "A" (edit), so a caller that edits a note must pass its existing code.
        Dim tp As String = IIf(wn_codigonota = 0, "I", "A")

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' The batch ends by selecting scope_identity(), so ExecuteScalar returns the identity code
        ' of the cp_nota row just inserted. dtlanca is filled only here, with today's date.
        cm.CommandText = "insert into cp_nota (nota,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,dtemissao,dtlanca,vlbruto,vldesconto,vlliquido,cod_usuario,automatico,obs) values (@pnota,@pcod_ccusto,@pcod_fornecedor,@pcod_grupo,@pcod_subgrupo,@pdtemissao,@pdtlanca,@pvlbruto,@pvldesconto,@pvlliquido,@pcod_usuario,@pautomatico,@pobs); select cast(scope_identity() as int)"
        cm.Parameters.Add("pnota", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cm.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cm.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pdtlanca", SqlDbType.SmallDateTime)
        cm.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cm.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cm.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        ' The edit leaves dtlanca out, so the original posting date of the note survives any
        ' number of later edits.
        cm2.CommandText = "update cp_nota set nota=@pnota,cod_ccusto=@pcod_ccusto,cod_fornecedor=@pcod_fornecedor,cod_grupo=@pcod_grupo,cod_subgrupo=@pcod_subgrupo,dtemissao=@pdtemissao,vlbruto=@pvlbruto,vldesconto=@pvldesconto,vlliquido=@pvlliquido,cod_usuario=@pcod_usuario,automatico=@pautomatico,obs=@pobs where codigo=@pcodigo"
        cm2.Parameters.Add("pnota", SqlDbType.VarChar)
        cm2.Parameters.Add("pcod_ccusto", SqlDbType.Int)
        cm2.Parameters.Add("pcod_fornecedor", SqlDbType.Int)
        cm2.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cm2.Parameters.Add("pcod_subgrupo", SqlDbType.Int)
        cm2.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cm2.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cm2.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm2.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm2.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm2.Parameters.Add("pautomatico", SqlDbType.VarChar)
        cm2.Parameters.Add("pobs", SqlDbType.VarChar)
        cm2.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm3 As New SqlClient.SqlCommand
        cm3.Connection = cn
        ' Stores an open instalment. No identity is selected, because nothing else needs to refer
        ' to this row.
        cm3.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,dtvencimento,vloriginal,vldesconto,documento,cod_cc,cod_formapagto) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pdtvencimento,@pvloriginal,@pvldesconto,@pdocumento,@pcod_cc,@pcod_formapagto)"
        cm3.Parameters.Add("pcod_nota", SqlDbType.Int)
        cm3.Parameters.Add("pnparcela", SqlDbType.Int)
        cm3.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cm3.Parameters.Add("pcod_local", SqlDbType.Int)
        cm3.Parameters.Add("pcod_status", SqlDbType.Int)
        cm3.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cm3.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cm3.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm3.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cm3.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm3.Parameters.Add("pcod_formapagto", SqlDbType.Int)

        Dim cm3_2 As New SqlClient.SqlCommand
        cm3_2.Connection = cn
        ' Stores an already-paid instalment with its payment fields filled. It returns the new
        ' instalment code, which the statement row then points to through cod_titulo.
        cm3_2.CommandText = "insert into cp_titulo (cod_nota,nparcela,titulo,cod_local,cod_status,dtvencimento,vloriginal,vldesconto,documento,cod_cc,cod_formapagto,dtpagamento,vlpago,dtbaixa,vljuros) values (@pcod_nota,@pnparcela,@ptitulo,@pcod_local,@pcod_status,@pdtvencimento,@pvloriginal,@pvldesconto,@pdocumento,@pcod_cc,@pcod_formapagto,@pdtpagamento,@pvlpago,@pdtbaixa,@pvljuros); select cast(scope_identity() as int)"
        cm3_2.Parameters.Add("pcod_nota", SqlDbType.Int)
        cm3_2.Parameters.Add("pnparcela", SqlDbType.Int)
        cm3_2.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cm3_2.Parameters.Add("pcod_local", SqlDbType.Int)
        cm3_2.Parameters.Add("pcod_status", SqlDbType.Int)
        cm3_2.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cm3_2.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cm3_2.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm3_2.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cm3_2.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm3_2.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cm3_2.Parameters.Add("pdtpagamento", SqlDbType.SmallDateTime)
        cm3_2.Parameters.Add("pvlpago", SqlDbType.Decimal)
        cm3_2.Parameters.Add("pdtbaixa", SqlDbType.SmallDateTime)
        cm3_2.Parameters.Add("pvljuros", SqlDbType.Decimal)

        Dim cm4_2 As New SqlClient.SqlCommand
        cm4_2.Connection = cn
        ' Only the listed columns change. Status, account, payment method and any payment data of
        ' an existing instalment stay as they were.
        cm4_2.CommandText = "update cp_titulo set nparcela=@pnparcela,titulo=@ptitulo,cod_local=@pcod_local,dtvencimento=@pdtvencimento,vloriginal=@pvloriginal,vldesconto=@pvldesconto,documento=@pdocumento where codigo=@pcodigo"
        cm4_2.Parameters.Add("pnparcela", SqlDbType.Int)
        cm4_2.Parameters.Add("ptitulo", SqlDbType.VarChar)
        cm4_2.Parameters.Add("pcod_local", SqlDbType.Int)
        cm4_2.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cm4_2.Parameters.Add("pvloriginal", SqlDbType.Decimal)
        cm4_2.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm4_2.Parameters.Add("pdocumento", SqlDbType.VarChar)
        cm4_2.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm4_3 As New SqlClient.SqlCommand
        cm4_3.Connection = cn
        ' Deletes the instalment by its code alone. No cp_extrato row is touched here.
        cm4_3.CommandText = "delete from cp_titulo where codigo=@pcodigo"
        cm4_3.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Account balance of each paid instalment. It starts from its account's last statement row
        ' and drops by the instalment's debit.
        Dim wn_saldo As Decimal = 0

        Dim cm23_3 As New SqlClient.SqlCommand
        cm23_3.Connection = cn
        ' The row with the highest codigo for the account is taken as its latest statement entry,
        ' and its saldo is the current running balance.
        cm23_3.CommandText = "select top 1 saldo from cp_extrato where cod_cc=@pcod_cc order by codigo desc"
        cm23_3.Parameters.Add("pcod_cc", SqlDbType.Int)
        Dim rds As SqlClient.SqlDataReader

        Dim cm5 As New SqlClient.SqlCommand
        cm5.Connection = cn
        ' A statement row splits the amount into valorc and valord. The debit rows written below
        ' put 0 in valorc and the instalment amount in valord, with tipodc "D".
        cm5.CommandText = "insert into cp_extrato (descricao,data,hora,cod_cc,cod_titulo,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_cc,@pcod_titulo,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cm5.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm5.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cm5.Parameters.Add("phora", SqlDbType.VarChar)
        cm5.Parameters.Add("pcod_cc", SqlDbType.Int)
        cm5.Parameters.Add("pcod_titulo", SqlDbType.Int)
        cm5.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm5.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cm5.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cm5.Parameters.Add("pvalord", SqlDbType.Decimal)
        cm5.Parameters.Add("psaldo", SqlDbType.Decimal)
        Dim cm8 As New SqlClient.SqlCommand
        cm8.Connection = cn
        ' The descriptions of the group and subgroup make up the history text of each statement
        ' row.
        cm8.CommandText = "select descricao from cp_grupo where codigo=@pcodigo"
        cm8.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim cm9 As New SqlClient.SqlCommand
        cm9.Connection = cn
        cm9.CommandText = "select descricao from cp_subgrupo where codigo=@pcodigo"
        cm9.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim wc_grupo As String = ""
        Dim wc_subgrupo As String = ""
        Dim wc_historico As String = ""
        Dim wn_codigotituloa As Integer = 0

        Dim tr As SqlClient.SqlTransaction
        Try
            Rotinas.abrir_cnSQL(cn)
            ' The commands must be bound to the open transaction, because SqlClient refuses to run
            ' a command on a connection with a pending transaction unless its Transaction is set.
            tr = cn.BeginTransaction
            cm.Transaction = tr
            cm2.Transaction = tr
            cm3.Transaction = tr
            cm3_2.Transaction = tr
            cm4_2.Transaction = tr
            cm4_3.Transaction = tr

            cm23_3.Transaction = tr
            cm5.Transaction = tr
            cm8.Transaction = tr
            cm9.Transaction = tr

        Catch ex As Exception
            ' A failure while opening the connection or starting the transaction returns here,
            ' with vf False and nothing written.
            Rotinas.fechar_cn(cn)
            tabelaR.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tabelaR.Rows(0)("vf") = False
            tabelaR.Rows(0)("codigo") = 0
            Return tabelaR
        End Try

        Try
            ' The history text is read before any insert, so it is ready for each debit row in
            ' the loop.
            If tp = "I" And wl_baixar = True Then
                ' The group and subgroup codes are taken from the header row, the same values the
                ' note insert uses below.
                cm8.Parameters("pcodigo").Value = tbCabecalho.Rows(0)("cod_grupo")
                wc_grupo = cm8.ExecuteScalar
                cm9.Parameters("pcodigo").Value = tbCabecalho.Rows(0)("cod_subgrupo")
                wc_subgrupo = cm9.ExecuteScalar

                ' Both descriptions are trimmed and joined with a slash. For example, " Material "
                ' and "Office" give "Material/Office".
                wc_historico = Trim(wc_grupo) & "/" & Trim(wc_subgrupo)

            End If

            If tp = "I" Then
                With tbCabecalho.Rows(0)
                    cm.Parameters("pnota").Value = .Item("nota")
                    cm.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
                    cm.Parameters("pcod_fornecedor").Value = .Item("cod_fornecedor")
                    cm.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                    cm.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                    cm.Parameters("pdtemissao").Value = Rotinas.data12(.Item("dtemissao"))
                    cm.Parameters("pdtlanca").Value = Rotinas.data12(Today)
                    cm.Parameters("pvlbruto").Value = .Item("vlbruto")
                    cm.Parameters("pvldesconto").Value = .Item("vldesconto")
                    cm.Parameters("pvlliquido").Value = .Item("vlliquido")
                    cm.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                    cm.Parameters("pautomatico").Value = .Item("automatico")
                    cm.Parameters("pobs").Value = .Item("obs")
                    ' The new identity replaces the zero code. From here it is the cod_nota of
                    ' every instalment, and it is also the code returned to the caller.
                    wn_codigonota = cm.ExecuteScalar

                End With

                ' Without settlement, every instalment is stored with status 1 and no statement
                ' row is written.
                If wl_baixar = False Then
                    For x = 0 To tbTituloIncluir.Rows.Count - 1
                        With tbTituloIncluir.Rows(x)
                            cm3.Parameters("pcod_nota").Value = wn_codigonota
                            cm3.Parameters("pnparcela").Value = .Item("nparcela")
                            cm3.Parameters("ptitulo").Value = .Item("titulo")
                            cm3.Parameters("pcod_local").Value = .Item("cod_local")
                            cm3.Parameters("pcod_status").Value = 1
                            cm3.Parameters("pdtvencimento").Value = Rotinas.data12(.Item("dtvencimento"))
                            cm3.Parameters("pvloriginal").Value = .Item("vloriginal")
                            cm3.Parameters("pvldesconto").Value = .Item("vldesconto")
                            cm3.Parameters("pdocumento").Value = .Item("documento")
                            cm3.Parameters("pcod_cc").Value = .Item("cod_cc")
                            cm3.Parameters("pcod_formapagto").Value = .Item("cod_formapagto")
                            cm3.ExecuteNonQuery()
                        End With
                    Next
                Else
                    ' With settlement, each instalment is stored with status 2. It is paid at
                    ' exactly vloriginal with zero interest and dated as settled today, while
                    ' dtpagamento comes from the row. Its account is then debited by vloriginal.
                    For x = 0 To tbTituloIncluir.Rows.Count - 1
                        With tbTituloIncluir.Rows(x)
                            cm3_2.Parameters("pcod_nota").Value = wn_codigonota
                            cm3_2.Parameters("pnparcela").Value = .Item("nparcela")
                            cm3_2.Parameters("ptitulo").Value = .Item("titulo")
                            cm3_2.Parameters("pcod_local").Value = .Item("cod_local")
                            cm3_2.Parameters("pcod_status").Value = 2
                            cm3_2.Parameters("pdtvencimento").Value = Rotinas.data12(.Item("dtvencimento"))
                            cm3_2.Parameters("pvloriginal").Value = .Item("vloriginal")
                            cm3_2.Parameters("pvldesconto").Value = .Item("vldesconto")
                            cm3_2.Parameters("pdocumento").Value = .Item("documento")
                            cm3_2.Parameters("pcod_cc").Value = .Item("cod_cc")
                            cm3_2.Parameters("pcod_formapagto").Value = .Item("cod_formapagto")
                            cm3_2.Parameters("pdtpagamento").Value = Rotinas.data12(.Item("dtpagamento"))
                            cm3_2.Parameters("pvlpago").Value = .Item("vloriginal")
                            cm3_2.Parameters("pdtbaixa").Value = Rotinas.data12(Today)
                            cm3_2.Parameters("pvljuros").Value = 0
                            ' The insert returns the new instalment's code for the statement row.
                            wn_codigotituloa = cm3_2.ExecuteScalar

                            ' The balance is read for this row's account. Rows posted earlier in
                            ' this call are visible inside the transaction.
                            cm23_3.Parameters("pcod_cc").Value = .Item("cod_cc")
                            ' The reader must be closed before cm5 runs on the same connection,
                            ' because a second command cannot execute while a reader is still
                            ' open.
                            rds = cm23_3.ExecuteReader
                            ' The balance is reset for each row, so an account with no statement
                            ' rows starts from 0.
                            wn_saldo = 0
                            If rds.Read Then
                                wn_saldo = rds.GetDecimal(0)
                            End If
                            rds.Close()

                            ' For example, if the last saldo of account 3 is 500.00 and the first
                            ' instalment is 120.00, the row stores 380.00. A second instalment of
                            ' 80.00 on account 3 then reads 380.00 and stores 300.00. On an
                            ' account with no history, a 120.00 instalment stores -120.00.
                            wn_saldo = wn_saldo - .Item("vloriginal")

                            cm5.Parameters("pdescricao").Value = wc_historico
                            cm5.Parameters("pdata").Value = Rotinas.data12(Today)
                            ' The time is stored as text, with the hour and minute joined by a
                            ' colon.
                            cm5.Parameters("phora").Value = Rotinas.strzeron(Hour(Now), 2) & ":" & Rotinas.strzeron(Minute(Now), 2)
                            cm5.Parameters("pcod_cc").Value = .Item("cod_cc")
                            cm5.Parameters("pcod_titulo").Value = wn_codigotituloa
                            ' The user who saved the note is recorded on each statement row.
                            cm5.Parameters("pcod_usuario").Value = tbCabecalho.Rows(0).Item("cod_usuario")
                            cm5.Parameters("ptipodc").Value = "D"
                            cm5.Parameters("pvalorc").Value = 0
                            cm5.Parameters("pvalord").Value = .Item("vloriginal")
                            cm5.Parameters("psaldo").Value = wn_saldo
                            cm5.ExecuteNonQuery()

                        End With
                    Next
                End If

            Else
                'alterando registro
                If wl_alteroucabecalho = True Then
                    With tbCabecalho.Rows(0)
                        cm2.Parameters("pnota").Value = .Item("nota")
                        cm2.Parameters("pcod_ccusto").Value = .Item("cod_ccusto")
                        cm2.Parameters("pcod_fornecedor").Value = .Item("cod_fornecedor")
                        cm2.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                        cm2.Parameters("pcod_subgrupo").Value = .Item("cod_subgrupo")
                        cm2.Parameters("pdtemissao").Value = Rotinas.data12(.Item("dtemissao"))
                        cm2.Parameters("pvlbruto").Value = .Item("vlbruto")
                        cm2.Parameters("pvldesconto").Value = .Item("vldesconto")
                        cm2.Parameters("pvlliquido").Value = .Item("vlliquido")
                        cm2.Parameters("pcod_usuario").Value = .Item("cod_usuario")
                        cm2.Parameters("pobs").Value = .Item("obs")
                        cm2.Parameters("pautomatico").Value = .Item("automatico")
                        cm2.Parameters("pcodigo").Value = wn_codigonota
                        cm2.ExecuteNonQuery()
                    End With
                End If


                'inserindo, alterando ou excluindo parcelas
                If wl_alteroutitulo = True Then
                    'inserindo
                    For x = 0 To tbTituloIncluir.Rows.Count - 1
                        With tbTituloIncluir.Rows(x)
                            ' The code passed in by the caller links each new instalment to the
                            ' note being edited.
                            cm3.Parameters("pcod_nota").Value = wn_codigonota
                            cm3.Parameters("pnparcela").Value = .Item("nparcela")
                            cm3.Parameters("ptitulo").Value = .Item("titulo")
                            cm3.Parameters("pcod_local").Value = .Item("cod_local")
                            cm3.Parameters("pcod_cc").Value = .Item("cod_cc")
                            cm3.Parameters("pcod_formapagto").Value = .Item("cod_formapagto")
                            cm3.Parameters("pcod_status").Value = 1
                            cm3.Parameters("pdtvencimento").Value = Rotinas.data12(.Item("dtvencimento"))
                            cm3.Parameters("pvloriginal").Value = .Item("vloriginal")
                            cm3.Parameters("pvldesconto").Value = .Item("vldesconto")
                            cm3.Parameters("pdocumento").Value = .Item("documento")
                            cm3.ExecuteNonQuery()
                        End With
                    Next
                    'alterando
                    For x = 0 To tbTituloAlterar.Rows.Count - 1
                        With tbTituloAlterar.Rows(x)
                            cm4_2.Parameters("pnparcela").Value = .Item("nparcela")
                            cm4_2.Parameters("ptitulo").Value = .Item("titulo")
                            cm4_2.Parameters("pcod_local").Value = .Item("cod_local")
                            cm4_2.Parameters("pdtvencimento").Value = Rotinas.data12(.Item("dtvencimento"))
                            cm4_2.Parameters("pvloriginal").Value = .Item("vloriginal")
                            cm4_2.Parameters("pvldesconto").Value = .Item("vldesconto")
                            cm4_2.Parameters("pdocumento").Value = .Item("documento")
                            ' Each row to change is located by its own instalment code, not by the
                            ' note code.
                            cm4_2.Parameters("pcodigo").Value = .Item("codigo")
                            cm4_2.ExecuteNonQuery()
                        End With
                    Next
                    'excluindo
                    For x = 0 To tbTituloExcluir.Rows.Count - 1
                        With tbTituloExcluir.Rows(x)
                            ' Only the instalment code is read from each row to be deleted.
                            cm4_3.Parameters("pcodigo").Value = .Item("codigo")
                            cm4_3.ExecuteNonQuery()
                        End With
                    Next
                End If

            End If
            ' Nothing is kept until this commit. An exception at any earlier step, even after the
            ' note insert, sends control to the Catch below and rolls back every change.
            tr.Commit()

            Rotinas.fechar_cn(cn)
            tabelaR.Rows(0)("mensagem") = ""
            tabelaR.Rows(0)("vf") = True
            ' The result carries the new identity for a new note, or the code that was passed in
            ' for an edit.
            tabelaR.Rows(0)("codigo") = wn_codigonota
            Return tabelaR

        Catch ex As Exception
            ' The rollback is wrapped in its own Try. If the rollback itself fails, for example
            ' because the connection dropped, the caller still gets a result row with vf False.
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                ' The message is built from the registry value and the exception text by
                ' mensagem_erro_comum.
                tabelaR.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tabelaR.Rows(0)("vf") = False
                tabelaR.Rows(0)("codigo") = 0
            Catch exx As Exception
                Rotinas.fechar_cn(cn)
                ' This generic message is used when even the rollback failed, so the exception
                ' text is not shown.
                tabelaR.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tabelaR.Rows(0)("vf") = False
                tabelaR.Rows(0)("codigo") = 0
            End Try
            ' Both failure branches end here with vf False and codigo 0, so a caller can tell a
            ' failed save from a successful one.
            Return tabelaR
        End Try
    End Function

End Module
