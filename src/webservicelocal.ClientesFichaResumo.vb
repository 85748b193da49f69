' Looks up a client's summary data and checks whether a CPF or CNPJ is already on file, using a
' SQL Server connection string chosen by the registro argument. The summary function prepares four
' parameterized queries, all filtered by the same client code and sharing one connection. It fills
' them in turn into four named tables of a single DataSet. The two check functions run one query
' each, excluding the given client's own row when its code is nonzero, and return True only if a
' row comes back.
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient
Imports Google.Apis.Drive.v3

Partial Module webservicelocal
    ''' <summary>
    ''' Each table is created by name before filling, so each Fill call targets its own table. The
    ''' same wn_codcli value is bound to all four commands.
    ''' </summary>
    Public Function dsCliente_ficharesumo(ByVal wc_registro As String, ByVal wn_codcli As Integer) As DataSet
        Dim rc_sql As String
        Dim adapter As SqlDataAdapter
        Dim dscliente As DataSet
        Dim comando As New SqlCommand
        Dim comando_enderecos As New SqlCommand
        Dim comando_fones As New SqlCommand
        Dim comando_internet As New SqlCommand
        Dim cn As New SqlConnection
        ' The connection is never opened here because SqlDataAdapter.Fill opens a closed
        ' connection itself and closes it again after each fill.
        cn.ConnectionString = string_conexao(wc_registro)

        dscliente = New DataSet
        criar_tabela("clientes", dscliente)
        criar_tabela("clientes_enderecos", dscliente)
        criar_tabela("clientes_fones", dscliente)
        criar_tabela("clientes_internet", dscliente)

        ' The inner join with produtores means a client whose codprodutor has no match returns no
        ' row at all. isnull turns a missing producer email into an empty string.
        rc_sql = "SELECT clientes.nome as cliente_nome,clientes.codpessoa,clientes.cpf,clientes.cnpj,clientes.nascimento,clientes.fonesms,clientes.email" &
                 ",produtores.nome as produtor_nome,isnull(produtores.email,'') as produtor_email" &
            " FROM clientes inner join produtores on clientes.codprodutor=produtores.codprod" &
            " WHERE (codcli = @pcodcli)"
        comando.Connection = cn
        comando.CommandText = rc_sql
        comando.Parameters.Add("pcodcli", SqlDbType.Int)
        comando.Parameters("pcodcli").Value = wn_codcli

        ' Rows are sorted by padrao descending, then by endereco, so higher padrao values come
        ' first.
        rc_sql = "SELECT padrao,endereco,bairro,cidade,estado,cep" &
                   ",a_endereco.descricao as tipo_descricao,tipologradouro,logradouro,numero" &
                " FROM clientes_enderecos inner join a_endereco on clientes_enderecos.codtipoendereco=a_endereco.codigo" &
                " WHERE (codcli = @pcodcli)" &
                " ORDER BY padrao DESC, endereco"
        comando_enderecos.Connection = cn
        comando_enderecos.CommandText = rc_sql
        comando_enderecos.Parameters.Add("pcodcli", SqlDbType.Int)
        comando_enderecos.Parameters("pcodcli").Value = wn_codcli


        ' The inner join drops phones whose codtipofone has no match in a_fone. The internet query
        ' below uses the same pattern with a_internet.
        rc_sql = "select fone,obs,a_fone.descricao as tipo_descricao" &
                " FROM clientes_fones inner join a_fone on clientes_fones.codtipofone=a_fone.codigo" &
                " where codcli=@pcodcli"
        comando_fones.Connection = cn
        comando_fones.CommandText = rc_sql
        comando_fones.Parameters.Add("pcodcli", SqlDbType.Int)
        comando_fones.Parameters("pcodcli").Value = wn_codcli

        rc_sql = "SELECT internet,obs,a_internet.descricao as tipo_descricao" &
                " FROM clientes_internet inner join a_internet on clientes_internet.codtipointernet=a_internet.codigo" &
                " WHERE (codcli = @pcodcli)"
        comando_internet.Connection = cn
        comando_internet.CommandText = rc_sql
        comando_internet.Parameters.Add("pcodcli", SqlDbType.Int)
        comando_internet.Parameters("pcodcli").Value = wn_codcli

        ' The fills run in this order. If any one throws, the catch also discards rows already
        ' loaded by the earlier fills.
        Try
            adapter = New SqlDataAdapter(comando)
            adapter.Fill(dscliente.Tables("clientes"))
            adapter = New SqlDataAdapter(comando_enderecos)
            adapter.Fill(dscliente.Tables("clientes_enderecos"))

            adapter = New SqlDataAdapter(comando_fones)
            adapter.Fill(dscliente.Tables("clientes_fones"))

            adapter = New SqlDataAdapter(comando_internet)
            adapter.Fill(dscliente.Tables("clientes_internet"))
        Catch ex As Exception
            ' Removing every table returns a DataSet with zero tables instead of partial data, so
            ' callers must check that a named table exists before reading it.
            dscliente.Tables.Clear()
        End Try
        Return dscliente
    End Function

    ''' <summary>
    ''' Passing wn_codcli = 0 treats any client holding the CPF as a match. A nonzero code excludes
    ''' that client, so editing client 15 whose CPF is stored only on client 15 returns False.
    ''' </summary>
    Public Function dsCliente_verifica_cpf_cadastrado(wc_registro As String, ByVal wc_cpf As String, ByVal wn_codcli As Integer) As Boolean
        Dim comando As New SqlCommand
        Dim leitor As SqlDataReader
        Dim resposta As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        comando.Connection = cn
        If wn_codcli = 0 Then
            comando.CommandText = "select cpf from clientes where cpf=@pcpf"
            comando.Parameters.Add("pcpf", SqlDbType.VarChar)
            comando.Parameters("pcpf").Value = wc_cpf
        Else
            comando.CommandText = "select cpf from clientes where cpf=@pcpf and codcli<>@pcodcli"
            comando.Parameters.Add("pcpf", SqlDbType.VarChar)
            comando.Parameters("pcpf").Value = wc_cpf
            comando.Parameters.Add("pcodcli", SqlDbType.VarChar)
            comando.Parameters("pcodcli").Value = wn_codcli
        End If
        ' A failure while opening or reading returns False, the same result as no match.
        Try
            abrir_cnSQL(cn)
            leitor = comando.ExecuteReader()
            ' Only the existence of a first row matters, and no column value is read.
            If leitor.Read() Then
                resposta = True
            End If
            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            resposta = False
        End Try
        Return resposta
    End Function
    ''' <summary>
    ''' Mirrors the CPF check for CNPJ. A code of zero matches any client, while a nonzero code
    ''' skips that client's own row, and errors also give False.
    ''' </summary>
    Public Function dsCliente_verifica_cnpj_cadastrado(wc_registro As String, ByVal wc_cnpj As String, ByVal wn_codcli As Integer) As Boolean
        Dim comando As New SqlCommand
        Dim leitor As SqlDataReader
        Dim resposta As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        comando.Connection = cn
        If wn_codcli = 0 Then
            comando.CommandText = "select cnpj from clientes where cnpj=@pcnpj"
            comando.Parameters.Add("pcnpj", SqlDbType.VarChar)
            comando.Parameters("pcnpj").Value = wc_cnpj
        Else
            comando.CommandText = "select cpf from clientes where cnpj=@pcnpj and codcli<>@pcodcli"
            comando.Parameters.Add("pcnpj", SqlDbType.VarChar)
            comando.Parameters("pcnpj").Value = wc_cnpj
            comando.Parameters.Add("pcodcli", SqlDbType.VarChar)
            comando.Parameters("pcodcli").Value = wn_codcli
        End If
        Try
            abrir_cnSQL(cn)
            leitor = comando.ExecuteReader()
            If leitor.Read() Then
                resposta = True
            End If
            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            resposta = False
        End Try
        Return resposta
    End Function

End Module
