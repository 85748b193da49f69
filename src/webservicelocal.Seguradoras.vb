' Saves and deletes insurers (seguradoras) together with their addresses, phones, internet entries
' and contacts, and saves products and endorsement types. Every function first builds all of its
' parameterized commands, then opens the connection and begins one transaction in a separate Try,
' which returns a fixed connection message if it fails, then runs the writes and commits. An
' exception during the writes rolls the transaction back. The message then comes from
' mensagem_erro_comum, or is a fixed communication message if the rollback itself fails. Results
' go back as a one-row retornoDataTable whose vf is True only after a commit, and the product and
' endorsement functions also return the new identity in codigo.
Imports System.Data.SqlClient
Partial Module webservicelocal

    ''' <summary>
    ''' Inserts a new insurer when wn_codigo is 0, and otherwise updates the insurer with that code.
    ''' It then optionally replaces each of four child lists from the matching table in ds. Each
    ''' Boolean flag selects one list: True rewrites that list from ds, and False leaves the stored
    ''' rows untouched. For example, an update with wl_fone True and an empty seguradoras_fones
    ''' table deletes all of the insurer's phones and inserts none. ds is read only for the lists
    ''' whose flag is True, so with all four flags False it is never touched.
    ''' </summary>
    Public Function frmSeguradoras_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_obs As String, ByVal wc_fone24horas As String, ByVal wl_endereco As Boolean, ByVal wl_fone As Boolean, ByVal wl_internet As Boolean, ByVal wl_contato As Boolean, ByVal ds As DataSet) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim dr As SqlClient.SqlDataReader
        Dim wc_sql As String
        Dim t As SqlClient.SqlTransaction
        Dim cma As SqlClient.SqlCommand
        Dim rs As DataTable
        Dim wcod As Integer
        Dim da As SqlDataAdapter
        Dim cmaSegurado As SqlCommand
        Dim cmaRamos As SqlCommand
        Dim cmaProduto As SqlCommand
        Dim cmaProdutoIt As SqlCommand
        Dim cmaDelEnd As SqlCommand
        Dim cmaEnd As SqlCommand
        Dim cmaDelFone As SqlCommand
        Dim cmaFone As SqlCommand
        Dim cmaDelInternet As SqlCommand
        Dim cmaInternet As SqlCommand
        Dim cmaDelContato As SqlCommand
        Dim cmaContato As SqlCommand
        Dim i As Integer

        ' Each call works on the database whose connection string string_conexao returns for
        ' wc_registro. The same wc_registro is passed again to mensagem_erro_comum when a write
        ' fails.
        cn.ConnectionString = string_conexao(wc_registro)

        ' Filled from the ramos table only on an insert, to seed one product per ramo for the new
        ' insurer.
        rs = New DataTable("ramos")

        ' The single result row is created up front with vf False, so every exit path returns a
        ' row, and only the success branch turns vf True.
        Dim rt As New dsRetornoWeb.retornoDataTable
        rt.Rows.Add()
        rt.Rows(0).Item("mensagem") = ""
        rt.Rows(0).Item("vf") = False

        cmaSegurado = New SqlClient.SqlCommand
        cmaSegurado.Connection = cn
        ' codigosusep is fixed to '00000' on insert, and the update below never sets it. The
        ' trailing select returns the identity produced by this insert in the same batch, and that
        ' identity becomes wcod.
        cmaSegurado.CommandText = "insert into seguradoras (descricao,codigosusep,obs,fone24horas) values (@pdescricao,'00000',@pobs,@pfone24horas); select cast(scope_identity() as int)"
        cmaSegurado.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmaSegurado.Parameters.Add("pobs", SqlDbType.VarChar)
        cmaSegurado.Parameters.Add("pfone24horas", SqlDbType.VarChar)
        cmaSegurado.Parameters.Item("pdescricao").Value = wc_descricao
        cmaSegurado.Parameters.Item("pobs").Value = wc_obs
        cmaSegurado.Parameters.Item("pfone24horas").Value = wc_fone24horas

        ' Updates the insurer in place, so its code and the produtos rows made when it was
        ' inserted stay as they are.
        Dim cmaUpSeg As New SqlClient.SqlCommand
        cmaUpSeg.Connection = cn
        cmaUpSeg.CommandText = "update seguradoras set descricao=@pdescricao,obs=@pobs,fone24horas=@pfone24horas where codigo=@pcodigo"
        cmaUpSeg.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmaUpSeg.Parameters.Add("pobs", SqlDbType.VarChar)
        cmaUpSeg.Parameters.Add("pfone24horas", SqlDbType.VarChar)
        cmaUpSeg.Parameters.Add("pcodigo", SqlDbType.Int)
        cmaUpSeg.Parameters.Item("pdescricao").Value = wc_descricao
        cmaUpSeg.Parameters.Item("pobs").Value = wc_obs
        cmaUpSeg.Parameters.Item("pfone24horas").Value = wc_fone24horas
        cmaUpSeg.Parameters.Item("pcodigo").Value = wn_codigo

        ' No filter is applied, so every ramo present at save time gets a product.
        cmaRamos = New SqlCommand
        cmaRamos.Connection = cn
        cmaRamos.CommandText = "select codigo,descricao from ramos"

        ' Parameter values are left empty here and filled per ramo inside the insert loop, and the
        ' same command object is executed once per row.
        cmaProduto = New SqlCommand
        cmaProduto.Connection = cn
        cmaProduto.CommandText = "insert into produtos (cod_ramo,cod_seguradora,descricao) values (@pcod_ramo,@pcod_seguradora,@pdescricao)"
        cmaProduto.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmaProduto.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cmaProduto.Parameters.Add("pdescricao", SqlDbType.VarChar)

        ' Each Del command removes all rows of one child table for the insurer, and its paired
        ' insert command refills them. The delete runs only on an update, since a freshly inserted
        ' insurer has no rows yet, while the insert runs in both cases.
        cmaDelEnd = New SqlClient.SqlCommand
        cmaDelEnd.Connection = cn
        cmaDelEnd.CommandText = "delete from seguradoras_enderecos where codseguradora=@pcodseguradora"
        cmaDelEnd.Parameters.Add("pcodseguradora", SqlDbType.Int)

        ' Twelve parameters match the twelve listed columns. Their values are copied from each ds
        ' row inside the loop, with padrao passed as a Bit.
        cmaEnd = New SqlClient.SqlCommand
        cmaEnd.Connection = cn
        cmaEnd.CommandText = "insert into seguradoras_enderecos (codseguradora,codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,padrao,endereco) values (@pcodseguradora,@pcodtipoendereco,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@ppadrao,@pendereco)"
        cmaEnd.Parameters.Add("pcodseguradora", SqlDbType.Int)
        cmaEnd.Parameters.Add("pcodtipoendereco", SqlDbType.Int)
        cmaEnd.Parameters.Add("pcep", SqlDbType.VarChar)
        cmaEnd.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cmaEnd.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cmaEnd.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmaEnd.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cmaEnd.Parameters.Add("pbairro", SqlDbType.VarChar)
        cmaEnd.Parameters.Add("pcidade", SqlDbType.VarChar)
        cmaEnd.Parameters.Add("pestado", SqlDbType.VarChar)
        cmaEnd.Parameters.Add("ppadrao", SqlDbType.Bit)
        cmaEnd.Parameters.Add("pendereco", SqlDbType.VarChar)

        cmaDelFone = New SqlClient.SqlCommand
        cmaDelFone.Connection = cn
        cmaDelFone.CommandText = "delete from seguradoras_fones where codseguradora=@pcodseguradora"
        cmaDelFone.Parameters.Add("pcodseguradora", SqlDbType.Int)

        cmaFone = New SqlClient.SqlCommand
        cmaFone.Connection = cn
        cmaFone.CommandText = "insert into seguradoras_fones (codseguradora,codtipofone,fone,obs) values (@pcodseguradora,@pcodtipofone,@pfone,@pobs)"
        cmaFone.Parameters.Add("pcodseguradora", SqlDbType.Int)
        cmaFone.Parameters.Add("pcodtipofone", SqlDbType.Int)
        cmaFone.Parameters.Add("pfone", SqlDbType.VarChar)
        cmaFone.Parameters.Add("pobs", SqlDbType.VarChar)

        cmaDelInternet = New SqlClient.SqlCommand
        cmaDelInternet.Connection = cn
        cmaDelInternet.CommandText = "delete from seguradoras_internet where codseguradora=@pcodseguradora"
        cmaDelInternet.Parameters.Add("pcodseguradora", SqlDbType.Int)

        cmaInternet = New SqlClient.SqlCommand
        cmaInternet.Connection = cn
        cmaInternet.CommandText = "insert into seguradoras_internet (codseguradora,codtipointernet,internet,obs) values (@pcodseguradora,@pcodtipointernet,@pinternet,@pobs)"
        cmaInternet.Parameters.Add("pcodseguradora", SqlDbType.Int)
        cmaInternet.Parameters.Add("pcodtipointernet", SqlDbType.Int)
        cmaInternet.Parameters.Add("pinternet", SqlDbType.VarChar)
        cmaInternet.Parameters.Add("pobs", SqlDbType.VarChar)

        cmaDelContato = New SqlClient.SqlCommand
        cmaDelContato.Connection = cn
        cmaDelContato.CommandText = "delete from seguradoras_contatos where codseguradora=@pcodseguradora"
        cmaDelContato.Parameters.Add("pcodseguradora", SqlDbType.Int)

        ' obs here, and in the phone and internet commands, is read from each ds row, not from
        ' wc_obs, which is written only to seguradoras.
        cmaContato = New SqlClient.SqlCommand
        cmaContato.Connection = cn
        cmaContato.CommandText = "insert into seguradoras_contatos (codseguradora,nome,depto,fones,email,obs) values (@pcodseguradora,@pnome,@pdepto,@pfones,@pemail,@pobs)"
        cmaContato.Parameters.Add("pcodseguradora", SqlDbType.Int)
        cmaContato.Parameters.Add("pnome", SqlDbType.VarChar)
        cmaContato.Parameters.Add("pdepto", SqlDbType.VarChar)
        cmaContato.Parameters.Add("pfones", SqlDbType.VarChar)
        cmaContato.Parameters.Add("pemail", SqlDbType.VarChar)
        cmaContato.Parameters.Add("pobs", SqlDbType.VarChar)

        ' wcod holds the insurer code that all child rows use. It is set only inside the save
        ' block, either from the insert or from wn_codigo.
        wcod = 0
        ' Opening the connection and starting the transaction sit in their own Try, so a failure
        ' here returns the fixed connection message and never reaches the rollback code below,
        ' where t would not yet be set.
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            ' SqlClient refuses to execute a command on a connection with a pending local
            ' transaction unless the command is enlisted in it, so every command gets t, including
            ' the select on ramos.
            cmaSegurado.Transaction = t
            cmaUpSeg.Transaction = t
            cmaRamos.Transaction = t
            cmaProduto.Transaction = t
            cmaDelEnd.Transaction = t
            cmaEnd.Transaction = t
            cmaDelFone.Transaction = t
            cmaFone.Transaction = t
            cmaDelInternet.Transaction = t
            cmaInternet.Transaction = t
            cmaDelContato.Transaction = t
            cmaContato.Transaction = t
        Catch ex As Exception
            ' fechar_cn is called here whether or not abrir_cnSQL managed to open the connection.
            fechar_cn(cn)
            rt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0).Item("vf") = False
            frmSeguradoras_IncluirAlterar = rt
            Exit Function
        End Try
        ' All inserts, updates and deletes from here to the commit share t, so an exception at any
        ' step undoes the insurer row, its products and every child list together.
        Try
            ' deletar e inserir itens
            If wn_codigo = 0 Then
                ' The insert itself returns the new insurer's code, inside the same transaction.
                wcod = cmaSegurado.ExecuteScalar
                ' The adapter reuses the open connection and the enlisted cmaRamos, and Fill
                ' leaves a connection that was already open still open.
                da = New SqlDataAdapter(cmaRamos)
                da.Fill(rs)
                ' One produtos row is written per ramo, each named after its ramo. For example,
                ' with ramos rows (1,'Auto') and (2,'Vida'), a new insurer with code 15 gets
                ' produtos rows (1,15,'Auto') and (2,15,'Vida').
                For i = 0 To rs.Rows.Count - 1
                    With rs.Rows(i)
                        cmaProduto.Parameters.Item("pcod_ramo").Value = .Item("codigo")
                        cmaProduto.Parameters.Item("pcod_seguradora").Value = wcod
                        cmaProduto.Parameters.Item("pdescricao").Value = .Item("descricao")
                        cmaProduto.ExecuteNonQuery()
                    End With
                Next
            Else
                ' From here on, wcod is the key for every child row in both branches.
                cmaUpSeg.ExecuteNonQuery()
                wcod = wn_codigo
            End If
            ' Endereços
            If wl_endereco = True Then
                ' This tests wn_codigo rather than wcod, because wcod is nonzero in both branches
                ' by now, and only an update has old rows to delete.
                If wn_codigo <> 0 Then
                    cmaDelEnd.Parameters.Item("pcodseguradora").Value = wcod
                    cmaDelEnd.ExecuteNonQuery()
                End If
                ' When wl_endereco is True, ds must hold a table named seguradoras_enderecos with
                ' every column read below. DataTableCollection returns Nothing for a missing name,
                ' and the resulting exception rolls the whole save back.
                For i = 0 To ds.Tables("seguradoras_enderecos").Rows.Count - 1
                    With ds.Tables("seguradoras_enderecos").Rows(i)
                        cmaEnd.Parameters.Item("pcodseguradora").Value = wcod
                        cmaEnd.Parameters.Item("pcodtipoendereco").Value = .Item("codtipoendereco")
                        cmaEnd.Parameters.Item("pcep").Value = .Item("cep")
                        cmaEnd.Parameters.Item("ptipologradouro").Value = .Item("tipologradouro")
                        cmaEnd.Parameters.Item("plogradouro").Value = .Item("logradouro")
                        cmaEnd.Parameters.Item("pnumero").Value = .Item("numero")
                        cmaEnd.Parameters.Item("pcomplemento").Value = .Item("complemento")
                        cmaEnd.Parameters.Item("pbairro").Value = .Item("bairro")
                        cmaEnd.Parameters.Item("pcidade").Value = .Item("cidade")
                        cmaEnd.Parameters.Item("pestado").Value = .Item("estado")
                        cmaEnd.Parameters.Item("ppadrao").Value = .Item("padrao")
                        cmaEnd.Parameters.Item("pendereco").Value = .Item("endereco")
                        cmaEnd.ExecuteNonQuery()
                    End With
                Next
            End If
            ' Fones
            If wl_fone = True Then
                ' This follows the same delete-then-refill pattern as the addresses: with wl_fone
                ' True, the stored phones end up exactly equal to the rows of seguradoras_fones in
                ' ds.
                If wn_codigo <> 0 Then
                    cmaDelFone.Parameters.Item("pcodseguradora").Value = wcod
                    cmaDelFone.ExecuteNonQuery()
                End If
                For i = 0 To ds.Tables("seguradoras_fones").Rows.Count - 1
                    With ds.Tables("seguradoras_fones").Rows(i)
                        cmaFone.Parameters.Item("pcodseguradora").Value = wcod
                        cmaFone.Parameters.Item("pcodtipofone").Value = .Item("codtipofone")
                        cmaFone.Parameters.Item("pfone").Value = .Item("fone")
                        cmaFone.Parameters.Item("pobs").Value = .Item("obs")
                        cmaFone.ExecuteNonQuery()
                    End With

                Next
            End If
            ' Internet
            If wl_internet = True Then
                ' The internet list follows the same rule as addresses and phones: old rows are
                ' cleared only on an update, then each ds row is inserted under wcod.
                If wn_codigo <> 0 Then
                    cmaDelInternet.Parameters.Item("pcodseguradora").Value = wcod
                    cmaDelInternet.ExecuteNonQuery()
                End If
                For i = 0 To ds.Tables("seguradoras_internet").Rows.Count - 1
                    With ds.Tables("seguradoras_internet").Rows(i)
                        cmaInternet.Parameters.Item("pcodseguradora").Value = wcod
                        cmaInternet.Parameters.Item("pcodtipointernet").Value = .Item("codtipointernet")
                        cmaInternet.Parameters.Item("pinternet").Value = .Item("internet")
                        cmaInternet.Parameters.Item("pobs").Value = .Item("obs")
                        cmaInternet.ExecuteNonQuery()
                    End With

                Next
            End If
            ' Contatos
            If wl_contato = True Then
                ' Contacts are the last list, so a failure here still rolls back the insurer row
                ' and every list already rewritten above.
                If wn_codigo <> 0 Then
                    cmaDelContato.Parameters.Item("pcodseguradora").Value = wcod
                    cmaDelContato.ExecuteNonQuery()
                End If
                For i = 0 To ds.Tables("seguradoras_contatos").Rows.Count - 1
                    With ds.Tables("seguradoras_contatos").Rows(i)
                        cmaContato.Parameters.Item("pcodseguradora").Value = wcod
                        cmaContato.Parameters.Item("pnome").Value = .Item("nome")
                        cmaContato.Parameters.Item("pdepto").Value = .Item("depto")
                        cmaContato.Parameters.Item("pfones").Value = .Item("fones")
                        cmaContato.Parameters.Item("pemail").Value = .Item("email")
                        cmaContato.Parameters.Item("pobs").Value = .Item("obs")
                        cmaContato.ExecuteNonQuery()
                    End With
                Next
            End If
            ' The commit comes before fechar_cn, so the connection is closed only after the writes
            ' are committed, and vf becomes True only on this path.
            t.Commit()
            fechar_cn(cn)
            rt.Rows(0).Item("mensagem") = ""
            rt.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' If the rollback or the close fails as well, the generic communication message
            ' replaces the database error.
            Try
                t.Rollback()
                fechar_cn(cn)
                ' ex.Message goes to mensagem_erro_comum together with wc_registro and True, and
                ' the text it returns is what the caller sees in mensagem.
                rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                rt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0).Item("vf") = False
            End Try
        End Try
        frmSeguradoras_IncluirAlterar = rt
    End Function

    ''' <summary>
    ''' Deletes an insurer and every row keyed to its code in produtos, seguradoras_enderecos,
    ''' seguradoras_fones, seguradoras_internet and seguradoras_contatos, all in one transaction. A
    ''' code with no matching rows makes each delete affect zero rows, which raises no error, so vf
    ''' still comes back True.
    ''' </summary>
    Public Function frmSeguradoras_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim dr As SqlClient.SqlDataReader
        Dim wc_sql As String
        Dim t As SqlClient.SqlTransaction
        Dim cma As SqlClient.SqlCommand

        cn.ConnectionString = string_conexao(wc_registro)

        Dim rt As New dsRetornoWeb.retornoDataTable
        rt.Rows.Add()
        rt.Rows(0).Item("mensagem") = ""
        rt.Rows(0).Item("vf") = False

        ' Each of the six commands gets wn_codigo as its parameter value when it is built, and
        ' nothing changes between building and running them.
        Dim cmaSegurado As New SqlClient.SqlCommand
        cmaSegurado.Connection = cn
        cmaSegurado.CommandText = "delete from seguradoras where codigo=@pcodigo"
        cmaSegurado.Parameters.Add("pcodigo", SqlDbType.Int)
        cmaSegurado.Parameters.Item("pcodigo").Value = wn_codigo

        Dim cmaProduto As New SqlClient.SqlCommand
        cmaProduto.Connection = cn
        cmaProduto.CommandText = "delete from produtos where cod_seguradora=@pcod_seguradora"
        cmaProduto.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cmaProduto.Parameters.Item("pcod_seguradora").Value = wn_codigo

        Dim cmaEnd As New SqlClient.SqlCommand
        cmaEnd.Connection = cn
        cmaEnd.CommandText = "delete from seguradoras_enderecos where codseguradora=@pcodseguradora"
        cmaEnd.Parameters.Add("pcodseguradora", SqlDbType.Int)
        cmaEnd.Parameters.Item("pcodseguradora").Value = wn_codigo

        Dim cmaFone As New SqlClient.SqlCommand
        cmaFone.Connection = cn
        cmaFone.CommandText = "delete from seguradoras_fones where codseguradora=@pcodseguradora"
        cmaFone.Parameters.Add("pcodseguradora", SqlDbType.Int)
        cmaFone.Parameters.Item("pcodseguradora").Value = wn_codigo

        Dim cmaInternet As New SqlClient.SqlCommand
        cmaInternet.Connection = cn
        cmaInternet.CommandText = "delete from seguradoras_internet where codseguradora=@pcodseguradora"
        cmaInternet.Parameters.Add("pcodseguradora", SqlDbType.Int)
        cmaInternet.Parameters.Item("pcodseguradora").Value = wn_codigo

        Dim cmaContato As New SqlClient.SqlCommand
        cmaContato.Connection = cn
        cmaContato.CommandText = "delete from seguradoras_contatos where codseguradora=@pcodseguradora"
        cmaContato.Parameters.Add("pcodseguradora", SqlDbType.Int)
        cmaContato.Parameters.Item("pcodseguradora").Value = wn_codigo

        ' As in the save function, a failure to open the connection or begin the transaction
        ' returns before any delete runs.
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmaSegurado.Transaction = t
            cmaProduto.Transaction = t
            cmaEnd.Transaction = t
            cmaFone.Transaction = t
            cmaInternet.Transaction = t
            cmaContato.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0).Item("vf") = False
            frmSeguradoras_Excluir = rt
            Exit Function
        End Try
        Try
            ' The rows that refer to the insurer by its code go first and the seguradoras row
            ' last, all inside t. If any delete fails, the rollback restores the ones that already
            ' ran.
            cmaProduto.ExecuteNonQuery()
            cmaEnd.ExecuteNonQuery()
            cmaFone.ExecuteNonQuery()
            cmaInternet.ExecuteNonQuery()
            cmaContato.ExecuteNonQuery()
            cmaSegurado.ExecuteNonQuery()
            t.Commit()
            fechar_cn(cn)
            rt.Rows(0).Item("mensagem") = ""
            rt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                rt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0).Item("vf") = False
            End Try
        End Try
        frmSeguradoras_Excluir = rt
    End Function

    ''' <summary>
    ''' Inserts a product when wn_codigo is 0, and otherwise renames the product with that code.
    ''' wl_produtoitem picks the target table: True writes produtos_item and False writes produtos,
    ''' and both use the same columns here.
    ''' </summary>
    Public Function frmProdutos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codramo As Integer, ByVal wn_codseguradora As Integer, ByVal wc_descricao As String, ByVal wl_produtoitem As Boolean) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim dr As SqlClient.SqlDataReader
        Dim wc_sql As String
        Dim t As SqlClient.SqlTransaction
        Dim cma As SqlClient.SqlCommand

        cn.ConnectionString = string_conexao(wc_registro)

        Dim rt As New dsRetornoWeb.retornoDataTable
        rt.Rows.Add()
        ' This result table has a codigo column too, and it stays 0 unless an insert commits.
        rt.Rows(0).Item("codigo") = 0
        rt.Rows(0).Item("mensagem") = ""
        rt.Rows(0).Item("vf") = False

        Dim c_produto As String = "produtos"
        If wl_produtoitem = True Then
            c_produto = "produtos_item"
        End If
        Dim cmaInsert As New SqlClient.SqlCommand
        cmaInsert.Connection = cn
        ' c_produto is one of two fixed literals, so the concatenation only picks the table, while
        ' the user values travel as parameters.
        cmaInsert.CommandText = "insert into " + c_produto + " (descricao,cod_ramo,cod_seguradora) values (@pdescricao,@pcod_ramo,@pcod_seguradora); select cast(scope_identity() as int)"
        cmaInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmaInsert.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmaInsert.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cmaInsert.Parameters.Item("pdescricao").Value = wc_descricao
        cmaInsert.Parameters.Item("pcod_ramo").Value = wn_codramo
        cmaInsert.Parameters.Item("pcod_seguradora").Value = wn_codseguradora

        Dim cmaUpdate As New SqlClient.SqlCommand
        cmaUpdate.Connection = cn
        ' An update changes only descricao. The ramo and insurer arguments are used only on insert.
        cmaUpdate.CommandText = "update " + c_produto + " set descricao=@pdescricao where codigo=@pcodigo"
        cmaUpdate.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmaUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        cmaUpdate.Parameters.Item("pdescricao").Value = wc_descricao
        cmaUpdate.Parameters.Item("pcodigo").Value = wn_codigo

        Dim wncodigo As Integer = 0
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmaInsert.Transaction = t
            cmaUpdate.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0).Item("codigo") = 0
            rt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0).Item("vf") = False
            frmProdutos_IncluirAlterar = rt
            Exit Function
        End Try
        Try
            ' On an update wncodigo stays 0, so a successful update returns vf True with codigo 0.
            ' Only an insert returns the new identity.
            If wn_codigo = 0 Then
                wncodigo = cmaInsert.ExecuteScalar
            Else
                cmaUpdate.ExecuteNonQuery()
            End If
            t.Commit()
            fechar_cn(cn)
            ' codigo is written only after the commit succeeds, so a rolled-back insert never
            ' reports its identity.
            rt.Rows(0).Item("codigo") = wncodigo
            rt.Rows(0).Item("mensagem") = ""
            rt.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                rt.Rows(0).Item("codigo") = 0
                rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                rt.Rows(0).Item("codigo") = 0
                rt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0).Item("vf") = False
            End Try
        End Try
        frmProdutos_IncluirAlterar = rt
    End Function

    ''' <summary>
    ''' Inserts or renames an endorsement type in a_tipoendosso, with the same result shape as the
    ''' product function: codigo holds the new identity after an insert and 0 otherwise.
    ''' </summary>
    Public Function frmTipoEndosso_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codramo As Integer, ByVal wl_cancela As Boolean, ByVal wc_descricao As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim dr As SqlClient.SqlDataReader
        Dim wc_sql As String
        Dim t As SqlClient.SqlTransaction
        Dim cma As SqlClient.SqlCommand

        cn.ConnectionString = string_conexao(wc_registro)

        Dim rt As New dsRetornoWeb.retornoDataTable
        rt.Rows.Add()
        rt.Rows(0).Item("codigo") = 0
        rt.Rows(0).Item("mensagem") = ""
        rt.Rows(0).Item("vf") = False

        Dim cmaInsert As New SqlClient.SqlCommand
        cmaInsert.Connection = cn
        ' cancela is stored as a Bit from wl_cancela and, like cod_ramo, only on insert. The
        ' update below writes descricao alone, so passing a different wn_codramo or wl_cancela for
        ' an existing type changes nothing.
        cmaInsert.CommandText = "insert into a_tipoendosso (descricao,cod_ramo,cancela) values (@pdescricao,@pcod_ramo,@pcancela); select cast(scope_identity() as int)"
        cmaInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmaInsert.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmaInsert.Parameters.Add("pcancela", SqlDbType.Bit)
        cmaInsert.Parameters.Item("pdescricao").Value = wc_descricao
        cmaInsert.Parameters.Item("pcod_ramo").Value = wn_codramo
        cmaInsert.Parameters.Item("pcancela").Value = wl_cancela

        Dim cmaUpdate As New SqlClient.SqlCommand
        cmaUpdate.Connection = cn
        cmaUpdate.CommandText = "update a_tipoendosso set descricao=@pdescricao where codigo=@pcodigo"
        cmaUpdate.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmaUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        cmaUpdate.Parameters.Item("pdescricao").Value = wc_descricao
        cmaUpdate.Parameters.Item("pcodigo").Value = wn_codigo

        Dim wncodigo As Integer = 0
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmaInsert.Transaction = t
            cmaUpdate.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            rt.Rows(0).Item("codigo") = 0
            rt.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            rt.Rows(0).Item("vf") = False
            frmTipoEndosso_IncluirAlterar = rt
            Exit Function
        End Try
        Try
            ' wn_codigo 0 selects the insert, and any other value, including a negative one, is
            ' treated as the code to update.
            If wn_codigo = 0 Then
                wncodigo = cmaInsert.ExecuteScalar
            Else
                cmaUpdate.ExecuteNonQuery()
            End If
            t.Commit()
            fechar_cn(cn)
            rt.Rows(0).Item("codigo") = wncodigo
            rt.Rows(0).Item("mensagem") = ""
            rt.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' This uses the same two-level handling as the other functions: if the rollback itself
            ' fails, the inner catch reports the communication message instead of the database
            ' error.
            Try
                t.Rollback()
                fechar_cn(cn)
                rt.Rows(0).Item("codigo") = 0
                rt.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                rt.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                rt.Rows(0).Item("codigo") = 0
                rt.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                rt.Rows(0).Item("vf") = False
            End Try
        End Try
        frmTipoEndosso_IncluirAlterar = rt
    End Function


End Module
