' Copies an insurance proposal inside one SQL Server transaction and reads rows from a
' caller-named table for an extra-fields screen. The copy reads the source folder, proposal,
' proposal fields, items, item fields and any extra item tables into a DataSet. It then inserts
' new rows in parent-to-child order, replacing each old key with the new identity returned by the
' insert before it. The read function builds its SQL from caller-supplied names. Before those
' names reach the query text, the two private helpers at the end bracket-quote them and limit sort
' directions to asc or desc.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Returns a one-row table: on success codigo holds the new proposal key and vf is True. On any
    ''' failure codigo is 0, vf is False and mensagem ends with the name of the last step reached.
    ''' The tiporamo value picks which item table has its ci column blanked, and the user id is
    ''' stamped on the new proposal.
    ''' </summary>
    Public Function dsSeguros_DuplicaPropostaIdentica(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_tiporamo As Integer, ByVal tbTabelas As DataTable, ByVal wn_codusuario As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        ' Defaults to a failed result, so every exit path only needs to overwrite the fields that
        ' differ.
        Dim vretorno As New dsRetornoWeb.retornoDataTable
        vretorno.Rows.Add()
        vretorno.Rows(0)("codigo") = 0
        vretorno.Rows(0)("mensagem") = ""
        vretorno.Rows(0)("vf") = False

        Dim I As Integer

        Dim dsDados As New DataSet

        ' The five fixed tables are created before any Fill, because later code indexes them by
        ' these exact names, case as written.
        criar_tabela("Pasta", dsDados)
        criar_tabela("Capa", dsDados)
        criar_tabela("Capacampos", dsDados)
        criar_tabela("Itemcampos", dsDados)
        criar_tabela("seg_itens", dsDados)

        ' Each row of tbTabelas must have a "nome" column. That name is used for the DataSet table
        ' here, for the generated SELECT later and for the generated INSERT.
        For I = 0 To tbTabelas.Rows.Count - 1
            criar_tabela(tbTabelas.Rows(I)("nome"), dsDados)
        Next

        '-selecionar pasta
        Dim cmPasta As New SqlCommand
        Dim adPasta As SqlDataAdapter
        cmPasta.Connection = cn
        cmPasta.CommandText = "select seg_pasta.* from seg_pasta inner join seg_proposta on seg_pasta.chave=seg_proposta.chavepasta where seg_proposta.chave=@pchave"
        cmPasta.Parameters.Add("pchave", SqlDbType.Int)
        cmPasta.Parameters("pchave").Value = wn_chaveproposta
        '-selecionar capa
        Dim cmCapa As New SqlCommand
        Dim adCapa As SqlDataAdapter
        cmCapa.Connection = cn
        cmCapa.CommandText = "select * from seg_proposta where chave=@pchave"
        cmCapa.Parameters.Add("pchave", SqlDbType.Int)
        cmCapa.Parameters("pchave").Value = wn_chaveproposta
        '-selecionar campos da capa
        Dim cmCapaCampos As New SqlCommand
        Dim adCapaCampos As SqlDataAdapter
        cmCapaCampos.Connection = cn
        cmCapaCampos.CommandText = "select * from capa_campos where codproposta=@pcodproposta"
        cmCapaCampos.Parameters.Add("pcodproposta", SqlDbType.Int)
        cmCapaCampos.Parameters("pcodproposta").Value = wn_chaveproposta
        '-selecionar itens
        Dim cmSegitens As New SqlCommand
        Dim adSegitens As SqlDataAdapter
        cmSegitens.Connection = cn
        cmSegitens.CommandText = "select * from seg_itens where chaveproposta=@pchaveproposta"
        cmSegitens.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmSegitens.Parameters("pchaveproposta").Value = wn_chaveproposta
        '-selecionar campos do itens
        Dim cmItemCampos As New SqlCommand
        Dim adItemCampos As SqlDataAdapter
        cmItemCampos.Connection = cn
        ' Item fields are reached through the original items, so each row keeps its old coditem
        ' for matching against seg_itens.chave during the copy.
        cmItemCampos.CommandText = "select item_campos.* from item_campos inner join seg_itens on item_campos.coditem=seg_itens.chave where chaveproposta=@pchaveproposta"
        cmItemCampos.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmItemCampos.Parameters("pchaveproposta").Value = wn_chaveproposta

        '-inserir pasta
        Dim cmPastaI As New SqlCommand
        cmPastaI.Connection = cn
        ' The trailing SELECT makes ExecuteScalar return the new identity of the inserted folder;
        ' the same pattern is used for the proposal and item inserts.
        cmPastaI.CommandText = "insert into seg_pasta (cod_ramo,codcli) values (@pcod_ramo,@pcodcli); select cast(scope_identity() as int)"
        cmPastaI.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmPastaI.Parameters.Add("pcodcli", SqlDbType.Int)
        '-inserir capa
        Dim cmCapaI As New SqlCommand
        cmCapaI.Connection = cn
        cmCapaI.CommandText = "insert into seg_proposta (chavepasta,chaveorigem,cod_seguradora,cod_produto,cod_produtor,cod_tipoproposta,cod_tipoendosso,cod_status,descricaoseguro,cmp_endosso,renovar,dtcadastro,dtemissao,dtiniciovig,dtfinalvig,nproposta,napolice,nendosso,emitido,bloqueio,atual,gerarnome,obs,cod_grupo,numeropasta,cod_usuario) values (@pchavepasta,@pchaveorigem,@pcod_seguradora,@pcod_produto,@pcod_produtor,@pcod_tipoproposta,@pcod_tipoendosso,@pcod_status,@pdescricaoseguro,@pcmp_endosso,@prenovar,@pdtcadastro,@pdtemissao,@pdtiniciovig,@pdtfinalvig,@pnproposta,@pnapolice,@pnendosso,@pemitido,@pbloqueio,@patual,@pgerarnome,@pobs,@pcod_grupo,@pnumeropasta,@pcod_usuario); select cast(scope_identity() as int)"
        cmCapaI.Parameters.Add("pchavepasta", SqlDbType.Int)
        cmCapaI.Parameters.Add("pchaveorigem", SqlDbType.Int)
        cmCapaI.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cmCapaI.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmCapaI.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmCapaI.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
        cmCapaI.Parameters.Add("pcod_tipoendosso", SqlDbType.Int)
        cmCapaI.Parameters.Add("pcod_status", SqlDbType.Int)
        cmCapaI.Parameters.Add("pdescricaoseguro", SqlDbType.VarChar)
        cmCapaI.Parameters.Add("pcmp_endosso", SqlDbType.VarChar)
        cmCapaI.Parameters.Add("prenovar", SqlDbType.Bit)
        cmCapaI.Parameters.Add("pdtcadastro", SqlDbType.SmallDateTime)
        cmCapaI.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cmCapaI.Parameters.Add("pdtiniciovig", SqlDbType.SmallDateTime)
        cmCapaI.Parameters.Add("pdtfinalvig", SqlDbType.Date)
        cmCapaI.Parameters.Add("pnproposta", SqlDbType.VarChar)
        cmCapaI.Parameters.Add("pnapolice", SqlDbType.VarChar)
        cmCapaI.Parameters.Add("pnendosso", SqlDbType.VarChar)
        cmCapaI.Parameters.Add("pemitido", SqlDbType.Bit)
        cmCapaI.Parameters.Add("pbloqueio", SqlDbType.Bit)
        cmCapaI.Parameters.Add("patual", SqlDbType.Bit)
        cmCapaI.Parameters.Add("pgerarnome", SqlDbType.Bit)
        cmCapaI.Parameters.Add("pobs", SqlDbType.VarChar)
        cmCapaI.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmCapaI.Parameters.Add("pnumeropasta", SqlDbType.VarChar)
        cmCapaI.Parameters.Add("pcod_usuario", SqlDbType.Int)
        '-inserir chaveorigem
        Dim cmChaveOrigem As New SqlCommand
        cmChaveOrigem.Connection = cn
        cmChaveOrigem.CommandText = "update seg_proposta set chaveorigem=@pchaveorigem where chave=@pchave"
        cmChaveOrigem.Parameters.Add("pchaveorigem", SqlDbType.Int)
        cmChaveOrigem.Parameters.Add("pchave", SqlDbType.Int)
        '-inserir campos da capa
        Dim cmCapaCamposI As New SqlCommand
        cmCapaCamposI.Connection = cn
        cmCapaCamposI.CommandText = "insert into capa_campos (codproposta,codcampo,descricao,data) values (@pcodproposta,@pcodcampo,@pdescricao,@pdata)"
        cmCapaCamposI.Parameters.Add("pcodproposta", SqlDbType.Int)
        cmCapaCamposI.Parameters.Add("pcodcampo", SqlDbType.Int)
        cmCapaCamposI.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmCapaCamposI.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        '-inserir item
        Dim cmSegitensI As New SqlCommand
        cmSegitensI.Connection = cn
        cmSegitensI.CommandText = "insert into seg_itens (chaveproposta,nitem,descricaoseguro,ativo) values (@pchaveproposta,@pnitem,@pdescricaoseguro,@pativo); select cast(scope_identity() as int)"
        cmSegitensI.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmSegitensI.Parameters.Add("pnitem", SqlDbType.Int)
        cmSegitensI.Parameters.Add("pdescricaoseguro", SqlDbType.VarChar)
        cmSegitensI.Parameters.Add("pativo", SqlDbType.Bit)
        '-inserir campo do item
        Dim cmItemCamposI As New SqlCommand
        cmItemCamposI.Connection = cn
        cmItemCamposI.CommandText = "insert into item_campos (coditem,codcampo,descricao,data) values (@pcoditem,@pcodcampo,@pdescricao,@pdata)"
        cmItemCamposI.Parameters.Add("pcoditem", SqlDbType.Int)
        cmItemCamposI.Parameters.Add("pcodcampo", SqlDbType.Int)
        cmItemCamposI.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmItemCamposI.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        '-select tabela
        Dim cmSelect As New SqlCommand
        cmSelect.Connection = cn
        ' One parameter serves every extra-table SELECT; only CommandText changes per table, so
        ' each generated query must filter on @pchaveproposta.
        cmSelect.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmSelect.Parameters("pchaveproposta").Value = wn_chaveproposta
        '-update ci
        Dim cmCI As New SqlCommand
        Dim wc_tabela As String = ""
        ' Any tiporamo other than 1, 2 or 3 leaves wc_tabela empty; the ci update built from it is
        ' executed only for those three values.
        Select Case wn_tiporamo
            Case 1 : wc_tabela = "seg_itensauto"
            Case 2 : wc_tabela = "seg_itenslocal"
            Case 3 : wc_tabela = "seg_itensdescricao"
        End Select
        cmCI.Connection = cn
        ' The subquery is filtered by the new proposal key, so only the copied items lose their ci
        ' value and the source items keep theirs.
        cmCI.CommandText = "update " + wc_tabela + " set ci='' where chaveitem in (select seg_itens.chave from seg_itens inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave where seg_proposta.chave=@pchave)"
        cmCI.Parameters.Add("pchave", SqlDbType.Int)
        '-insert tabela
        Dim cmItensI As New SqlCommand
        cmItensI.Connection = cn
        '-inserir
        Dim vprimeira As Boolean = True
        Dim wc_erro As String = ""
        Dim exTran As SqlTransaction
        Try
            wc_erro = "ABRIR" : abrir_cnSQL(cn)
            exTran = cn.BeginTransaction

            ' While a SqlConnection has a pending local transaction, ADO.NET rejects commands
            ' whose Transaction property is not set. Every command, the reads included, is bound
            ' here before any of them runs.
            cmPasta.Transaction = exTran
            cmCapa.Transaction = exTran
            cmCapaCampos.Transaction = exTran
            cmSegitens.Transaction = exTran
            cmItemCampos.Transaction = exTran

            cmSelect.Transaction = exTran

            cmPastaI.Transaction = exTran
            cmCapaI.Transaction = exTran
            cmChaveOrigem.Transaction = exTran
            cmCapaCamposI.Transaction = exTran
            cmSegitensI.Transaction = exTran
            cmItemCamposI.Transaction = exTran

            cmCI.Transaction = exTran
            cmItensI.Transaction = exTran
        Catch ex As Exception
            ' Reached only when opening the connection or starting the transaction fails, so
            ' nothing has been written and there is nothing to roll back.
            fechar_cn(cn)

            vretorno.Rows(0)("codigo") = 0
            vretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados." + " - " + wc_erro
            vretorno.Rows(0)("vf") = False
            Return vretorno
        End Try

        Try
            Dim drcodPasta, drCodigo, drCodProposta As Integer

            '-buscar dados
            wc_erro = "cmPasta"
            ' All source data is loaded before the first insert. Every later step therefore works
            ' from this snapshot, and the new rows never show up in the data being copied.
            adPasta = New SqlDataAdapter(cmPasta) : adPasta.Fill(dsDados.Tables("Pasta"))
            wc_erro = "cmCapa"
            adCapa = New SqlDataAdapter(cmCapa) : adCapa.Fill(dsDados.Tables("Capa"))
            wc_erro = "cmCapaCampos"
            adCapaCampos = New SqlDataAdapter(cmCapaCampos) : adCapaCampos.Fill(dsDados.Tables("Capacampos"))

            wc_erro = "cmSegitens"
            adSegitens = New SqlDataAdapter(cmSegitens) : adSegitens.Fill(dsDados.Tables("seg_itens"))
            wc_erro = "cmItemCampos"
            adItemCampos = New SqlDataAdapter(cmItemCampos) : adItemCampos.Fill(dsDados.Tables("Itemcampos"))

            ' Each extra table is filled through the shared cmSelect. If a DataSet table for a
            ' name is missing, Fill throws and the whole copy is rolled back.
            For I = 0 To tbTabelas.Rows.Count - 1
                wc_erro = "cmSelect"
                cmSelect.CommandText = criar_comando_select(tbTabelas.Rows(I)("nome"))
                Dim ad As New SqlDataAdapter(cmSelect)
                ad.Fill(dsDados.Tables(tbTabelas.Rows(I)("nome")))
            Next

            '-inserir pasta
            cmPastaI.Parameters("pcod_ramo").Value = dsDados.Tables("Pasta").Rows(0)("cod_ramo")
            cmPastaI.Parameters("pcodcli").Value = dsDados.Tables("Pasta").Rows(0)("codcli")
            ' Rows(0) assumes the source proposal has a folder. With no row, indexing throws, and
            ' the catch below rolls back and reports the error.
            drcodPasta = cmPastaI.ExecuteScalar()

            '-inserir capa
            With dsDados.Tables("Capa").Rows(0)
                ' The copy goes into the newly created folder, never the source proposal's folder.
                cmCapaI.Parameters("pchavepasta").Value = drcodPasta
                ' The new key is unknown until after the insert, so 0 is stored here and replaced
                ' by the proposal's own key, which the insert returns.
                cmCapaI.Parameters("pchaveorigem").Value = 0
                cmCapaI.Parameters("pcod_seguradora").Value = .Item("cod_seguradora")
                cmCapaI.Parameters("pcod_produto").Value = .Item("cod_produto")
                cmCapaI.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                cmCapaI.Parameters("pcod_tipoproposta").Value = .Item("cod_tipoproposta")
                cmCapaI.Parameters("pcod_tipoendosso").Value = .Item("cod_tipoendosso")
                cmCapaI.Parameters("pcod_status").Value = .Item("cod_status")
                cmCapaI.Parameters("pdescricaoseguro").Value = .Item("descricaoseguro")
                cmCapaI.Parameters("pcmp_endosso").Value = .Item("cmp_endosso")
                cmCapaI.Parameters("prenovar").Value = .Item("renovar")
                ' Registration and issue dates are reset to the server's current date, while the
                ' coverage start and end dates are carried over from the source.
                cmCapaI.Parameters("pdtcadastro").Value = Today
                cmCapaI.Parameters("pdtemissao").Value = Today
                cmCapaI.Parameters("pdtiniciovig").Value = .Item("dtiniciovig")
                cmCapaI.Parameters("pdtfinalvig").Value = .Item("dtfinalvig")
                ' The proposal, policy and endorsement numbers start blank and the issued and
                ' blocked flags start false. The copy is a new unissued proposal marked as
                ' current.
                cmCapaI.Parameters("pnproposta").Value = ""
                cmCapaI.Parameters("pnapolice").Value = ""
                cmCapaI.Parameters("pnendosso").Value = ""
                cmCapaI.Parameters("pemitido").Value = False
                cmCapaI.Parameters("pbloqueio").Value = False
                cmCapaI.Parameters("patual").Value = True
                cmCapaI.Parameters("pgerarnome").Value = .Item("gerarnome")
                cmCapaI.Parameters("pobs").Value = .Item("obs")
                cmCapaI.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                cmCapaI.Parameters("pnumeropasta").Value = .Item("numeropasta")
                ' The calling user becomes the owner of the copy rather than the source proposal's
                ' user.
                cmCapaI.Parameters("pcod_usuario").Value = wn_codusuario
                wc_erro = "cmCapaI"
                drCodProposta = cmCapaI.ExecuteScalar()
            End With
            '-inserir chaveorigem igualando ao codigo da capa
            cmChaveOrigem.Parameters("pchaveorigem").Value = drCodProposta
            ' Both parameters get the same value, so the copy's chaveorigem points at itself, as
            ' the insert above intended.
            cmChaveOrigem.Parameters("pchave").Value = drCodProposta
            wc_erro = "cmChaveOrigem"
            cmChaveOrigem.ExecuteNonQuery()

            '-inserir campo capa
            For I = 0 To dsDados.Tables("Capacampos").Rows.Count - 1
                With dsDados.Tables("Capacampos").Rows(I)
                    ' Each proposal field row is re-inserted with its codcampo, descricao and data
                    ' unchanged, pointing at the new proposal key.
                    cmCapaCamposI.Parameters("pcodproposta").Value = drCodProposta
                    cmCapaCamposI.Parameters("pcodcampo").Value = .Item("codcampo")
                    cmCapaCamposI.Parameters("pdescricao").Value = .Item("descricao")
                    cmCapaCamposI.Parameters("pdata").Value = .Item("data")
                    wc_erro = "cmCapaCamposI"
                    cmCapaCamposI.ExecuteNonQuery()
                End With
            Next
            '-inserir itens
            For I = 0 To dsDados.Tables("seg_itens").Rows.Count - 1
                ' For each source item, the item is inserted first so its new key exists before
                ' its dependent rows are written.
                cmSegitensI.Parameters("pchaveproposta").Value = drCodProposta
                cmSegitensI.Parameters("pnitem").Value = dsDados.Tables("seg_itens").Rows(I)("nitem")
                cmSegitensI.Parameters("pdescricaoseguro").Value = dsDados.Tables("seg_itens").Rows(I)("descricaoseguro")
                cmSegitensI.Parameters("pativo").Value = dsDados.Tables("seg_itens").Rows(I)("ativo")
                wc_erro = "cmSegitensI"
                ' drCodigo holds the new item key. For example, if old items 10 and 11 become 57
                ' and 58, child rows with chaveitem 10 are written with 57.
                drCodigo = cmSegitensI.ExecuteScalar()
                '-inserir tabelas
                For c = 0 To tbTabelas.Rows.Count - 1
                    ' Reset for each table within each item, so the first matching row of every
                    ' table, for every item, gets the True flag.
                    vprimeira = True
                    For tabela = 0 To dsDados.Tables(tbTabelas.Rows(c)("nome")).Rows.Count - 1
                        With dsDados.Tables(tbTabelas.Rows(c)("nome")).Rows(tabela)
                            ' Only rows belonging to the current old item are copied. The full
                            ' table is scanned for every item, so the cost grows with items times
                            ' rows.
                            If .Item("chaveitem") = dsDados.Tables("seg_itens").Rows(I)("chave") Then
                                '-limpar parametros
                                cmItensI.Parameters.Clear()
                                '-obeter insert
                                If vprimeira Then
                                    ' The row index tells the helper which row's values to bind;
                                    ' the Boolean differs only between the first match and later
                                    ' ones.
                                    criar_comando_insert(dsDados.Tables(tbTabelas.Rows(c)("nome")), cmItensI, cn, True, tabela)
                                    vprimeira = False
                                Else
                                    criar_comando_insert(dsDados.Tables(tbTabelas.Rows(c)("nome")), cmItensI, cn, False, tabela)
                                End If
                                '-passar o codigo
                                cmItensI.Parameters("pchaveitem").Value = drCodigo
                                wc_erro = "cmInsert"
                                ' Before this point the parameters were cleared and rebuilt by the
                                ' helper, and pchaveitem was then overwritten with the new item
                                ' key. The helper therefore has to create a parameter with that
                                ' name, or the assignment would throw.
                                cmItensI.ExecuteNonQuery()
                            End If
                        End With
                    Next
                Next
                '-inserir campo item
                For campo = 0 To dsDados.Tables("Itemcampos").Rows.Count - 1
                    With dsDados.Tables("Itemcampos").Rows(campo)
                        ' Same match-and-rekey pattern as the extra tables: old coditem is
                        ' compared with the old item key, and the new item key is written.
                        If .Item("coditem") = dsDados.Tables("seg_itens").Rows(I)("chave") Then
                            cmItemCamposI.Parameters("pcoditem").Value = drCodigo
                            cmItemCamposI.Parameters("pcodcampo").Value = .Item("codcampo")
                            cmItemCamposI.Parameters("pdescricao").Value = .Item("descricao")
                            cmItemCamposI.Parameters("pdata").Value = .Item("data")
                            wc_erro = "cmItemCamposI"
                            cmItemCamposI.ExecuteNonQuery()
                        End If
                    End With
                Next
            Next

            '-limpar dados tabelas
            If wn_tiporamo = 1 Or wn_tiporamo = 2 Or wn_tiporamo = 3 Then
                ' The key used is the new proposal's, so only the copied items are cleared.
                cmCI.Parameters("pchave").Value = drCodProposta
                wc_erro = "cmCI"
                cmCI.ExecuteNonQuery()
            End If

            ' Nothing is visible to other connections until this commit; any exception before it
            ' discards the folder, proposal, items and all child rows together.
            exTran.Commit()

            fechar_cn(cn)

            ' The new proposal key is reported to the caller only after the commit has succeeded.
            vretorno.Rows(0)("codigo") = drCodProposta
            vretorno.Rows(0)("mensagem") = ""
            vretorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' If the rollback itself fails, for example because the connection dropped, the
                ' inner catch below returns a generic communication message instead.
                exTran.Rollback()

                fechar_cn(cn)

                vretorno.Rows(0)("codigo") = 0
                ' The database message goes through the shared error formatter, and the failing
                ' step name is appended for diagnosis.
                vretorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True) + " - " + wc_erro
                vretorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                vretorno.Rows(0)("codigo") = 0
                vretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente." + " - " + wc_erro
                vretorno.Rows(0)("vf") = False
            End Try
        End Try
        Return vretorno
    End Function


    ''' <summary>
    ''' Reads rows from a caller-named table, filtered by one or two integer columns and sorted by a
    ''' caller-given list. Table, column and sort names are quoted by the helpers, and the values
    ''' are passed as Int parameters. The return is an empty table with no columns when the
    ''' connector is invalid or the query fails.
    ''' </summary>
    Public Function frmCamposExtras_campos(wc_registro As String, wc_tabelac As String, wc_campowherec1 As String, wc_conector As String, wc_campowherec2 As String, wc_orderc As String, ByVal wn_valorwherec1 As Integer, ByVal wn_valorwherec2 As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New DataTable("retorno")
        Dim ad As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        If wc_campowherec2 <> "" Then
            ' Only "and" or "or" are accepted, after trimming and lowering the case; anything
            ' else, including Nothing, returns the empty table without touching the database.
            Dim wc_con As String = If(wc_conector, "").Trim().ToLowerInvariant()
            If wc_con <> "and" AndAlso wc_con <> "or" Then
                Return tb
            End If
            ' Example: table "dbo.clientes", columns "codcli" and "ativo", connector " AND ",
            ' order "nome desc" yields select * from [dbo].[clientes] where
            ' [codcli]=@pvalorwherec1 and [ativo]=@pvalorwherec2 order by [nome] desc.
            cm.CommandText = "select * from " + identificador_sql(wc_tabelac) + " where " & identificador_sql(wc_campowherec1) + "=@pvalorwherec1 " & wc_con & " " + identificador_sql(wc_campowherec2) + "=@pvalorwherec2 order by " & ordem_sql(wc_orderc)
            cm.Parameters.Add("pvalorwherec1", SqlDbType.Int)
            cm.Parameters.Add("pvalorwherec2", SqlDbType.Int)
            cm.Parameters("pvalorwherec1").Value = wn_valorwherec1
            cm.Parameters("pvalorwherec2").Value = wn_valorwherec2
        Else
            ' When the second column name is empty, the connector and second value are ignored and
            ' only the first filter applies.
            cm.CommandText = "select * from " + identificador_sql(wc_tabelac) + " where " & identificador_sql(wc_campowherec1) + "=@pvalorwherec1 order by " & ordem_sql(wc_orderc)
            cm.Parameters.Add("pvalorwherec1", SqlDbType.Int)
            cm.Parameters("pvalorwherec1").Value = wn_valorwherec1
        End If

        Try
            ad = New SqlDataAdapter(cm) : ad.Fill(tb)
        Catch ex As Exception
            ' Clearing the columns lets callers tell a failed query from a valid query with no
            ' matching rows.
            tb.Columns.Clear()
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Quotes a possibly schema-qualified name one dot-separated part at a time and rejoins the
    ''' parts with dots. Nothing is treated as an empty name.
    ''' </summary>
    Private Function identificador_sql(ByVal wc_nome As String) As String
        Dim cb As New SqlCommandBuilder
        Dim partes() As String = If(wc_nome, "").Split("."c)
        For p As Integer = 0 To partes.Length - 1
            Dim wc_parte As String = partes(p).Trim()
            ' A part that already comes in brackets is unwrapped first, so "[dbo].clientes"
            ' becomes [dbo].[clientes] rather than double-wrapped.
            If wc_parte.Length >= 2 AndAlso wc_parte.StartsWith("[") AndAlso wc_parte.EndsWith("]") Then
                wc_parte = cb.UnquoteIdentifier(wc_parte)
            End If
            ' QuoteIdentifier wraps the part in brackets and doubles any closing bracket inside
            ' it, so "a]b" becomes [a]]b] and cannot end the identifier early.
            partes(p) = cb.QuoteIdentifier(wc_parte)
        Next
        Return String.Join(".", partes)
    End Function

    ''' <summary>
    ''' Turns a comma-separated sort list into quoted column names, each with an optional direction.
    ''' Example: "nome DESC, codigo" becomes [nome] desc,[codigo].
    ''' </summary>
    Private Function ordem_sql(ByVal wc_ordem As String) As String
        Dim itens() As String = If(wc_ordem, "").Split(","c)
        For p As Integer = 0 To itens.Length - 1
            Dim wc_item As String = itens(p).Trim()
            Dim wc_direcao As String = ""
            ' Only a trailing " desc" or " asc" preceded by a space is recognised, and it is
            ' removed by its exact length, 5 or 4 characters. The emitted direction is always
            ' lowercase.
            If wc_item.EndsWith(" desc", StringComparison.OrdinalIgnoreCase) Then
                wc_direcao = " desc"
                wc_item = wc_item.Substring(0, wc_item.Length - 5)
            ElseIf wc_item.EndsWith(" asc", StringComparison.OrdinalIgnoreCase) Then
                wc_direcao = " asc"
                wc_item = wc_item.Substring(0, wc_item.Length - 4)
            End If
            ' The remaining text is quoted as an identifier, so any other wording left in the item
            ' becomes part of a bracketed column name instead of SQL syntax.
            itens(p) = identificador_sql(wc_item) + wc_direcao
        Next
        ' Items are rejoined without spaces. Each item has already been trimmed, so the original
        ' spacing around commas is not kept.
        Return String.Join(",", itens)
    End Function

End Module
