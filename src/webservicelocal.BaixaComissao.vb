' Settles a batch of commission instalments inside one SQL Server transaction. Each row of tbBaixa
' marks its com_parcelas row as received, splits the amount among the producers in com_rateio, and
' appends one running-balance entry per producer to com_extrato. On request, a row also copies its
' commission header and next instalment one month forward (automatica). A leftover balance goes
' either into a new instalment (destinosaldo G) or onto the next open one (destinosaldo A). Every
' SqlCommand is built once with typed parameters, bound to the same transaction after the
' connection opens, and reused for each row by resetting its parameter values. The result is
' reported in a one-row retorno table whose vf column is set True only on the commit path.
Imports SyteLio.dsRetornoWeb
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Returns the retorno table on every path. tbBaixa must carry codigo, cod_cabec, nparcela,
    ''' vlrecebe, dtrecebe, faturaseguradora, datafaturaseguradora, obs, automatica, temsaldo,
    ''' destinosaldo, vlsaldo and dtprevistasaldogerar. wn_impostoretido is written only when it is
    ''' above zero, and wn_usuario is stamped on every extrato entry. An empty tbBaixa skips the
    ''' loop, commits an empty transaction and reports success.
    ''' </summary>
    Function frmBaixaComissao_Baixar(wc_registro As String, wn_usuario As Integer, wn_impostoretido As Single, tbBaixa As DataTable) As DataTable
        'ESTA ROTINA TAMBÉM É UMA COPIA DO WEBSERVICE
        'NO LOCAL SÓ TERÁ MENSAGENS DE ERRO DE ACORDO COM AS EXCESSÇÕES

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tbRetorno As New retornoDataTable

        ' These working tables are reused for every baixa row. Each is cleared before its Fill,
        ' because Fill adds rows to whatever the table already holds, and without the clear, rows
        ' from the previous baixa row would be processed again.
        Dim tbRateio As New DataTable("RegistrosRateioParcela")
        Dim tbCabec As New DataTable("com_cabec")
        Dim tbParcelas As New DataTable("com_parcelas")
        Dim tbParcelas1 As New DataTable("com_parcelas_ultima")
        Dim tbRateioProxima As New DataTable("com_rateioproxima")
        Dim tbSegParcelas As New DataTable("seg_parcelas")

        Dim adc As SqlDataAdapter = New SqlDataAdapter()

        ' Starts in the failure state: codigo 0, empty message, vf False. Each early return and
        ' catch rewrites all three columns, and only the commit path sets vf to True.
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0).Item("codigo") = 0
        tbRetorno.Rows(0).Item("mensagem") = ""
        tbRetorno.Rows(0).Item("vf") = False

        '(0) COMISSÕES A RECEBER
        Dim cmdCRUDComissao As New SqlCommand
        cmdCRUDComissao.Connection = cn
        ' Status 2 marks the instalment as received. cmdProxParcela looks only at status 1, so an
        ' instalment settled by an earlier row of the same batch can no longer receive an A
        ' balance.
        cmdCRUDComissao.CommandText = "update com_parcelas set cod_status=2,dtrecebe=@pdtrecebe,vlrecebe=@pvlrecebe," &
                                      "faturaseguradora=@pfaturaseguradora,datafaturaseguradora=@pdatafaturaseguradora," &
                                       "dtmovimento=@pdtmovimento where codigo=@pcodigo"
        cmdCRUDComissao.Parameters.Add("pdtrecebe", SqlDbType.SmallDateTime)
        cmdCRUDComissao.Parameters.Add("pvlrecebe", SqlDbType.Decimal)
        cmdCRUDComissao.Parameters.Add("pfaturaseguradora", SqlDbType.VarChar)
        cmdCRUDComissao.Parameters.Add("pdatafaturaseguradora", SqlDbType.SmallDateTime)
        cmdCRUDComissao.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmdCRUDComissao.Parameters.Add("pcodigo", SqlDbType.Int)

        '(1) CONSULTAR RATEIO
        Dim cmdConsultaRateio As New SqlCommand
        cmdConsultaRateio.Connection = cn
        ' rateio is each producer's percentage of the instalment. The query has no ORDER BY, so
        ' the row that comes back first, which later absorbs the rounding remainder, depends on
        ' the order the server returns.
        cmdConsultaRateio.CommandText = "select codigo,cod_produtor,rateio,vlrecebido,cod_proposta,vlprevisto from com_rateio where cod_parcela=@pcod_parcela"
        cmdConsultaRateio.Parameters.Add("pcod_parcela", SqlDbType.Int)

        '(2) CRÉDITA O VALOR RECEBIDO NO PRODUTOR NO CAMPO VLRECEBIDO
        Dim cmdCRUDRateio As New SqlCommand
        cmdCRUDRateio.Connection = cn
        cmdCRUDRateio.CommandText = "update com_rateio set vlrecebido=@pvlrecebido where codigo=@pcodigo"
        cmdCRUDRateio.Parameters.Add("pvlrecebido", SqlDbType.Decimal)
        cmdCRUDRateio.Parameters.Add("pcodigo", SqlDbType.Int)

        '(3) CONSULTAR SALDO ANTERIOR DO PRODUTOR
        Dim rdrConsultaProdSaldoAnterior As SqlDataReader
        Dim cmdConsultaProdSaldoAnterior As New SqlCommand
        cmdConsultaProdSaldoAnterior.Connection = cn
        ' updlock with holdlock keeps the producer's latest extrato row locked until the
        ' transaction ends. Another session computing a balance for the same producer then waits,
        ' instead of reading the same previous saldo and writing a duplicate running total. The
        ' highest codigo is taken as the latest entry.
        cmdConsultaProdSaldoAnterior.CommandText = "select top 1 saldo from com_extrato with (updlock,holdlock) where cod_produtor=@pcod_produtor order by codigo desc"
        cmdConsultaProdSaldoAnterior.Parameters.Add("pcod_produtor", SqlDbType.Int)

        '(4) INSERE EXTRATO PRODUTORES
        Dim cmdCRUDExtrato As New SqlCommand
        cmdCRUDExtrato.Connection = cn
        ' Each entry stores the new running saldo directly, so the balance is cumulative per
        ' producer and depends on entries being inserted in the order they are computed.
        cmdCRUDExtrato.CommandText = "insert into com_extrato (descricao,data,hora,cod_produtor,cod_usuario,tipodc,valorc,valord,saldo,cod_origem,dtrecebecomissao) values (@pdescricao,@pdata,@phora,@pcod_produtor,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo,@pcod_origem,@pdtrecebecomissao)"
        cmdCRUDExtrato.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdCRUDExtrato.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmdCRUDExtrato.Parameters.Add("phora", SqlDbType.VarChar)
        cmdCRUDExtrato.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmdCRUDExtrato.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdCRUDExtrato.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmdCRUDExtrato.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmdCRUDExtrato.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmdCRUDExtrato.Parameters.Add("psaldo", SqlDbType.Decimal)
        cmdCRUDExtrato.Parameters.Add("pcod_origem", SqlDbType.Int)
        cmdCRUDExtrato.Parameters.Add("pdtrecebecomissao", SqlDbType.Date)

        '(5) DEFINE IMPOSTO RETIDO NO CABECALHO DE COMISSÕES E VALOR DE COMISSÃO BRUTA (PARA FICAR COMO REFERÊNCIA)
        Dim cmdCRUDCabec As New SqlCommand
        cmdCRUDCabec.Connection = cn
        ' valorcomissao receives the amount just received for the row, not the header's own stored
        ' value.
        cmdCRUDCabec.CommandText = "update com_cabec set impostoretido=@pimpostoretido,valorcomissao=@pvalorcomissao where codigo=@pcodigo"
        cmdCRUDCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdCRUDCabec.Parameters.Add("pimpostoretido", SqlDbType.Decimal)
        cmdCRUDCabec.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)

        '(6) PARA CRIAR PARCELAS AUTOMATICAS
        Dim cmdConsultaCabec As New SqlCommand
        cmdConsultaCabec.Connection = cn
        cmdConsultaCabec.CommandText = "select * from com_cabec where codigo=@pcodigo"
        cmdConsultaCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        'PARA CRIAR PARCELAS AUTOMATICAS
        Dim cmdConsultaParcela As New SqlCommand
        cmdConsultaParcela.Connection = cn
        cmdConsultaParcela.CommandText = "select * from com_parcelas where codigo=@pcodigo"
        cmdConsultaParcela.Parameters.Add("pcodigo", SqlDbType.Int)

        '(7) PARA ATUALIZAR A QUANTIDADE DE PARCELAS RECEBIDAS
        Dim cmdUpdCabec As New SqlCommand
        cmdUpdCabec.Connection = cn
        ' Increments in place on the server, so two G rows for the same header in one batch add
        ' two.
        cmdUpdCabec.CommandText = "update com_cabec set qtd_comissao=qtd_comissao+1 where codigo=@pcodigo"
        cmdUpdCabec.Parameters.Add("pcodigo", SqlDbType.Int)

        '(8) RECUPERAR ÚLTIMA PARCELA (CASO SEJA DETERMINADO O DESTINO DE SALDO PARA G)
        Dim cmdUltimaParcela As New SqlCommand
        cmdUltimaParcela.Connection = cn
        ' Sorted by nparcela descending so that Rows(0) is the highest-numbered instalment of the
        ' header, which the G branch extends by one.
        cmdUltimaParcela.CommandText = "select * from com_parcelas where cod_cabec=@pcod_cabec order by nparcela desc"
        cmdUltimaParcela.Parameters.Add("pcod_cabec", SqlDbType.Int)

        'INSERE NOVO CABEÇALHO DE COMISSÕES (PARCELAS AUTOMÁTICAS)
        Dim cmdInsereCabec As New SqlCommand
        cmdInsereCabec.Connection = cn
        ' scope_identity returns the identity created by this insert in the same scope, and
        ' inserts made by triggers on other tables do not affect it. The cast to int lets
        ' ExecuteScalar fill the Integer ln_codcabec.
        cmdInsereCabec.CommandText = "insert into com_cabec (cod_proposta,cod_tipolanca,qtd_parcelas,dtproducao,premioliquido,custoapolice,adicional,iof,impostoretido,parcelacalculo,comissaobruta,desconto,comissaotrab,cod_dc,qtd_comissao,valorcomissao,tipo_data,tipo_segunda,obs) values (@pcod_proposta,@pcod_tipolanca,@pqtd_parcelas,@pdtproducao,@ppremioliquido,@pcustoapolice,@padicional,@piof,@pimpostoretido,@pparcelacalculo,@pcomissaobruta,@pdesconto,@pcomissaotrab,@pcod_dc,@pqtd_comissao,@pvalorcomissao,@ptipo_data,@ptipo_segunda,@pobs); select cast(scope_identity() as int)"
        cmdInsereCabec.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmdInsereCabec.Parameters.Add("pcod_tipolanca", SqlDbType.Int)
        cmdInsereCabec.Parameters.Add("pqtd_parcelas", SqlDbType.Int)
        cmdInsereCabec.Parameters.Add("pdtproducao", SqlDbType.SmallDateTime)
        cmdInsereCabec.Parameters.Add("ppremioliquido", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("pcustoapolice", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("padicional", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("piof", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("pimpostoretido", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("pparcelacalculo", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("pcomissaobruta", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("pcomissaotrab", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("pcod_dc", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("pqtd_comissao", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
        cmdInsereCabec.Parameters.Add("ptipo_data", SqlDbType.Int)
        cmdInsereCabec.Parameters.Add("ptipo_segunda", SqlDbType.Int)
        cmdInsereCabec.Parameters.Add("pobs", SqlDbType.VarChar)

        '(10) INSERE PARCELAS (10 É A ÚLTIMA, APENAS INSERE A PRÓXIMA PARCELA)
        Dim cmdInserePagar As New SqlCommand
        cmdInserePagar.Connection = cn
        ' Shared by the automatic branch (new header, automatica 1) and the G branch (same header,
        ' automatica 0). Both read the new instalment's identity through ExecuteScalar.
        cmdInserePagar.CommandText = "insert into com_parcelas (cod_cabec,cod_status,nparcela,dtprevista,vlprevisto,cod_proposta,automatica) values (@pcod_cabec,@pcod_status,@pnparcela,@pdtprevista,@pvlprevisto,@pcod_proposta,@pautomatica); select cast(scope_identity() as int)"
        cmdInserePagar.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdInserePagar.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdInserePagar.Parameters.Add("pnparcela", SqlDbType.Int)
        cmdInserePagar.Parameters.Add("pdtprevista", SqlDbType.SmallDateTime)
        cmdInserePagar.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cmdInserePagar.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmdInserePagar.Parameters.Add("pautomatica", SqlDbType.Bit)

        '(12) INSERIR RATEIO EM NOVAS PARCELAS QUANDO GERAR PARCELAS AUTOMÁTICAS
        Dim cmdInsereRateio As New SqlCommand
        cmdInsereRateio.Connection = cn
        cmdInsereRateio.CommandText = "insert into com_rateio (cod_parcela,cod_produtor,rateio,vlprevisto,cod_proposta,cod_cabec) values (@pcod_parcela,@pcod_produtor,@prateio,@pvlprevisto,@pcod_proposta,@pcod_cabec)"
        cmdInsereRateio.Parameters.Add("pcod_parcela", SqlDbType.Int)
        cmdInsereRateio.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmdInsereRateio.Parameters.Add("prateio", SqlDbType.Decimal)
        cmdInsereRateio.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cmdInsereRateio.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmdInsereRateio.Parameters.Add("pcod_cabec", SqlDbType.Int)

        '(13) RECUPERAR O CÓDIGO DO RATEIO DA ÚLTIMA PARCELA EM ABERTO DO MESMO PRODUTOR
        Dim cmdConsultaRateioParcProdutor As New SqlCommand
        cmdConsultaRateioParcProdutor.Connection = cn
        ' Picks the rateio row with the lowest codigo of the given instalment. The G branch uses
        ' it to choose which producer receives the rounding difference.
        cmdConsultaRateioParcProdutor.CommandText = "select top 1 codigo from com_rateio where cod_parcela=@pcod_parcela order by codigo"
        cmdConsultaRateioParcProdutor.Parameters.Add("pcod_parcela", SqlDbType.Int)

        '(14) Lançar o saldo de comissão na última parcela de mesmo produtor
        'VERIFICAR DIFERENÇA PARA MESMO PRODUTOR EM OUTRA PARCELA
        Dim cmdUpdDiferençaCom As New SqlCommand
        cmdUpdDiferençaCom.Connection = cn
        ' Adds to vlprevisto instead of overwriting it, so a negative pdiferenca reduces the
        ' stored value.
        cmdUpdDiferençaCom.CommandText = "update com_rateio set vlprevisto=vlprevisto+@pdiferenca where codigo=@pcodigo"
        cmdUpdDiferençaCom.Parameters.Add("pdiferenca", SqlDbType.Decimal)
        cmdUpdDiferençaCom.Parameters.Add("pcodigo", SqlDbType.Int)
        'PARA MESMO PRODUTOR VERIFICAR PRÓXIMA COMISSÃO EM ABERTO
        Dim rdrProxParcela As SqlDataReader
        Dim cmdProxParcela As New SqlCommand
        cmdProxParcela.Connection = cn
        ' Finds the open instalment (status 1) of the same header that comes right after the
        ' current one by nparcela. It excludes the current row's own codigo and returns nothing
        ' when none is left.
        cmdProxParcela.CommandText = "select top 1 codigo from com_parcelas where cod_cabec=@pcod_cabec and codigo<>@pcodigo and nparcela>@pnparcela and cod_status=1 order by nparcela"
        cmdProxParcela.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdProxParcela.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdProxParcela.Parameters.Add("pnparcela", SqlDbType.Int)
        'LANÇANDO SALDO NA PARCELA DO MESMO PRODUTOR
        Dim cmdUpSaldoEtapa As New SqlCommand
        cmdUpSaldoEtapa.Connection = cn
        ' Adds the balance to the instalment's current vlprevisto. cmdValorParcela then reads back
        ' the new total, and the producers' shares are recomputed from that total.
        cmdUpSaldoEtapa.CommandText = "update com_parcelas set vlprevisto=vlprevisto+@psaldo where codigo=@pcodigo"
        cmdUpSaldoEtapa.Parameters.Add("psaldo", SqlDbType.Decimal)
        cmdUpSaldoEtapa.Parameters.Add("pcodigo", SqlDbType.Int)
        'PEGAR VALOR DA PARCELA PARA AJUSTAR VALOR DO RATEIO
        Dim cmdValorParcela As New SqlCommand
        cmdValorParcela.Connection = cn
        cmdValorParcela.CommandText = "select vlprevisto from com_parcelas where codigo=@pcodigo"
        cmdValorParcela.Parameters.Add("pcodigo", SqlDbType.Int)
        'PEGAR O RATEIO
        Dim cmdRateioQuery As New SqlCommand
        cmdRateioQuery.Connection = cn
        cmdRateioQuery.CommandText = "select codigo,rateio from com_rateio where cod_parcela=@pcod_parcela"
        cmdRateioQuery.Parameters.Add("pcod_parcela", SqlDbType.Int)
        'ATUALIZAR VALOR PREVISTO NO RATEIO
        Dim cmdUpdateRateio As New SqlCommand
        cmdUpdateRateio.Connection = cn
        cmdUpdateRateio.CommandText = "update com_rateio set vlprevisto=@pvlprevisto where codigo=@pcodigo"
        cmdUpdateRateio.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cmdUpdateRateio.Parameters.Add("pcodigo", SqlDbType.Int)

        '(15) RECUPERAR ÚLTIMA PARCELA E CRIAR QUANDO VALOR RECEBIDO FOR MENOR
        Dim cmdSegUltimaParcela As New SqlCommand
        cmdSegUltimaParcela.Connection = cn
        ' Sorted descending so that Rows(0) is the header's last seg_parcelas instalment, whose
        ' payment details are copied to the new header.
        cmdSegUltimaParcela.CommandText = "select * from seg_parcelas where cod_cabec=@pcod_cabec order by nparcela desc"
        cmdSegUltimaParcela.Parameters.Add("pcod_cabec", SqlDbType.Int)

        '(16) INSERE PARCELAS DE FORMA PARCIAL
        Dim cmdInserePagarSeg As New SqlCommand
        cmdInserePagarSeg.Connection = cn
        cmdInserePagarSeg.CommandText = "insert into seg_parcelas (cod_proposta,cod_cabec,cod_status,cod_formapagto,cod_banco,cod_bandeira,cod_pessoa,nparcela,dtvencimento,valor,agencia,conta,cpfcnpj,ncartao,validade,obscartao) values (@pcod_proposta,@pcod_cabec,@pcod_status,@pcod_formapagto,@pcod_banco,@pcod_bandeira,@pcod_pessoa,@pnparcela,@pdtvencimento,@pvalor,@pagencia,@pconta,@pcpfcnpj,@pncartao,@pvalidade,@pobscartao)"
        cmdInserePagarSeg.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmdInserePagarSeg.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmdInserePagarSeg.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdInserePagarSeg.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmdInserePagarSeg.Parameters.Add("pcod_banco", SqlDbType.Int)
        cmdInserePagarSeg.Parameters.Add("pcod_bandeira", SqlDbType.Int)
        cmdInserePagarSeg.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        cmdInserePagarSeg.Parameters.Add("pnparcela", SqlDbType.Int)
        cmdInserePagarSeg.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cmdInserePagarSeg.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdInserePagarSeg.Parameters.Add("pagencia", SqlDbType.VarChar)
        cmdInserePagarSeg.Parameters.Add("pconta", SqlDbType.VarChar)
        cmdInserePagarSeg.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cmdInserePagarSeg.Parameters.Add("pncartao", SqlDbType.VarChar)
        cmdInserePagarSeg.Parameters.Add("pvalidade", SqlDbType.VarChar)
        cmdInserePagarSeg.Parameters.Add("pobscartao", SqlDbType.VarChar)

        ' These accumulators and ids are declared once for the whole batch. Each is reassigned
        ' before use within a row, except ln_codrateio, which takes the first rateio codigo of the
        ' current row.
        Dim trn As SqlTransaction
        Dim np_saldo As Decimal = 0
        Dim ln_codparc As Integer
        Dim ln_codrateio As Integer
        Dim nf_vlrecebido As Decimal = 0
        Dim nf_parcelarecebe As Decimal = 0
        Dim nf_vlrecebido_rateio As Decimal = 0
        Dim nf_saldo As Decimal = 0
        Dim dtRecebe As Date
        Dim ln_codcabec As Integer
        Dim nf_vlprevisto As Decimal
        Dim ln_codparc_query As Integer

        Try
            ' If opening the connection or starting the transaction throws, no transaction exists
            ' yet. The catch below therefore only closes the connection and returns a failure,
            ' with no rollback.
            Rotinas.abrir_cnSQL(cn)
            trn = cn.BeginTransaction
            ' Every command must be enlisted, because SqlClient refuses to run a command on a
            ' connection with a pending local transaction unless its Transaction property points
            ' to that transaction.
            cmdCRUDComissao.Transaction = trn
            cmdConsultaRateio.Transaction = trn
            cmdCRUDRateio.Transaction = trn
            cmdConsultaProdSaldoAnterior.Transaction = trn
            cmdCRUDExtrato.Transaction = trn
            cmdCRUDCabec.Transaction = trn
            cmdConsultaCabec.Transaction = trn
            cmdConsultaParcela.Transaction = trn
            cmdUpdCabec.Transaction = trn
            cmdUltimaParcela.Transaction = trn
            cmdInsereCabec.Transaction = trn
            cmdInserePagar.Transaction = trn
            cmdInsereRateio.Transaction = trn
            cmdConsultaRateioParcProdutor.Transaction = trn
            cmdUpdDiferençaCom.Transaction = trn
            cmdProxParcela.Transaction = trn
            cmdUpSaldoEtapa.Transaction = trn
            cmdValorParcela.Transaction = trn
            cmdRateioQuery.Transaction = trn
            cmdUpdateRateio.Transaction = trn
            cmdSegUltimaParcela.Transaction = trn
            cmdInserePagarSeg.Transaction = trn
        Catch ex As Exception
            ' Returns right away, so none of the baixa rows is touched when the connection cannot
            ' be set up.
            Rotinas.fechar_cn(cn)
            tbRetorno.Rows(0).Item("codigo") = 0
            tbRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0).Item("vf") = False
            Return tbRetorno
        End Try

        'VERIFICAÇÃO DE PRÓXIMA PARCELA (NÃO PODE PERMITIR SALVAR CASO NÃO EXISTA PRÓXIMA PARCELA EM ABERTO)
        Try
            ' Declared outside the row loop. It is set again only for rows with temsaldo S and
            ' destinosaldo A, which are also the only rows whose A branch reads it.
            Dim ln_prox_parcela As Integer
            ' Each row's next open parcel, used by its "A" branch below, is looked up before the
            ' row's own writes. Without one, the rollback discards the rows already written.
            For n1 As Integer = 0 To tbBaixa.Rows.Count - 1
                With tbBaixa.Rows(n1)
                    If .Item("temsaldo") = "S" Then
                        If .Item("destinosaldo") = "A" Then
                            ln_prox_parcela = 0
                            cmdProxParcela.Parameters("pcod_cabec").Value = .Item("cod_cabec")
                            cmdProxParcela.Parameters("pcodigo").Value = .Item("codigo")
                            cmdProxParcela.Parameters("pnparcela").Value = .Item("nparcela")
                            ' The reader runs inside the transaction, so it sees the status
                            ' changes and inserts made by earlier rows of this batch. It must be
                            ' closed before any other command runs on the same connection.
                            rdrProxParcela = cmdProxParcela.ExecuteReader
                            If rdrProxParcela.Read Then
                                ln_prox_parcela = rdrProxParcela.GetInt32(0)
                            End If
                            rdrProxParcela.Close()
                            If ln_prox_parcela = 0 Then 'NÃO EXISTE PRÓXIMA PARCELA EM ABERTO PARA JOGAR O SALDO
                                trn.Rollback()
                                Rotinas.fechar_cn(cn)
                                tbRetorno.Rows(0).Item("codigo") = 0
                                tbRetorno.Rows(0).Item("mensagem") = "NÃO EXISTE PRÓXIMA PARCELA EM ABERTO PARA FAZER O AJUSTE DE SALDO."
                                tbRetorno.Rows(0).Item("vf") = False
                                Return tbRetorno
                            End If
                        End If
                    End If
                    ' The received amount is rounded to cents once, and every later split uses
                    ' this rounded value. nf_vlrecebido starts equal to it and drops as each
                    ' producer's share is assigned, leaving only the unassigned remainder.
                    nf_parcelarecebe = Math.Round(.Item("vlrecebe"), 2)
                    nf_vlrecebido = nf_parcelarecebe

                    'ATUALIZAR RECEBIMENTO DA COMISSÃO EM COM_PARCELAS
                    cmdCRUDComissao.Parameters("pdtrecebe").Value = data12(.Item("dtrecebe"))
                    cmdCRUDComissao.Parameters("pvlrecebe").Value = nf_parcelarecebe
                    cmdCRUDComissao.Parameters("pfaturaseguradora").Value = .Item("faturaseguradora")
                    cmdCRUDComissao.Parameters("pdatafaturaseguradora").Value = data12(.Item("datafaturaseguradora"))
                    ' dtmovimento is the processing date, while dtrecebe and datafaturaseguradora
                    ' come from the baixa row supplied by the caller.
                    cmdCRUDComissao.Parameters("pdtmovimento").Value = data12(Today)
                    cmdCRUDComissao.Parameters("pcodigo").Value = .Item("codigo")
                    cmdCRUDComissao.ExecuteNonQuery()

                    'PROCESSO DE CONSULTA DE RATEIO
                    tbRateio.Rows.Clear()
                    cmdConsultaRateio.Parameters("pcod_parcela").Value = .Item("codigo")
                    ' A new adapter is built around the same command for each Fill. The adapter
                    ' reuses the command's transaction and its current pcod_parcela value.
                    adc = New SqlDataAdapter(cmdConsultaRateio)
                    adc.Fill(tbRateio)
                    'AMARRAR DIFERENÇA DO VALOR RECEBIDO (MESMO PRODUTOR)
                    For n2 As Integer = 0 To tbRateio.Rows.Count - 1
                        ' Remembers the codigo of the first rateio row returned, so the rounding
                        ' remainder computed after the loop can be credited to that same producer.
                        If n2 = 0 Then ln_codrateio = tbRateio.Rows(n2).Item("codigo")
                        ' Example: with 10.00 received and rateios of 33.33, 33.33 and 33.34, the
                        ' shares are 3.333, 3.333 and 3.334, which round to 3.33 each. That
                        ' assigns 9.99 and leaves 0.01 in nf_vlrecebido.
                        nf_vlrecebido_rateio = nf_parcelarecebe * tbRateio.Rows(n2).Item("rateio") / 100
                        nf_vlrecebido_rateio = Math.Round(nf_vlrecebido_rateio, 2)
                        cmdCRUDRateio.Parameters("pvlrecebido").Value = nf_vlrecebido_rateio
                        cmdCRUDRateio.Parameters("pcodigo").Value = tbRateio.Rows(n2).Item("codigo")
                        cmdCRUDRateio.ExecuteNonQuery()

                        'BAIXA O VALOR DESTA PARCELA EM COM_PARCELAS.VLRECEBE 
                        nf_vlrecebido -= nf_vlrecebido_rateio

                        ' The in-memory row is updated as well, because the extrato loop below
                        ' reads vlrecebido from tbRateio and not from the database.
                        tbRateio.Rows(n2).Item("vlrecebido") = nf_vlrecebido_rateio
                    Next
                    ' Only resets the row states. No adapter update follows, so this has no effect
                    ' on the database.
                    tbRateio.AcceptChanges()

                    'CALCULAR SOBRA PARCELA
                    nf_vlrecebido = Math.Round(nf_vlrecebido, 2)
                    ' The remainder goes to the first rateio row, both in the database and in
                    ' memory. In the example above, that row becomes 3.34. This also covers
                    ' rateios that do not add up to 100: a single producer at 90 receiving 100.00
                    ' first gets 90.00 and then the remaining 10.00.
                    If nf_vlrecebido <> 0 Then
                        cmdCRUDRateio.Parameters("pvlrecebido").Value = tbRateio.Rows(0).Item("vlrecebido") + nf_vlrecebido
                        cmdCRUDRateio.Parameters("pcodigo").Value = ln_codrateio
                        cmdCRUDRateio.ExecuteNonQuery()
                        tbRateio.Rows(0).Item("vlrecebido") += nf_vlrecebido
                    End If

                    'PROCESSAR EXTRATO VIA DATATABLE, FAZENDO LOOP
                    For i As Integer = 0 To tbRateio.Rows.Count - 1
                        With tbRateio.Rows(i)
                            ' Reset for each producer, so a producer with no earlier extrato entry
                            ' starts from zero.
                            np_saldo = 0
                            'PENDURANDO SALDO ANTERIOR
                            cmdConsultaProdSaldoAnterior.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                            rdrConsultaProdSaldoAnterior = cmdConsultaProdSaldoAnterior.ExecuteReader
                            If rdrConsultaProdSaldoAnterior.Read Then
                                np_saldo = rdrConsultaProdSaldoAnterior.GetValue(0)
                            End If
                            rdrConsultaProdSaldoAnterior.Close()
                            ' Example: a last saldo of 500.00 plus a share of 3.34 gives 503.34; a
                            ' share of -20.00 gives 480.00. Either way, the new entry's saldo is
                            ' the previous one plus the signed share.
                            np_saldo += .Item("vlrecebido")

                            'INSERÇÃO DE INFORMAÇÕES NO EXTRATO
                            cmdCRUDExtrato.Parameters("pdata").Value = data12(Today)
                            ' The time of day is stored as text, built from the current hour and
                            ' minute, each passed through strzeron with width 2 and joined by a
                            ' colon.
                            cmdCRUDExtrato.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
                            cmdCRUDExtrato.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                            cmdCRUDExtrato.Parameters("pcod_usuario").Value = wn_usuario
                            ' Only a positive share is recorded as a credit. Zero and negative
                            ' shares take the debit branch, where valord receives the share as it
                            ' stands, with its sign.
                            If .Item("vlrecebido") > 0 Then
                                ' A non-empty obs on the baixa row replaces the default
                                ' description for every producer's entry of that row.
                                If tbBaixa.Rows(n1).Item("obs") = "" Then
                                    cmdCRUDExtrato.Parameters("pdescricao").Value = "RECEBIMENTO COMISSÃO"
                                Else
                                    cmdCRUDExtrato.Parameters("pdescricao").Value = tbBaixa.Rows(n1).Item("obs")
                                End If

                                cmdCRUDExtrato.Parameters("ptipodc").Value = "C"
                                cmdCRUDExtrato.Parameters("pvalorc").Value = .Item("vlrecebido")
                                cmdCRUDExtrato.Parameters("pvalord").Value = 0
                            Else
                                If tbBaixa.Rows(n1).Item("obs") = "" Then
                                    cmdCRUDExtrato.Parameters("pdescricao").Value = "RESTITUIÇÃO DE COMISSÃO"
                                Else
                                    cmdCRUDExtrato.Parameters("pdescricao").Value = tbBaixa.Rows(n1).Item("obs")
                                End If

                                cmdCRUDExtrato.Parameters("ptipodc").Value = "D"
                                cmdCRUDExtrato.Parameters("pvalorc").Value = 0
                                cmdCRUDExtrato.Parameters("pvalord").Value = .Item("vlrecebido")
                            End If
                            ' cod_origem links the entry to the proposal stored on the producer's
                            ' rateio row.
                            cmdCRUDExtrato.Parameters("pcod_origem").Value = .Item("cod_proposta")
                            cmdCRUDExtrato.Parameters("psaldo").Value = np_saldo
                            ' data records when the entry was written, while dtrecebecomissao
                            ' records the receipt date given on the baixa row.
                            cmdCRUDExtrato.Parameters("pdtrecebecomissao").Value = data12(tbBaixa.Rows(n1).Item("dtrecebe"))
                            cmdCRUDExtrato.ExecuteNonQuery()

                        End With
                    Next

                    'LANÇAR VALOR DE IMPOSTO RETIDO NO CABECALHO DE COMISSÕES.
                    If wn_impostoretido > 0 Then
                        ' Runs once for each baixa row, so when several rows share a cod_cabec,
                        ' the header keeps the nf_parcelarecebe of the last one processed.
                        ' impostoretido receives the same call-wide value each time.
                        cmdCRUDCabec.Parameters("pcodigo").Value = .Item("cod_cabec")
                        cmdCRUDCabec.Parameters("pimpostoretido").Value = wn_impostoretido
                        cmdCRUDCabec.Parameters("pvalorcomissao").Value = nf_parcelarecebe
                        cmdCRUDCabec.ExecuteNonQuery()
                    End If

                    '(6) Geração de parcelas automáticas, caso seja solicitado.
                    If .Item("automatica") Then
                        ' The header is reread inside the transaction, after the cmdCRUDCabec
                        ' update above. The copy therefore carries any valorcomissao and
                        ' impostoretido this row has just written.
                        tbCabec.Rows.Clear()
                        cmdConsultaCabec.Parameters("pcodigo").Value = .Item("cod_cabec")
                        adc = New SqlDataAdapter(cmdConsultaCabec)
                        adc.Fill(tbCabec)
                        ' Rows(0) is the single header selected by its codigo.
                        With tbCabec.Rows(0)
                            dtRecebe = .Item("dtproducao")
                            dtRecebe = data12(dtRecebe)
                            cmdInsereCabec.Parameters("pcod_proposta").Value = .Item("cod_proposta")
                            cmdInsereCabec.Parameters("pcod_tipolanca").Value = .Item("cod_tipolanca")
                            cmdInsereCabec.Parameters("pqtd_parcelas").Value = .Item("qtd_parcelas")
                            ' AddMonths keeps the day of the month unless the target month is
                            ' shorter, in which case it uses that month's last day. For example,
                            ' the 31st moves to the 30th of a 30-day month.
                            cmdInsereCabec.Parameters("pdtproducao").Value = CDate(dtRecebe).AddMonths(1)
                            cmdInsereCabec.Parameters("ppremioliquido").Value = .Item("premioliquido")
                            cmdInsereCabec.Parameters("pcustoapolice").Value = .Item("custoapolice")
                            cmdInsereCabec.Parameters("padicional").Value = .Item("adicional")
                            cmdInsereCabec.Parameters("piof").Value = .Item("iof")
                            cmdInsereCabec.Parameters("pimpostoretido").Value = .Item("impostoretido")

                            cmdInsereCabec.Parameters("pparcelacalculo").Value = .Item("parcelacalculo")

                            cmdInsereCabec.Parameters("pcomissaobruta").Value = .Item("comissaobruta")
                            cmdInsereCabec.Parameters("pdesconto").Value = .Item("desconto")
                            cmdInsereCabec.Parameters("pcomissaotrab").Value = .Item("comissaotrab")
                            cmdInsereCabec.Parameters("pcod_dc").Value = .Item("cod_dc")
                            ' qtd_comissao is copied as it stands at this point. The G branch's
                            ' increment for this row runs later and does not reach the copy.
                            cmdInsereCabec.Parameters("pqtd_comissao").Value = .Item("qtd_comissao")
                            cmdInsereCabec.Parameters("pvalorcomissao").Value = .Item("valorcomissao")
                            cmdInsereCabec.Parameters("ptipo_data").Value = .Item("tipo_data")
                            cmdInsereCabec.Parameters("ptipo_segunda").Value = .Item("tipo_segunda")
                            cmdInsereCabec.Parameters("pobs").Value = .Item("obs")

                            ' The new header's identity is used below as the owner of the copied
                            ' instalment, its rateio rows and the seg_parcelas row.
                            ln_codcabec = cmdInsereCabec.ExecuteScalar
                        End With
                        tbParcelas.Rows.Clear()

                        ' Rereads the instalment being settled, already marked as status 2 by this
                        ' row. Its nparcela, dtprevista, vlprevisto and cod_proposta seed the next
                        ' one.
                        cmdConsultaParcela.Parameters("pcodigo").Value = .Item("codigo")
                        adc = New SqlDataAdapter(cmdConsultaParcela)
                        adc.Fill(tbParcelas)

                        'INSERE PRÓXIMA PARCELA
                        dtRecebe = tbParcelas.Rows(0).Item("dtprevista")
                        dtRecebe = data12(dtRecebe)
                        cmdInserePagar.Parameters("pcod_cabec").Value = ln_codcabec
                        cmdInserePagar.Parameters("pcod_status").Value = 1
                        ' The number continues from the settled instalment, even though the new
                        ' row belongs to the new header.
                        cmdInserePagar.Parameters("pnparcela").Value = tbParcelas.Rows(0).Item("nparcela") + 1
                        cmdInserePagar.Parameters("pdtprevista").Value = CDate(dtRecebe).AddMonths(1)
                        cmdInserePagar.Parameters("pvlprevisto").Value = tbParcelas.Rows(0).Item("vlprevisto")
                        cmdInserePagar.Parameters("pcod_proposta").Value = tbParcelas.Rows(0).Item("cod_proposta")
                        ' automatica is set to 1 here, which tells these generated instalments
                        ' apart from the ones created by the G branch, which stores 0.
                        cmdInserePagar.Parameters("pautomatica").Value = 1
                        ln_codparc = cmdInserePagar.ExecuteScalar

                        'INSERIR RATEIO EM NOVAS PARCELAS QUANDO GERAR PARCELAS AUTOMÁTICAS
                        For i As Integer = 0 To tbRateio.Rows.Count - 1
                            ' Copies each producer's vlprevisto as loaded from the database, not
                            ' the share of the amount just received. The vlrecebido values set in
                            ' tbRateio are not copied.
                            cmdInsereRateio.Parameters("pcod_parcela").Value = ln_codparc
                            cmdInsereRateio.Parameters("pcod_produtor").Value = tbRateio.Rows(i).Item("cod_produtor")
                            cmdInsereRateio.Parameters("prateio").Value = tbRateio.Rows(i).Item("rateio")
                            cmdInsereRateio.Parameters("pvlprevisto").Value = tbRateio.Rows(i).Item("vlprevisto")
                            cmdInsereRateio.Parameters("pcod_proposta").Value = tbRateio.Rows(i).Item("cod_proposta")
                            cmdInsereRateio.Parameters("pcod_cabec").Value = ln_codcabec
                            cmdInsereRateio.ExecuteNonQuery()
                        Next

                        'GERAR PARCELAENTO PARCIAL DE SEGUROS, CASO PREVISTO SEJA MENOR QUE RECEBIDO.
                        tbSegParcelas.Rows.Clear()
                        ' The query orders by nparcela descending, so Rows(0) is the
                        ' highest-numbered seg_parcelas row of the header. Its values, with
                        ' nparcela + 1, are used for the new row.
                        cmdSegUltimaParcela.Parameters("pcod_cabec").Value = .Item("cod_cabec")
                        adc = New SqlDataAdapter(cmdSegUltimaParcela)
                        adc.Fill(tbSegParcelas)

                        With tbSegParcelas.Rows(0)
                            dtRecebe = .Item("dtvencimento")
                            ' Here the month is added before data12 is applied, the reverse of the
                            ' order used for the header and instalment dates above.
                            dtRecebe = dtRecebe.AddMonths(1)
                            dtRecebe = data12(dtRecebe)
                            cmdInserePagarSeg.Parameters("pcod_proposta").Value = .Item("cod_proposta")
                            ' The new seg_parcelas row is attached to the new header, although it
                            ' was read from the original cod_cabec.
                            cmdInserePagarSeg.Parameters("pcod_cabec").Value = ln_codcabec
                            ' New rows are always created open (status 1), whatever the status of
                            ' the row they were copied from.
                            cmdInserePagarSeg.Parameters("pcod_status").Value = 1
                            cmdInserePagarSeg.Parameters("pcod_formapagto").Value = .Item("cod_formapagto")
                            cmdInserePagarSeg.Parameters("pnparcela").Value = .Item("nparcela") + 1
                            cmdInserePagarSeg.Parameters("pdtvencimento").Value = dtRecebe
                            cmdInserePagarSeg.Parameters("pvalor").Value = .Item("valor")
                            cmdInserePagarSeg.Parameters("pcod_banco").Value = .Item("cod_banco")
                            cmdInserePagarSeg.Parameters("pcod_pessoa").Value = .Item("cod_pessoa")
                            cmdInserePagarSeg.Parameters("pcod_bandeira").Value = .Item("cod_bandeira")
                            cmdInserePagarSeg.Parameters("pagencia").Value = .Item("agencia")
                            cmdInserePagarSeg.Parameters("pconta").Value = .Item("conta")
                            cmdInserePagarSeg.Parameters("pcpfcnpj").Value = .Item("cpfcnpj")
                            cmdInserePagarSeg.Parameters("pncartao").Value = .Item("ncartao")
                            cmdInserePagarSeg.Parameters("pvalidade").Value = .Item("validade")
                            cmdInserePagarSeg.Parameters("pobscartao").Value = .Item("obscartao")
                            cmdInserePagarSeg.ExecuteNonQuery()
                        End With
                    End If

                    'UPDATE EM COM_CABEC PARA TER NOÇÃO DA QUANTIDADE DE PARCELAS RECEBIDAS.
                    'BO_PARCELADO -- BO_COMTOTAL
                    'BO_COMTOTAL -- CONT CHECK || SE COUNT = QTD_PARCELAS -> S || N
                    Select Case .Item("temsaldo")
                        ' Only rows with temsaldo S have any balance handling. Any other value
                        ' reaches Case Else and does nothing more.
                        Case "S"
                            ' A destinosaldo other than G or A matches no case, so the balance on
                            ' such a row is not recorded anywhere.
                            Select Case .Item("destinosaldo")
                                Case "G"

                                    '(7) PARA ATUALIZAR A QUANTIDADE DE PARCELAS RECEBIDAS
                                    cmdUpdCabec.Parameters("pcodigo").Value = .Item("cod_cabec")
                                    ' The header's qtd_comissao increment happens only on this G
                                    ' path.
                                    cmdUpdCabec.ExecuteNonQuery()

                                    'GERAR PARCELA COM DATA ESCOLHIDA E SALDO INFORMADO.
                                    '(8) RECUPERAR ÚLTIMA PARCELA (CASO SEJA DETERMINADO O DESTINO DE SALDO PARA G)
                                    'CRIAR UMA PARCELA FUTURA COM A DATA ESCOLHIDA NO BAIXA CADA PARCELA
                                    tbParcelas1.Rows.Clear()
                                    cmdUltimaParcela.Parameters("pcod_cabec").Value = .Item("cod_cabec")
                                    adc = New SqlDataAdapter(cmdUltimaParcela)
                                    ' Runs inside the transaction, so instalments added to the
                                    ' same header by earlier G rows of this batch are included.
                                    ' Two G rows for one header therefore receive consecutive
                                    ' nparcela values.
                                    adc.Fill(tbParcelas1)

                                    'INSERE PRÓXIMA PARCELA
                                    dtRecebe = tbParcelas1.Rows(0).Item("dtprevista")
                                    dtRecebe = data12(dtRecebe)
                                    cmdInserePagar.Parameters("pcod_cabec").Value = .Item("cod_cabec")
                                    cmdInserePagar.Parameters("pcod_status").Value = 1
                                    cmdInserePagar.Parameters("pnparcela").Value = tbParcelas1.Rows(0).Item("nparcela") + 1
                                    ' The due date comes from the caller's dtprevistasaldogerar,
                                    ' not from the previous instalment.
                                    cmdInserePagar.Parameters("pdtprevista").Value = data12(.Item("dtprevistasaldogerar"))
                                    ' The new instalment's expected value is the whole leftover
                                    ' balance, vlsaldo.
                                    cmdInserePagar.Parameters("pvlprevisto").Value = .Item("vlsaldo")
                                    cmdInserePagar.Parameters("pcod_proposta").Value = tbParcelas1.Rows(0).Item("cod_proposta")
                                    cmdInserePagar.Parameters("pautomatica").Value = 0
                                    ln_codparc = cmdInserePagar.ExecuteScalar

                                    ' nf_saldo starts at the full balance and drops by each
                                    ' rounded share, leaving the rounding difference.
                                    nf_saldo = .Item("vlsaldo")
                                    For i As Integer = 0 To tbRateio.Rows.Count - 1
                                        'Calculo de parcela para cada Produtor
                                        nf_vlrecebido_rateio = .Item("vlsaldo") * tbRateio.Rows(i).Item("rateio") / 100
                                        nf_vlrecebido_rateio = Math.Round(nf_vlrecebido_rateio, 2)
                                        'SALVAR
                                        cmdInsereRateio.Parameters("pcod_parcela").Value = ln_codparc
                                        cmdInsereRateio.Parameters("pcod_produtor").Value = tbRateio.Rows(i).Item("cod_produtor")
                                        cmdInsereRateio.Parameters("prateio").Value = tbRateio.Rows(i).Item("rateio")
                                        ' Computed with the same formula as nf_vlrecebido_rateio,
                                        ' so the stored share matches the amount subtracted from
                                        ' nf_saldo.
                                        cmdInsereRateio.Parameters("pvlprevisto").Value = Math.Round((.Item("vlsaldo") * tbRateio.Rows(i).Item("rateio")) / 100, 2)
                                        cmdInsereRateio.Parameters("pcod_proposta").Value = tbRateio.Rows(i).Item("cod_proposta")
                                        cmdInsereRateio.Parameters("pcod_cabec").Value = .Item("cod_cabec")
                                        cmdInsereRateio.ExecuteNonQuery()

                                        'LANÇAR DIFERENÇA NO PRIMEIRO PRODUTOR
                                        nf_saldo -= nf_vlrecebido_rateio
                                    Next
                                    ' The difference, negative in the example above, is added to
                                    ' the rateio row with the lowest codigo on the new instalment,
                                    ' so the shares sum exactly to vlsaldo.
                                    nf_saldo = Math.Round(nf_saldo, 2)
                                    If nf_saldo <> 0 Then
                                        cmdConsultaRateioParcProdutor.Parameters("pcod_parcela").Value = ln_codparc
                                        ln_codrateio = cmdConsultaRateioParcProdutor.ExecuteScalar
                                        cmdUpdDiferençaCom.Parameters("pdiferenca").Value = nf_saldo
                                        cmdUpdDiferençaCom.Parameters("pcodigo").Value = ln_codrateio
                                        cmdUpdDiferençaCom.ExecuteNonQuery()
                                    End If

                                ' "A" adds vlsaldo to the next open parcel found at the top of the
                                ' row. It then splits that parcel's whole new total among its
                                ' producers again.
                                Case "A"
                                    'BUSCAR PRÓXIMA PARCELA E LANÇAR SALDO E AMARRAR NOS PRODUTORES.
                                    cmdUpSaldoEtapa.Parameters("psaldo").Value = .Item("vlsaldo")
                                    ' Uses the next open instalment found at the top of this row,
                                    ' before any of this row's writes were made.
                                    cmdUpSaldoEtapa.Parameters("pcodigo").Value = ln_prox_parcela
                                    cmdUpSaldoEtapa.ExecuteNonQuery()

                                    cmdValorParcela.Parameters("pcodigo").Value = ln_prox_parcela
                                    ' Reads the updated total, so the split below covers the
                                    ' instalment's previous value plus vlsaldo.
                                    nf_vlprevisto = cmdValorParcela.ExecuteScalar

                                    tbRateioProxima.Rows.Clear()
                                    cmdRateioQuery.Parameters("pcod_parcela").Value = ln_prox_parcela
                                    'PREENCHE O DATATABLE COM AS INFORMAÇÕES DA PRÓXIMA COMISSÃO EM ABERTO PARA LANÇAR SALDO RELATIVO A BAIXA
                                    adc = New SqlDataAdapter(cmdRateioQuery)
                                    adc.Fill(tbRateioProxima)

                                    'DEFININD DIFERENÇA A SER LANÇADA
                                    nf_saldo = nf_vlprevisto
                                    For i As Integer = 0 To tbRateioProxima.Rows.Count - 1
                                        ' Example: a total of 1.00 with rateios of 33.33, 33.33
                                        ' and 33.34 gives 0.33 for each share. That is 0.99 in
                                        ' total, so 0.01 remains for the first row.
                                        nf_vlrecebido_rateio = nf_vlprevisto * tbRateioProxima.Rows(i).Item("rateio") / 100
                                        nf_vlrecebido_rateio = Math.Round(nf_vlrecebido_rateio, 2)
                                        cmdUpdateRateio.Parameters("pvlprevisto").Value = nf_vlrecebido_rateio
                                        cmdUpdateRateio.Parameters("pcodigo").Value = tbRateioProxima.Rows(i).Item("codigo")
                                        cmdUpdateRateio.ExecuteNonQuery()
                                        nf_saldo -= nf_vlrecebido_rateio
                                    Next
                                    nf_saldo = Math.Round(nf_saldo, 2)
                                    'LANÇAR DIFERENÇA
                                    If nf_saldo <> 0 Then
                                        'DETERMINA CÓDIGO DO RATEIO QUE DEVE RECEBER O CRÉDITO DE DIFERENÇA
                                        ln_codparc_query = tbRateioProxima.Rows(0).Item("codigo")
                                        cmdUpdDiferençaCom.Parameters("pdiferenca").Value = nf_saldo
                                        cmdUpdDiferençaCom.Parameters("pcodigo").Value = ln_codparc_query
                                        cmdUpdDiferençaCom.ExecuteNonQuery()
                                    End If

                                    ' The caller receives the codigo of the instalment that took
                                    ' the balance. When several A rows run, the last one wins, and
                                    ' codigo stays 0 when none run.
                                    tbRetorno.Rows(0).Item("codigo") = ln_prox_parcela

                            End Select

                        Case Else
                            'NÃO FAZ NADA
                    End Select
                End With
            Next

            ' Commits only after every row has been processed, so the batch is saved entirely or
            ' not at all.
            trn.Commit()
            Rotinas.fechar_cn(cn)
            ' codigo is left as the A branch set it, or as 0.
            tbRetorno.Rows(0).Item("mensagem") = ""
            tbRetorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                ' Any exception from any row lands here and undoes all writes made by earlier
                ' rows.
                trn.Rollback()
                Rotinas.fechar_cn(cn)
                tbRetorno.Rows(0).Item("codigo") = 0
                ' The message is built by mensagem_erro_comum from the exception text, under the
                ' same registro used for the connection string.
                tbRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                ' Reached when Rollback itself throws, for example when the connection has already
                ' been lost. The caller then receives a generic communication message.
                Rotinas.fechar_cn(cn)
                tbRetorno.Rows(0).Item("codigo") = 0
                tbRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0).Item("vf") = False
            End Try
        End Try

        ' Reached after either a commit or a rollback. vf tells the caller which one happened.
        Return tbRetorno

    End Function

End Module
