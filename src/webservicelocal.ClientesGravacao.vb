Partial Module webservicelocal
    Public Function frmClientes_Salvar(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_cliente As Boolean, ByVal wl_endereco As Boolean, ByVal wl_fone As Boolean, ByVal wl_internet As Boolean, ByVal wl_conta As Boolean, ByVal wl_cartao As Boolean, ByVal ds As DataSet) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds_retorno As New dsRetornoWeb.retornoDataTable
        ds_retorno.Rows.Add()
        ds_retorno.Rows(0).Item("codigo") = 0
        ds_retorno.Rows(0).Item("mensagem") = ""
        ds_retorno.Rows(0).Item("vf") = False
        Dim cmSalvarCliente As New SqlClient.SqlCommand
        cmSalvarCliente.Connection = cn
        If wn_codcli = 0 Then
            cmSalvarCliente.CommandText = "insert into clientes (nome,codpessoa,cpf,cnpj,codtipodoc,rg_numero,rg_data,rg_orgao,nascimento,obs,contato,codsexo,codecivil,codstatus,codtipo,codprodutor,datacadastro,cnh_numero,cnh_categoria,cnh_validade,cnh_primeira,codprofissao,codatividade,codrenda,fantasia,fonesms,email,codigocliente,cod_intermedio,apelidocliente) values (@pnome,@pcodpessoa,@pcpf,@pcnpj,@pcodtipodoc,@prg_numero,@prg_data,@prg_orgao,@pnascimento,@pobs,@pcontato,@pcodsexo,@pcodecivil,@pcodstatus,@pcodtipo,@pcodprodutor,@pdatacadastro,@pcnh_numero,@pcnh_categoria,@pcnh_validade,@pcnh_primeira,@pcodprofissao,@pcodatividade,@pcodrenda,@pfantasia,@pfonesms,@pemail,@pcodigocliente,@pcod_intermedio,@papelidocliente); select cast(scope_identity() as int)"
        Else
            cmSalvarCliente.CommandText = "update clientes set nome=@pnome,codpessoa=@pcodpessoa,cpf=@pcpf,cnpj=@pcnpj,codtipodoc=@pcodtipodoc,rg_numero=@prg_numero,rg_data=@prg_data,rg_orgao=@prg_orgao,nascimento=@pnascimento,obs=@pobs,contato=@pcontato,codsexo=@pcodsexo,codecivil=@pcodecivil,codstatus=@pcodstatus,codtipo=@pcodtipo,codprodutor=@pcodprodutor,datacadastro=@pdatacadastro,cnh_numero=@pcnh_numero,cnh_categoria=@pcnh_categoria,cnh_validade=@pcnh_validade,cnh_primeira=@pcnh_primeira,codprofissao=@pcodprofissao,codatividade=@pcodatividade,codrenda=@pcodrenda,fantasia=@pfantasia,fonesms=@pfonesms,email=@pemail,codigocliente=@pcodigocliente,cod_intermedio=@pcod_intermedio,apelidocliente=@papelidocliente where codcli=@pcodcli"
        End If
        cmSalvarCliente.Parameters.Add("pnome", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("pcpf", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pcodtipodoc", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("prg_numero", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("prg_data", SqlDbType.SmallDateTime)
        cmSalvarCliente.Parameters.Add("prg_orgao", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pnascimento", SqlDbType.SmallDateTime)
        cmSalvarCliente.Parameters.Add("pobs", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pcontato", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pcodsexo", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("pcodecivil", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("pcodstatus", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("pcodtipo", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("pcodprodutor", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("pdatacadastro", SqlDbType.SmallDateTime)
        cmSalvarCliente.Parameters.Add("pcnh_numero", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pcnh_categoria", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pcnh_validade", SqlDbType.SmallDateTime)
        cmSalvarCliente.Parameters.Add("pcnh_primeira", SqlDbType.SmallDateTime)
        cmSalvarCliente.Parameters.Add("pcodprofissao", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("pcodatividade", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("pcodrenda", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("pfantasia", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pfonesms", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pemail", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pcodigocliente", SqlDbType.VarChar)
        cmSalvarCliente.Parameters.Add("pcod_intermedio", SqlDbType.Int)
        cmSalvarCliente.Parameters.Add("papelidocliente", SqlDbType.VarChar)
        If wn_codcli <> 0 Then cmSalvarCliente.Parameters.Add("pcodcli", SqlDbType.Int)
        If wl_cliente = True Then
            With ds.Tables("clientes").Rows(0)
                cmSalvarCliente.Parameters("pnome").Value = .Item("nome")
                cmSalvarCliente.Parameters("pcodpessoa").Value = .Item("codpessoa")
                If .Item("codpessoa") = 1 Then
                    cmSalvarCliente.Parameters("pcpf").Value = .Item("cpf")
                    cmSalvarCliente.Parameters("pcnpj").Value = ""
                Else
                    cmSalvarCliente.Parameters("pcpf").Value = ""
                    cmSalvarCliente.Parameters("pcnpj").Value = .Item("cnpj")
                End If
                cmSalvarCliente.Parameters("pcodtipodoc").Value = .Item("codtipodoc")
                cmSalvarCliente.Parameters("prg_numero").Value = .Item("rg_numero")
                cmSalvarCliente.Parameters("prg_data").Value = data12(.Item("rg_data"))
                cmSalvarCliente.Parameters("prg_orgao").Value = .Item("rg_orgao")
                cmSalvarCliente.Parameters("pnascimento").Value = data12(.Item("nascimento"))
                cmSalvarCliente.Parameters("pobs").Value = .Item("obs")
                cmSalvarCliente.Parameters("pcontato").Value = .Item("contato")
                cmSalvarCliente.Parameters("pcodsexo").Value = IIf(.Item("codpessoa") = 1, .Item("codsexo"), 1)
                cmSalvarCliente.Parameters("pcodecivil").Value = IIf(.Item("codpessoa") = 1, .Item("codecivil"), 1)
                cmSalvarCliente.Parameters("pcodstatus").Value = .Item("codstatus")
                cmSalvarCliente.Parameters("pcodtipo").Value = .Item("codtipo")
                cmSalvarCliente.Parameters("pcodprodutor").Value = .Item("codprodutor")
                If wn_codcli = 0 Then
                    cmSalvarCliente.Parameters("pdatacadastro").Value = data12(Today)
                Else
                    cmSalvarCliente.Parameters("pdatacadastro").Value = data12(.Item("datacadastro"))
                End If
                cmSalvarCliente.Parameters("pcnh_numero").Value = .Item("cnh_numero")
                cmSalvarCliente.Parameters("pcnh_categoria").Value = .Item("cnh_categoria")
                cmSalvarCliente.Parameters("pcnh_validade").Value = data12(.Item("cnh_validade"))
                cmSalvarCliente.Parameters("pcnh_primeira").Value = data12(.Item("cnh_primeira"))
                cmSalvarCliente.Parameters("pcodprofissao").Value = .Item("codprofissao")
                cmSalvarCliente.Parameters("pcodatividade").Value = .Item("codatividade")
                cmSalvarCliente.Parameters("pcodrenda").Value = .Item("codrenda")
                cmSalvarCliente.Parameters("pfantasia").Value = .Item("fantasia")
                cmSalvarCliente.Parameters("pfonesms").Value = .Item("fonesms")
                cmSalvarCliente.Parameters("pemail").Value = .Item("email")
                cmSalvarCliente.Parameters("pcodigocliente").Value = .Item("codigocliente")
                cmSalvarCliente.Parameters("pcod_intermedio").Value = .Item("cod_intermedio")
                cmSalvarCliente.Parameters("papelidocliente").Value = .Item("apelidocliente")
            End With
        End If
        If wn_codcli <> 0 Then cmSalvarCliente.Parameters("pcodcli").Value = wn_codcli
        'para apagar enderecos atuais do cliente
        Dim cmApagarEndereco As New SqlClient.SqlCommand
        cmApagarEndereco.Connection = cn
        cmApagarEndereco.CommandText = "delete from clientes_enderecos where codcli=@pcodcli"
        cmApagarEndereco.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cmInserirEndereco As New SqlClient.SqlCommand
        cmInserirEndereco.Connection = cn
        cmInserirEndereco.CommandText = "insert into clientes_enderecos (codcli,codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,padrao,endereco) values (@pcodcli,@pcodtipoendereco,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@ppadrao,@pendereco)"
        cmInserirEndereco.Parameters.Add("pcodcli", SqlDbType.Int)
        cmInserirEndereco.Parameters.Add("pcodtipoendereco", SqlDbType.Int)
        cmInserirEndereco.Parameters.Add("pcep", SqlDbType.VarChar)
        cmInserirEndereco.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cmInserirEndereco.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cmInserirEndereco.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmInserirEndereco.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cmInserirEndereco.Parameters.Add("pbairro", SqlDbType.VarChar)
        cmInserirEndereco.Parameters.Add("pcidade", SqlDbType.VarChar)
        cmInserirEndereco.Parameters.Add("pestado", SqlDbType.VarChar)
        cmInserirEndereco.Parameters.Add("ppadrao", SqlDbType.Bit)
        cmInserirEndereco.Parameters.Add("pendereco", SqlDbType.VarChar)
        Dim cmApagarFones As New SqlClient.SqlCommand
        cmApagarFones.Connection = cn
        cmApagarFones.CommandText = "delete from clientes_fones where codcli=@pcodcli"
        cmApagarFones.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cmInserirFone As New SqlClient.SqlCommand
        cmInserirFone.Connection = cn
        cmInserirFone.CommandText = "insert into clientes_fones (codcli,codtipofone,fone,obs) values (@pcodcli,@pcodtipofone,@pfone,@pobs)"
        cmInserirFone.Parameters.Add("pcodcli", SqlDbType.Int)
        cmInserirFone.Parameters.Add("pcodtipofone", SqlDbType.Int)
        cmInserirFone.Parameters.Add("pfone", SqlDbType.VarChar)
        cmInserirFone.Parameters.Add("pobs", SqlDbType.VarChar)
        Dim cmApagarInternet As New SqlClient.SqlCommand
        cmApagarInternet.Connection = cn
        cmApagarInternet.CommandText = "delete from clientes_internet where codcli=@pcodcli"
        cmApagarInternet.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cmInserirInternet As New SqlClient.SqlCommand
        cmInserirInternet.Connection = cn
        cmInserirInternet.CommandText = "insert into clientes_internet (codcli,codtipointernet,internet,obs) values (@pcodcli,@pcodtipointernet,@pinternet,@pobs)"
        cmInserirInternet.Parameters.Add("pcodcli", SqlDbType.Int)
        cmInserirInternet.Parameters.Add("pcodtipointernet", SqlDbType.Int)
        cmInserirInternet.Parameters.Add("pinternet", SqlDbType.VarChar)
        cmInserirInternet.Parameters.Add("pobs", SqlDbType.VarChar)
        Dim cmApagarConta As New SqlClient.SqlCommand
        cmApagarConta.Connection = cn
        cmApagarConta.CommandText = "delete from clientes_contas where codcli=@pcodcli"
        cmApagarConta.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cmInserirConta As New SqlClient.SqlCommand
        cmInserirConta.Connection = cn
        cmInserirConta.CommandText = "insert into clientes_contas (codcli,codbanco,agencia,conta,codpessoa,cpfcnpj,obs) values (@pcodcli,@pcodbanco,@pagencia,@pconta,@pcodpessoa,@pcpfcnpj,@pobs)"
        cmInserirConta.Parameters.Add("pcodcli", SqlDbType.Int)
        cmInserirConta.Parameters.Add("pcodbanco", SqlDbType.Int)
        cmInserirConta.Parameters.Add("pagencia", SqlDbType.VarChar)
        cmInserirConta.Parameters.Add("pconta", SqlDbType.VarChar)
        cmInserirConta.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cmInserirConta.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cmInserirConta.Parameters.Add("pobs", SqlDbType.VarChar)
        Dim cmApagarCartao As New SqlClient.SqlCommand
        cmApagarCartao.Connection = cn
        cmApagarCartao.CommandText = "delete from clientes_cartoes where codcli=@pcodcli"
        cmApagarCartao.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cmInserirCartao As New SqlClient.SqlCommand
        cmInserirCartao.Connection = cn
        cmInserirCartao.CommandText = "insert into clientes_cartoes (codcli,codbandeira,ncartao,validade,obs,nomeimpresso) values (@pcodcli,@pcodbandeira,@pncartao,@pvalidade,@pobs,@pnomeimpresso)"
        cmInserirCartao.Parameters.Add("pcodcli", SqlDbType.Int)
        cmInserirCartao.Parameters.Add("pcodbandeira", SqlDbType.Int)
        cmInserirCartao.Parameters.Add("pncartao", SqlDbType.VarChar)
        cmInserirCartao.Parameters.Add("pvalidade", SqlDbType.VarChar)
        cmInserirCartao.Parameters.Add("pobs", SqlDbType.VarChar)
        cmInserirCartao.Parameters.Add("pnomeimpresso", SqlDbType.VarChar)
        Dim wc_acao As String = IIf(wn_codcli = 0, "I", "A")
        Dim cmTransaction As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            cmTransaction = cn.BeginTransaction()
            cmSalvarCliente.Transaction = cmTransaction
            cmApagarEndereco.Transaction = cmTransaction
            cmInserirEndereco.Transaction = cmTransaction
            cmApagarFones.Transaction = cmTransaction
            cmInserirFone.Transaction = cmTransaction
            cmApagarInternet.Transaction = cmTransaction
            cmInserirInternet.Transaction = cmTransaction
            cmApagarConta.Transaction = cmTransaction
            cmInserirConta.Transaction = cmTransaction
            cmApagarCartao.Transaction = cmTransaction
            cmInserirCartao.Transaction = cmTransaction
        Catch ex As Exception
            fechar_cn(cn)
            ds_retorno.Rows(0).Item("codigo") = 0
            ds_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ds_retorno.Rows(0).Item("vf") = False
            Return ds_retorno
        End Try
        Try
            If wn_codcli = 0 Then
                wn_codcli = cmSalvarCliente.ExecuteScalar
            Else
                If wl_cliente = True Then
                    cmSalvarCliente.ExecuteNonQuery()
                End If
            End If
            If wl_endereco = True Then
                If wc_acao = "A" Then
                    cmApagarEndereco.Parameters("pcodcli").Value = wn_codcli
                    cmApagarEndereco.ExecuteNonQuery()
                End If
                For i As Integer = 0 To ds.Tables("clientes_enderecos").Rows.Count - 1
                    With ds.Tables("clientes_enderecos").Rows(i)
                        cmInserirEndereco.Parameters("pcodcli").Value = wn_codcli
                        cmInserirEndereco.Parameters("pcodtipoendereco").Value = .Item("codtipoendereco")
                        cmInserirEndereco.Parameters("pcep").Value = .Item("cep")
                        cmInserirEndereco.Parameters("ptipologradouro").Value = .Item("tipologradouro")
                        cmInserirEndereco.Parameters("plogradouro").Value = .Item("logradouro")
                        cmInserirEndereco.Parameters("pnumero").Value = .Item("numero")
                        cmInserirEndereco.Parameters("pcomplemento").Value = .Item("complemento")
                        cmInserirEndereco.Parameters("pbairro").Value = .Item("bairro")
                        cmInserirEndereco.Parameters("pcidade").Value = .Item("cidade")
                        cmInserirEndereco.Parameters("pestado").Value = .Item("estado")
                        cmInserirEndereco.Parameters("ppadrao").Value = .Item("padrao")
                        cmInserirEndereco.Parameters("pendereco").Value = .Item("endereco")
                        cmInserirEndereco.ExecuteNonQuery()
                    End With
                Next
            End If
            If wl_fone = True Then
                If wc_acao = "A" Then
                    cmApagarFones.Parameters("pcodcli").Value = wn_codcli
                    cmApagarFones.ExecuteNonQuery()
                End If
                For i As Integer = 0 To ds.Tables("clientes_fones").Rows.Count - 1
                    With ds.Tables("clientes_fones").Rows(i)
                        cmInserirFone.Parameters("pcodcli").Value = wn_codcli
                        cmInserirFone.Parameters("pcodtipofone").Value = .Item("codtipofone")
                        cmInserirFone.Parameters("pfone").Value = .Item("fone")
                        cmInserirFone.Parameters("pobs").Value = .Item("obs")
                        cmInserirFone.ExecuteNonQuery()
                    End With
                Next
            End If
            If wl_internet = True Then
                If wc_acao = "A" Then
                    cmApagarInternet.Parameters("pcodcli").Value = wn_codcli
                    cmApagarInternet.ExecuteNonQuery()
                End If
                For i As Integer = 0 To ds.Tables("clientes_internet").Rows.Count - 1
                    With ds.Tables("clientes_internet").Rows(i)
                        cmInserirInternet.Parameters("pcodcli").Value = wn_codcli
                        cmInserirInternet.Parameters("pcodtipointernet").Value = .Item("codtipointernet")
                        cmInserirInternet.Parameters("pinternet").Value = .Item("internet")
                        cmInserirInternet.Parameters("pobs").Value = .Item("obs")
                        cmInserirInternet.ExecuteNonQuery()
                    End With
                Next
            End If
            If wl_conta = True Then
                If wc_acao = "A" Then
                    cmApagarConta.Parameters("pcodcli").Value = wn_codcli
                    cmApagarConta.ExecuteNonQuery()
                End If
                For i As Integer = 0 To ds.Tables("clientes_contas").Rows.Count - 1
                    With ds.Tables("clientes_contas").Rows(i)
                        cmInserirConta.Parameters("pcodcli").Value = wn_codcli
                        cmInserirConta.Parameters("pcodbanco").Value = .Item("codbanco")
                        cmInserirConta.Parameters("pagencia").Value = .Item("agencia")
                        cmInserirConta.Parameters("pconta").Value = .Item("conta")
                        cmInserirConta.Parameters("pcodpessoa").Value = .Item("codpessoa")
                        cmInserirConta.Parameters("pcpfcnpj").Value = .Item("cpfcnpj")
                        cmInserirConta.Parameters("pobs").Value = .Item("obs")
                        cmInserirConta.ExecuteNonQuery()
                    End With
                Next
            End If
            If wl_cartao = True Then
                If wc_acao = "A" Then
                    cmApagarCartao.Parameters("pcodcli").Value = wn_codcli
                    cmApagarCartao.ExecuteNonQuery()
                End If
                For i As Integer = 0 To ds.Tables("clientes_cartoes").Rows.Count - 1
                    With ds.Tables("clientes_cartoes").Rows(i)
                        cmInserirCartao.Parameters("pcodcli").Value = wn_codcli
                        cmInserirCartao.Parameters("pcodbandeira").Value = .Item("codbandeira")
                        cmInserirCartao.Parameters("pncartao").Value = .Item("ncartao")
                        cmInserirCartao.Parameters("pvalidade").Value = .Item("validade")
                        cmInserirCartao.Parameters("pobs").Value = .Item("obs")
                        cmInserirCartao.Parameters("pnomeimpresso").Value = .Item("nomeimpresso")
                        cmInserirCartao.ExecuteNonQuery()
                    End With
                Next
            End If
            cmTransaction.Commit()
            fechar_cn(cn)
            ds_retorno.Rows(0).Item("codigo") = wn_codcli
            ds_retorno.Rows(0).Item("mensagem") = ""
            ds_retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                cmTransaction.Rollback()
                fechar_cn(cn)
                ds_retorno.Rows(0).Item("codigo") = 0
                ds_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                ds_retorno.Rows(0).Item("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                ds_retorno.Rows(0).Item("codigo") = 0
                ds_retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ds_retorno.Rows(0).Item("vf") = False
            End Try
        End Try
        Return ds_retorno
    End Function
    Public Function dsCliente_relacionamentos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataTable("retorno")
        Dim cmSelect As New SqlClient.SqlCommand
        cmSelect.Connection = cn
        cmSelect.CommandText = "select clientes_relacao.*,clientes.nome,clientes.codtipo from clientes_relacao inner join clientes on clientes_relacao.codclirelacao=clientes.codcli where clientes_relacao.codcli=@pcodcli order by clientes.nome"
        cmSelect.Parameters.Add("pcodcli", SqlDbType.Int)
        cmSelect.Parameters("pcodcli").Value = wn_codcli
        Dim da As SqlClient.SqlDataAdapter
        Try
            da = New SqlClient.SqlDataAdapter(cmSelect)
            da.Fill(ds)
        Catch ex As Exception
            ds.Columns.Clear()
        End Try
        Return ds
    End Function
End Module
