' Reads the items of one proposal from SQL Server in two shapes. The dsFicha functions return a
' DataSet with one table per item-detail table. The dsResumo functions return a single DataTable
' named retorno, with one summary row per item or person. Every function builds its connection
' string with string_conexao from wc_registro and keeps only rows whose seg_itens.chaveproposta
' equals wn_codproposta. No function opens the connection itself; each SqlDataAdapter.Fill opens
' and closes it around its own query. Errors are swallowed, so callers must check the returned
' shape: no tables in a DataSet, or no columns in a DataTable.
Imports System.Data.SqlClient
Partial Module webservicelocal
    ''' <summary>
    ''' Fills four tables: seg_itenspessoas, seg_itensdependente, seg_itensmovimento and
    ''' seg_itensbeneficiario. Each gets the rows linked through seg_itens to the proposal. The four
    ''' queries run in that order inside one Try. If any of them throws, the tables already filled
    ''' are discarded along with the rest.
    ''' </summary>
    Public Function dsFichaSeguroPessoas(wc_registro As String, wn_codproposta As Integer) As DataSet
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataSet
        ' Each table is created under the exact name that Fill later looks up with
        ' vdt.Tables(...). Renaming a table here means renaming it in the Try block too.
        Rotinas.criar_tabela("seg_itenspessoas", vdt)
        Rotinas.criar_tabela("seg_itensdependente", vdt)
        Rotinas.criar_tabela("seg_itensmovimento", vdt)
        Rotinas.criar_tabela("seg_itensbeneficiario", vdt)

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm1 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm1.Connection = vcn
        ' The inner joins to a_sexo and a_ecivil leave out any person row whose codsexo or
        ' codecivil has no matching codigo; it is not returned with a null description. Rows come
        ' ordered by nitem.
        vcm1.CommandText = "select seg_itenspessoas.*,a_sexo.descricao as sexo_descricao,a_ecivil.descricao as ecivil_descricao from seg_itenspessoas inner join seg_itens on seg_itens.chave=seg_itenspessoas.chaveitem inner join a_sexo on seg_itenspessoas.codsexo = a_sexo.codigo inner join a_ecivil on seg_itenspessoas.codecivil = a_ecivil.codigo where seg_itens.chaveproposta = @pchaveproposta order by seg_itenspessoas.nitem"
        ' The parameter name has no @ prefix; SqlClient matches it to @pchaveproposta in the
        ' command text. Every command in this file binds the proposal code this way, typed Int to
        ' match the Integer argument.
        vcm1.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm1.Parameters("pchaveproposta").Value = wn_codproposta

        Dim vcm2 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm2.Connection = vcn
        ' With three lookup joins, a dependent also needs a valid codtiporelacao to appear.
        ' Ordering is by dependent name rather than by item, so dependents of different items
        ' interleave.
        vcm2.CommandText = "select seg_itensdependente.*,a_sexo.descricao as sexo_descricao,a_ecivil.descricao as ecivil_descricao,a_tiporelacao.descricao as relacao_descricao from seg_itensdependente inner join seg_itens on seg_itens.chave=seg_itensdependente.chaveitem inner join a_sexo on seg_itensdependente.codsexo = a_sexo.codigo inner join a_ecivil on seg_itensdependente.codecivil = a_ecivil.codigo inner join a_tiporelacao on seg_itensdependente.codtiporelacao = a_tiporelacao.codigo where seg_itens.chaveproposta = @pchaveproposta order by seg_itensdependente.nome"
        vcm2.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm2.Parameters("pchaveproposta").Value = wn_codproposta

        Dim vcm3 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm3.Connection = vcn
        ' There are no lookup joins here, so every movement row of the proposal's items is
        ' returned, in chave order.
        vcm3.CommandText = "select seg_itensmovimento.* from seg_itensmovimento inner join seg_itens on seg_itens.chave=seg_itensmovimento.chaveitem where seg_itens.chaveproposta = @pchaveproposta order by seg_itensmovimento.chave"
        vcm3.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm3.Parameters("pchaveproposta").Value = wn_codproposta

        Dim vcm4 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm4.Connection = vcn
        ' Only a_tiporelacao is joined, so beneficiary rows do not depend on codsexo or codecivil
        ' lookups. Rows are sorted by nome.
        vcm4.CommandText = "select seg_itensbeneficiario.*,a_tiporelacao.descricao as relacao_descricao from seg_itensbeneficiario inner join seg_itens on seg_itens.chave=seg_itensbeneficiario.chaveitem inner join a_tiporelacao on seg_itensbeneficiario.codtiporelacao = a_tiporelacao.codigo where seg_itens.chaveproposta = @pchaveproposta order by seg_itensbeneficiario.nome"
        vcm4.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm4.Parameters("pchaveproposta").Value = wn_codproposta


        Try
            ' Fill finds the connection closed, opens it for this query and closes it again. The
            ' four fills are therefore four separate open/close cycles on the same SqlConnection.
            vda = New SqlClient.SqlDataAdapter(vcm1)
            ' Columns the query returns that the pre-created table lacks are added by Fill's
            ' default MissingSchemaAction.Add.
            vda.Fill(vdt.Tables("seg_itenspessoas"))

            vda = New SqlClient.SqlDataAdapter(vcm2)
            vda.Fill(vdt.Tables("seg_itensdependente"))

            vda = New SqlClient.SqlDataAdapter(vcm3)
            vda.Fill(vdt.Tables("seg_itensmovimento"))

            vda = New SqlClient.SqlDataAdapter(vcm4)
            vda.Fill(vdt.Tables("seg_itensbeneficiario"))
        Catch ex As Exception
            ' Clearing the collection instead of returning a half-filled set gives callers one
            ' failure signal: Tables.Count = 0. The exception is neither rethrown nor logged.
            vdt.Tables.Clear()
        End Try

        Return vdt
    End Function

    ''' <summary>
    ''' Same create-then-fill pattern, for seg_itensaluguel, seg_itenslocador, seg_itenslocatario
    ''' and seg_itensimobiliaria. Only the first query returns all its table's columns. The other
    ''' three return just chaveitem plus the linked client's nome, codpessoa, cpf and cnpj.
    ''' </summary>
    Public Function dsFichaSeguroFianca(wc_registro As String, wn_codproposta As Integer) As DataSet
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataSet
        Rotinas.criar_tabela("seg_itensaluguel", vdt)
        Rotinas.criar_tabela("seg_itenslocador", vdt)
        Rotinas.criar_tabela("seg_itenslocatario", vdt)
        Rotinas.criar_tabela("seg_itensimobiliaria", vdt)

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm1 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm1.Connection = vcn
        vcm1.CommandText = "select seg_itensaluguel.* from seg_itensaluguel inner join seg_itens on seg_itens.chave=seg_itensaluguel.chaveitem where seg_itens.chaveproposta = @pchaveproposta order by seg_itensaluguel.nitem"
        vcm1.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm1.Parameters("pchaveproposta").Value = wn_codproposta

        Dim vcm2 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm2.Connection = vcn
        ' Client details come from clientes through codclirelacao = codcli, and the inner join
        ' drops a link whose client row is missing. Rows are sorted by client name, so chaveitem
        ' is the only way to tie a row back to its item.
        vcm2.CommandText = "select seg_itenslocador.chaveitem,clientes.nome,clientes.codpessoa,clientes.cpf,clientes.cnpj from seg_itenslocador inner join seg_itens on seg_itenslocador.chaveitem = seg_itens.chave inner join clientes on seg_itenslocador.codclirelacao = clientes.codcli where seg_itens.chaveproposta = @pchaveproposta order by clientes.nome"
        vcm2.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm2.Parameters("pchaveproposta").Value = wn_codproposta

        Dim vcm3 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm3.Connection = vcn
        ' Same column list as the previous query, so the three client-link tables share one shape
        ' and differ only in the link table read.
        vcm3.CommandText = "select seg_itenslocatario.chaveitem,clientes.nome,clientes.codpessoa,clientes.cpf,clientes.cnpj from seg_itenslocatario inner join seg_itens on seg_itenslocatario.chaveitem = seg_itens.chave inner join clientes on seg_itenslocatario.codclirelacao = clientes.codcli where seg_itens.chaveproposta = @pchaveproposta order by clientes.nome"
        vcm3.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm3.Parameters("pchaveproposta").Value = wn_codproposta

        Dim vcm4 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm4.Connection = vcn
        vcm4.CommandText = "select seg_itensimobiliaria.chaveitem,clientes.nome,clientes.codpessoa,clientes.cpf,clientes.cnpj from seg_itensimobiliaria inner join seg_itens on seg_itensimobiliaria.chaveitem = seg_itens.chave inner join clientes on seg_itensimobiliaria.codclirelacao = clientes.codcli where seg_itens.chaveproposta = @pchaveproposta order by clientes.nome"
        vcm4.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm4.Parameters("pchaveproposta").Value = wn_codproposta


        Try
            vda = New SqlClient.SqlDataAdapter(vcm1)
            vda.Fill(vdt.Tables("seg_itensaluguel"))

            vda = New SqlClient.SqlDataAdapter(vcm2)
            vda.Fill(vdt.Tables("seg_itenslocador"))

            vda = New SqlClient.SqlDataAdapter(vcm3)
            vda.Fill(vdt.Tables("seg_itenslocatario"))

            vda = New SqlClient.SqlDataAdapter(vcm4)
            vda.Fill(vdt.Tables("seg_itensimobiliaria"))
        Catch ex As Exception
            ' Any failed fill empties the whole set, including tables that had already loaded.
            vdt.Tables.Clear()
        End Try

        Return vdt
    End Function

    ''' <summary>
    ''' Loads seg_itensviagem and seg_itensacompanhante for the proposal into a two-table DataSet.
    ''' It follows the same create-then-fill order and clear-on-error rule as the other dsFicha
    ''' functions.
    ''' </summary>
    Public Function dsFichaSeguroViagem(wc_registro As String, wn_codproposta As Integer) As DataSet
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataSet
        Rotinas.criar_tabela("seg_itensviagem", vdt)
        Rotinas.criar_tabela("seg_itensacompanhante", vdt)

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm1 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm1.Connection = vcn
        vcm1.CommandText = "select seg_itensviagem.*,a_sexo.descricao as sexo_descricao,a_ecivil.descricao as ecivil_descricao from seg_itensviagem inner join seg_itens on seg_itensviagem.chaveitem = seg_itens.chave inner join a_sexo on seg_itensviagem.codsexo = a_sexo.codigo inner join a_ecivil on seg_itensviagem.codecivil = a_ecivil.codigo where seg_itens.chaveproposta = @pchaveproposta order by seg_itensviagem.nitem"
        vcm1.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm1.Parameters("pchaveproposta").Value = wn_codproposta

        Dim vcm2 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm2.Connection = vcn
        ' A row appears only when its codtiporelacao, codsexo and codecivil all resolve. Rows are
        ' ordered by their own chave across all items.
        vcm2.CommandText = "select seg_itensacompanhante.*,a_tiporelacao.descricao as relacao_descricao,a_sexo.descricao as sexo_descricao,a_ecivil.descricao as ecivil_descricao from seg_itensacompanhante inner join seg_itens on seg_itensacompanhante.chaveitem = seg_itens.chave inner join a_tiporelacao on seg_itensacompanhante.codtiporelacao = a_tiporelacao.codigo inner join a_sexo on seg_itensacompanhante.codsexo = a_sexo.codigo inner join a_ecivil on seg_itensacompanhante.codecivil = a_ecivil.codigo where seg_itens.chaveproposta = @pchaveproposta order by seg_itensacompanhante.chave"
        vcm2.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm2.Parameters("pchaveproposta").Value = wn_codproposta


        Try
            vda = New SqlClient.SqlDataAdapter(vcm1)
            vda.Fill(vdt.Tables("seg_itensviagem"))

            vda = New SqlClient.SqlDataAdapter(vcm2)
            vda.Fill(vdt.Tables("seg_itensacompanhante"))
        Catch ex As Exception
            vdt.Tables.Clear()
        End Try

        Return vdt
    End Function

    ''' <summary>
    ''' Single-table variant: loads the seg_itensconsorcio rows of the proposal in nitem order. With
    ''' no lookup joins, every row linked through seg_itens is returned.
    ''' </summary>
    Public Function dsFichaSeguroConsorcio(wc_registro As String, wn_codproposta As Integer) As DataSet
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataSet
        Rotinas.criar_tabela("seg_itensconsorcio", vdt)

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm1 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm1.Connection = vcn
        vcm1.CommandText = "select seg_itensconsorcio.* from seg_itensconsorcio inner join seg_itens on seg_itensconsorcio.chaveitem = seg_itens.chave where seg_itens.chaveproposta = @pchaveproposta order by seg_itensconsorcio.nitem"
        vcm1.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm1.Parameters("pchaveproposta").Value = wn_codproposta

        Try
            vda = New SqlClient.SqlDataAdapter(vcm1)
            vda.Fill(vdt.Tables("seg_itensconsorcio"))

        Catch ex As Exception
            ' On failure the caller gets a DataSet with no tables. A proposal without items
            ' instead yields the table present with zero rows.
            vdt.Tables.Clear()
        End Try

        Return vdt
    End Function

    ''' <summary>
    ''' Single-table variant for seg_itensprevidencia. The joins to a_sexo and a_ecivil add
    ''' sexo_descricao and ecivil_descricao, and they also drop rows whose codes have no match.
    ''' </summary>
    Public Function dsFichaSeguroPrevidencia(wc_registro As String, wn_codproposta As Integer) As DataSet
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataSet
        Rotinas.criar_tabela("seg_itensprevidencia", vdt)

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm1 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm1.Connection = vcn
        vcm1.CommandText = "select seg_itensprevidencia.*,a_sexo.descricao as sexo_descricao,a_ecivil.descricao as ecivil_descricao from seg_itensprevidencia inner join seg_itens on seg_itensprevidencia.chaveitem = seg_itens.chave inner join a_sexo on seg_itensprevidencia.codsexo = a_sexo.codigo inner join a_ecivil on seg_itensprevidencia.codecivil = a_ecivil.codigo where seg_itens.chaveproposta = @pchaveproposta order by seg_itensprevidencia.nitem"
        vcm1.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm1.Parameters("pchaveproposta").Value = wn_codproposta

        Try
            vda = New SqlClient.SqlDataAdapter(vcm1)
            vda.Fill(vdt.Tables("seg_itensprevidencia"))

        Catch ex As Exception
            vdt.Tables.Clear()
        End Try

        Return vdt
    End Function

    ''' <summary>
    ''' Returns one row per seg_itensauto record of the proposal, in nitem order. The combustivel,
    ''' kitgas and rastreador codes are replaced by the descricao of their lookup rows. Unlike the
    ''' dsFicha functions, it fills a bare DataTable, so its columns are exactly those of the select
    ''' list.
    ''' </summary>
    Public Function dsResumoAuto(wc_registro As String, wn_codproposta As Integer) As DataTable
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        ' Every dsResumo function returns its table under this same name, retorno.
        Dim vdt As New DataTable("retorno")

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm.Connection = vcn
        ' The inner joins leave an item out of the summary when its combustivel, kitgas or
        ' rastreador code is absent from the lookup table. The seg_itensauto text comes back as
        ' descricao, while the lookup columns carry _descricao suffixes so they do not clash with
        ' it.
        vcm.CommandText = "select seg_itens.nitem,seg_itensauto.descricao,anofab,anomod,zero,portas,a_combustivel.descricao as combustivel_descricao,bonus,placa,chassi,blindado," &
                          "a_kitgas.descricao as kitgas_descricao,a_rastreador.descricao as rastreador_descricao from seg_itens inner join seg_itensauto on seg_itens.chave=seg_itensauto.chaveitem " &
                          "inner join a_combustivel on seg_itensauto.combustivel=a_combustivel.codigo inner join a_kitgas on seg_itensauto.kitgas=a_kitgas.codigo inner join a_rastreador on seg_itensauto.rastreador=a_rastreador.codigo " &
                          "where chaveproposta = @pchaveproposta order by seg_itens.nitem"
        vcm.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm.Parameters("pchaveproposta").Value = wn_codproposta

        Try
            vda = New SqlClient.SqlDataAdapter(vcm)
            vda.Fill(vdt)
        Catch ex As Exception
            ' Failure is signalled by a table with no columns, and the exception is discarded.
            ' Check Columns.Count, since Rows.Count = 0 also describes a proposal without items.
            vdt.Columns.Clear()
        End Try

        Return vdt
    End Function
    ''' <summary>
    ''' One address row per seg_itenslocal record of the proposal, ordered by nitem. There are no
    ''' lookup joins, so every linked row is returned.
    ''' </summary>
    Public Function dsResumoLocal(wc_registro As String, wn_codproposta As Integer) As DataTable
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataTable("retorno")

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm.Connection = vcn
        vcm.CommandText = "select seg_itens.nitem,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado from seg_itens inner join seg_itenslocal on seg_itens.chave=seg_itenslocal.chaveitem where chaveproposta = @pchaveproposta order by seg_itens.nitem"
        vcm.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm.Parameters("pchaveproposta").Value = wn_codproposta

        Try
            vda = New SqlClient.SqlDataAdapter(vcm)
            vda.Fill(vdt)
        Catch ex As Exception
            vdt.Columns.Clear()
        End Try

        Return vdt
    End Function
    ''' <summary>
    ''' Pairs each item number with its seg_itensdescricao text. An item with several descricao rows
    ''' yields several rows with the same nitem.
    ''' </summary>
    Public Function dsResumoDescricao(wc_registro As String, wn_codproposta As Integer) As DataTable
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataTable("retorno")

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm.Connection = vcn
        vcm.CommandText = "select seg_itens.nitem,seg_itensdescricao.descricao  from seg_itens inner join seg_itensdescricao on seg_itens.chave=seg_itensdescricao.chaveitem where chaveproposta = @pchaveproposta order by seg_itens.nitem"
        vcm.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm.Parameters("pchaveproposta").Value = wn_codproposta

        Try
            vda = New SqlClient.SqlDataAdapter(vcm)
            vda.Fill(vdt)
        Catch ex As Exception
            vdt.Columns.Clear()
        End Try

        Return vdt
    End Function

    ''' <summary>
    ''' Builds one flat list of people: first every titular row from seg_itenspessoas, then every
    ''' row from seg_itensdependente, appended in a second pass. The two queries use the same column
    ''' names, so the dependent values can be copied into the titular table column by column.
    ''' </summary>
    Public Function dsResumoPessoas(wc_registro As String, wn_codproposta As Integer) As DataTable
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataTable("retorno")
        Dim vdt_dependentes As New DataTable("dependentes")

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm.Connection = vcn
        ' The literal and cast columns pad the titular query to the shape dependents need.
        ' relacao_descricao is fixed to TITULAR, nome_dependente is an empty varchar and idade is
        ' 0. This ensures those columns exist in vdt before any dependent is copied into them.
        vcm.CommandText = "select seg_itens.chave,seg_itens.nitem,'TITULAR' as relacao_descricao,nome as nome_titular,cast('' as varchar) as nome_dependente,cpf,nascimento,a_ecivil.descricao as ecivil_descricao," &
                          "cast(0 as int) as idade,a_sexo.descricao as descricao_sexo,dtinclusao,dtiniciovig,nomemae,valormensal,cartao,seg_itenspessoas.ativo,dtexclusao,dtfinalvig,produto " &
                          "from seg_itens inner join seg_itenspessoas on seg_itens.chave=seg_itenspessoas.chaveitem inner join a_ecivil on seg_itenspessoas.codecivil=a_ecivil.codigo " &
                          "inner join a_sexo on seg_itenspessoas.codsexo=a_sexo.codigo where chaveproposta = @pchaveproposta order by seg_itens.nitem"
        vcm.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm.Parameters("pchaveproposta").Value = wn_codproposta

        Dim vcma As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcma.Connection = vcn
        ' Dependents are joined back to seg_itenspessoas on the same chaveitem to fetch the
        ' titular's nome into nome_titular.
        vcma.CommandText = "select seg_itens.chave,a_tiporelacao.descricao as relacao_descricao,seg_itenspessoas.nome as nome_titular,seg_itensdependente.nome as nome_dependente,seg_itensdependente.cpf,seg_itensdependente.nascimento,a_ecivil.descricao as ecivil_descricao," &
                           "cast(0 as int) as idade,a_sexo.descricao as descricao_sexo,seg_itensdependente.dtinclusao,seg_itensdependente.dtiniciovig,seg_itensdependente.nomemae,seg_itensdependente.valormensal,seg_itensdependente.cartao,seg_itensdependente.ativo,seg_itensdependente.dtexclusao,seg_itensdependente.dtfinalvig " &
                           "from seg_itens inner join seg_itensdependente on seg_itens.chave=seg_itensdependente.chaveitem inner join seg_itenspessoas on seg_itens.chave=seg_itenspessoas.chaveitem " &
                           "inner join a_ecivil on seg_itensdependente.codecivil=a_ecivil.codigo inner join a_sexo on seg_itensdependente.codsexo=a_sexo.codigo inner join a_tiporelacao on seg_itensdependente.codtiporelacao=a_tiporelacao.codigo where chaveproposta = @pchaveproposta order by seg_itens.nitem"
        vcma.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcma.Parameters("pchaveproposta").Value = wn_codproposta

        Try
            vda = New SqlClient.SqlDataAdapter(vcm)
            ' This fill defines the columns of vdt, and the copy loop below writes only into
            ' columns created here.
            vda.Fill(vdt)

            vda = New SqlClient.SqlDataAdapter(vcma)
            ' Dependents are loaded into their own table and copied field by field, which lets
            ' each copied row get chave 0 and an empty produto.
            vda.Fill(vdt_dependentes)
            ' When the dependent query returns no rows, the loop never runs and vdt holds only
            ' titular rows.
            For wi As Integer = 0 To vdt_dependentes.Rows.Count - 1
                ' Rows.Add() with no values appends a row whose columns start as DBNull until
                ' assigned below. nitem and idade are never assigned, so they stay DBNull on
                ' dependent rows, while titular rows carry idade 0.
                vdt.Rows.Add()
                With vdt.Rows(vdt.Rows.Count - 1)
                    ' A chave of 0 marks a dependent row; titular rows keep their seg_itens.chave.
                    ' Example: two titulars with chave 15 and 16 plus three dependents give five
                    ' rows, and the last three have chave 0.
                    .Item("chave") = 0
                    .Item("relacao_descricao") = vdt_dependentes.Rows(wi).Item("relacao_descricao")
                    .Item("nome_titular") = vdt_dependentes.Rows(wi).Item("nome_titular")
                    .Item("nome_dependente") = vdt_dependentes.Rows(wi).Item("nome_dependente")
                    .Item("cpf") = vdt_dependentes.Rows(wi).Item("cpf")
                    .Item("nascimento") = vdt_dependentes.Rows(wi).Item("nascimento")
                    .Item("ecivil_descricao") = vdt_dependentes.Rows(wi).Item("ecivil_descricao")
                    .Item("descricao_sexo") = vdt_dependentes.Rows(wi).Item("descricao_sexo")
                    .Item("nomemae") = vdt_dependentes.Rows(wi).Item("nomemae")
                    .Item("ativo") = vdt_dependentes.Rows(wi).Item("ativo")
                    .Item("dtinclusao") = vdt_dependentes.Rows(wi).Item("dtinclusao")
                    .Item("dtiniciovig") = vdt_dependentes.Rows(wi).Item("dtiniciovig")
                    .Item("dtexclusao") = vdt_dependentes.Rows(wi).Item("dtexclusao")
                    .Item("dtfinalvig") = vdt_dependentes.Rows(wi).Item("dtfinalvig")
                    .Item("cartao") = vdt_dependentes.Rows(wi).Item("cartao")
                    .Item("valormensal") = vdt_dependentes.Rows(wi).Item("valormensal")
                    ' produto has no dependent counterpart, so it is set to an empty string rather
                    ' than left DBNull.
                    .Item("produto") = ""
                End With
            Next
            ' Marks the appended rows Unchanged, so the returned table reports no pending
            ' additions, as if every row had come from Fill.
            vdt.AcceptChanges()
        Catch ex As Exception
            ' Any failure, including one inside the copy loop, removes the columns. Callers then
            ' see a table with no columns rather than titulars without their dependents.
            vdt.Columns.Clear()
        End Try

        Return vdt
    End Function

    ''' <summary>
    ''' One row per seg_itensaluguel record of the proposal, in nitem order, with its address fields
    ''' plus dtinicioloca, dtfinalloca and residencial.
    ''' </summary>
    Public Function dsResumoAluguel(wc_registro As String, wn_codproposta As Integer) As DataTable
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataTable("retorno")

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm.Connection = vcn
        vcm.CommandText = "select seg_itens.nitem,cep,tipologradouro,logradouro,numero,complemento,cidade,estado,dtinicioloca,dtfinalloca,residencial from seg_itens inner join seg_itensaluguel on seg_itens.chave=seg_itensaluguel.chaveitem where chaveproposta = @pchaveproposta order by seg_itens.nitem"
        vcm.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm.Parameters("pchaveproposta").Value = wn_codproposta

        Try
            vda = New SqlClient.SqlDataAdapter(vcm)
            vda.Fill(vdt)
        Catch ex As Exception
            vdt.Columns.Clear()
        End Try

        Return vdt
    End Function

    ''' <summary>
    ''' Same two-pass merge as dsResumoPessoas. The seg_itensviagem row of each item comes first,
    ''' tagged PRINCIPAL. Every seg_itensacompanhante row is then appended with chave 0 and an empty
    ''' produto.
    ''' </summary>
    Public Function dsResumoViagem(wc_registro As String, wn_codproposta As Integer) As DataTable
        Dim vcn As New SqlClient.SqlConnection
        vcn.ConnectionString = string_conexao(wc_registro)

        Dim vdt As New DataTable("retorno")
        Dim vdt_dependentes As New DataTable("acompanhantes")

        Dim vda As SqlClient.SqlDataAdapter
        Dim vcm As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcm.Connection = vcn
        ' This select has no nitem column, so rows are ordered by item number without carrying it;
        ' chave is the only link to the item.
        vcm.CommandText = "select seg_itens.chave,'PRINCIPAL' as relacao_descricao,nome as nome_titular,cast('' as varchar) as nome_dependente,cpf,rg_numero,rg_orgao,rg_data,nascimento," &
                          "a_ecivil.descricao as ecivil_descricao,a_sexo.descricao as descricao_sexo,nomemae,produto " &
                          "from seg_itens inner join seg_itensviagem on seg_itens.chave=seg_itensviagem.chaveitem inner join a_ecivil on seg_itensviagem.codecivil=a_ecivil.codigo " &
                          "inner join a_sexo on seg_itensviagem.codsexo=a_sexo.codigo where chaveproposta = @pchaveproposta order by seg_itens.nitem"
        vcm.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcm.Parameters("pchaveproposta").Value = wn_codproposta

        Dim vcma As SqlClient.SqlCommand = New SqlClient.SqlCommand
        vcma.Connection = vcn
        ' The join to seg_itensviagem on the same chaveitem supplies its nome as nome_titular for
        ' each companion row.
        vcma.CommandText = "select seg_itens.chave,a_tiporelacao.descricao as relacao_descricao,seg_itensviagem.nome as nome_titular,seg_itensacompanhante.nome as nome_dependente,seg_itensacompanhante.cpf,seg_itensacompanhante.rg_numero,seg_itensacompanhante.rg_orgao,seg_itensacompanhante.rg_data,seg_itensacompanhante.nascimento,a_ecivil.descricao as ecivil_descricao,a_sexo.descricao as descricao_sexo,seg_itensacompanhante.nomemae " &
                           "from seg_itens inner join seg_itensacompanhante on seg_itens.chave=seg_itensacompanhante.chaveitem inner join seg_itensviagem on seg_itens.chave=seg_itensviagem.chaveitem " &
                           "inner join a_ecivil on seg_itensacompanhante.codecivil=a_ecivil.codigo inner join a_sexo on seg_itensacompanhante.codsexo=a_sexo.codigo inner join a_tiporelacao on seg_itensacompanhante.codtiporelacao=a_tiporelacao.codigo where chaveproposta = @pchaveproposta order by seg_itens.nitem"
        vcma.Parameters.Add("pchaveproposta", SqlDbType.Int)
        vcma.Parameters("pchaveproposta").Value = wn_codproposta

        Try
            vda = New SqlClient.SqlDataAdapter(vcm)
            vda.Fill(vdt)

            vda = New SqlClient.SqlDataAdapter(vcma)
            vda.Fill(vdt_dependentes)
            ' With no companion rows, the result holds only the PRINCIPAL rows.
            For wi As Integer = 0 To vdt_dependentes.Rows.Count - 1
                vdt.Rows.Add()
                With vdt.Rows(vdt.Rows.Count - 1)
                    ' A chave of 0 separates appended rows from the PRINCIPAL rows, which keep
                    ' their seg_itens.chave.
                    .Item("chave") = 0
                    .Item("relacao_descricao") = vdt_dependentes.Rows(wi).Item("relacao_descricao")
                    .Item("nome_titular") = vdt_dependentes.Rows(wi).Item("nome_titular")
                    .Item("nome_dependente") = vdt_dependentes.Rows(wi).Item("nome_dependente")
                    .Item("cpf") = vdt_dependentes.Rows(wi).Item("cpf")
                    .Item("rg_numero") = vdt_dependentes.Rows(wi).Item("rg_numero")
                    .Item("rg_orgao") = vdt_dependentes.Rows(wi).Item("rg_orgao")
                    .Item("rg_data") = vdt_dependentes.Rows(wi).Item("rg_data")
                    .Item("nascimento") = vdt_dependentes.Rows(wi).Item("nascimento")
                    .Item("ecivil_descricao") = vdt_dependentes.Rows(wi).Item("ecivil_descricao")
                    .Item("descricao_sexo") = vdt_dependentes.Rows(wi).Item("descricao_sexo")
                    .Item("nomemae") = vdt_dependentes.Rows(wi).Item("nomemae")
                    .Item("produto") = ""
                End With
            Next
            ' Accepting the changes leaves no rows in the Added state in the returned table.
            vdt.AcceptChanges()
        Catch ex As Exception
            ' A failure at any step, including the copy loop, returns a table with no columns
            ' instead of a partial list.
            vdt.Columns.Clear()
        End Try

        Return vdt
    End Function

End Module
