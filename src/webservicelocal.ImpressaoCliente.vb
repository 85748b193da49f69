' Returns a DataTable of clients that match a set of optional criteria, with each row's address
' and phone list filled in afterwards. One WHERE clause is assembled from the criteria and shared
' by two commands: the client query, and a phone query that joins back to clients so it covers the
' same set of clients. Each command is given its own copy of the parameters that the clause uses.
' After the client rows load, an address command runs once per row, and the phone rows are then
' merged into a newline-separated text column. All three commands share one connection, which is
' opened inside the Try block and closed on both the success path and the failure path.
Imports System
Imports System.Data
Imports System.ServiceProcess
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Drawing.Imaging

Partial Module webservicelocal

    ''' <summary>
    ''' Most integer criteria apply only when they are nonzero. wn_cnh and wn_cadastro apply only
    ''' when they equal exactly 1. wn_extra selects a text match on clientes_campos.descricao when
    ''' it is 1, and a date range on clientes_campos.data for any other nonzero value. The two
    ''' Boolean flags add a condition only when they are True. wc_registro selects the connection
    ''' string through string_conexao.
    ''' </summary>
    Public Function frmImpCliente_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_cnh As Integer, ByVal wd_iniciocnh As Date, ByVal wd_finalcnh As Date, ByVal wn_mes As Integer, ByVal wn_dia As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_naoramo As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_enderecocadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wn_profissao As Integer, ByVal wn_intermedio As Integer, ByVal wn_cadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal wl_sememailcadastrado As Boolean) As DataTable
        Dim lcn As New SqlConnection
        ' lx and ly are loop indexes; lx is reused for both the address loop and the phone loop.
        Dim lx As Integer
        Dim ly As Integer
        ' A single reader variable is reused for every per-client address query, so each reader is
        ' closed before the next one is opened.
        Dim ldr As SqlDataReader
        Dim lcmd_endereco As SqlCommand
        ' All six dates are always passed through these helpers, even when their filter is off.
        ' Start dates go through primeira_hora and end dates through ultima_hora. The converted
        ' values are what the range parameters compare against with >= and <=.
        wd_iniciocnh = primeira_hora(wd_iniciocnh)
        wd_finalcnh = ultima_hora(wd_finalcnh)
        wd_dtinicioextra = primeira_hora(wd_dtinicioextra)
        wd_dtfinalextra = ultima_hora(wd_dtfinalextra)
        wd_iniciocadastro = primeira_hora(wd_iniciocadastro)
        wd_finalcadastro = ultima_hora(wd_finalcadastro)
        'DEFINE OS PARAMETROS BASICOS
        lcn.ConnectionString = string_conexao(wc_registro)

        ' retorno is the table returned to the caller. otblfones only holds phone rows until they
        ' are merged into retorno.
        Dim retorno As New DataTable("retorno")
        Dim otblfones As New DataTable("fones")
        ' Each block below appends its condition with " and " unless the string is still empty,
        ' which avoids a leading "and". For example, wn_tipocliente=3 and wn_mes=7 with nothing
        ' else set give "clientes.codtipo=@pcodtipo and month(clientes.nascimento)=@pmes".
        Dim filtrosql As String = ""
        If wl_enderecocadastrado = True Then
            ' Keeps only clients that have at least one row in clientes_enderecos.
            filtrosql = "clientes.codcli in (select codcli from clientes_enderecos)"
        End If
        If wl_sememailcadastrado = True Then
            If filtrosql = "" Then
                ' The isnull makes a NULL email and an empty email both match.
                filtrosql = "(isnull(clientes.email,'')='' or clientes.email='')"
            Else
                filtrosql &= " and (isnull(clientes.email,'')='' or clientes.email='')"
            End If
        End If
        If wn_tipocliente <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.codtipo=@pcodtipo"
            Else
                filtrosql &= " and clientes.codtipo=@pcodtipo"
            End If
        End If
        If wn_statuscliente <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.codstatus=@pcodstatus"
            Else
                filtrosql &= " and clientes.codstatus=@pcodstatus"
            End If
        End If
        ' Only the value 1 enables the CNH validity range; 0, 2 or any other value leaves it out.
        If wn_cnh = 1 Then
            If filtrosql = "" Then
                filtrosql = "clientes.cnh_validade>=@pdtiniciocnh and clientes.cnh_validade<=@pdtfinalcnh"
            Else
                filtrosql &= " and clientes.cnh_validade>=@pdtiniciocnh and clientes.cnh_validade<=@pdtfinalcnh"
            End If
        End If
        If wn_cadastro = 1 Then
            If filtrosql = "" Then
                filtrosql = "clientes.datacadastro>=@pdtiniciocadastro and clientes.datacadastro<=@pdtfinalcadastro"
            Else
                filtrosql &= " and clientes.datacadastro>=@pdtiniciocadastro and clientes.datacadastro<=@pdtfinalcadastro"
            End If
        End If

        ' Month and day test the birth date without its year. wn_mes=3 with wn_dia=15 selects
        ' everyone born on 15 March of any year; either value can also be used alone.
        If wn_mes <> 0 Then
            If filtrosql = "" Then
                filtrosql = "month(clientes.nascimento)=@pmes"
            Else
                filtrosql &= " and month(clientes.nascimento)=@pmes"
            End If
        End If

        If wn_dia <> 0 Then
            If filtrosql = "" Then
                filtrosql = "day(clientes.nascimento)=@pdia"
            Else
                filtrosql &= " and day(clientes.nascimento)=@pdia"
            End If
        End If

        ' A client qualifies through a seg_pasta whose seg_proposta has cod_status=1 in the
        ' requested ramo. Proposals with any other status do not count.
        If wn_ramo <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_ramo)"
            Else
                filtrosql &= " and clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_ramo)"
            End If
        End If

        ' Same subquery shape as the ramo filter, but it matches on the proposal's seguradora.
        If wn_seguradora <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_proposta.cod_seguradora=@pcod_seguradora)"
            Else
                filtrosql &= " and clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_proposta.cod_seguradora=@pcod_seguradora)"
            End If
        End If

        If wn_produtor <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.codprodutor=@pcod_produtor"
            Else
                filtrosql &= " and clientes.codprodutor=@pcod_produtor"
            End If
        End If

        ' This is the reverse of the ramo filter, and both can be combined. wn_ramo=2 with
        ' wn_naoramo=5 keeps clients with a status-1 proposal in ramo 2 and none in ramo 5.
        If wn_naoramo <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.codcli not in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_naoramo)"
            Else
                filtrosql &= " and clientes.codcli not in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_naoramo)"
            End If
        End If

        If wn_pessoa <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.codpessoa=@pcodpessoa"
            Else
                filtrosql &= " and clientes.codpessoa=@pcodpessoa"
            End If
        End If

        If wn_sexo <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.codsexo=@pcodsexo"
            Else
                filtrosql &= " and clientes.codsexo=@pcodsexo"
            End If
        End If

        If wn_profissao <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.codprofissao=@pcodprofissao"
            Else
                filtrosql &= " and clientes.codprofissao=@pcodprofissao"
            End If
        End If

        If wn_intermedio <> 0 Then
            If filtrosql = "" Then
                filtrosql = "clientes.cod_intermedio=@pcod_intermedio"
            Else
                filtrosql &= " and clientes.cod_intermedio=@pcod_intermedio"
            End If
        End If

        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                If filtrosql = "" Then
                    ' The wildcards are added inside SQL, so the search text stays a bound
                    ' parameter. An empty text gives the pattern '%%', which matches any
                    ' clientes_campos row whose descricao is not NULL.
                    filtrosql = "clientes.codcli in (select codcli from clientes_campos where descricao like '%' + @pDescricaoCampo + '%')"
                Else
                    filtrosql &= " and clientes.codcli in (select codcli from clientes_campos where descricao like '%' + @pDescricaoCampo + '%')"
                End If
            Else
                If filtrosql = "" Then
                    ' Every nonzero wn_extra other than 1 lands here and filters on
                    ' clientes_campos.data within the extra date range.
                    filtrosql = "clientes.codcli in (select codcli from clientes_campos where data>=@pdatacampoinicio and data<=@pdatacampofinal)"
                Else
                    filtrosql &= " and clientes.codcli in (select codcli from clientes_campos where data>=@pdatacampoinicio and data<=@pdatacampofinal)"
                End If
            End If
        End If

        'Monta resultado
        If filtrosql <> "" Then
            ' The trailing space is required because the next text appended is "order by" or
            ' "group by" with no space of its own. When no criteria are set, the queries run
            ' without a WHERE clause.
            filtrosql = "where " & filtrosql & " "
        End If
        Dim oCmd As New SqlCommand
        oCmd.Connection = lcn
        ' The constant columns (ok, telefones, mesano, idade and the address fields) are
        ' placeholders that become DataTable columns, so later code can write into them. codcli is
        ' selected twice: clientes_codcli drives the address lookup and codcli drives the phone
        ' match.
        oCmd.CommandText = "select cast(0 as bit) as ok,cast('' as varchar) as telefones,cast('' as varchar) as mesano,cast(0 as int) as idade,clientes.codcli as clientes_codcli,clientes.nome,clientes.codpessoa,clientes.codtipo,clientes.codprodutor,clientes.cnh_validade,clientes.nascimento,clientes.fonesms,clientes.codsexo,clientes.obs,isnull(clientes.email,'') as email_cliente,isnull(clientes.rg_numero,'') as rgcliente, cast('' as varchar) as endereco,cast('' as varchar) as bairro,cast('' as varchar) as cidade,cast('' as varchar) as estado,cast('' as varchar) as cep,clientes.codsexo,clientes.codecivil,clientes.codprofissao,clientes.codatividade,clientes.datacadastro,clientes.cpf,clientes.cnpj,clientes.contato,clientes.cod_intermedio,clientes.codigocliente,clientes.codcli from clientes " & filtrosql & "order by clientes.nome"
        ' Each parameter here corresponds to one condition placed in filtrosql under the same
        ' test. Adding a filter means adding its SQL fragment, its parameter here, and its
        ' parameter again for the phone command; a referenced parameter that is missing makes the
        ' command fail.
        If wn_tipocliente <> 0 Then
            oCmd.Parameters.Add("pcodtipo", SqlDbType.Int)
            oCmd.Parameters("pcodtipo").Value = wn_tipocliente
        End If
        If wn_statuscliente <> 0 Then
            oCmd.Parameters.Add("pcodstatus", SqlDbType.Int)
            oCmd.Parameters("pcodstatus").Value = wn_statuscliente
        End If
        If wn_cnh = 1 Then
            oCmd.Parameters.Add("pdtiniciocnh", SqlDbType.SmallDateTime)
            oCmd.Parameters.Add("pdtfinalcnh", SqlDbType.DateTime)
            oCmd.Parameters("pdtiniciocnh").Value = wd_iniciocnh
            oCmd.Parameters("pdtfinalcnh").Value = wd_finalcnh
        End If
        If wn_cadastro = 1 Then
            oCmd.Parameters.Add("pdtiniciocadastro", SqlDbType.SmallDateTime)
            oCmd.Parameters.Add("pdtfinalcadastro", SqlDbType.DateTime)
            oCmd.Parameters("pdtiniciocadastro").Value = wd_iniciocadastro
            oCmd.Parameters("pdtfinalcadastro").Value = wd_finalcadastro
        End If
        If wn_mes <> 0 Then
            oCmd.Parameters.Add("pmes", SqlDbType.Int)
            oCmd.Parameters("pmes").Value = wn_mes
        End If
        If wn_dia <> 0 Then
            oCmd.Parameters.Add("pdia", SqlDbType.Int)
            oCmd.Parameters("pdia").Value = wn_dia
        End If

        If wn_ramo <> 0 Then
            oCmd.Parameters.Add("pcod_ramo", SqlDbType.Int)
            oCmd.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            oCmd.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            oCmd.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        If wn_produtor <> 0 Then
            oCmd.Parameters.Add("pcod_produtor", SqlDbType.Int)
            oCmd.Parameters("pcod_produtor").Value = wn_produtor
        End If

        If wn_naoramo <> 0 Then
            oCmd.Parameters.Add("pcod_naoramo", SqlDbType.Int)
            oCmd.Parameters("pcod_naoramo").Value = wn_naoramo
        End If
        If wn_pessoa <> 0 Then
            oCmd.Parameters.Add("pcodpessoa", SqlDbType.Int)
            oCmd.Parameters("pcodpessoa").Value = wn_pessoa
        End If
        If wn_sexo <> 0 Then
            oCmd.Parameters.Add("pcodsexo", SqlDbType.Int)
            oCmd.Parameters("pcodsexo").Value = wn_sexo
        End If
        If wn_profissao <> 0 Then
            oCmd.Parameters.Add("pcodprofissao", SqlDbType.Int)
            oCmd.Parameters("pcodprofissao").Value = wn_profissao
        End If
        If wn_intermedio <> 0 Then
            oCmd.Parameters.Add("pcod_intermedio", SqlDbType.Int)
            oCmd.Parameters("pcod_intermedio").Value = wn_intermedio
        End If
        ' The wn_extra branches must mirror the filter branches exactly: text parameter for 1, the
        ' two date parameters otherwise.
        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                oCmd.Parameters.Add("pDescricaoCampo", SqlDbType.VarChar)
                oCmd.Parameters("pDescricaoCampo").Value = wc_extratexto
            Else
                oCmd.Parameters.Add("pdatacampoinicio", SqlDbType.SmallDateTime)
                oCmd.Parameters.Add("pdatacampofinal", SqlDbType.SmallDateTime)
                oCmd.Parameters("pdatacampoinicio").Value = wd_dtinicioextra
                oCmd.Parameters("pdatacampofinal").Value = wd_dtfinalextra
            End If
        End If

        '-->PESQUISANDO FONES
        Dim ocmd_fones As New SqlCommand
        ocmd_fones.Connection = lcn
        ' The phone query reuses filtrosql. Its join to clientes lets the clientes.* references
        ' resolve, so only phones of the selected clients come back. The inner join to a_fone
        ' drops phones whose codtipofone has no a_fone row. GROUP BY collapses phone rows that are
        ' identical in all four columns.
        ocmd_fones.CommandText = "select clientes_fones.codcli,isnull(clientes_fones.fone,'') as fone,isnull(clientes_fones.obs,'') as obs,a_fone.descricao as fone_descricao from clientes_fones inner join clientes on clientes_fones.codcli=clientes.codcli inner join a_fone on clientes_fones.codtipofone=a_fone.codigo " & filtrosql & "group by clientes_fones.codcli,clientes_fones.fone,clientes_fones.obs,a_fone.descricao"
        ' A SqlParameter belongs to one command's collection, so the whole parameter set is
        ' rebuilt here for the phone command with the same names and values.
        If wn_tipocliente <> 0 Then
            ocmd_fones.Parameters.Add("pcodtipo", SqlDbType.Int)
            ocmd_fones.Parameters("pcodtipo").Value = wn_tipocliente
        End If
        If wn_statuscliente <> 0 Then
            ocmd_fones.Parameters.Add("pcodstatus", SqlDbType.Int)
            ocmd_fones.Parameters("pcodstatus").Value = wn_statuscliente
        End If
        If wn_cnh = 1 Then
            ocmd_fones.Parameters.Add("pdtiniciocnh", SqlDbType.SmallDateTime)
            ocmd_fones.Parameters.Add("pdtfinalcnh", SqlDbType.DateTime)
            ocmd_fones.Parameters("pdtiniciocnh").Value = wd_iniciocnh
            ocmd_fones.Parameters("pdtfinalcnh").Value = wd_finalcnh
        End If
        If wn_cadastro = 1 Then
            ocmd_fones.Parameters.Add("pdtiniciocadastro", SqlDbType.SmallDateTime)
            ocmd_fones.Parameters.Add("pdtfinalcadastro", SqlDbType.DateTime)
            ocmd_fones.Parameters("pdtiniciocadastro").Value = wd_iniciocadastro
            ocmd_fones.Parameters("pdtfinalcadastro").Value = wd_finalcadastro
        End If
        If wn_mes <> 0 Then
            ocmd_fones.Parameters.Add("pmes", SqlDbType.Int)
            ocmd_fones.Parameters("pmes").Value = wn_mes
        End If
        If wn_dia <> 0 Then
            ocmd_fones.Parameters.Add("pdia", SqlDbType.Int)
            ocmd_fones.Parameters("pdia").Value = wn_dia
        End If
        If wn_ramo <> 0 Then
            ocmd_fones.Parameters.Add("pcod_ramo", SqlDbType.Int)
            ocmd_fones.Parameters("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            ocmd_fones.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            ocmd_fones.Parameters("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            ocmd_fones.Parameters.Add("pcod_produtor", SqlDbType.Int)
            ocmd_fones.Parameters("pcod_produtor").Value = wn_produtor
        End If
        If wn_naoramo <> 0 Then
            ocmd_fones.Parameters.Add("pcod_naoramo", SqlDbType.Int)
            ocmd_fones.Parameters("pcod_naoramo").Value = wn_naoramo
        End If
        If wn_pessoa <> 0 Then
            ocmd_fones.Parameters.Add("pcodpessoa", SqlDbType.Int)
            ocmd_fones.Parameters("pcodpessoa").Value = wn_pessoa
        End If
        If wn_sexo <> 0 Then
            ocmd_fones.Parameters.Add("pcodsexo", SqlDbType.Int)
            ocmd_fones.Parameters("pcodsexo").Value = wn_sexo
        End If
        If wn_profissao <> 0 Then
            ocmd_fones.Parameters.Add("pcodprofissao", SqlDbType.Int)
            ocmd_fones.Parameters("pcodprofissao").Value = wn_profissao
        End If
        If wn_intermedio <> 0 Then
            ocmd_fones.Parameters.Add("pcod_intermedio", SqlDbType.Int)
            ocmd_fones.Parameters("pcod_intermedio").Value = wn_intermedio
        End If
        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                ocmd_fones.Parameters.Add("pDescricaoCampo", SqlDbType.VarChar)
                ocmd_fones.Parameters("pDescricaoCampo").Value = wc_extratexto
            Else
                ocmd_fones.Parameters.Add("pdatacampoinicio", SqlDbType.SmallDateTime)
                ocmd_fones.Parameters.Add("pdatacampofinal", SqlDbType.SmallDateTime)
                ocmd_fones.Parameters("pdatacampoinicio").Value = wd_dtinicioextra
                ocmd_fones.Parameters("pdatacampofinal").Value = wd_dtfinalextra
            End If
        End If
        '<--PESQUISANDO FONES

        '-->PESQUISANDO ULTIMO ENDEREÇO
        lcmd_endereco = New SqlCommand
        lcmd_endereco.Connection = lcn
        ' TOP 1 with ORDER BY padrao DESC takes the client's address with the highest padrao
        ' value. Addresses that tie on padrao have no further ordering.
        lcmd_endereco.CommandText = "select top 1 isnull(endereco,'') as endereco,isnull(bairro,'') as bairro,isnull(cidade,'') as cidade,isnull(estado,'') as estado,isnull(cep,'') as cep from clientes_enderecos where codcli=@pcodcli order by padrao desc"
        ' The parameter is created once, and its value is replaced for each client row inside the
        ' loop.
        lcmd_endereco.Parameters.Add("pcodcli", SqlDbType.Int)
        '<--PESQUISANDO ULTIMO ENDEREÇO
        Try
            ' The connection is opened explicitly because ExecuteReader needs an open connection.
            ' Fill then leaves an already-open connection open, so every command runs on it.
            abrir_cnSQL(lcn)
            Dim da As New SqlDataAdapter(oCmd)
            da.Fill(retorno)
            ' One address query runs per client row, so the number of round trips grows with the
            ' result size.
            For lx = 0 To retorno.Rows.Count - 1
                With retorno.Rows(lx)
                    'ULTIMO ENDEREÇO
                    lcmd_endereco.Parameters("pcodcli").Value = .Item("clientes_codcli")
                    ' When a client has no address row, Read returns False and the address columns
                    ' keep their empty placeholders.
                    ldr = lcmd_endereco.ExecuteReader
                    If ldr.Read Then
                        ' GetString throws on a NULL column, so the address query turns NULL
                        ' into an empty string.
                        .Item("endereco") = ldr.GetString(0)
                        .Item("bairro") = ldr.GetString(1)
                        .Item("cidade") = ldr.GetString(2)
                        .Item("estado") = ldr.GetString(3)
                        .Item("cep") = ldr.GetString(4)
                    End If
                    ' The reader must be closed before the next ExecuteReader or the phone Fill on
                    ' the same connection, since a connection allows only one open reader here.
                    ldr.Close()
                End With
            Next
            da = New SqlDataAdapter(ocmd_fones)
            da.Fill(otblfones)

            ' Each phone row is compared with every client row, so the work is phones times
            ' clients; a client with no phones keeps an empty telefones value.
            For lx = 0 To otblfones.Rows.Count - 1
                With otblfones.Rows(lx)
                    For ly = 0 To retorno.Rows.Count - 1
                        ' Late-bound equality compares the phone's codcli with the client's codcli
                        ' column.
                        If .Item("codcli") = retorno.Rows(ly).Item("codcli") Then
                            If retorno.Rows(ly).Item("telefones") = "" Then
                                ' Each phone becomes "descricao fone obs", trimmed. For example,
                                ' "Celular" with " 9999 " and an empty obs gives "Celular 9999". A
                                ' second phone such as "Residencial 3333 casa" is appended after
                                ' vbNewLine.
                                retorno.Rows(ly).Item("telefones") = Trim(CStr(.Item("fone_descricao") & " " & Trim(.Item("fone")) & " " & Trim(.Item("obs"))))
                            Else
                                retorno.Rows(ly).Item("telefones") = retorno.Rows(ly).Item("telefones") & vbNewLine & Trim(CStr(.Item("fone_descricao") & " " & Trim(.Item("fone")) & " " & Trim(.Item("obs"))))
                            End If

                        End If
                    Next
                End With
            Next
            ' Marks the in-place edits as accepted, so every returned row reports Unchanged
            ' instead of Modified.
            retorno.AcceptChanges()
            fechar_cn(lcn)
        Catch ex As Exception
            ' On any exception the connection is still closed, and the error itself is swallowed.
            fechar_cn(lcn)
            ' Removing the columns is the only failure signal the caller receives: it can check
            ' for a table with no columns.
            retorno.Columns.Clear()
        End Try
        ' The same table object is returned on both paths.
        Return retorno
    End Function

End Module
