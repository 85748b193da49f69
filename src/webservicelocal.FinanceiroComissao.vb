' Loads into one DataSet every table a commission screen needs for one insurance proposal: lookup
' lists, the proposal's commission header, installment and split rows, its insurance installments,
' a commission calculation rule chosen by insurer, line or product, and the grade tables for that
' insurer and line. Every table is first registered by name through Criar_tabela. Each one is then
' filled by its own parameterized command, and all the commands share a single connection built by
' string_conexao. The fills run one after another inside one Try, and the calculation item queries
' take their key from the header row loaded just before them. Any failure leaves the caller with a
' DataSet that has no tables.
Imports System.Data.SqlClient

Partial Module webservicelocal

    ''' <summary>
    ''' The proposal code filters the com_* and seg_parcelas rows by cod_proposta and seg_proposta
    ''' by chave, and the client code filters accounts and cards. Insurer, line and product pick the
    ''' calculation header, while insurer and line also pick the grade rows.
    ''' </summary>
    Public Function dsFinanceiroSeguro_comissao(ByVal wc_registro As String, ByVal wn_codigoproposta As Integer, ByVal wn_codigocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_ramo As Integer, ByVal wn_produto As Integer) As DataSet

        Dim oconexao As New SqlConnection
        ' The connection is never opened here. SqlDataAdapter.Fill opens a closed connection and
        ' closes it again after each call, so each fill below uses its own round trip.
        oconexao.ConnectionString = string_conexao(wc_registro)

        Dim objDataSet As New DataSet

        ' Every fill later looks up its target with objDataSet.Tables(name), so each name used
        ' there must be registered here first. If a name were missing, that lookup would find no
        ' table, the fill would throw, and the Catch would discard everything.
        Criar_tabela("com_status", objDataSet)
        Criar_tabela("ramos", objDataSet)
        Criar_tabela("clientes_contas", objDataSet)
        Criar_tabela("clientes_cartoes", objDataSet)
        Criar_tabela("a_pessoa", objDataSet)
        Criar_tabela("seg_formapag", objDataSet)
        Criar_tabela("a_banco", objDataSet)
        Criar_tabela("a_bandeiracartao", objDataSet)
        Criar_tabela("produtores", objDataSet)
        Criar_tabela("com_tipolanca", objDataSet)
        Criar_tabela("com_dc", objDataSet)
        Criar_tabela("com_tipoextra", objDataSet)
        Criar_tabela("parametros_fichaseguro", objDataSet)
        Criar_tabela("parametros_opcoes", objDataSet)

        ' These three tables and seg_parcelas hold the rows of the one proposal. The remaining
        ' blocks hold the calculation rule and the proposal and grade data.
        Criar_tabela("com_cabec", objDataSet)
        Criar_tabela("com_parcelas", objDataSet)
        Criar_tabela("com_rateio", objDataSet)

        Criar_tabela("seg_parcelas", objDataSet)

        Criar_tabela("com_calculocabec", objDataSet)
        Criar_tabela("com_calculoitem", objDataSet)
        Criar_tabela("com_calculoitemdif", objDataSet)

        Criar_tabela("seg_proposta", objDataSet)
        Criar_tabela("grade", objDataSet)
        Criar_tabela("grade_comissao", objDataSet)

        ' A single adapter variable is reused, and each fill replaces it with a new adapter bound
        ' to the next command.
        Dim oAdapter As SqlDataAdapter
        Dim ocmd_com_status As New SqlCommand : ocmd_com_status.Connection = oconexao : ocmd_com_status.CommandText = "select * from com_status order by codigo"
        ' Only the row for the given line code is loaded, not the whole list.
        Dim ocmd_ramos As New SqlCommand : ocmd_ramos.Connection = oconexao : ocmd_ramos.CommandText = "select * from ramos where codigo=@pcodigo"
        ocmd_ramos.Parameters.Add("pcodigo", SqlDbType.Int) : ocmd_ramos.Parameters("pcodigo").Value = wn_ramo

        ' Accounts and cards each get their own parameter object even though both take the same
        ' client code, because a SqlParameter can belong to only one command.
        Dim ocmd_clientes_contas As New SqlCommand : ocmd_clientes_contas.Connection = oconexao : ocmd_clientes_contas.CommandText = "select * from clientes_contas where codcli=@pcodcli order by chave"
        ocmd_clientes_contas.Parameters.Add("pcodcli", SqlDbType.Int) : ocmd_clientes_contas.Parameters("pcodcli").Value = wn_codigocliente

        Dim ocmd_clientes_cartoes As New SqlCommand : ocmd_clientes_cartoes.Connection = oconexao : ocmd_clientes_cartoes.CommandText = "select * from clientes_cartoes where codcli=@pcodcli order by chave"
        ocmd_clientes_cartoes.Parameters.Add("pcodcli", SqlDbType.Int) : ocmd_clientes_cartoes.Parameters("pcodcli").Value = wn_codigocliente

        Dim ocmd_a_pessoa As New SqlCommand : ocmd_a_pessoa.Connection = oconexao : ocmd_a_pessoa.CommandText = "select * from a_pessoa order by codigo"
        Dim ocmd_seg_formapag As New SqlCommand : ocmd_seg_formapag.Connection = oconexao : ocmd_seg_formapag.CommandText = "select * from seg_formapag order by codigo"
        Dim ocmd_a_banco As New SqlCommand : ocmd_a_banco.Connection = oconexao : ocmd_a_banco.CommandText = "select * from a_banco order by descricao"
        Dim ocmd_a_bandeiracartao As New SqlCommand : ocmd_a_bandeiracartao.Connection = oconexao : ocmd_a_bandeiracartao.CommandText = "select * from a_bandeiracartao order by descricao"

        Dim ocmd_produtores As New SqlCommand : ocmd_produtores.Connection = oconexao : ocmd_produtores.CommandText = "select * from produtores order by corretora desc,nome"

        Dim ocmd_com_tipolanca As New SqlCommand : ocmd_com_tipolanca.Connection = oconexao : ocmd_com_tipolanca.CommandText = "select * from com_tipolanca order by codigo"
        Dim ocmd_com_dc As New SqlCommand : ocmd_com_dc.Connection = oconexao : ocmd_com_dc.CommandText = "select * from com_dc"
        Dim ocmd_com_tipoextra As New SqlCommand : ocmd_com_tipoextra.Connection = oconexao : ocmd_com_tipoextra.CommandText = "select * from com_tipoextra order by descricao"
        ' Only the tab_pl column is read, yet the result goes into the table registered as
        ' parametros_fichaseguro.
        Dim ocmd_tab_pl As New SqlCommand : ocmd_tab_pl.Connection = oconexao : ocmd_tab_pl.CommandText = "select tab_pl from parametros_fichaseguro"
        ' Only the option with codigo 1 is loaded, with just its codigo and valor columns.
        Dim ocmd_parametros_opcoes As New SqlCommand : ocmd_parametros_opcoes.Connection = oconexao : ocmd_parametros_opcoes.CommandText = "select codigo,valor from parametros_opcoes where codigo=1"

        ' The cast adds an empty text column named parcelamento to every header row. A CAST to
        ' varchar without a length gives varchar(30) in SQL Server, so that column holds at most
        ' 30 characters.
        Dim ocmd_com_cabec As New SqlCommand : ocmd_com_cabec.Connection = oconexao : ocmd_com_cabec.CommandText = "select *,cast('' as varchar) as parcelamento from com_cabec where cod_proposta=@pcod_proposta order by codigo"
        ocmd_com_cabec.Parameters.Add("pcod_proposta", SqlDbType.Int) : ocmd_com_cabec.Parameters("pcod_proposta").Value = wn_codigoproposta
        Dim ocmd_com_parcelas As New SqlCommand : ocmd_com_parcelas.Connection = oconexao : ocmd_com_parcelas.CommandText = "select * from com_parcelas where cod_proposta=@pcod_proposta order by codigo"
        ocmd_com_parcelas.Parameters.Add("pcod_proposta", SqlDbType.Int) : ocmd_com_parcelas.Parameters("pcod_proposta").Value = wn_codigoproposta
        Dim ocmd_com_rateio As New SqlCommand : ocmd_com_rateio.Connection = oconexao : ocmd_com_rateio.CommandText = "select * from com_rateio where cod_proposta=@pcod_proposta order by codigo"
        ocmd_com_rateio.Parameters.Add("pcod_proposta", SqlDbType.Int) : ocmd_com_rateio.Parameters("pcod_proposta").Value = wn_codigoproposta

        ' Same technique as the header: each insurance installment row gets an empty descricao
        ' column of type varchar(30).
        Dim ocmd_seg_parcelas As New SqlCommand : ocmd_seg_parcelas.Connection = oconexao : ocmd_seg_parcelas.CommandText = "select *,cast('' as varchar) as descricao from seg_parcelas where cod_proposta=@pcod_proposta order by codigo"
        ocmd_seg_parcelas.Parameters.Add("pcod_proposta", SqlDbType.Int) : ocmd_seg_parcelas.Parameters("pcod_proposta").Value = wn_codigoproposta

        Dim ocmd_com_calculocabec As New SqlCommand : ocmd_com_calculocabec.Connection = oconexao
        ' A rule row matches by insurer (cod_tipo 1), by insurer and line (cod_tipo 2) or by
        ' product (cod_tipo 3). The descending order with top 1 keeps only the highest matching
        ' type. For example, with a type 1 row for insurer 5 and a type 3 row for product 12, a
        ' call with insurer 5 and product 12 returns the type 3 row. Ties within one type have no
        ' defined order.
        ocmd_com_calculocabec.CommandText = "select top 1 * from com_calculocabec where ((cod_tipo=1 and cod_seguradora=@pseguradora) or (cod_tipo=2 and cod_seguradora=@pseguradora and cod_ramo=@pramo) or (cod_tipo=3 and cod_produto=@pproduto)) order by cod_tipo desc"
        ocmd_com_calculocabec.Parameters.Add("pseguradora", SqlDbType.Int)
        ocmd_com_calculocabec.Parameters.Add("pramo", SqlDbType.Int)
        ocmd_com_calculocabec.Parameters.Add("pproduto", SqlDbType.Int)
        ocmd_com_calculocabec.Parameters("pseguradora").Value = wn_seguradora
        ocmd_com_calculocabec.Parameters("pramo").Value = wn_ramo
        ocmd_com_calculocabec.Parameters("pproduto").Value = wn_produto

        ' The item and difference commands get their parameter but no value here, because the
        ' value is only known once the header fill has run.
        Dim ocmd_com_calculoitem As New SqlCommand : ocmd_com_calculoitem.Connection = oconexao : ocmd_com_calculoitem.CommandText = "select * from com_calculoitem where cod_cabec=@pcod_cabec"
        ocmd_com_calculoitem.Parameters.Add("pcod_cabec", SqlDbType.Int)
        Dim ocmd_com_calculoitemdif As New SqlCommand : ocmd_com_calculoitemdif.Connection = oconexao : ocmd_com_calculoitemdif.CommandText = "select * from com_calculoitemdif where cod_cabec=@pcod_cabec"
        ocmd_com_calculoitemdif.Parameters.Add("pcod_cabec", SqlDbType.Int)
        ' The proposal record is keyed by chave, while the commission tables above use
        ' cod_proposta. Both receive the same proposal code.
        Dim ocmd_seg_proposta As New SqlCommand : ocmd_seg_proposta.Connection = oconexao : ocmd_seg_proposta.CommandText = "select * from seg_proposta where chave=@pchave"
        ocmd_seg_proposta.Parameters.Add("pchave", SqlDbType.Int) : ocmd_seg_proposta.Parameters("pchave").Value = wn_codigoproposta

        Dim ocmd_grade As New SqlCommand : ocmd_grade.Connection = oconexao : ocmd_grade.CommandText = "select * from grade where cod_ramo=@pcod_ramo and cod_seguradora=@pcod_seguradora order by descricao"
        ocmd_grade.Parameters.Add("pcod_ramo", SqlDbType.Int) : ocmd_grade.Parameters("pcod_ramo").Value = wn_ramo
        ocmd_grade.Parameters.Add("pcod_seguradora", SqlDbType.Int) : ocmd_grade.Parameters("pcod_seguradora").Value = wn_seguradora
        ' The join applies the same line and insurer filter as the grade query, so grade_comissao
        ' holds the commission rows of exactly the grades loaded into grade. They are ordered by
        ' installment number across all of those grades.
        Dim ocmd_grade_comissao As New SqlCommand : ocmd_grade_comissao.Connection = oconexao : ocmd_grade_comissao.CommandText = "select grade_comissao.* from grade_comissao inner join grade on grade_comissao.cod_grade=grade.codigo where grade.cod_ramo=@pcod_ramo and grade.cod_seguradora=@pcod_seguradora order by grade_comissao.nparcela"
        ocmd_grade_comissao.Parameters.Add("pcod_ramo", SqlDbType.Int) : ocmd_grade_comissao.Parameters("pcod_ramo").Value = wn_ramo
        ocmd_grade_comissao.Parameters.Add("pcod_seguradora", SqlDbType.Int) : ocmd_grade_comissao.Parameters("pcod_seguradora").Value = wn_seguradora

        ' The fills run in the order below. The calculation items must come after com_calculocabec
        ' because they read its first row.
        Try

            oAdapter = New SqlDataAdapter(ocmd_com_status)
            oAdapter.Fill(objDataSet.Tables("com_status"))

            oAdapter = New SqlDataAdapter(ocmd_ramos)
            oAdapter.Fill(objDataSet.Tables("ramos"))

            oAdapter = New SqlDataAdapter(ocmd_clientes_contas)
            oAdapter.Fill(objDataSet.Tables("clientes_contas"))

            oAdapter = New SqlDataAdapter(ocmd_clientes_cartoes)
            oAdapter.Fill(objDataSet.Tables("clientes_cartoes"))

            oAdapter = New SqlDataAdapter(ocmd_a_pessoa)
            oAdapter.Fill(objDataSet.Tables("a_pessoa"))

            oAdapter = New SqlDataAdapter(ocmd_seg_formapag)
            oAdapter.Fill(objDataSet.Tables("seg_formapag"))

            oAdapter = New SqlDataAdapter(ocmd_a_banco)
            oAdapter.Fill(objDataSet.Tables("a_banco"))

            oAdapter = New SqlDataAdapter(ocmd_a_bandeiracartao)
            oAdapter.Fill(objDataSet.Tables("a_bandeiracartao"))

            oAdapter = New SqlDataAdapter(ocmd_produtores)
            oAdapter.Fill(objDataSet.Tables("produtores"))

            oAdapter = New SqlDataAdapter(ocmd_com_tipolanca)
            oAdapter.Fill(objDataSet.Tables("com_tipolanca"))

            oAdapter = New SqlDataAdapter(ocmd_com_dc)
            oAdapter.Fill(objDataSet.Tables("com_dc"))

            oAdapter = New SqlDataAdapter(ocmd_com_tipoextra)
            oAdapter.Fill(objDataSet.Tables("com_tipoextra"))

            oAdapter = New SqlDataAdapter(ocmd_tab_pl)
            oAdapter.Fill(objDataSet.Tables("parametros_fichaseguro"))

            oAdapter = New SqlDataAdapter(ocmd_parametros_opcoes)
            oAdapter.Fill(objDataSet.Tables("parametros_opcoes"))

            oAdapter = New SqlDataAdapter(ocmd_com_cabec)
            oAdapter.Fill(objDataSet.Tables("com_cabec"))

            oAdapter = New SqlDataAdapter(ocmd_com_parcelas)
            oAdapter.Fill(objDataSet.Tables("com_parcelas"))

            oAdapter = New SqlDataAdapter(ocmd_com_rateio)
            oAdapter.Fill(objDataSet.Tables("com_rateio"))

            oAdapter = New SqlDataAdapter(ocmd_seg_parcelas)
            oAdapter.Fill(objDataSet.Tables("seg_parcelas"))

            oAdapter = New SqlDataAdapter(ocmd_com_calculocabec)
            oAdapter.Fill(objDataSet.Tables("com_calculocabec"))
            ' When no rule matches, com_calculoitem and com_calculoitemdif stay as empty
            ' registered tables. Rows(0) is the single row that top 1 can return, and its codigo
            ' keys both detail queries.
            If objDataSet.Tables("com_calculocabec").Rows.Count <> 0 Then
                ocmd_com_calculoitem.Parameters("pcod_cabec").Value = objDataSet.Tables("com_calculocabec").Rows(0).Item("codigo")
                oAdapter = New SqlDataAdapter(ocmd_com_calculoitem)
                oAdapter.Fill(objDataSet.Tables("com_calculoitem"))
                ocmd_com_calculoitemdif.Parameters("pcod_cabec").Value = objDataSet.Tables("com_calculocabec").Rows(0).Item("codigo")
                oAdapter = New SqlDataAdapter(ocmd_com_calculoitemdif)
                oAdapter.Fill(objDataSet.Tables("com_calculoitemdif"))
            End If

            ' The proposal, grade and grade commission fills come after the calculation block, so
            ' an error there also discards the rule that was already loaded.
            oAdapter = New SqlDataAdapter(ocmd_seg_proposta)
            oAdapter.Fill(objDataSet.Tables("seg_proposta"))

            oAdapter = New SqlDataAdapter(ocmd_grade)
            oAdapter.Fill(objDataSet.Tables("grade"))

            oAdapter = New SqlDataAdapter(ocmd_grade_comissao)
            oAdapter.Fill(objDataSet.Tables("grade_comissao"))

        Catch ex As Exception
            ' Clear removes the tables themselves, not just their rows, so tables loaded before
            ' the error are lost too. The exception is not passed on, and the caller can only
            ' detect the failure by finding no tables.
            objDataSet.Tables.Clear()
        End Try

        ' On success every registered table is present, even those that stayed empty, such as the
        ' calculation items when no rule matched.
        Return objDataSet

    End Function

End Module
