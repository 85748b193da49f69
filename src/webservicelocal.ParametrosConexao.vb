' Persists the settings screen and applies a one-off region conversion to the database, and
' supplies the helpers that build connection strings, error texts and SQL for DataTable-based
' commands. frmParametros_Salvar and frmConverterRegiao follow one pattern: they open a connection
' from string_conexao, start one transaction, run their commands, commit, and report through a
' single-row result table with "mensagem" and "vf". On failure they roll back and pass the
' exception text through mensagem_erro_comum. The identifier helpers build SQL from DataTable and
' column names, and each name goes through identificador_sql before it is concatenated into a
' command.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' Saves three groups of settings in one transaction: the first row of tbParametros, the first
    ''' row of tbParametrosEmail, and every row of tbParametrosOpcoes. Either all of them are
    ''' committed or none are. The returned row has vf True only after the commit succeeds.
    ''' </summary>
    Public Function frmParametros_Salvar(ByVal wc_registro As String, ByVal tbParametros As DataTable, ByVal tbParametrosEmail As DataTable, tbParametrosOpcoes As DataTable) As DataTable

        Dim cn As New SqlConnection

        ' The connection is only configured here and is opened inside the first Try, so a bad
        ' connection string is caught and reported as a connection failure.
        cn.ConnectionString = string_conexao(wc_registro)

        ' The result starts as failure with an empty message, so every early Return below only has
        ' to overwrite these two cells.
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim cm1 As New SqlCommand

        cm1.Connection = cn
        ' Neither of the two update statements has a where clause, so each one writes its values
        ' into every row of its table.
        cm1.CommandText = "update parametros set razao=@prazao,nome=@pnome,fantasia=@pfantasia,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro," +
            "numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado,fones=@pfones,email=@pemail,website=@pwebsite," +
            "logo_imp=@plogo_imp,logo_email=@plogo_email"
        cm1.Parameters.Add("prazao", SqlDbType.VarChar)
        cm1.Parameters.Add("pnome", SqlDbType.VarChar)
        cm1.Parameters.Add("pfantasia", SqlDbType.VarChar)
        cm1.Parameters.Add("pcep", SqlDbType.VarChar)
        cm1.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cm1.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cm1.Parameters.Add("pnumero", SqlDbType.VarChar)
        cm1.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cm1.Parameters.Add("pbairro", SqlDbType.VarChar)
        cm1.Parameters.Add("pcidade", SqlDbType.VarChar)
        cm1.Parameters.Add("pestado", SqlDbType.VarChar)
        cm1.Parameters.Add("pfones", SqlDbType.VarChar)
        cm1.Parameters.Add("pemail", SqlDbType.VarChar)
        cm1.Parameters.Add("pwebsite", SqlDbType.VarChar)
        ' The two logo columns are sent as Image (binary) parameters, so the source columns must
        ' hold byte arrays or DBNull.
        cm1.Parameters.Add("plogo_imp", SqlDbType.Image)
        cm1.Parameters.Add("plogo_email", SqlDbType.Image)

        ' Only row 0 is read. An empty tbParametros raises an exception here, before the
        ' connection is opened, and that exception is not inside any Try in this function.
        With tbParametros.Rows(0)
            cm1.Parameters("prazao").Value = .Item("razao")
            cm1.Parameters("pnome").Value = .Item("nome")
            cm1.Parameters("pfantasia").Value = .Item("fantasia")
            cm1.Parameters("pcep").Value = .Item("cep")
            cm1.Parameters("ptipologradouro").Value = .Item("tipologradouro")
            cm1.Parameters("plogradouro").Value = .Item("logradouro")
            cm1.Parameters("pnumero").Value = .Item("numero")
            cm1.Parameters("pcomplemento").Value = .Item("complemento")
            cm1.Parameters("pbairro").Value = .Item("bairro")
            cm1.Parameters("pcidade").Value = .Item("cidade")
            cm1.Parameters("pestado").Value = .Item("estado")
            cm1.Parameters("pfones").Value = .Item("fones")
            cm1.Parameters("pemail").Value = .Item("email")
            cm1.Parameters("pwebsite").Value = .Item("website")
            cm1.Parameters("plogo_imp").Value = .Item("logo_imp")
            cm1.Parameters("plogo_email").Value = .Item("logo_email")
        End With

        Dim cm2 As New SqlCommand

        cm2.Connection = cn
        ' The e-mail settings use the same approach: one unfiltered update filled from the first
        ' row of tbParametrosEmail.
        cm2.CommandText = "update parametros_email set smtp=@psmtp,usuario=@pusuario,senha=@psenha,porta=@pporta,contacopia=@pcontacopia," +
            "chkssl=@pchkssl,chkconfirmacao=@pchkconfirmacao,chkcopia=@pchkcopia,usuarioalternativo=@pusuarioalternativo"
        cm2.Parameters.Add("psmtp", SqlDbType.VarChar)
        cm2.Parameters.Add("pusuario", SqlDbType.VarChar)
        cm2.Parameters.Add("psenha", SqlDbType.VarChar)
        cm2.Parameters.Add("pporta", SqlDbType.Int)
        cm2.Parameters.Add("pcontacopia", SqlDbType.VarChar)
        cm2.Parameters.Add("pchkssl", SqlDbType.Bit)
        cm2.Parameters.Add("pchkconfirmacao", SqlDbType.Bit)
        cm2.Parameters.Add("pchkcopia", SqlDbType.Bit)
        cm2.Parameters.Add("pusuarioalternativo", SqlDbType.VarChar)

        ' As with tbParametros, this needs at least one row, and the cells must convert to Int for
        ' "porta" and to Bit for the three chk columns.
        With tbParametrosEmail.Rows(0)
            cm2.Parameters("psmtp").Value = .Item("smtp")
            cm2.Parameters("pusuario").Value = .Item("usuario")
            cm2.Parameters("psenha").Value = .Item("senha")
            cm2.Parameters("pporta").Value = .Item("porta")
            cm2.Parameters("pcontacopia").Value = .Item("contacopia")
            cm2.Parameters("pchkssl").Value = .Item("chkssl")
            cm2.Parameters("pchkconfirmacao").Value = .Item("chkconfirmacao")
            cm2.Parameters("pchkcopia").Value = .Item("chkcopia")
            cm2.Parameters("pusuarioalternativo").Value = .Item("usuarioalternativo")
        End With


        Dim cm4 As New SqlCommand

        cm4.Connection = cn
        ' One command is reused for every option row. Only its two parameter values change between
        ' executions, so its text and parameter list are built once.
        cm4.CommandText = "update parametros_opcoes set valor=@pvalor where codigo=@pcodigo"
        cm4.Parameters.Add("pvalor", SqlDbType.Int)
        cm4.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction
        Dim c As Integer

        ' Opening the connection and starting the transaction are in a separate Try, so a failure
        ' here returns a fixed connection message and never attempts a rollback.
        Try
            Rotinas.abrir_cnSQL(cn)
            ' All three commands must be enlisted in the same transaction. SqlClient rejects a
            ' command that runs on a connection with a pending transaction unless that transaction
            ' is set on the command.
            tr = cn.BeginTransaction
            cm1.Transaction = tr
            cm2.Transaction = tr
            cm4.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        ' The order is parametros, then parametros_email, then each option row, then commit. A
        ' failure at any step jumps to the rollback, so earlier updates in this call are undone.
        Try
            cm1.ExecuteNonQuery()

            cm2.ExecuteNonQuery()

            ' With an empty tbParametrosOpcoes the loop body never runs, and the commit still
            ' saves the other two updates. For example, rows (codigo 3, valor 1) and (codigo 7,
            ' valor 0) produce two executions, each matching by codigo.
            For c = 0 To tbParametrosOpcoes.Rows.Count - 1
                With tbParametrosOpcoes.Rows(c)
                    cm4.Parameters("pvalor").Value = .Item("valor")
                    cm4.Parameters("pcodigo").Value = .Item("codigo")
                    cm4.ExecuteNonQuery()
                End With
            Next c

            ' The connection is closed only after the commit. The result is marked successful only
            ' after both of those steps.
            tr.Commit()

            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True

        Catch ex As Exception
            ' The rollback and close are attempted first. If either raises (for example because
            ' the connection dropped), the inner Catch replaces the translated error text with a
            ' generic communication message.
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                ' The raw exception message is passed with wl_restricao True, so a constraint
                ' error carrying the NVRI_ marker can be swapped for the text stored in
                ' mensagem_erro.
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch excn As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb

    End Function

    ''' <summary>
    ''' Runs region-specific data and schema changes inside one transaction, chosen by
    ''' wn_codigoregiao. Only code 2 has any statements. Codes 0, 1 and 3, and any other value such
    ''' as 5, run nothing, yet they still commit an empty transaction and return vf True.
    ''' </summary>
    Public Function frmConverterRegiao(ByVal wc_registro As String, ByVal wn_codigoregiao As Integer) As DataTable

        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim cm1 As New SqlCommand
        Dim tr As SqlTransaction

        cm1.Connection = cn

        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm1.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try

            ' No Case Else exists. A value outside the listed cases simply skips the Select and
            ' reaches the commit.
            Select Case wn_codigoregiao

                Case 0, 1, 3

                ' Every statement in this branch reuses cm1 by changing CommandText. Each one
                ' executes in turn, and the first failure aborts the rest and rolls everything
                ' back.
                Case 2

                    ' The region code is stored in parametros_sistema first, but it only becomes
                    ' permanent if every later statement also succeeds, because all of them share
                    ' the transaction.
                    cm1.CommandText = "update parametros_sistema set regiao=2"
                    cm1.ExecuteNonQuery()

                    ' Income bands with codigo 3 to 6 get new descriptions. Rows with other codigo
                    ' values in a_renda are left untouched.
                    cm1.CommandText = "update a_renda set descricao='ATÉ 149.999,00 Akz' where codigo=3"
                    cm1.ExecuteNonQuery()

                    cm1.CommandText = "update a_renda set descricao='DE 150.000,00 Akz À 299.999,00 Akz' where codigo=4"
                    cm1.ExecuteNonQuery()

                    cm1.CommandText = "update a_renda set descricao='DE 300.000,00 Akz À 499.999,00 Akz' where codigo=5"
                    cm1.ExecuteNonQuery()

                    cm1.CommandText = "update a_renda set descricao='MAIS DE 500.000,00 Akz' where codigo=6"
                    cm1.ExecuteNonQuery()

                    ' The sigla column is widened before the renames below because the new values
                    ' are full names rather than short codes. For example, 'Cuando-Cubamgo' is 14
                    ' characters, and the column must accept it.
                    cm1.CommandText = "alter table a_estado alter column sigla varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Bengo',descricao='Bengo' where codigo=1"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Benguela',descricao='Benguela' where codigo=2"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Bié',descricao='Bié' where codigo=3"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Cabinda',descricao='Cabinda' where codigo=4"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Cuando-Cubamgo',descricao='Cuando-Cubamgo' where codigo=5"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Cunene',descricao='Cunene' where codigo=6"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Huambo',descricao='Huambo' where codigo=7"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Huíla',descricao='Huíla' where codigo=8"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Kwanza-Norte',descricao='Kwanza-Norte' where codigo=9"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Kwanza-Sul',descricao='Kwanza-Sul' where codigo=10"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Luanda',descricao='Luanda' where codigo=11"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Lunda-Norte',descricao='Lunda-Norte' where codigo=12"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Lunda-Sul',descricao='Lunda-Sul' where codigo=13"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Malange',descricao='Malange' where codigo=14"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Moxico',descricao='Moxico' where codigo=15"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Namibe',descricao='Namibe' where codigo=16"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Uíge',descricao='Uíge' where codigo=17"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update a_estado set sigla='Zaire',descricao='Zaire' where codigo=18"
                    cm1.ExecuteNonQuery()
                    ' Uppercasing runs after all 18 renames and covers the whole table, so the
                    ' stored sigla and descricao end up in capitals, such as 'LUANDA'.
                    cm1.CommandText = "update a_estado set sigla=upper(sigla),descricao=upper(descricao)"
                    cm1.ExecuteNonQuery()
                    ' After this delete, a_estado holds at most the 18 rows with codigo 1 to 18
                    ' that were rewritten above.
                    cm1.CommandText = "delete from a_estado where codigo > 18"
                    cm1.ExecuteNonQuery()

                    ' Every table that stores an estado value is widened to varchar(15), so the
                    ' longer uppercase names written to a_estado fit wherever they are copied.
                    cm1.CommandText = "alter table clientes_enderecos alter column estado varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table parametros alter column estado varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_itenslocal alter column estado varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_itensaluguel alter column estado varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table imp_painel alter column estado varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seguradoras_enderecos alter column estado varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table nfe_prestadores alter column estado varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table nfe_tomadores alter column estado varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table fornecedor_enderecos alter column estado varchar(15)"
                    cm1.ExecuteNonQuery()

                    cm1.CommandText = "alter table clientes_enderecos alter column endereco varchar(150)"
                    cm1.ExecuteNonQuery()

                    ' The document-number columns (cpf, cpfcnpj, cnpj) in the customer, insurance,
                    ' supplier and claim tables are widened to varchar(25).
                    cm1.CommandText = "alter table clientes alter column cpf varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table clientes_contas alter column cpfcnpj varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_itenspessoas alter column cpf varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_itensdependente alter column cpf varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_itensbeneficiario alter column cpf varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_itensviagem alter column cpf varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_itensacompanhante alter column cpf varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_itensprevidencia alter column cpf varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_parcelas alter column cpfcnpj varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table fornecedor alter column cpf varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table fornecedor_contas alter column cpfcnpj varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table sinistro_terceiro alter column cpf varchar(25)"
                    cm1.ExecuteNonQuery()

                    cm1.CommandText = "alter table clientes alter column cnpj varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table nfe_prestadores alter column cnpj varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table nfe_tomadores alter column cnpj varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table fornecedor alter column cnpj varchar(25)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table sinistro_terceiro alter column cnpj varchar(25)"
                    cm1.ExecuteNonQuery()

                    cm1.CommandText = "update mail_tipo set descricao = 'VENCIMENTO DE C.C.' where codigo=5"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "update mail_campos set descricao = 'VENCIMENTO DA C.C.' where codigo=202"
                    cm1.ExecuteNonQuery()

                    cm1.CommandText = "alter table clientes alter column fonesms varchar(25)"
                    cm1.ExecuteNonQuery()

                    ' This is an insert rather than an update, so running this branch a second
                    ' time issues the same insert for codigo 500255 again.
                    cm1.CommandText = "insert into acesso_principal (codigo,descricao) values (500255,'CADASTROS - SEGURO - TIPOS DE FRANQUIA')"
                    cm1.ExecuteNonQuery()

                    ' The schema changes run inside the transaction, and SQL Server allows ALTER
                    ' TABLE in a transaction, so a later failure rolls back these column changes
                    ' together with the data updates.
                    cm1.CommandText = "alter table seg_itensauto alter column valorfipe decimal(13,2)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table seg_itensauto alter column placa varchar(15)"
                    cm1.ExecuteNonQuery()
                    cm1.CommandText = "alter table sinistro_terceiro alter column placa varchar(15)"
                    cm1.ExecuteNonQuery()

            End Select

            ' The commit is reached for every wn_codigoregiao value, including those that executed
            ' no statement.
            tr.Commit()

            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch excn As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb

    End Function

    ''' <summary>
    ''' Chooses the connection string from the module-level wc_tipoacesso. Only the value "D"
    ''' selects the direct string wc_cnDireta. Every other value goes to retorna_string_conexao,
    ''' which returns an empty string whatever wc_registro is.
    ''' </summary>
    Public Function string_conexao(ByVal wc_registro As String) As String
        string_conexao = ""
        If wc_tipoacesso = "D" Then
            string_conexao = wc_cnDireta
        Else
            string_conexao = retorna_string_conexao(wc_registro)
        End If
    End Function

    Public Function retorna_string_conexao(ByVal wc_registro As String) As String
        'Rotina descontinuada
        Return ""
    End Function

    ''' <summary>
    ''' Turns a raw error text into a user-facing message. When wl_restricao is True and the text
    ''' contains "NVRI_", the value returned by conteudo_linha_entretexto for the markers "NVRI_"
    ''' and "_NVRF" becomes the key for a lookup in mensagem_erro. In every other case, including a
    ''' failed lookup, the original text wc_corpo is returned.
    ''' </summary>
    Public Function mensagem_erro_comum(ByVal wc_registro As String, ByVal wc_corpo As String, ByVal wl_restricao As Boolean) As String

        Dim cnl As New SqlConnection

        cnl.ConnectionString = string_conexao(wc_registro)

        Dim l_corpo As String = ""
        Dim l_restricao As String = ""

        If wl_restricao Then
            ' The lookup is attempted only when the opening marker is present. Text without
            ' "NVRI_" skips the database entirely.
            If verificar_texto_existe_string(wc_corpo, "NVRI_") Then
                l_restricao = conteudo_linha_entretexto(wc_corpo, "NVRI_", "_NVRF")
                Dim cm As New SqlCommand
                cm.Connection = cnl
                cm.CommandText = "select mensagem from mensagem_erro where restricao=@prestricao"
                cm.Parameters.Add("prestricao", SqlDbType.VarChar)
                cm.Parameters("prestricao").Value = l_restricao
                Try
                    Rotinas.abrir_cnSQL(cnl)
                    ' ExecuteScalar returns the first column of the first matching row. With no
                    ' matching row it returns Nothing, and the check below replaces that with the
                    ' original text.
                    l_corpo = cm.ExecuteScalar
                    Rotinas.fechar_cn(cnl)
                Catch ex As Exception
                    Rotinas.fechar_cn(cnl)
                    ' If the lookup fails, the original error text is returned instead of a second
                    ' error, so this function always returns normally from the lookup step.
                    l_corpo = wc_corpo
                End Try
            Else
                l_corpo = wc_corpo
            End If
        Else
            l_corpo = wc_corpo
        End If

        ' In Visual Basic, comparing a String with Nothing using = is also True for an empty
        ' string, so an empty stored message falls back to wc_corpo as well.
        If l_corpo = Nothing Then
            l_corpo = wc_corpo
        End If

        Return l_corpo

    End Function

    ''' <summary>
    ''' Accepts a name only if every character is a letter, a digit, or one of _ @ # $. A dot is
    ''' also accepted when wl_composto is True, so "dbo.clientes" passes as a table name but fails
    ''' as a column name. A null or empty name, or any other character such as a space or quote,
    ''' raises ArgumentException, and the name is returned unchanged.
    ''' </summary>
    Private Function identificador_sql(ByVal nome As String, ByVal wl_composto As Boolean) As String
        If String.IsNullOrEmpty(nome) Then
            Throw New ArgumentException("Nome de objeto inválido.")
        End If
        For Each ch As Char In nome
            If Not (Char.IsLetterOrDigit(ch) OrElse "_@#$".IndexOf(ch) >= 0 OrElse (wl_composto AndAlso ch = "."c)) Then
                Throw New ArgumentException("Nome de objeto inválido: " + nome)
            End If
        Next
        Return nome
    End Function

    ''' <summary>
    ''' Joins the column names from index wn_inicio onward into a comma-separated list, for example
    ''' "nome,valor" for columns (codigo, nome, valor) with wn_inicio 1. Callers pass 1 so that
    ''' column 0 is left out.
    ''' </summary>
    Public Function campos_tabela(ByVal tb As DataTable, ByVal wn_inicio As Integer) As String
        Dim wn_linha As Integer
        campos_tabela = ""
        For wn_linha = wn_inicio To tb.Columns.Count - 1
            campos_tabela += identificador_sql(tb.Columns(wn_linha).ColumnName, False) + ","
        Next wn_linha
        ' This drops the trailing comma. If no column lies at or after wn_inicio, the string is
        ' empty and Mid receives a length of -1, which raises an ArgumentException.
        campos_tabela = Mid(campos_tabela, 1, Len(campos_tabela) - 1)
    End Function

    Public Function variaveis_tabela(ByVal tb As DataTable, ByVal wn_inicio As Integer) As String
        Dim wn_linha As Integer
        variaveis_tabela = ""
        For wn_linha = wn_inicio To tb.Columns.Count - 1
            variaveis_tabela += "@p" + identificador_sql(tb.Columns(wn_linha).ColumnName, False) + ","
        Next wn_linha
        variaveis_tabela = Mid(variaveis_tabela, 1, Len(variaveis_tabela) - 1)
    End Function

    Public Function campos_variaveis_tabela(ByVal tb As DataTable, ByVal wn_inicio As Integer) As String
        Dim wn_linha As Integer
        campos_variaveis_tabela = ""
        For wn_linha = wn_inicio To tb.Columns.Count - 1
            campos_variaveis_tabela += identificador_sql(tb.Columns(wn_linha).ColumnName, False) + "=@p" + identificador_sql(tb.Columns(wn_linha).ColumnName, False) + ","
        Next wn_linha
        campos_variaveis_tabela = Mid(campos_variaveis_tabela, 1, Len(campos_variaveis_tabela) - 1)
    End Function

    Public Function campos_variaveis_tabela_unico(ByVal tb As DataTable, ByVal wn_indice As Integer) As String
        campos_variaveis_tabela_unico = ""
        campos_variaveis_tabela_unico += identificador_sql(tb.Columns(wn_indice).ColumnName, False) + "=@p" + identificador_sql(tb.Columns(wn_indice).ColumnName, False)
    End Function

    ''' <summary>
    ''' Prepares an insert into tb.TableName for every column except column 0, and fills it from row
    ''' wn_linha. The first call must pass wl_parametros True to set the text and create the
    ''' parameters. Later calls with the same cm pass False, and then only the values are replaced.
    ''' With False, cm must already hold those parameters, or the lookup by name fails.
    ''' </summary>
    Public Function criar_comando_insert(ByVal tb As DataTable, ByVal cm As SqlCommand, ByVal wn_cn As SqlConnection, ByVal wl_parametros As Boolean, ByVal wn_linha As Integer) As Boolean

        Dim c As Integer
        Dim p As String = ""

        If wl_parametros Then

            cm.Connection = wn_cn
            ' Column names and placeholders come from the same helpers with the same start index,
            ' so the Nth column in the list pairs with the Nth @p placeholder.
            cm.CommandText = "insert into " + identificador_sql(tb.TableName, True) + " (" + campos_tabela(tb, 1) + ") values (" + variaveis_tabela(tb, 1) + ")"

            With tb.Rows(0)
                For c = 1 To tb.Columns.Count - 1
                    p = tb.Columns(c).ColumnName
                    ' Only Int32, String, Decimal, DateTime (sent as SmallDateTime) and Boolean
                    ' columns get a parameter. A column of any other type has none, so the value
                    ' loop below raises when it looks that name up.
                    Select Case tb.Columns(c).DataType.ToString
                        Case "System.Int32"
                            cm.Parameters.Add("p" + p, SqlDbType.Int)
                        Case "System.String"
                            cm.Parameters.Add("p" + p, SqlDbType.VarChar)
                        Case "System.Decimal"
                            cm.Parameters.Add("p" + p, SqlDbType.Decimal)
                        Case "System.DateTime"
                            cm.Parameters.Add("p" + p, SqlDbType.SmallDateTime)
                        Case "System.Boolean"
                            cm.Parameters.Add("p" + p, SqlDbType.Bit)
                    End Select
                Next c
            End With

        End If

        ' Values are copied from row wn_linha by column name. Parameter "p" + name matches the
        ' "@p" + name placeholder in the text, for example column valor matches @pvalor.
        With tb.Rows(wn_linha)
            For c = 1 To tb.Columns.Count - 1
                p = tb.Columns(c).ColumnName
                cm.Parameters("p" + p).Value = .Item(p)
            Next c
        End With

        Return True

    End Function

    ''' <summary>
    ''' Prepares an update of tb.TableName from row 0 only. Columns 1 onward go in the set clause,
    ''' and column 0 is the where key. Unlike the insert builder, it always adds new parameters, so
    ''' a given cm can be prepared once.
    ''' </summary>
    Public Function criar_comando_update(ByVal tb As DataTable, ByVal cm As SqlCommand, ByVal wn_cn As SqlConnection) As Boolean

        Dim c As Integer
        Dim p As String = ""

        cm.Connection = wn_cn

        ' With columns (chave, nome, valor), this produces "update T set nome=@pnome,valor=@pvalor
        ' where chave=@pchave".
        cm.CommandText = "update " + identificador_sql(tb.TableName, True) + " set " + campos_variaveis_tabela(tb, 1) + " where " + campos_variaveis_tabela_unico(tb, 0)

        With tb.Rows(0)
            For c = 1 To tb.Columns.Count - 1
                p = tb.Columns(c).ColumnName
                Select Case tb.Columns(c).DataType.ToString
                    Case "System.Int32"
                        cm.Parameters.Add("p" + p, SqlDbType.Int)
                    Case "System.String"
                        cm.Parameters.Add("p" + p, SqlDbType.VarChar)
                    Case "System.Decimal"
                        cm.Parameters.Add("p" + p, SqlDbType.Decimal)
                    Case "System.DateTime"
                        cm.Parameters.Add("p" + p, SqlDbType.SmallDateTime)
                    Case "System.Boolean"
                        cm.Parameters.Add("p" + p, SqlDbType.Bit)
                End Select
            Next c
        End With

        With tb.Rows(0)
            For c = 1 To tb.Columns.Count - 1
                p = tb.Columns(c).ColumnName
                cm.Parameters("p" + p).Value = .Item(p)
            Next c
        End With

        ' The key parameter is always typed Int, whatever column 0's DataType is, and it is added
        ' after the set parameters. Its value also comes from row 0.
        p = tb.Columns(0).ColumnName
        cm.Parameters.Add("p" + p, SqlDbType.Int)
        cm.Parameters("p" + p).Value = tb.Rows(0).Item(p)

        Return True

    End Function

    ''' <summary>
    ''' Sets the connection and a delete-by-chaveitem text on cm, and declares the integer parameter
    ''' pchaveitem. That parameter's value is not assigned in this function.
    ''' </summary>
    Public Function criar_comando_delete(ByVal tb As DataTable, ByVal cm As SqlCommand, ByVal wn_cn As SqlConnection) As Boolean

        Dim p As String = ""

        cm.Connection = wn_cn
        ' Deletion is keyed only on a column named chaveitem, so the table named by tb.TableName
        ' needs that column.
        cm.CommandText = "delete from " + identificador_sql(tb.TableName, True) + " where chaveitem=@pchaveitem"
        cm.Parameters.Add("pchaveitem", SqlDbType.Int)

        Return True

    End Function

    Public Function criar_comando_select(ByVal wc_nometabela As String) As String

        ' The call's return value is ignored. It serves only to raise ArgumentException for a
        ' disallowed name before the name is concatenated, and dotted names are allowed.
        identificador_sql(wc_nometabela, True)

        ' The table name appears three times in the text, so a dotted name such as "dbo.x" ends up
        ' qualifying both the select list and the join column.
        Dim p_cmd As String = "select " + wc_nometabela + ".* from " + wc_nometabela + " inner join seg_itens on " + wc_nometabela + ".chaveitem=seg_itens.chave where chaveproposta=@pchaveproposta"

        Return p_cmd

    End Function

    Public Function criar_comando_select_um_item(ByVal wc_nometabela As String) As String

        identificador_sql(wc_nometabela, True)

        Dim p_cmd As String = "select " + wc_nometabela + ".* from " + wc_nometabela + " inner join seg_itens on " + wc_nometabela + ".chaveitem=seg_itens.chave" +
            " where seg_itens.chave=@pchave"

        Return p_cmd

    End Function

End Module
