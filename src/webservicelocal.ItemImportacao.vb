' Saves and deletes insurance proposal data in SQL Server. Each operation runs in one transaction
' on its own connection and reports back through a single-row result table with codigo, mensagem
' and vf. Item import either inserts a seg_itens row and its seg_itensauto vehicle row, or updates
' both for an existing key, and then rewrites the item's coverage rows from the supplied table.
' Proposal deletion removes each item of the proposal, including rows in caller-named tables keyed
' by chaveitem, then the proposal and its fields. It may promote another proposal to current, and
' it deletes the folder when the proposal was the only one counted in it. Every command is
' prepared before the connection opens and is bound to the transaction right after it begins; a
' failure to open returns a fixed message, and any later failure rolls all writes back.
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Module webservicelocal

    ''' <summary>
    ''' Saves one vehicle item of proposal wn_chaveproposta from the first row of tbItem, and its
    ''' coverages from tbCoberturas. A wn_chaveitem of 0 means create; any other value names the
    ''' item to update. On success codigo is the item key and vf is True; on failure codigo is 0 and
    ''' vf is False with a message. Only tbItem.Rows(0) is read, and that happens while commands are
    ''' built, before the Try blocks, so an empty tbItem throws to the caller.
    ''' </summary>
    Public Function frmCapaProposta_ItemImportacao(wc_registro As String, wn_chaveproposta As Integer, wn_chaveitem As Integer, tbItem As DataTable, tbCoberturas As DataTable) As DataTable

        Dim cn As New SqlConnection
        ' The connection string is chosen per wc_registro by string_conexao; the connection stays
        ' closed until the first Try block.
        cn.ConnectionString = string_conexao(wc_registro)

        ' The result row starts as a failure (codigo 0, empty message, vf False), and each exit
        ' path below overwrites it.
        Dim tbretorno As DataTable = New dsRetornoWeb.retornoDataTable

        tbretorno.Rows.Add()
        tbretorno.Rows(0)("codigo") = 0
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        'primeiro gravo o item
        Dim cmd_insert_itens As New SqlClient.SqlCommand
        ' For a new item this runs first; the trailing scope_identity select returns the generated
        ' seg_itens key as an int, which becomes the chaveitem for every later command.
        With cmd_insert_itens
            .Connection = cn
            .CommandText = "insert into seg_itens (chaveproposta,nitem,descricaoseguro,ativo) values (@pchaveproposta,@pnitem,@pdescricaoseguro,@pativo); select cast(scope_identity() as int)"
            .Parameters.Add("pchaveproposta", SqlDbType.Int)
            .Parameters.Add("pnitem", SqlDbType.Int)
            .Parameters.Add("pdescricaoseguro", SqlDbType.VarChar)
            .Parameters.Add("pativo", SqlDbType.Bit)
            .Parameters("pchaveproposta").Value = wn_chaveproposta
            .Parameters("pnitem").Value = tbItem.Rows(0).Item("nitem")
            .Parameters("pdescricaoseguro").Value = tbItem.Rows(0).Item("descricaogeral")
            .Parameters("pativo").Value = 1
        End With

        ' Used only on update, this rewrites the item description from descricaogeral; pchave is
        ' bound here to the caller's nonzero key.
        Dim cmd_updateitem As New SqlClient.SqlCommand
        With cmd_updateitem
            .Connection = cn
            .CommandText = "update seg_itens set descricaoseguro=@pdescricaoseguro where chave=@pchave"
            .Parameters.Add("pdescricaoseguro", SqlDbType.VarChar)
            .Parameters.Add("pchave", SqlDbType.Int)

            .Parameters("pdescricaoseguro").Value = tbItem.Rows(0).Item("descricaogeral")
            .Parameters("pchave").Value = wn_chaveitem
        End With

        ' pchaveitem is left unset here because the key exists only after cmd_insert_itens runs;
        ' pchave_perfil takes tbItem's value but may be replaced by the profile lookup below.
        Dim cmd_insert_itensauto As New SqlClient.SqlCommand
        With cmd_insert_itensauto
            .Connection = cn
            .CommandText = "insert into seg_itensauto (chaveitem,descricao,anofab,anomod,zero,portas,nitem,placa,chassi,renavam,combustivel,cor,passageiros,bonus,tipofranquia,vlfranquia,kitgas,rastreador,uso,licenciamento,valorfipe,codigofipe,blindado,ci,observacoes,chave_perfil,codigofipestring) values (@pchaveitem,@pdescricao,@panofab,@panomod,@pzero,@pportas,@pnitem,@pplaca,@pchassi,@prenavam,@pcombustivel,@pcor,@ppassageiros,@pbonus,@ptipofranquia,@pvlfranquia,@pkitgas,@prastreador,@puso,@plicenciamento,@pvalorfipe,@pcodigofipe,@pblindado,@pci,@pobservacoes,@pchave_perfil,@pcodigofipestring)"
            .Parameters.Add("pchaveitem", SqlDbType.Int)
            .Parameters.Add("pdescricao", SqlDbType.VarChar)
            .Parameters.Add("panofab", SqlDbType.Int)
            .Parameters.Add("panomod", SqlDbType.Int)
            .Parameters.Add("pzero", SqlDbType.Bit)
            .Parameters.Add("pportas", SqlDbType.Int)
            .Parameters.Add("pnitem", SqlDbType.Int)
            .Parameters.Add("pplaca", SqlDbType.VarChar)
            .Parameters.Add("pchassi", SqlDbType.VarChar)
            .Parameters.Add("prenavam", SqlDbType.VarChar)
            .Parameters.Add("pcombustivel", SqlDbType.Int)
            .Parameters.Add("pcor", SqlDbType.Int)
            .Parameters.Add("ppassageiros", SqlDbType.Int)
            .Parameters.Add("pbonus", SqlDbType.Int)
            .Parameters.Add("ptipofranquia", SqlDbType.Int)
            .Parameters.Add("pvlfranquia", SqlDbType.Decimal)
            .Parameters.Add("pkitgas", SqlDbType.Int)
            .Parameters.Add("prastreador", SqlDbType.Int)
            .Parameters.Add("puso", SqlDbType.Int)
            .Parameters.Add("plicenciamento", SqlDbType.Int)
            .Parameters.Add("pvalorfipe", SqlDbType.Decimal)
            .Parameters.Add("pcodigofipe", SqlDbType.Int)
            .Parameters.Add("pblindado", SqlDbType.Bit)
            .Parameters.Add("pci", SqlDbType.VarChar)
            .Parameters.Add("pobservacoes", SqlDbType.VarChar)
            .Parameters.Add("pchave_perfil", SqlDbType.Int)
            .Parameters.Add("pcodigofipestring", SqlDbType.VarChar)
            ' Each column named here must exist in tbItem; a missing column throws at this point,
            ' outside the Try blocks, so the exception reaches the caller instead of the result
            ' table.
            With tbItem.Rows(0)
                cmd_insert_itensauto.Parameters("pdescricao").Value = .Item("descricao")
                cmd_insert_itensauto.Parameters("panofab").Value = .Item("anofab")
                cmd_insert_itensauto.Parameters("panomod").Value = .Item("anomod")
                cmd_insert_itensauto.Parameters("pzero").Value = .Item("zero")
                cmd_insert_itensauto.Parameters("pportas").Value = .Item("portas")
                cmd_insert_itensauto.Parameters("pnitem").Value = .Item("nitem")
                cmd_insert_itensauto.Parameters("pplaca").Value = .Item("placa")
                cmd_insert_itensauto.Parameters("pchassi").Value = .Item("chassi")
                cmd_insert_itensauto.Parameters("prenavam").Value = .Item("renavam")
                cmd_insert_itensauto.Parameters("pcombustivel").Value = .Item("combustivel")
                cmd_insert_itensauto.Parameters("pcor").Value = .Item("cor")
                cmd_insert_itensauto.Parameters("ppassageiros").Value = .Item("passageiros")
                cmd_insert_itensauto.Parameters("pbonus").Value = .Item("bonus")
                cmd_insert_itensauto.Parameters("ptipofranquia").Value = .Item("tipofranquia")
                cmd_insert_itensauto.Parameters("pvlfranquia").Value = .Item("vlfranquia")
                cmd_insert_itensauto.Parameters("pkitgas").Value = .Item("kitgas")
                cmd_insert_itensauto.Parameters("prastreador").Value = .Item("rastreador")
                cmd_insert_itensauto.Parameters("puso").Value = .Item("uso")
                cmd_insert_itensauto.Parameters("plicenciamento").Value = .Item("licenciamento")
                cmd_insert_itensauto.Parameters("pvalorfipe").Value = .Item("valorfipe")
                cmd_insert_itensauto.Parameters("pcodigofipe").Value = .Item("codigofipe")
                cmd_insert_itensauto.Parameters("pblindado").Value = .Item("blindado")
                cmd_insert_itensauto.Parameters("pci").Value = .Item("ci")
                cmd_insert_itensauto.Parameters("pobservacoes").Value = .Item("observacoes")
                cmd_insert_itensauto.Parameters("pchave_perfil").Value = .Item("chave_perfil")
                cmd_insert_itensauto.Parameters("pcodigofipestring").Value = .Item("codigofipestring")
            End With
        End With

        ' The SQL text is chosen once, from whether the incoming renavam is empty. Example: with
        ' renavam "" and chassi "ABC", only seg_itensauto rows of the item whose stored chassi
        ' differs from "ABC" get the empty renavam; with renavam "123", every row of the item gets
        ' "123".
        Dim cmd_update_renavamitem As New SqlClient.SqlCommand
        With cmd_update_renavamitem
            .Connection = cn
            If tbItem.Rows(0).Item("renavam") = "" Then
                .CommandText = "update seg_itensauto set renavam=@prenavam where chassi<>@pchassi and chaveitem=@pchaveitem"
                .Parameters.Add("prenavam", SqlDbType.VarChar)
                .Parameters.Add("pchassi", SqlDbType.VarChar)
                .Parameters.Add("pchaveitem", SqlDbType.Int)
                With tbItem.Rows(0)
                    cmd_update_renavamitem.Parameters("prenavam").Value = .Item("renavam")
                    cmd_update_renavamitem.Parameters("pchassi").Value = .Item("chassi")
                    cmd_update_renavamitem.Parameters("pchaveitem").Value = wn_chaveitem
                End With
            Else
                .CommandText = "update seg_itensauto set renavam=@prenavam where chaveitem=@pchaveitem"
                .Parameters.Add("prenavam", SqlDbType.VarChar)
                .Parameters.Add("pchaveitem", SqlDbType.Int)
                With tbItem.Rows(0)
                    cmd_update_renavamitem.Parameters("prenavam").Value = .Item("renavam")
                    cmd_update_renavamitem.Parameters("pchaveitem").Value = wn_chaveitem
                End With
            End If

        End With

        ' Updates the vehicle data of an existing item. renavam, cor, licenciamento, valorfipe,
        ' ci, observacoes, chave_perfil and nitem are not in the SET list, so on update they keep
        ' their stored values; renavam is handled separately by cmd_update_renavamitem.
        Dim cmd_update_auto As New SqlClient.SqlCommand
        With cmd_update_auto
            .Connection = cn
            .CommandText = "update seg_itensauto set descricao=@pdescricao,anofab=@panofab,anomod=@panomod,zero=@pzero,portas=@pportas,placa=@pplaca,chassi=@pchassi,combustivel=@pcombustivel,passageiros=@ppassageiros,bonus=@pbonus,tipofranquia=@ptipofranquia,vlfranquia=@pvlfranquia,kitgas=@pkitgas,rastreador=@prastreador,uso=@puso,codigofipe=@pcodigofipe,blindado=@pblindado,codigofipestring=@pcodigofipestring where chaveitem=@pchaveitem"
            .Parameters.Add("pdescricao", SqlDbType.VarChar)
            .Parameters.Add("panofab", SqlDbType.Int)
            .Parameters.Add("panomod", SqlDbType.Int)
            .Parameters.Add("pzero", SqlDbType.Bit)
            .Parameters.Add("pportas", SqlDbType.Int)
            .Parameters.Add("pplaca", SqlDbType.VarChar)
            .Parameters.Add("pchassi", SqlDbType.VarChar)
            .Parameters.Add("pcombustivel", SqlDbType.Int)
            .Parameters.Add("ppassageiros", SqlDbType.Int)
            .Parameters.Add("pbonus", SqlDbType.Int)
            .Parameters.Add("ptipofranquia", SqlDbType.Int)
            .Parameters.Add("pvlfranquia", SqlDbType.Decimal)
            .Parameters.Add("pkitgas", SqlDbType.Int)
            .Parameters.Add("prastreador", SqlDbType.Int)
            .Parameters.Add("puso", SqlDbType.Int)
            .Parameters.Add("pcodigofipe", SqlDbType.Int)
            .Parameters.Add("pblindado", SqlDbType.Bit)
            .Parameters.Add("pcodigofipestring", SqlDbType.VarChar)
            .Parameters.Add("pchaveitem", SqlDbType.Int)
            With tbItem.Rows(0)
                cmd_update_auto.Parameters("pdescricao").Value = .Item("descricao")
                cmd_update_auto.Parameters("panofab").Value = .Item("anofab")
                cmd_update_auto.Parameters("panomod").Value = .Item("anomod")
                cmd_update_auto.Parameters("pzero").Value = .Item("zero")
                cmd_update_auto.Parameters("pportas").Value = .Item("portas")
                cmd_update_auto.Parameters("pplaca").Value = .Item("placa")
                cmd_update_auto.Parameters("pchassi").Value = .Item("chassi")
                cmd_update_auto.Parameters("pcombustivel").Value = .Item("combustivel")
                cmd_update_auto.Parameters("ppassageiros").Value = .Item("passageiros")
                cmd_update_auto.Parameters("pbonus").Value = .Item("bonus")
                cmd_update_auto.Parameters("ptipofranquia").Value = .Item("tipofranquia")
                cmd_update_auto.Parameters("pvlfranquia").Value = .Item("vlfranquia")
                cmd_update_auto.Parameters("pkitgas").Value = .Item("kitgas")
                cmd_update_auto.Parameters("prastreador").Value = .Item("rastreador")
                cmd_update_auto.Parameters("puso").Value = .Item("uso")
                cmd_update_auto.Parameters("pcodigofipe").Value = .Item("codigofipe")
                cmd_update_auto.Parameters("pblindado").Value = .Item("blindado")
                cmd_update_auto.Parameters("pcodigofipestring").Value = .Item("codigofipestring")
                cmd_update_auto.Parameters("pchaveitem").Value = wn_chaveitem
            End With
        End With

        ' Deleting every coverage before reinsertion makes the stored set equal to the incoming
        ' tbCoberturas, with no rows left over from earlier saves.
        Dim cmd_delete_item_coberturas As New SqlClient.SqlCommand
        With cmd_delete_item_coberturas
            .Connection = cn
            .CommandText = "delete from seg_itenscobertura where chaveitem=@pchaveitem"
            .Parameters.Add("pchaveitem", SqlDbType.Int)
            .Parameters("pchaveitem").Value = wn_chaveitem
        End With

        Dim cmd_insert_item_coberturas As New SqlClient.SqlCommand
        With cmd_insert_item_coberturas
            .Connection = cn
            ' Premium, deductible and observation are always stored as 0, 0 and empty text; only
            ' the coverage key and the insured value come from the caller.
            .CommandText = "insert into seg_itenscobertura (chaveitem,chavecobertura,valoris,premio,franquia,obs) values (@pchaveitem,@pchavecobertura,@pvaloris,0,0,'')"
            .Parameters.Add("pchaveitem", SqlDbType.Int)
            .Parameters.Add("pchavecobertura", SqlDbType.Int)
            .Parameters.Add("pvaloris", SqlDbType.Decimal)
        End With


        Dim cmd_select_pefil As New SqlClient.SqlCommand
        With cmd_select_pefil
            .Connection = cn
            ' Returns the lowest key in perfil_qcabec; the check after it runs decides whether
            ' that key is used.
            .CommandText = "select top 1 chave from perfil_qcabec order by chave"

        End With


        Dim tbponteiro As Integer = 1
        ' Declared outside the Try so the catch blocks further down can roll it back.
        Dim tr1 As SqlClient.SqlTransaction
        Try
            'abro a conexao
            Rotinas.abrir_cnSQL(cn)
            ' A command on a connection with a pending local transaction must carry that
            ' transaction to execute, so every command is bound here, before any of them runs.
            tr1 = cn.BeginTransaction
            cmd_insert_itens.Transaction = tr1
            cmd_updateitem.Transaction = tr1
            cmd_insert_itensauto.Transaction = tr1
            cmd_update_renavamitem.Transaction = tr1
            cmd_update_auto.Transaction = tr1
            cmd_delete_item_coberturas.Transaction = tr1
            cmd_insert_item_coberturas.Transaction = tr1
            cmd_select_pefil.Transaction = tr1
        Catch ex As Exception
            ' Opening the connection or beginning the transaction failed; nothing was written, so
            ' the method returns at once with a fixed connection message.
            Rotinas.fechar_cn(cn)

            tbretorno.Rows(0)("codigo") = 0
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        Try
            tbponteiro = cmd_select_pefil.ExecuteScalar

            ' Example: if the lowest perfil key is 7, a new vehicle row gets chave_perfil 7; if it
            ' is 1, tbItem's chave_perfil is kept. This affects only inserts, since
            ' cmd_update_auto does not set chave_perfil.
            If tbponteiro <> 1 Then
                cmd_insert_itensauto.Parameters("pchave_perfil").Value = tbponteiro
            End If

            ' A zero item key means a new item: insert the item, which returns its key, then create
            ' the vehicle row. Any other key updates the existing rows and drops all their
            ' coverages so the loop below can rebuild them from tbCoberturas.
            If wn_chaveitem = 0 Then
                ' The returned key is stored in the parameter variable itself, so the coverage
                ' loop and the returned codigo both use the new key.
                wn_chaveitem = cmd_insert_itens.ExecuteScalar() 'gravo o item e resgata a chaveitem
                cmd_insert_itensauto.Parameters("pchaveitem").Value = wn_chaveitem
                cmd_insert_itensauto.ExecuteNonQuery() 'crio o registro na seg_itensauto 

            Else
                cmd_updateitem.ExecuteNonQuery() 'Atualiza a descrição do item
                ' This runs before cmd_update_auto, so the chassi filter compares against the
                ' chassi still stored, before that update rewrites it.
                cmd_update_renavamitem.ExecuteNonQuery() 'atualizo o renavam
                cmd_update_auto.ExecuteNonQuery() 'atualizo os dados do auto
                'apago todas as coberturas do item
                cmd_delete_item_coberturas.ExecuteNonQuery()
            End If

            'percorro todas as coberturas passadas no datatable e as incluo
            For i As Integer = 0 To tbCoberturas.Rows.Count - 1
                ' Each coverage row must supply chavecobertura and valoris; one command is reused
                ' with new values per row. An empty tbCoberturas leaves the item with no
                ' coverages.
                With tbCoberturas.Rows(i)
                    cmd_insert_item_coberturas.Parameters("pchaveitem").Value = wn_chaveitem
                    cmd_insert_item_coberturas.Parameters("pchavecobertura").Value = .Item("chavecobertura")
                    cmd_insert_item_coberturas.Parameters("pvaloris").Value = .Item("valoris")
                    cmd_insert_item_coberturas.ExecuteNonQuery()

                End With
            Next i

            ' The commit comes only after every statement has succeeded, so item, vehicle and
            ' coverage rows are saved together or not at all.
            tr1.Commit()
            Rotinas.fechar_cn(cn)

            ' codigo carries the item key, new or existing, so a caller that passed 0 gets back
            ' the generated key.
            tbretorno.Rows(0)("codigo") = wn_chaveitem
            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True


        Catch ex As Exception

            Try
                ' If Rollback itself throws, for example on a broken connection, the inner catch
                ' returns a generic communication message instead of the original error.
                tr1.Rollback()
                Rotinas.fechar_cn(cn)

                tbretorno.Rows(0)("codigo") = 0
                ' mensagem_erro_comum builds the reported text from the database exception's
                ' message.
                tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbretorno.Rows(0)("vf") = False

            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tbretorno.Rows(0)("codigo") = 0
                tbretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbretorno.Rows(0)("vf") = False


            End Try

        End Try

        ' Assigning to the function name sets the value the function returns.
        frmCapaProposta_ItemImportacao = tbretorno

    End Function

    ''' <summary>
    ''' Deletes proposal wn_propostaexcluir with its items, its field values and its item rows in
    ''' each table listed in tbTabelas (column nome), all in one transaction. wn_chavepasta is the
    ''' proposal's folder. wl_atual marks the proposal as the current one, so another must be
    ''' promoted. wn_origem is a proposal to fall back on when the folder has no other. Only
    ''' mensagem and vf are set in the result; codigo is left untouched.
    ''' </summary>
    Public Function modeluRotinasDados_excluir_proposta(wc_registro As String,
                                                        wn_propostaexcluir As Integer,
                                                        wn_chavepasta As Integer,
                                                        wl_atual As Boolean,
                                                        wn_origem As Integer,
                                                        tbTabelas As DataTable) As DataTable

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbretorno As DataTable = New dsRetornoWeb.retornoDataTable

        ' The row starts as a failure; vf becomes True only after the commit.
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        'verifico quantas propostas tem na pasta
        Dim wn_qtdpropostas As Integer = 0

        Dim cmd_select_qtdproposta_pasta As New SqlClient.SqlCommand
        With cmd_select_qtdproposta_pasta
            .Connection = cn
            ' This runs before the proposal is deleted, so the count includes the proposal being
            ' removed.
            .CommandText = "select count(chave) as qtd from seg_proposta where chavepasta=@pchavepasta"
            .Parameters.Add("pchavepasta", SqlDbType.Int)
            .Parameters("pchavepasta").Value = wn_chavepasta
        End With

        Dim cmd_del_pasta As New SqlClient.SqlCommand
        With cmd_del_pasta
            .Connection = cn
            ' Executed only when the counted total was 1, that is, when the folder is left empty.
            .CommandText = "delete from seg_pasta where chave=@pchave"
            .Parameters.Add("pchave", SqlDbType.Int)
            .Parameters("pchave").Value = wn_chavepasta
        End With

        Dim cmd_select_itens_proposta As New SqlClient.SqlCommand
        With cmd_select_itens_proposta
            .Connection = cn
            ' The item keys are loaded into a DataTable before any delete, so the loop below works
            ' on a fixed list rather than on an open reader.
            .CommandText = "select chave from seg_itens where chaveproposta=@pchaveproposta"
            .Parameters.Add("pchaveproposta", SqlDbType.Int)
            .Parameters("pchaveproposta").Value = wn_propostaexcluir
        End With

        Dim cmd_del_proposta_item_principal As New SqlClient.SqlCommand
        With cmd_del_proposta_item_principal
            .Connection = cn
            .CommandText = "delete from seg_proposta where chave=@pchave"
            .Parameters.Add("pchave", SqlDbType.Int)
            .Parameters("pchave").Value = wn_propostaexcluir
        End With

        'select da proposta que foi importada a pasta
        Dim cmd_select_proposta_origem_importacao As New SqlClient.SqlCommand
        ' Only confirms that proposal wn_origem still exists; its key is read back as the fallback
        ' to promote.
        With cmd_select_proposta_origem_importacao
            .Connection = cn
            .CommandText = "select chave from seg_proposta where chave=@pchave"
            .Parameters.Add("pchave", SqlDbType.Int)
            .Parameters("pchave").Value = wn_origem
        End With

        Dim cmd_select_proposta_origem_pasta As New SqlClient.SqlCommand
        With cmd_select_proposta_origem_pasta
            .Connection = cn
            ' The deleted proposal is excluded. The query prefers proposals already marked atual,
            ' then the latest dtfinalvig, then the latest dtiniciovig, then the highest key.
            ' Example: of two remaining proposals with equal atual and dtfinalvig, the one with
            ' the later dtiniciovig wins.
            .CommandText = "select top 1 chave from seg_proposta where chave<>@pchave and chavepasta=@pchavepasta order by atual desc,dtfinalvig desc,dtiniciovig desc,chave desc"
            .Parameters.Add("pchave", SqlDbType.Int)
            .Parameters.Add("pchavepasta", SqlDbType.Int)
            .Parameters("pchave").Value = wn_propostaexcluir
            .Parameters("pchavepasta").Value = wn_chavepasta
        End With

        Dim cmd_update_pasta As New SqlClient.SqlCommand
        With cmd_update_pasta
            .Connection = cn
            ' Promotes the chosen proposal by setting atual to 1 and cod_status to the bound
            ' value; pstatus is typed Bit and is always given 1 below.
            .CommandText = "update seg_proposta set cod_status=@pstatus,atual=1 where chave=@pchave"
            .Parameters.Add("pstatus", SqlDbType.Bit)
            .Parameters.Add("pchave", SqlDbType.Int)
        End With

        Dim cmd_del_capa_campos As New SqlClient.SqlCommand
        With cmd_del_capa_campos
            .Connection = cn
            .CommandText = "delete from capa_campos where codproposta=@pcodproposta"
            .Parameters.Add("pcodproposta", SqlDbType.Int)
            .Parameters("pcodproposta").Value = wn_propostaexcluir
        End With

        'delete dos itens (principal)
        Dim cmd_del_item_principal As New SqlClient.SqlCommand
        With cmd_del_item_principal
            .Connection = cn
            .CommandText = "delete from seg_itens where chave=@pchave"
            .Parameters.Add("pchave", SqlDbType.Int)
        End With

        'delete dos itens (tabelas)
        Dim cmd_del_item_tabelas As New SqlClient.SqlCommand
        ' CommandText is built per table inside the loop, so only the parameter is defined here.
        With cmd_del_item_tabelas
            .Connection = cn
            .Parameters.Add("pchaveitem", SqlDbType.Int)
        End With

        Dim cmd_del_capa_campos_itens As New SqlClient.SqlCommand
        With cmd_del_capa_campos_itens
            .Connection = cn
            .CommandText = "delete from item_campos where coditem=@pcoditem"
            .Parameters.Add("pcoditem", SqlDbType.Int)
        End With

        Dim tr1 As SqlClient.SqlTransaction
        Try
            'abro a conexao
            Rotinas.abrir_cnSQL(cn)
            'inicializo uma transacao
            tr1 = cn.BeginTransaction

            cmd_del_capa_campos.Transaction = tr1
            cmd_select_qtdproposta_pasta.Transaction = tr1
            cmd_del_pasta.Transaction = tr1
            cmd_select_itens_proposta.Transaction = tr1
            cmd_del_proposta_item_principal.Transaction = tr1
            cmd_select_proposta_origem_importacao.Transaction = tr1
            cmd_select_proposta_origem_pasta.Transaction = tr1
            cmd_update_pasta.Transaction = tr1
            cmd_del_item_principal.Transaction = tr1
            cmd_del_item_tabelas.Transaction = tr1
            cmd_del_capa_campos_itens.Transaction = tr1
        Catch ex As Exception
            ' The transaction never began, so nothing was written and a fixed connection message
            ' is returned.
            Rotinas.fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try


        Try

            Dim tbitens As DataTable = New DataTable("itens")
            Dim da1 As New SqlClient.SqlDataAdapter(cmd_select_itens_proposta)
            da1.Fill(tbitens)


            'apaga os itens que porventura existirem
            For w As Integer = 0 To tbitens.Rows.Count - 1
                ' For each item, rows in every caller-listed table are deleted first, then its
                ' item_campos rows, then the seg_itens row itself, so dependent rows go before
                ' their item.
                With tbitens.Rows(w)

                    For wt As Integer = 0 To tbTabelas.Rows.Count - 1

                        ' A table name cannot be passed as a parameter, so the name from tbTabelas
                        ' is wrapped in square brackets with each ] doubled, which is SQL Server's
                        ' rule for quoting an identifier. Example: the name a]b becomes [a]]b].
                        cmd_del_item_tabelas.CommandText = "delete from [" & CStr(tbTabelas.Rows(wt).Item("nome")).Replace("]", "]]") & "] where chaveitem=@pchaveitem"
                        cmd_del_item_tabelas.Parameters("pchaveitem").Value = .Item("chave")
                        cmd_del_item_tabelas.ExecuteNonQuery()
                    Next wt

                    cmd_del_capa_campos_itens.Parameters("pcoditem").Value = .Item("chave")
                    cmd_del_capa_campos_itens.ExecuteNonQuery()

                    'deleto o item
                    cmd_del_item_principal.Parameters("pchave").Value = .Item("chave")
                    cmd_del_item_principal.ExecuteNonQuery()

                End With
            Next w

            Dim rd_origem_importacao As SqlClient.SqlDataReader
            Dim rd_origem_pasta As SqlClient.SqlDataReader
            Dim wn_resource_pr1 As Integer = 0
            Dim wn_resource_pr2 As Integer = 0

            ' The count must be read before the proposal is deleted on the following lines; a
            ' folder holding only this proposal returns 1 here even though it will be empty after
            ' the commit.
            wn_qtdpropostas = cmd_select_qtdproposta_pasta.ExecuteScalar()
            cmd_del_capa_campos.ExecuteNonQuery()
            ' The proposal row is deleted after its items and its capa_campos rows.
            cmd_del_proposta_item_principal.ExecuteNonQuery()

            ' Promotion runs only when the deleted proposal was current; that row is already
            ' deleted and is also excluded by chave<>, so the folder query cannot return it.
            If wl_atual Then

                'vou atualizar a proxima proposta a tomar posse de "atual"
                'primeiro localizo a proxima proposta da pasta, caso nao haja uso a proposta de origem
                    ' SqlConnection allows one open reader at a time unless multiple active result
                    ' sets are enabled. Each reader is closed before the next command runs on this
                    ' connection.
                    rd_origem_pasta = cmd_select_proposta_origem_pasta.ExecuteReader()
                    If rd_origem_pasta.Read Then
                        wn_resource_pr2 = rd_origem_pasta.GetInt32(0)
                    End If
                    rd_origem_pasta.Close()

                    'nao existe outra proposta na pasta, localizo a proposta de origem
                    If wn_resource_pr2 = 0 AndAlso wn_origem <> 0 Then
                        ' This fallback runs only when the folder has no other proposal and an
                        ' origin key was given; wn_resource_pr1 stays 0 if that proposal no longer
                        ' exists.
                        rd_origem_importacao = cmd_select_proposta_origem_importacao.ExecuteReader()
                        If rd_origem_importacao.Read Then
                            wn_resource_pr1 = rd_origem_importacao.GetInt32(0)
                        End If
                        rd_origem_importacao.Close()
                    End If


                ' A folder candidate takes priority over the origin proposal; if neither is found,
                ' no proposal is promoted.
                If wn_resource_pr2 <> 0 Then
                    'achou a proxima da pasta, entao aciono como cod_status=1

                    cmd_update_pasta.Parameters("pstatus").Value = 1
                    cmd_update_pasta.Parameters("pchave").Value = wn_resource_pr2
                    cmd_update_pasta.ExecuteNonQuery()

                Else
                    If wn_resource_pr1 <> 0 Then
                        'nao ha outra na pasta, mandamos a que veio de origem
                        cmd_update_pasta.Parameters("pstatus").Value = 1
                        cmd_update_pasta.Parameters("pchave").Value = wn_resource_pr1
                        cmd_update_pasta.ExecuteNonQuery()
                    End If
                End If

            End If


            ' Example: a folder counted with 3 proposals is kept; one counted with 1 is now empty,
            ' so it is deleted inside the same transaction.
            If wn_qtdpropostas = 1 Then
                'caso seja apenas 1 deve ter ficado 0, pq o usuario vai ter que excluir tambem a pasta como um todo
                cmd_del_pasta.ExecuteNonQuery()
            End If

            tr1.Commit()
            Rotinas.fechar_cn(cn)

            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' Rollback errors are swallowed so that the message reported comes from the
                ' original exception.
                tr1.Rollback()
            Catch
            End Try
            Rotinas.fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            tbretorno.Rows(0)("vf") = False
        End Try


        ' Assigning to the function name sets the value the function returns.
        modeluRotinasDados_excluir_proposta = tbretorno
    End Function
End Module
