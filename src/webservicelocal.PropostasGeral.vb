' Reads insurance proposals from SQL Server and returns them as a DataTable named "retorno", using
' the connection string that string_conexao builds from wc_registro. dsPropostasGeral builds one
' optional WHERE clause from its flag and code arguments. It uses that clause for a main proposal
' query and a phone query, and runs two claim-count queries that take no filter. It then copies
' the phones and counts into placeholder columns of the main table, matching rows on codcli and
' chaveorigem. dsPropostasGeralAlterada returns the same column layout for a single proposal key,
' without that merge. On any exception, both functions clear the table's columns before returning
' it.
Imports System.ServiceProcess
Imports System.Data.SqlClient

Partial Module webservicelocal
    ''' <summary>
    ''' Each date filter takes part only when its flag equals exactly 1, and each code filter only
    ''' when its code is nonzero. wn_ultimaproposta adds atual = true when nonzero. wn_renovacao 1
    ''' filters renovar = true, 2 filters renovar = false, and any other value adds no renovar
    ''' filter. The date arguments are adjusted whether or not their flags are set.
    ''' </summary>
    Public Function dsPropostasGeral(ByVal wc_registro As String, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date,
                                     ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date,
                                     ByVal wn_inicio1 As Integer, ByVal wn_inicio2 As Integer, ByVal wd_inicio1 As Date, ByVal wd_inicio2 As Date,
                                     ByVal wn_cadastro1 As Integer, ByVal wn_cadastro2 As Integer, ByVal wd_cadastro1 As Date, ByVal wd_cadastro2 As Date,
                                     ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer,
                                     ByVal wn_pessoa As Integer, ByVal wn_cliente As Integer, ByVal wn_renovacao As Integer, ByVal wn_ultimaproposta As Integer) As DataTable
        ' Lower bounds pass through Rotinas.primeira_hora and upper bounds through
        ' Rotinas.ultima_hora before they are bound to parameters, so each range is applied to the
        ' adjusted values rather than the raw dates.
        wd_iniciovig = Rotinas.primeira_hora(wd_iniciovig) : wd_finalvig = Rotinas.ultima_hora(wd_finalvig)
        wd_inicioemissao = Rotinas.primeira_hora(wd_inicioemissao) : wd_finalemissao = Rotinas.ultima_hora(wd_finalemissao)
        wd_inicio1 = Rotinas.primeira_hora(wd_inicio1) : wd_inicio2 = Rotinas.ultima_hora(wd_inicio2)
        wd_cadastro1 = Rotinas.primeira_hora(wd_cadastro1) : wd_cadastro2 = Rotinas.ultima_hora(wd_cadastro2)
        ' The connection is never opened here; SqlDataAdapter.Fill opens a closed connection and
        ' closes it again, so all four fills below share bd one after another.
        Dim bd As New SqlClient.SqlConnection
        bd.ConnectionString = string_conexao(wc_registro)
        Dim tabela As New DataTable("retorno")
        Dim tabela_telefones As New DataTable("fones")
        Dim tabela_sinistros As New DataTable("sinistro")
        Dim tabela_sinistros_efeito As New DataTable("sinistroefeito")
        Dim adaptador As SqlClient.SqlDataAdapter
        Dim n, xn As Integer
        ' Collects the filter conditions. The first active condition sets the text alone and each
        ' later one is appended after " and ". Example: wn_vigencia1 = 1 and wn_ramo = 5 give
        ' "seg_proposta.dtfinalvig>=@pdtiniciovig and seg_pasta.cod_ramo=@pcod_ramo".
        Dim w_and As String = ""
        ' Both vigency bounds are tested against dtfinalvig, the end of vigency. With only this
        ' lower bound set, a proposal qualifies when its vigency ends on or after wd_iniciovig.
        If wn_vigencia1 = 1 Then
            If w_and = "" Then
                w_and = "seg_proposta.dtfinalvig>=@pdtiniciovig"
            Else
                w_and += " and " & "seg_proposta.dtfinalvig>=@pdtiniciovig"
            End If
        End If
        If wn_vigencia2 = 1 Then
            If w_and = "" Then
                w_and = "seg_proposta.dtfinalvig<=@pdtfinalvig"
            Else
                w_and += " and " & "seg_proposta.dtfinalvig<=@pdtfinalvig"
            End If
        End If
        If wn_emissao1 = 1 Then
            If w_and = "" Then
                w_and = "seg_proposta.dtemissao>=@pdtinicioemissao"
            Else
                w_and += " and " & "seg_proposta.dtemissao>=@pdtinicioemissao"
            End If
        End If
        If wn_emissao2 = 1 Then
            If w_and = "" Then
                w_and = "seg_proposta.dtemissao<=@pdtfinalemissao"
            Else
                w_and += " and " & "seg_proposta.dtemissao<=@pdtfinalemissao"
            End If
        End If
        ' These two bounds filter on dtiniciovig, the start of vigency, independently of the
        ' dtfinalvig bounds above.
        If wn_inicio1 = 1 Then
            If w_and = "" Then
                w_and = "seg_proposta.dtiniciovig>=@pinicio1"
            Else
                w_and += " and " & "seg_proposta.dtiniciovig>=@pinicio1"
            End If
        End If
        If wn_inicio2 = 1 Then
            If w_and = "" Then
                w_and = "seg_proposta.dtiniciovig<=@pinicio2"
            Else
                w_and += " and " & "seg_proposta.dtiniciovig<=@pinicio2"
            End If
        End If
        If wn_cadastro1 = 1 Then
            If w_and = "" Then
                w_and = "seg_proposta.dtcadastro>=@pcadastro1"
            Else
                w_and += " and " & "seg_proposta.dtcadastro>=@pcadastro1"
            End If
        End If
        If wn_cadastro2 = 1 Then
            If w_and = "" Then
                w_and = "seg_proposta.dtcadastro<=@pcadastro2"
            Else
                w_and += " and " & "seg_proposta.dtcadastro<=@pcadastro2"
            End If
        End If
        ' Ramo and cliente are filtered on seg_pasta and pessoa on clientes. Every query that
        ' reuses w_and must therefore join seg_pasta and clientes under exactly these names.
        If wn_ramo <> 0 Then
            If w_and = "" Then
                w_and = "seg_pasta.cod_ramo=@pcod_ramo"
            Else
                w_and += " and " & "seg_pasta.cod_ramo=@pcod_ramo"
            End If
        End If
        If wn_seguradora <> 0 Then
            If w_and = "" Then
                w_and = "seg_proposta.cod_seguradora=@pcod_seguradora"
            Else
                w_and += " and " & "seg_proposta.cod_seguradora=@pcod_seguradora"
            End If
        End If
        If wn_produtor <> 0 Then
            If w_and = "" Then
                w_and = "seg_proposta.cod_produtor=@pcod_produtor"
            Else
                w_and += " and " & "seg_proposta.cod_produtor=@pcod_produtor"
            End If
        End If
        If wn_grupo <> 0 Then
            If w_and = "" Then
                w_and = "seg_proposta.cod_grupo=@pcod_grupo"
            Else
                w_and += " and " & "seg_proposta.cod_grupo=@pcod_grupo"
            End If
        End If
        If wn_status <> 0 Then
            If w_and = "" Then
                w_and = "seg_proposta.cod_status=@pcod_status"
            Else
                w_and += " and " & "seg_proposta.cod_status=@pcod_status"
            End If
        End If
        ' Only a nonzero value is checked here. The bound parameter is always True, so the actual
        ' value of wn_ultimaproposta is otherwise ignored.
        If wn_ultimaproposta <> 0 Then
            If w_and = "" Then
                w_and = "seg_proposta.atual=@patual"
            Else
                w_and += " and " & "seg_proposta.atual=@patual"
            End If
        End If
        If wn_cliente <> 0 Then
            If w_and = "" Then
                w_and = "seg_pasta.codcli=@pcodcli"
            Else
                w_and += " and " & "seg_pasta.codcli=@pcodcli"
            End If
        End If
        If wn_pessoa <> 0 Then
            If w_and = "" Then
                w_and = "clientes.codpessoa=@pcodpessoa"
            Else
                w_and += " and " & "clientes.codpessoa=@pcodpessoa"
            End If
        End If
        ' Cases 1 and 2 add the same condition text. The only difference is the True or False
        ' value bound to @prenovar further down.
        Select Case wn_renovacao
            Case (1)
                If w_and = "" Then
                    w_and = "seg_proposta.renovar=@prenovar"
                Else
                    w_and += " and " & "seg_proposta.renovar=@prenovar"
                End If
            Case (2)
                If w_and = "" Then
                    w_and = "seg_proposta.renovar=@prenovar"
                Else
                    w_and += " and " & "seg_proposta.renovar=@prenovar"
                End If
        End Select
        ' Adds the "where " prefix and a trailing space. The space matters because the phone query
        ' appends "group by" directly after w_and.
        If w_and <> "" Then
            w_and = "where " & w_and & " "
        End If
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = bd
        ' The first four columns are constant placeholders: two claim counts starting at 0 and two
        ' text columns starting empty. telefones and the two counts are overwritten after the
        ' fills, while cpfcnpj is never filled in this file.
        cm.CommandText = "select cast(0 as int) as qtdsinitros,cast(0 as int) as qtdsinistrosefeito,cast('' as varchar) as telefones,cast('' as varchar) as cpfcnpj," &
                         "seg_proposta.chave as chaveproposta,seg_proposta.chaveorigem,seg_proposta.cod_seguradora,seg_proposta.cod_produto,seg_proposta.cod_produtor,seg_proposta.cod_tipoproposta,seg_proposta.cod_tipoendosso," &
                         "seg_proposta.cod_status,seg_proposta.descricaoseguro,seg_proposta.cmp_endosso,seg_proposta.renovar,seg_proposta.dtcadastro,seg_proposta.dtemissao,seg_proposta.dtiniciovig," &
                         "seg_proposta.dtfinalvig,seg_proposta.nproposta,seg_proposta.napolice,seg_proposta.nendosso,seg_proposta.emitido,seg_proposta.bloqueio,seg_proposta.cod_grupo,seg_proposta.dtprospeccao," &
                         "seg_proposta.hrprospeccao,seg_proposta.numeropasta,seg_proposta.motivoinativo,seg_proposta.cod_usuario,seg_proposta.obs,seg_pasta.cod_ramo," &
                         "clientes.codcli,clientes.nome,clientes.codpessoa,clientes.cpf,clientes.cnpj,clientes.email,clientes.codigocliente,clientes.cod_intermedio,clientes.nascimento," &
                         "ramos.codigo_tipo as codtipo_ramo" &
                         " from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join ramos on seg_pasta.cod_ramo=ramos.codigo " &
                         w_and
        ' Every condition placed in w_and needs a matching parameter on each command that uses it,
        ' or that query fails at execution. Any change to the filter blocks above must be mirrored
        ' here and in the ct block.
        If wn_vigencia1 = 1 Then
            cm.Parameters.Add("pdtiniciovig", SqlDbType.SmallDateTime)
            cm.Parameters("pdtiniciovig").Value = wd_iniciovig
        End If
        If wn_vigencia2 = 1 Then
            cm.Parameters.Add("pdtfinalvig", SqlDbType.Date)
            cm.Parameters("pdtfinalvig").Value = wd_finalvig
        End If
        If wn_emissao1 = 1 Then
            cm.Parameters.Add("pdtinicioemissao", SqlDbType.SmallDateTime)
            cm.Parameters("pdtinicioemissao").Value = wd_inicioemissao
        End If
        If wn_emissao2 = 1 Then
            cm.Parameters.Add("pdtfinalemissao", SqlDbType.SmallDateTime)
            cm.Parameters("pdtfinalemissao").Value = wd_finalemissao
        End If
        If wn_inicio1 = 1 Then
            cm.Parameters.Add("pinicio1", SqlDbType.SmallDateTime)
            cm.Parameters("pinicio1").Value = wd_inicio1
        End If
        If wn_inicio2 = 1 Then
            cm.Parameters.Add("pinicio2", SqlDbType.SmallDateTime)
            cm.Parameters("pinicio2").Value = wd_inicio2
        End If
        If wn_cadastro1 = 1 Then
            cm.Parameters.Add("pcadastro1", SqlDbType.SmallDateTime)
            cm.Parameters("pcadastro1").Value = wd_cadastro1
        End If
        If wn_cadastro2 = 1 Then
            cm.Parameters.Add("pcadastro2", SqlDbType.SmallDateTime)
            cm.Parameters("pcadastro2").Value = wd_cadastro2
        End If
        If wn_ramo <> 0 Then
            cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cm.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_grupo <> 0 Then
            cm.Parameters.Add("pcod_grupo", SqlDbType.Int)
            cm.Parameters("pcod_grupo").Value = wn_grupo
        End If
        If wn_status <> 0 Then
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters("pcod_status").Value = wn_status
        End If
        If wn_ultimaproposta <> 0 Then
            ' Always binds True; rows whose atual is false or null are excluded whenever this
            ' filter is active.
            cm.Parameters.Add("patual", SqlDbType.Bit)
            cm.Parameters("patual").Value = True
        End If
        If wn_pessoa <> 0 Then
            cm.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cm.Parameters("pcodpessoa").Value = wn_pessoa
        End If
        If wn_cliente <> 0 Then
            cm.Parameters.Add("pcodcli", SqlDbType.Int)
            cm.Parameters("pcodcli").Value = wn_cliente
        End If
        ' wn_renovacao 1 binds True and 2 binds False. Other values add no parameter, which
        ' matches the absence of a renovar condition in w_and.
        Select Case wn_renovacao
            Case (1)
                cm.Parameters.Add("prenovar", SqlDbType.Bit)
                cm.Parameters("prenovar").Value = True
            Case (2)
                cm.Parameters.Add("prenovar", SqlDbType.Bit)
                cm.Parameters("prenovar").Value = False
        End Select
        ' Repeats the main query's joins and w_and, so it returns phones only for clients that
        ' appear in the main result. The group by collapses duplicates that arise when one client
        ' has several matching proposals.
        Dim ct As New SqlClient.SqlCommand
        ct.Connection = bd
        ct.CommandText = "select clientes_fones.codcli,isnull(clientes_fones.fone,'') as fone,isnull(clientes_fones.obs,'') as obs,a_fone.descricao as fone_descricao" &
                         " from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join ramos on seg_pasta.cod_ramo=ramos.codigo inner join clientes_fones on clientes_fones.codcli=clientes.codcli inner join a_fone on clientes_fones.codtipofone=a_fone.codigo " &
                         w_and &
                         "group by clientes_fones.codcli,clientes_fones.fone,clientes_fones.obs,a_fone.descricao"
        ' A SqlParameter can belong to only one command's collection, so the same set of
        ' parameters is created again here for ct.
        If wn_vigencia1 = 1 Then
            ct.Parameters.Add("pdtiniciovig", SqlDbType.SmallDateTime)
            ct.Parameters("pdtiniciovig").Value = wd_iniciovig
        End If
        If wn_vigencia2 = 1 Then
            ct.Parameters.Add("pdtfinalvig", SqlDbType.Date)
            ct.Parameters("pdtfinalvig").Value = wd_finalvig
        End If
        If wn_emissao1 = 1 Then
            ct.Parameters.Add("pdtinicioemissao", SqlDbType.SmallDateTime)
            ct.Parameters("pdtinicioemissao").Value = wd_inicioemissao
        End If
        If wn_emissao2 = 1 Then
            ct.Parameters.Add("pdtfinalemissao", SqlDbType.SmallDateTime)
            ct.Parameters("pdtfinalemissao").Value = wd_finalemissao
        End If
        If wn_inicio1 = 1 Then
            ct.Parameters.Add("pinicio1", SqlDbType.SmallDateTime)
            ct.Parameters("pinicio1").Value = wd_inicio1
        End If
        If wn_inicio2 = 1 Then
            ct.Parameters.Add("pinicio2", SqlDbType.SmallDateTime)
            ct.Parameters("pinicio2").Value = wd_inicio2
        End If
        If wn_cadastro1 = 1 Then
            ct.Parameters.Add("pcadastro1", SqlDbType.SmallDateTime)
            ct.Parameters("pcadastro1").Value = wd_cadastro1
        End If
        If wn_cadastro2 = 1 Then
            ct.Parameters.Add("pcadastro2", SqlDbType.SmallDateTime)
            ct.Parameters("pcadastro2").Value = wd_cadastro2
        End If
        If wn_ramo <> 0 Then
            ct.Parameters.Add("pcod_ramo", SqlDbType.Int)
            ct.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            ct.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            ct.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            ct.Parameters.Add("pcod_produtor", SqlDbType.Int)
            ct.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_grupo <> 0 Then
            ct.Parameters.Add("pcod_grupo", SqlDbType.Int)
            ct.Parameters("pcod_grupo").Value = wn_grupo
        End If
        If wn_status <> 0 Then
            ct.Parameters.Add("pcod_status", SqlDbType.Int)
            ct.Parameters("pcod_status").Value = wn_status
        End If
        If wn_ultimaproposta <> 0 Then
            ct.Parameters.Add("patual", SqlDbType.Bit)
            ct.Parameters("patual").Value = True
        End If
        If wn_pessoa <> 0 Then
            ct.Parameters.Add("pcodpessoa", SqlDbType.Int)
            ct.Parameters("pcodpessoa").Value = wn_pessoa
        End If
        If wn_cliente <> 0 Then
            ct.Parameters.Add("pcodcli", SqlDbType.Int)
            ct.Parameters("pcodcli").Value = wn_cliente
        End If
        Select Case wn_renovacao
            Case (1)
                ct.Parameters.Add("prenovar", SqlDbType.Bit)
                ct.Parameters("prenovar").Value = True
            Case (2)
                ct.Parameters.Add("prenovar", SqlDbType.Bit)
                ct.Parameters("prenovar").Value = False
        End Select

        ' Not restricted by w_and and needs no parameters. It counts claims over all proposals,
        ' grouped by chaveorigem, so each origin key appears once with its total.
        Dim cs As New SqlClient.SqlCommand
        cs.Connection = bd
        cs.CommandText = "select count(sinistro_processo.codigo) as qtdsinitros,seg_proposta.chaveorigem" &
                         " from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave" &
                         " group by seg_proposta.chaveorigem"
        ' Same count, limited to claims whose impactobonus is 0.
        Dim ce As New SqlClient.SqlCommand
        ce.Connection = bd
        ce.CommandText = "select count(sinistro_processo.codigo) as qtdsinistrosefeito,seg_proposta.chaveorigem" &
                         " from sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave" &
                         " where sinistro_processo.impactobonus=0" &
                         " group by seg_proposta.chaveorigem"
        ' The fills and the merge share one Try block. If any of them fails, the caller receives
        ' the table with its columns cleared instead of an exception, including when the main fill
        ' has already succeeded.
        Try
            adaptador = New SqlClient.SqlDataAdapter(cm)
            adaptador.Fill(tabela)
            adaptador = New SqlClient.SqlDataAdapter(ct)
            adaptador.Fill(tabela_telefones)
            adaptador = New SqlClient.SqlDataAdapter(cs)
            adaptador.Fill(tabela_sinistros)
            adaptador = New SqlClient.SqlDataAdapter(ce)
            adaptador.Fill(tabela_sinistros_efeito)
            ' Nested scan over phones × proposals. Each phone is attached to every proposal row of
            ' the same client. Example: client 7 has two proposal rows and two phones, so both
            ' rows end up with the same two phone lines.
            For n = 0 To tabela_telefones.Rows.Count - 1
                With tabela_telefones.Rows(n)
                    For xn = 0 To tabela.Rows.Count - 1
                        ' Compares the values as late-bound Objects, so the match depends on the
                        ' codcli values from both queries comparing equal.
                        If .Item("codcli") = tabela.Rows(xn)("codcli") Then
                            ' The first phone replaces the empty placeholder, and later phones are
                            ' appended after a CR LF pair. Each entry is "description phone obs",
                            ' trimmed, so an empty obs leaves no trailing space.
                            If tabela.Rows(xn)("telefones") = "" Then
                                tabela.Rows(xn)("telefones") = Trim(.Item("fone_descricao") & " " & Trim(.Item("fone")) & " " & Trim(.Item("obs")))
                            Else
                                tabela.Rows(xn)("telefones") = tabela.Rows(xn)("telefones") & Chr(13) & Chr(10) & Trim(.Item("fone_descricao") & " " & Trim(.Item("fone")) & " " & Trim(.Item("obs")))
                            End If
                        End If
                    Next
                End With
            Next
            ' The count is assigned rather than added. This is correct because cs returns each
            ' chaveorigem only once. Every proposal sharing that origin key gets the same total,
            ' and rows with no claims keep 0.
            For n = 0 To tabela_sinistros.Rows.Count - 1
                With tabela_sinistros.Rows(n)
                    For xn = 0 To tabela.Rows.Count - 1
                        If .Item("chaveorigem") = tabela.Rows(xn)("chaveorigem") Then
                            tabela.Rows(xn)("qtdsinitros") = .Item("qtdsinitros")
                        End If
                    Next
                End With
            Next
            ' Same merge for the impactobonus = 0 count, written to the second placeholder column.
            For n = 0 To tabela_sinistros_efeito.Rows.Count - 1
                With tabela_sinistros_efeito.Rows(n)
                    For xn = 0 To tabela.Rows.Count - 1
                        If .Item("chaveorigem") = tabela.Rows(xn)("chaveorigem") Then
                            tabela.Rows(xn)("qtdsinistrosefeito") = .Item("qtdsinistrosefeito")
                        End If
                    Next
                End With
            Next
            ' Marks the merged edits as accepted, so every returned row has RowState Unchanged
            ' instead of Modified.
            tabela.AcceptChanges()
        Catch ex As Exception
            tabela.Columns.Clear()
        End Try
        Return tabela
    End Function
    ''' <summary>
    ''' Runs the same select list as dsPropostasGeral for a single seg_proposta.chave. There is no
    ''' phone or claim merge, so telefones stays empty and both counts stay 0. A key with no match
    ''' returns the columns with no rows, and on an exception the columns are cleared.
    ''' </summary>
    Public Function dsPropostasGeralAlterada(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As DataTable
        Dim bd As New SqlClient.SqlConnection
        bd.ConnectionString = string_conexao(wc_registro)
        Dim tabela As New DataTable("retorno")
        Dim adaptador As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = bd
        cm.CommandText = "select cast(0 as int) as qtdsinitros,cast(0 as int) as qtdsinistrosefeito,cast('' as varchar) as telefones,cast('' as varchar) as cpfcnpj," &
                         "seg_proposta.chave as chaveproposta,seg_proposta.chaveorigem,seg_proposta.cod_seguradora,seg_proposta.cod_produto,seg_proposta.cod_produtor,seg_proposta.cod_tipoproposta,seg_proposta.cod_tipoendosso," &
                         "seg_proposta.cod_status,seg_proposta.descricaoseguro,seg_proposta.cmp_endosso,seg_proposta.renovar,seg_proposta.dtcadastro,seg_proposta.dtemissao,seg_proposta.dtiniciovig," &
                         "seg_proposta.dtfinalvig,seg_proposta.nproposta,seg_proposta.napolice,seg_proposta.nendosso,seg_proposta.emitido,seg_proposta.bloqueio,seg_proposta.cod_grupo,seg_proposta.dtprospeccao," &
                         "seg_proposta.hrprospeccao,seg_proposta.numeropasta,seg_proposta.motivoinativo,seg_proposta.cod_usuario,seg_proposta.obs,seg_pasta.cod_ramo," &
                         "clientes.codcli,clientes.nome,clientes.codpessoa,clientes.cpf,clientes.cnpj,clientes.email,clientes.codigocliente,clientes.cod_intermedio,clientes.nascimento," &
                         "ramos.codigo_tipo as codtipo_ramo" &
                         " from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join ramos on seg_pasta.cod_ramo=ramos.codigo " &
                         "where seg_proposta.chave=@pchave"
        ' The key is the only filter, so at most the rows joined to that one proposal are
        ' returned.
        cm.Parameters.Add("pchave", SqlDbType.Int)
        cm.Parameters("pchave").Value = wn_chaveproposta
        Try
            adaptador = New SqlClient.SqlDataAdapter(cm)
            adaptador.Fill(tabela)
        Catch ex As Exception
            tabela.Columns.Clear()
        End Try
        Return tabela
    End Function
End Module
