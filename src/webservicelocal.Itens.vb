' Reads and saves the item rows (seg_itens) of a proposal and their related tables in SQL Server.
' The three read functions share one pattern: they build a parameterized SELECT on a connection
' from string_conexao and fill a DataTable named "retorno" through SqlDataAdapter. On any error
' they return that table with its columns cleared instead of throwing. frmItens_Salvar writes one
' item and its detail tables in a single transaction. It treats tbTrueFalse rows as per-table
' change flags matched by position to the tables in dsEnvio, and it reports the outcome in a
' one-row table with codigo, codigo2, mensagem and vf.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports MimeTypeMap
Imports DevExpress.PivotGrid.PrintLayout
Imports System.Reflection.Emit
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraPdfViewer.Commands
Imports DevExpress.CodeParser
Imports System.Security.Policy
Imports DevExpress.DocumentServices.ServiceModel.DataContracts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.Office.History
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.Charts.Native
Imports DevExpress.DocumentServices.ServiceModel.ReportGeneration.DesignMetadata
Imports DevExpress.Office.Export.Html
Imports DevExpress.XtraPrinting
Imports DevExpress.Drawing.Extensions
Imports DevExpress.Export.Implementation
Imports DevExpress.Utils.Drawing.Circular.Paths

Partial Module webservicelocal

    ''' <summary>
    ''' Returns one row per item of the proposal with its consorcio detail and type description. The
    ''' inner joins drop any item that has no seg_itensconsorcio row or whose codtipo has no match.
    ''' </summary>
    Public Function dsResumoConsorcio(wc_registro As String, wn_codproposta As Integer) As DataTable

        ' The connection is never opened here, because SqlDataAdapter.Fill opens a closed
        ' connection itself and closes it again afterwards.
        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)


        Dim retorno As New DataTable("retorno")

        Dim da As SqlDataAdapter


        Dim cms As New SqlCommand
        cms.Connection = cn
        cms.CommandText = "select seg_itens.chave,seg_itenscosorciotipo.descricao as tipo_consorcio,grupo,cota,prazo,indice,bemreferencia," &
            "valorcredito,produto,observacoes" &
            " from seg_itens" &
            " inner join seg_itensconsorcio on seg_itens.chave=seg_itensconsorcio.chaveitem" &
            " inner join seg_itenscosorciotipo on seg_itensconsorcio.codtipo=seg_itenscosorciotipo.codigo" &
            " where chaveproposta = @pchaveproposta order by seg_itens.nitem"
        cms.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cms.Parameters("pchaveproposta").Value = wn_codproposta
        Try
            da = New SqlDataAdapter(cms)
            da.Fill(retorno)
        Catch ex As Exception
            ' The exception is discarded. Callers can tell a failure from an empty result because
            ' the returned table has no columns.
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Returns the person data of each item of the proposal with civil status and sex descriptions,
    ''' ordered by nitem. An item missing any of the three joined rows is left out.
    ''' </summary>
    Public Function dsResumoPrevidencia(wc_registro As String, wn_codproposta As Integer) As DataTable

        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)


        Dim retorno As New DataTable("retorno")

        Dim da As SqlDataAdapter


        Dim cms As New SqlCommand
        cms.Connection = cn
        cms.CommandText = "select seg_itens.chave,nome,cpf,rg_numero,rg_orgao,rg_data,nascimento," &
            "a_ecivil.descricao as ecivil_descricao,a_sexo.descricao as descricao_sexo,nomemae," &
            "produto,indice" &
            " from seg_itens" &
            " inner join seg_itensprevidencia on seg_itens.chave=seg_itensprevidencia.chaveitem" &
            " inner join a_ecivil on seg_itensprevidencia.codecivil=a_ecivil.codigo" &
            " inner join a_sexo on seg_itensprevidencia.codsexo=a_sexo.codigo" &
            " where chaveproposta = @pchaveproposta" &
            " order by seg_itens.nitem"
        cms.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cms.Parameters("pchaveproposta").Value = wn_codproposta
        Try
            da = New SqlDataAdapter(cms)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Lists the items of every current proposal (atual=1) in all folders of the client, found
    ''' through seg_pasta.codcli. The item description is aliased descricaoitem so it does not
    ''' collide with the proposal's descricaoseguro.
    ''' </summary>
    Public Function dsTodosItens(wc_registro As String, wn_codcli As Integer) As DataTable

        Dim cn As New SqlConnection

        cn.ConnectionString = string_conexao(wc_registro)


        Dim retorno As New DataTable("retorno")

        Dim da As SqlDataAdapter


        Dim cms As New SqlCommand
        cms.Connection = cn
        cms.CommandText =
            "select seg_proposta.descricaoseguro, seg_proposta.nproposta, seg_proposta.napolice, " &
            "ramos.descricao as descricao_ramo, seg_itens.nitem, seg_itens.descricaoseguro as descricaoitem" &
            " from  seg_itens" &
            " inner join seg_proposta on seg_itens.chaveproposta=seg_proposta.chave  " &
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave " &
            " inner join ramos on seg_pasta.cod_ramo=ramos.codigo " &
            " where " &
            " seg_pasta.codcli=@pcodcli and" &
            " seg_proposta.atual=1" &
            " order by ramos.descricao,seg_proposta.descricaoseguro"
        cms.Parameters.Add("pcodcli", SqlDbType.Int)
        cms.Parameters("pcodcli").Value = wn_codcli
        Try
            da = New SqlDataAdapter(cms)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Saves an item. wc_operacao "I" inserts and takes the new key from the database. Any other
    ''' value takes the update path, which relies on wn_chaveitem already holding the item key.
    ''' Tables 0 and 1 are single-row tables handled separately. Every table from index 2 on is
    ''' written row by row. tbTrueFalse must have one row per table of dsEnvio, because its rows are
    ''' read by table index even on insert.
    ''' </summary>
    Public Function frmItens_Salvar(wc_registro As String, wc_operacao As String, wn_chaveitem As Integer, tbTrueFalse As DataTable, dsEnvio As DataSet) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)


        ' The result starts out as a failure, so every path only has to overwrite the fields it
        ' knows.
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("codigo") = 0
        retorno.Rows(0)("codigo2") = 0
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cms_insert_itens As New SqlCommand
        cms_insert_itens.Connection = cn
        ' SCOPE_IDENTITY in the same batch returns the chave just generated, which ExecuteScalar
        ' reads as the batch's first value.
        cms_insert_itens.CommandText = "insert into seg_itens (chaveproposta,nitem,descricaoseguro,ativo) values (@pchaveproposta,@pnitem,@pdescricaoseguro,@pativo); select cast(scope_identity() as int)"
        cms_insert_itens.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cms_insert_itens.Parameters.Add("pnitem", SqlDbType.Int)
        cms_insert_itens.Parameters.Add("pdescricaoseguro", SqlDbType.VarChar)
        cms_insert_itens.Parameters.Add("pativo", SqlDbType.Bit)
        If wc_operacao = "I" Then
            cms_insert_itens.Parameters("pchaveproposta").Value = dsEnvio.Tables("seg_itens").Rows(0)("chaveproposta")
            cms_insert_itens.Parameters("pnitem").Value = dsEnvio.Tables("seg_itens").Rows(0)("nitem")
            cms_insert_itens.Parameters("pdescricaoseguro").Value = dsEnvio.Tables("seg_itens").Rows(0)("descricaoseguro")
            cms_insert_itens.Parameters("pativo").Value = dsEnvio.Tables("seg_itens").Rows(0)("ativo")
        End If

        Dim cms_update_itens As New SqlCommand
        cms_update_itens.Connection = cn
        cms_update_itens.CommandText = "update seg_itens set nitem=@pnitem,descricaoseguro=@pdescricaoseguro,ativo=@pativo where chave=@pchave"
        cms_update_itens.Parameters.Add("pnitem", SqlDbType.Int)
        cms_update_itens.Parameters.Add("pdescricaoseguro", SqlDbType.VarChar)
        cms_update_itens.Parameters.Add("pativo", SqlDbType.VarChar)
        cms_update_itens.Parameters.Add("pchave", SqlDbType.Int)
        If wc_operacao = "A" Then
            ' Flag row 0 marks the main item row as changed. The values are bound only when it is
            ' set, matching the condition under which the update runs.
            If tbTrueFalse.Rows(0)("valor") = True Then
                cms_update_itens.Parameters("pnitem").Value = dsEnvio.Tables("seg_itens").Rows(0)("nitem")
                cms_update_itens.Parameters("pdescricaoseguro").Value = dsEnvio.Tables("seg_itens").Rows(0)("descricaoseguro")
                cms_update_itens.Parameters("pativo").Value = dsEnvio.Tables("seg_itens").Rows(0)("ativo")
                cms_update_itens.Parameters("pchave").Value = dsEnvio.Tables("seg_itens").Rows(0)("chave")
            End If
        End If


        Dim cms_insert1 As New SqlCommand
        cms_insert1.Connection = cn

        Dim cms_update1 As New SqlCommand
        cms_update1.Connection = cn

        Dim cms_delete1 As New SqlCommand
        cms_delete1.Connection = cn

        Dim cms_insert_mais As New SqlCommand
        cms_insert_mais.Connection = cn

        Dim transacao As SqlTransaction
        Dim inc As Integer
        Dim inc2 As Integer

        Try
            abrir_cnSQL(cn)
            ' Every command must carry the transaction, since SqlClient refuses to run a command
            ' on a connection with a pending transaction unless it is enlisted.
            transacao = cn.BeginTransaction
            cms_insert_itens.Transaction = transacao
            cms_update_itens.Transaction = transacao
            cms_insert1.Transaction = transacao
            cms_update1.Transaction = transacao
            cms_delete1.Transaction = transacao
            cms_insert_mais.Transaction = transacao

        Catch ex As Exception
            ' A failure to open or begin returns before any write is attempted.
            fechar_cn(cn)
            retorno.Rows(0)("codigo") = 0
            retorno.Rows(0)("codigo2") = 0
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        Try

            If wc_operacao = "I" Then
                ' The new key replaces wn_chaveitem and becomes pchaveitem for every dependent
                ' write below.
                wn_chaveitem = cms_insert_itens.ExecuteScalar
            Else
                If tbTrueFalse.Rows(0)("valor") = True Then
                    cms_update_itens.ExecuteNonQuery()
                End If

            End If

            If wc_operacao = "I" Then
                ' criar_comando_insert must create a parameter named pchaveitem, because the next
                ' line sets it by name.
                criar_comando_insert(dsEnvio.Tables(1), cms_insert1, cn, True, 0)
                cms_insert1.Parameters("pchaveitem").Value = wn_chaveitem
                cms_insert1.ExecuteNonQuery()
            Else
                ' The update of table 1 sets no pchaveitem, so its key has to come from the values
                ' the builder takes from the table itself.
                If tbTrueFalse.Rows(1)("valor") = True Then
                    criar_comando_update(dsEnvio.Tables(1), cms_update1, cn)
                    cms_update1.ExecuteNonQuery()
                End If


            End If

            ' Example with four tables, operation "A" and flags F,T,F,T: the main row is not
            ' updated, table 1 is updated, table 2 is untouched, and table 3 has all its rows for
            ' the item deleted and then reinserted. On "I" every table is inserted whatever the
            ' flags say.
            For inc = 2 To dsEnvio.Tables.Count - 1

                ' With And both sides are evaluated, so flag row inc is read even when inserting.
                If wc_operacao = "A" And tbTrueFalse.Rows(inc)("valor") = True Then
                    ' One command object serves every table, so parameters left over from the
                    ' previous table are removed before rebuilding.
                    cms_delete1.Parameters.Clear()
                    criar_comando_delete(dsEnvio.Tables(inc), cms_delete1, cn)
                    cms_delete1.Parameters("pchaveitem").Value = wn_chaveitem
                    cms_delete1.ExecuteNonQuery()
                End If

                If wc_operacao = "I" Or (wc_operacao = "A" And tbTrueFalse.Rows(inc)("valor") = True) Then
                    ' Parameters are cleared once per table. The first row passes True and later
                    ' rows pass False, so later rows reuse the collection built for the first.
                    cms_insert_mais.Parameters.Clear()

                    ' An empty table inserts nothing. On "A" the delete has already run, so every
                    ' existing row for that item is removed.
                    For inc2 = 0 To dsEnvio.Tables(inc).Rows.Count - 1
                        Dim dpl As DataRow = dsEnvio.Tables(inc).Rows(inc2)
                        If inc2 = 0 Then
                            criar_comando_insert(dsEnvio.Tables(inc), cms_insert_mais, cn, True, inc2)
                        Else
                            criar_comando_insert(dsEnvio.Tables(inc), cms_insert_mais, cn, False, inc2)
                        End If
                        cms_insert_mais.Parameters("pchaveitem").Value = wn_chaveitem
                        cms_insert_mais.ExecuteNonQuery()
                        dpl = Nothing
                    Next

                End If

            Next


            ' Nothing is kept unless every step succeeded, and any exception above rolls back the
            ' whole save.
            transacao.Commit()

            fechar_cn(cn)
            retorno.Rows(0)("codigo") = wn_chaveitem
            retorno.Rows(0)("codigo2") = 0
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' The rollback itself can fail, for example on a broken connection. That case
                ' falls to the inner handler, which returns a generic message.
                transacao.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("codigo2") = 0
                ' The exception text is passed through mensagem_erro_comum rather than returned
                ' raw.
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False

            Catch exe As Exception
                fechar_cn(cn)
                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("codigo2") = 0
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try

        Return retorno
    End Function

End Module
