' Builds the data an insurance proposal screen needs by loading lookup tables and the records of
' one proposal into a DataSet, plus two small DataTables for a profile questionnaire.
' dsSeguros_capacompleta prepares every SqlCommand first and fills the tables afterwards in an
' order where later queries take their keys from rows already loaded. Which folder, branch and
' user rows get loaded depends on the operation code passed in. The fill order runs proposal, then
' producers, then folder, then branch, then franchise and coverage. Each function turns a database
' failure into an empty result rather than passing the exception to its caller.
Imports System.Data.SqlClient

Partial Module webservicelocal
    ' ==============================================================================================
    ' função: retornar dataset com dados auxiliares da proposta
    ' ==============================================================================================
    Function dsSeguros_capacompleta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chavepasta As Integer, ByVal wn_codramo As Integer, ByVal wc_operacao As String, ByVal wn_codcli As Integer) As DataSet
        ' The connection is never opened here; SqlDataAdapter.Fill opens a closed connection for
        ' each call and closes it again, so every fill below runs on its own short-lived
        ' connection built from the string that string_conexao returns for wc_registro.
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet
        Dim da As SqlDataAdapter
        ' Every fill below finds its target through ds.Tables with one of these names, so a name
        ' changed here must be changed in the matching Fill call too.
        criar_tabela("ProdutorCliente", ds)
        criar_tabela("TipoProposta", ds)
        criar_tabela("Produtores", ds)
        criar_tabela("Seguradoras", ds)
        criar_tabela("SegPasta", ds)
        criar_tabela("SegProposta", ds)
        criar_tabela("SegItem", ds)
        criar_tabela("Ramo", ds)
        criar_tabela("TipoEndosso", ds)
        criar_tabela("Produtos", ds)
        criar_tabela("a_truefalse", ds)
        criar_tabela("a_statusproposta", ds)
        criar_tabela("seg_grupo", ds)
        criar_tabela("usuarios", ds)
        criar_tabela("seguradora_produto", ds)
        criar_tabela("a_franquia", ds)
        criar_tabela("Coberturas", ds)
        criar_tabela("SegItemCobertura", ds)

        '=================================================================================================================
        ' comando para identificar o produtor do cliente
        '=================================================================================================================
        Dim cmd0 As New SqlCommand
        cmd0.Connection = cn
        ' The inner join returns the client's producer code together with the description of its
        ' intermediary; a client with no matching clientes_intermedio row, or an unknown
        ' wn_codcli, leaves ProdutorCliente empty.
        cmd0.CommandText = "select codprodutor,clientes_intermedio.descricao as intermedio from clientes inner join clientes_intermedio on clientes.cod_intermedio=clientes_intermedio.codigo where codcli=@pcodcli"
        cmd0.Parameters.Add("pcodcli", SqlDbType.Int)
        cmd0.Parameters("pcodcli").Value = wn_codcli

        '=================================================================================================================
        ' comando que carrega os dados dos tipos de propostas existentes
        '=================================================================================================================
        Dim cmd1 As New SqlCommand
        cmd1.Connection = cn
        cmd1.CommandText = "select * from a_tipoproposta order by descricao"

        '=================================================================================================================
        ' comando que carrega os dados da tabela de produtores. Dependendo da proposta, apenas ativos ou também o da proposta
        '=================================================================================================================
        Dim cmd2 As New SqlCommand
        cmd2.Connection = cn
        ' A new proposal (key 0) lists only active producers; an existing one also lists the
        ' producer already stored on it, so an inactive producer still appears. Producers are
        ' sorted by the corretora flag descending, then by name.
        If wn_chaveproposta = 0 Then
            cmd2.CommandText = "select codprod,nome,corretora from produtores where cod_status=1 order by corretora desc,nome"
        Else
            cmd2.CommandText = "select codprod,nome,corretora from produtores where cod_status=1 or codprod=@pcodprod order by corretora desc,nome"
            ' The value is assigned only after SegProposta has been filled, because the producer
            ' code comes from the proposal row.
            cmd2.Parameters.Add("pcodprod", SqlDbType.Int)
        End If
        '=================================================================================================================
        ' comando que carrega os dados da tabela de seguradoras
        '=================================================================================================================
        Dim cmd3 As New SqlCommand
        cmd3.Connection = cn
        cmd3.CommandText = "select * from seguradoras order by descricao"

        '=================================================================================================================
        ' comando que carrega os dados da tabela de grupos de seguro
        '=================================================================================================================
        Dim cmd4 As New SqlCommand
        cmd4.Connection = cn
        cmd4.CommandText = "select * from seg_grupo order by descricao"

        '=================================================================================================================
        ' comando que carrega registro da pasta
        '=================================================================================================================
        Dim cmd5 As New SqlCommand
        cmd5.Connection = cn
        cmd5.CommandText = "SELECT * FROM seg_pasta WHERE (chave = @pchave)"
        ' No value is given yet: depending on the operation the folder key comes from
        ' wn_chavepasta or from the loaded proposal.
        cmd5.Parameters.Add("pchave", SqlDbType.Int)

        '=================================================================================================================
        ' comando que carrega registro da proposta
        '=================================================================================================================
        Dim cmd6 As New SqlCommand
        cmd6.Connection = cn
        cmd6.CommandText = "SELECT * FROM seg_proposta WHERE (chave = @pchave)"
        cmd6.Parameters.Add("pchave", SqlDbType.Int)
        ' SegProposta and SegItem are both keyed by wn_chaveproposta, so the items loaded are
        ' those of the proposal loaded.
        cmd6.Parameters("pchave").Value = wn_chaveproposta

        '=================================================================================================================
        ' comando que carrega os itens da proposta
        '=================================================================================================================
        Dim cmd7 As New SqlCommand
        cmd7.Connection = cn
        cmd7.CommandText = "SELECT * FROM seg_itens WHERE (chaveproposta = @pchaveproposta)"
        cmd7.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmd7.Parameters("pchaveproposta").Value = wn_chaveproposta

        '=================================================================================================================
        ' comando que carrega dados do ramo
        '=================================================================================================================
        Dim cmd8 As New SqlCommand
        cmd8.Connection = cn
        cmd8.CommandText = "SELECT * FROM ramos where codigo=@pcodigo"
        ' The branch code is assigned inside the Select Case, from wn_codramo or from the folder
        ' row.
        cmd8.Parameters.Add("pcodigo", SqlDbType.Int)

        '=================================================================================================================
        ' comando que carrega dados da tabela de tipo de endosso
        '=================================================================================================================
        Dim cmd9 As New SqlCommand
        cmd9.Connection = cn
        cmd9.CommandText = "select * from a_tipoendosso where cod_ramo=@pcod_ramo order by descricao"
        cmd9.Parameters.Add("pcod_ramo", SqlDbType.Int)

        '=================================================================================================================
        ' comando que carrega dados da tabela de tipo de produtos
        '=================================================================================================================
        Dim cmd10 As New SqlCommand
        cmd10.Connection = cn
        cmd10.CommandText = "select * from produtos where cod_ramo=@pcod_ramo order by descricao"
        cmd10.Parameters.Add("pcod_ramo", SqlDbType.Int)
        ' This preset is overwritten in each branch of the Select Case with the branch code that
        ' branch works out.
        cmd10.Parameters("pcod_ramo").Value = wn_codramo

        '=================================================================================================================
        ' comando que carrega dados da tabela a_truefalse
        '=================================================================================================================
        Dim cmd11 As New SqlCommand
        cmd11.Connection = cn
        cmd11.CommandText = "select * from a_truefalse"

        '=================================================================================================================
        ' comando que carrega dados da tabela a_statusproposta
        '=================================================================================================================
        Dim cmd12 As New SqlCommand
        cmd12.Connection = cn
        cmd12.CommandText = "select * from a_statusproposta order by codigo"

        '=================================================================================================================
        ' comando que carrega dados da tabela de usuário
        '=================================================================================================================
        Dim cmd13 As New SqlCommand
        cmd13.Connection = cn
        cmd13.CommandText = "select nome from usuarios where codigo=@pcodigo"
        ' Used only by operation "A", which reads the user code from the proposal row.
        cmd13.Parameters.Add("pcodigo", SqlDbType.Int)

        '=================================================================================================================
        ' comando que carrega dados da tabela de franquia
        '=================================================================================================================
        Dim cmd14 As New SqlCommand
        cmd14.Connection = cn
        cmd14.CommandText = "select * from a_franquia"

        '=================================================================================================================
        ' comando que carrega as coberturas do ramo
        '=================================================================================================================
        Dim cmd15 As New SqlCommand
        cmd15.Connection = cn
        ' Only the key and import id of each coverage of the branch are fetched, not the full
        ' coverage rows.
        cmd15.CommandText = "select chave,id_importacao from coberturas where cod_ramo=@pcod_ramo"
        cmd15.Parameters.Add("pcod_ramo", SqlDbType.Int)

        '=================================================================================================================
        ' comando que carrega coberturas anteriormente vinculadas ao item
        '=================================================================================================================
        Dim cmd16 As New SqlCommand
        cmd16.Connection = cn
        cmd16.CommandText = "select * from seg_itenscobertura where chaveitem=@pchaveitem"
        ' Filled later with a single item key, so only one item's linked coverages are loaded.
        cmd16.Parameters.Add("pchaveitem", SqlDbType.Int)

        '=================================================================================================================
        ' comando que carrega produtos
        '=================================================================================================================
        Dim cmd17 As New SqlCommand
        cmd17.Connection = cn
        ' Products join their insurer, and descricao_completa concatenates both descriptions, e.g.
        ' insurer "X" and product "Y" give "X - Y"; products whose insurer is missing are dropped
        ' by the inner join. Rows are sorted by insurer, then product.
        cmd17.CommandText = "select produtos.codigo, produtos.cod_seguradora, produtos.descricao as descricao_produto, seguradoras.descricao as descricao_seguradora, seguradoras.descricao + ' - ' +  produtos.descricao as descricao_completa " &
                        "from  produtos  inner join seguradoras on produtos.cod_seguradora=seguradoras.codigo " &
                        " where produtos.cod_ramo=@pcod_ramo " &
                        "order by  seguradoras.descricao,produtos.descricao"
        cmd17.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmd17.Parameters("pcod_ramo").Value = wn_codramo

        '=================================================================================================================
        ' preenchendo os dados
        '=================================================================================================================
        Try
            ' These first fills do not depend on any other table, so their order among themselves
            ' does not matter.
            da = New SqlDataAdapter(cmd0)
            da.Fill(ds.Tables("ProdutorCliente"))

            da = New SqlDataAdapter(cmd1)
            da.Fill(ds.Tables("TipoProposta"))

            da = New SqlDataAdapter(cmd3)
            da.Fill(ds.Tables("Seguradoras"))

            da = New SqlDataAdapter(cmd4)
            da.Fill(ds.Tables("seg_grupo"))

            '----------------------------------------------------------------------------------------

            da = New SqlDataAdapter(cmd6)
            ' The proposal must be loaded before the producers and before the "A" branch, which
            ' read cod_produtor, chavepasta and cod_usuario from its first row.
            da.Fill(ds.Tables("SegProposta"))

            da = New SqlDataAdapter(cmd7)
            da.Fill(ds.Tables("SegItem"))

            da = New SqlDataAdapter(cmd11)
            da.Fill(ds.Tables("a_truefalse"))

            da = New SqlDataAdapter(cmd12)
            da.Fill(ds.Tables("a_statusproposta"))

            ' estabelecer codigo do produtor na consulta
            If wn_chaveproposta <> 0 Then
                ' When an existing proposal was found, its producer code is copied into cmd2 so
                ' the producer list includes it.
                If ds.Tables("SegProposta").Rows.Count <> 0 Then
                    cmd2.Parameters("pcodprod").Value = ds.Tables("SegProposta").Rows(0)("cod_produtor")
                End If
            End If
            da = New SqlDataAdapter(cmd2)
            ' Producers are filled after the parameter step because cmd2's query may reference the
            ' proposal's producer.
            da.Fill(ds.Tables("Produtores"))

            ' The operation code decides where the folder key and the branch code come from; a
            ' code other than these three loads no folder or branch.
            Select Case wc_operacao
                Case "N"
                    '----------------------------------------------------------------------------------------
                    cmd5.Parameters("pchave").Value = wn_chavepasta
                    ' For "N" the folder comes from wn_chavepasta and the branch from wn_codramo
                    ' directly, independent of the folder row; the usuarios table stays empty.
                    da = New SqlDataAdapter(cmd5)
                    da.Fill(ds.Tables("SegPasta"))

                    '-----------------------------------------
                    cmd8.Parameters("pcodigo").Value = wn_codramo
                    da = New SqlDataAdapter(cmd8)
                    da.Fill(ds.Tables("Ramo"))

                    cmd9.Parameters("pcod_ramo").Value = wn_codramo
                    da = New SqlDataAdapter(cmd9)
                    da.Fill(ds.Tables("TipoEndosso"))

                    cmd10.Parameters("pcod_ramo").Value = wn_codramo
                    da = New SqlDataAdapter(cmd10)
                    da.Fill(ds.Tables("Produtos"))

                    cmd17.Parameters("pcod_ramo").Value = wn_codramo
                    da = New SqlDataAdapter(cmd17)
                    da.Fill(ds.Tables("seguradora_produto"))

                Case "NA"
                    '----------------------------------------------------------------------------------------
                    cmd5.Parameters("pchave").Value = wn_chavepasta
                    ' For "NA" the folder key comes from the argument, but the branch is read from
                    ' the folder row; if no folder matches, Rows(0) throws and the Catch below
                    ' empties the DataSet.
                    da = New SqlDataAdapter(cmd5)
                    da.Fill(ds.Tables("SegPasta"))

                    ' E.g. folder 12 with cod_ramo 3 loads branch 3 and, in the next steps, the
                    ' endorsement types, products and insurer-product list of branch 3, ignoring
                    ' wn_codramo.
                    cmd8.Parameters("pcodigo").Value = ds.Tables("SegPasta").Rows(0)("cod_ramo")
                    da = New SqlDataAdapter(cmd8)
                    da.Fill(ds.Tables("Ramo"))

                    cmd9.Parameters("pcod_ramo").Value = ds.Tables("SegPasta").Rows(0)("cod_ramo")
                    da = New SqlDataAdapter(cmd9)
                    da.Fill(ds.Tables("TipoEndosso"))

                    cmd10.Parameters("pcod_ramo").Value = ds.Tables("SegPasta").Rows(0)("cod_ramo")
                    da = New SqlDataAdapter(cmd10)
                    da.Fill(ds.Tables("Produtos"))

                    cmd17.Parameters("pcod_ramo").Value = ds.Tables("SegPasta").Rows(0)("cod_ramo")
                    da = New SqlDataAdapter(cmd17)
                    da.Fill(ds.Tables("seguradora_produto"))

                Case "A"
                    '----------------------------------------------------------------------------------------
                    cmd5.Parameters("pchave").Value = ds.Tables("SegProposta").Rows(0)("chavepasta")
                    ' For "A" everything is derived from the proposal: its chavepasta selects the
                    ' folder and that folder's cod_ramo selects the branch, so a missing proposal
                    ' or folder row throws and empties the result.
                    da = New SqlDataAdapter(cmd5)
                    da.Fill(ds.Tables("SegPasta"))

                    ' E.g. proposal 57 with chavepasta 12 loads folder 12; if that folder has
                    ' cod_ramo 3, branch 3 and its dependent tables are loaded here and below.
                    cmd8.Parameters("pcodigo").Value = ds.Tables("SegPasta").Rows(0)("cod_ramo")
                    da = New SqlDataAdapter(cmd8)
                    da.Fill(ds.Tables("Ramo"))

                    cmd9.Parameters("pcod_ramo").Value = ds.Tables("SegPasta").Rows(0)("cod_ramo")
                    da = New SqlDataAdapter(cmd9)
                    da.Fill(ds.Tables("TipoEndosso"))

                    cmd10.Parameters("pcod_ramo").Value = ds.Tables("SegPasta").Rows(0)("cod_ramo")
                    da = New SqlDataAdapter(cmd10)
                    da.Fill(ds.Tables("Produtos"))

                    '-----------------------------------------
                    cmd13.Parameters("pcodigo").Value = ds.Tables("SegProposta").Rows(0)("cod_usuario")
                    ' Only in this branch is the name of the user stored on the proposal loaded.
                    da = New SqlDataAdapter(cmd13)
                    da.Fill(ds.Tables("usuarios"))

                    cmd17.Parameters("pcod_ramo").Value = ds.Tables("SegPasta").Rows(0)("cod_ramo")
                    da = New SqlDataAdapter(cmd17)
                    ' Same insurer-product list as in the other branches, keyed by the folder's
                    ' branch.
                    da.Fill(ds.Tables("seguradora_produto"))

            End Select

            ' Franchise, coverage and item-coverage tables are loaded only when the branch row has
            ' codigo_tipo 1; otherwise they stay empty. If no Ramo row was loaded, Rows(0) throws
            ' and the Catch clears everything.
            If ds.Tables("Ramo").Rows(0)("codigo_tipo") = 1 Then

                da = New SqlDataAdapter(cmd14)
                ' The franchise list is not filtered by branch.
                da.Fill(ds.Tables("a_franquia"))

                ' The code read back from the Ramo row is the branch chosen in the Select Case, so
                ' coverages match the loaded branch.
                cmd15.Parameters("pcod_ramo").Value = ds.Tables("Ramo").Rows(0)("codigo")
                da = New SqlDataAdapter(cmd15)
                da.Fill(ds.Tables("Coberturas"))

                If ds.Tables("SegItem").Rows.Count <> 0 Then
                    ' Only the first loaded item's coverages are fetched, even when the proposal
                    ' has several items.
                    cmd16.Parameters("pchaveitem").Value = ds.Tables("SegItem").Rows(0)("chave")
                Else
                    ' With no items the parameter still gets a value, so the fill runs and
                    ' SegItemCobertura is filled with key 0.
                    cmd16.Parameters("pchaveitem").Value = 0
                End If

                da = New SqlDataAdapter(cmd16)
                da.Fill(ds.Tables("SegItemCobertura"))

            End If
        Catch ex As Exception
            ' Any failure removes every table, including those already filled, so callers can
            ' detect an error by the DataSet having no tables.
            ds.Tables.Clear()
        End Try

        ' On success all created tables are present, some possibly empty depending on the
        ' operation and the branch type.
        Return ds

    End Function
    ' ==============================================================================================
    ' função: retornar tabela com os itens do questionário de perfil
    ' ==============================================================================================
    Function dsSeguros_Perfilqitens(ByVal wc_registro As String, ByVal wn_chaveperfil As Integer) As DataTable
        Dim cn As New SqlConnection
        ' Same connection handling as above: Fill opens and closes the connection itself.
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataTable("retorno")
        Dim da As SqlDataAdapter

        '=================================================================================================================
        ' comando que carrega os itens do questionário de perfil
        '=================================================================================================================
        Dim cmd1 As New SqlCommand
        cmd1.Connection = cn
        ' Items are returned in their ordem sequence, which is the order the questionnaire
        ' presents.
        cmd1.CommandText = "select * from perfil_qitens where chave_qcabec=@pchave_qcabec order by ordem"
        cmd1.Parameters.Add("pchave_qcabec", SqlDbType.Int)
        cmd1.Parameters("pchave_qcabec").Value = wn_chaveperfil

        '=================================================================================================================
        ' preenchendo os dados
        '=================================================================================================================
        Try
            da = New SqlDataAdapter(cmd1)
            da.Fill(ds)
        Catch ex As Exception
            ' On failure the columns are removed, so a table with no columns signals an error
            ' while an empty table with columns means the questionnaire has no items.
            ds.Columns.Clear()
        End Try
        Return ds

    End Function
    ' ==============================================================================================
    ' função: retornar tabela com as respostas possíveis do questionário de perfil
    ' ==============================================================================================
    Function dsSeguros_Segitensperfilaux(ByVal wc_registro As String, ByVal wn_chaveperfil As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataTable("retorno")
        Dim da As SqlDataAdapter

        '=================================================================================================================
        ' comando que carrega as respostas das perguntas do questionário de perfil
        '=================================================================================================================
        Dim cmd1 As New SqlCommand
        cmd1.Connection = cn
        ' The subquery collects the questions of questionnaire wn_chaveperfil and returns all
        ' their possible answers, with the answer key renamed chave_resposta so it can be told
        ' apart from the question key.
        cmd1.CommandText = "select chave as chave_resposta,chave_pergunta,resposta from perfil_respostas where chave_pergunta in (select chave_pergunta from perfil_qitens where chave_qcabec=@pchave_qcabec)"
        cmd1.Parameters.Add("pchave_qcabec", SqlDbType.Int)
        cmd1.Parameters("pchave_qcabec").Value = wn_chaveperfil

        '=================================================================================================================
        ' preenchendo os dados
        '=================================================================================================================
        Try
            da = New SqlDataAdapter(cmd1)
            da.Fill(ds)
        Catch ex As Exception
            ' As in the items function, a table with no columns tells the caller that the query
            ' failed.
            ds.Columns.Clear()
        End Try
        Return ds

    End Function

End Module
