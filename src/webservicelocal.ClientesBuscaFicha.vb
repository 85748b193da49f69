' Builds and runs read-only SQL Server queries over client data: a client search with many modes,
' a list of client types, and the full data set for one client's record. Each function turns
' wc_registro into a connection string through string_conexao, builds parameterised SqlCommand
' objects and lets SqlDataAdapter.Fill run them. The functions share no state, and each call
' builds its own connection. Any exception during filling is swallowed, and the caller sees it as
' a table with no columns or a DataSet with no tables.
Imports System.Data.SqlClient

Partial Module webservicelocal

    Public Function dsCliente_clientes_busca_detalhada(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wc_descricao As String, ByVal wn_codigo As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codtipo1 As Integer, ByVal wn_codtipo2 As Integer, ByVal wn_codtipo3 As Integer, ByVal wn_codtipo4 As Integer, ByVal wn_codtipo5 As Integer, ByVal wn_codtipo6 As Integer, ByVal wn_codtipo7 As Integer, ByVal wn_soclientesdoprodutor As Integer) As DataTable

        ' primeira_hora and ultima_hora adjust both dates before they are bound. Only the date
        ' branches of modes 11, 12 and 13 use them, and those compare inclusively with >= and <=.
        wd_data1 = primeira_hora(wd_data1)
        wd_data2 = ultima_hora(wd_data2)

        ' The connection is never opened here; SqlDataAdapter.Fill opens a closed connection for
        ' its query and closes it again afterwards.
        Dim connection As New SqlConnection()
        connection.ConnectionString = string_conexao(wc_registro)
        Dim wt_tabela = New DataTable("clientes")
        Dim adapter As SqlDataAdapter
        ' Trimming before the mode switch matters because modes 11 to 13 test for an empty
        ' description, so a value of only spaces counts as empty and switches them to the
        ' date-range search.
        wc_descricao = Trim(wc_descricao)
        Dim wc_busca As String = ""
        Dim wc_soclientesdoprodutor As String = ""

        Dim selectCommand As New SqlCommand
        selectCommand.Connection = connection
        ' Set to ten minutes because several modes run IN subqueries joining up to five tables;
        ' the other functions keep the default command timeout.
        selectCommand.CommandTimeout = 600

        ' Zero means no producer filter. The parameter is added before any mode-specific one and
        ' stays on the command in every mode, including 20 and 24, which add one or no parameters
        ' of their own.
        If wn_soclientesdoprodutor <> 0 Then
            wc_soclientesdoprodutor = " and clientes.codprodutor=@pcodprodutor "
            selectCommand.Parameters.Add("pcodprodutor", SqlDbType.Int)
            selectCommand.Parameters("pcodprodutor").Value = wn_soclientesdoprodutor
        End If

        ' Mode numbers are not contiguous: 1 to 24 and 30 to 35, and any other value leaves
        ' wc_busca empty. Most text modes match wc_descricao anywhere in the column with LIKE
        ' '%...%', and COLLATE LATIN1_GENERAL_CI_AI makes the name-style matches ignore case and
        ' accents.
        Select Case wn_tipo

            Case 1
                wc_busca = "(nome LIKE '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 2
                ' Selects clients owning at least one seg_itens row whose descricaoseguro contains
                ' the text; codcli is reached from the item through its proposal and its folder.
                wc_busca = "(codcli in (select codcli from seg_itens inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_itens.descricaoseguro like '%' + @pDescricao + '%'))"
            Case 3
                ' wn_codigo is read as a ramos code here, giving clients with any seg_pasta in
                ' that ramo.
                wc_busca = "(codcli in (select codcli from seg_pasta inner join ramos on seg_pasta.cod_ramo=ramos.codigo where ramos.codigo=@pcodigo))"
            Case 4
                wc_busca = "(codprodutor = @pCodigo)"
            Case 5
                ' One text is tested against nproposta, napolice and nendosso at once, and a hit
                ' in any of the three selects the client.
                wc_busca = "(codcli in (select codcli from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.nproposta like '%' + @pDescricao + '%' or seg_proposta.napolice like '%' + @pDescricao + '%' or seg_proposta.nendosso like '%' + @pDescricao + '%'))"
            Case 6
                wc_busca = "(obs LIKE '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 7
                wc_busca = "(codpessoa = @pCodigo)"
            Case 8
                ' By default this is a partial match on either cpf or cnpj, so a fragment typed
                ' with its punctuation still finds rows.
                wc_busca = "(cpf LIKE '%' + @pDescricao + '%' or cnpj LIKE '%' + @pDescricao + '%')"

                wc_descricao = Trim(wc_descricao)
                ' An unformatted 11-digit value is reformatted and matched exactly against cpf.
                ' For example, 12345678901 becomes 123.456.789-01 and the LIKE is replaced by
                ' cpf=@pDescricao.
                If Len(wc_descricao) = 11 Then
                    ' Only pure digits qualify; input that already carries dots, dashes or slashes
                    ' keeps the partial LIKE on both columns.
                    If InStr(wc_descricao, ".") = 0 And InStr(wc_descricao, "-") = 0 And InStr(wc_descricao, "/") = 0 Then
                        If IsNumeric(wc_descricao) Then
                            wc_descricao = Mid(wc_descricao, 1, 3) + "." + Mid(wc_descricao, 4, 3) + "." + Mid(wc_descricao, 7, 3) + "-" + Mid(wc_descricao, 10, 2)
                            wc_busca = "cpf=@pDescricao"
                        End If
                    End If
                End If
                ' An unformatted 14-digit value becomes an exact cnpj match, e.g. 12345678000190
                ' becomes 12.345.678/0001-90. A CPF just reformatted above is also 14 characters
                ' long, but it now contains dots, so the test below skips it and the cpf search
                ' stays.
                If Len(wc_descricao) = 14 Then
                    If InStr(wc_descricao, ".") = 0 And InStr(wc_descricao, "-") = 0 And InStr(wc_descricao, "/") = 0 Then
                        If IsNumeric(wc_descricao) Then
                            wc_descricao = Mid(wc_descricao, 1, 2) + "." + Mid(wc_descricao, 3, 3) + "." + Mid(wc_descricao, 6, 3) + "/" + Mid(wc_descricao, 9, 4) + "-" + Mid(wc_descricao, 13, 2)
                            wc_busca = "cnpj=@pDescricao"
                        End If
                    End If
                End If

            Case 9
                ' Matches either the fonesms column on clientes or any phone listed for the client
                ' in clientes_fones.
                wc_busca = "(fonesms like '%' + @pDescricao + '%' or (codcli in (select codcli from clientes_fones where fone like '%' + @pDescricao + '%')))"
            Case 10
                ' The same two-place search, for email on clientes and for the entries in
                ' clientes_internet.
                wc_busca = "(email like '%' + @pDescricao + '%' or (codcli in (select codcli from clientes_internet where internet like '%' + @pDescricao + '%')))"
            Case 11
                ' Modes 11 to 13 search a custom field, chosen by wn_codigo, at client, proposal
                ' or item level. A non-empty description matches the field's text; an empty one
                ' matches the field's date between the two bounds instead. For example, wn_codigo
                ' 5 with no text finds clients whose field 5 has a date within wd_data1 to
                ' wd_data2.
                If wc_descricao <> "" Then
                    wc_busca = "(codcli in (select codcli from clientes_campos where codcampo=@pcodigo and descricao like '%' + @pDescricao + '%'))"
                Else
                    wc_busca = "(codcli in (select codcli from clientes_campos where codcampo=@pcodigo and data>=@pData1 and data<=@pData2))"
                End If
            Case 12
                If wc_descricao <> "" Then
                    ' Proposal-level fields come from capa_campos, linked by proposal key and
                    ' traced back to the client through seg_pasta.
                    wc_busca = "(codcli in (select codcli from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join capa_campos on seg_proposta.chave=capa_campos.codproposta  where codcampo=@pcodigo and capa_campos.descricao like '%' + @pDescricao + '%'))"
                Else
                    wc_busca = "(codcli in (select codcli from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join capa_campos on seg_proposta.chave=capa_campos.codproposta  where codcampo=@pcodigo and capa_campos.data>=@pData1 and capa_campos.data<=@pData2))"
                End If
            Case 13
                If wc_descricao <> "" Then
                    ' Item-level fields come from item_campos, linked by item key and traced
                    ' through proposal and folder to codcli.
                    wc_busca = "(codcli in (select codcli from seg_itens inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join item_campos on seg_itens.chave=item_campos.coditem where codcampo=@pcodigo and item_campos.descricao like '%' + @pDescricao + '%'))"
                Else
                    wc_busca = "(codcli in (select codcli from seg_itens inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join item_campos on seg_itens.chave=item_campos.coditem where codcampo=@pcodigo and item_campos.data>=@pData1 and item_campos.data<=@pData2))"
                End If
            Case 14
                ' Returns the folder owner when another client linked to one of its items through
                ' seg_itenslocatario.codclirelacao has a matching name. The join on clientes
                ' accepts either the owner or the related client, and
                ' seg_pasta.codcli<>clientes.codcli drops the owner's row. The name test therefore
                ' applies only to the related client, while the owner's codcli is returned.
                wc_busca = "(codcli in (select seg_pasta.codcli from seg_itenslocatario inner join seg_itens on seg_itenslocatario.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on (seg_pasta.codcli=clientes.codcli or seg_itenslocatario.codclirelacao=clientes.codcli) where seg_pasta.codcli<>clientes.codcli and clientes.nome like '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI))"
            Case 15
                wc_busca = "(fantasia LIKE '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 16
                ' Exact match of numeropasta against the text, not a LIKE.
                wc_busca = "(codcli in (select codcli from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.numeropasta=@pDescricao))"
            Case 17
                ' Modes 17, 18 and 19 share one shape: a partial, accent-insensitive nomemae match
                ' in seg_itenspessoas, seg_itensprevidencia or seg_itensviagem, traced to the
                ' folder's codcli. These fragments have no outer parentheses, which is harmless
                ' because everything added later is joined with and.
                wc_busca = "codcli in (select seg_pasta.codcli from seg_itenspessoas inner join seg_itens on seg_itenspessoas.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_itenspessoas.nomemae like '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 18
                wc_busca = "codcli in (select seg_pasta.codcli from seg_itensprevidencia inner join seg_itens on seg_itensprevidencia.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_itensprevidencia.nomemae like '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 19
                wc_busca = "codcli in (select seg_pasta.codcli from seg_itensviagem inner join seg_itens on seg_itensviagem.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_itensviagem.nomemae like '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 20
                ' Exact codigocliente match compared with the text; this mode also skips the
                ' codtipo filter.
                wc_busca = "(codigocliente=@pDescricao)"
            Case 30
                ' Exact chassi match in seg_itensauto, traced from the item to the folder owner.
                wc_busca = "(codcli in (select codcli from seg_itensauto inner join seg_itens on seg_itensauto.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_itensauto.chassi=@pDescricao))"
            Case 31
                ' Modes 31, 32 and 34 run the same partial, accent-insensitive nome search over
                ' seg_itensdependente, seg_itensbeneficiario and seg_itenspessoas respectively.
                wc_busca = "codcli in (select seg_pasta.codcli from seg_itensdependente inner join seg_itens on seg_itensdependente.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_itensdependente.nome like '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 32
                wc_busca = "codcli in (select seg_pasta.codcli from seg_itensbeneficiario inner join seg_itens on seg_itensbeneficiario.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_itensbeneficiario.nome like '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 33
                ' Selects clients having any clientes_enderecos row whose cep contains the text.
                wc_busca = "codcli in (select codcli from clientes_enderecos where cep like '%' + @pDescricao + '%')"
            Case 34
                wc_busca = "codcli in (select seg_pasta.codcli from seg_itenspessoas inner join seg_itens on seg_itenspessoas.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave where seg_itenspessoas.nome like '%' + @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 35
                ' Exact naviso match in sinistro_processo, traced back through item, proposal and
                ' folder to the client.
                wc_busca = "codcli in (select codcli from seg_pasta inner join seg_proposta on seg_pasta.chave=seg_proposta.chavepasta inner join seg_itens on seg_itens.chaveproposta=seg_proposta.chave inner join sinistro_processo on sinistro_processo.chaveitem=seg_itens.chave where sinistro_processo.naviso=@pDescricao)"
            Case 21
                ' Matches every client with a positive codcli, leaving only the codtipo and
                ' producer filters to narrow the result.
                wc_busca = "(codcli>0)"
            Case 22
                ' Prefix match, unlike mode 1's substring match: the text Ana finds names that
                ' start with Ana, but not names that only contain it further in.
                wc_busca = "(nome LIKE @pDescricao + '%' COLLATE LATIN1_GENERAL_CI_AI)"
            Case 23
                ' Direct lookup of a single client by codcli, using wn_codigo.
                wc_busca = "(codcli = @pCodigo)"
            Case 24
                ' Clients with codtipo 1 and codstatus 1 that have no proposal with cod_status 1.
                ' This mode binds no parameters of its own and ignores the caller's codtipo list.
                wc_busca = "codtipo=1 and codstatus=1 and codcli not in (select codcli from seg_pasta inner join seg_proposta on seg_pasta.chave=seg_proposta.chavepasta where seg_proposta.cod_status=1)"
        End Select


        ' Added after the mode fragment so that it narrows every mode. Because it begins with and,
        ' it follows whatever fragment the mode produced.
        If wc_soclientesdoprodutor <> "" Then
            wc_busca = wc_busca & " " & wc_soclientesdoprodutor
        End If
        ' There are three query shapes. Mode 20 binds only @pDescricao, mode 24 binds nothing
        ' more, and every other mode binds the full set and adds the codtipo filter. SqlCommand
        ' accepts parameters that the SQL never references, so one fixed set serves all the
        ' remaining modes.
        Select Case wn_tipo
            Case 20
                selectCommand.CommandText = "select codcli,nome,codtipo,codpessoa,cpf,cnpj,nascimento,codsexo,codecivil,rg_numero,rg_orgao,rg_data,clientes.codstatus,codigocliente,fonesms FROM clientes WHERE " + wc_busca
                selectCommand.Parameters.Add("pDescricao", SqlDbType.VarChar)
                selectCommand.Parameters("pDescricao").Value = wc_descricao
            Case 24
                selectCommand.CommandText = "select codcli,nome,codtipo,codpessoa,cpf,cnpj,nascimento,codsexo,codecivil,rg_numero,rg_orgao,rg_data,clientes.codstatus,codigocliente,fonesms FROM clientes WHERE " + wc_busca
            Case Else
                ' A client passes when codtipo equals any of the seven codes. Repeating a code
                ' across slots changes nothing, so a caller wanting fewer types can fill the spare
                ' slots with one it already uses.
                selectCommand.CommandText = "select codcli,nome,codtipo,codpessoa,cpf,cnpj,nascimento,codsexo,codecivil,rg_numero,rg_orgao,rg_data,clientes.codstatus,codigocliente,fonesms FROM clientes WHERE " + wc_busca + " and (codtipo = @pcodtipo1 OR codtipo = @pcodtipo2 OR codtipo = @pcodtipo3 OR codtipo = @pcodtipo4 OR codtipo = @pcodtipo5 OR codtipo = @pcodtipo6 or codtipo=@pcodtipo7)"
                selectCommand.Parameters.Add("pDescricao", SqlDbType.VarChar)
                selectCommand.Parameters.Add("pCodigo", SqlDbType.Int)
                ' The two dates are bound as SmallDateTime, so they must fall within that type's
                ' range.
                selectCommand.Parameters.Add("pData1", SqlDbType.SmallDateTime)
                selectCommand.Parameters.Add("pData2", SqlDbType.SmallDateTime)
                selectCommand.Parameters.Add("pcodtipo1", SqlDbType.Int)
                selectCommand.Parameters.Add("pcodtipo2", SqlDbType.Int)
                selectCommand.Parameters.Add("pcodtipo3", SqlDbType.Int)
                selectCommand.Parameters.Add("pcodtipo4", SqlDbType.Int)
                selectCommand.Parameters.Add("pcodtipo5", SqlDbType.Int)
                selectCommand.Parameters.Add("pcodtipo6", SqlDbType.Int)
                selectCommand.Parameters.Add("pcodtipo7", SqlDbType.Int)

                ' At this point wc_descricao holds the trimmed value, or the value reformatted by
                ' mode 8.
                selectCommand.Parameters("pDescricao").Value = wc_descricao
                selectCommand.Parameters("pCodigo").Value = wn_codigo
                selectCommand.Parameters("pData1").Value = wd_data1
                selectCommand.Parameters("pData2").Value = wd_data2
                selectCommand.Parameters("pcodtipo1").Value = wn_codtipo1
                selectCommand.Parameters("pcodtipo2").Value = wn_codtipo2
                selectCommand.Parameters("pcodtipo3").Value = wn_codtipo3
                selectCommand.Parameters("pcodtipo4").Value = wn_codtipo4
                selectCommand.Parameters("pcodtipo5").Value = wn_codtipo5
                selectCommand.Parameters("pcodtipo6").Value = wn_codtipo6
                selectCommand.Parameters("pcodtipo7").Value = wn_codtipo7
        End Select

        ' On failure the columns are cleared. A caller can therefore tell an error, which has zero
        ' columns, from a search with no hits, which has columns but no rows.
        Try
            adapter = New SqlDataAdapter(selectCommand)
            adapter.Fill(wt_tabela)
        Catch ex As Exception
            wt_tabela.Columns.Clear()
        End Try
        Return wt_tabela
    End Function
    ''' <summary>
    ''' Returns every a_tipocliente row ordered by codigo in a table named retorno, and signals
    ''' failure the same way, with no columns. dsCliente_fichacompleta runs the same query to fill
    ''' its own a_tipocliente table.
    ''' </summary>
    Public Function dsCliente_atipocliente(ByVal wc_registro As String) As DataTable
        Dim connection As New SqlConnection()
        connection.ConnectionString = string_conexao(wc_registro)
        Dim wt_tabela = New DataTable("retorno")
        Dim adapter As SqlDataAdapter

        Dim selectCommand As New SqlCommand
        selectCommand.Connection = connection
        selectCommand.CommandText = "select * from a_tipocliente  order by codigo"
        Try
            adapter = New SqlDataAdapter(selectCommand)
            adapter.Fill(wt_tabela)
        Catch ex As Exception
            wt_tabela.Columns.Clear()
        End Try
        Return wt_tabela
    End Function
    ''' <summary>
    ''' Loads into one DataSet the lookup lists, one client's row and its child rows, the highest
    ''' codigocliente, an optional insurance summary and the producer list. With wn_codcli 0 the
    ''' lookup tables still fill and the client tables come back empty. wn_seguros 0 skips the
    ''' summary, 1 limits it to proposals with cod_status 1, and any other nonzero value includes
    ''' every current proposal.
    ''' </summary>
    Public Function dsCliente_fichacompleta(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_seguros As Integer) As DataSet

        Dim connection As New SqlConnection()
        connection.ConnectionString = string_conexao(wc_registro)
        Dim wds_tabelas = New DataSet
        ' Each Fill below looks up its target by name in wds_tabelas.Tables, so every name passed
        ' to criar_tabela must match the one its Fill uses.
        criar_tabela("produtores", wds_tabelas)
        criar_tabela("a_bandeiracartao", wds_tabelas)
        criar_tabela("a_banco", wds_tabelas)
        criar_tabela("a_endereco", wds_tabelas)
        criar_tabela("a_fone", wds_tabelas)
        criar_tabela("a_internet", wds_tabelas)
        criar_tabela("a_atividade", wds_tabelas)
        criar_tabela("a_sexo", wds_tabelas)
        criar_tabela("a_renda", wds_tabelas)
        criar_tabela("a_ecivil", wds_tabelas)
        criar_tabela("a_profissao", wds_tabelas)
        criar_tabela("a_statuscliente", wds_tabelas)
        criar_tabela("a_tipodoc", wds_tabelas)
        criar_tabela("a_pessoa", wds_tabelas)
        criar_tabela("a_tipocliente", wds_tabelas)
        criar_tabela("clientes", wds_tabelas)
        criar_tabela("clientes_enderecos", wds_tabelas)
        criar_tabela("clientes_fones", wds_tabelas)
        criar_tabela("clientes_internet", wds_tabelas)
        criar_tabela("clientes_contas", wds_tabelas)
        criar_tabela("clientes_cartoes", wds_tabelas)
        criar_tabela("ultimo_codigo", wds_tabelas)
        criar_tabela("resumo_seguros", wds_tabelas)
        criar_tabela("clientes_intermedio", wds_tabelas)


        ' All commands share one closed connection, and each Fill opens and closes it in turn, so
        ' the queries run one after another.
        Dim adapter As SqlDataAdapter
        Dim selectCommand_bandeiracartao As New SqlCommand
        selectCommand_bandeiracartao.Connection = connection
        selectCommand_bandeiracartao.CommandText = "select * from a_bandeiracartao order by descricao"

        Dim selectCommand_banco As New SqlCommand
        selectCommand_banco.Connection = connection
        selectCommand_banco.CommandText = "select * from a_banco order by descricao"

        Dim selectCommand_endereco As New SqlCommand
        selectCommand_endereco.Connection = connection
        selectCommand_endereco.CommandText = "select * from a_endereco order by descricao"

        Dim selectCommand_fone As New SqlCommand
        selectCommand_fone.Connection = connection
        selectCommand_fone.CommandText = "select * from a_fone order by descricao"

        Dim selectCommand_internet As New SqlCommand
        selectCommand_internet.Connection = connection
        selectCommand_internet.CommandText = "select * from a_internet order by descricao"

        Dim selectCommand_atividade As New SqlCommand
        selectCommand_atividade.Connection = connection
        ' Sorted by ordem first, with descricao breaking ties; a_profissao below uses the same
        ' order.
        selectCommand_atividade.CommandText = "select * from a_atividade order by ordem,descricao"

        Dim selectCommand_sexo As New SqlCommand
        selectCommand_sexo.Connection = connection
        selectCommand_sexo.CommandText = "select * from a_sexo order by codigo"

        Dim selectCommand_renda As New SqlCommand
        selectCommand_renda.Connection = connection
        selectCommand_renda.CommandText = "select * from a_renda order by codigo"

        Dim selectCommand_ecivil As New SqlCommand
        selectCommand_ecivil.Connection = connection
        selectCommand_ecivil.CommandText = "select * from a_ecivil order by codigo"

        Dim selectCommand_profissao As New SqlCommand
        selectCommand_profissao.Connection = connection
        selectCommand_profissao.CommandText = "select * from a_profissao order by ordem,descricao"

        Dim selectCommand_statuscliente As New SqlCommand
        selectCommand_statuscliente.Connection = connection
        selectCommand_statuscliente.CommandText = "select * from a_statuscliente  order by codigo"

        Dim selectCommand_tipodoc As New SqlCommand
        selectCommand_tipodoc.Connection = connection
        selectCommand_tipodoc.CommandText = "select * from a_tipodoc order by descricao"

        Dim selectCommand_pessoa As New SqlCommand
        selectCommand_pessoa.Connection = connection
        selectCommand_pessoa.CommandText = "select * from a_pessoa order by codigo"

        Dim selectCommand_tipocliente As New SqlCommand
        selectCommand_tipocliente.Connection = connection
        selectCommand_tipocliente.CommandText = "select * from a_tipocliente  order by codigo"

        Dim selectCommand_intermedio As New SqlCommand
        selectCommand_intermedio.Connection = connection
        selectCommand_intermedio.CommandText = "select * from clientes_intermedio  order by descricao"

        Dim selectCommand_clientes As New SqlCommand
        selectCommand_clientes.Connection = connection
        selectCommand_clientes.CommandText = "SELECT * FROM clientes WHERE (codcli = @pcodcli)"
        selectCommand_clientes.Parameters.Add("pcodcli", SqlDbType.Int)
        selectCommand_clientes.Parameters("pcodcli").Value = wn_codcli

        Dim selectCommand_clientes_enderecos As New SqlCommand
        selectCommand_clientes_enderecos.Connection = connection
        ' Rows with the highest padrao come first, then the rest in endereco order.
        selectCommand_clientes_enderecos.CommandText = "SELECT * FROM clientes_enderecos WHERE (codcli = @pcodcli) ORDER BY padrao DESC, endereco"
        selectCommand_clientes_enderecos.Parameters.Add("pcodcli", SqlDbType.Int)
        selectCommand_clientes_enderecos.Parameters("pcodcli").Value = wn_codcli

        Dim selectCommand_clientes_fones As New SqlCommand
        selectCommand_clientes_fones.Connection = connection
        selectCommand_clientes_fones.CommandText = "select * from clientes_fones where codcli=@pcodcli"
        selectCommand_clientes_fones.Parameters.Add("pcodcli", SqlDbType.Int)
        selectCommand_clientes_fones.Parameters("pcodcli").Value = wn_codcli

        Dim selectCommand_clientes_internet As New SqlCommand
        selectCommand_clientes_internet.Connection = connection
        selectCommand_clientes_internet.CommandText = "SELECT * FROM clientes_internet WHERE (codcli = @pcodcli)"
        selectCommand_clientes_internet.Parameters.Add("pcodcli", SqlDbType.Int)
        selectCommand_clientes_internet.Parameters("pcodcli").Value = wn_codcli

        Dim selectCommand_clientes_contas As New SqlCommand
        selectCommand_clientes_contas.Connection = connection
        selectCommand_clientes_contas.CommandText = "select * from clientes_contas where codcli=@pcodcli order by chave"
        selectCommand_clientes_contas.Parameters.Add("pcodcli", SqlDbType.Int)
        selectCommand_clientes_contas.Parameters("pcodcli").Value = wn_codcli

        Dim selectCommand_clientes_cartoes As New SqlCommand
        selectCommand_clientes_cartoes.Connection = connection
        selectCommand_clientes_cartoes.CommandText = "sELECT * FROM clientes_cartoes WHERE (codcli = @pcodcli) ORDER BY chave"
        selectCommand_clientes_cartoes.Parameters.Add("pcodcli", SqlDbType.Int)
        selectCommand_clientes_cartoes.Parameters("pcodcli").Value = wn_codcli

        Dim selectCommand_ultimo_codigo As New SqlCommand
        selectCommand_ultimo_codigo.Connection = connection
        ' Returns only the highest codigocliente across all clients, whatever wn_codcli is; the
        ' result has one row, or none when clientes is empty.
        selectCommand_ultimo_codigo.CommandText = "select top 1 codigocliente from clientes order by codigocliente desc"

        Dim selectCommand_produtores As New SqlCommand
        selectCommand_produtores.Connection = connection
        ' With codcli 0 only producers with cod_status 1 are listed. Otherwise @pcodprod also
        ' brings in the client's own producer, even when its status is different.
        If wn_codcli = 0 Then
            selectCommand_produtores.CommandText = "select * from produtores where cod_status=1 order by corretora desc,nome"
        Else
            selectCommand_produtores.CommandText = "select * from produtores where cod_status=1 or codprod=@pcodprod order by corretora desc,nome"
            ' The value is not known yet; it is set inside the Try, after the clientes row has
            ' been loaded.
            selectCommand_produtores.Parameters.Add("pcodprod", SqlDbType.Int)
        End If

        Dim wc_where_seguros As String = ""
        If wn_seguros = 1 Then
            wc_where_seguros = " and seg_proposta.cod_status=1"
        End If

        Dim selectCommand_resumo_seguros As New SqlCommand
        selectCommand_resumo_seguros.Connection = connection
        ' Selects only proposals with atual = 1 in this client's folders, joined to their ramo,
        ' seguradora, producer, type and status descriptions and ordered by dtfinalvig. Callers
        ' receive the insurer description under the alias seguadora_descricao.
        selectCommand_resumo_seguros.CommandText = "select seg_proposta.descricaoseguro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.nproposta,seg_proposta.napolice,seg_proposta.numeropasta,ramos.descricao as ramo_descricao,seguradoras.descricao as seguadora_descricao,produtores.nome as nome_produtor,a_tipoproposta.descricao as tipoproposta_descricao,a_statusproposta.descricao as status_descricao from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join ramos on seg_pasta.cod_ramo=ramos.codigo inner join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo inner join produtores on seg_proposta.cod_produtor=produtores.codprod inner join a_tipoproposta on seg_proposta.cod_tipoproposta=a_tipoproposta.codigo inner join a_statusproposta on seg_proposta.cod_status=a_statusproposta.codigo where seg_proposta.atual = 1 and seg_pasta.codcli=@pcodcli " + wc_where_seguros + " order by seg_proposta.dtfinalvig"
        selectCommand_resumo_seguros.Parameters.Add("pcodcli", SqlDbType.Int)
        selectCommand_resumo_seguros.Parameters("pcodcli").Value = wn_codcli


        Try


            ' The order of these fills matters only for produtores, which reads the loaded
            ' clientes row and so has to come after it.
            adapter = New SqlDataAdapter(selectCommand_bandeiracartao)
            adapter.Fill(wds_tabelas.Tables("a_bandeiracartao"))
            adapter = New SqlDataAdapter(selectCommand_banco)
            adapter.Fill(wds_tabelas.Tables("a_banco"))

            adapter = New SqlDataAdapter(selectCommand_endereco)
            adapter.Fill(wds_tabelas.Tables("a_endereco"))
            adapter = New SqlDataAdapter(selectCommand_fone)
            adapter.Fill(wds_tabelas.Tables("a_fone"))
            adapter = New SqlDataAdapter(selectCommand_internet)
            adapter.Fill(wds_tabelas.Tables("a_internet"))
            adapter = New SqlDataAdapter(selectCommand_atividade)
            adapter.Fill(wds_tabelas.Tables("a_atividade"))
            adapter = New SqlDataAdapter(selectCommand_sexo)
            adapter.Fill(wds_tabelas.Tables("a_sexo"))
            adapter = New SqlDataAdapter(selectCommand_renda)
            adapter.Fill(wds_tabelas.Tables("a_renda"))
            adapter = New SqlDataAdapter(selectCommand_ecivil)
            adapter.Fill(wds_tabelas.Tables("a_ecivil"))
            adapter = New SqlDataAdapter(selectCommand_profissao)
            adapter.Fill(wds_tabelas.Tables("a_profissao"))

            adapter = New SqlDataAdapter(selectCommand_statuscliente)
            adapter.Fill(wds_tabelas.Tables("a_statuscliente"))
            adapter = New SqlDataAdapter(selectCommand_tipodoc)
            adapter.Fill(wds_tabelas.Tables("a_tipodoc"))

            adapter = New SqlDataAdapter(selectCommand_pessoa)
            adapter.Fill(wds_tabelas.Tables("a_pessoa"))

            adapter = New SqlDataAdapter(selectCommand_tipocliente)
            adapter.Fill(wds_tabelas.Tables("a_tipocliente"))

            adapter = New SqlDataAdapter(selectCommand_intermedio)
            adapter.Fill(wds_tabelas.Tables("clientes_intermedio"))

            adapter = New SqlDataAdapter(selectCommand_clientes)
            adapter.Fill(wds_tabelas.Tables("clientes"))
            adapter = New SqlDataAdapter(selectCommand_clientes_enderecos)
            adapter.Fill(wds_tabelas.Tables("clientes_enderecos"))
            adapter = New SqlDataAdapter(selectCommand_clientes_fones)
            adapter.Fill(wds_tabelas.Tables("clientes_fones"))
            adapter = New SqlDataAdapter(selectCommand_clientes_internet)
            adapter.Fill(wds_tabelas.Tables("clientes_internet"))
            adapter = New SqlDataAdapter(selectCommand_clientes_contas)
            adapter.Fill(wds_tabelas.Tables("clientes_contas"))
            adapter = New SqlDataAdapter(selectCommand_clientes_cartoes)
            adapter.Fill(wds_tabelas.Tables("clientes_cartoes"))

            adapter = New SqlDataAdapter(selectCommand_ultimo_codigo)
            adapter.Fill(wds_tabelas.Tables("ultimo_codigo"))

            ' With wn_seguros 0 the resumo_seguros table stays in the DataSet, but with no rows.
            If wn_seguros <> 0 Then
                adapter = New SqlDataAdapter(selectCommand_resumo_seguros)
                adapter.Fill(wds_tabelas.Tables("resumo_seguros"))
            End If
            If wn_codcli <> 0 Then
                If wds_tabelas.Tables("clientes").Rows.Count <> 0 Then
                    ' Copies codprodutor from the loaded client row into @pcodprod, so that
                    ' producer is listed even when its cod_status is not 1.
                    selectCommand_produtores.Parameters("pcodprod").Value = wds_tabelas.Tables("clientes").Rows(0).Item("codprodutor")
                End If
            End If
            adapter = New SqlDataAdapter(selectCommand_produtores)
            adapter.Fill(wds_tabelas.Tables("produtores"))

        Catch ex As Exception
            ' Any failure removes every table, including those already filled, so callers get an
            ' empty DataSet rather than partial data.
            wds_tabelas.Tables.Clear()
        End Try
        Return wds_tabelas
    End Function
End Module
