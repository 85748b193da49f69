' Builds one table listing every client linked to a given client code, by running fourteen
' parameterized SQL queries and tagging each query's rows with a fixed label in the "vinculo"
' column. The queries come in mirrored pairs. In one, the given client is the related party, such
' as a driver, lessor, lessee, agency, claim driver or claim repair shop, and the query returns
' the client who owns the relation or folder; these labels end in "DE:". In the other, the given
' client is the owner and the query returns the related parties; these labels start with "TEM" or
' end in "COM:". Every query returns the same three columns and is read into one reused scratch
' table, then copied into the result while skipping names already listed under the same label. Any
' exception empties the result's columns, so callers must check the column count.
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.Linq.SqlClient
Imports System.ServiceModel
Imports System.Drawing.Imaging
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Services
Imports System.Security.Cryptography.X509Certificates
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Util.Store
Imports Google.Apis.Download
Imports Google.Apis
Imports MimeTypeMap

Partial Module webservicelocal
    ''' <summary>
    ''' Returns a four-column table (vinculo, nome, codtiporelacao, codcli) for client wn_codcli,
    ''' using the connection string that string_conexao gives for wc_registro. Rows appear grouped
    ''' by query, in the fixed order of the fourteen blocks below, and keep each query's own
    ''' ordering inside a group. The function always returns a table. On failure that table has no
    ''' columns; when the queries succeed but find nothing, the four columns are present with zero
    ''' rows.
    ''' </summary>
    Public Function dsCliente_vinculos(wc_registro As String, wn_codcli As Integer) As DataTable
        ' The connection is never opened here. SqlDataAdapter.Fill opens a closed connection
        ' itself and closes it again after each call, so all fourteen commands can share this one
        ' object.
        Dim cn As New SqlClient.SqlConnection
        ' The column layout defined below is the shape callers read. The codcli column holds the
        ' code of the linked client, not the wn_codcli that was passed in.
        Dim dt_retorno As New DataTable("retorno")

        cn.ConnectionString = string_conexao(wc_registro)
        dt_retorno.Columns.Add("vinculo", GetType(String))
        dt_retorno.Columns.Add("nome", GetType(String))
        ' Integer column. For the lessor, lessee, agency and repair-shop queries it is filled with
        ' a literal 0, because those queries select cast(0 as int) instead of a real relation
        ' type.
        dt_retorno.Columns.Add("codtiporelacao", GetType(Integer))
        dt_retorno.Columns.Add("codcli", GetType(Integer))

        ' Scratch table reused by every query. Its columns are created by the first Fill from the
        ' result schema, and later Fills map onto them by name.
        Dim dt As New DataTable("aux")
        Dim i As Integer
        Dim j As Integer
        ' Per-row flag. It stays True unless the same label and name are already in dt_retorno,
        ' and only then is the row appended.
        Dim ii As Boolean
        Dim da As SqlClient.SqlDataAdapter

        Dim procura As New SqlClient.SqlCommand
        procura.Connection = cn
        ' Finds owners in clientes_relacao whose codclirelacao is the given client and returns
        ' those owners' names. The results are labelled "RELACIONAMENTO DE:".
        procura.CommandText = "select clientes.nome,clientes_relacao.codtiporelacao,clientes.codcli from clientes_relacao inner join clientes on clientes_relacao.codcli=clientes.codcli where codclirelacao=@pcodcli"
        ' Each command gets its own parameter bound to wn_codcli. A SqlParameter cannot belong to
        ' two commands' collections, so the parameters are not shared.
        procura.Parameters.Add("pcodcli", SqlDbType.Int)
        procura.Parameters("pcodcli").Value = wn_codcli

        Dim procura_condutor As New SqlClient.SqlCommand
        procura_condutor.Connection = cn
        ' Walks driver item, then item, then proposal, then folder, and returns the client who
        ' owns the folder, for items where the given client is listed as driver. The relation type
        ' comes from the driver row.
        procura_condutor.CommandText = "select clientes.nome,seg_itenscondutor.codtiporelacao,clientes.codcli from seg_itenscondutor inner join seg_itens on seg_itenscondutor.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli where codclirelacao=@pcodcli order by clientes.nome"
        procura_condutor.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_condutor.Parameters("pcodcli").Value = wn_codcli

        Dim procura_locador As New SqlClient.SqlCommand
        procura_locador.Connection = cn
        ' Same path as the driver query, but through lessor items. The constant 0 keeps the
        ' three-column shape the same as the other queries, so the Fill into the shared scratch
        ' table lines up.
        procura_locador.CommandText = "select clientes.nome,cast(0 as int) as codtiporelacao,clientes.codcli from seg_itenslocador inner join seg_itens on seg_itenslocador.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli where codclirelacao=@pcodcli order by clientes.nome"
        procura_locador.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_locador.Parameters("pcodcli").Value = wn_codcli

        Dim procura_locatario As New SqlClient.SqlCommand
        procura_locatario.Connection = cn
        ' Lessee variant of the folder-owner lookup. It also returns codtiporelacao as a constant
        ' 0.
        procura_locatario.CommandText = "select clientes.nome,cast(0 as int) as codtiporelacao,clientes.codcli from seg_itenslocatario inner join seg_itens on seg_itenslocatario.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli where codclirelacao=@pcodcli order by clientes.nome"
        procura_locatario.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_locatario.Parameters("pcodcli").Value = wn_codcli

        Dim procura_imob As New SqlClient.SqlCommand
        procura_imob.Connection = cn
        ' Agency variant of the folder-owner lookup. It also returns codtiporelacao as a constant
        ' 0.
        procura_imob.CommandText = "select clientes.nome,cast(0 as int) as codtiporelacao,clientes.codcli from seg_itensimobiliaria inner join seg_itens on seg_itensimobiliaria.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli where codclirelacao=@pcodcli order by clientes.nome"
        procura_imob.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_imob.Parameters("pcodcli").Value = wn_codcli

        Dim procura_relcli As New SqlClient.SqlCommand
        procura_relcli.Connection = cn
        ' Mirror of the first query: it filters on clientes_relacao.codcli and joins clientes on
        ' codclirelacao. It therefore returns the clients that the given client has registered as
        ' relations.
        procura_relcli.CommandText = "select clientes.nome,clientes_relacao.codtiporelacao,clientes.codcli from clientes_relacao inner join clientes on clientes_relacao.codclirelacao=clientes.codcli where clientes_relacao.codcli=@pcodcli"
        procura_relcli.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_relcli.Parameters("pcodcli").Value = wn_codcli

        Dim procura_condut_cli As New SqlClient.SqlCommand
        procura_condut_cli.Connection = cn
        ' Mirror of the driver query: it filters on the folder owner and joins clientes on the
        ' driver row's codclirelacao. It returns the drivers listed on the given client's folders.
        procura_condut_cli.CommandText = "select clientes.nome,seg_itenscondutor.codtiporelacao,clientes.codcli from seg_itenscondutor inner join seg_itens on seg_itenscondutor.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_itenscondutor.codclirelacao=clientes.codcli where seg_pasta.codcli=@pcodcli order by clientes.nome"
        procura_condut_cli.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_condut_cli.Parameters("pcodcli").Value = wn_codcli

        Dim procura_locador_cli As New SqlClient.SqlCommand
        procura_locador_cli.Connection = cn
        ' Returns the lessors on items in folders owned by the given client, with relation type 0.
        procura_locador_cli.CommandText = "select clientes.nome,cast(0 as int) as codtiporelacao,clientes.codcli from seg_itenslocador inner join seg_itens on seg_itenslocador.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_itenslocador.codclirelacao=clientes.codcli where seg_pasta.codcli=@pcodcli order by clientes.nome"
        procura_locador_cli.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_locador_cli.Parameters("pcodcli").Value = wn_codcli

        Dim procura_locatario_cli As New SqlClient.SqlCommand
        procura_locatario_cli.Connection = cn
        ' Returns the lessees on items in folders owned by the given client, with relation type 0.
        procura_locatario_cli.CommandText = "select clientes.nome,cast(0 as int) as codtiporelacao,clientes.codcli from seg_itenslocatario inner join seg_itens on seg_itenslocatario.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_itenslocatario.codclirelacao=clientes.codcli where seg_pasta.codcli=@pcodcli order by clientes.nome"
        procura_locatario_cli.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_locatario_cli.Parameters("pcodcli").Value = wn_codcli

        Dim procura_imobi_cli As New SqlClient.SqlCommand
        procura_imobi_cli.Connection = cn
        ' Returns the agencies on items in folders owned by the given client, with relation type
        ' 0.
        procura_imobi_cli.CommandText = "select clientes.nome,cast(0 as int) as codtiporelacao,clientes.codcli from seg_itensimobiliaria inner join seg_itens on seg_itensimobiliaria.chaveitem=seg_itens.chave inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_itensimobiliaria.codclirelacao=clientes.codcli where seg_pasta.codcli=@pcodcli order by clientes.nome"
        procura_imobi_cli.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_imobi_cli.Parameters("pcodcli").Value = wn_codcli

        Dim procura_condutor_sinistro As New SqlClient.SqlCommand
        procura_condutor_sinistro.Connection = cn
        ' Claim processes where the given client is cod_clicondutor. It reaches the folder owner
        ' through the claim's proposal and takes the relation type from cod_relcondutor.
        procura_condutor_sinistro.CommandText = "select clientes.nome,sinistro_processo.cod_relcondutor as codtiporelacao,clientes.codcli " &
            "from sinistro_processo " &
            " inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave " &
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " &
            " inner join clientes on seg_pasta.codcli=clientes.codcli " &
            " where sinistro_processo.cod_clicondutor=@pcodcli order by clientes.nome"
        procura_condutor_sinistro.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_condutor_sinistro.Parameters("pcodcli").Value = wn_codcli

        Dim procura_condutor_sinistro_cli As New SqlClient.SqlCommand
        procura_condutor_sinistro_cli.Connection = cn
        ' Mirror of the claim-driver query: it returns the claim drivers of claims on proposals in
        ' the given client's folders.
        procura_condutor_sinistro_cli.CommandText = "select clientes.nome,sinistro_processo.cod_relcondutor as codtiporelacao,clientes.codcli " &
            "from sinistro_processo " &
            " inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave " &
            "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " &
            "inner join clientes on sinistro_processo.cod_clicondutor=clientes.codcli " &
            "where seg_pasta.codcli=@pcodcli order by clientes.nome"
        procura_condutor_sinistro_cli.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_condutor_sinistro_cli.Parameters("pcodcli").Value = wn_codcli

        Dim procura_oficina_sinistro As New SqlClient.SqlCommand
        procura_oficina_sinistro.Connection = cn
        ' Claim processes where the given client is the repair shop (cod_clioficina). It returns
        ' the folder owner, with relation type 0.
        procura_oficina_sinistro.CommandText = "select clientes.nome,cast(0 as int) as codtiporelacao,clientes.codcli " &
            "from sinistro_processo " &
            " inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave " &
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " &
            " inner join clientes on seg_pasta.codcli=clientes.codcli " &
            " where sinistro_processo.cod_clioficina=@pcodcli order by clientes.nome"
        procura_oficina_sinistro.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_oficina_sinistro.Parameters("pcodcli").Value = wn_codcli

        Dim procura_oficina_sinistro_cli As New SqlClient.SqlCommand
        procura_oficina_sinistro_cli.Connection = cn
        ' Mirror of the repair-shop query: it returns the repair shops on claims under the given
        ' client's folders.
        procura_oficina_sinistro_cli.CommandText = "select clientes.nome,cast(0 as int) as codtiporelacao,clientes.codcli " &
            "from sinistro_processo " &
            " inner join seg_proposta on sinistro_processo.chaveproposta=seg_proposta.chave inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on sinistro_processo.cod_clioficina=clientes.codcli where seg_pasta.codcli=@pcodcli order by clientes.nome"
        procura_oficina_sinistro_cli.Parameters.Add("pcodcli", SqlDbType.Int)
        procura_oficina_sinistro_cli.Parameters("pcodcli").Value = wn_codcli

        ' All fourteen fills run inside one Try. The first failure skips every remaining query and
        ' goes straight to the Catch.
        Try
            ' Clearing before each Fill matters because Fill appends rows. Without the clear, the
            ' previous query's rows would be copied again under the next label.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura)
            ' The first Fill also creates the scratch table's columns from the result set.
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                ' Linear search over every result row added so far. The match needs the same label
                ' and the same name, so one client can appear under several labels but only once
                ' per label. For example, if this query returns ANA, ANA, BRUNO, the result gets
                ' two rows: ANA and BRUNO.
                For j = 0 To dt_retorno.Rows.Count - 1
                    ' The check compares nome, not codcli. Two rows with equal names under one
                    ' label keep only the first one's codcli and codtiporelacao. The And operator
                    ' evaluates both comparisons on every row.
                    If "RELACIONAMENTO DE:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        ' Rows.Add() with no arguments appends an empty row. It is then filled
                        ' through the last index, which is the row just added.
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            ' The label string is also the key used by the duplicate check above,
                            ' so both literals in each block must stay identical.
                            .Item("vinculo") = "RELACIONAMENTO DE:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Folder owners for items where the given client is the driver.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_condutor)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    ' Only earlier rows labelled "CONDUTOR DE:" are checked, so a name already
                    ' listed under "RELACIONAMENTO DE:" is added again here.
                    If "CONDUTOR DE:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "CONDUTOR DE:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Folder owners for items where the given client is the lessor.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_locador)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "LOCADOR DE:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "LOCADOR DE:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Folder owners for items where the given client is the lessee.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_locatario)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    ' The accented label must match the one written below exactly, or the
                    ' duplicate check never finds an earlier row.
                    If "LOCATÁRIO DE:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "LOCATÁRIO DE:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Folder owners for items where the given client is the agency.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_imob)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "IMOBILIÁRIA DE:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "IMOBILIÁRIA DE:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Clients that the given client has registered as relations. This is the reverse
            ' direction of the first block.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_relcli)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "RELACIONAMENTO COM:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "RELACIONAMENTO COM:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Drivers on the given client's own folders.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_condut_cli)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "TEM CONDUTOR:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "TEM CONDUTOR:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Lessors on the given client's own folders.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_locador_cli)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "TEM LOCADOR:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "TEM LOCADOR:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Lessees on the given client's own folders.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_locatario_cli)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "TEM LOCATÁRIO:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "TEM LOCATÁRIO:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Agencies on the given client's own folders.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_imobi_cli)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "TEM IMOBILIÁRIA:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "TEM IMOBILIÁRIA:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Folder owners of claims where the given client was the driver.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_condutor_sinistro)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "CONDUTOR DE SINISTRO DE:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "CONDUTOR DE SINISTRO DE:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Drivers of claims on the given client's folders.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_condutor_sinistro_cli)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "TEM CONDUTOR DE SINISTRO:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "TEM CONDUTOR DE SINISTRO:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Folder owners of claims where the given client was the repair shop.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_oficina_sinistro)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "OFICINA DE SINISTRO DE:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "OFICINA DE SINISTRO DE:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next
            ' Repair shops on claims under the given client's folders.
            dt.Rows.Clear()
            da = New SqlClient.SqlDataAdapter(procura_oficina_sinistro_cli)
            da.Fill(dt)
            For i = 0 To dt.Rows.Count - 1
                ii = True
                For j = 0 To dt_retorno.Rows.Count - 1
                    If "TEM OFICINA DE SINISTRO:" = dt_retorno.Rows(j)("vinculo") And dt.Rows(i)("nome") = dt_retorno.Rows(j)("nome") Then
                        ii = False
                        Exit For
                    End If
                Next
                If ii Then
                    With dt_retorno
                        .Rows.Add()
                        With .Rows(.Rows.Count - 1)
                            .Item("vinculo") = "TEM OFICINA DE SINISTRO:"
                            .Item("nome") = dt.Rows(i)("nome")
                            .Item("codtiporelacao") = dt.Rows(i)("codtiporelacao")
                            .Item("codcli") = dt.Rows(i)("codcli")
                        End With
                    End With
                End If
            Next

            ' Marks every appended row as Unchanged, so the returned table carries no pending
            ' Added state for a caller that checks row states.
            dt_retorno.AcceptChanges()
        Catch ex As Exception
            ' The exception itself is discarded. Clearing the columns is the only sign of failure
            ' left for the caller to detect.
            dt_retorno.Columns.Clear()
        End Try
        ' Reached on both paths, so the caller always receives a table object, never Nothing.
        Return dt_retorno
    End Function

End Module
