Imports System.Data.SqlClient

Partial Module webservicelocal

    ':::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::
    Public Function frmPrincipal_validar_usuario_acesso(ByVal wc_registro As String, ByVal wc_usuario As String, ByVal wc_maquina As String, ByVal wl_avisochamadoinicial As Boolean) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retornods As New DataSet
        Dim Table As New DataTable("retorno")
        Table.Columns.Add("vf", GetType(Boolean))
        Table.Columns.Add("mensagem", GetType(String))
        Table.Columns.Add("codigo", GetType(Integer))
        Table.Columns.Add("senhacripto", GetType(String))
        Table.Columns.Add("ativo", GetType(Boolean))
        Table.Columns.Add("codtipo", GetType(Integer))
        Table.Columns.Add("descricaotipo", GetType(String))
        Table.Columns.Add("seriemaquina", GetType(String))
        Table.Columns.Add("autorizado", GetType(Boolean))
        Table.Columns.Add("adm", GetType(String))
        Table.Columns.Add("cod_produtor", GetType(Integer))
        Table.Columns.Add("agenda_visual", GetType(Integer))
        Table.Columns.Add("agenda_horario", GetType(Integer))
        Table.Columns.Add("vercomissao", GetType(Boolean))
        Table.Columns.Add("verrateio", GetType(Boolean))
        Table.Columns.Add("confirma_duplica", GetType(Boolean))
        Table.Columns.Add("datachamado", GetType(Integer))
        Table.Columns.Add("horariorestrito", GetType(Boolean))
        Table.Columns.Add("horaatual", GetType(DateTime))
        Table.Columns.Add("horaincial", GetType(TimeSpan))
        Table.Columns.Add("horafinal", GetType(TimeSpan))

        Dim TableAc1 As New DataTable("acesso_usuario_principal")
        Dim TableAc2 As New DataTable("acesso_usuario_opcao")
        Dim TableAg As New DataTable("Appointments")
        Dim TableAgU As New DataTable("agenda_usuario")
        Dim TableAcPer As New DataTable("acesso_personalizado")

        Table.Rows.Add()
        Table.Rows(0)("vf") = False
        Table.Rows(0)("mensagem") = ""
        Table.Rows(0)("codigo") = 0
        Table.Rows(0)("senhacripto") = ""
        Table.Rows(0)("ativo") = False
        Table.Rows(0)("codtipo") = 0
        Table.Rows(0)("descricaotipo") = ""
        Table.Rows(0)("seriemaquina") = ""
        Table.Rows(0)("autorizado") = False
        Table.Rows(0)("adm") = "N"
        Table.Rows(0)("cod_produtor") = 0
        Table.Rows(0)("agenda_visual") = 6
        Table.Rows(0)("agenda_horario") = 0
        Table.Rows(0)("vercomissao") = True
        Table.Rows(0)("verrateio") = True
        Table.Rows(0)("confirma_duplica") = False
        Table.Rows(0)("datachamado") = 1
        Table.Rows(0)("horariorestrito") = 0

        Dim sqlleitura1 As New SqlCommand
        sqlleitura1.Connection = cn
        sqlleitura1.CommandText = "select usuarios.codigo,usuarios.senha,usuarios.ativo,usuarios.cod_tipo,usuarios_tipo.descricao,usuarios.adm,usuarios.cod_produtor,usuarios.agenda_visual,usuarios.vercomissao," & _
                    "usuarios.verrateio,usuarios.confirma_duplica,usuarios.agenda_horario,getdate() as horaatual,horariorestrito,horaincial,horafinal " & _
                    "from usuarios inner join usuarios_tipo on usuarios.cod_tipo=usuarios_tipo.codigo where usuarios.nome=@pdescricao"
        sqlleitura1.Parameters.Add("pdescricao", SqlDbType.VarChar)
        sqlleitura1.Parameters("pdescricao").Value = wc_usuario

        Dim sqlleitura2 As New SqlCommand
        sqlleitura2.Connection = cn
        sqlleitura2.CommandText = "select serie,autorizado from computadores where nome=@pnome"
        sqlleitura2.Parameters.Add("pnome", SqlDbType.VarChar)
        sqlleitura2.Parameters("pnome").Value = wc_maquina

        Dim wd_datainicial As Date = Today.AddMonths(-1)
        wd_datainicial = Rotinas.primeira_hora(wd_datainicial)
        Dim wd_datafinal As Date = Today.AddMonths(2)
        wd_datafinal = Rotinas.ultima_hora(wd_datafinal)

        Dim sqlleitura3 As New SqlCommand
        sqlleitura3.Connection = cn
        sqlleitura3.CommandText = "select * from Appointments where StartDate>=@pInicio and StartDate<=@pFinal and ResourceID=@pResourceID"
        sqlleitura3.Parameters.Add("pInicio", SqlDbType.SmallDateTime)
        sqlleitura3.Parameters.Add("pFinal", SqlDbType.SmallDateTime)
        sqlleitura3.Parameters.Add("pResourceID", SqlDbType.Int)
        sqlleitura3.Parameters("pInicio").Value = wd_datainicial
        sqlleitura3.Parameters("pFinal").Value = wd_datafinal

        Dim sqlleitura4 As New SqlCommand
        sqlleitura4.Connection = cn
        sqlleitura4.CommandText = "select codigo,nome from usuarios where codigo=@pcodigo"
        sqlleitura4.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim sqlleitura5 As New SqlCommand
        sqlleitura5.Connection = cn
        sqlleitura5.CommandText = "select cod_principal from acesso_usuario_principal where cod_usuario=@pcod_usuario"
        sqlleitura5.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim sqlleitura6 As New SqlCommand
        sqlleitura6.Connection = cn
        sqlleitura6.CommandText = "select cod_opcao from acesso_usuario_opcao where cod_usuario=@pcod_usuario"
        sqlleitura6.Parameters.Add("pcod_usuario", SqlDbType.Int)


        Dim sqlleitura7 As New SqlCommand
        sqlleitura7.Connection = cn
        If wl_avisochamadoinicial Then
            sqlleitura7.CommandText = "select top 1 dtresolve from ch_cabec where (cod_usuarioresolve=@pcod_usuario and cod_status=1 and cod_fecha=1) or (cod_status=1 and cod_fecha=2) order by dtresolve"
        Else
            sqlleitura7.CommandText = "select top 1 dtresolve from ch_cabec where cod_usuarioresolve=@pcod_usuario and cod_status=1 order by dtresolve"
        End If
        sqlleitura7.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim sqlleitura8 As New SqlCommand
        sqlleitura8.Connection = cn
        sqlleitura8.CommandText = "select cod_acessoprincipal,acesso_personalizado_usuario.restrito from acesso_personalizado_usuario inner join acesso_personalizado on acesso_personalizado_usuario.cod_menu=acesso_personalizado.codigo inner join acesso_personalizado_item on acesso_personalizado_item.cod_menu=acesso_personalizado.codigo where " & _
            "acesso_personalizado_usuario.cod_usuario=@pcod_usuario order by acesso_personalizado_item.cod_ordem"
        sqlleitura8.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim dr1, dr2, dr3 As SqlDataReader
        Dim da As SqlDataAdapter
        Dim tr As SqlTransaction
        Dim wl_Chamadoinicial As Boolean = False

        Dim wd_datachamado As Date

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            sqlleitura1.Transaction = tr
            sqlleitura2.Transaction = tr
            sqlleitura3.Transaction = tr
            sqlleitura4.Transaction = tr
            sqlleitura5.Transaction = tr
            sqlleitura6.Transaction = tr
            sqlleitura7.Transaction = tr
            sqlleitura8.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)
            Table.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            Table.Rows(0)("vf") = False
            retornods.Tables.Add(Table)
            Return retornods
        End Try

        Dim wn_cod_tipo As Integer = 1
        Dim wn_codigo As Integer = 0

        Try
            dr1 = sqlleitura1.ExecuteReader
            If dr1.Read Then
                wn_codigo = dr1.GetInt32(0)
                wn_cod_tipo = dr1.GetInt32(3)
                Table.Rows(0)("codigo") = wn_codigo
                Table.Rows(0)("senhacripto") = dr1.GetString(1)
                Table.Rows(0)("ativo") = dr1.GetBoolean(2)
                Table.Rows(0)("codtipo") = wn_cod_tipo
                Table.Rows(0)("descricaotipo") = dr1.GetString(4)
                Table.Rows(0)("adm") = dr1.GetString(5)
                If wn_cod_tipo = 3 Then
                    Table.Rows(0)("cod_produtor") = dr1.GetInt32(6)
                Else
                    Table.Rows(0)("cod_produtor") = 0
                End If
                Table.Rows(0)("adm") = dr1.GetString(5)
                Table.Rows(0)("agenda_visual") = dr1.GetInt32(7)
                Table.Rows(0)("agenda_horario") = dr1.GetInt32(11)
                Table.Rows(0)("vercomissao") = dr1.GetBoolean(8)
                Table.Rows(0)("verrateio") = dr1.GetBoolean(9)
                Table.Rows(0)("confirma_duplica") = dr1.GetBoolean(10)
                Table.Rows(0)("horaatual") = dr1.GetDateTime(12)
                Table.Rows(0)("horariorestrito") = dr1.GetBoolean(13)
                Table.Rows(0)("horaincial") = dr1.GetTimeSpan(14)
                Table.Rows(0)("horafinal") = dr1.GetTimeSpan(15)
            End If
            dr1.Close()

            dr2 = sqlleitura2.ExecuteReader
            If dr2.Read Then
                Table.Rows(0)("seriemaquina") = dr2.GetString(0)
                Table.Rows(0)("autorizado") = dr2.GetBoolean(1)
            End If
            dr2.Close()

            sqlleitura3.Parameters("pResourceID").Value = wn_codigo
            da = New SqlDataAdapter(sqlleitura3)
            da.Fill(TableAg)

            sqlleitura4.Parameters("pcodigo").Value = wn_codigo
            da = New SqlDataAdapter(sqlleitura4)
            da.Fill(TableAgU)

            If Table.Rows(0)("codtipo") <> 1 Then
                sqlleitura5.Parameters("pcod_usuario").Value = Table.Rows(0)("codigo")
                da = New SqlDataAdapter(sqlleitura5)
                da.Fill(TableAc1)
                sqlleitura6.Parameters("pcod_usuario").Value = Table.Rows(0)("codigo")
                da = New SqlDataAdapter(sqlleitura6)
                da.Fill(TableAc2)
            End If

            sqlleitura7.Parameters("pcod_usuario").Value = Table.Rows(0)("codigo")
            dr3 = sqlleitura7.ExecuteReader
            If dr3.Read Then
                wd_datachamado = dr3.GetDateTime(0)
                wl_Chamadoinicial = True
            End If
            dr3.Close()

            If wl_Chamadoinicial Then
                If (Rotinas.data12(wd_datachamado) > Rotinas.data12(Today)) Then
                    Table.Rows(0)("datachamado") = 2
                Else
                    If Rotinas.data12(wd_datachamado) < Rotinas.data12(Today) Then
                        Table.Rows(0)("datachamado") = 4
                    Else
                        Table.Rows(0)("datachamado") = 3
                    End If
                End If
            End If

            sqlleitura8.Parameters("pcod_usuario").Value = Table.Rows(0)("codigo")
            da = New SqlDataAdapter(sqlleitura8)
            da.Fill(TableAcPer)

            tr.Commit()
            fechar_cn(cn)
            Table.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                Table.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                Table.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                Table.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                Table.Rows(0)("vf") = False
            End Try
        End Try

        retornods.Tables.Add(Table)
        retornods.Tables.Add(TableAc1)
        retornods.Tables.Add(TableAc2)
        retornods.Tables.Add(TableAg)
        retornods.Tables.Add(TableAgU)
        retornods.Tables.Add(TableAcPer)
        Return retornods
    End Function

    Public Function frmPrincipal_atualiza_data_webservice(ByVal wc_registro As String, ByVal wc_chave As String, ByVal wc_versaocorreta As String, ByVal wc_link As String, ByVal wn_limitemaquinas As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim Table As New dsRetornoWeb.retornoDataTable
        Dim wd_dataweb As Date = Today.AddDays(1)
        Table.Rows.Add()
        Table.Rows(0)("mensagem") = ""
        Table.Rows(0)("vf") = False

        Dim sqlatualiza As New SqlCommand
        sqlatualiza.Connection = cn
        sqlatualiza.CommandText = "update controle set dataweb=@pdataweb,chavedata=@pchavedata"
        sqlatualiza.Parameters.Add("pdataweb", SqlDbType.Date)
        sqlatualiza.Parameters.Add("pchavedata", SqlDbType.VarChar)
        sqlatualiza.Parameters("pdataweb").Value = wd_dataweb
        sqlatualiza.Parameters("pchavedata").Value = Senhas.criptografa(Rotinas.format_data(wd_dataweb), wc_chave)

        Dim sqlatualiza2 As New SqlCommand
        sqlatualiza2.Connection = cn
        sqlatualiza2.CommandText = "update parametros_sistema set versaocorreta=@pversaocorreta,link_atualizacao_servidor=@plink_atualizacao_servidor,limitemaquinas=@plimitemaquinas"
        sqlatualiza2.Parameters.Add("pversaocorreta", SqlDbType.VarChar)
        sqlatualiza2.Parameters.Add("plink_atualizacao_servidor", SqlDbType.VarChar)
        sqlatualiza2.Parameters.Add("plimitemaquinas", SqlDbType.Int)
        sqlatualiza2.Parameters("pversaocorreta").Value = wc_versaocorreta
        sqlatualiza2.Parameters("plink_atualizacao_servidor").Value = wc_link
        sqlatualiza2.Parameters("plimitemaquinas").Value = wn_limitemaquinas

        Dim tr As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            sqlatualiza.Transaction = tr
            sqlatualiza2.Transaction = tr
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            Table.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            Table.Rows(0)("vf") = False
            Return Table
        End Try

        Try
            sqlatualiza.ExecuteNonQuery()
            sqlatualiza2.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            Table.Rows(0)("mensagem") = ""
            Table.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                Table.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                Table.Rows(0)("vf") = False
            Catch ex2 As Exception
                Table.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                Table.Rows(0)("vf") = False
            End Try
        End Try
        Return Table

    End Function

    Public Function frmPrincipal_Dataset_Inicial(ByVal wc_registro As String) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retornods As New DataSet
        Rotinas.criar_tabela("controle", retornods)
        Rotinas.criar_tabela("parametros", retornods)
        Rotinas.criar_tabela("a_tipocliente", retornods)
        Rotinas.criar_tabela("clientes", retornods)
        Rotinas.criar_tabela("parametros_corretora", retornods)
        Rotinas.criar_tabela("qtdclientes", retornods)
        Rotinas.criar_tabela("qtdpropostas", retornods)
        Rotinas.criar_tabela("qtdcomputadores", retornods)
        Rotinas.criar_tabela("a_statuscliente", retornods)

        Rotinas.criar_tabela("parametros_opcoes", retornods)
        Rotinas.criar_tabela("verifica_parametros_opcoes", retornods)
        Rotinas.criar_tabela("usuarios", retornods)

        Dim wc_dataweb As String = ""
        Dim wd_data As Date = Today

        Dim sqlleitura As New SqlCommand
        sqlleitura.Connection = cn
        sqlleitura.CommandText = "select *,cast('' as varchar) as datawebstring from controle"

        Dim sqlleitura1 As New SqlCommand
        sqlleitura1.Connection = cn
        sqlleitura1.CommandText = "select * from parametros_sistema"

        Dim sqlleitura2 As New SqlCommand
        sqlleitura2.Connection = cn
        sqlleitura2.CommandText = "select * from a_tipocliente order by codigo"

        Dim sqlleitura3 As New SqlCommand
        sqlleitura3.Connection = cn
        sqlleitura3.CommandText = "SELECT clientes.* FROM clientes WHERE codcli=0"

        Dim sqlleitura4 As New SqlCommand
        sqlleitura4.Connection = cn
        sqlleitura4.CommandText = "SELECT razao,nome,cidade,logo_imp FROM parametros"

        Dim sqlleitura5 As New SqlCommand
        sqlleitura5.Connection = cn
        sqlleitura5.CommandText = "select count(codcli) as qtdclientes from clientes"

        Dim sqlleitura6 As New SqlCommand
        sqlleitura6.Connection = cn
        sqlleitura6.CommandText = "select count(chave) as qtdpropostas from seg_proposta"

        Dim sqlleitura7 As New SqlCommand
        sqlleitura7.Connection = cn
        sqlleitura7.CommandText = "select count(codigo) as qtdcomputadores from computadores where autorizado=1"

        Dim sqlleitura8 As New SqlCommand
        sqlleitura8.Connection = cn
        sqlleitura8.CommandText = "select * from a_statuscliente"

        Dim sqlleitura9 As New SqlCommand
        sqlleitura9.Connection = cn
        sqlleitura9.CommandText = "select codigo,valor from parametros_opcoes"

        Dim sqlleitura10 As New SqlCommand
        sqlleitura10.Connection = cn
        sqlleitura10.CommandText = "select * from information_schema.tables where TABLE_NAME='parametros_opcoes'"

        Dim sqlleitura11 As New SqlCommand
        sqlleitura11.Connection = cn
        sqlleitura11.CommandText = "select nome from usuarios where ativo=1 order by nome"

        Try
            Dim da As SqlClient.SqlDataAdapter
            da = New SqlClient.SqlDataAdapter(sqlleitura)
            da.Fill(retornods.Tables("controle"))

            da = New SqlClient.SqlDataAdapter(sqlleitura1)
            da.Fill(retornods.Tables("parametros"))

            da = New SqlClient.SqlDataAdapter(sqlleitura2)
            da.Fill(retornods.Tables("a_tipocliente"))

            da = New SqlClient.SqlDataAdapter(sqlleitura3)
            da.Fill(retornods.Tables("clientes"))

            da = New SqlClient.SqlDataAdapter(sqlleitura4)
            da.Fill(retornods.Tables("parametros_corretora"))

            da = New SqlClient.SqlDataAdapter(sqlleitura5)
            da.Fill(retornods.Tables("qtdclientes"))

            da = New SqlClient.SqlDataAdapter(sqlleitura6)
            da.Fill(retornods.Tables("qtdpropostas"))

            da = New SqlClient.SqlDataAdapter(sqlleitura7)
            da.Fill(retornods.Tables("qtdcomputadores"))

            da = New SqlClient.SqlDataAdapter(sqlleitura8)
            da.Fill(retornods.Tables("a_statuscliente"))

            da = New SqlClient.SqlDataAdapter(sqlleitura10)
            da.Fill(retornods.Tables("verifica_parametros_opcoes"))

            If retornods.Tables("verifica_parametros_opcoes").Rows.Count() <> 0 Then
                da = New SqlClient.SqlDataAdapter(sqlleitura9)
                da.Fill(retornods.Tables("parametros_opcoes"))
            End If

            If retornods.Tables("controle").Rows.Count() <> 0 Then
                wd_data = retornods.Tables("controle").Rows(0)("dataweb")
                wc_dataweb = Rotinas.strzeron(wd_data.Day, 2) & "/" & Rotinas.strzeron(wd_data.Month, 2) & "/" & Rotinas.strzeron(wd_data.Year, 4)
                retornods.Tables("controle").Rows(0)("datawebstring") = wc_dataweb
                retornods.Tables("controle").AcceptChanges()
            End If

            da = New SqlClient.SqlDataAdapter(sqlleitura11)
            da.Fill(retornods.Tables("usuarios"))

        Catch ex As Exception
            retornods.Tables.Clear()
        End Try

        Return retornods
    End Function

    Public Function frmPrincipal_atualiza_limite_computadores(ByVal wc_registro As String, ByVal wn_limitemaquinas As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim Table As New dsRetornoWeb.retornoDataTable
        Dim wd_dataweb As Date = Today.AddDays(1)
        Table.Rows.Add()
        Table.Rows(0)("mensagem") = ""
        Table.Rows(0)("vf") = False

        Dim sqlatualiza2 As New SqlCommand
        sqlatualiza2.Connection = cn
        sqlatualiza2.CommandText = "update parametros_sistema set limitemaquinas=@plimitemaquinas"
        sqlatualiza2.Parameters.Add("plimitemaquinas", SqlDbType.Int)
        sqlatualiza2.Parameters("plimitemaquinas").Value = wn_limitemaquinas

        Dim tr As SqlTransaction

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            sqlatualiza2.Transaction = tr
        Catch ex As Exception
            Call Rotinas.fechar_cn(cn)
            Table.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            Table.Rows(0)("vf") = False
            Return Table
        End Try

        Try
            sqlatualiza2.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            Table.Rows(0)("mensagem") = ""
            Table.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                Table.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                Table.Rows(0)("vf") = False
            Catch ex2 As Exception
                Table.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                Table.Rows(0)("vf") = False
            End Try
        End Try
        Return Table

    End Function

    Public Function carrega_cadastro_padrao(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim Table As New DataTable("retorno")

        Dim sqlleitura As New SqlCommand
        sqlleitura.Connection = cn

        Try
            If wc_ordem2 = "" Then
                sqlleitura.CommandText = "select * from " & identificador_sql(wc_nometabela, True) & " order by " & lista_sql_padrao(wc_ordem1)
            Else
                sqlleitura.CommandText = "select * from " & identificador_sql(wc_nometabela, True) & " order by " & lista_sql_padrao(wc_ordem1) & "," & lista_sql_padrao(wc_ordem2)
            End If
            Dim da As New SqlClient.SqlDataAdapter(sqlleitura)
            da.Fill(Table)
        Catch ex As Exception
            Table.Columns.Clear()
        End Try

        Return Table
    End Function

    Public Function carrega_cadastro_padrao_campos(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim Table As New DataTable("retorno")

        Dim sqlleitura As New SqlCommand
        sqlleitura.Connection = cn

        Try
            If wc_ordem2 = "" Then
                sqlleitura.CommandText = "select " & wc_campos & " from " & identificador_sql(wc_nometabela, True) & " order by " & lista_sql_padrao(wc_ordem1)
            Else
                sqlleitura.CommandText = "select " & wc_campos & " from " & identificador_sql(wc_nometabela, True) & " order by " & lista_sql_padrao(wc_ordem1) & "," & lista_sql_padrao(wc_ordem2)
            End If
            Dim da As New SqlClient.SqlDataAdapter(sqlleitura)
            da.Fill(Table)
        Catch ex As Exception
            Table.Columns.Clear()
        End Try

        Return Table
    End Function

    Public Function carrega_cadastro_padrao_int(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim Table As New DataTable("retorno")
        Dim sqlleitura As New SqlCommand
        sqlleitura.Connection = cn
        sqlleitura.Parameters.Add("pvalor", SqlDbType.Int)
        sqlleitura.Parameters("pvalor").Value = wn_valor

        Try
            sqlleitura.CommandText = "select * from " & identificador_sql(wc_nometabela, True) & " where " & identificador_sql(wc_campo, False) & "=@pvalor order by " & lista_sql_padrao(wc_ordem)
            Dim da As New SqlClient.SqlDataAdapter(sqlleitura)
            da.Fill(Table)
        Catch ex As Exception
            Table.Columns.Clear()
        End Try

        Return Table
    End Function

    ''' <summary>
    ''' A comma list of columns, each as campo_sql_padrao takes it: "ordem,descricao" or
    ''' "padrao desc,chave".
    ''' </summary>
    Private Function lista_sql_padrao(ByVal wc_lista As String) As String
        Return String.Join(",", Array.ConvertAll(Split(wc_lista, ","), AddressOf campo_sql_padrao))
    End Function

End Module
