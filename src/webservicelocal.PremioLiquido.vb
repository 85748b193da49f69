' Writes one premium launch from the client's DataSet into SQL Server. It saves a com_cabec
' header, then its com_parcelas installments with com_rateio producer shares under each, then the
' seg_parcelas due dates, and optionally client bank accounts, cards and the tab_pl parameter.
' Every command is built and partly filled before the connection opens, then bound to one
' SqlTransaction, so the whole save commits or rolls back together. The outer loop runs once per
' copy, from 0 to wn_replicar, and moves dates forward by the copy index in months. Each copy's
' header id feeds its installment, share and due-date inserts, while accounts, cards and the
' parameter update run once after all copies.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Module webservicelocal


    ''' <summary>
    ''' Saves one net premium (prêmio líquido) launch inside a single transaction and returns a
    ''' one-row table holding "mensagem" and "vf". vf is True only after the commit.
    ''' wn_codigocabec = 0 inserts new headers, and any other value rewrites that header and the rows
    ''' under it. wn_replicar is the number of extra monthly copies.
    ''' </summary>
    Function frmFinanceiroSeguroPL_Salvar(wc_registro As String, wn_codigocabec As Integer, wn_replicar As Integer, wl_automatica As Boolean, wl_so_parcelas_cliente As Boolean, wc_tab_pl As String, ds As DataSet, wl_naoalterarparcelas As Boolean) As DataTable
        ' The connection string is picked by wc_registro through string_conexao, and the
        ' connection stays closed until abrir_cnSQL runs inside the first Try.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' The result table gets one row, preset to an empty message and vf False, so every return
        ' path already carries a failure flag unless the commit succeeds.
        Dim dt As New dsRetornoWeb.retornoDataTable

        dt.Rows.Add()

        dt.Rows(0).Item("mensagem") = ""
        dt.Rows(0).Item("vf") = False

        ' Used only when wn_codigocabec is 0. The trailing select returns the new identity cast to
        ' int, so ExecuteScalar yields the header id that every child insert of the same copy
        ' references.
        Dim cm_cabec As New SqlClient.SqlCommand ' para inserir caso não exista'
        cm_cabec.Connection = cn
        cm_cabec.CommandText = "insert into com_cabec (cod_proposta,cod_tipolanca,qtd_parcelas,dtproducao,premioliquido,custoapolice,adicional,iof,fga,impostoretido,parcelacalculo,comissaobruta,desconto,comissaotrab,cod_dc,qtd_comissao,valorcomissao,tipo_data,tipo_segunda,obs) values (@pcod_proposta,@pcod_tipolanca,@pqtd_parcelas,@pdtproducao,@ppremioliquido,@pcustoapolice,@padicional,@piof,@pfga,@pimpostoretido,@pparcelacalculo,@pcomissaobruta,@pdesconto,@pcomissaotrab,@pcod_dc,@pqtd_comissao,@pvalorcomissao,@ptipo_data,@ptipo_segunda,@pobs); select cast(scope_identity() as int)"
        cm_cabec.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cm_cabec.Parameters.Add("pcod_tipolanca", SqlDbType.Int)
        cm_cabec.Parameters.Add("pqtd_parcelas", SqlDbType.Int)
        cm_cabec.Parameters.Add("pdtproducao", SqlDbType.SmallDateTime)
        cm_cabec.Parameters.Add("ppremioliquido", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pcustoapolice", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("padicional", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("piof", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pfga", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pimpostoretido", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pparcelacalculo", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pcomissaobruta", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pcomissaotrab", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pcod_dc", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pqtd_comissao", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
        cm_cabec.Parameters.Add("ptipo_data", SqlDbType.Int)
        cm_cabec.Parameters.Add("ptipo_segunda", SqlDbType.Int)
        cm_cabec.Parameters.Add("pobs", SqlDbType.VarChar)

        ' Only row 0 of ComCabec is read. A missing table, row or column here throws before the
        ' first Try, so it reaches the caller as an exception rather than as a message in dt.
        ' pdtproducao is left unset on purpose, because each copy gets its own production date
        ' inside the loop.
        Dim rowcabec As DataRow = ds.Tables("ComCabec").Rows(0)

        cm_cabec.Parameters("pcod_proposta").Value = rowcabec.Item("cod_proposta")
        cm_cabec.Parameters("pcod_tipolanca").Value = rowcabec.Item("cod_tipolanca")
        cm_cabec.Parameters("pqtd_parcelas").Value = rowcabec.Item("qtd_parcelas")
        cm_cabec.Parameters("ppremioliquido").Value = rowcabec.Item("premioliquido")
        cm_cabec.Parameters("pcustoapolice").Value = rowcabec.Item("custoapolice")
        cm_cabec.Parameters("padicional").Value = rowcabec.Item("adicional")
        cm_cabec.Parameters("piof").Value = rowcabec.Item("iof")
        cm_cabec.Parameters("pfga").Value = rowcabec.Item("fga")
        cm_cabec.Parameters("pimpostoretido").Value = rowcabec.Item("impostoretido")
        cm_cabec.Parameters("pparcelacalculo").Value = rowcabec.Item("parcelacalculo")
        cm_cabec.Parameters("pcomissaobruta").Value = rowcabec.Item("comissaobruta")
        cm_cabec.Parameters("pdesconto").Value = rowcabec.Item("desconto")
        cm_cabec.Parameters("pcomissaotrab").Value = rowcabec.Item("comissaotrab")
        cm_cabec.Parameters("pcod_dc").Value = rowcabec.Item("cod_dc")
        cm_cabec.Parameters("pqtd_comissao").Value = rowcabec.Item("qtd_comissao")
        cm_cabec.Parameters("pvalorcomissao").Value = rowcabec.Item("valorcomissao")
        cm_cabec.Parameters("ptipo_data").Value = rowcabec.Item("tipo_data")
        cm_cabec.Parameters("ptipo_segunda").Value = rowcabec.Item("tipo_segunda")
        cm_cabec.Parameters("pobs").Value = rowcabec.Item("obs")
        rowcabec = Nothing

        ' Rewrites every header field except cod_proposta and cod_tipolanca, keyed by codigo.
        Dim cm_cabec_update As New SqlClient.SqlCommand ' para update tem o mesmo codigo do ja existente'
        cm_cabec_update.Connection = cn
        cm_cabec_update.CommandText = "update com_cabec set qtd_parcelas=@pqtd_parcelas,dtproducao=@pdtproducao,premioliquido=@ppremioliquido,custoapolice=@pcustoapolice,adicional=@padicional,iof=@piof,fga=@pfga,impostoretido=@pimpostoretido,parcelacalculo=@pparcelacalculo,comissaobruta=@pcomissaobruta,desconto=@pdesconto,comissaotrab=@pcomissaotrab,cod_dc=@pcod_dc,qtd_comissao=@pqtd_comissao,valorcomissao=@pvalorcomissao,tipo_data=@ptipo_data,tipo_segunda=@ptipo_segunda,obs=@pobs where codigo=@pcodigo"
        cm_cabec_update.Parameters.Add("pqtd_parcelas", SqlDbType.Int)
        cm_cabec_update.Parameters.Add("pdtproducao", SqlDbType.SmallDateTime)
        cm_cabec_update.Parameters.Add("ppremioliquido", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pcustoapolice", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("padicional", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("piof", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pfga", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pimpostoretido", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pparcelacalculo", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pcomissaobruta", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pcomissaotrab", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pcod_dc", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pqtd_comissao", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
        cm_cabec_update.Parameters.Add("ptipo_data", SqlDbType.Int)
        cm_cabec_update.Parameters.Add("ptipo_segunda", SqlDbType.Int)
        cm_cabec_update.Parameters.Add("pobs", SqlDbType.VarChar)
        cm_cabec_update.Parameters.Add("pcodigo", SqlDbType.Int)

        ' The update reads the same header row as the insert. Unlike the insert, it fills
        ' dtproducao once from the row and never shifts it by month.
        Dim rowcabec_update As DataRow = ds.Tables("ComCabec").Rows(0)

        cm_cabec_update.Parameters("pqtd_parcelas").Value = rowcabec_update.Item("qtd_parcelas")
        cm_cabec_update.Parameters("pdtproducao").Value = data12(rowcabec_update.Item("dtproducao"))
        cm_cabec_update.Parameters("ppremioliquido").Value = rowcabec_update.Item("premioliquido")
        cm_cabec_update.Parameters("pcustoapolice").Value = rowcabec_update.Item("custoapolice")
        cm_cabec_update.Parameters("padicional").Value = rowcabec_update.Item("adicional")
        cm_cabec_update.Parameters("piof").Value = rowcabec_update.Item("iof")
        cm_cabec_update.Parameters("pfga").Value = rowcabec_update.Item("fga")
        cm_cabec_update.Parameters("pimpostoretido").Value = rowcabec_update.Item("impostoretido")
        cm_cabec_update.Parameters("pparcelacalculo").Value = rowcabec_update.Item("parcelacalculo")
        cm_cabec_update.Parameters("pcomissaobruta").Value = rowcabec_update.Item("comissaobruta")
        cm_cabec_update.Parameters("pdesconto").Value = rowcabec_update.Item("desconto")
        cm_cabec_update.Parameters("pcomissaotrab").Value = rowcabec_update.Item("comissaotrab")
        cm_cabec_update.Parameters("pcod_dc").Value = rowcabec_update.Item("cod_dc")
        cm_cabec_update.Parameters("pqtd_comissao").Value = rowcabec_update.Item("qtd_comissao")
        cm_cabec_update.Parameters("pvalorcomissao").Value = rowcabec_update.Item("valorcomissao")
        cm_cabec_update.Parameters("ptipo_data").Value = rowcabec_update.Item("tipo_data")
        cm_cabec_update.Parameters("ptipo_segunda").Value = rowcabec_update.Item("tipo_segunda")
        cm_cabec_update.Parameters("pobs").Value = rowcabec_update.Item("obs")

        ' The same wn_codigocabec also keys the three delete commands below, so the header update
        ' and the removal of its children target one header.
        cm_cabec_update.Parameters("pcodigo").Value = wn_codigocabec

        rowcabec_update = Nothing


        ' Normal installment insert with status 1. It returns the new installment id so the
        ' producer shares written right after can point at it.
        Dim cm_parcelas As New SqlClient.SqlCommand
        cm_parcelas.Connection = cn
        cm_parcelas.CommandText = "insert into com_parcelas (cod_cabec,cod_status,nparcela,dtprevista,vlprevisto,cod_proposta,automatica) values (@pcod_cabec,@pcod_status,@pnparcela,@pdtprevista,@pvlprevisto,@pcod_proposta,@pautomatica); select cast(scope_identity() as int)"
        cm_parcelas.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cm_parcelas.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_parcelas.Parameters.Add("pnparcela", SqlDbType.Int)
        cm_parcelas.Parameters.Add("pdtprevista", SqlDbType.SmallDateTime)
        cm_parcelas.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cm_parcelas.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cm_parcelas.Parameters.Add("pautomatica", SqlDbType.Bit)

        ' Variant used when wl_so_parcelas_cliente is set. It also writes a receipt date, a
        ' received value and a movement date, so the installment is stored as already settled.
        Dim cm_parcelas_recebe As New SqlClient.SqlCommand
        cm_parcelas_recebe.Connection = cn
        cm_parcelas_recebe.CommandText = "insert into com_parcelas (cod_cabec,cod_status,nparcela,dtprevista,vlprevisto,cod_proposta,automatica,dtrecebe,vlrecebe,dtmovimento) values (@pcod_cabec,@pcod_status,@pnparcela,@pdtprevista,@pvlprevisto,@pcod_proposta,@pautomatica,@pdtrecebe,@pvlrecebe,@pdtmovimento); select cast(scope_identity() as int)"
        cm_parcelas_recebe.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cm_parcelas_recebe.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_parcelas_recebe.Parameters.Add("pnparcela", SqlDbType.Int)
        cm_parcelas_recebe.Parameters.Add("pdtprevista", SqlDbType.SmallDateTime)
        cm_parcelas_recebe.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cm_parcelas_recebe.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cm_parcelas_recebe.Parameters.Add("pautomatica", SqlDbType.Bit)
        cm_parcelas_recebe.Parameters.Add("pdtrecebe", SqlDbType.SmallDateTime)
        cm_parcelas_recebe.Parameters.Add("pvlrecebe", SqlDbType.Decimal)
        cm_parcelas_recebe.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)

        ' Removes all installments of the header being rewritten before they are re-inserted, so a
        ' rewrite replaces them instead of adding to them.
        Dim cm_parcelas_delete As New SqlClient.SqlCommand
        cm_parcelas_delete.Connection = cn
        cm_parcelas_delete.CommandText = "delete from com_parcelas where cod_cabec=@pcod_cabec"
        cm_parcelas_delete.Parameters.Add("pcod_cabec", SqlDbType.Int)
        ' The key is fixed for the whole call, so it is set once here rather than on each
        ' execution.
        cm_parcelas_delete.Parameters("pcod_cabec").Value = wn_codigocabec

        ' Share insert for the normal flow. The loop fills vlprevisto with the installment value
        ' split by the producer's percentage.
        Dim cm_rateio As New SqlClient.SqlCommand
        cm_rateio.Connection = cn
        cm_rateio.CommandText = "insert into com_rateio (cod_parcela,cod_produtor,rateio,vlprevisto,cod_proposta,cod_cabec) values (@pcod_parcela,@pcod_produtor,@prateio,@pvlprevisto,@pcod_proposta,@pcod_cabec)"
        cm_rateio.Parameters.Add("pcod_parcela", SqlDbType.Int)
        cm_rateio.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cm_rateio.Parameters.Add("prateio", SqlDbType.Decimal)
        cm_rateio.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cm_rateio.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cm_rateio.Parameters.Add("pcod_cabec", SqlDbType.Int)

        ' Share insert for client-only installments. It adds vlrecebido, which the loop sets to 0
        ' together with vlprevisto.
        Dim cm_rateio_recebe As New SqlClient.SqlCommand
        cm_rateio_recebe.Connection = cn
        cm_rateio_recebe.CommandText = "insert into com_rateio (cod_parcela,cod_produtor,rateio,vlprevisto,cod_proposta,cod_cabec,vlrecebido) values (@pcod_parcela,@pcod_produtor,@prateio,@pvlprevisto,@pcod_proposta,@pcod_cabec,@pvlrecebido)"
        cm_rateio_recebe.Parameters.Add("pcod_parcela", SqlDbType.Int)
        cm_rateio_recebe.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cm_rateio_recebe.Parameters.Add("prateio", SqlDbType.Decimal)
        cm_rateio_recebe.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cm_rateio_recebe.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cm_rateio_recebe.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cm_rateio_recebe.Parameters.Add("pvlrecebido", SqlDbType.Decimal)

        ' Clears the shares of the header being rewritten. It runs before the installment delete
        ' because share rows carry the cod_parcela of those installments.
        Dim cm_rateio_delete As New SqlClient.SqlCommand
        cm_rateio_delete.Connection = cn
        cm_rateio_delete.CommandText = "delete from com_rateio where cod_cabec=@pcod_cabec"
        cm_rateio_delete.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cm_rateio_delete.Parameters("pcod_cabec").Value = wn_codigocabec

        ' Each execution writes one due date. Which payment columns get data depends on the plan
        ' row's tipodado in the loop.
        Dim cm_pseg As New SqlClient.SqlCommand ' para inserir parcelas do seguro '
        cm_pseg.Connection = cn
        cm_pseg.CommandText = "insert into seg_parcelas (cod_proposta,cod_cabec,cod_status,cod_formapagto,cod_banco,cod_bandeira,cod_pessoa,nparcela,dtvencimento,valor,agencia,conta,cpfcnpj,ncartao,validade,obscartao) values (@pcod_proposta,@pcod_cabec,@pcod_status,@pcod_formapagto,@pcod_banco,@pcod_bandeira,@pcod_pessoa,@pnparcela,@pdtvencimento,@pvalor,@pagencia,@pconta,@pcpfcnpj,@pncartao,@pvalidade,@pobscartao)"
        cm_pseg.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cm_pseg.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cm_pseg.Parameters.Add("pcod_status", SqlDbType.Int)
        cm_pseg.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cm_pseg.Parameters.Add("pcod_banco", SqlDbType.Int)
        cm_pseg.Parameters.Add("pcod_bandeira", SqlDbType.Int)
        cm_pseg.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        cm_pseg.Parameters.Add("pnparcela", SqlDbType.Int)
        cm_pseg.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cm_pseg.Parameters.Add("pvalor", SqlDbType.Decimal)
        cm_pseg.Parameters.Add("pagencia", SqlDbType.VarChar)
        cm_pseg.Parameters.Add("pconta", SqlDbType.VarChar)
        cm_pseg.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cm_pseg.Parameters.Add("pncartao", SqlDbType.VarChar)
        cm_pseg.Parameters.Add("pvalidade", SqlDbType.VarChar)
        cm_pseg.Parameters.Add("pobscartao", SqlDbType.VarChar)

        ' Runs only when wl_naoalterarparcelas is False, so existing due dates survive when the
        ' caller asks not to change them.
        Dim cm_pseg_delete As New SqlClient.SqlCommand
        cm_pseg_delete.Connection = cn
        cm_pseg_delete.CommandText = "delete from seg_parcelas where cod_cabec=@pcod_cabec"
        cm_pseg_delete.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cm_pseg_delete.Parameters("pcod_cabec").Value = wn_codigocabec

        ' Account and card inserts are not linked to any header. They run once per call, after all
        ' copies.
        Dim cm_contas As New SqlClient.SqlCommand
        cm_contas.Connection = cn
        cm_contas.CommandText = "insert into clientes_contas (codcli,codbanco,agencia,conta,codpessoa,cpfcnpj,obs) values (@pcodcli,@pcodbanco,@pagencia,@pconta,@pcodpessoa,@pcpfcnpj,@pobs)"
        cm_contas.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_contas.Parameters.Add("pcodbanco", SqlDbType.Int)
        cm_contas.Parameters.Add("pagencia", SqlDbType.VarChar)
        cm_contas.Parameters.Add("pconta", SqlDbType.VarChar)
        cm_contas.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cm_contas.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cm_contas.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim cm_cartoes As New SqlClient.SqlCommand
        cm_cartoes.Connection = cn
        cm_cartoes.CommandText = "insert into clientes_cartoes (codcli,codbandeira,ncartao,validade,obs) values (@pcodcli,@pcodbandeira,@pncartao,@pvalidade,@pobs)"
        cm_cartoes.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_cartoes.Parameters.Add("pcodbandeira", SqlDbType.Int)
        cm_cartoes.Parameters.Add("pncartao", SqlDbType.VarChar)
        cm_cartoes.Parameters.Add("pvalidade", SqlDbType.VarChar)
        cm_cartoes.Parameters.Add("pobs", SqlDbType.VarChar)

        ' The statement has no WHERE clause, so when it runs it sets tab_pl on every row of
        ' parametros_fichaseguro.
        Dim cm_parametros_update As New SqlClient.SqlCommand
        cm_parametros_update.Connection = cn
        cm_parametros_update.CommandText = "update parametros_fichaseguro set tab_pl=@ptab_pl"
        cm_parametros_update.Parameters.Add("ptab_pl", SqlDbType.VarChar)
        cm_parametros_update.Parameters("ptab_pl").Value = wc_tab_pl

        'começar a gravação'
        Dim cod_parcela As Integer = 0
        ' nx_parcelas serves in turn as the index for installments, due dates, accounts and cards.
        Dim nx_rateio, nx_parcelas As Integer
        Dim data_aux As Date
        Dim qtd_vcto As Integer
        Dim wc_novadatacalculo As Date
        ' Selects the SegParcelas row (0 or 1) that supplies payment data and value for the
        ' current due date.
        Dim index_pseg As Integer = 0
        Dim n_cod_cabec As Integer = 0
        ' Counter for numbering due dates of cod_tipolanca 5. It is declared outside the copy
        ' loop, so numbering keeps rising across copies instead of restarting at each one.
        Dim n_cod_vcto_tipo5 As Integer = 0
        Dim transacao_web As SqlTransaction

        ' Opening the connection and starting the transaction get their own Try. A connection
        ' failure then returns a fixed message without trying to roll back a transaction that
        ' never began.
        Try
            abrir_cnSQL(cn)
            transacao_web = cn.BeginTransaction

            ' SqlClient refuses to run a command on a connection with a pending local transaction
            ' unless the command's Transaction property is set. Every prepared command is
            ' therefore bound here before any of them runs.
            cm_cabec.Transaction = transacao_web
            cm_cabec_update.Transaction = transacao_web
            cm_parcelas.Transaction = transacao_web
            cm_parcelas_recebe.Transaction = transacao_web
            cm_parcelas_delete.Transaction = transacao_web
            cm_rateio.Transaction = transacao_web
            cm_rateio_recebe.Transaction = transacao_web
            cm_rateio_delete.Transaction = transacao_web
            cm_pseg.Transaction = transacao_web
            cm_pseg_delete.Transaction = transacao_web
            cm_contas.Transaction = transacao_web
            cm_cartoes.Transaction = transacao_web
            cm_parametros_update.Transaction = transacao_web

        Catch ex As Exception
            ' Closing here releases the connection if it was opened but BeginTransaction failed.
            fechar_cn(cn)
            dt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0).Item("vf") = False
            Return dt
        End Try

        Try
            Dim n_ext As Integer
            ' n_ext 0 is the launch itself and 1 to wn_replicar are the copies. For example,
            ' wn_replicar 2 inserts three headers with production dates at +0, +1 and +2 months.
            For n_ext = 0 To wn_replicar
                If wn_codigocabec = 0 Then
                    'inclusao do cabecalho'
                    data_aux = ds.Tables("ComCabec").Rows(0).Item("dtproducao")
                    ' AddMonths keeps the day, and clamps to the month's last day when needed. For
                    ' example, 31/01 plus one month gives 28/02, or 29/02 in a leap year.
                    data_aux = data_aux.AddMonths(n_ext)
                    cm_cabec.Parameters("pdtproducao").Value = data12(data_aux)

                    ' The id returned here replaces the previous copy's id, so children of this
                    ' pass attach to the new header.
                    n_cod_cabec = cm_cabec.ExecuteScalar()
                Else
                    ' Rewrite path: update the header, then drop its shares and installments. Its
                    ' due dates are dropped only when they are to be regenerated.
                    cm_cabec_update.ExecuteNonQuery() ' fazendo update'
                    cm_rateio_delete.ExecuteNonQuery()
                    cm_parcelas_delete.ExecuteNonQuery()
                    If wl_naoalterarparcelas = False Then
                        cm_pseg_delete.ExecuteNonQuery()
                    End If
                    ' n_cod_cabec points the re-inserts at the existing header instead of a new
                    ' one.
                    n_cod_cabec = wn_codigocabec
                End If


                ' Each com_parcelas row is written once per copy, with its date shifted and its
                ' number raised by n_ext. For example, nparcela 3 on copy 2 becomes 5.
                For nx_parcelas = 0 To ds.Tables("com_parcelas").Rows.Count - 1
                    With ds.Tables("com_parcelas").Rows(nx_parcelas)
                        data_aux = .Item("dtprevista")
                        data_aux = data_aux.AddMonths(n_ext)

                        If wl_so_parcelas_cliente Then ' apenas para gravar parcelas cliente que foram baixadas do produtor anteriormente'
                            cm_parcelas_recebe.Parameters("pcod_cabec").Value = n_cod_cabec
                            ' These rows are inserted with status 2 and zero expected and received
                            ' values. The shifted date serves as both forecast and receipt date,
                            ' and dtmovimento is today.
                            cm_parcelas_recebe.Parameters("pcod_status").Value = 2  ' se não existia vai paer recebida'
                            cm_parcelas_recebe.Parameters("pnparcela").Value = .Item("nparcela") + n_ext
                            cm_parcelas_recebe.Parameters("pdtprevista").Value = data12(data_aux)
                            cm_parcelas_recebe.Parameters("pvlprevisto").Value = 0 ' para nao influenciar na inadimplencia'
                            cm_parcelas_recebe.Parameters("pcod_proposta").Value = ds.Tables("ComCabec").Rows(0).Item("cod_proposta")
                            cm_parcelas_recebe.Parameters("pautomatica").Value = 0
                            cm_parcelas_recebe.Parameters("pdtrecebe").Value = data12(data_aux)
                            cm_parcelas_recebe.Parameters("pvlrecebe").Value = 0
                            cm_parcelas_recebe.Parameters("pdtmovimento").Value = data12(Today)
                            ' The returned id is kept in cod_parcela so the shares written next
                            ' point at this installment.
                            cod_parcela = cm_parcelas_recebe.ExecuteScalar()
                        Else ' para gravar parcelas normais'
                            cm_parcelas.Parameters("pcod_cabec").Value = n_cod_cabec
                            cm_parcelas.Parameters("pcod_status").Value = 1
                            cm_parcelas.Parameters("pnparcela").Value = .Item("nparcela") + n_ext
                            cm_parcelas.Parameters("pdtprevista").Value = data12(data_aux)
                            cm_parcelas.Parameters("pvlprevisto").Value = .Item("vlprevisto")
                            cm_parcelas.Parameters("pcod_proposta").Value = ds.Tables("ComCabec").Rows(0).Item("cod_proposta")

                            ' Only the last copy is flagged automatic, and only when wl_automatica
                            ' is set. With wn_replicar 0, that is the single launch itself.
                            If n_ext = wn_replicar And wl_automatica Then
                                cm_parcelas.Parameters("pautomatica").Value = 1
                            Else
                                cm_parcelas.Parameters("pautomatica").Value = 0
                            End If
                            cod_parcela = cm_parcelas.ExecuteScalar() ' INSERIR PREVISAO'
                        End If

                        ' Every producer share row is written for every installment and linked to
                        ' the cod_parcela returned by that installment's insert.
                        For nx_rateio = 0 To ds.Tables("com_rateio").Rows.Count - 1
                            ' Inside this With, a bare .Item reads the share row. The installment
                            ' value has to be fetched explicitly from com_parcelas by nx_parcelas.
                            With ds.Tables("com_rateio").Rows(nx_rateio)
                                If wl_so_parcelas_cliente Then ' so parcelas cliente'
                                    cm_rateio_recebe.Parameters("pcod_parcela").Value = cod_parcela
                                    cm_rateio_recebe.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                                    cm_rateio_recebe.Parameters("prateio").Value = .Item("rateio")
                                    cm_rateio_recebe.Parameters("pvlprevisto").Value = 0  ' para nao influenciar na inadimplencia'
                                    cm_rateio_recebe.Parameters("pcod_proposta").Value = ds.Tables("ComCabec").Rows(0).Item("cod_proposta")
                                    ' The header id comes from the current copy, so shares of
                                    ' different copies never share a cod_cabec.
                                    cm_rateio_recebe.Parameters("pcod_cabec").Value = n_cod_cabec
                                    cm_rateio_recebe.Parameters("pvlrecebido").Value = 0
                                    cm_rateio_recebe.ExecuteNonQuery()
                                Else ' fluxo normal'
                                    cm_rateio.Parameters("pcod_parcela").Value = cod_parcela
                                    cm_rateio.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                                    cm_rateio.Parameters("prateio").Value = .Item("rateio")
                                    ' The share of the installment forecast, rounded to cents. For
                                    ' example, 150.00 at rateio 40 gives 60.00. Math.Round with a
                                    ' digit count uses its default midpoint rule, round half to
                                    ' even.
                                    cm_rateio.Parameters("pvlprevisto").Value = Math.Round(ds.Tables("com_parcelas").Rows(nx_parcelas).Item("vlprevisto") * .Item("rateio") / 100, 2)
                                    cm_rateio.Parameters("pcod_proposta").Value = ds.Tables("ComCabec").Rows(0).Item("cod_proposta")
                                    cm_rateio.Parameters("pcod_cabec").Value = n_cod_cabec
                                    cm_rateio.ExecuteNonQuery() ' INSERIR PREVISAO'
                                End If
                            End With
                        Next

                    End With
                Next

                ' Both are declared with initializers inside the copy loop, so they start fresh on
                ' each copy. The fixed day is then taken from the first due date of the plan.
                Dim qtd_dia_fixo_planocomissao As Integer = 0
                Dim wc_planocomissao_novadata_auxiliar As String = ""

                ' gerando vencimentos do seguro para as parcelas a receber'
                If wl_naoalterarparcelas = False Then

                    ' The header's qtd_parcelas sets how many due dates are made per copy; a value
                    ' of 0 or less makes none.
                    qtd_vcto = ds.Tables("ComCabec").Rows(0).Item("qtd_parcelas")
                    For nx_parcelas = 1 To qtd_vcto
                        ' The first due date comes straight from SegParcelas row 0. Its day of
                        ' month becomes the fixed day that later monthly steps try to keep.
                        If nx_parcelas = 1 Then ' vencimento 1 plano de comissao'
                            index_pseg = 0
                            data_aux = ds.tables("SegParcelas").rows(0).item("dtvencimento")
                            qtd_dia_fixo_planocomissao = data_aux.Day
                        Else
                            ' With a single plan row, every due date uses row 0 and steps forward
                            ' from the previous date.
                            If ds.Tables("SegParcelas").Rows.Count = 1 Then ' apenas 1 vencimento no plano de comissao
                                index_pseg = 0
                                ' tipo_data 1 steps by calendar month. Any other value steps by 30
                                ' days, so 10/01 gives 09/02.
                                If ds.Tables("ComCabec").Rows(0).Item("tipo_data") = 1 Then
                                    data_aux = data_aux.AddMonths(1)
                                    ' AddMonths can leave a fixed day of 29 or 30 on an earlier
                                    ' day after a short month, so outside February the date is
                                    ' rebuilt on the fixed day. For example, a date AddMonths left
                                    ' on 28/03 becomes 30/03. February dates go to ultimo_dia
                                    ' instead. Fixed days 1 to 28 match no case and keep what
                                    ' AddMonths produced.
                                    Select Case qtd_dia_fixo_planocomissao
                                        Case 29
                                            If data_aux.Month = 2 Then
                                                data_aux = ultimo_dia(data_aux)
                                            Else
                                                wc_planocomissao_novadata_auxiliar = "29/" & strzeron(data_aux.Month, 2) & "/" & strzeron(data_aux.Year, 4)
                                                ' The rebuilt text is parsed back with the same
                                                ' dd/MM/yyyy pattern it was assembled in.
                                                data_aux = Date.ParseExact(wc_planocomissao_novadata_auxiliar, "dd/MM/yyyy", Nothing)
                                            End If
                                        Case 30
                                            If data_aux.Month = 2 Then
                                                data_aux = ultimo_dia(data_aux)
                                            Else
                                                wc_planocomissao_novadata_auxiliar = "30/" & strzeron(data_aux.Month, 2) & "/" & strzeron(data_aux.Year, 4)
                                                data_aux = Date.ParseExact(wc_planocomissao_novadata_auxiliar, "dd/MM/yyyy", Nothing)
                                            End If
                                        Case 31
                                            ' A fixed day of 31 is always handed to ultimo_dia,
                                            ' whatever the month.
                                            data_aux = ultimo_dia(data_aux)
                                    End Select

                                Else
                                    ' The 30-day step ignores the fixed day, so dates drift across
                                    ' month ends.
                                    data_aux = data_aux.AddDays(30)
                                End If

                            Else
                                ' With two or more plan rows, the first due date uses row 0 and
                                ' every later one uses row 1. Rows past index 1 are never read.
                                index_pseg = 1
                                If nx_parcelas = 2 Then ' vencimento 2 plano de comissao'
                                    ' The second due date restarts from row 1's own date, and its
                                    ' day replaces the fixed day for the steps that follow.
                                    data_aux = ds.tables("SegParcelas").rows(1).item("dtvencimento")
                                    qtd_dia_fixo_planocomissao = data_aux.Day
                                Else
                                    ' Same stepping rules as the single-row branch above, starting
                                    ' from row 1's date.
                                    If ds.Tables("ComCabec").Rows(0).Item("tipo_data") = 1 Then
                                        data_aux = data_aux.AddMonths(1)
                                        Select Case qtd_dia_fixo_planocomissao
                                            Case 29
                                                If data_aux.Month = 2 Then
                                                    data_aux = ultimo_dia(data_aux)
                                                Else
                                                    wc_planocomissao_novadata_auxiliar = "29/" & strzeron(data_aux.Month, 2) & "/" & strzeron(data_aux.Year, 4)
                                                    data_aux = Date.ParseExact(wc_planocomissao_novadata_auxiliar, "dd/MM/yyyy", Nothing)
                                                End If
                                            Case 30
                                                If data_aux.Month = 2 Then
                                                    data_aux = ultimo_dia(data_aux)
                                                Else
                                                    wc_planocomissao_novadata_auxiliar = "30/" & strzeron(data_aux.Month, 2) & "/" & strzeron(data_aux.Year, 4)
                                                    data_aux = Date.ParseExact(wc_planocomissao_novadata_auxiliar, "dd/MM/yyyy", Nothing)
                                                End If
                                            Case 31
                                                data_aux = ultimo_dia(data_aux)
                                        End Select
                                    Else
                                        data_aux = data_aux.AddDays(30)
                                    End If
                                End If
                            End If
                        End If


                        ' gerar segundo calendario o vcto
                        With ds.Tables("SegParcelas").Rows(index_pseg)
                            ' The due-date chain in data_aux stays on the base calendar. Only this
                            ' value is shifted by n_ext months, so each copy's dates are the base
                            ' dates moved n_ext months later.
                            wc_novadatacalculo = data_aux
                            wc_novadatacalculo = wc_novadatacalculo.AddMonths(n_ext)


                            ' The proposal and header ids tie each due date to the same header as
                            ' this copy's installments.
                            cm_pseg.Parameters("pcod_proposta").Value = ds.Tables("ComCabec").Rows(0).Item("cod_proposta")
                            cm_pseg.Parameters("pcod_cabec").Value = n_cod_cabec
                            cm_pseg.Parameters("pcod_status").Value = 1 ' status em aberto '
                            cm_pseg.Parameters("pcod_formapagto").Value = .Item("cod_formapagto")

                            ' The due-date number depends on cod_tipolanca. Type 1 numbers 1 to
                            ' qtd_parcelas, type 5 continues from the first installment number
                            ' using the running counter, and any other type gives every due date
                            ' of a copy the first installment number plus n_ext.
                            Select Case ds.Tables("ComCabec").Rows(0).Item("cod_tipolanca")
                                Case 1 ' normal'
                                    cm_pseg.Parameters("pnparcela").Value = nx_parcelas
                                Case 5 ' tarifa'
                                    ' Example: first nparcela 4, qtd_parcelas 2 and wn_replicar 1
                                    ' give due dates 4 and 5 on the launch and 6 and 7 on the
                                    ' copy.
                                    cm_pseg.Parameters("pnparcela").Value = ds.Tables("com_parcelas").Rows(0).Item("nparcela") + n_cod_vcto_tipo5
                                    n_cod_vcto_tipo5 += 1
                                Case Else ' outros que virao daqui pra frente
                                    cm_pseg.Parameters("pnparcela").Value = ds.Tables("com_parcelas").Rows(0).Item("nparcela") + n_ext
                            End Select

                            cm_pseg.Parameters("pdtvencimento").Value = data12(wc_novadatacalculo)
                            ' The value comes from the plan row, not from the installment, so
                            ' every due date using the same row carries the same amount.
                            cm_pseg.Parameters("pvalor").Value = .Item("valor")

                            ' tipodado decides which payment fields carry data: N none, B bank
                            ' account, C card. Fields the chosen kind does not use are written as
                            ' NULL codes or empty text. Any other tipodado assigns none of these
                            ' parameters in this pass.
                            Select Case .Item("tipodado")
                                Case "N" ' nada'
                                    cm_pseg.Parameters("pcod_banco").Value = DBNull.Value
                                    cm_pseg.Parameters("pcod_pessoa").Value = DBNull.Value
                                    cm_pseg.Parameters("pcod_bandeira").Value = DBNull.Value
                                    cm_pseg.Parameters("pagencia").Value = ""
                                    cm_pseg.Parameters("pconta").Value = ""
                                    cm_pseg.Parameters("pcpfcnpj").Value = ""
                                    cm_pseg.Parameters("pncartao").Value = ""
                                    cm_pseg.Parameters("pvalidade").Value = ""
                                    cm_pseg.Parameters("pobscartao").Value = ""
                                Case "B" ' banco
                                    cm_pseg.Parameters("pcod_banco").Value = .Item("cod_banco")
                                    cm_pseg.Parameters("pcod_pessoa").Value = .Item("cod_pessoa")
                                    cm_pseg.Parameters("pcod_bandeira").Value = DBNull.Value
                                    cm_pseg.Parameters("pagencia").Value = .Item("agencia")
                                    cm_pseg.Parameters("pconta").Value = .Item("conta")
                                    cm_pseg.Parameters("pcpfcnpj").Value = .Item("cpfcnpj")
                                    cm_pseg.Parameters("pncartao").Value = ""
                                    cm_pseg.Parameters("pvalidade").Value = ""
                                    cm_pseg.Parameters("pobscartao").Value = ""
                                Case "C" ' cartao'
                                    cm_pseg.Parameters("pcod_banco").Value = DBNull.Value
                                    cm_pseg.Parameters("pcod_pessoa").Value = DBNull.Value
                                    cm_pseg.Parameters("pcod_bandeira").Value = .Item("cod_bandeira")
                                    cm_pseg.Parameters("pagencia").Value = ""
                                    cm_pseg.Parameters("pconta").Value = ""
                                    cm_pseg.Parameters("pcpfcnpj").Value = ""
                                    cm_pseg.Parameters("pncartao").Value = .Item("ncartao")
                                    cm_pseg.Parameters("pvalidade").Value = .Item("validade")
                                    cm_pseg.Parameters("pobscartao").Value = .Item("obscartao")

                            End Select

                            ' Writes one seg_parcelas row per due date per copy. For example,
                            ' qtd_parcelas 3 and wn_replicar 1 give six rows.
                            cm_pseg.ExecuteNonQuery()
                        End With

                    Next

                End If

            Next


            'gravar contas'
            If ds.Tables.Contains("clientes_contas") Then
                ' Accounts are inserted once per call, after all copies, inside the same
                ' transaction. Each one gets a fixed obs text.
                For nx_parcelas = 0 To ds.Tables("clientes_contas").Rows.Count - 1
                    With ds.Tables("clientes_contas").Rows(nx_parcelas)
                        If Trim(.Item("agencia")) <> "" And Trim(.Item("conta")) <> "" Then ' grava apenas com agencia e conta'
                            cm_contas.Parameters("pcodcli").Value = .Item("codcli")
                            cm_contas.Parameters("pcodbanco").Value = .Item("codbanco")
                            cm_contas.Parameters("pagencia").Value = .Item("agencia")
                            cm_contas.Parameters("pconta").Value = .Item("conta")
                            cm_contas.Parameters("pcodpessoa").Value = .Item("codpessoa")
                            cm_contas.Parameters("pcpfcnpj").Value = .Item("cpfcnpj")
                            cm_contas.Parameters("pobs").Value = "INCLUSÃO AUTOMÁTICA"
                            cm_contas.ExecuteNonQuery()
                        End If
                    End With
                Next
            End If

            If ds.Tables.Contains("clientes_cartoes") Then
                ' Cards follow the same once-per-call rule as accounts. A row is skipped when its
                ' card number is blank after trimming.
                For nx_parcelas = 0 To ds.Tables("clientes_cartoes").Rows.Count - 1
                    With ds.Tables("clientes_cartoes").Rows(nx_parcelas)

                        If Trim(.Item("ncartao")) <> "" Then ' grava apenas com numero do cartao'
                            cm_cartoes.Parameters("pcodcli").Value = .Item("codcli")
                            cm_cartoes.Parameters("pcodbandeira").Value = .Item("codbandeira")
                            cm_cartoes.Parameters("pncartao").Value = .Item("ncartao")
                            cm_cartoes.Parameters("pvalidade").Value = .Item("validade")
                            cm_cartoes.Parameters("pobs").Value = "INCLUSÃO AUTOMÁTICA"
                            cm_cartoes.ExecuteNonQuery()
                        End If


                    End With
                Next
            End If

            ' Skipped when wc_tab_pl is empty, which leaves the stored parameter unchanged.
            If wc_tab_pl <> "" Then
                cm_parametros_update.ExecuteNonQuery()
            End If


            ' The commit is the last database step, and vf turns True only after it succeeds. Any
            ' failure above leaves dt with vf False.
            transacao_web.Commit()

            fechar_cn(cn)

            dt.Rows(0).Item("mensagem") = ""
            dt.Rows(0).Item("vf") = True


        Catch ex As Exception
            ' The rollback undoes every insert, update and delete of all copies. If the rollback
            ' itself throws, the inner Catch closes the connection and returns a generic message
            ' instead of the original error.
            Try
                transacao_web.Rollback()
                fechar_cn(cn)
                ' The original exception text passes through mensagem_erro_comum with wc_registro
                ' before it is returned.
                dt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0).Item("vf") = False
            Catch
                fechar_cn(cn)
                dt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0).Item("vf") = False
            End Try
        End Try

        ' Reached on success and on every failure caught by the second Try; only a connection
        ' failure returns earlier.
        Return dt

    End Function

End Module
