' Backs a financial insurance screen with four database routines, each opening its own
' SqlConnection from string_conexao(wc_registro). The duplication routine reads one com_cabec
' header and its com_parcelas, com_rateio and seg_parcelas rows. It then reinserts them all in one
' transaction, pointing every copied row at the new identity keys, so the copy is a separate twin
' of the source. The confirmation routine sets one header's lancamentoconfirmado flag in its own
' transaction. Both write routines report through a one-row retorno table whose mensagem and vf
' columns carry the message and the success flag. The two read routines return data instead, and
' on failure return a table or DataSet that has been cleared.
Imports System.Data.SqlClient

' WEBSERVICE LOCAL - RETORNOS LOCAIS DA APLICAÇÃO ORIGINAL

Partial Module webservicelocal
    ''' <summary>
    ''' Copies header wn_codcabec with all its children, and returns retorno with vf True only after
    ''' the whole copy has been committed.
    ''' </summary>
    Public Function frmFinanceiroSeguro_DuplicaLancamento(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        ' The single row starts as a failure with an empty message, so every return path that does
        ' not reach the commit reports vf False.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        ' All four source sets are loaded into memory before the first insert. Rows inserted by
        ' this call therefore never get picked up as source rows, even though they share the same
        ' transaction.
        Dim tabelacab As New DataTable("com_cabec")
        Dim tabelaparc As New DataTable("com_parcelas")
        Dim tabelatit As New DataTable("com_rateio")
        Dim tabelatseg As New DataTable("seg_parcelas")
        Dim da As New SqlDataAdapter

        Dim cmd_precabec As New SqlCommand
        cmd_precabec.Connection = cn
        cmd_precabec.CommandText = "select * from com_cabec where codigo=@pcodigo"
        cmd_precabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_precabec.Parameters("pcodigo").Value = wn_codcabec

        Dim cmd_preparc As New SqlCommand
        cmd_preparc.Connection = cn
        ' Ordering by codigo makes the parcels get copied in their original sequence.
        cmd_preparc.CommandText = "select * from com_parcelas where cod_cabec=@pcod_cabec order by codigo"
        cmd_preparc.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmd_preparc.Parameters("pcod_cabec").Value = wn_codcabec

        Dim cmd_pretit As New SqlCommand
        cmd_pretit.Connection = cn
        cmd_pretit.CommandText = "select * from com_rateio where cod_cabec=@pcod_cabec order by codigo"
        cmd_pretit.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmd_pretit.Parameters("pcod_cabec").Value = wn_codcabec

        Dim cmd_preparc_seg As New SqlCommand
        cmd_preparc_seg.Connection = cn
        cmd_preparc_seg.CommandText = "select * from seg_parcelas where cod_cabec=@pcod_cabec order by codigo"
        cmd_preparc_seg.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmd_preparc_seg.Parameters("pcod_cabec").Value = wn_codcabec

        '...variáveis gravação do CABEÇALHO
        '...procedure para solicitação da gravação dos dados no servidor.
        Dim cmd_grava_cab As New SqlCommand
        cmd_grava_cab.Connection = cn
        ' The trailing select returns the new header's identity, which ExecuteScalar reads below.
        ' lancamentoconfirmado is not in the column list, so the copy does not carry over the
        ' source's confirmation flag.
        cmd_grava_cab.CommandText = "insert into com_cabec " & _
        "(cod_proposta,cod_tipolanca,qtd_parcelas,dtproducao," & _
        "premioliquido,custoapolice,adicional,iof,fga," & _
        "impostoretido,parcelacalculo,comissaobruta,desconto,comissaotrab," & _
        "cod_dc,qtd_comissao,valorcomissao,tipo_data,tipo_segunda,obs) " & _
        "values " & _
        "(@pcod_proposta,@pcod_tipolanca,@pqtd_parcelas,@pdtproducao," & _
        "@ppremioliquido,@pcustoapolice,@padicional,@piof,@pfga," & _
        "@pimpostoretido,@pparcelacalculo,@pcomissaobruta,@pdesconto,@pcomissaotrab," & _
        "@pcod_dc,@pqtd_comissao,@pvalorcomissao,@ptipo_data,@ptipo_segunda,@pobs); select cast(scope_identity() as int)"

        cmd_grava_cab.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmd_grava_cab.Parameters.Add("pcod_tipolanca", SqlDbType.Int)
        cmd_grava_cab.Parameters.Add("pqtd_parcelas", SqlDbType.Int)
        cmd_grava_cab.Parameters.Add("pdtproducao", SqlDbType.SmallDateTime)
        cmd_grava_cab.Parameters.Add("ppremioliquido", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pcustoapolice", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("padicional", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("piof", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pfga", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pimpostoretido", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pparcelacalculo", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pcomissaobruta", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pcomissaotrab", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pcod_dc", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pqtd_comissao", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("pvalorcomissao", SqlDbType.Decimal)
        cmd_grava_cab.Parameters.Add("ptipo_data", SqlDbType.Int)
        cmd_grava_cab.Parameters.Add("ptipo_segunda", SqlDbType.Int)
        cmd_grava_cab.Parameters.Add("pobs", SqlDbType.VarChar)

        '...instrução para gravação das parcelas
        Dim cmd_grava_parc As New SqlCommand
        cmd_grava_parc.Connection = cn
        ' Returns the new parcel's identity, which is needed to attach the copied com_rateio rows
        ' to the copy rather than to the original parcel.
        cmd_grava_parc.CommandText = "insert into com_parcelas " & _
        "(cod_cabec,cod_status,nparcela,dtprevista,vlprevisto,cod_proposta,automatica) " & _
        "values " & _
        "(@pcod_cabec,@pcod_status,@pnparcela,@pdtprevista,@pvlprevisto,@pcod_proposta,@pautomatica); select cast(scope_identity() as int)"

        cmd_grava_parc.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmd_grava_parc.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd_grava_parc.Parameters.Add("pnparcela", SqlDbType.Int)
        cmd_grava_parc.Parameters.Add("pdtprevista", SqlDbType.SmallDateTime)
        cmd_grava_parc.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cmd_grava_parc.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmd_grava_parc.Parameters.Add("pautomatica", SqlDbType.Bit)

        '========================================================================================

        Dim cmd_grava_tit As New SqlCommand
        cmd_grava_tit.Connection = cn
        ' No identity is read back here, because no other copied row points at a com_rateio row.
        cmd_grava_tit.CommandText = "insert into com_rateio " & _
        "(cod_parcela,cod_produtor,rateio,vlprevisto,cod_proposta,cod_cabec) " & _
        "values " & _
        "(@pcod_parcela,@pcod_produtor,@prateio,@pvlprevisto,@pcod_proposta,@pcod_cabec)"

        cmd_grava_tit.Parameters.Add("pcod_parcela", SqlDbType.Int)
        cmd_grava_tit.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmd_grava_tit.Parameters.Add("prateio", SqlDbType.Decimal)
        cmd_grava_tit.Parameters.Add("pvlprevisto", SqlDbType.Decimal)
        cmd_grava_tit.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmd_grava_tit.Parameters.Add("pcod_cabec", SqlDbType.Int)

        '========================================================================================

        Dim cmd_parc_seg As New SqlCommand
        cmd_parc_seg.Connection = cn
        ' These rows are tied only to the header and the proposal, not to com_parcelas, so only
        ' cod_cabec needs remapping.
        cmd_parc_seg.CommandText = "insert into seg_parcelas " & _
        "(cod_proposta,cod_cabec,cod_status,cod_formapagto,cod_banco,cod_bandeira," & _
        "cod_pessoa,nparcela,dtvencimento,valor,agencia,conta,cpfcnpj,ncartao," & _
        "validade,obscartao) " & _
        "values " & _
        "(@pcod_proposta,@pcod_cabec,@pcod_status,@pcod_formapagto,@pcod_banco,@pcod_bandeira," & _
        "@pcod_pessoa,@pnparcela,@pdtvencimento,@pvalor,@pagencia,@pconta,@pcpfcnpj,@pncartao," & _
        "@pvalidade,@pobscartao)"

        cmd_parc_seg.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmd_parc_seg.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmd_parc_seg.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd_parc_seg.Parameters.Add("pcod_formapagto", SqlDbType.Int)
        cmd_parc_seg.Parameters.Add("pcod_banco", SqlDbType.Int)
        cmd_parc_seg.Parameters.Add("pcod_bandeira", SqlDbType.Int)
        cmd_parc_seg.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        cmd_parc_seg.Parameters.Add("pnparcela", SqlDbType.Int)
        cmd_parc_seg.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)
        cmd_parc_seg.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmd_parc_seg.Parameters.Add("pagencia", SqlDbType.VarChar)
        cmd_parc_seg.Parameters.Add("pconta", SqlDbType.VarChar)
        cmd_parc_seg.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cmd_parc_seg.Parameters.Add("pncartao", SqlDbType.VarChar)
        cmd_parc_seg.Parameters.Add("pvalidade", SqlDbType.VarChar)
        cmd_parc_seg.Parameters.Add("pobscartao", SqlDbType.VarChar)


        ' cod_cabecalho and cod_parcela hold the keys generated by the inserts and are the only
        ' values that differ from the source rows.
        Dim t As SqlTransaction, i As Integer, j As Integer
        Dim cod_parcela As Integer = 0
        Dim cod_cabecalho As Integer = 0
        Dim cod_comissao As Integer = 0

        Try
            ' Every one of the eight commands, the selects included, gets the transaction.
            ' SqlClient rejects any command on a connection with a pending local transaction
            ' unless that command's Transaction is set.
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd_precabec.Transaction = t
            cmd_preparc.Transaction = t
            cmd_pretit.Transaction = t
            cmd_preparc_seg.Transaction = t

            cmd_grava_cab.Transaction = t
            cmd_grava_parc.Transaction = t
            cmd_grava_tit.Transaction = t
            cmd_parc_seg.Transaction = t

        Catch ex As Exception
            ' A failure while opening or starting the transaction returns at once with a fixed
            ' message, because there is nothing to roll back yet.
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        Try

            ' Fill finds the connection already open and leaves it open, so all four reads run
            ' inside the transaction.
            da = New SqlDataAdapter(cmd_precabec)
            da.Fill(tabelacab)

            da = New SqlDataAdapter(cmd_preparc)
            da.Fill(tabelaparc)

            da = New SqlDataAdapter(cmd_pretit)
            da.Fill(tabelatit)

            da = New SqlDataAdapter(cmd_preparc_seg)
            da.Fill(tabelatseg)

            Dim linhacab As DataRow
            ' If no com_cabec row has that codigo, Rows(0) throws. The catch then rolls back and
            ' reports the error, and nothing gets inserted.
            linhacab = tabelacab.Rows(0)

            '1 GRAVAR O CABEÇALHO
            cmd_grava_cab.Parameters("pcod_proposta").Value = linhacab.Item("cod_proposta")
            ' Each value is copied exactly as read, DBNull included, so nullable source columns
            ' stay null in the copy.
            cmd_grava_cab.Parameters("pcod_tipolanca").Value = linhacab.Item("cod_tipolanca")
            cmd_grava_cab.Parameters("pqtd_parcelas").Value = linhacab.Item("qtd_parcelas")
            cmd_grava_cab.Parameters("pdtproducao").Value = linhacab.Item("dtproducao")
            cmd_grava_cab.Parameters("ppremioliquido").Value = linhacab.Item("premioliquido")
            cmd_grava_cab.Parameters("pcustoapolice").Value = linhacab.Item("custoapolice")
            cmd_grava_cab.Parameters("padicional").Value = linhacab.Item("adicional")
            cmd_grava_cab.Parameters("piof").Value = linhacab.Item("iof")
            cmd_grava_cab.Parameters("pfga").Value = linhacab.Item("fga")
            cmd_grava_cab.Parameters("pimpostoretido").Value = linhacab.Item("impostoretido")
            cmd_grava_cab.Parameters("pparcelacalculo").Value = linhacab.Item("parcelacalculo")
            cmd_grava_cab.Parameters("pcomissaobruta").Value = linhacab.Item("comissaobruta")
            cmd_grava_cab.Parameters("pdesconto").Value = linhacab.Item("desconto")
            cmd_grava_cab.Parameters("pcomissaotrab").Value = linhacab.Item("comissaotrab")
            cmd_grava_cab.Parameters("pcod_dc").Value = linhacab.Item("cod_dc")
            cmd_grava_cab.Parameters("pqtd_comissao").Value = linhacab.Item("qtd_comissao")
            cmd_grava_cab.Parameters("pvalorcomissao").Value = linhacab.Item("valorcomissao")
            cmd_grava_cab.Parameters("ptipo_data").Value = linhacab.Item("tipo_data")
            cmd_grava_cab.Parameters("ptipo_segunda").Value = linhacab.Item("tipo_segunda")
            cmd_grava_cab.Parameters("pobs").Value = linhacab.Item("obs")
            linhacab = Nothing

            ' CInt converts the scope_identity result. From here on the new header key replaces
            ' the source key in every child insert.
            cod_cabecalho = CInt(cmd_grava_cab.ExecuteScalar)

            '3 GRAVAR PARCELAS
            For i = 0 To tabelaparc.Rows.Count - 1
                Dim linhaparc As DataRow
                ' Each source parcel is inserted first and then its rateio rows, because those
                ' rows need the new parcel key.
                linhaparc = tabelaparc.Rows(i)
                cmd_grava_parc.Parameters("pcod_cabec").Value = cod_cabecalho
                ' The status is forced to 1 rather than copied, so a duplicated parcel starts
                ' fresh whatever state the original had reached.
                cmd_grava_parc.Parameters("pcod_status").Value = 1
                cmd_grava_parc.Parameters("pnparcela").Value = linhaparc.Item("nparcela")
                cmd_grava_parc.Parameters("pdtprevista").Value = linhaparc.Item("dtprevista")
                cmd_grava_parc.Parameters("pvlprevisto").Value = linhaparc.Item("vlprevisto")
                cmd_grava_parc.Parameters("pcod_proposta").Value = linhaparc.Item("cod_proposta")
                cmd_grava_parc.Parameters("pautomatica").Value = linhaparc.Item("automatica")

                ' The identity of this copy is kept for the inner loop, and it is overwritten on
                ' the next parcel.
                cod_parcela = CInt(cmd_grava_parc.ExecuteScalar)

                '5 GRAVAR TITULARIDADES
                For j = 0 To tabelatit.Rows.Count - 1
                    Dim linhatit As DataRow
                    linhatit = tabelatit.Rows(j)
                    ' Only rateio rows whose cod_parcela matches the source parcel's codigo are
                    ' copied. For example, with source parcels 10 and 11, rateio rows pointing at
                    ' 10, 10 and 11, and new parcel ids 50 and 51, the copies point at 50, 50 and
                    ' 51. A rateio row whose cod_parcela matches no loaded parcel is never copied.
                    ' The whole rateio table is scanned once per parcel.
                    If Not linhatit.Item("cod_parcela").Equals(linhaparc.Item("codigo")) Then Continue For
                    cmd_grava_tit.Parameters("pcod_parcela").Value = cod_parcela
                    cmd_grava_tit.Parameters("pcod_produtor").Value = linhatit.Item("cod_produtor")
                    cmd_grava_tit.Parameters("prateio").Value = linhatit.Item("rateio")
                    cmd_grava_tit.Parameters("pvlprevisto").Value = linhatit.Item("vlprevisto")
                    cmd_grava_tit.Parameters("pcod_proposta").Value = linhatit.Item("cod_proposta")
                    ' The rateio copy gets the new header key directly instead of the value stored
                    ' in the source row.
                    cmd_grava_tit.Parameters("pcod_cabec").Value = cod_cabecalho
                    cmd_grava_tit.ExecuteNonQuery()
                    linhatit = Nothing
                Next
                '==============================================================================
                linhaparc = Nothing
            Next

            '6 GRAVAR PARCELAS DE FORMA DE PAGAMENTO
            For i = 0 To tabelatseg.Rows.Count - 1
                Dim linhaparc_seg As DataRow
                ' Every seg_parcelas row of the source header is copied once, whatever its status.
                linhaparc_seg = tabelatseg.Rows(i)
                cmd_parc_seg.Parameters("pcod_proposta").Value = linhaparc_seg.Item("cod_proposta")
                cmd_parc_seg.Parameters("pcod_cabec").Value = cod_cabecalho
                ' As with com_parcelas, the status is reset to 1 instead of being copied.
                cmd_parc_seg.Parameters("pcod_status").Value = 1
                cmd_parc_seg.Parameters("pcod_formapagto").Value = linhaparc_seg.Item("cod_formapagto")
                cmd_parc_seg.Parameters("pnparcela").Value = linhaparc_seg.Item("nparcela")
                cmd_parc_seg.Parameters("pdtvencimento").Value = linhaparc_seg.Item("dtvencimento")
                cmd_parc_seg.Parameters("pvalor").Value = linhaparc_seg.Item("valor")
                cmd_parc_seg.Parameters("pcod_banco").Value = linhaparc_seg.Item("cod_banco")
                cmd_parc_seg.Parameters("pcod_pessoa").Value = linhaparc_seg.Item("cod_pessoa")
                cmd_parc_seg.Parameters("pcod_bandeira").Value = linhaparc_seg.Item("cod_bandeira")
                cmd_parc_seg.Parameters("pagencia").Value = linhaparc_seg.Item("agencia")
                cmd_parc_seg.Parameters("pconta").Value = linhaparc_seg.Item("conta")
                cmd_parc_seg.Parameters("pcpfcnpj").Value = linhaparc_seg.Item("cpfcnpj")
                cmd_parc_seg.Parameters("pncartao").Value = linhaparc_seg.Item("ncartao")
                cmd_parc_seg.Parameters("pvalidade").Value = linhaparc_seg.Item("validade")
                cmd_parc_seg.Parameters("pobscartao").Value = linhaparc_seg.Item("obscartao")

                cmd_parc_seg.ExecuteNonQuery()
                linhaparc_seg = Nothing
            Next

            ' The commit happens only after every insert has succeeded, so the header and all its
            ' children appear together or not at all.
            t.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception

            Try
                ' The rollback removes every row inserted so far, including the new header. The
                ' message is built by mensagem_erro_comum from the exception text.
                t.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                ' Reached when the rollback itself throws, for example on a broken connection. The
                ' caller then gets a fixed communication message instead of the original error.
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try

        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Sets com_cabec.lancamentoconfirmado for header wn_codcabec to wl_statusconfirma, and reports
    ''' the result through the same one-row retorno layout as the duplication routine.
    ''' </summary>
    Public Function frmFinanceiroSeguro_ConfirmarLancamento(ByVal wc_registro As String, ByVal wn_codcabec As Integer, ByVal wl_statusconfirma As Boolean) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cmd_grava As New SqlCommand
        cmd_grava.Connection = cn
        ' If no row has that codigo, the update changes nothing but still commits, and vf is
        ' returned True.
        cmd_grava.CommandText = "update com_cabec set lancamentoconfirmado=@plancamentoconfirmado where codigo=@pcodigo"

        cmd_grava.Parameters.Add("plancamentoconfirmado", SqlDbType.Bit)
        cmd_grava.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_grava.Parameters("plancamentoconfirmado").Value = wl_statusconfirma
        cmd_grava.Parameters("pcodigo").Value = wn_codcabec

        Dim t As SqlTransaction

        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd_grava.Transaction = t
        Catch ex As Exception
            ' Failing to open the connection or start the transaction returns at once, with vf
            ' already False.
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try


        Try

            cmd_grava.ExecuteNonQuery()
            t.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception

            Try
                ' A failed update is rolled back. If the rollback also throws, the nested catch
                ' substitutes the fixed communication message.
                t.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try

        End Try


        Return retorno

    End Function

    ''' <summary>
    ''' Returns gross commission, discount and worked commission from one header of the proposal.
    ''' The order is descending by codigo, so this is the proposal's latest header.
    ''' </summary>
    Public Function frmFinanceiroSeguroPL_UltimaComissao(ByVal wc_registro As String, ByVal wn_codigoproposta As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tabela As New DataTable("retorno")
        Dim adaptador As SqlDataAdapter

        Dim cmd_busca As New SqlCommand
        cmd_busca.Connection = cn
        cmd_busca.CommandText = "select top 1 comissaobruta,desconto,comissaotrab from com_cabec where cod_proposta = @pcod_proposta order by codigo desc"
        cmd_busca.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmd_busca.Parameters("pcod_proposta").Value = wn_codigoproposta
        Try
            ' The connection is never opened here. Fill opens a closed connection for the query
            ' and closes it again afterwards.
            adaptador = New SqlDataAdapter(cmd_busca)
            adaptador.Fill(tabela)
        Catch ex As Exception
            ' On error the columns are cleared, so the caller gets an empty, schema-less table. A
            ' proposal with no header instead yields the three columns with zero rows.
            tabela.Columns.Clear()
        End Try
        Return tabela
    End Function
    ''' <summary>
    ''' Returns a DataSet with every parametros_fichaseguro row plus the seg_items rows whose
    ''' chaveproposta equals wn_codproposta.
    ''' </summary>
    Public Function ds_FichaSeguroItensEscolha(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As DataSet

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim ds_retorno As New DataSet
        ' Fill below looks these tables up by name in ds_retorno, so the names given here must
        ' match the ones used there.
        criar_tabela("seg_itens", ds_retorno)
        criar_tabela("parametros_fichaseguro", ds_retorno)

        Dim cmd_parametros As New SqlCommand
        cmd_parametros.Connection = cn
        ' There is no filter, so every row of parametros_fichaseguro is loaded.
        cmd_parametros.CommandText = "select * from parametros_fichaseguro"

        Dim cmd_itens As New SqlCommand
        cmd_itens.Connection = cn
        ' The computed ok column comes back true on every item row, so each item starts out
        ' selected.
        cmd_itens.CommandText = "SELECT cast(1 as bit) as ok,* FROM seg_itens WHERE (chaveproposta = @pchaveproposta)"
        cmd_itens.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmd_itens.Parameters("pchaveproposta").Value = wn_codproposta

        Try
            Dim adaptador As SqlDataAdapter

            ' Each Fill opens and closes the connection itself, because the connection is never
            ' opened explicitly.
            adaptador = New SqlDataAdapter(cmd_parametros)
            adaptador.Fill(ds_retorno.Tables("parametros_fichaseguro"))

            adaptador = New SqlDataAdapter(cmd_itens)
            adaptador.Fill(ds_retorno.Tables("seg_itens"))

        Catch ex As Exception
            ' Every table is removed, so a failure in the second Fill also throws away parameter
            ' rows that were already loaded, and the caller gets an empty DataSet.
            ds_retorno.Tables.Clear()
        End Try

        Return ds_retorno

    End Function
End Module
