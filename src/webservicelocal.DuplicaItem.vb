Partial Module webservicelocal

    Public Function dsSeguros_DuplicaItem(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chaveitem As Integer, ByVal wn_nitem As Integer, ByVal tbTabelas As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = String_Conexao(wc_registro)

        Dim dsRetorno As New dsRetornoWeb.retornoDataTable

        '--- grava retorno
        dsRetorno.Rows.Add()
        dsRetorno.Rows(0).Item("codigo") = 0
        dsRetorno.Rows(0).Item("mensagem") = ""
        dsRetorno.Rows(0).Item("vf") = False

        Dim ds As DataSet = New DataSet
        Criar_Tabela("Itemcampos", ds)
        Criar_Tabela("seg_itens", ds)

        '--- cria tabelas
        Dim nt As Integer
        For nt = 0 To tbTabelas.Rows.Count - 1
            criar_tabela(tbTabelas.Rows(nt).Item("nome"), ds)
        Next

        '----- Comandos do Item
        Dim C_itens = New SqlClient.SqlCommand
        C_itens.Connection = cn
        C_itens.CommandText = "select * from seg_itens where chave=@pchave"
        C_itens.Parameters.Add("pchave", SqlDbType.Int)
        C_itens.Parameters("pchave").Value = wn_chaveitem

        '----- Comandos para os Itens com campos
        Dim C_itens_campos = New SqlClient.SqlCommand
        C_itens_campos.Connection = cn
        C_itens_campos.CommandText = "select item_campos.* from item_campos inner join seg_itens on item_campos.coditem=seg_itens.chave where seg_itens.chave=@pchave"
        C_itens_campos.Parameters.Add("pchave", SqlDbType.Int)
        C_itens_campos.Parameters("pchave").Value = wn_chaveitem

        '----- Comandos insert do Item
        Dim C_insert_item = New SqlClient.SqlCommand
        C_insert_item.Connection = cn
        C_insert_item.CommandText = "insert into seg_itens (chaveproposta,nitem,descricaoseguro,ativo) values (@pchaveproposta,@pnitem,@pdescricaoseguro,1); select cast(scope_identity() as int)"
        C_insert_item.Parameters.Add("pchaveproposta", SqlDbType.Int)
        C_insert_item.Parameters.Add("pnitem", SqlDbType.Int)
        C_insert_item.Parameters.Add("pdescricaoseguro", SqlDbType.VarChar)

        Dim C_insert_item_campos = New SqlClient.SqlCommand
        C_insert_item_campos.Connection = cn
        C_insert_item_campos.CommandText = "insert into item_campos (coditem,codcampo,descricao,data) values (@pcoditem,@pcodcampo,@pdescricao,@pdata)"
        C_insert_item_campos.Parameters.Add("pcoditem", SqlDbType.Int)
        C_insert_item_campos.Parameters.Add("pcodcampo", SqlDbType.Int)
        C_insert_item_campos.Parameters.Add("pdescricao", SqlDbType.VarChar)
        C_insert_item_campos.Parameters.Add("pdata", SqlDbType.SmallDateTime)

        Dim c_tabelas_d As New SqlClient.SqlCommand
        c_tabelas_d.Connection = cn
        c_tabelas_d.Parameters.Add("pchave", SqlDbType.Int)
        c_tabelas_d.Parameters("pchave").Value = wn_chaveitem

        '----- Comandos insert das Tabelas
        Dim c_campos_insert As New SqlClient.SqlCommand
        c_campos_insert.Connection = cn

        Dim c_update As New SqlClient.SqlCommand
        c_update.Connection = cn
        c_update.CommandText = "update " & tbTabelas.Rows(0).Item("nome") & " set nitem=@pnitem where chaveitem=@pchaveitem"
        c_update.Parameters.Add("pnitem", SqlDbType.Int)
        c_update.Parameters.Add("pchaveitem", SqlDbType.Int)
        c_update.Parameters("pnitem").Value = wn_nitem

        '--- cria um contador

        Dim i_tab As Integer
        Dim x As Integer = 0
        Dim xcont As Integer

        Dim primeiro As Boolean = True

        '----- fim declaração de comandos

        Dim myTrans As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cn)
            myTrans = cn.BeginTransaction

            C_itens.Transaction = myTrans
            C_itens_campos.Transaction = myTrans
            c_tabelas_d.Transaction = myTrans
            C_insert_item.Transaction = myTrans
            C_insert_item_campos.Transaction = myTrans
            c_campos_insert.Transaction = myTrans
            c_update.Transaction = myTrans
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dsRetorno.Rows(0).Item("codigo") = 0
            dsRetorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dsRetorno.Rows(0).Item("vf") = False
            Return dsRetorno
        End Try

        Try
            '----- confere se cada tabela listada existe no banco
            Dim c_objeto As New SqlClient.SqlCommand("select object_id(@pnome)", cn, myTrans)
            c_objeto.Parameters.Add("pnome", SqlDbType.NVarChar, 776)
            For nt = 0 To tbTabelas.Rows.Count - 1
                c_objeto.Parameters("pnome").Value = Convert.ToString(tbTabelas.Rows(nt).Item("nome"))
                If IsDBNull(c_objeto.ExecuteScalar) Then
                    Throw New ArgumentException("Tabela não encontrada: " & Convert.ToString(tbTabelas.Rows(nt).Item("nome")))
                End If
            Next

            Dim da = New SqlClient.SqlDataAdapter(C_itens)
            da.Fill(ds.Tables("seg_itens"))

            da = New SqlClient.SqlDataAdapter(C_itens_campos)
            da.Fill(ds.Tables("Itemcampos"))

            '----- carrega os dados
            For nt = 0 To tbTabelas.Rows.Count - 1
                c_tabelas_d.CommandText = criar_comando_select_um_item(tbTabelas.Rows(nt).Item("nome"))
                da = New SqlClient.SqlDataAdapter(c_tabelas_d)
                da.Fill(ds.Tables(tbTabelas.Rows(nt).Item("nome")))

            Next

            '------ percorre o item para pegar seus campos
            For nt = 0 To ds.Tables("seg_itens").Rows.Count - 1
                '--- INSERT seg_itens ---
                C_insert_item.Parameters("pchaveproposta").Value = wn_chaveproposta
                C_insert_item.Parameters("pnitem").Value = wn_nitem
                C_insert_item.Parameters("pdescricaoseguro").Value = ds.Tables("seg_itens").Rows(nt).Item("descricaoseguro")
                x = CType(C_insert_item.ExecuteScalar, Integer)
                '--- INSERT seg_itens ---

                For xcont = 0 To tbTabelas.Rows.Count - 1
                    primeiro = True
                    For i_tab = 0 To ds.Tables(tbTabelas.Rows(xcont).Item("nome")).Rows.Count - 1
                        With ds.Tables(tbTabelas.Rows(xcont).Item("nome")).Rows(i_tab)
                            If .Item("chaveitem") = ds.Tables("seg_itens").Rows(nt).Item("chave") Then
                                If primeiro Then
                                    c_campos_insert.Parameters.Clear()

                                    '---- criando o comando
                                    criar_comando_insert(ds.Tables(tbTabelas.Rows(xcont).Item("nome")),
                                                         c_campos_insert,
                                                         cn,
                                                         True,
                                                         i_tab)
                                    primeiro = False
                                Else

                                    '---- criando o comando
                                    criar_comando_insert(ds.Tables(tbTabelas.Rows(xcont).Item("nome")),
                                                         c_campos_insert,
                                                         cn,
                                                         False,
                                                         i_tab)
                                End If

                                c_campos_insert.Parameters("pchaveitem").Value = x
                                c_campos_insert.ExecuteNonQuery()

                            End If
                        End With
                    Next
                Next

                c_update.Parameters("pchaveitem").Value = x
                c_update.ExecuteNonQuery()

                For i_tab = 0 To ds.Tables("Itemcampos").Rows.Count - 1
                    With ds.Tables("Itemcampos").Rows(i_tab)
                        If .Item("coditem") = ds.Tables("seg_itens").Rows(nt).Item("chave") Then

                            C_insert_item_campos.Parameters("pcoditem").Value = x
                            C_insert_item_campos.Parameters("pcodcampo").Value = .Item("codcampo")
                            C_insert_item_campos.Parameters("pdescricao").Value = .Item("descricao")
                            C_insert_item_campos.Parameters("pdata").Value = .Item("data")
                            C_insert_item_campos.ExecuteNonQuery()
                        End If
                    End With
                Next

            Next

            myTrans.Commit()
            Rotinas.fechar_cn(cn)

            dsRetorno.Rows(0).Item("codigo") = x
            dsRetorno.Rows(0).Item("mensagem") = ""
            dsRetorno.Rows(0).Item("vf") = True

        Catch Ex As Exception
            Try
                myTrans.Rollback()
                Rotinas.fechar_cn(cn)
                dsRetorno.Rows(0).Item("codigo") = 0
                dsRetorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, Ex.Message, True)
                dsRetorno.Rows(0).Item("vf") = False
            Catch ExRoll As Exception
                Rotinas.fechar_cn(cn)
                dsRetorno.Rows(0).Item("codigo") = 0
                dsRetorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dsRetorno.Rows(0).Item("vf") = False
            End Try

        End Try

        Return dsRetorno
    End Function

End Module
