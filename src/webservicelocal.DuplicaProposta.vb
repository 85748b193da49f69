' Copies one stored proposal into a new proposal inside a single SQL transaction, choosing its
' dates, type and status from the operation code R, E or C. The source header, its header fields,
' its items, their item fields and the rows of every extra table listed in tbTabelas are first
' loaded into one DataSet. They are then re-inserted under freshly generated keys, and each source
' item key is mapped to its new key while that item's dependent rows are copied. Proposals sharing
' the source's chaveorigem are flagged before the copy, the copy is then linked to a chain, and
' for C the open installments of that whole chain are closed. The caller gets a one-row result
' table whose codigo holds the new key and whose vf flag tells success, and a failure after the
' transaction starts rolls back every change.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Expects each tbTabelas row to carry a nome column naming an extra per-item table with a
    ''' chaveitem column. wn_tiporamo only matters for R, where 1, 2 and 3 pick the table whose ci
    ''' column is blanked. On success it returns codigo equal to the new proposal key and vf True;
    ''' on failure it returns codigo 0, vf False and a message ending with the label of the failing
    ''' step.
    ''' </summary>
    Public Function dsSeguros_DuplicaProposta(wc_registro As String, wc_operacao As String, wn_chaveproposta As Integer, wn_tiporamo As Integer, tbTabelas As DataTable, wn_codusuario As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        ' Default result row. Both error paths and the success path overwrite all three columns
        ' before returning.
        Dim ret As New dsRetornoWeb.retornoDataTable
        ret.Rows.Add()
        ret.Rows(0).Item("codigo") = 0
        ret.Rows(0).Item("mensagem") = ""
        ret.Rows(0).Item("vf") = False

        ' Receives the keys of the proposals sharing the source's chaveorigem, and is only filled
        ' for operation C.
        Dim tbOrigem As New DataTable
        tbOrigem.TableName = "propostasorigem"

        Dim tb As Integer

        Dim ds As New DataSet

        ' The Fill calls and lookups below address these tables by exactly these names, so the
        ' names here and in the ds.Tables lookups must stay in step.
        criar_tabela("Tipoendosso", ds)
        criar_tabela("Capa", ds)
        criar_tabela("Capacampos", ds)
        criar_tabela("Itemcampos", ds)
        criar_tabela("seg_itens", ds)

        Dim da As System.Data.SqlClient.SqlDataAdapter

        ' Each extra table is created in the same DataSet under its nome value, so it can be
        ' filled and scanned by that name later.
        For tb = 0 To tbTabelas.Rows.Count - 1
            criar_tabela(tbTabelas.Rows(tb).Item("nome"), ds)
        Next

        ' Picks the endorsement type of a branch that sorts first by descricao, filtered by the
        ' cancela flag. Its parameters are only filled for operations other than R.
        Dim cmTipoEndosso1 As New SqlClient.SqlCommand
        cmTipoEndosso1.Connection = cn
        cmTipoEndosso1.CommandText = "select top 1 codigo from a_tipoendosso where cod_ramo=@pcod_ramo and cancela=@pcancela order by descricao"
        cmTipoEndosso1.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmTipoEndosso1.Parameters.Add("pcancela", SqlDbType.Bit)

        Dim cmRamoPasta As New SqlClient.SqlCommand
        cmRamoPasta.Connection = cn
        cmRamoPasta.CommandText = "select cod_ramo from seg_pasta where chave=@pchave"
        cmRamoPasta.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmCapa As New SqlClient.SqlCommand
        cmCapa.Connection = cn
        cmCapa.CommandText = "select * from seg_proposta where chave=@pchave"
        cmCapa.Parameters.Add("pchave", SqlDbType.Int)
        cmCapa.Parameters("pchave").Value = wn_chaveproposta

        Dim cmCapaCampos As New SqlClient.SqlCommand
        cmCapaCampos.Connection = cn
        cmCapaCampos.CommandText = "select * from capa_campos where codproposta=@pcodproposta"
        cmCapaCampos.Parameters.Add("pcodproposta", SqlDbType.Int)
        cmCapaCampos.Parameters("pcodproposta").Value = wn_chaveproposta

        Dim cmSegitens As New SqlClient.SqlCommand
        cmSegitens.Connection = cn
        cmSegitens.CommandText = "select * from seg_itens where chaveproposta=@pchaveproposta"
        cmSegitens.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmSegitens.Parameters("pchaveproposta").Value = wn_chaveproposta

        Dim cmItemCampos As New SqlClient.SqlCommand
        cmItemCampos.Connection = cn
        cmItemCampos.CommandText = "select item_campos.* from item_campos inner join seg_itens on item_campos.coditem=seg_itens.chave where chaveproposta=@pchaveproposta"
        cmItemCampos.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmItemCampos.Parameters("pchaveproposta").Value = wn_chaveproposta

        Dim cmCapaAntiga As New SqlClient.SqlCommand
        cmCapaAntiga.Connection = cn
        ' Flags the whole chain of the source as status 2 and not current. It runs before the
        ' insert, and the new row is inserted with chaveorigem 0, so the new row is not flagged.
        cmCapaAntiga.CommandText = "update seg_proposta set cod_status=2,atual=0 where chaveorigem=@pchaveorigem"
        cmCapaAntiga.Parameters.Add("pchaveorigem", SqlDbType.Int)

        Dim cmCapaI As New SqlClient.SqlCommand
        cmCapaI.Connection = cn
        ' The batch ends by selecting scope_identity, so ExecuteScalar on this command returns the
        ' key of the row it just inserted.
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

        Dim cmChaveOrigem As New SqlClient.SqlCommand
        cmChaveOrigem.Connection = cn
        ' Runs after the insert, once the new key is known, to give the new row its real
        ' chaveorigem.
        cmChaveOrigem.CommandText = "update seg_proposta set chaveorigem=@pchaveorigem where chave=@pchave"
        cmChaveOrigem.Parameters.Add("pchaveorigem", SqlDbType.Int)
        cmChaveOrigem.Parameters.Add("pchave", SqlDbType.Int)

        Dim cmCapaCamposI As New SqlClient.SqlCommand
        cmCapaCamposI.Connection = cn
        cmCapaCamposI.CommandText = "insert into capa_campos (codproposta,codcampo,descricao,data) values (@pcodproposta,@pcodcampo,@pdescricao,@pdata)"
        cmCapaCamposI.Parameters.Add("pcodproposta", SqlDbType.Int)
        cmCapaCamposI.Parameters.Add("pcodcampo", SqlDbType.Int)
        cmCapaCamposI.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmCapaCamposI.Parameters.Add("pdata", SqlDbType.SmallDateTime)

        Dim cmSegitensI As New SqlClient.SqlCommand
        cmSegitensI.Connection = cn
        ' Same identity trick as the header insert: ExecuteScalar yields the new item key used to
        ' repoint the item's children.
        cmSegitensI.CommandText = "insert into seg_itens (chaveproposta,nitem,descricaoseguro,ativo) values (@pchaveproposta,@pnitem,@pdescricaoseguro,@pativo); select cast(scope_identity() as int)"
        cmSegitensI.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmSegitensI.Parameters.Add("pnitem", SqlDbType.Int)
        cmSegitensI.Parameters.Add("pdescricaoseguro", SqlDbType.VarChar)
        cmSegitensI.Parameters.Add("pativo", SqlDbType.Bit)

        Dim cmItemCamposI As New SqlClient.SqlCommand
        cmItemCamposI.Connection = cn
        cmItemCamposI.CommandText = "insert into item_campos (coditem,codcampo,descricao,data) values (@pcoditem,@pcodcampo,@pdescricao,@pdata)"
        cmItemCamposI.Parameters.Add("pcoditem", SqlDbType.Int)
        cmItemCamposI.Parameters.Add("pcodcampo", SqlDbType.Int)
        cmItemCamposI.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmItemCamposI.Parameters.Add("pdata", SqlDbType.SmallDateTime)

        ' CommandText is replaced for each extra table in the loading loop. Only pchaveproposta is
        ' bound, set once to the source key.
        Dim cmSelect As New SqlClient.SqlCommand
        cmSelect.Connection = cn
        cmSelect.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmSelect.Parameters("pchaveproposta").Value = wn_chaveproposta

        ' Text and parameters are produced by criar_comando_insert for each extra-table row in the
        ' copy loop.
        Dim cmInsert As New SqlClient.SqlCommand
        cmInsert.Connection = cn

        Dim cmCancelaComissao As New SqlClient.SqlCommand
        cmCancelaComissao.Connection = cn
        ' Touches only rows still at status 1, copying the expected date and amount into the
        ' received ones. dtmovimento is fixed once here from Today.
        cmCancelaComissao.CommandText = "update com_parcelas set cod_status=3,dtrecebe=dtprevista,vlrecebe=vlprevisto,dtmovimento=@pdtmovimento where cod_proposta=@pcod_proposta and cod_status=1"
        cmCancelaComissao.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmCancelaComissao.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cmCancelaComissao.Parameters("pdtmovimento").Value = Rotinas.data12(Today)

        Dim cmCancelaParcela As New SqlClient.SqlCommand
        cmCancelaParcela.Connection = cn
        ' Same status filter as the commission update: only status 1 rows move to 3, with the
        ' payment date taken from the due date.
        cmCancelaParcela.CommandText = "update seg_parcelas set cod_status=3,dtpagamento=dtvencimento where cod_proposta=@pcod_proposta and cod_status=1"
        cmCancelaParcela.Parameters.Add("pcod_proposta", SqlDbType.Int)

        Dim cmCancelaSelect As New SqlClient.SqlCommand
        cmCancelaSelect.Connection = cn
        cmCancelaSelect.CommandText = "select chave from seg_proposta where chaveorigem=@pchaveorigem"
        cmCancelaSelect.Parameters.Add("pchaveorigem", SqlDbType.Int)

        Dim cmCI As New SqlClient.SqlCommand
        Dim wc_ci As String = ""
        ' Any wn_tiporamo outside 1 to 3 leaves wc_ci empty. The command built from it only runs
        ' for those three values, and only in operation R.
        Select Case wn_tiporamo
            Case 1
                wc_ci = "seg_itensauto"
            Case 2
                wc_ci = "seg_itenslocal"
            Case 3
                wc_ci = "seg_itensdescricao"
        End Select
        cmCI.Connection = cn
        ' The subquery limits the update to item rows of the proposal bound to pchave, which is
        ' later set to the new key, so the source's rows are not touched.
        cmCI.CommandText = "update " + wc_ci + " set ci='' where chaveitem in (select seg_itens.chave from seg_itens inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave where seg_proposta.chave=@pchave)"
        cmCI.Parameters.Add("pchave", SqlDbType.Int)

        Dim ts As SqlTransaction
        Dim pr_itens As Boolean = True
        Dim vc_codigoerro As String = ""
        Try
            ' vc_codigoerro names the current step and is appended to any error message, so each
            ' step sets it before running.
            vc_codigoerro = "ABRIR"

            abrir_cnSQL(cn)

            ' Every command must be enlisted here. While a local transaction is pending on the
            ' connection, SqlClient rejects commands whose Transaction property is not set.
            ts = cn.BeginTransaction()

            cmTipoEndosso1.Transaction = ts
            cmRamoPasta.Transaction = ts
            cmCapa.Transaction = ts
            cmCapaCampos.Transaction = ts
            cmSegitens.Transaction = ts
            cmItemCampos.Transaction = ts
            cmSelect.Transaction = ts
            cmCapaAntiga.Transaction = ts
            cmCapaI.Transaction = ts
            cmChaveOrigem.Transaction = ts
            cmCapaCamposI.Transaction = ts
            cmSegitensI.Transaction = ts
            cmItemCamposI.Transaction = ts
            cmInsert.Transaction = ts
            cmCancelaComissao.Transaction = ts
            cmCancelaParcela.Transaction = ts
            cmCancelaSelect.Transaction = ts
            cmCI.Transaction = ts

        Catch ex As Exception

            ' Failing here means nothing was written yet, so closing the connection and returning
            ' early is enough.
            Rotinas.fechar_cn(cn)

            ret.Rows(0).Item("codigo") = 0
            ret.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados. - " + vc_codigoerro
            ret.Rows(0).Item("vf") = False

            Return ret

        End Try

        Try
            vc_codigoerro = "cmCapa"

            ' The connection is already open, so each adapter leaves it open after Fill, and all
            ' reads run inside the transaction.
            da = New SqlDataAdapter(cmCapa)
            da.Fill(ds.Tables("Capa"))

            vc_codigoerro = "cmCapaCampos"

            da = New SqlDataAdapter(cmCapaCampos)
            da.Fill(ds.Tables("Capacampos"))

            vc_codigoerro = "cmSegitens"

            da = New SqlDataAdapter(cmSegitens)
            da.Fill(ds.Tables("seg_itens"))

            vc_codigoerro = "cmItemCampos"

            da = New SqlDataAdapter(cmItemCampos)
            da.Fill(ds.Tables("Itemcampos"))

            ' Each extra table reloads cmSelect with its own generated text and reuses the bound
            ' source key.
            For tb = 0 To tbTabelas.Rows.Count - 1

                vc_codigoerro = "cmSelect"

                cmSelect.CommandText = criar_comando_select(tbTabelas.Rows(tb).Item("nome"))

                da = New SqlDataAdapter(cmSelect)
                da.Fill(ds.Tables(tbTabelas.Rows(tb).Item("nome")))

            Next

            Dim tipoproposta As Integer
            Dim tipoend As Integer
            Dim dtiniciovig As Date
            Dim dtfinalvig As Date
            Dim codigostatus As Integer
            Dim codigoramo As Integer

            ' Example for R: if the source ends on day D, the copy runs from D to one year after
            ' D. E and C start Today and keep the source's end. Any other code matches no case, so
            ' these values keep their defaults.
            Select Case wc_operacao
                Case "R"
                    ' Rows(0) assumes the source key exists. An empty Capa table raises an
                    ' exception that is handled by the rollback path below.
                    Dim dtfim As Date = ds.Tables("Capa").Rows(0).Item("dtfinalvig")
                    dtiniciovig = dtfim
                    dtfinalvig = dtfim.AddYears(1)
                    tipoproposta = 2
                    codigostatus = 1
                Case "E"
                    Dim dtfim As Date = ds.Tables("Capa").Rows(0).Item("dtfinalvig")
                    dtiniciovig = Today
                    dtfinalvig = dtfim
                    tipoproposta = 3
                    codigostatus = 1
                Case "C"
                    Dim dtfim As Date = ds.Tables("Capa").Rows(0).Item("dtfinalvig")
                    dtiniciovig = Today
                    dtfinalvig = dtfim
                    tipoproposta = 4
                    codigostatus = 2
            End Select

            ' R skips both lookups, so tipoend stays 0 and codigoramo is never read.
            If wc_operacao <> "R" Then
                cmRamoPasta.Parameters("pchave").Value = ds.Tables("Capa").Rows(0).Item("chavepasta")
                vc_codigoerro = "cmRamo"
                ' If no folder row matches, ExecuteScalar returns Nothing, and the implicit
                ' conversion turns it into 0.
                codigoramo = cmRamoPasta.ExecuteScalar
                If wc_operacao = "E" Then
                    cmTipoEndosso1.Parameters("pcod_ramo").Value = codigoramo
                    cmTipoEndosso1.Parameters("pcancela").Value = 0
                Else
                    cmTipoEndosso1.Parameters("pcod_ramo").Value = codigoramo
                    cmTipoEndosso1.Parameters("pcancela").Value = 1
                End If
                vc_codigoerro = "cmTipoEndosso"
                tipoend = cmTipoEndosso1.ExecuteScalar
            End If

            vc_codigoerro = "cmCapaAntiga"
            ' Runs in the same transaction as the insert, so a later failure also undoes these
            ' flags.
            cmCapaAntiga.Parameters("pchaveorigem").Value = ds.Tables("Capa").Rows(0).Item("chaveorigem")
            cmCapaAntiga.ExecuteNonQuery()

            Dim wn_codigoproposta As Integer

            With ds.Tables("Capa").Rows(0)
                cmCapaI.Parameters("pchavepasta").Value = .Item("chavepasta")
                ' Inserted as 0 and corrected by cmChaveOrigem once the new key is known.
                cmCapaI.Parameters("pchaveorigem").Value = 0
                cmCapaI.Parameters("pcod_seguradora").Value = .Item("cod_seguradora")
                cmCapaI.Parameters("pcod_produto").Value = .Item("cod_produto")
                cmCapaI.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                cmCapaI.Parameters("pcod_tipoproposta").Value = tipoproposta
                ' R stores NULL as the endorsement type, while E and C store the looked-up
                ' tipoend.
                cmCapaI.Parameters("pcod_tipoendosso").Value = IIf(wc_operacao = "R", DBNull.Value, tipoend)
                cmCapaI.Parameters("pcod_status").Value = codigostatus
                cmCapaI.Parameters("pdescricaoseguro").Value = .Item("descricaoseguro")
                cmCapaI.Parameters("pcmp_endosso").Value = ""
                cmCapaI.Parameters("prenovar").Value = .Item("renovar")
                cmCapaI.Parameters("pdtcadastro").Value = Today
                cmCapaI.Parameters("pdtemissao").Value = Today
                cmCapaI.Parameters("pdtiniciovig").Value = dtiniciovig
                cmCapaI.Parameters("pdtfinalvig").Value = dtfinalvig
                cmCapaI.Parameters("pnproposta").Value = ""
                ' Only E and C carry the source policy number over; R starts with an empty one.
                cmCapaI.Parameters("pnapolice").Value = IIf(wc_operacao <> "R", .Item("napolice"), "")
                cmCapaI.Parameters("pnendosso").Value = ""
                cmCapaI.Parameters("pemitido").Value = False
                cmCapaI.Parameters("pbloqueio").Value = False
                ' The copy becomes the current row, while the earlier cmCapaAntiga update cleared
                ' atual on the rest of the chain.
                cmCapaI.Parameters("patual").Value = True
                cmCapaI.Parameters("pgerarnome").Value = .Item("gerarnome")
                cmCapaI.Parameters("pobs").Value = .Item("obs")
                cmCapaI.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                cmCapaI.Parameters("pnumeropasta").Value = .Item("numeropasta")
                cmCapaI.Parameters("pcod_usuario").Value = wn_codusuario

                vc_codigoerro = "cmCapaI"
                ' From here wn_codigoproposta is the parent key for every copied child row and the
                ' codigo returned on success.
                wn_codigoproposta = cmCapaI.ExecuteScalar
            End With

            ' R makes the copy the root of its own chain: a new key of 900 gives chaveorigem 900.
            ' E and C attach the copy to the source's chain instead.
            Select Case wc_operacao
                Case "R"
                    cmChaveOrigem.Parameters("pchaveorigem").Value = wn_codigoproposta
                    cmChaveOrigem.Parameters("pchave").Value = wn_codigoproposta
                Case "E"
                    cmChaveOrigem.Parameters("pchaveorigem").Value = ds.Tables("Capa").Rows(0).Item("chaveorigem")
                    cmChaveOrigem.Parameters("pchave").Value = wn_codigoproposta
                Case "C"
                    cmChaveOrigem.Parameters("pchaveorigem").Value = ds.Tables("Capa").Rows(0).Item("chaveorigem")
                    cmChaveOrigem.Parameters("pchave").Value = wn_codigoproposta
            End Select
            vc_codigoerro = "cmChaveOrigem"

            cmChaveOrigem.ExecuteNonQuery()

            ' Header fields are copied as they are, only repointed from the source key to the new
            ' one.
            For i = 0 To ds.Tables("Capacampos").Rows.Count - 1

                With ds.Tables("Capacampos").Rows(i)
                    cmCapaCamposI.Parameters("pcodproposta").Value = wn_codigoproposta
                    cmCapaCamposI.Parameters("pcodcampo").Value = .Item("codcampo")
                    cmCapaCamposI.Parameters("pdescricao").Value = .Item("descricao")
                    cmCapaCamposI.Parameters("pdata").Value = .Item("data")

                    vc_codigoerro = "cmCapaCamposI"
                    cmCapaCamposI.ExecuteNonQuery()
                End With

            Next

            ' Each source item is reinserted, and its dependents are copied at once while the
            ' mapping from its old chave to wn_codigoitem is at hand. Example: if source item 50
            ' is reinserted as 812, every extra-table row and item field pointing to 50 is written
            ' pointing to 812.
            For i = 0 To ds.Tables("seg_itens").Rows.Count - 1

                cmSegitensI.Parameters("pchaveproposta").Value = wn_codigoproposta
                cmSegitensI.Parameters("pnitem").Value = ds.Tables("seg_itens").Rows(i).Item("nitem")
                cmSegitensI.Parameters("pdescricaoseguro").Value = ds.Tables("seg_itens").Rows(i).Item("descricaoseguro")
                cmSegitensI.Parameters("pativo").Value = ds.Tables("seg_itens").Rows(i).Item("ativo")
                vc_codigoerro = "cmSegitensI"

                Dim wn_codigoitem As Integer = cmSegitensI.ExecuteScalar

                Dim wn_segdiv As Integer

                For tb = 0 To tbTabelas.Rows.Count - 1

                    ' Reset for each table and each item, so the first matching row of a table
                    ' hands the cleared command to criar_comando_insert with True, and later rows
                    ' pass False.
                    pr_itens = True

                    For wn_segdiv = 0 To ds.Tables(tbTabelas.Rows(tb).Item("nome")).Rows.Count - 1

                        ' Rows of other items are skipped, so each extra table is scanned in full
                        ' once for every copied item.
                        If ds.Tables(tbTabelas.Rows(tb).Item("nome")).Rows(wn_segdiv).Item("chaveitem") = ds.Tables("seg_itens").Rows(i).Item("chave") Then

                            If pr_itens = True Then

                                cmInsert.Parameters.Clear()
                                criar_comando_insert(ds.Tables(tbTabelas.Rows(tb).Item("nome")), cmInsert, cn, True, wn_segdiv)
                                pr_itens = False
                            Else
                                criar_comando_insert(ds.Tables(tbTabelas.Rows(tb).Item("nome")), cmInsert, cn, False, wn_segdiv)
                            End If

                            ' pchaveitem must exist after criar_comando_insert. Setting it here
                            ' moves the copied row from the old item key to the new one.
                            cmInsert.Parameters("pchaveitem").Value = wn_codigoitem
                            vc_codigoerro = "cmInsert"
                            cmInsert.ExecuteNonQuery()
                        End If

                    Next

                Next

                For wn_campoitem As Integer = 0 To ds.Tables("Itemcampos").Rows.Count - 1
                    With ds.Tables("Itemcampos").Rows(wn_campoitem)
                        ' Same old-to-new key mapping as above, applied to the item fields loaded
                        ' through the join on seg_itens.
                        If .Item("coditem") = ds.Tables("seg_itens").Rows(i).Item("chave") Then
                            cmItemCamposI.Parameters("pcoditem").Value = wn_codigoitem
                            cmItemCamposI.Parameters("pcodcampo").Value = .Item("codcampo")
                            cmItemCamposI.Parameters("pdescricao").Value = .Item("descricao")
                            cmItemCamposI.Parameters("pdata").Value = .Item("data")
                            vc_codigoerro = "cmItemCamposI"
                            cmItemCamposI.ExecuteNonQuery()
                        End If
                    End With
                Next

            Next

            ' Runs after cmChaveOrigem, so the chain query also returns the new proposal itself.
            If wc_operacao = "C" Then

                cmCancelaSelect.Parameters("pchaveorigem").Value = ds.Tables("Capa").Rows(0).Item("chaveorigem")
                da = New SqlDataAdapter(cmCancelaSelect)
                da.Fill(tbOrigem)

                ' For each proposal in the chain, both its commissions and its installments still
                ' at status 1 are closed.
                For i = 0 To tbOrigem.Rows.Count - 1

                    With tbOrigem.Rows(i)

                        vc_codigoerro = "cmCancelaComissao"
                        cmCancelaComissao.Parameters("pcod_proposta").Value = .Item("chave")
                        cmCancelaComissao.ExecuteNonQuery()

                        vc_codigoerro = "cmCancelaParcela"
                        cmCancelaParcela.Parameters("pcod_proposta").Value = .Item("chave")
                        cmCancelaParcela.ExecuteNonQuery()

                    End With

                Next

            End If

            ' Only R blanks ci, and only on the copied item rows in the table picked by
            ' wn_tiporamo.
            If wc_operacao = "R" Then
                If wn_tiporamo = 1 Or wn_tiporamo = 2 Or wn_tiporamo = 3 Then
                    cmCI.Parameters("pchave").Value = wn_codigoproposta
                    vc_codigoerro = "cmCI"
                    cmCI.ExecuteNonQuery()
                End If
            End If

            ' The commit happens before the result is filled, so a failing commit still ends in
            ' the error path with codigo 0.
            ts.Commit()

            Rotinas.fechar_cn(cn)

            ret.Rows(0).Item("codigo") = wn_codigoproposta
            ret.Rows(0).Item("mensagem") = ""
            ret.Rows(0).Item("vf") = True

        Catch ex As Exception

            Try
                ' ts is always assigned when this runs, because the first Try returns on any
                ' failure before a transaction exists.
                ts.Rollback()

                Rotinas.fechar_cn(cn)

                ret.Rows(0).Item("codigo") = 0
                ' The message combines mensagem_erro_comum's text for this registro with the label
                ' of the step that failed.
                ret.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True) + " - " + vc_codigoerro
                ret.Rows(0).Item("vf") = False

            Catch exTs As Exception

                ' Reached when the rollback itself throws, such as after a lost connection. A
                ' generic connection message replaces the original error text.
                Rotinas.fechar_cn(cn)

                ret.Rows(0).Item("codigo") = 0
                ret.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente. - " + vc_codigoerro
                ret.Rows(0).Item("vf") = False

            End Try

        End Try

        ' Both the success path and the handled failure paths end here with the same single-row
        ' table.
        Return ret

    End Function

End Module
