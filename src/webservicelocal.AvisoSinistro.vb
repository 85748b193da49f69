' Reads and deletes sinistro records in SQL Server. One function deletes a sinistro_terceiro row
' and its history inside a transaction, and reports the outcome in a one-row table with mensagem
' and vf. Two functions collect every table a sinistro printout needs, and one lists testedata
' rows in a date range. Each function builds its own SqlConnection from string_conexao for the
' given wc_registro, so no state is shared between calls and they can run in any order. The read
' functions run one parameterized query per named table, all keyed on the same process code, and
' signal failure by returning an empty container instead of throwing.
Imports System.Data.SqlClient

Partial Module webservicelocal

#Region "SINISTRO"

    ''' <summary>
    ''' Deletes one third party, identified by wn_codigoterceiro, together with its history rows.
    ''' The result is never thrown: it is always the single row of the typed return table, where vf
    ''' is True only after a successful commit and mensagem holds the reason otherwise.
    ''' </summary>
    Public Function frmSinistroTerceiro_Excluir(ByVal wc_registro As String, ByVal wn_codigoterceiro As Integer) As DataTable

        ' The connection string depends on wc_registro, so the same code works against whichever
        ' database that registro maps to.
        Dim cn As New SqlConnection With {.ConnectionString = string_conexao(wc_registro)}
        Dim ds As New dsRetornoWeb.retornoDataTable
        ' The row is added and given a failing default before anything can go wrong, so every
        ' return path below can write into Rows(0) without checking that it exists.
        ds.Rows.Add()
        ds.Rows(0).Item("mensagem") = ""
        ds.Rows(0).Item("vf") = False

        ' History rows are keyed by codterceiro, while the third-party row is keyed by codigo.
        ' Both take the same input value, and this command runs first, so the history is removed
        ' before the row it belongs to.
        Dim cm_historico As New SqlCommand
        With cm_historico
            .Connection = cn
            .CommandText = "delete from sinistro_historicoterceiro where codterceiro=@pcodterceiro"
            .Parameters.Add("pcodterceiro", SqlDbType.Int)
            .Parameters("pcodterceiro").Value = wn_codigoterceiro
        End With

        ' This runs only after the history delete, in the same transaction, so either both deletes
        ' persist or neither does.
        Dim cm_terceiro As New SqlCommand
        With cm_terceiro
            .Connection = cn
            .CommandText = "delete from sinistro_terceiro where codigo=@pcodigo"
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters("pcodigo").Value = wn_codigoterceiro
        End With

        '-----------------------------------------------------------------------
        'ABRIR CONEXAO E INICIAR TRANSACAO
        '-----------------------------------------------------------------------
        Dim tr As SqlTransaction
        ' Opening the connection and starting the transaction are kept apart from the deletes so
        ' that a connection failure gets its own message. Returning from the catch also means the
        ' second block only runs once tr has been assigned.
        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm_historico.Transaction = tr
            cm_terceiro.Transaction = tr
        Catch ex As Exception
            ' Nothing has been changed in the database at this point, so the function only closes
            ' the connection and reports.
            Rotinas.fechar_cn(cn)
            ds.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ds.Rows(0).Item("vf") = False
            Return ds
        End Try

        ' Both deletes and the commit share one Try, so a failure in either delete leaves the
        ' transaction uncommitted and falls into the rollback path.
        Try
            ' A code with no matching rows is not an error: ExecuteNonQuery just affects zero
            ' rows, the commit still happens, and vf ends up True.
            cm_historico.ExecuteNonQuery()
            cm_terceiro.ExecuteNonQuery()
            ' The commit must come before closing the connection; closing with the transaction
            ' still open would not keep the deletes.
            tr.Commit()
            Rotinas.fechar_cn(cn)
            ds.Rows(0).Item("mensagem") = ""
            ds.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                ' The rollback undoes the history delete when the terceiro delete fails. The
                ' message passed back is built by mensagem_erro_comum from the original exception,
                ' not from anything the rollback raises.
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                ds.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                ds.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                ' This is reached when the rollback itself throws, for example when the connection
                ' has already dropped. Only a generic communication message is returned, and the
                ' original error text is not.
                Rotinas.fechar_cn(cn)
                ds.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ds.Rows(0).Item("vf") = False
            End Try
        End Try
        ' Whichever path ran, the caller gets the same one-row table and inspects vf to tell
        ' success from failure.
        Return ds

    End Function

    ''' <summary>
    ''' Builds the printout data for a sinistro process with a vehicle item. It returns a DataSet
    ''' with 16 named tables, each filled by its own query filtered on sinistro_processo.codigo =
    ''' wn_codigosinistro. A process that matches nothing yields those tables with no rows, while
    ''' any database error yields a DataSet with no tables at all.
    ''' </summary>
    Public Function dsAvisoSinistroAutoImpressao(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer) As DataSet

        ' The connection is never opened explicitly. SqlDataAdapter.Fill opens a closed connection
        ' and closes it again after each fill, so every query below runs on its own open/close
        ' cycle.
        Dim cn As New SqlConnection With {.ConnectionString = string_conexao(wc_registro)}
        Dim ds As New DataSet
        ' The fills further down look tables up by exactly these names, including enderco_oficina,
        ' so a name changed here must also change at its Fill call.
        Rotinas.criar_tabela("proposta", ds)
        Rotinas.criar_tabela("sinistro", ds)
        Rotinas.criar_tabela("condutor", ds)
        Rotinas.criar_tabela("fones_condutor", ds)
        Rotinas.criar_tabela("endereco_condutor", ds)
        Rotinas.criar_tabela("oficina", ds)
        Rotinas.criar_tabela("fones_oficina", ds)
        Rotinas.criar_tabela("enderco_oficina", ds)
        Rotinas.criar_tabela("internet_oficina", ds)
        Rotinas.criar_tabela("terceiros", ds)
        Rotinas.criar_tabela("terceiros_nome", ds)
        Rotinas.criar_tabela("terceiros_fones", ds)
        Rotinas.criar_tabela("terceiros_endereco", ds)
        Rotinas.criar_tabela("coberturas", ds)
        Rotinas.criar_tabela("historicosegurado", ds)
        Rotinas.criar_tabela("historicoterceiro", ds)

        Dim da As SqlDataAdapter
        Dim cm_proposta As New SqlCommand
        With cm_proposta
            .Connection = cn
            ' Every join here is an inner join. If the item has no seg_itensauto row, or the
            ' proposal's insurer is missing from seguradoras, the proposta table comes back empty
            ' rather than partly filled.
            .CommandText = "select seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.renovar,seg_proposta.nproposta," &
                           "seg_proposta.napolice,seg_proposta.nendosso,seg_itens.nitem,seg_itensauto.bonus,seg_itensauto.vlfranquia," &
                           "seg_itensauto.descricao,seg_itensauto.anofab,seg_itensauto.anomod,seg_itensauto.zero,seg_itensauto.placa," &
                           "seg_itensauto.chassi,seguradoras.descricao as seguradora_descricao " &
                           "from seg_itens inner join seg_proposta on seg_itens.chaveproposta = seg_proposta.chave " &
                           "inner join seg_itensauto on seg_itens.chave = seg_itensauto.chaveitem " &
                           "inner join seguradoras on seg_proposta.cod_seguradora = seguradoras.codigo " &
                           "inner join sinistro_processo on seg_itens.chave = sinistro_processo.chaveitem " &
                           "where sinistro_processo.codigo  = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_sinistro As New SqlCommand
        With cm_sinistro
            .Connection = cn
            ' Inner joins to the culpa, guincho, natureza and status lookups mean that a process
            ' whose code is missing from any of these four tables returns no sinistro row at all.
            .CommandText = "select sinistro_processo.*,sinistro_culpa.descricao as culpa_descricao," &
                           "sinistro_guincho.descricao as guincho_descricao,sinistro_natureza.descricao as natureza_descricao," &
                           "sinistro_status.descricao as status_descricao " &
                           "from sinistro_processo inner join sinistro_culpa on sinistro_processo.cod_culpa = sinistro_culpa.codigo " &
                           "inner join sinistro_guincho on sinistro_processo.cod_guincho = sinistro_guincho.codigo " &
                           "inner join sinistro_natureza on sinistro_processo.cod_natureza = sinistro_natureza.codigo " &
                           "inner join sinistro_status on sinistro_processo.cod_status = sinistro_status.codigo " &
                           "where sinistro_processo.codigo = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        'condutor
        Dim cm_condutor As New SqlCommand
        With cm_condutor
            .Connection = cn
            ' The driver is the client in cod_clicondutor. Because sexo and ecivil are also
            ' inner-joined, a client without either code produces no condutor row.
            .CommandText = "select a_tiporelacao.descricao as relacao_descricao,clientes.nome,clientes.cpf,clientes.rg_numero,clientes.rg_data," &
                           "clientes.rg_orgao,clientes.nascimento,clientes.cnh_numero,clientes.cnh_validade,clientes.cnh_categoria," &
                           "a_sexo.descricao as sexo_descricao,a_ecivil.descricao as ecivil_descricao " &
                           "from sinistro_processo " &
                           "inner join clientes on sinistro_processo.cod_clicondutor = clientes.codcli " &
                           "inner join a_tiporelacao on sinistro_processo.cod_relcondutor = a_tiporelacao.codigo " &
                           "inner join a_sexo on clientes.codsexo = a_sexo.codigo " &
                           "inner join a_ecivil on clientes.codecivil = a_ecivil.codigo " &
                           "where sinistro_processo.codigo = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_fones_condutor As New SqlCommand
        With cm_fones_condutor
            .Connection = cn
            ' Returns every phone of the driver, one row per number, with its type description.
            .CommandText = "select clientes_fones.*,a_fone.descricao as fone_descricao " &
                           "from clientes_fones inner join a_fone on clientes_fones.codtipofone = a_fone.codigo " &
                           "inner join sinistro_processo on sinistro_processo.cod_clicondutor = clientes_fones.codcli " &
                           "where sinistro_processo.codigo = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_endereco_condutor As New SqlCommand
        With cm_endereco_condutor
            .Connection = cn
            ' TOP 1 combined with ORDER BY padrao DESC picks the address with the highest padrao
            ' value. Example: with two addresses whose padrao values are 0 and 1, the one with 1
            ' is returned. If no address is flagged, an arbitrary one comes back.
            .CommandText = "select top 1 clientes_enderecos.*,a_endereco.descricao as endereco_descricao " &
                           "from clientes_enderecos inner join a_endereco on clientes_enderecos.codtipoendereco = a_endereco.codigo " &
                           "inner join sinistro_processo on sinistro_processo.cod_clicondutor = clientes_enderecos.codcli " &
                           "where sinistro_processo.codigo = @pcodprocesso " &
                           "order by padrao desc"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        'oficina
        Dim cm_oficina As New SqlCommand
        With cm_oficina
            .Connection = cn
            ' The oficina is looked up through cod_clioficina on the process. Its phones, address
            ' and internet entry below follow the same link.
            .CommandText = "select clientes.nome,clientes.contato " &
                           "from sinistro_processo " &
                           "inner join clientes on sinistro_processo.cod_clioficina = clientes.codcli " &
                           "where sinistro_processo.codigo = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_fones_oficina As New SqlCommand
        With cm_fones_oficina
            .Connection = cn
            .CommandText = "select clientes_fones.*,a_fone.descricao as fone_descricao " &
                           "from clientes_fones inner join a_fone on clientes_fones.codtipofone = a_fone.codigo " &
                           "inner join sinistro_processo on sinistro_processo.cod_clioficina = clientes_fones.codcli " &
                           "where sinistro_processo.codigo = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_endereco_oficina As New SqlCommand
        With cm_endereco_oficina
            .Connection = cn
            ' The same single-address rule as the driver's address applies here. The result goes
            ' to the table named enderco_oficina.
            .CommandText = "select top 1 clientes_enderecos.*,a_endereco.descricao as endereco_descricao " &
                           "from clientes_enderecos inner join a_endereco on clientes_enderecos.codtipoendereco = a_endereco.codigo " &
                           "inner join sinistro_processo on sinistro_processo.cod_clioficina = clientes_enderecos.codcli " &
                           "where sinistro_processo.codigo = @pcodprocesso " &
                           "order by padrao desc"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_internet_oficina As New SqlCommand
        With cm_internet_oficina
            .Connection = cn
            ' Only entries with codtipointernet equal to 1 qualify, and TOP 1 keeps at most one of
            ' them.
            .CommandText = "select top 1 clientes_internet.internet " &
                           "from clientes_internet " &
                           "inner join sinistro_processo on sinistro_processo.cod_clioficina = clientes_internet.codcli " &
                           "where sinistro_processo.codigo = @pcodprocesso and clientes_internet.codtipointernet = 1"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With


        Dim cm_terceiros As New SqlCommand
        With cm_terceiros
            .Connection = cn
            ' The left join on seguradoras keeps a third party with no matching insurer, leaving
            ' seguradora_descricao null. The status and cores joins are inner joins, so a third
            ' party lacking either code is dropped.
            .CommandText = "select sinistro_terceiro.*,sinistro_status.descricao as status_descricao," &
                           "seguradoras.descricao as seguradora_descricao,a_cores.descricao as cor_descricao " &
                           "from sinistro_terceiro inner join sinistro_status on sinistro_terceiro.cod_status = sinistro_status.codigo " &
                           "inner join a_cores on sinistro_terceiro.cod_cor=a_cores.codigo " &
                           "left join seguradoras on sinistro_terceiro.cod_seguradora = seguradoras.codigo " &
                           "where sinistro_terceiro.cod_processo = @pcodprocesso " &
                           "order by codigo"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_terceiros_nome As New SqlCommand
        With cm_terceiros_nome
            .Connection = cn
            ' Every third-party detail query returns sinistro_terceiro.codigo, so the printout can
            ' match name, phone and address rows to the terceiros rows, which are ordered by that
            ' same codigo.
            .CommandText = "select sinistro_terceiro.codigo,clientes.nome,clientes.contato " &
                           "from sinistro_terceiro " &
                           "inner join clientes on sinistro_terceiro.cod_clioficina = clientes.codcli " &
                           "where sinistro_terceiro.cod_processo = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_terceiros_fones As New SqlCommand
        With cm_terceiros_fones
            .Connection = cn
            ' Returns all phones of each third party's linked client, so one third party can
            ' contribute several rows here.
            .CommandText = "select sinistro_terceiro.codigo,clientes_fones.*,a_fone.descricao as fone_descricao " &
                           "from clientes_fones inner join a_fone on clientes_fones.codtipofone = a_fone.codigo " &
                           "inner join sinistro_terceiro on sinistro_terceiro.cod_clioficina = clientes_fones.codcli " &
                           "where sinistro_terceiro.cod_processo = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_terceiros_endereco As New SqlCommand
        With cm_terceiros_endereco
            .Connection = cn
            ' The correlated subquery chooses the highest-padrao address separately for each third
            ' party, unlike the single TOP 1 used for the driver. Example: two third parties with
            ' three addresses each produce two rows, one per third party.
            .CommandText = "select sinistro_terceiro.codigo,clientes_enderecos.*,a_endereco.descricao as endereco_descricao " &
                           "from clientes_enderecos inner join a_endereco on clientes_enderecos.codtipoendereco = a_endereco.codigo " &
                           "inner join sinistro_terceiro on sinistro_terceiro.cod_clioficina = clientes_enderecos.codcli " &
                           "where sinistro_terceiro.cod_processo = @pcodprocesso " &
                           "and clientes_enderecos.chave = (select top 1 e.chave from clientes_enderecos e inner join a_endereco t on e.codtipoendereco = t.codigo " &
                           "where e.codcli = sinistro_terceiro.cod_clioficina order by e.padrao desc)"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_coberturas As New SqlCommand
        With cm_coberturas
            .Connection = cn
            ' Loss rows are ordered by the ordem column of the coberturas table, not by the loss
            ' rows themselves, so coverages print in their configured order.
            .CommandText = "select sinistro_prejuizo.*,coberturas.descricao as cobertura_descricao from sinistro_prejuizo " &
                           "inner join coberturas on sinistro_prejuizo.cod_cobertura = coberturas.chave where sinistro_prejuizo.cod_processo = @pcodprocesso " &
                           "order by coberturas.ordem"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_historicosegurado As New SqlCommand
        With cm_historicosegurado
            .Connection = cn
            ' Ordering by date and then by time keeps same-day entries in chronological order.
            .CommandText = "select * from sinistro_historico where cod_processo=@pcodprocesso order by dtmovimento,hrmovimento"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_historicoterceiro As New SqlCommand
        With cm_historicoterceiro
            .Connection = cn
            ' The third-party history is fetched for the whole process, not for a single third
            ' party, in the same date-then-time order.
            .CommandText = "select * from sinistro_historicoterceiro where cod_processo=@pcodprocesso order by dtmovimento,hrmovimento"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        ' The fills run one after another in a single Try. The first exception skips every later
        ' fill.
        Try
            da = New SqlDataAdapter(cm_proposta)
            da.Fill(ds.Tables("proposta"))
            da = New SqlDataAdapter(cm_sinistro)
            da.Fill(ds.Tables("sinistro"))
            da = New SqlDataAdapter(cm_condutor)
            da.Fill(ds.Tables("condutor"))
            da = New SqlDataAdapter(cm_fones_condutor)
            da.Fill(ds.Tables("fones_condutor"))
            da = New SqlDataAdapter(cm_endereco_condutor)
            da.Fill(ds.Tables("endereco_condutor"))
            da = New SqlDataAdapter(cm_oficina)
            da.Fill(ds.Tables("oficina"))
            da = New SqlDataAdapter(cm_fones_oficina)
            da.Fill(ds.Tables("fones_oficina"))
            da = New SqlDataAdapter(cm_endereco_oficina)
            da.Fill(ds.Tables("enderco_oficina"))
            da = New SqlDataAdapter(cm_internet_oficina)
            da.Fill(ds.Tables("internet_oficina"))
            da = New SqlDataAdapter(cm_terceiros)
            da.Fill(ds.Tables("terceiros"))
            da = New SqlDataAdapter(cm_terceiros_nome)
            da.Fill(ds.Tables("terceiros_nome"))
            da = New SqlDataAdapter(cm_terceiros_fones)
            da.Fill(ds.Tables("terceiros_fones"))
            da = New SqlDataAdapter(cm_terceiros_endereco)
            da.Fill(ds.Tables("terceiros_endereco"))
            da = New SqlDataAdapter(cm_coberturas)
            da.Fill(ds.Tables("coberturas"))
            da = New SqlDataAdapter(cm_historicosegurado)
            da.Fill(ds.Tables("historicosegurado"))
            da = New SqlDataAdapter(cm_historicoterceiro)
            da.Fill(ds.Tables("historicoterceiro"))
        Catch ex As Exception
            ' Clearing the tables also throws away the tables that were already filled. Callers
            ' therefore see all or nothing and can detect failure by a table count of zero.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function

    ''' <summary>
    ''' The printout variant for items without vehicle data. It builds only the five tables shared
    ''' with the auto version and follows the same fill order and the same all-or-nothing failure
    ''' rule.
    ''' </summary>
    Public Function dsAvisoSinistroOutrosImpressao(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer) As DataSet

        Dim cn As New SqlConnection With {.ConnectionString = string_conexao(wc_registro)}
        Dim ds As New DataSet
        Rotinas.criar_tabela("proposta", ds)
        Rotinas.criar_tabela("sinistro", ds)
        Rotinas.criar_tabela("coberturas", ds)
        Rotinas.criar_tabela("historicosegurado", ds)
        Rotinas.criar_tabela("historicoterceiro", ds)

        Dim da As SqlDataAdapter
        Dim cm_proposta As New SqlCommand
        With cm_proposta
            .Connection = cn
            ' This query takes seg_itens.descricaoseguro and does not join seg_itensauto, so it
            ' returns a row for items that have no vehicle record.
            .CommandText = "select seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.renovar,seg_proposta.nproposta," &
                           "seg_proposta.napolice,seg_proposta.nendosso,seg_itens.nitem,seg_itens.descricaoseguro,seguradoras.descricao as seguradora_descricao " &
                           "from seg_itens inner join seg_proposta on seg_itens.chaveproposta = seg_proposta.chave " &
                           "inner join seguradoras on seg_proposta.cod_seguradora = seguradoras.codigo " &
                           "inner join sinistro_processo on seg_itens.chave = sinistro_processo.chaveitem " &
                           "where sinistro_processo.codigo  = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_sinistro As New SqlCommand
        With cm_sinistro
            .Connection = cn
            ' Unlike the auto version, there is no guincho join, so a process without a valid
            ' cod_guincho still returns its sinistro row.
            .CommandText = "select sinistro_processo.*,sinistro_culpa.descricao as culpa_descricao," &
                           "sinistro_natureza.descricao as natureza_descricao," &
                           "sinistro_status.descricao as status_descricao " &
                           "from sinistro_processo inner join sinistro_culpa on sinistro_processo.cod_culpa = sinistro_culpa.codigo " &
                           "inner join sinistro_natureza on sinistro_processo.cod_natureza = sinistro_natureza.codigo " &
                           "inner join sinistro_status on sinistro_processo.cod_status = sinistro_status.codigo " &
                           "where sinistro_processo.codigo = @pcodprocesso"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_coberturas As New SqlCommand
        With cm_coberturas
            .Connection = cn
            .CommandText = "select sinistro_prejuizo.*,coberturas.descricao as cobertura_descricao from sinistro_prejuizo " &
                           "inner join coberturas on sinistro_prejuizo.cod_cobertura = coberturas.chave where sinistro_prejuizo.cod_processo = @pcodprocesso " &
                           "order by coberturas.ordem"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_historicosegurado As New SqlCommand
        With cm_historicosegurado
            .Connection = cn
            .CommandText = "select * from sinistro_historico where cod_processo=@pcodprocesso order by dtmovimento,hrmovimento"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        Dim cm_historicoterceiro As New SqlCommand
        With cm_historicoterceiro
            .Connection = cn
            .CommandText = "select * from sinistro_historicoterceiro where cod_processo=@pcodprocesso order by dtmovimento,hrmovimento"
            .Parameters.Add("pcodprocesso", SqlDbType.Int)
            .Parameters("pcodprocesso").Value = wn_codigosinistro
        End With

        ' Each Fill opens and closes the connection on its own, just as in the auto printout.
        Try
            da = New SqlDataAdapter(cm_proposta)
            da.Fill(ds.Tables("proposta"))
            da = New SqlDataAdapter(cm_sinistro)
            da.Fill(ds.Tables("sinistro"))
            da = New SqlDataAdapter(cm_coberturas)
            da.Fill(ds.Tables("coberturas"))
            da = New SqlDataAdapter(cm_historicosegurado)
            da.Fill(ds.Tables("historicosegurado"))
            da = New SqlDataAdapter(cm_historicoterceiro)
            da.Fill(ds.Tables("historicoterceiro"))
        Catch ex As Exception
            ' On failure, the DataSet returns with no tables rather than with partly filled ones.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function

#End Region

#Region "TESTEDATANET"

    ''' <summary>
    ''' Returns the testedata rows whose data2 falls inside the given period. Both limits are
    ''' inclusive.
    ''' </summary>
    Public Function testedata_periodo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As DataTable

        Dim cn As New SqlConnection With {.ConnectionString = string_conexao(wc_registro)}
        Dim dt As New DataTable("retorno")

        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand
        With cm
            .Connection = cn
            ' Because the upper bound uses <=, a wd_dtfinal with a midnight time excludes rows
            ' later on that same day, if data2 carries a time of day.
            .CommandText = "select * from testedata where data2 >= @pdtinicio and data2 <= @pdtfinal"
            ' SmallDateTime has minute precision, so seconds in the Date arguments are rounded
            ' before the comparison.
            .Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
            .Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
            .Parameters("pdtinicio").Value = wd_dtinicio
            .Parameters("pdtfinal").Value = wd_dtfinal
        End With

        Try
            da = New SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            ' On success the table has columns even when no rows match. Clearing the columns on
            ' failure lets a caller tell an error (no columns) from an empty period (columns, zero
            ' rows).
            dt.Columns.Clear()
        End Try

        Return dt

    End Function

#End Region

End Module
