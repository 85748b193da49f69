' Runs the program's SQL Server reads and writes for insurance proposals tied to risk-location
' items and for the staff register, plus a batch insert into imp_painel. Every function opens its
' own SqlConnection from string_conexao(wc_registro). Reads fill a DataTable or DataSet through a
' SqlDataAdapter and swallow errors by clearing part of the result. Writes open the connection
' through Rotinas.abrir_cnSQL, run inside one SqlTransaction, and report through a one-row
' retornoDataTable whose vf column is True only after commit. Filter flags and the parameters they
' need are checked twice per query, so the SQL text and the parameter list must be kept in step.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Lists risk-location items with their proposal, folder, client and branch fields, filtered by
    ''' any mix of date ranges, status and the current-proposal flag. Each date bound has its own
    ''' flag, so a range can be open on either side.
    ''' </summary>
    Public Function dsPropostasLocalRisco(wc_registro As String, wn_vigencia1 As Integer, wn_vigencia2 As Integer, wd_iniciovig As DateTime, wd_finalvig As DateTime, wn_emissao1 As Integer, wn_emissao2 As Integer, wd_inicioemissao As DateTime, wd_finalemissao As DateTime, wn_inicio1 As Integer, wn_inicio2 As Integer, wd_inicio1 As DateTime, wd_inicio2 As DateTime, wn_cadastro1 As Integer, wn_cadastro2 As Integer, wd_cadastro1 As DateTime, wd_cadastro2 As DateTime, wn_status As Integer, wn_ultimaproposta As Integer) As System.Data.DataTable

        Dim dt As System.Data.DataTable

        ' Lower bounds go through primeira_hora and upper bounds through ultima_hora before they
        ' are used as parameters, so both ends of each range are passed in adjusted form.
        wd_iniciovig = Rotinas.primeira_hora(wd_iniciovig)
        wd_finalvig = Rotinas.ultima_hora(wd_finalvig)
        wd_inicioemissao = Rotinas.primeira_hora(wd_inicioemissao)
        wd_finalemissao = Rotinas.ultima_hora(wd_finalemissao)
        wd_inicio1 = Rotinas.primeira_hora(wd_inicio1)
        wd_inicio2 = Rotinas.ultima_hora(wd_inicio2)
        wd_cadastro1 = Rotinas.primeira_hora(wd_cadastro1)
        wd_cadastro2 = Rotinas.ultima_hora(wd_cadastro2)

        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)

        dt = New System.Data.DataTable("retorno")

        Dim da As SqlDataAdapter

        ''''''''''''''''''''''' CRIA SELECT '''''''''''''''''''
        Dim c_where As String
        ' Date conditions are added only when their flag is exactly 1, and each is joined to
        ' earlier ones with "and". For example, wn_vigencia2 = 1 and wn_status = 3 with every
        ' other flag 0 gives "seg_proposta.dtfinalvig<=@pdtfinalvig and
        ' seg_proposta.cod_status=@pcod_status".
        c_where = ""
        If wn_vigencia1 = 1 Then
            If c_where = "" Then
                c_where = "seg_proposta.dtfinalvig>=@pdtiniciovig"
            Else
                c_where += " and seg_proposta.dtfinalvig>=@pdtiniciovig"
            End If
        End If
        If wn_vigencia2 = 1 Then
            If c_where = "" Then
                c_where = "seg_proposta.dtfinalvig<=@pdtfinalvig"
            Else
                c_where += " and seg_proposta.dtfinalvig<=@pdtfinalvig"
            End If
        End If
        If wn_emissao1 = 1 Then
            If c_where = "" Then
                c_where = "seg_proposta.dtemissao>=@pdtinicioemissao"
            Else
                c_where += " and seg_proposta.dtemissao>=@pdtinicioemissao"
            End If
        End If
        If wn_emissao2 = 1 Then
            If c_where = "" Then
                c_where = "seg_proposta.dtemissao<=@pdtfinalemissao"
            Else
                c_where += " and seg_proposta.dtemissao<=@pdtfinalemissao"
            End If
        End If
        If wn_inicio1 = 1 Then
            If c_where = "" Then
                c_where = "seg_proposta.dtiniciovig>=@pinicio1"
            Else
                c_where += " and seg_proposta.dtiniciovig>=@pinicio1"
            End If
        End If
        If wn_inicio2 = 1 Then
            If c_where = "" Then
                c_where = "seg_proposta.dtiniciovig<=@pinicio2"
            Else
                c_where += " and seg_proposta.dtiniciovig<=@pinicio2"
            End If
        End If
        If wn_cadastro1 = 1 Then
            If c_where = "" Then
                c_where = "seg_proposta.dtcadastro>=@pcadastro1"
            Else
                c_where += " and seg_proposta.dtcadastro>=@pcadastro1"
            End If
        End If
        If wn_cadastro2 = 1 Then
            If c_where = "" Then
                c_where = "seg_proposta.dtcadastro<=@pcadastro2"
            Else
                c_where += " and seg_proposta.dtcadastro<=@pcadastro2"
            End If
        End If
        ' Any nonzero status filters on that exact code, so 0 means all statuses.
        If wn_status <> 0 Then
            If c_where = "" Then
                c_where = "seg_proposta.cod_status=@pcod_status"
            Else
                c_where += " and seg_proposta.cod_status=@pcod_status"
            End If
        End If
        ' Any nonzero value filters on the atual column. The matching parameter further down is
        ' set to True, so this can select only current proposals and never only non-current ones.
        If wn_ultimaproposta <> 0 Then
            If c_where = "" Then
                c_where = "seg_proposta.atual=@patual"
            Else
                c_where += " and seg_proposta.atual=@patual"
            End If
        End If

        ' With no active filter the query has no where clause and returns every joined row.
        If c_where <> "" Then c_where = "where " + c_where + " "

        Dim cm As New SqlCommand
        cm.Connection = cn
        ' The inner joins drop any location item that lacks its item, proposal, folder, client or
        ' branch row. cpfcnpj comes back as an empty string in every row, and rows are sorted by
        ' client name.
        cm.CommandText = "select cast('' as varchar) as cpfcnpj,seg_itenslocal.cep,seg_itenslocal.tipologradouro,seg_itenslocal.logradouro,seg_itenslocal.numero,seg_itenslocal.complemento,seg_itenslocal.bairro,seg_itenslocal.cidade,seg_itenslocal.estado,seg_itenslocal.nitem,seg_itenslocal.observacoes,seg_proposta.chave as chaveproposta,seg_proposta.chaveorigem,seg_proposta.cod_seguradora,seg_proposta.cod_produto,seg_proposta.cod_produtor,seg_proposta.cod_tipoproposta,seg_proposta.cod_tipoendosso,seg_proposta.cod_status,seg_proposta.descricaoseguro,seg_proposta.cmp_endosso,seg_proposta.renovar,seg_proposta.dtcadastro,seg_proposta.dtemissao,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.nproposta,seg_proposta.napolice,seg_proposta.nendosso,seg_proposta.emitido,seg_proposta.bloqueio,seg_proposta.cod_grupo,seg_proposta.dtprospeccao,seg_proposta.hrprospeccao,seg_proposta.numeropasta,seg_proposta.motivoinativo,seg_proposta.cod_usuario,seg_proposta.obs,seg_pasta.cod_ramo,clientes.codcli,clientes.nome,clientes.codpessoa,clientes.cpf,clientes.cnpj,clientes.email,clientes.codigocliente,clientes.cod_intermedio,ramos.codigo_tipo as codtipo_ramo from seg_itenslocal inner join seg_itens on seg_itenslocal.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli inner join ramos on seg_pasta.cod_ramo=ramos.codigo " + c_where + " order by clientes.nome"

        ' Each block here must use the same condition as its where fragment above. A condition
        ' without its parameter makes the command fail, and that failure reaches the Catch below.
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
        If wn_status <> 0 Then
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters("pcod_status").Value = wn_status
        End If
        If wn_ultimaproposta <> 0 Then
            cm.Parameters.Add("patual", SqlDbType.Bit)
            ' The value is fixed at True rather than wn_ultimaproposta, which is why any nonzero
            ' flag behaves the same.
            cm.Parameters("patual").Value = True
        End If
        ' The connection is never opened here; SqlDataAdapter.Fill opens a closed connection for
        ' the call and closes it again.
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(dt)
            dt.AcceptChanges()
        Catch ex As Exception
            ' On any error the table keeps its name but loses its columns, so a caller can tell a
            ' failed query from a query with no matches by the missing columns.
            dt.Columns.Clear()
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Lists staff records by name fragment and status, sorted by name.
    ''' </summary>
    Public Function frmFuncLista(wc_registro As String, wn_status As Integer, wc_nome As String) As System.Data.DataTable

        Dim da As SqlDataAdapter
        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New System.Data.DataTable("retorno")

        Dim cm As New SqlCommand
        Dim cWhere As String
        cWhere = ""
        ' Blanks around the name are trimmed first, so a name of only spaces applies no name
        ' filter.
        wc_nome = Trim(wc_nome)
        ' The name is matched anywhere in func_cadastro.nome. The wildcards are joined in SQL
        ' around the parameter, so the text itself stays a parameter value.
        If wc_nome <> "" Then cWhere = "func_cadastro.nome LIKE '%' + @pNome + '%'"
        If wn_status <> 0 Then
            ' Status 0 means no status filter. The column needs no table prefix because only
            ' func_cadastro is queried.
            If cWhere = "" Then cWhere = "cod_status=@pcod_status" Else cWhere += " and cod_status=@pcod_status"
        End If
        If cWhere <> "" Then
            cWhere = " where " + cWhere
        End If
        cm.Connection = cn
        cm.CommandText = "select codigo,nome,cod_funcao,cod_tipo,cod_status,admissao,demissao,carteiratrabalho from func_cadastro " + cWhere + " order by nome"

        If wc_nome <> "" Then
            cm.Parameters.Add("pNome", SqlDbType.VarChar)
            cm.Parameters("pNome").Value = wc_nome
        End If
        If wn_status <> 0 Then
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters("pcod_status").Value = wn_status
        End If

        Try
            da = New SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            ' Only rows are cleared here and any columns Fill created stay, so an error looks like
            ' an empty list.
            dt.Rows.Clear()
        End Try

        Return dt

    End Function
    ''' <summary>
    ''' Loads one staff record by code into the func_cadastro table of a new DataSet.
    ''' </summary>
    Public Function frmFichaFuncionario_carregarficha(wc_registro As String, wn_codigo As Integer) As DataSet

        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)

        Dim ds As New DataSet()
        ' Fill below looks up the table by the name func_cadastro, so that table must be in the
        ' DataSet when this call returns.
        Rotinas.criar_tabela("func_cadastro", ds)

        Dim da As SqlDataAdapter
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select * from func_cadastro where codigo=@pcodigo"

        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigo
        Try
            da = New SqlDataAdapter(cm)
            ' select * fills the prepared table by matching column names. An unknown code leaves
            ' it with no rows.
            da.Fill(ds.Tables("func_cadastro"))
        Catch ex As Exception
            ' On error every table is removed, so the caller gets a DataSet with no tables rather
            ' than an empty func_cadastro.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function
    ''' <summary>
    ''' Saves the staff record in the first row of tbFuncionario. A code of 0 inserts a new record;
    ''' any other code updates that record. The result row carries the saved code, a message and the
    ''' success flag vf.
    ''' </summary>
    Public Function frmFichaFuncionario_Salvar(wc_registro As String, wn_codigo As Integer, tbFuncionario As DataTable) As System.Data.DataTable

        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)

        ' The result starts as failure (code 0, empty message, vf False), and each exit path below
        ' overwrites all three values.
        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("codigo") = 0
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        ' The insert and update set the same columns with the same parameter names, so one
        ' parameter list serves both. Only the update needs @pcodigo.
        If wn_codigo = 0 Then
            cmd.CommandText = "insert into func_cadastro (nome,cod_funcao,cod_status,cod_tipo,cod_sexo,cod_ecivil,cod_escolaridade,salario,nascimento,admissao,demissao,motivodemissao,cpf,rg_numero,rg_data,carteiratrabalho,pis,nomepai,nomemae,naturalidade,obs,cep,tipologradouro,logradouro,numero,complemento,cidade,estado,email,fones,bairro) values (@pnome,@pcod_funcao,@pcod_status,@pcod_tipo,@pcod_sexo,@pcod_ecivil,@pcod_escolaridade,@psalario,@pnascimento,@padmissao,@pdemissao,@pmotivodemissao,@pcpf,@prg_numero,@prg_data,@pcarteiratrabalho,@ppis,@pnomepai,@pnomemae,@pnaturalidade,@pobs,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pcidade,@pestado,@pemail,@pfones,@pbairro)"
        Else
            cmd.CommandText = "update func_cadastro set nome=@pnome,cod_funcao=@pcod_funcao,cod_status=@pcod_status,cod_tipo=@pcod_tipo,cod_sexo=@pcod_sexo,cod_ecivil=@pcod_ecivil,cod_escolaridade=@pcod_escolaridade,salario=@psalario,nascimento=@pnascimento,admissao=@padmissao,demissao=@pdemissao,motivodemissao=@pmotivodemissao,cpf=@pcpf,rg_numero=@prg_numero,rg_data=@prg_data,carteiratrabalho=@pcarteiratrabalho,pis=@ppis,nomepai=@pnomepai,nomemae=@pnomemae,naturalidade=@pnaturalidade,obs=@pobs,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,cidade=@pcidade,estado=@pestado,email=@pemail,fones=@pfones,bairro=@pbairro where codigo=@pcodigo"
        End If

        ' SqlClient binds these by name, not by position, so the order here does not need to
        ' follow the column order in the SQL. pbairro is added before pcidade, but bairro is last
        ' in the statement.
        cmd.Parameters.Add("pnome", SqlDbType.VarChar)
        cmd.Parameters.Add("pcod_funcao", SqlDbType.Int)
        cmd.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmd.Parameters.Add("pcod_sexo", SqlDbType.Int)
        cmd.Parameters.Add("pcod_ecivil", SqlDbType.Int)
        cmd.Parameters.Add("pcod_escolaridade", SqlDbType.Int)
        cmd.Parameters.Add("psalario", SqlDbType.Decimal)
        cmd.Parameters.Add("pnascimento", SqlDbType.Date)
        cmd.Parameters.Add("padmissao", SqlDbType.Date)
        cmd.Parameters.Add("pdemissao", SqlDbType.Date)
        cmd.Parameters.Add("pmotivodemissao", SqlDbType.VarChar)
        cmd.Parameters.Add("pcpf", SqlDbType.VarChar)
        cmd.Parameters.Add("prg_numero", SqlDbType.VarChar)
        cmd.Parameters.Add("prg_data", SqlDbType.Date)
        cmd.Parameters.Add("pcarteiratrabalho", SqlDbType.VarChar)
        cmd.Parameters.Add("ppis", SqlDbType.VarChar)
        cmd.Parameters.Add("pnomepai", SqlDbType.VarChar)
        cmd.Parameters.Add("pnomemae", SqlDbType.VarChar)
        cmd.Parameters.Add("pnaturalidade", SqlDbType.VarChar)
        cmd.Parameters.Add("pobs", SqlDbType.VarChar)
        cmd.Parameters.Add("pcep", SqlDbType.VarChar)
        cmd.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cmd.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cmd.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmd.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cmd.Parameters.Add("pbairro", SqlDbType.VarChar)
        cmd.Parameters.Add("pcidade", SqlDbType.VarChar)
        cmd.Parameters.Add("pestado", SqlDbType.VarChar)
        cmd.Parameters.Add("pemail", SqlDbType.VarChar)
        cmd.Parameters.Add("pfones", SqlDbType.VarChar)
        If wn_codigo <> 0 Then cmd.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Runs on the same connection and transaction as the insert, so it reads the identity
        ' produced in this session. Its result is used only when wn_codigo is 0.
        Dim cmd2 As New SqlCommand
        cmd2.Connection = cn
        cmd2.CommandText = "select cast(@@identity as int)"

        Dim tr As SqlTransaction
        Dim wn_ultimo As Integer

        ' Opening the connection and starting the transaction are handled apart from the write. A
        ' failure here returns a fixed connection message before anything has been sent.
        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
            cmd2.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0)("codigo") = 0
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        Try
            ' Only row 0 is read; any extra rows are ignored. An empty table throws here, and that
            ' is handled by the rollback path below.
            With tbFuncionario.Rows(0)
                ' Values are copied as they are from the row. A DBNull in a column is written as
                ' SQL NULL, and a value that cannot convert to the parameter type fails at
                ' ExecuteNonQuery.
                cmd.Parameters("pnome").Value = .Item("nome")
                cmd.Parameters("pcod_funcao").Value = .Item("cod_funcao")
                cmd.Parameters("pcod_status").Value = .Item("cod_status")
                cmd.Parameters("pcod_tipo").Value = .Item("cod_tipo")
                cmd.Parameters("pcod_sexo").Value = .Item("cod_sexo")
                cmd.Parameters("pcod_ecivil").Value = .Item("cod_ecivil")
                cmd.Parameters("pcod_escolaridade").Value = .Item("cod_escolaridade")
                cmd.Parameters("psalario").Value = .Item("salario")
                cmd.Parameters("pnascimento").Value = .Item("nascimento")
                cmd.Parameters("padmissao").Value = .Item("admissao")
                cmd.Parameters("pdemissao").Value = .Item("demissao")
                cmd.Parameters("pmotivodemissao").Value = .Item("motivodemissao")
                cmd.Parameters("pcpf").Value = .Item("cpf")
                cmd.Parameters("prg_numero").Value = .Item("rg_numero")
                cmd.Parameters("prg_data").Value = .Item("rg_data")
                cmd.Parameters("pcarteiratrabalho").Value = .Item("carteiratrabalho")
                cmd.Parameters("ppis").Value = .Item("pis")
                cmd.Parameters("pnomepai").Value = .Item("nomepai")
                cmd.Parameters("pnomemae").Value = .Item("nomemae")
                cmd.Parameters("pnaturalidade").Value = .Item("naturalidade")
                cmd.Parameters("pobs").Value = .Item("obs")
                cmd.Parameters("pcep").Value = .Item("cep")
                cmd.Parameters("ptipologradouro").Value = .Item("tipologradouro")
                cmd.Parameters("plogradouro").Value = .Item("logradouro")
                cmd.Parameters("pnumero").Value = .Item("numero")
                cmd.Parameters("pcomplemento").Value = .Item("complemento")
                cmd.Parameters("pbairro").Value = .Item("bairro")
                cmd.Parameters("pcidade").Value = .Item("cidade")
                cmd.Parameters("pestado").Value = .Item("estado")
                cmd.Parameters("pemail").Value = .Item("email")
                cmd.Parameters("pfones").Value = .Item("fones")
                If wn_codigo <> 0 Then cmd.Parameters("pcodigo").Value = wn_codigo

            End With
            cmd.ExecuteNonQuery()
            ' After an insert, the new code is read as the session's last identity within the
            ' same transaction, before commit. After an update, the code passed in is returned as is.
            If wn_codigo <> 0 Then wn_ultimo = wn_codigo Else wn_ultimo = CInt(cmd2.ExecuteScalar())

            tr.Commit()
            fechar_cn(cn)

            dt.Rows(0)("codigo") = wn_ultimo
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            ' The rollback is wrapped in its own Try. If the rollback also fails, the specific
            ' error text is replaced by a generic communication message, and code 0 is reported in
            ' both cases.
            Try
                tr.Rollback()
                fechar_cn(cn)
                dt.Rows(0)("codigo") = 0
                ' The text shown to the caller comes from mensagem_erro_comum, built from the
                ' database exception message.
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dt.Rows(0)("codigo") = 0
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Inserts every row of tbEmail into imp_painel as a single all-or-nothing batch and reports
    ''' the outcome in a one-row retornoDataTable. Only mensagem and vf are set; codigo is never
    ''' assigned.
    ''' </summary>
    Public Function CadastrarCentralImpressao(wc_registro As String, tbEmail As DataTable) As System.Data.DataTable

        Dim cn As New SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        ' One command is reused for all rows, and only its parameter values change on each pass
        ' through the loop below.
        cmd.CommandText = "insert into imp_painel (nome,endereco,bairro,cidade,estado,cep) values (@pnome,@pendereco,@pbairro,@pcidade,@pestado,@pcep)"

        cmd.Parameters.Add("pnome", SqlDbType.VarChar)
        cmd.Parameters.Add("pendereco", SqlDbType.VarChar)
        cmd.Parameters.Add("pbairro", SqlDbType.VarChar)
        cmd.Parameters.Add("pcidade", SqlDbType.VarChar)
        cmd.Parameters.Add("pestado", SqlDbType.VarChar)
        cmd.Parameters.Add("pcep", SqlDbType.VarChar)

        Dim tr As SqlTransaction
        Dim i As Integer

        ' As in the staff save, a failure while opening or starting the transaction returns a
        ' fixed connection message with no inserts made.
        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try

        Try
            ' All inserts share the transaction, so a failure on any row also undoes the rows
            ' inserted before it. An empty tbEmail skips the loop, commits nothing, and still
            ' returns vf True.
            For i = 0 To tbEmail.Rows.Count - 1
                With tbEmail.Rows(i)
                    cmd.Parameters("pnome").Value = .Item("nome")
                    cmd.Parameters("pendereco").Value = .Item("endereco")
                    cmd.Parameters("pbairro").Value = .Item("bairro")
                    cmd.Parameters("pcidade").Value = .Item("cidade")
                    cmd.Parameters("pestado").Value = .Item("estado")
                    cmd.Parameters("pcep").Value = .Item("cep")
                    cmd.ExecuteNonQuery()
                End With
            Next

            ' The commit is reached only after every row has been inserted, and only then is vf
            ' set to True.
            tr.Commit()
            fechar_cn(cn)

            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            ' A failed rollback falls back to the generic communication message, as in
            ' frmFichaFuncionario_Salvar.
            Try
                tr.Rollback()
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try
        End Try

        Return dt

    End Function

End Module
