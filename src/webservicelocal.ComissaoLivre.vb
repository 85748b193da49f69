' Records a free commission entry for one producer and reports the outcome as a single-row
' DataTable with a "mensagem" text and a "vf" success flag. The entry is a header row in
' com_cabec, one installment in com_parcelas and a 100% share row in com_rateio; when the entry is
' already settled, a com_extrato line with a new running balance is added too. All commands share
' one connection and one transaction. Each insert's generated key feeds the next insert, so they
' must run in order: header, installment, share, then statement.
Imports System.Data.SqlClient
Imports System.Security.Principal

Partial Module webservicelocal


    ''' <summary>
    ''' wn_valor carries the sign of the entry: greater than zero is treated as a credit, and zero
    ''' or negative as a debit. wl_baixado chooses between the open and the settled installment
    ''' paths. Only a committed transaction sets vf to True.
    ''' </summary>
    Function frmLancaComissaoLivre_Salvar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_descricao As String, ByVal wl_baixado As Boolean, ByVal wn_usuario As Integer) As DataTable
        Dim cn As New SqlConnection

        ' The same wc_registro is passed again to mensagem_erro_comum when the insert sequence
        ' fails.
        cn.ConnectionString = string_conexao(wc_registro)

        ' Row 0 is created and pre-filled with failure values, so every return path hands back a
        ' row. The code afterwards only overwrites items of Rows(0).
        Dim ret As New dsRetornoWeb.retornoDataTable
        ret.Rows.Add()
        ret.Rows(0).Item("mensagem") = ""
        ret.Rows(0).Item("vf") = False

        Dim cmdCabec As New SqlCommand

        With cmdCabec
            .Connection = cn
            ' The batch ends with select cast(scope_identity() as int), so ExecuteScalar returns
            ' the new header key as an integer. That key becomes cod_cabec for the installment and
            ' share inserts.
            .CommandText = "insert into com_cabec (cod_tipolanca," & _
                                                "qtd_parcelas," & _
                                                "dtproducao," & _
                                                "premioliquido," & _
                                                "custoapolice," & _
                                                "adicional," & _
                                                "iof," & _
                                                "impostoretido," & _
                                                "parcelacalculo," & _
                                                "comissaotrab," & _
                                                "cod_dc," & _
                                                "qtd_comissao," & _
                                                "valorcomissao," & _
                                                "comissaobruta," & _
                                                "desconto," & _
                                                "tipo_data," & _
                                                "tipo_segunda," & _
                                                "obs) values " & _
                                                "(@pcod_tipolanca," & _
                                                "@pqtd_parcelas," & _
                                                "@pdtproducao," & _
                                                "@ppremioliquido," & _
                                                "@pcustoapolice," & _
                                                "@padicional," & _
                                                "@piof," & _
                                                "@pimpostoretido," & _
                                                "@pparcelacalculo," & _
                                                "@pcomissaotrab," & _
                                                "@pcod_dc," & _
                                                "@pqtd_comissao," & _
                                                "@pvalorcomissao," & _
                                                "@pcomissaobruta," & _
                                                "@pdesconto," & _
                                                "@ptipo_data," & _
                                                "@ptipo_segunda," & _
                                                "@pobs); select cast(scope_identity() as int)"



            .Parameters.Add("pcod_tipolanca", SqlDbType.Int)
            .Parameters.Add("pqtd_parcelas", SqlDbType.Int)
            .Parameters.Add("pdtproducao", SqlDbType.SmallDateTime)
            .Parameters.Add("ppremioliquido", SqlDbType.Decimal)
            .Parameters.Add("pcustoapolice", SqlDbType.Decimal)
            .Parameters.Add("padicional", SqlDbType.Decimal)
            .Parameters.Add("piof", SqlDbType.Decimal)
            .Parameters.Add("pimpostoretido", SqlDbType.Decimal)
            .Parameters.Add("pparcelacalculo", SqlDbType.Decimal)
            .Parameters.Add("pcomissaotrab", SqlDbType.Decimal)
            .Parameters.Add("pcod_dc", SqlDbType.Int)
            .Parameters.Add("pqtd_comissao", SqlDbType.Int)
            .Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
            .Parameters.Add("pcomissaobruta", SqlDbType.Decimal)
            .Parameters.Add("pdesconto", SqlDbType.Decimal)
            .Parameters.Add("ptipo_data", SqlDbType.Int)
            .Parameters.Add("ptipo_segunda", SqlDbType.Int)
            .Parameters.Add("pobs", SqlDbType.VarChar)

            ' A free entry carries its amount only in valorcomissao and qtd_comissao = 1; the
            ' premium, tax and calculation fields are stored as zero.
            .Parameters("pcod_tipolanca").Value = 4 'lançamento livre
            .Parameters("pqtd_parcelas").Value = 0
            .Parameters("pdtproducao").Value = data12(Today)
            .Parameters("ppremioliquido").Value = 0
            .Parameters("pcustoapolice").Value = 0
            .Parameters("padicional").Value = 0
            .Parameters("piof").Value = 0
            .Parameters("pimpostoretido").Value = 0
            .Parameters("pparcelacalculo").Value = 0
            .Parameters("pcomissaotrab").Value = 0
            ' The debit/credit code follows the sign of the amount. For example, 150 gives 1,
            ' while -40 and 0 both give 2. The same test picks "C" or "D" for the statement line
            ' further down.
            .Parameters("pcod_dc").Value = IIf(wn_valor > 0, 1, 2)
            .Parameters("pqtd_comissao").Value = 1
            ' The Single amount is stored with its sign in a Decimal column, so a debit keeps its
            ' negative value here.
            .Parameters("pvalorcomissao").Value = wn_valor
            .Parameters("pcomissaobruta").Value = 0
            .Parameters("pdesconto").Value = 0
            .Parameters("ptipo_data").Value = 1
            .Parameters("ptipo_segunda").Value = 1
            .Parameters("pobs").Value = wc_descricao
        End With

        ' This is the insert for an installment that is still open: status 1 and no receipt
        ' columns. The share and statement paths key off the same wl_baixado choice.
        Dim cmdParcelas As New SqlClient.SqlCommand

        With cmdParcelas
            .Connection = cn
            .CommandText = "insert into com_parcelas (cod_cabec," & _
                                                      "cod_status," & _
                                                      "nparcela," & _
                                                      "dtprevista," & _
                                                      "vlprevisto," & _
                                                      "automatica) values " & _
                                                     "(@pcod_cabec," & _
                                                      "@pcod_status," & _
                                                      "@pnparcela," & _
                                                      "@pdtprevista," & _
                                                      "@pvlprevisto," & _
                                                      "@pautomatica); select cast(scope_identity() as int)"
            .Parameters.Add("pcod_cabec", SqlDbType.Int)
            .Parameters.Add("pcod_status", SqlDbType.Int)
            .Parameters.Add("pnparcela", SqlDbType.Int)
            .Parameters.Add("pdtprevista", SqlDbType.SmallDateTime)
            .Parameters.Add("pvlprevisto", SqlDbType.Decimal)
            .Parameters.Add("pautomatica", SqlDbType.Bit)

            ' pcod_cabec stays unset here. It is filled only after the header insert returns its
            ' key.
            .Parameters("pcod_status").Value = 1
            .Parameters("pnparcela").Value = 1
            .Parameters("pdtprevista").Value = data12(wd_vencimento)
            .Parameters("pvlprevisto").Value = wn_valor
            .Parameters("pautomatica").Value = 0
        End With

        ' This is the insert for an installment that is already settled: status 2. The receipt
        ' date equals the due date, the received value equals the full amount, and the movement
        ' date is today.
        Dim cmdParcelas_baixada As New SqlClient.SqlCommand

        With cmdParcelas_baixada
            .Connection = cn
            .CommandText = "insert into com_parcelas (cod_cabec," & _
                                                      "cod_status," & _
                                                      "nparcela," & _
                                                      "dtprevista," & _
                                                      "vlprevisto," & _
                                                      "automatica," & _
                                                      "dtrecebe," & _
                                                      "vlrecebe," & _
                                                      "dtmovimento) values " & _
                                                     "(@pcod_cabec," & _
                                                      "@pcod_status," & _
                                                      "@pnparcela," & _
                                                      "@pdtprevista," & _
                                                      "@pvlprevisto," & _
                                                      "@pautomatica," & _
                                                      "@pdtrecebe," & _
                                                      "@pvlrecebe," & _
                                                      "@pdtmovimento); select cast(scope_identity() as int)"
            .Parameters.Add("pcod_cabec", SqlDbType.Int)
            .Parameters.Add("pcod_status", SqlDbType.Int)
            .Parameters.Add("pnparcela", SqlDbType.Int)
            .Parameters.Add("pdtprevista", SqlDbType.SmallDateTime)
            .Parameters.Add("pvlprevisto", SqlDbType.Decimal)
            .Parameters.Add("pautomatica", SqlDbType.Bit)
            .Parameters.Add("pdtrecebe", SqlDbType.SmallDateTime)
            .Parameters.Add("pvlrecebe", SqlDbType.Decimal)
            .Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)

            .Parameters("pcod_status").Value = 2
            .Parameters("pnparcela").Value = 1
            .Parameters("pdtprevista").Value = data12(wd_vencimento)
            .Parameters("pvlprevisto").Value = wn_valor
            .Parameters("pautomatica").Value = 0
            .Parameters("pdtrecebe").Value = data12(wd_vencimento)
            .Parameters("pvlrecebe").Value = wn_valor
            .Parameters("pdtmovimento").Value = data12(Today)
        End With

        ' The share row gives the whole amount (rateio 100) to the single producer wn_codprod. Its
        ' cod_parcela and cod_cabec come from the two earlier inserts.
        Dim cmdRateio As New SqlClient.SqlCommand

        With cmdRateio
            .Connection = cn
            .CommandText = "insert into com_rateio (cod_parcela," & _
                                                    "cod_produtor," & _
                                                    "rateio," & _
                                                    "vlprevisto," & _
                                                    "cod_cabec) values " & _
                                                   "(@pcod_parcela," & _
                                                    "@pcod_produtor," & _
                                                    "@prateio," & _
                                                    "@pvlprevisto," & _
                                                    "@pcod_cabec)"
            .Parameters.Add("pcod_parcela", SqlDbType.Int)
            .Parameters.Add("pcod_produtor", SqlDbType.Int)
            .Parameters.Add("prateio", SqlDbType.Decimal)
            .Parameters.Add("pvlprevisto", SqlDbType.Decimal)
            .Parameters.Add("pcod_cabec", SqlDbType.Int)
            .Parameters("pcod_produtor").Value = wn_codprod
            .Parameters("prateio").Value = 100
            .Parameters("pvlprevisto").Value = wn_valor
        End With

        ' This matches cmdRateio, but also records vlrecebido as the full amount for the settled
        ' path.
        Dim cmdRateio_baixada As New SqlClient.SqlCommand

        With cmdRateio_baixada
            .Connection = cn
            .CommandText = "insert into com_rateio (cod_parcela," & _
                                                    "cod_produtor," & _
                                                    "rateio," & _
                                                    "vlprevisto," & _
                                                    "cod_cabec," & _
                                                    "vlrecebido) values " & _
                                                   "(@pcod_parcela," & _
                                                    "@pcod_produtor," & _
                                                    "@prateio," & _
                                                    "@pvlprevisto," & _
                                                    "@pcod_cabec," & _
                                                    "@pvlrecebido)"
            .Parameters.Add("pcod_parcela", SqlDbType.Int)
            .Parameters.Add("pcod_produtor", SqlDbType.Int)
            .Parameters.Add("prateio", SqlDbType.Decimal)
            .Parameters.Add("pvlprevisto", SqlDbType.Decimal)
            .Parameters.Add("pcod_cabec", SqlDbType.Int)
            .Parameters.Add("pvlrecebido", SqlDbType.Decimal)
            .Parameters("pcod_produtor").Value = wn_codprod
            .Parameters("prateio").Value = 100
            .Parameters("pvlprevisto").Value = wn_valor
            .Parameters("pvlrecebido").Value = wn_valor
        End With

        Dim cmdExtrato_Cod As New SqlClient.SqlCommand

        With cmdExtrato_Cod
            .Connection = cn
            ' The row with the highest codigo is read as the producer's latest balance. The
            ' updlock and holdlock hints keep that row and range locked until the transaction
            ' ends, so two settled entries for the same producer cannot both read the same old
            ' balance.
            .CommandText = "select top 1 saldo from com_extrato with (updlock,holdlock) where cod_produtor=@pcod_produtor order by codigo desc"
            .Parameters.Add("pcod_produtor", SqlDbType.Int)
            .Parameters("pcod_produtor").Value = wn_codprod
        End With

        Dim cmdExtratoC As New SqlClient.SqlCommand

        ' psaldo is left unset here and filled only after the previous balance has been read
        ' inside the transaction.
        With cmdExtratoC
            .Connection = cn
            .CommandText = "insert into com_extrato (descricao," & _
                                                     "data," & _
                                                     "hora," & _
                                                     "cod_produtor," & _
                                                     "cod_usuario," & _
                                                     "tipodc," & _
                                                     "valorc," & _
                                                     "valord," & _
                                                     "saldo) values " & _
                                                    "(@pdescricao," & _
                                                     "@pdata," & _
                                                     "@phora," & _
                                                     "@pcod_produtor," & _
                                                     "@pcod_usuario," & _
                                                     "@ptipodc," & _
                                                     "@pvalorc," & _
                                                     "@pvalord," & _
                                                     "@psaldo)"
            .Parameters.Add("pdescricao", SqlDbType.VarChar)
            .Parameters.Add("pdata", SqlDbType.SmallDateTime)
            .Parameters.Add("phora", SqlDbType.VarChar)
            .Parameters.Add("pcod_produtor", SqlDbType.Int)
            .Parameters.Add("pcod_usuario", SqlDbType.Int)
            .Parameters.Add("ptipodc", SqlDbType.VarChar)
            .Parameters.Add("pvalorc", SqlDbType.Decimal)
            .Parameters.Add("pvalord", SqlDbType.Decimal)
            .Parameters.Add("psaldo", SqlDbType.Decimal)
            .Parameters("pdata").Value = data12(Today)
            ' hora is built from the current hour and minute, each passed through strzeron with
            ' width 2 and joined by a colon.
            .Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
            .Parameters("pcod_produtor").Value = wn_codprod
            .Parameters("pcod_usuario").Value = wn_usuario
            ' A positive amount goes to valorc with type "C". Zero or a negative amount goes to
            ' valord with type "D" and keeps its sign; for example, -40 gives valorc 0 and valord
            ' -40.
            If wn_valor > 0 Then
                .Parameters("pdescricao").Value = wc_descricao
                .Parameters("ptipodc").Value = "C"
                .Parameters("pvalorc").Value = wn_valor
                .Parameters("pvalord").Value = 0
            Else
                .Parameters("pdescricao").Value = wc_descricao
                .Parameters("ptipodc").Value = "D"
                .Parameters("pvalorc").Value = 0
                .Parameters("pvalord").Value = wn_valor
            End If
        End With

        Dim cod_cabec As Integer = 0
        Dim cod_parcela As Integer = 0
        Dim wn_saldo As Decimal = 0
        ' trans is declared outside both Try blocks so the second block's Catch can roll it back.
        Dim trans As SqlClient.SqlTransaction

        ' The first Try covers only opening the connection and starting the transaction. A failure
        ' here returns the connection message before anything is written.
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction

            ' Every command must be enlisted in the transaction. SqlClient refuses to execute a
            ' command on a connection with a pending local transaction unless the command's
            ' Transaction is set.
            cmdCabec.Transaction = trans
            cmdParcelas.Transaction = trans
            cmdParcelas_baixada.Transaction = trans
            cmdRateio.Transaction = trans
            cmdRateio_baixada.Transaction = trans
            cmdExtrato_Cod.Transaction = trans
            cmdExtratoC.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ret.Rows(0).Item("vf") = False

            Return ret
        End Try

        ' From here on, any exception in an insert or read ends in the Catch below, which rolls
        ' back every row written so far.
        Try

            ' ExecuteScalar returns an Object holding the scope_identity value, which is converted
            ' implicitly to Integer.
            cod_cabec = cmdCabec.ExecuteScalar
            ' Exactly one installment is inserted, open or settled according to wl_baixado. Its
            ' key is returned by the same scope_identity batch.
            If Not wl_baixado Then
                cmdParcelas.Parameters("pcod_cabec").Value = cod_cabec
                cod_parcela = cmdParcelas.ExecuteScalar
            Else
                cmdParcelas_baixada.Parameters("pcod_cabec").Value = cod_cabec
                cod_parcela = cmdParcelas_baixada.ExecuteScalar
            End If

            ' The share row follows the same open/settled choice as the installment, so a settled
            ' installment always gets a share row with vlrecebido.
            If Not wl_baixado Then
                'rateio a partir das parcelas
                cmdRateio.Parameters("pcod_parcela").Value = cod_parcela
                cmdRateio.Parameters("pcod_cabec").Value = cod_cabec
                cmdRateio.ExecuteNonQuery()
            Else
                cmdRateio_baixada.Parameters("pcod_parcela").Value = cod_parcela
                cmdRateio_baixada.Parameters("pcod_cabec").Value = cod_cabec
                cmdRateio_baixada.ExecuteNonQuery()
            End If

            'extrato
            If wl_baixado Then
                ' Only settled entries write a statement line, so open entries leave the
                ' producer's balance untouched. The balance starts at 0 so that a producer with no
                ' previous statement rows begins from zero.
                wn_saldo = 0

                Dim dr_extrato As SqlClient.SqlDataReader

                ' This read runs under the transaction and takes the locks requested by the hints
                ' in cmdExtrato_Cod.
                dr_extrato = cmdExtrato_Cod.ExecuteReader

                If dr_extrato.Read Then
                    ' Converting the stored saldo to Decimal fails on a NULL value. That exception
                    ' rolls back the whole entry.
                    wn_saldo = dr_extrato.GetValue(0)
                End If
                ' The reader must be closed before cmdExtratoC runs on the same connection. An
                ' open reader blocks further commands on it.
                dr_extrato.Close()

                ' The new balance is the previous one plus the signed amount. For example, a last
                ' saldo of 200 with -40 gives 160; with no earlier row, 0 + 150 gives 150.
                wn_saldo = wn_saldo + CDec(wn_valor)

                cmdExtratoC.Parameters("psaldo").Value = wn_saldo

                ' The statement line is the last write. The locked balance read and this insert
                ' both happen before the commit.
                cmdExtratoC.ExecuteNonQuery()
            End If

            ' Commit makes the header, installment, share and statement rows visible together and
            ' releases the balance lock.
            trans.Commit()

            ' The connection is closed before the success flag is set. On this path, vf becomes
            ' True only after the commit has returned.
            fechar_cn(cn)
            ret.Rows(0).Item("mensagem") = ""
            ret.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' The rollback sits in its own Try because it can fail too, for example when the
            ' connection has already dropped. In that case the generic communication message is
            ' returned instead.
            Try
                trans.Rollback()

                fechar_cn(cn)
                ' mensagem_erro_comum receives the original exception text from the failed insert
                ' or read, not any error from the rollback.
                ret.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                ret.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                ' The connection is closed on this path as well, so no path returns with it left
                ' open by this function.
                fechar_cn(cn)
                ret.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ret.Rows(0).Item("vf") = False
            End Try
        End Try

        ' The function reaches this point only after the second Try. ret already holds either the
        ' success values or one of the two failure messages.
        Return ret

    End Function

End Module
