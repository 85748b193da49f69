' Persists claim history notes, claim natures and print options to SQL Server, and loads and
' deletes claim history. Each write function builds its commands up front, opens a connection from
' string_conexao(wc_registro) and runs the commands in one transaction. It reports through a
' one-row dsRetornoWeb table whose vf becomes True only after commit, and where a row is inserted,
' codigo carries the new identity. A failed open gives a fixed message. A failure while executing
' rolls back and takes its text from mensagem_erro_comum, and a failing rollback gives a second
' fixed message. The wc_tipo code "S" or "T" picks the insured or the third-party history table.
Imports System.Security.Cryptography
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Util.Store
Imports DevExpress.XtraRichEdit.API.Native

Partial Module webservicelocal

    ''' <summary>
    ''' Deletes one history note by its codigo from the table chosen by wc_tipo. Deleting a codigo
    ''' that does not exist affects no rows and still returns vf True. Any wc_tipo other than "S" or
    ''' "T" leaves CommandText empty, so ExecuteNonQuery throws, the transaction rolls back and vf
    ''' stays False.
    ''' </summary>
    Public Function frmSinistroHistorico_Excluir(ByVal wc_registro As String, ByVal wn_codigohistorico As Integer, ByVal wc_tipo As String) As DataTable

        ' Each call opens its own connection and closes it through fechar_cn on every exit path:
        ' the failed open, commit, rollback and a failed rollback.
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        ' The single result row is created before anything can fail, so every return path,
        ' including the early one, has a row to fill with mensagem and vf.
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        Select Case wc_tipo
            Case "S"
                cm.CommandText = "delete from sinistro_historico where codigo=@pcodigo"
            Case "T"
                cm.CommandText = "delete from sinistro_historicoterceiro where codigo=@pcodigo"
        End Select
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigohistorico

        ' st is assigned only if both the open and BeginTransaction succeed. Otherwise the catch
        ' returns early, so the later Commit and Rollback only run once a transaction exists.
        Dim st As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            st = cn.BeginTransaction
            ' While a local transaction is open on a connection, SqlClient refuses to run a
            ' command on it unless the command's Transaction is set. For that reason every command
            ' in these functions is enlisted right after BeginTransaction.
            cm.Transaction = st
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            cm.ExecuteNonQuery()
            st.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' Rollback is guarded separately because it can throw as well, for example when the
            ' connection broke mid-statement. In that case the generic communication message
            ' replaces the database's own error text.
            Try
                st.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno

    End Function
    ''' <summary>
    ''' Adds a note when wn_codigohistorico is 0 and edits that note otherwise, in the table chosen
    ''' by wc_tipo. Both commands are built every time but only one runs. The table name is joined
    ''' into the SQL text and can only be one of the two fixed names or empty. Empty yields text
    ''' such as "insert into  (cod_processo,..." that fails on execution and goes through the
    ''' rollback path.
    ''' </summary>
    Public Function frmSinistroHistorico_Incluir(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_data As Date, ByVal wn_codigohistorico As Integer, ByVal wc_tipo As String) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("codigo") = 0
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False
        Dim cTabela As String = ""

        Select Case wc_tipo
            Case "S"
                cTabela = "sinistro_historico"
            Case "T"
                cTabela = "sinistro_historicoterceiro"
        End Select

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' The select runs in the same batch as the insert, so scope_identity returns the identity
        ' created by this statement rather than one created by a trigger or another session. The
        ' cast lets ExecuteScalar hand back an int.
        cm.CommandText = "insert into " + cTabela + " (cod_processo,dtmovimento,hrmovimento,descricao,cod_usuario) values (@pcod_processo,@pdtmovimento,@phrmovimento,@pdescricao,@pcod_usuario); select cast(scope_identity() as int)"
        cm.Parameters.Add("pcod_processo", SqlDbType.Int)
        cm.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cm.Parameters.Add("phrmovimento", SqlDbType.VarChar)
        cm.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm.Parameters("pcod_processo").Value = wn_codigosinistro
        ' The movement date comes from the caller through data12. hrmovimento instead comes from
        ' the server clock at the moment of saving, as hour and minute each passed through
        ' strzeron with width 2 and joined by a colon. Any time part inside wd_data is therefore
        ' not what ends up in hrmovimento.
        cm.Parameters("pdtmovimento").Value = data12(wd_data)
        cm.Parameters("phrmovimento").Value = strzeron(Hour(Now()), 2) & ":" & strzeron(Minute(Now()), 2)
        cm.Parameters("pdescricao").Value = wc_descricao
        cm.Parameters("pcod_usuario").Value = wn_usuariocadastro

        Dim cmAlterar As New SqlClient.SqlCommand
        cmAlterar.Connection = cn
        ' The edit rewrites only dtmovimento and descricao. The stored hrmovimento and cod_usuario
        ' keep the values from when the note was first added, and wn_usuariocadastro is not used
        ' on this path.
        cmAlterar.CommandText = "update " + cTabela + " set dtmovimento=@pdtmovimento,descricao=@pdescricao where codigo=@pcodigo"
        cmAlterar.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmAlterar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmAlterar.Parameters.Add("pcodigo", SqlDbType.Int)
        cmAlterar.Parameters("pdtmovimento").Value = data12(wd_data)
        cmAlterar.Parameters("pdescricao").Value = wc_descricao
        cmAlterar.Parameters("pcodigo").Value = wn_codigohistorico

        Dim st As SqlClient.SqlTransaction
        Dim wn_codigo As Integer = 0
        Try
            abrir_cnSQL(cn)
            st = cn.BeginTransaction
            cm.Transaction = st
            cmAlterar.Transaction = st
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("codigo") = 0
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            ' The path depends only on wn_codigohistorico. For example, claim 15 with code 0
            ' inserts a row, and its identity, say 42, comes back in codigo. A later call with
            ' code 42 edits that row. An update that matches no row still commits with vf True.
            If wn_codigohistorico = 0 Then
                ' The insert returns the new code. On the update path the returned codigo stays 0.
                wn_codigo = cm.ExecuteScalar
            Else
                cmAlterar.ExecuteNonQuery()
            End If
            st.Commit()
            fechar_cn(cn)

            retorno.Rows(0)("codigo") = wn_codigo
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                st.Rollback()
                fechar_cn(cn)

                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno

    End Function
    ''' <summary>
    ''' Deletes a claim together with its third parties, their history, losses and insured history.
    ''' </summary>
    Public Function frmSinistro_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        ' Every delete filters on the same wn_codigo: the claim row by its codigo and the four
        ' child tables by cod_processo. A claim without children deletes zero rows from those
        ' tables without error. An unknown code deletes nothing yet still reports vf True.
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "delete from sinistro_processo where codigo=@pcodigo"
        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        cm.Parameters("pcodigo").Value = wn_codigo

        Dim cmExcluirTerceiros As New SqlClient.SqlCommand
        cmExcluirTerceiros.Connection = cn
        cmExcluirTerceiros.CommandText = "delete from sinistro_terceiro where cod_processo=@pcod_processo"
        cmExcluirTerceiros.Parameters.Add("pcod_processo", SqlDbType.Int)
        cmExcluirTerceiros.Parameters("pcod_processo").Value = wn_codigo

        Dim cmExcluirPrejuizos As New SqlClient.SqlCommand
        cmExcluirPrejuizos.Connection = cn
        cmExcluirPrejuizos.CommandText = "delete from sinistro_prejuizo where cod_processo=@pcod_processo"
        cmExcluirPrejuizos.Parameters.Add("pcod_processo", SqlDbType.Int)
        cmExcluirPrejuizos.Parameters("pcod_processo").Value = wn_codigo

        Dim cmExcluirHistoricos As New SqlClient.SqlCommand
        cmExcluirHistoricos.Connection = cn
        cmExcluirHistoricos.CommandText = "delete from sinistro_historico where cod_processo=@pcod_processo"
        cmExcluirHistoricos.Parameters.Add("pcod_processo", SqlDbType.Int)
        cmExcluirHistoricos.Parameters("pcod_processo").Value = wn_codigo

        Dim cmExcluirHistoricosTerceiros As New SqlClient.SqlCommand
        cmExcluirHistoricosTerceiros.Connection = cn
        cmExcluirHistoricosTerceiros.CommandText = "delete from sinistro_historicoterceiro where cod_processo=@pcod_processo"
        cmExcluirHistoricosTerceiros.Parameters.Add("pcod_processo", SqlDbType.Int)
        cmExcluirHistoricosTerceiros.Parameters("pcod_processo").Value = wn_codigo

        Dim st As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            st = cn.BeginTransaction
            cm.Transaction = st
            cmExcluirTerceiros.Transaction = st
            cmExcluirPrejuizos.Transaction = st
            cmExcluirHistoricos.Transaction = st
            cmExcluirHistoricosTerceiros.Transaction = st
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        ' Children go first (third-party history, third parties, losses, insured history) and the claim row last, all
        ' in one transaction, so rows that point at the claim are gone before it is deleted, and
        ' any failure rolls back every delete.
        Try
            cmExcluirHistoricosTerceiros.ExecuteNonQuery()
            cmExcluirTerceiros.ExecuteNonQuery()
            cmExcluirPrejuizos.ExecuteNonQuery()
            cmExcluirHistoricos.ExecuteNonQuery()
            cm.ExecuteNonQuery()
            st.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                st.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno

    End Function

    ''' <summary>
    ''' Adds a nature when wn_codigo is 0 and otherwise rewrites the description of the existing
    ''' one. Since the update sets only descricao, wn_codtiporamo is used only when inserting, and
    ''' codigo_tipo of an existing nature never changes here.
    ''' </summary>
    Public Function frmSinistroNatureza_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codtiporamo As Integer, ByVal wc_descricao As String) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("codigo") = 0
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cmInsert As New SqlClient.SqlCommand
        cmInsert.Connection = cn
        cmInsert.CommandText = "insert into sinistro_natureza (descricao,codigo_tipo) values (@pdescricao,@pcodigo_tipo); select cast(scope_identity() as int)"
        cmInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmInsert.Parameters.Add("pcodigo_tipo", SqlDbType.Int)
        cmInsert.Parameters("pdescricao").Value = wc_descricao
        cmInsert.Parameters("pcodigo_tipo").Value = wn_codtiporamo

        Dim cmUpdate As New SqlClient.SqlCommand
        cmUpdate.Connection = cn
        cmUpdate.CommandText = "update sinistro_natureza set descricao=@pdescricao where codigo=@pcodigo"
        cmUpdate.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        cmUpdate.Parameters("pdescricao").Value = wc_descricao
        cmUpdate.Parameters("pcodigo").Value = wn_codigo

        Dim st As SqlClient.SqlTransaction
        ' Holds the identity returned by the insert. It stays 0 on the update path, so callers
        ' receive codigo 0 after an edit.
        Dim wn_codigo2 As Integer = 0

        Try
            abrir_cnSQL(cn)
            st = cn.BeginTransaction
            cmInsert.Transaction = st
            cmUpdate.Transaction = st
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("codigo") = 0
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            ' Example: wn_codigo 0 with descricao "X" inserts and returns the new code. wn_codigo
            ' 9 renames nature 9 to "X" and leaves its codigo_tipo as stored.
            If wn_codigo = 0 Then
                wn_codigo2 = cmInsert.ExecuteScalar
            Else
                cmUpdate.ExecuteNonQuery()
            End If
            st.Commit()
            fechar_cn(cn)

            retorno.Rows(0)("codigo") = wn_codigo2
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                st.Rollback()
                fechar_cn(cn)

                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno

    End Function

    ''' <summary>
    ''' Loads every note of one claim from the table chosen by wc_tipo. Rows are ordered by date,
    ''' then by the hrmovimento text, then by codigo, so notes saved in the same minute come back in
    ''' the order their identities were assigned.
    ''' </summary>
    Public Function dsSinistro_SinistrosCarregaHistorico(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wc_tipo As String) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        ' A plain DataTable is returned instead of the dsRetornoWeb result, so its columns are
        ' whatever select * yields for the chosen table, and no mensagem or vf is reported.
        Dim retorno As New DataTable("retorno")

        Dim danotacoes As SqlClient.SqlDataAdapter
        Dim cmNotas As New SqlClient.SqlCommand
        cmNotas.Connection = cn
        Select Case wc_tipo
            Case "S"
                cmNotas.CommandText = "select * from sinistro_historico where cod_processo=@pcod_processo order by dtmovimento,hrmovimento,codigo"
            Case "T"
                cmNotas.CommandText = "select * from sinistro_historicoterceiro where cod_processo=@pcod_processo order by dtmovimento,hrmovimento,codigo"
        End Select
        cmNotas.Parameters.Add("pcod_processo", SqlDbType.Int)
        cmNotas.Parameters("pcod_processo").Value = wn_codprocesso

        ' No explicit open is needed, since SqlDataAdapter.Fill opens a closed connection and
        ' closes it again when done. On any failure, including an unmatched wc_tipo that leaves
        ' CommandText empty, the columns are cleared. The caller then sees a table without columns
        ' and receives no error text.
        Try
            danotacoes = New SqlClient.SqlDataAdapter(cmNotas)
            danotacoes.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try
        Return retorno

    End Function

    ''' <summary>
    ''' Stores four print option values in parametros_fichaseguro. The update has no where clause,
    ''' so it writes the same values into every row of that table. If the table has no rows, nothing
    ''' is affected and vf is still True.
    ''' </summary>
    Public Function frmSinistro_GravarOpcoesImpressao(ByVal wc_registro As String, ByVal wc_coberturas As String, ByVal wc_terceiro As String, ByVal wc_hsegurado As String, ByVal wc_hterceiro As String) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "update parametros_fichaseguro set s_cobertura=@ps_cobertura,s_terceiro=@ps_terceiro,s_hsegurado=@ps_hsegurado,s_hterceiro=@ps_hterceiro"
        cm.Parameters.Add("ps_cobertura", SqlDbType.VarChar)
        cm.Parameters.Add("ps_terceiro", SqlDbType.VarChar)
        cm.Parameters.Add("ps_hsegurado", SqlDbType.VarChar)
        cm.Parameters.Add("ps_hterceiro", SqlDbType.VarChar)
        cm.Parameters("ps_cobertura").Value = wc_coberturas
        cm.Parameters("ps_terceiro").Value = wc_terceiro
        cm.Parameters("ps_hsegurado").Value = wc_hsegurado
        cm.Parameters("ps_hterceiro").Value = wc_hterceiro

        Dim st As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            st = cn.BeginTransaction
            cm.Transaction = st
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            cm.ExecuteNonQuery()
            st.Commit()
            fechar_cn(cn)
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                st.Rollback()
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno

    End Function
    ''' <summary>
    ''' Saves a note in sinistro_historicoterceiro regardless of any type code, and also records
    ''' which third party the note belongs to. As with the other note function, wn_codigohistorico 0
    ''' inserts using the server's hour and minute. Any other value edits the date, text and third
    ''' party of that note.
    ''' </summary>
    Public Function frmSinistroHistoricoTerceiro_Incluir(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_data As Date, ByVal wn_codigohistorico As Integer, ByVal wn_codterceiro As Integer) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0)("codigo") = 0
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cmInsert As New SqlClient.SqlCommand
        cmInsert.Connection = cn
        cmInsert.CommandText = "insert into sinistro_historicoterceiro (cod_processo,dtmovimento,hrmovimento,descricao,cod_usuario,codterceiro) values (@pcod_processo,@pdtmovimento,@phrmovimento,@pdescricao,@pcod_usuario,@pcodterceiro); select cast(scope_identity() as int)"
        cmInsert.Parameters.Add("pcod_processo", SqlDbType.Int)
        cmInsert.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmInsert.Parameters.Add("phrmovimento", SqlDbType.VarChar)
        cmInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmInsert.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmInsert.Parameters.Add("pcodterceiro", SqlDbType.Int)
        cmInsert.Parameters("pcod_processo").Value = wn_codigosinistro
        cmInsert.Parameters("pdtmovimento").Value = data12(wd_data)
        cmInsert.Parameters("phrmovimento").Value = strzeron(Hour(Now()), 2) & ":" & strzeron(Minute(Now()), 2)
        cmInsert.Parameters("pdescricao").Value = wc_descricao
        cmInsert.Parameters("pcod_usuario").Value = wn_usuariocadastro
        ' A wn_codterceiro of 0 is stored as NULL: 7 links the note to third party 7, while 0
        ' leaves it unlinked. IIf returns Object, which lets both DBNull.Value and the Integer be
        ' assigned to the parameter.
        cmInsert.Parameters("pcodterceiro").Value = IIf(wn_codterceiro = 0, DBNull.Value, wn_codterceiro)

        Dim cmAlterar As New SqlClient.SqlCommand
        cmAlterar.Connection = cn
        cmAlterar.CommandText = "update sinistro_historicoterceiro set dtmovimento=@pdtmovimento,descricao=@pdescricao,codterceiro=@pcodterceiro where codigo=@pcodigo"
        cmAlterar.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmAlterar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmAlterar.Parameters.Add("pcodterceiro", SqlDbType.Int)
        cmAlterar.Parameters.Add("pcodigo", SqlDbType.Int)
        cmAlterar.Parameters("pdtmovimento").Value = data12(wd_data)
        cmAlterar.Parameters("pdescricao").Value = wc_descricao
        ' Unlike the edit in frmSinistroHistorico_Incluir, this update also rewrites codterceiro.
        ' Passing 0 while editing therefore clears an existing link by setting it to NULL.
        cmAlterar.Parameters("pcodterceiro").Value = IIf(wn_codterceiro = 0, DBNull.Value, wn_codterceiro)
        cmAlterar.Parameters("pcodigo").Value = wn_codigohistorico

        Dim st As SqlClient.SqlTransaction
        Dim wn_codigo As Integer = 0

        Try
            abrir_cnSQL(cn)
            st = cn.BeginTransaction
            cmInsert.Transaction = st
            cmAlterar.Transaction = st
        Catch ex As Exception
            fechar_cn(cn)
            retorno.Rows(0)("codigo") = 0
            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try
        Try
            ' wn_codigosinistro and wn_usuariocadastro reach the database only through the insert.
            ' An edit never moves a note to another claim, never changes its author, and keeps its
            ' original hrmovimento.
            If wn_codigohistorico = 0 Then
                ' The insert returns the new code. It stays 0 when an existing note is edited.
                wn_codigo = cmInsert.ExecuteScalar
            Else
                cmAlterar.ExecuteNonQuery()
            End If

            st.Commit()
            fechar_cn(cn)

            retorno.Rows(0)("codigo") = wn_codigo
            retorno.Rows(0)("mensagem") = ""
            retorno.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                st.Rollback()
                fechar_cn(cn)

                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                retorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                retorno.Rows(0)("codigo") = 0
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try
        End Try
        Return retorno

    End Function


End Module
