' Builds the DataSets that feed an insurance-proposal sheet. Each function opens its own
' connection from string_conexao(wc_registro) and runs parameterised SELECTs keyed by the proposal
' code wn_codproposta. dsFichaSeguroPrincipal collects the proposal header, its client, the item
' coverages and clauses, extra fields, installments, commission and some reference lists, and can
' first store the sheet's layout options. dsFichaSeguroAuto, dsFichaSeguroReLocal and
' dsFichaSeguroReDescricao each return only the per-item detail for one kind of item. Tables are
' pre-created with criar_tabela and filled by SqlDataAdapter, and any exception during the reads
' leaves the caller with a DataSet that has no tables rather than an error.
Imports System.Data.SqlClient

Partial Module webservicelocal
    ''' <summary>
    ''' Returns the main sheet data for proposal wn_codproposta. When wl_salvarpadrao is True, it
    ''' first writes the first row of tbParametros into parametros_fichaseguro. tbParametros must
    ''' have a row 0 with every column read below, whatever the flag is, because those reads run
    ''' outside any Try and an empty table throws straight to the caller.
    ''' </summary>
    Function dsFichaSeguroPrincipal(wc_registro As String, wn_codproposta As Integer, wl_salvarpadrao As Boolean, tbParametros As DataTable) As DataSet
        Dim cn As New SqlConnection
        ' All commands below share this one connection, and it is never held open across the
        ' reads.
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet
        ' The later lookups by name, such as ds.Tables("qtdsinistros") and each Fill target, rely
        ' on criar_tabela having put a table under each of these names into ds. If a name is
        ' missing here, the matching Fill or Columns.Add fails.
        criar_tabela("seg_proposta", ds)
        criar_tabela("clientes", ds)
        criar_tabela("clientes_enderecos", ds)
        criar_tabela("clientes_fones", ds)
        criar_tabela("clientes_internet", ds)
        criar_tabela("coberturas", ds)
        criar_tabela("clausulas", ds)
        criar_tabela("capa_campos", ds)
        criar_tabela("item_campos", ds)
        criar_tabela("seg_parcelas", ds)
        criar_tabela("com_cabec", ds)
        criar_tabela("com_parcelas", ds)
        criar_tabela("seg_formapag", ds)
        criar_tabela("a_banco", ds)
        criar_tabela("a_bandeiracartao", ds)
        criar_tabela("sinistro_processo", ds)
        criar_tabela("qtdsinistros", ds)
        criar_tabela("ramos", ds)
        ' qtdsinistros gets exactly one row seeded with 0, so a claim count is present even when
        ' the pasta has no claims. The loop near the end only overwrites it when a claim group's
        ' origin matches this proposal.
        ds.Tables("qtdsinistros").Columns.Add("qtd", GetType(Integer))
        ds.Tables("qtdsinistros").Rows.Add()
        ds.Tables("qtdsinistros").Rows(0)("qtd") = 0

        Dim cm_amd As New SqlCommand
        Dim da As SqlDataAdapter
        cm_amd.Connection = cn
        ' The UPDATE has no WHERE clause, so it sets these 27 columns on every row of
        ' parametros_fichaseguro at once.
        cm_amd.CommandText =
            "update parametros_fichaseguro " +
            "set tituloficha=@ptituloficha," +
            "rodape=@prodape," +
            "assinatura=@passinatura," +
            "parcelas=@pparcelas," +
            "premios=@ppremios," +
            "comissao=@pcomissao," +
            "parcelascomissao=@pparcelascomissao," +
            "obscapa=@pobscapa," +
            "obsitem=@pobsitem," +
            "perfil=@pperfil," +
            "coberturas=@pcoberturas," +
            "clausulas=@pclausulas," +
            "condutores=@pcondutores," +
            "acessorios=@pacessorios," +
            "extracapa=@pextracapa," +
            "extraitem=@pextraitem," +
            "dependentes=@pdependentes," +
            "alteracoes=@palteracoes," +
            "beneficiarios=@pbeneficiarios," +
            "locador=@plocador," +
            "locatario=@plocatario," +
            "imobiliaria=@pimobiliaria," +
            "acompanhante=@pacompanhante," +
            "enderecos=@penderecos," +
            "emails=@pemails," +
            "fones=@pfones," +
            "detalhes=@pdetalhes"
        ' Each parameter is declared as VarChar with no size. The values are assigned in the With
        ' block below, before the flag is checked.
        cm_amd.Parameters.Add("ptituloficha", SqlDbType.VarChar)
        cm_amd.Parameters.Add("prodape", SqlDbType.VarChar)
        cm_amd.Parameters.Add("passinatura", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pparcelas", SqlDbType.VarChar)
        cm_amd.Parameters.Add("ppremios", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pcomissao", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pparcelascomissao", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pobscapa", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pobsitem", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pperfil", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pcoberturas", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pclausulas", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pcondutores", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pacessorios", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pextracapa", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pextraitem", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pdependentes", SqlDbType.VarChar)
        cm_amd.Parameters.Add("palteracoes", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pbeneficiarios", SqlDbType.VarChar)
        cm_amd.Parameters.Add("plocador", SqlDbType.VarChar)
        cm_amd.Parameters.Add("plocatario", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pimobiliaria", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pacompanhante", SqlDbType.VarChar)
        cm_amd.Parameters.Add("penderecos", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pemails", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pfones", SqlDbType.VarChar)
        cm_amd.Parameters.Add("pdetalhes", SqlDbType.VarChar)

        ' Only the first row of tbParametros is used; any further rows are ignored. Column values
        ' are passed as they are, including DBNull.
        With tbParametros.Rows(0)
            cm_amd.Parameters("ptituloficha").Value = .Item("tituloficha")
            cm_amd.Parameters("prodape").Value = .Item("rodape")
            cm_amd.Parameters("passinatura").Value = .Item("assinatura")
            cm_amd.Parameters("pparcelas").Value = .Item("parcelas")
            cm_amd.Parameters("ppremios").Value = .Item("premios")
            cm_amd.Parameters("pcomissao").Value = .Item("comissao")
            cm_amd.Parameters("pparcelascomissao").Value = .Item("parcelascomissao")
            cm_amd.Parameters("pobscapa").Value = .Item("obscapa")
            cm_amd.Parameters("pobsitem").Value = .Item("obsitem")
            cm_amd.Parameters("pperfil").Value = .Item("perfil")
            cm_amd.Parameters("pcoberturas").Value = .Item("coberturas")
            cm_amd.Parameters("pclausulas").Value = .Item("clausulas")
            cm_amd.Parameters("pcondutores").Value = .Item("condutores")
            cm_amd.Parameters("pacessorios").Value = .Item("acessorios")
            cm_amd.Parameters("pextracapa").Value = .Item("extracapa")
            cm_amd.Parameters("pextraitem").Value = .Item("extraitem")
            cm_amd.Parameters("pdependentes").Value = .Item("dependentes")
            cm_amd.Parameters("palteracoes").Value = .Item("alteracoes")
            cm_amd.Parameters("pbeneficiarios").Value = .Item("beneficiarios")
            cm_amd.Parameters("plocador").Value = .Item("locador")
            cm_amd.Parameters("plocatario").Value = .Item("locatario")
            cm_amd.Parameters("pimobiliaria").Value = .Item("imobiliaria")
            cm_amd.Parameters("pacompanhante").Value = .Item("acompanhante")
            cm_amd.Parameters("penderecos").Value = .Item("enderecos")
            cm_amd.Parameters("pemails").Value = .Item("emails")
            cm_amd.Parameters("pfones").Value = .Item("fones")
            cm_amd.Parameters("pdetalhes").Value = .Item("detalhes")
        End With

        Dim cm_proposta As New SqlCommand
        cm_proposta.Connection = cn
        ' Header query. The inner joins require the proposal's pasta, ramo, tipoproposta,
        ' produtor, seguradora and grupo rows to exist; otherwise no row comes back, and the
        ' Rows(0) read further down throws. Only a_tipoendosso is a left join, so
        ' tipoendosso_descricao can be null for proposals without an endorsement type.
        cm_proposta.CommandText = "select " +
                                "seg_proposta.chavepasta," +
                                "seg_proposta.chaveorigem," +
                                "seg_proposta.cmp_endosso," +
                                "seg_proposta.cod_tipoproposta," +
                                "seg_proposta.numeropasta," +
                                "seg_proposta.renovar," +
                                "seg_proposta.dtiniciovig," +
                                "seg_proposta.dtfinalvig," +
                                "seg_proposta.dtemissao," +
                                "seg_proposta.nproposta," +
                                "seg_proposta.napolice," +
                                "seg_proposta.nendosso," +
                                "seg_proposta.descricaoseguro," +
                                "seg_proposta.obs," +
                                "seg_pasta.codcli," +
                                "a_tipoproposta.descricao as tipoproposta_descricao," +
                                "produtores.nome as nome_produtor," +
                                "seguradoras.descricao as seguradora_descricao," +
                                "ramos.descricao as ramo_descricao," +
                                "seg_grupo.descricao as grupo_descricao," +
                                "a_tipoendosso.descricao as tipoendosso_descricao " +
                                "from seg_proposta " +
                                "inner join seg_pasta on seg_proposta.chavepasta = seg_pasta.chave " +
                                "inner join ramos on seg_pasta.cod_ramo = ramos.codigo " +
                                "inner join a_tipoproposta on seg_proposta.cod_tipoproposta = a_tipoproposta.codigo " +
                                "inner join produtores on seg_proposta.cod_produtor = produtores.codprod " +
                                "inner join seguradoras on seg_proposta.cod_seguradora = seguradoras.codigo " +
                                "inner join seg_grupo on seg_proposta.cod_grupo = seg_grupo.codigo " +
                                "left join a_tipoendosso on seg_proposta.cod_tipoendosso = a_tipoendosso.codigo " +
                                "where seg_proposta.chave = @pchave"
        cm_proposta.Parameters.Add("pchave", SqlDbType.Int)
        ' The proposal key is known on entry, so it is bound here. The client and claim parameters
        ' are bound only after the header row has been read.
        cm_proposta.Parameters("pchave").Value = wn_codproposta
        Dim cm_cliente As New SqlCommand
        cm_cliente.Connection = cn
        ' pcodcli stays unbound here and later receives codcli from the header row. Because of the
        ' six inner joins to lookup tables, a client whose sexo, ecivil, profissao, atividade,
        ' renda or tipodoc code has no match gives an empty clientes table, with no exception.
        cm_cliente.CommandText =
            "select " +
            "clientes.*," +
            "a_sexo.descricao as sexo_descricao," +
            "a_ecivil.descricao as ecivil_descricao," +
            "a_profissao.descricao as profissao_descricao," +
            "a_atividade.descricao as atividade_descricao," +
            "a_renda.descricao as renda_descricao," +
            "a_tipodoc.descricao as tipodoc_descricao " +
            "from clientes " +
            "inner join a_sexo on clientes.codsexo = a_sexo.codigo " +
            "inner join a_ecivil on clientes.codecivil = a_ecivil.codigo " +
            "inner join a_profissao on clientes.codprofissao = a_profissao.codigo " +
            "inner join a_atividade on clientes.codatividade = a_atividade.codigo " +
            "inner join a_renda on clientes.codrenda = a_renda.codigo " +
            "inner join a_tipodoc on clientes.codtipodoc = a_tipodoc.codigo " +
            "where clientes.codcli = @pcodcli"
        cm_cliente.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cm_enderecos As New SqlCommand
        cm_enderecos.Connection = cn
        ' Addresses are sorted with the highest padrao value first and then by the endereco text.
        ' An address whose codtipoendereco has no a_endereco row is dropped.
        cm_enderecos.CommandText =
            "select " +
            "clientes_enderecos.endereco," +
            "clientes_enderecos.bairro," +
            "clientes_enderecos.cidade," +
            "clientes_enderecos.estado," +
            "clientes_enderecos.cep," +
            "clientes_enderecos.padrao," +
            "a_endereco.descricao as tipoendereco_descricao " +
            "from clientes_enderecos " +
            "inner join a_endereco on clientes_enderecos.codtipoendereco = a_endereco.codigo " +
            "where clientes_enderecos.codcli = @pcodcli " +
            "order by padrao desc,endereco"
        cm_enderecos.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cm_fones As New SqlCommand
        cm_fones.Connection = cn
        ' Phones are sorted by their type description. Phones with an unknown codtipofone are
        ' dropped by the inner join.
        cm_fones.CommandText =
            "select " +
            "clientes_fones.fone," +
            "clientes_fones.obs," +
            "a_fone.descricao as tipofone_descricao " +
            "from clientes_fones " +
            "inner join a_fone on clientes_fones.codtipofone = a_fone.codigo " +
            "where clientes_fones.codcli = @pcodcli " +
            "order by a_fone.descricao"
        cm_fones.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cm_internet As New SqlCommand
        cm_internet.Connection = cn
        ' Internet contacts are sorted by their type description. Only rows whose codtipointernet
        ' exists in a_internet are returned.
        cm_internet.CommandText =
            "select " +
            "clientes_internet.internet," +
            "a_internet.descricao as tipointernet_descricao " +
            "from clientes_internet " +
            "inner join a_internet on clientes_internet.codtipointernet = a_internet.codigo " +
            "where clientes_internet.codcli = @pcodcli " +
            "order by a_internet.descricao"
        cm_internet.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cm_coberturas As New SqlCommand
        cm_coberturas.Connection = cn
        ' Coverages for every item of the proposal. seg_itens.chave is returned so each row can be
        ' matched to its item. Sorting is by the coverage's ordem across all items, not grouped by
        ' item.
        cm_coberturas.CommandText =
            "select " +
            "coberturas.descricao as cobertura_descricao," +
            "seg_itenscobertura.valoris," +
            "seg_itenscobertura.premio," +
            "seg_itenscobertura.franquia," +
            "seg_itenscobertura.obs," +
            "seg_itens.chave " +
            "from seg_itens " +
            "inner join seg_itenscobertura on seg_itens.chave = seg_itenscobertura.chaveitem " +
            "inner join coberturas on seg_itenscobertura.chavecobertura = coberturas.chave " +
            "where seg_itens.chaveproposta = @pchave " +
            "order by coberturas.ordem"
        cm_coberturas.Parameters.Add("pchave", SqlDbType.Int)
        cm_coberturas.Parameters("pchave").Value = wn_codproposta
        Dim cm_clausulas As New SqlCommand
        cm_clausulas.Connection = cn
        ' Clauses follow the same pattern as coverages: one row per item-clause link, carrying the
        ' item key, sorted by the clause's ordem.
        cm_clausulas.CommandText =
            "select " +
            "clausulas.descricao as clausula_descricao," +
            "seg_itensclausula.obs," +
            "seg_itens.chave " +
            "from seg_itens " +
            "inner join seg_itensclausula on seg_itens.chave = seg_itensclausula.chaveitem " +
            "inner join clausulas on seg_itensclausula.chaveclausula = clausulas.chave " +
            "where seg_itens.chaveproposta = @pchave " +
            "order by clausulas.ordem"
        cm_clausulas.Parameters.Add("pchave", SqlDbType.Int)
        cm_clausulas.Parameters("pchave").Value = wn_codproposta
        Dim cm_capacampos As New SqlCommand
        cm_capacampos.Connection = cn
        ' Extra header fields are tied to the proposal directly through capa_campos.codproposta.
        ' Item fields, below, reach the proposal through seg_itens. codtipo is returned next to
        ' each literal, presumably so the caller can tell whether descricao or data carries the
        ' value.
        cm_capacampos.CommandText =
            "select " +
            "capa_campos.descricao," +
            "capa_campos.data," +
            "a_camposcapa.descricao as literal," +
            "a_camposcapa.codtipo " +
            "from capa_campos " +
            "inner join a_camposcapa on capa_campos.codcampo=a_camposcapa.codigo " +
            "where capa_campos.codproposta = @pchave " +
            "order by a_camposcapa.descricao"
        cm_capacampos.Parameters.Add("pchave", SqlDbType.Int)
        cm_capacampos.Parameters("pchave").Value = wn_codproposta
        Dim cm_itemcampos As New SqlCommand
        cm_itemcampos.Connection = cn
        ' Extra item fields carry seg_itens.chave, so each value can be matched to its item.
        cm_itemcampos.CommandText =
            "select " +
            "item_campos.descricao," +
            "item_campos.data," +
            "a_campositem.descricao as literal," +
            "a_campositem.codtipo," +
            "seg_itens.chave " +
            "from item_campos " +
            "inner join seg_itens on item_campos.coditem=seg_itens.chave " +
            "inner join a_campositem on item_campos.codcampo=a_campositem.codigo " +
            "where seg_itens.chaveproposta = @pchave " +
            "order by a_campositem.descricao"
        cm_itemcampos.Parameters.Add("pchave", SqlDbType.Int)
        cm_itemcampos.Parameters("pchave").Value = wn_codproposta
        Dim cm_parcelas As New SqlCommand
        cm_parcelas.Connection = cn
        ' Adds an empty varchar column named descricao to every installment row; nothing in this
        ' function fills it. Rows are sorted by cod_cabec and then by nparcela.
        cm_parcelas.CommandText =
            "select " +
            "*," +
            "cast('' as varchar) as descricao " +
            "from seg_parcelas " +
            "where cod_proposta=@pcod_proposta " +
            "order by cod_cabec,nparcela"
        cm_parcelas.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cm_parcelas.Parameters("pcod_proposta").Value = wn_codproposta
        Dim cm_comissao As New SqlCommand
        cm_comissao.Connection = cn
        ' Commission header rows for the proposal, unsorted.
        cm_comissao.CommandText =
            "select " +
            "* " +
            "from com_cabec " +
            "where cod_proposta=@pcod_proposta"
        cm_comissao.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cm_comissao.Parameters("pcod_proposta").Value = wn_codproposta
        Dim cm_comparcelas As New SqlCommand
        cm_comparcelas.Connection = cn
        ' Commission installments, sorted by nparcela only.
        cm_comparcelas.CommandText =
            "select " +
            "* " +
            "from com_parcelas " +
            "where cod_proposta=@pcod_proposta " +
            "order by nparcela"
        cm_comparcelas.Parameters.Add("pcod_proposta", SqlDbType.Int)
        cm_comparcelas.Parameters("pcod_proposta").Value = wn_codproposta
        Dim cm_formapag As New SqlCommand
        cm_formapag.Connection = cn
        ' seg_formapag, a_banco and a_bandeiracartao are read in full, with no filter by proposal,
        ' so their size does not depend on wn_codproposta.
        cm_formapag.CommandText =
            "select " +
            "* " +
            "from seg_formapag"
        Dim cm_banco As New SqlCommand
        cm_banco.Connection = cn
        cm_banco.CommandText =
            "select " +
            "* " +
            "from a_banco"
        Dim cm_bandeiracartao As New SqlCommand
        cm_bandeiracartao.Connection = cn
        cm_bandeiracartao.CommandText =
            "select " +
            "* " +
            "from a_bandeiracartao"
        Dim cm_sinistros As New SqlCommand
        cm_sinistros.Connection = cn
        ' Counts claims per chaveorigem over every proposal in the same pasta, not just this one.
        ' pchavepasta is bound from the header row after the header is filled.
        cm_sinistros.CommandText =
            "select " +
            "count(sinistro_processo.codigo) as qtdsinistros,seg_proposta.chaveorigem " +
            "from sinistro_processo " +
            "inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave " +
            "where seg_proposta.chavepasta=@pchavepasta " +
            "group by seg_proposta.chaveorigem"
        cm_sinistros.Parameters.Add("pchavepasta", SqlDbType.Int)
        Dim cm_ramo As New SqlCommand
        cm_ramo.Connection = cn
        ' Returns the codigo_tipo of the ramo linked to this proposal's pasta: one row when the
        ' joins match, none otherwise.
        cm_ramo.CommandText =
            "select " +
            "ramos.codigo_tipo " +
            "from ramos " +
            "inner join seg_pasta on ramos.codigo=seg_pasta.cod_ramo " +
            "inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave " +
            "where seg_proposta.chave = @pchave"
        cm_ramo.Parameters.Add("pchave", SqlDbType.Int)

        ' wn_codcli stays 0 until the header row has been read.
        Dim wn_codcli As Integer = 0
        Dim wi As Integer
        ' Saving the layout is best effort. Any exception is swallowed after the connection is
        ' closed, and the reads below run whether or not the update succeeded.
        If wl_salvarpadrao Then
            Try
                ' The connection is opened explicitly because ExecuteNonQuery, unlike
                ' SqlDataAdapter.Fill, does not open a closed connection by itself.
                abrir_cnSQL(cn)
                cm_amd.ExecuteNonQuery()
                fechar_cn(cn)
            Catch ex As Exception
                fechar_cn(cn)
            End Try
        End If

        ' Any exception in this block, including a header that is not found for wn_codproposta,
        ' sends control to the Catch. The Catch removes every table, so the caller gets a DataSet
        ' with no tables.
        Try
            da = New SqlDataAdapter(cm_proposta)
            ' The header has to be filled first, because codcli and chavepasta from its first row
            ' feed the client queries and the claims query.
            da.Fill(ds.Tables("seg_proposta"))

            ' Rows(0) throws when the proposal is not found or fails one of the header's inner
            ' joins. codcli is converted to Integer implicitly.
            wn_codcli = ds.Tables("seg_proposta").Rows(0)("codcli")
            cm_cliente.Parameters("pcodcli").Value = wn_codcli
            cm_enderecos.Parameters("pcodcli").Value = wn_codcli
            cm_fones.Parameters("pcodcli").Value = wn_codcli
            cm_internet.Parameters("pcodcli").Value = wn_codcli

            ' Each Fill opens the closed connection, runs its query and closes the connection
            ' again. The reads are therefore separate round trips, with no explicit open needed.
            da = New SqlDataAdapter(cm_cliente)
            da.Fill(ds.Tables("clientes"))
            da = New SqlDataAdapter(cm_enderecos)
            da.Fill(ds.Tables("clientes_enderecos"))
            da = New SqlDataAdapter(cm_fones)
            da.Fill(ds.Tables("clientes_fones"))
            da = New SqlDataAdapter(cm_internet)
            da.Fill(ds.Tables("clientes_internet"))

            da = New SqlDataAdapter(cm_coberturas)
            da.Fill(ds.Tables("coberturas"))
            da = New SqlDataAdapter(cm_clausulas)
            da.Fill(ds.Tables("clausulas"))
            da = New SqlDataAdapter(cm_capacampos)
            da.Fill(ds.Tables("capa_campos"))
            da = New SqlDataAdapter(cm_itemcampos)
            da.Fill(ds.Tables("item_campos"))

            da = New SqlDataAdapter(cm_parcelas)
            da.Fill(ds.Tables("seg_parcelas"))
            da = New SqlDataAdapter(cm_comissao)
            da.Fill(ds.Tables("com_cabec"))
            da = New SqlDataAdapter(cm_comparcelas)
            da.Fill(ds.Tables("com_parcelas"))
            da = New SqlDataAdapter(cm_formapag)
            da.Fill(ds.Tables("seg_formapag"))
            da = New SqlDataAdapter(cm_banco)
            da.Fill(ds.Tables("a_banco"))
            da = New SqlDataAdapter(cm_bandeiracartao)
            da.Fill(ds.Tables("a_bandeiracartao"))

            ' The proposal key is bound just before use. Binding it at declaration would give the
            ' same result.
            cm_ramo.Parameters("pchave").Value = wn_codproposta
            da = New SqlDataAdapter(cm_ramo)
            da.Fill(ds.Tables("ramos"))

            ' chavepasta from the header selects every proposal that shares this pasta.
            cm_sinistros.Parameters("pchavepasta").Value = ds.Tables("seg_proposta").Rows(0)("chavepasta")
            da = New SqlDataAdapter(cm_sinistros)
            ' The aggregate result is loaded into the table named sinistro_processo. Its rows
            ' therefore hold a qtdsinistros count and a chaveorigem per origin, not individual
            ' claim records.
            da.Fill(ds.Tables("sinistro_processo"))
            ' Copies the count of the group whose chaveorigem equals this proposal's. Example:
            ' suppose the pasta has proposals with chaveorigem 10 (3 claims) and chaveorigem 20 (1
            ' claim). For a proposal with chaveorigem 20, qtd becomes 1. For one with chaveorigem
            ' 30, no group matches and qtd stays 0.
            For wi = 0 To ds.Tables("sinistro_processo").Rows.Count - 1
                With ds.Tables("sinistro_processo").Rows(wi)
                    If .Item("chaveorigem") = ds.Tables("seg_proposta").Rows(0)("chaveorigem") Then
                        ds.Tables("qtdsinistros").Rows(0)("qtd") = .Item("qtdsinistros")
                    End If
                End With
            Next
        Catch ex As Exception
            ' Partial results are discarded, including the seeded qtdsinistros row, so callers
            ' must check that tables exist before reading them.
            ds.Tables.Clear()
        End Try

        ' On success, every table named above is present, even if it is empty. On failure, none
        ' are present.
        Return ds

    End Function
    ''' <summary>
    ''' Returns the auto-item detail of a proposal in four tables: vehicles, drivers, accessories
    ''' and profile answers. Every row carries chaveitem (seg_itensauto.* includes it) to link it
    ''' back to its seg_itens item. It saves nothing and reads no client or header data.
    ''' </summary>
    Function dsFichaSeguroAuto(wc_registro As String, wn_codproposta As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet
        criar_tabela("seg_itensauto", ds)
        criar_tabela("seg_itenscondutor", ds)
        criar_tabela("seg_itensacessorios", ds)
        criar_tabela("seg_itensperfil", ds)

        Dim cm_itensauto As New SqlCommand
        cm_itensauto.Connection = cn
        ' Vehicles are sorted by item number nitem. All seven lookups are inner joins, so a
        ' vehicle is left out if its franquia, kitgas, rastreador, licenciamento, cor, combustivel
        ' or uso code has no match.
        cm_itensauto.CommandText =
            "select seg_itensauto.*," +
            "a_franquia.descricao as franquia_descricao," +
            "a_kitgas.descricao as kitgas_descricao," +
            "a_rastreador.descricao as rastreador_descricao," +
            "a_licenciamento.descricao as licenciamento_descricao," +
            "a_cores.descricao as cor_descricao," +
            "a_combustivel.descricao as combustivel_descricao," +
            "a_usoveiculo.descricao as uso_descricao " +
            "from seg_itensauto " +
            "inner join seg_itens on seg_itens.chave=seg_itensauto.chaveitem " +
            "inner join a_franquia on seg_itensauto.tipofranquia = a_franquia.codigo " +
            "inner join a_kitgas on seg_itensauto.kitgas = a_kitgas.codigo " +
            "inner join a_rastreador on seg_itensauto.rastreador = a_rastreador.codigo " +
            "inner join a_licenciamento on seg_itensauto.licenciamento = a_licenciamento.codigo " +
            "inner join a_cores on seg_itensauto.cor = a_cores.codigo " +
            "inner join a_combustivel on seg_itensauto.combustivel = a_combustivel.codigo " +
            "inner join a_usoveiculo on seg_itensauto.uso = a_usoveiculo.codigo " +
            "where seg_itens.chaveproposta = @pchaveproposta " +
            "order by seg_itens.nitem"
        cm_itensauto.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm_itensauto.Parameters("pchaveproposta").Value = wn_codproposta

        Dim cm_itenscondutor As New SqlCommand
        cm_itenscondutor.Connection = cn
        ' Drivers are clients linked through codclirelacao, together with their relation type. A
        ' driver whose relation, sexo, ecivil or profissao lookup has no match is left out. Rows
        ' are sorted by name across all items, so callers group them by chaveitem.
        cm_itenscondutor.CommandText =
            "select " +
            "seg_itenscondutor.chaveitem," +
            "a_tiporelacao.descricao as relacao_descricao," +
            "clientes.nome," +
            "clientes.cpf," +
            "clientes.rg_numero," +
            "clientes.nascimento," +
            "clientes.cnh_numero," +
            "clientes.cnh_categoria," +
            "clientes.cnh_validade," +
            "clientes.cnh_primeira," +
            "a_sexo.descricao as sexo_descricao," +
            "a_ecivil.descricao as ecivil_descricao," +
            "a_profissao.descricao as profissao_descricao " +
            "from seg_itenscondutor " +
            "inner join seg_itens on seg_itenscondutor.chaveitem = seg_itens.chave " +
            "inner join a_tiporelacao on seg_itenscondutor.codtiporelacao = a_tiporelacao.codigo " +
            "inner join clientes on seg_itenscondutor.codclirelacao = clientes.codcli " +
            "inner join a_sexo on clientes.codsexo = a_sexo.codigo " +
            "inner join a_ecivil on clientes.codecivil = a_ecivil.codigo " +
            "inner join a_profissao on clientes.codprofissao = a_profissao.codigo " +
            "where seg_itens.chaveproposta = @pchaveproposta " +
            "order by clientes.nome"
        cm_itenscondutor.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm_itenscondutor.Parameters("pchaveproposta").Value = wn_codproposta

        Dim cm_itensacessorios As New SqlCommand
        cm_itensacessorios.Connection = cn
        ' Accessories are sorted by group description and then by accessory name. valoris is the
        ' amount stored for that accessory on that item.
        cm_itensacessorios.CommandText =
            "select " +
            "seg_itensacessorios.chaveitem," +
            "seg_itensacessorios.valoris," +
            "acessorios.descricao as acessorio_descricao," +
            "acessorios_tipo.descricao as grupo_descricao " +
            "from seg_itensacessorios " +
            "inner join seg_itens on seg_itensacessorios.chaveitem = seg_itens.chave " +
            "inner join acessorios on seg_itensacessorios.chaveacessorio = acessorios.chave " +
            "inner join acessorios_tipo on acessorios.chavetipo = acessorios_tipo.codigo " +
            "where seg_itens.chaveproposta = @pchaveproposta " +
            "order by acessorios_tipo.descricao,acessorios.descricao"
        cm_itensacessorios.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm_itensacessorios.Parameters("pchaveproposta").Value = wn_codproposta

        Dim cm_itensperfil As New SqlCommand
        cm_itensperfil.Connection = cn
        ' perfil_respostas is a left join, so answers kept only in resposta_texto still appear,
        ' with resposta null. The question itself must exist in perfil_perguntas.
        cm_itensperfil.CommandText =
            "select " +
            "perfil_perguntas.pergunta," +
            "perfil_respostas.resposta," +
            "seg_itensperfil.resposta_texto," +
            "seg_itensperfil.chaveitem " +
            "from seg_itensperfil " +
            "inner join seg_itens on seg_itensperfil.chaveitem = seg_itens.chave " +
            "inner join perfil_perguntas on seg_itensperfil.chave_pergunta = perfil_perguntas.chave " +
            "left join perfil_respostas on seg_itensperfil.chave_resposta = perfil_respostas.chave " +
            "where seg_itens.chaveproposta = @pchaveproposta " +
            "order by perfil_perguntas.pergunta"
        cm_itensperfil.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm_itensperfil.Parameters("pchaveproposta").Value = wn_codproposta

        Dim da As SqlDataAdapter
        ' The four tables are filled in sequence. A failure in any one of them clears all four,
        ' including those already filled.
        Try
            da = New SqlDataAdapter(cm_itensauto)
            da.Fill(ds.Tables("seg_itensauto"))
            da = New SqlDataAdapter(cm_itenscondutor)
            da.Fill(ds.Tables("seg_itenscondutor"))
            da = New SqlDataAdapter(cm_itensacessorios)
            da.Fill(ds.Tables("seg_itensacessorios"))
            da = New SqlDataAdapter(cm_itensperfil)
            da.Fill(ds.Tables("seg_itensperfil"))
        Catch ex As Exception
            ds.Tables.Clear()
        End Try

        Return ds

    End Function
    ''' <summary>
    ''' Returns the seg_itenslocal rows of every item of the proposal, sorted by item number, in a
    ''' single table. On any error, the DataSet comes back with no tables.
    ''' </summary>
    Function dsFichaSeguroReLocal(wc_registro As String, wn_codproposta As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet

        criar_tabela("seg_itenslocal", ds)

        Dim cm_itenslocal As New SqlCommand
        cm_itenslocal.Connection = cn
        ' The inner join to seg_itens filters by proposal and also supplies nitem for the sort.
        ' Only seg_itenslocal columns are returned.
        cm_itenslocal.CommandText =
            "select " +
            "seg_itenslocal.* " +
            "from seg_itenslocal " +
            "inner join seg_itens on seg_itens.chave=seg_itenslocal.chaveitem " +
            "where seg_itens.chaveproposta = @pchaveproposta " +
            "order by seg_itens.nitem"
        cm_itenslocal.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm_itenslocal.Parameters("pchaveproposta").Value = wn_codproposta

        Dim da As SqlDataAdapter
        Try
            da = New SqlDataAdapter(cm_itenslocal)
            ' Fill opens and closes the connection itself. No other table is read.
            da.Fill(ds.Tables("seg_itenslocal"))
        Catch ex As Exception
            ds.Tables.Clear()
        End Try

        Return ds

    End Function
    ''' <summary>
    ''' Returns the seg_itensdescricao rows of every item of the proposal, sorted by item number, in
    ''' a single table. On any error, the DataSet comes back with no tables.
    ''' </summary>
    Function dsFichaSeguroReDescricao(wc_registro As String, wn_codproposta As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet

        criar_tabela("seg_itensdescricao", ds)

        Dim cm_itensdescricao As New SqlCommand
        cm_itensdescricao.Connection = cn
        ' As with the location items, seg_itens serves only to filter by proposal and to sort by
        ' nitem.
        cm_itensdescricao.CommandText =
            "select " +
            "seg_itensdescricao.* " +
            "from seg_itensdescricao " +
            "inner join seg_itens on seg_itens.chave=seg_itensdescricao.chaveitem " +
            "where seg_itens.chaveproposta = @pchaveproposta " +
            "order by seg_itens.nitem"
        cm_itensdescricao.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm_itensdescricao.Parameters("pchaveproposta").Value = wn_codproposta

        Dim da As SqlDataAdapter
        Try
            da = New SqlDataAdapter(cm_itensdescricao)
            da.Fill(ds.Tables("seg_itensdescricao"))

        Catch ex As Exception
            ' Removing the table leaves an empty DataSet, which callers can tell apart from a
            ' proposal that simply has no description items, since that case still returns the
            ' table with zero rows.
            ds.Tables.Clear()
        End Try

        Return ds

    End Function
End Module
