' Reads insurance claim ("sinistro") data from SQL Server and hands it back as ADO.NET DataSets
' and DataTables. The functions cover a full claim load with its lookup tables, claim lists by
' client, by proposal origin and by a filtered date/status report, and a proposal's items with the
' claim natures for a branch type. Each function builds its connection from
' string_conexao(wc_registro) and binds its inputs through SqlCommand parameters. None of them
' throws to the caller: a failure comes back as a DataSet with no tables or a DataTable with no
' columns. dsSinistro_carrega_lista opens the connection itself through abrir_cnSQL, and it and
' dsSinistro_carrega_itens close it through fechar_cn; the other functions leave opening and
' closing to SqlDataAdapter.Fill.
Imports System.Data
Imports System.Data.SqlClient

Partial Module webservicelocal
    ''' <summary>
    ''' Returns one DataSet that holds a claim process, its losses and third parties, the insured
    ''' item, franchise, client, branch type, claim natures, coverages, the fixed lookup lists and
    ''' the names of the driver and workshops. When wn_codprocesso is 0, the item-related tables are
    ''' keyed by wn_chaveitem. Otherwise they are keyed by the chaveitem stored on the loaded
    ''' sinistro_processo row, and wn_chaveitem is ignored. Any failure after the connection opens
    ''' clears every table from the DataSet.
    ''' </summary>
    Public Function dsSinistro_carrega_lista(ByVal wc_registro As String, wn_codprocesso As Integer, wn_chaveitem As Integer) As DataSet
        Dim cn As New System.Data.SqlClient.SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet()

        Dim adapter As SqlDataAdapter
        Dim adapterAuto As SqlDataAdapter
        Dim adapterCliente As SqlDataAdapter

        Dim adapterRamoTipo As SqlDataAdapter
        Dim adapterNatureza As SqlDataAdapter
        Dim adapterCobertura As SqlDataAdapter

        Dim adapterProcesso As SqlDataAdapter
        Dim adapterPrejuizo As SqlDataAdapter
        Dim adapterTerceiro As SqlDataAdapter

        Dim adapterStatus As SqlDataAdapter
        Dim adapterGuincho As SqlDataAdapter
        Dim adapterCulpa As SqlDataAdapter
        Dim adapterOficina As SqlDataAdapter
        Dim adapterRelacao As SqlDataAdapter
        Dim adapterSeguradora As SqlDataAdapter
        Dim adapterCor As SqlDataAdapter
        Dim adapterPessoa As SqlDataAdapter

        ' Every Fill below targets ds.Tables(name), so the code relies on criar_tabela having
        ' added a table with each of these names first. A table without columns gets its schema
        ' from the query, because Fill's default MissingSchemaAction is Add.
        criar_tabela("seg_itens", ds)
        criar_tabela("seg_itensauto", ds)
        criar_tabela("cliente", ds)
        criar_tabela("sinistro_natureza", ds)
        criar_tabela("sinistro_status", ds)
        criar_tabela("sinistro_guincho", ds)
        criar_tabela("sinistro_culpa", ds)
        criar_tabela("sinistro_coberturas", ds)
        criar_tabela("sinistro_condutor", ds)
        criar_tabela("sinistro_oficinatipo", ds)
        criar_tabela("a_tiporelacao", ds)
        criar_tabela("coberturas", ds)
        criar_tabela("seguradoras", ds)
        criar_tabela("ramos_tipo", ds)
        criar_tabela("a_cores", ds)
        criar_tabela("nomes_condutor_oficinas", ds)
        criar_tabela("a_pessoa", ds)

        criar_tabela("sinistro_processo", ds)
        criar_tabela("sinistro_prejuizo", ds)
        criar_tabela("sinistro_terceiro", ds)

        ' No query fills this table; rows are added by hand further down, so its two columns have
        ' to exist before any row is written.
        ds.Tables("nomes_condutor_oficinas").Columns.Add("codigo", GetType(Integer))
        ds.Tables("nomes_condutor_oficinas").Columns.Add("nome", GetType(String))
        Dim command As New SqlCommand()
        Dim commandAuto As New SqlCommand()
        Dim commandCliente As New SqlCommand()

        Dim commandRamoTipo As New SqlCommand()
        Dim commandNatureza As New SqlCommand()
        Dim commandCobertura As New SqlCommand()
        command.Connection = cn
        command.CommandText = "select * from seg_itens where chave=@pchave"
        ' Values for the item-keyed commands are set only inside the branch at 172, because the
        ' key comes either from the argument or from the loaded process row.
        command.Parameters.Add("pchave", SqlDbType.Int)

        commandAuto.Connection = cn
        ' isnull turns a missing franchise into 0, so readers of vlfranquia get a number instead
        ' of DBNull when the item row exists.
        commandAuto.CommandText = "select isnull(vlfranquia,0) as vlfranquia from seg_itensauto where chaveitem=@pchaveitem"
        commandAuto.Parameters.Add("pchaveitem", SqlDbType.Int)

        commandCliente.Connection = cn
        ' Walks from the item up through proposal and folder (seg_pasta) to reach the owning
        ' client's document numbers and codpessoa.
        commandCliente.CommandText = "select clientes.cpf,clientes.cnpj,clientes.codpessoa from clientes inner join seg_pasta on clientes.codcli=seg_pasta.codcli" _
                                      + " inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave" _
                                      + " inner join seg_itens on seg_itens.chaveproposta=seg_proposta.chave" _
                                      + " where seg_itens.chave=@pchaveitem"
        commandCliente.Parameters.Add("pchaveitem", SqlDbType.Int)

        commandRamoTipo.Connection = cn
        ' Finds the branch's codigo_tipo for the item. The first row of this result later selects
        ' which sinistro_natureza rows are loaded.
        commandRamoTipo.CommandText = "select codigo_tipo from seg_itens inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" _
                                    + " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" _
                                    + " inner join ramos on seg_pasta.cod_ramo=ramos.codigo" _
                                    + " where seg_itens.chave=@pchave"
        commandRamoTipo.Parameters.Add("pchave", SqlDbType.Int)

        commandNatureza.Connection = cn
        commandNatureza.CommandText = "select * from sinistro_natureza where codigo_tipo=@pcodtiporamo"
        commandNatureza.Parameters.Add("pcodtiporamo", SqlDbType.Int)

        commandCobertura.Connection = cn
        ' Coverages contracted for the item with their insured value and franchise, in
        ' coberturas.ordem order. The parameter is set at 229 from the loaded seg_itens row, so it
        ' works the same in both branches.
        commandCobertura.CommandText = "select coberturas.descricao,coberturas.chave,seg_itenscobertura.valoris,seg_itenscobertura.franquia" _
                                     + " from seg_itenscobertura inner join coberturas on seg_itenscobertura.chavecobertura=coberturas.chave" _
                                     + " where chaveitem=@pchaveitem order by coberturas.ordem"
        commandCobertura.Parameters.Add("pchaveitem", SqlDbType.Int)

        Dim commandProcesso As New SqlCommand()
        Dim commandPrejuizo As New SqlCommand()
        Dim commandTerceiro As New SqlCommand()

        Dim commandNome As New SqlCommand()

        Dim commandStatus As New SqlCommand()
        Dim commandGuincho As New SqlCommand()
        Dim commandCulpa As New SqlCommand()
        Dim commandOficina As New SqlCommand()
        Dim commandRelacao As New SqlCommand()
        Dim commandSeguradora As New SqlCommand()
        Dim commandCor As New SqlCommand()
        Dim commandPessoa As New SqlCommand()

        commandProcesso.Connection = cn
        commandProcesso.CommandText = "select * from sinistro_processo where codigo=@pcodigo"
        commandProcesso.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The process-keyed commands get their values at once, because wn_codprocesso is known.
        ' With 0 they return only rows whose key is 0.
        commandProcesso.Parameters("pcodigo").Value = wn_codprocesso

        commandPrejuizo.Connection = cn
        commandPrejuizo.CommandText = "select * from sinistro_prejuizo where cod_processo=@pcod_processo order by codigo"
        commandPrejuizo.Parameters.Add("pcod_processo", SqlDbType.Int)
        commandPrejuizo.Parameters("pcod_processo").Value = wn_codprocesso

        commandTerceiro.Connection = cn
        commandTerceiro.CommandText = "select * from sinistro_terceiro where cod_processo=@pcod_processo order by codigo"
        commandTerceiro.Parameters.Add("pcod_processo", SqlDbType.Int)
        commandTerceiro.Parameters("pcod_processo").Value = wn_codprocesso

        commandNome.Connection = cn
        ' One command serves every name lookup for drivers and workshops; its single parameter is
        ' overwritten before each ExecuteReader.
        commandNome.CommandText = "select nome from clientes where codcli=@pcodcli"
        commandNome.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim readerCliente As SqlDataReader

        commandStatus.Connection = cn
        commandStatus.CommandText = "select * from sinistro_status order by codigo"

        commandGuincho.Connection = cn
        commandGuincho.CommandText = "select * from sinistro_guincho order by codigo"

        commandCulpa.Connection = cn
        commandCulpa.CommandText = "select * from sinistro_culpa order by codigo"

        commandOficina.Connection = cn
        commandOficina.CommandText = "select * from sinistro_oficinatipo order by codigo"

        commandRelacao.Connection = cn
        commandRelacao.CommandText = "select * from a_tiporelacao order by descricao"

        commandSeguradora.Connection = cn
        commandSeguradora.CommandText = "select codigo,descricao from seguradoras order by descricao"

        commandCor.Connection = cn
        commandCor.CommandText = "select * from a_cores order by ordem"

        commandPessoa.Connection = cn
        commandPessoa.CommandText = "select * from a_pessoa order by codigo"

        ' The connection is opened explicitly so that every adapter and reader below shares it.
        ' Fill leaves an already open connection open, and ExecuteReader requires an open one. If
        ' opening fails, the DataSet is returned with no tables at all.
        Try
            abrir_cnSQL(cn)
        Catch ex As Exception
            fechar_cn(cn)
            ds.Tables.Clear()
            Return ds
        End Try

        ' The order of the fills matters. sinistro_processo must be loaded before the Else branch
        ' reads its first row, ramos_tipo before the natureza parameter, and seg_itens before the
        ' coverage parameter.
        Try
            adapterProcesso = New SqlDataAdapter(commandProcesso)
            adapterProcesso.Fill(ds.Tables("sinistro_processo"))

            adapterPrejuizo = New SqlDataAdapter(commandPrejuizo)
            adapterPrejuizo.Fill(ds.Tables("sinistro_prejuizo"))

            adapterTerceiro = New SqlDataAdapter(commandTerceiro)
            adapterTerceiro.Fill(ds.Tables("sinistro_terceiro"))

            ' Example: wn_codprocesso = 0 and wn_chaveitem = 57 key every item table by 57.
            ' wn_codprocesso = 12 keys them by the chaveitem found on process 12, whatever
            ' wn_chaveitem holds.
            If wn_codprocesso = 0 Then
                command.Parameters("pchave").Value = wn_chaveitem
                adapter = New SqlDataAdapter(command)
                adapter.Fill(ds.Tables("seg_itens"))

                commandAuto.Parameters("pchaveitem").Value = wn_chaveitem
                adapterAuto = New SqlDataAdapter(commandAuto)
                adapterAuto.Fill(ds.Tables("seg_itensauto"))

                commandCliente.Parameters("pchaveitem").Value = wn_chaveitem
                adapterCliente = New SqlDataAdapter(commandCliente)
                adapterCliente.Fill(ds.Tables("cliente"))

                commandRamoTipo.Parameters("pchave").Value = wn_chaveitem
                adapterRamoTipo = New SqlDataAdapter(commandRamoTipo)
                adapterRamoTipo.Fill(ds.Tables("ramos_tipo"))

                ' Rows(0) throws when the item has no matching branch row. The exception lands in
                ' the Catch at the end and empties the whole DataSet.
                commandNatureza.Parameters("pcodtiporamo").Value = ds.Tables("ramos_tipo").Rows(0)("codigo_tipo")
                adapterNatureza = New SqlDataAdapter(commandNatureza)
                adapterNatureza.Fill(ds.Tables("sinistro_natureza"))
            Else
                ' If process wn_codprocesso does not exist, Rows(0) throws here and the result is
                ' an empty DataSet.
                command.Parameters("pchave").Value = ds.Tables("sinistro_processo").Rows(0)("chaveitem")
                adapter = New SqlDataAdapter(command)
                adapter.Fill(ds.Tables("seg_itens"))

                commandAuto.Parameters("pchaveitem").Value = ds.Tables("sinistro_processo").Rows(0)("chaveitem")
                adapterAuto = New SqlDataAdapter(commandAuto)
                adapterAuto.Fill(ds.Tables("seg_itensauto"))

                commandCliente.Parameters("pchaveitem").Value = ds.Tables("sinistro_processo").Rows(0)("chaveitem")
                adapterCliente = New SqlDataAdapter(commandCliente)
                adapterCliente.Fill(ds.Tables("cliente"))

                commandRamoTipo.Parameters("pchave").Value = ds.Tables("sinistro_processo").Rows(0)("chaveitem")
                adapterRamoTipo = New SqlDataAdapter(commandRamoTipo)
                adapterRamoTipo.Fill(ds.Tables("ramos_tipo"))

                commandNatureza.Parameters("pcodtiporamo").Value = ds.Tables("ramos_tipo").Rows(0)("codigo_tipo")
                adapterNatureza = New SqlDataAdapter(commandNatureza)
                adapterNatureza.Fill(ds.Tables("sinistro_natureza"))
            End If

            adapterStatus = New SqlDataAdapter(commandStatus)
            adapterStatus.Fill(ds.Tables("sinistro_status"))

            adapterGuincho = New SqlDataAdapter(commandGuincho)
            adapterGuincho.Fill(ds.Tables("sinistro_guincho"))

            adapterCulpa = New SqlDataAdapter(commandCulpa)
            adapterCulpa.Fill(ds.Tables("sinistro_culpa"))

            adapterOficina = New SqlDataAdapter(commandOficina)
            adapterOficina.Fill(ds.Tables("sinistro_oficinatipo"))

            adapterRelacao = New SqlDataAdapter(commandRelacao)
            adapterRelacao.Fill(ds.Tables("a_tiporelacao"))

            ' Taken from the loaded item rather than from an argument, so it covers both branches.
            ' An item key that matched no row makes Rows(0) throw and clears the result.
            commandCobertura.Parameters("pchaveitem").Value = ds.Tables("seg_itens").Rows(0)("chave")
            adapterCobertura = New SqlDataAdapter(commandCobertura)
            adapterCobertura.Fill(ds.Tables("coberturas"))

            adapterSeguradora = New SqlDataAdapter(commandSeguradora)
            adapterSeguradora.Fill(ds.Tables("seguradoras"))

            adapterCor = New SqlDataAdapter(commandCor)
            adapterCor.Fill(ds.Tables("a_cores"))

            adapterPessoa = New SqlDataAdapter(commandPessoa)
            adapterPessoa.Fill(ds.Tables("a_pessoa"))

            ' The process can be absent, for instance when wn_codprocesso is 0 and no row has that
            ' code, so the name lookups run only when a row exists.
            If ds.Tables("sinistro_processo").Rows.Count <> 0 Then
                With ds.Tables("sinistro_processo").Rows(0)
                    ' The flag is used as a Boolean. When it is set, cod_clicondutor is looked up
                    ' in clientes and, if found, a (codigo, nome) pair is appended.
                    If .Item("informacondutor") Then
                        commandNome.Parameters("pcodcli").Value = .Item("cod_clicondutor")
                        ' Each reader is closed before the next command runs on the same
                        ' connection, because a connection without MARS allows only one open
                        ' reader.
                        readerCliente = commandNome.ExecuteReader()
                        If readerCliente.Read Then
                            ' Rows.Add() with no arguments appends an empty row, and Count - 1
                            ' then addresses it. Example: the driver row lands at index 0 and the
                            ' workshop row that follows at index 1.
                            ds.Tables("nomes_condutor_oficinas").Rows.Add()
                            ds.Tables("nomes_condutor_oficinas").Rows(ds.Tables("nomes_condutor_oficinas").Rows.Count - 1)("codigo") = .Item("cod_clicondutor")
                            ds.Tables("nomes_condutor_oficinas").Rows(ds.Tables("nomes_condutor_oficinas").Rows.Count - 1)("nome") = readerCliente.GetString(0)
                        End If
                        readerCliente.Close()
                    End If
                    ' The workshop lookup works the same way as the driver lookup. Nothing removes
                    ' duplicates, so a codcli that is both driver and workshop yields two rows
                    ' with the same codigo.
                    If .Item("informaoficina") Then
                        commandNome.Parameters("pcodcli").Value = .Item("cod_clioficina")
                        readerCliente = commandNome.ExecuteReader()
                        If readerCliente.Read Then
                            ds.Tables("nomes_condutor_oficinas").Rows.Add()
                            ds.Tables("nomes_condutor_oficinas").Rows(ds.Tables("nomes_condutor_oficinas").Rows.Count - 1)("codigo") = .Item("cod_clioficina")
                            ds.Tables("nomes_condutor_oficinas").Rows(ds.Tables("nomes_condutor_oficinas").Rows.Count - 1)("nome") = readerCliente.GetString(0)
                        End If
                        readerCliente.Close()
                    End If
                End With
            End If
            ' Each third party whose informaoficina flag is set adds its workshop's name, so the
            ' table ends up holding the process's names first, then the third parties' names in
            ' codigo order.
            If ds.Tables("sinistro_terceiro").Rows.Count <> 0 Then
                For i = 0 To ds.Tables("sinistro_terceiro").Rows.Count - 1
                    With ds.Tables("sinistro_terceiro").Rows(i)
                        If .Item("informaoficina") Then
                            commandNome.Parameters("pcodcli").Value = .Item("cod_clioficina")
                            readerCliente = commandNome.ExecuteReader()
                            If readerCliente.Read Then
                                ds.Tables("nomes_condutor_oficinas").Rows.Add()
                                ds.Tables("nomes_condutor_oficinas").Rows(ds.Tables("nomes_condutor_oficinas").Rows.Count - 1)("codigo") = .Item("cod_clioficina")
                                ds.Tables("nomes_condutor_oficinas").Rows(ds.Tables("nomes_condutor_oficinas").Rows.Count - 1)("nome") = readerCliente.GetString(0)
                            End If
                            readerCliente.Close()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            ' Clearing the tables throws away any partial fill, so callers see failure as a
            ' DataSet whose Tables.Count is 0.
            ds.Tables.Clear()
        Finally
            ' Runs on both the success and the failure path, so the connection opened at 155 is
            ' handed back to fechar_cn in every case.
            fechar_cn(cn)
        End Try


        Return ds
    End Function
    ''' <summary>
    ''' Lists every claim of one client, ordered by claim date and then hour, with descriptive
    ''' columns joined in. Because all joins are inner joins, a claim missing any linked row
    ''' (producer, nature, status and so on) is left out. Unlike the proposal list, this one also
    ''' returns ramos.codigo_tipo.
    ''' </summary>
    Public Function dsSinistro_SinistrosCliente(ByVal wc_registro As String, ByVal wn_codcli As Integer) As DataTable
        Dim cn As New System.Data.SqlClient.SqlConnection()

        cn.ConnectionString = string_conexao(wc_registro)
        Dim table As New DataTable("retorno")
        Dim adapter As SqlDataAdapter

        Dim command As New SqlCommand()
        command.Connection = cn
        command.CommandText = "select sinistro_processo.*,seg_itens.descricaoseguro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.napolice,ramos.descricao as ramo_descricao,ramos.codigo_tipo,seguradoras.descricao as seguradora_descricao,produtores.nome as produtor_descricao" _
                              + ",sinistro_natureza.descricao as natureza_descricao,sinistro_status.descricao as status_descricao,clientes.nome as cliente_nome from sinistro_processo" _
                              + " inner join seg_itens on sinistro_processo.chaveitem=seg_itens.chave" _
                              + " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" _
                              + " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" _
                              + " inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo" _
                              + " inner join produtores on seg_proposta.cod_produtor=produtores.codprod" _
                              + " inner join ramos on seg_pasta.cod_ramo=ramos.codigo" _
                              + " inner join sinistro_natureza on sinistro_processo.cod_natureza=sinistro_natureza.codigo" _
                              + " inner join sinistro_status on sinistro_processo.cod_status=sinistro_status.codigo" _
                              + " inner join clientes on seg_pasta.codcli=clientes.codcli" _
                              + " where seg_pasta.codcli=@pcodcli" _
                              + " order by dtsinistro,hrsinistro"
        command.Parameters.Add("pcodcli", SqlDbType.Int)
        command.Parameters("pcodcli").Value = wn_codcli
        ' The connection is never opened here. Fill opens a closed connection and closes it again
        ' when it finishes.
        Try
            adapter = New SqlDataAdapter(command)
            adapter.Fill(table)
        Catch ex As Exception
            ' On failure the table keeps its name "retorno" but loses its columns, which is how
            ' the caller tells an error apart from an empty result.
            table.Columns.Clear()
        End Try

        Return table
    End Function
    ''' <summary>
    ''' Same claim list as dsSinistro_SinistrosClient, but filtered by seg_proposta.chaveorigem, so
    ''' it returns claims from every proposal that shares that origin key. It does not include
    ''' ramos.codigo_tipo.
    ''' </summary>
    Public Function dsSinistro_SinistrosProposta(ByVal wc_registro As String, ByVal wn_chaveorigem As Integer) As DataTable
        Dim cn As New System.Data.SqlClient.SqlConnection()

        cn.ConnectionString = string_conexao(wc_registro)
        Dim table As New DataTable("retorno")
        Dim adapter As SqlDataAdapter

        Dim command As New SqlCommand()
        command.Connection = cn
        command.CommandText = "select sinistro_processo.*,seg_itens.descricaoseguro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.napolice,ramos.descricao as ramo_descricao,seguradoras.descricao as seguradora_descricao,produtores.nome as produtor_descricao" _
                              + ",sinistro_natureza.descricao as natureza_descricao,sinistro_status.descricao as status_descricao,clientes.nome as cliente_nome from sinistro_processo" _
                              + " inner join seg_itens on sinistro_processo.chaveitem=seg_itens.chave" _
                              + " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" _
                              + " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" _
                              + " inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo" _
                              + " inner join produtores on seg_proposta.cod_produtor=produtores.codprod" _
                              + " inner join ramos on seg_pasta.cod_ramo=ramos.codigo" _
                              + " inner join sinistro_natureza on sinistro_processo.cod_natureza=sinistro_natureza.codigo" _
                              + " inner join sinistro_status on sinistro_processo.cod_status=sinistro_status.codigo" _
                              + " inner join clientes on seg_pasta.codcli=clientes.codcli" _
                              + " where seg_proposta.chaveorigem=@pchaveorigem" _
                              + " order by dtsinistro,hrsinistro"
        command.Parameters.Add("pchaveorigem", SqlDbType.Int)
        command.Parameters("pchaveorigem").Value = wn_chaveorigem
        Try
            adapter = New SqlDataAdapter(command)
            adapter.Fill(table)
        Catch ex As Exception
            ' Failure is reported the same way as in the client list: a table named "retorno" with
            ' no columns.
            table.Columns.Clear()
        End Try

        Return table
    End Function
    ''' <summary>
    ''' Claim follow-up report with inclusive ranges on claim date, notice date (dtaviso) and status
    ''' code. Optional filters on producer and third-party name apply only when wn_codprodutor is
    ''' not 0 and wc_terceiro is not empty.
    ''' </summary>
    Public Function dsSinistro_Acompanhamento(ByVal wc_registro As String, ByVal wd_incio As DateTime, ByVal wd_final As DateTime, ByVal wn_status1 As Integer, ByVal wn_status2 As Integer, ByVal wn_codprodutor As Integer, wd_incioaviso As DateTime, ByVal wd_finalaviso As DateTime, ByVal wc_terceiro As String) As DataTable
        ' Both date ranges pass through primeira_hora and ultima_hora before they are bound. The
        ' parameters are SmallDateTime, which keeps only minute precision.
        wd_incio = primeira_hora(wd_incio)
        wd_final = ultima_hora(wd_final)

        wd_incioaviso = primeira_hora(wd_incioaviso)
        wd_finalaviso = ultima_hora(wd_finalaviso)

        Dim cn As New System.Data.SqlClient.SqlConnection()

        cn.ConnectionString = string_conexao(wc_registro)
        Dim table As New DataTable("retorno")
        Dim adapter As SqlDataAdapter

        ' The WHERE clause is built from fixed fragments. The same two conditions that append the
        ' optional fragments also decide at 409 to 426 which parameters are added and set, so the
        ' SQL text and the parameter collection stay in step. The third-party text reaches the SQL
        ' only as a parameter.
        Dim wc_where As String = ""
        wc_where &= "sinistro_processo.dtsinistro>=@pinicio and sinistro_processo.dtsinistro<=@pfinal"
        wc_where &= " and "
        ' Both ends of the status range are inclusive. For example, status1 = 2 and status2 = 2
        ' select only status 2, while 1 and 5 select codes 1 through 5.
        wc_where &= "sinistro_processo.cod_status>=@pstatus1 and sinistro_processo.cod_status<=@pstatus2"
        wc_where &= " and "
        wc_where &= "sinistro_processo.dtaviso>=@pinicioaviso and sinistro_processo.dtaviso<=@pfinalaviso"
        ' A producer code of 0 means that no producer filter is applied.
        If wn_codprodutor <> 0 Then
            wc_where &= " and "
            wc_where &= "seg_proposta.cod_produtor=@pcod_produtor"
        End If
        ' In VB, Nothing compared with "" counts as equal, so a Nothing argument also skips this
        ' filter.
        If wc_terceiro <> "" Then
            wc_where &= " and "
            ' Keeps processes that have at least one third party whose name contains the text,
            ' compared case- and accent-insensitively, so "jose" matches "José". Any % or _ inside
            ' wc_terceiro also acts as a LIKE wildcard.
            wc_where &= "sinistro_processo.codigo in (select cod_processo from sinistro_terceiro where nome LIKE '%' + @pNomeTerceiro + '%' COLLATE LATIN1_GENERAL_CI_AI)"
        End If

        Dim command As New SqlCommand()
        command.Connection = cn
        ' Besides the columns of the other lists, this query returns cod_grupo, codpessoa, the
        ' client's codcli, cod_ramo, cod_produtor and bloqueio.
        command.CommandText = "select sinistro_processo.*,seg_itens.descricaoseguro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.napolice,seg_proposta.cod_grupo,ramos.descricao as ramo_descricao,ramos.codigo_tipo,seguradoras.descricao as seguradora_descricao,produtores.nome as produtor_descricao" _
                              + ",sinistro_natureza.descricao as natureza_descricao,sinistro_status.descricao as status_descricao,clientes.codpessoa,clientes.nome as cliente_nome,clientes.codcli as cliente_codcli" _
                              + ", seg_pasta.cod_ramo, seg_proposta.cod_produtor, seg_proposta.bloqueio" _
                              + " from sinistro_processo" _
                              + " inner join seg_itens on sinistro_processo.chaveitem=seg_itens.chave" _
                              + " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave" _
                              + " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave" _
                              + " inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo" _
                              + " inner join produtores on seg_proposta.cod_produtor=produtores.codprod" _
                              + " inner join ramos on seg_pasta.cod_ramo=ramos.codigo" _
                              + " inner join sinistro_natureza on sinistro_processo.cod_natureza=sinistro_natureza.codigo" _
                              + " inner join sinistro_status on sinistro_processo.cod_status=sinistro_status.codigo" _
                              + " inner join clientes on seg_pasta.codcli=clientes.codcli" _
                              + " where " & wc_where _
                              + " order by dtsinistro,hrsinistro"
        command.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
        command.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
        command.Parameters.Add("pstatus1", SqlDbType.Int)
        command.Parameters.Add("pstatus2", SqlDbType.Int)
        command.Parameters.Add("pinicioaviso", SqlDbType.SmallDateTime)
        command.Parameters.Add("pfinalaviso", SqlDbType.SmallDateTime)
        If wn_codprodutor <> 0 Then
            command.Parameters.Add("pcod_produtor", SqlDbType.Int)
        End If
        If wc_terceiro <> "" Then
            command.Parameters.Add("pNomeTerceiro", SqlDbType.VarChar)
        End If

        command.Parameters("pinicio").Value = wd_incio
        command.Parameters("pfinal").Value = wd_final
        command.Parameters("pstatus1").Value = wn_status1
        command.Parameters("pstatus2").Value = wn_status2
        command.Parameters("pinicioaviso").Value = wd_incioaviso
        command.Parameters("pfinalaviso").Value = wd_finalaviso
        If wn_codprodutor <> 0 Then
            command.Parameters("pcod_produtor").Value = wn_codprodutor
        End If
        If wc_terceiro <> "" Then
            command.Parameters("pNomeTerceiro").Value = wc_terceiro
        End If

        Try
            adapter = New SqlDataAdapter(command)
            adapter.Fill(table)
        Catch ex As Exception
            ' Failure is reported as a table with no columns, just as in the other list functions.
            table.Columns.Clear()
        End Try

        Return table
    End Function
    ''' <summary>
    ''' Loads the claim natures for a branch type and, only when at least one exists, the items of
    ''' proposal wn_chaveproposta. The connection is opened by Fill and passed to fechar_cn in
    ''' Finally. Any error leaves the DataSet with no tables.
    ''' </summary>
    Public Function dsSinistro_carrega_itens(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_codtiporamo As Integer) As DataSet
        Dim cn As New System.Data.SqlClient.SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet()

        Dim adapterNatureza As SqlDataAdapter
        Dim adapter As SqlDataAdapter

        criar_tabela("sinistro_natureza", ds)
        criar_tabela("seg_itens", ds)

        Dim command As New SqlCommand()
        command.Connection = cn
        command.CommandText = "select * from seg_itens where chaveproposta=@pchaveproposta"
        command.Parameters.Add("pchaveproposta", SqlDbType.Int)
        command.Parameters("pchaveproposta").Value = wn_chaveproposta

        Dim commandNatureza As New SqlCommand()
        commandNatureza.Connection = cn
        commandNatureza.CommandText = "select * from sinistro_natureza where codigo_tipo=@pcodtiporamo"
        commandNatureza.Parameters.Add("pcodtiporamo", SqlDbType.Int)
        commandNatureza.Parameters("pcodtiporamo").Value = wn_codtiporamo

        Try

            adapterNatureza = New SqlDataAdapter(commandNatureza)
            adapterNatureza.Fill(ds.Tables("sinistro_natureza"))
            ' Example: a wn_codtiporamo with no natures leaves seg_itens empty and without
            ' columns, even when the proposal has items.
            If ds.Tables("sinistro_natureza").Rows.Count <> 0 Then
                adapter = New SqlDataAdapter(command)
                adapter.Fill(ds.Tables("seg_itens"))
            End If

        Catch ex As Exception
            ds.Tables.Clear()
        Finally
            fechar_cn(cn)
        End Try

        Return ds
    End Function

End Module
