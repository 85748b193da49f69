' Runs a one-off correction over many date columns of a SQL Server database through the shared
' connection cn, after the user confirms it on this form. The click handler asks for confirmation,
' calls acertar_fusos, and closes the form only when that call returns True. acertar_fusos opens
' cn, begins one transaction and runs two ordered blocks of UPDATE statements through a single
' SqlCommand. The first block replaces any value with a year below 1900 by 1950-01-01, and the
' second sets the time of every listed value to 12:00. It commits at the end, or rolls back as
' soon as any statement fails.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

''' <summary>
''' The form has no fields of its own. All database state comes through cn, and the work is one
''' synchronous function started from SimpleButton5, with SimpleButton4 as the way out.
''' </summary>
Public Class frmMigrarSegFlexFuso


    ''' <summary>
    ''' Wired to SimpleButton5 through Handles. When the result is False this handler shows nothing,
    ''' because each path inside acertar_fusos that returns False calls erro_comum before it
    ''' returns.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Declining the question leaves the database untouched.
        If confirma("Fuso", "Confirma acerto de fusos horários ?", True) = False Then Exit Sub
        ' The call is synchronous, so the UI thread is busy with the whole sequence of statements
        ' until acertar_fusos returns.
        If acertar_fusos() = True Then
            ' The success message comes before Dispose, so it is shown while the form still
            ' exists.
            Call mensagem("Fuso", "Acerto de fuso horário realizado com sucesso!")
            ' The form closes only after a successful commit. After a failure it stays open so
            ' Iniciar can be pressed again, and a repeated run reaches the same result.
            Me.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Runs the whole migration inside one transaction on cn. Returns True only after the commit.
    ''' On any failure every change is rolled back, the error has already been shown, and False is
    ''' returned. Running it again gives the same data: the second pass finds no year below 1900,
    ''' and moving a value that is already at noon to noon leaves it unchanged.
    ''' </summary>
    Function acertar_fusos() As Boolean
        ' One command object is reused for every statement. Because the transaction is set on it
        ' below, each ExecuteNonQuery joins that same transaction. CommandTimeout keeps its
        ' default of 30 seconds per statement, so a statement on a large table that runs longer
        ' raises an error and rolls back everything done so far.
        Dim com_migrar As New SqlClient.SqlCommand
        ' cn is not declared in this class. The same object is passed to abrir_cnSQL, has the
        ' transaction begun on it and is passed to fechar_cn, so all of these must refer to one
        ' connection.
        com_migrar.Connection = cn
        Dim trans As SqlClient.SqlTransaction

        ' If opening cn or beginning the transaction fails, nothing has been changed and the
        ' waiting screen has not been shown yet. The function returns before trans is used, so the
        ' second Try is only reached with trans assigned.
        Try
            ' The connection is opened before BeginTransaction because
            ' SqlConnection.BeginTransaction throws on a connection that is not open.
            Call abrir_cnSQL(cn)
            ' Called without an isolation level, BeginTransaction uses the server default, which
            ' for SQL Server is READ COMMITTED unless the session has changed it.
            trans = cn.BeginTransaction()
            ' SqlCommand will not execute on a connection with a pending local transaction unless
            ' its Transaction property names that transaction. This assignment must therefore
            ' happen before the first ExecuteNonQuery.
            com_migrar.Transaction = trans
        Catch ex As Exception
            ' cn is passed to fechar_cn here, as on the later exits, before the error is reported.
            fechar_cn(cn)
            ' When a Catch block is entered, VB sets the Err object from the caught exception, so
            ' Err.Description here is the message of ex.
            Call erro_comum(Err.Description)
            ' False sends the click handler down its branch without a success message, so the form
            ' stays open.
            Return False
        End Try
        ' Shown only after the transaction exists. It stays up while every UPDATE below runs on
        ' this same thread.
        Call exibir_aguardando()

        ' The pre-1900 replacements must run before the noon block. They write 1950-01-01 at
        ' midnight, and the noon statements later move those same values to 12:00; in the reverse
        ' order the replaced values would stay at midnight. Both blocks list the same table and
        ' column pairs. A date column added only to the first block would keep its midnight time,
        ' and one added only to the second would keep any pre-1900 value.
        Try

            ' JOGAR DATA DE 1900 PARA 1950

            com_migrar.CommandText = "update clientes set rg_data='19500101' where YEAR(rg_data)<1900"
            ' The literal '19500101' is the unseparated yyyymmdd form, which SQL Server reads the
            ' same way whatever the session language or DATEFORMAT. YEAR of a NULL column is NULL,
            ' so the comparison is not true and NULL dates are left as they are.
            com_migrar.ExecuteNonQuery()
            ' Each statement's text is set and then executed at once. If any ExecuteNonQuery
            ' throws, control jumps to the Catch and none of the later statements run.
            com_migrar.CommandText = "update clientes set nascimento='19500101' where YEAR(nascimento)<1900"
            ' The row count returned by ExecuteNonQuery is ignored, so a column with no matching
            ' rows is not treated as an error. Within this block the order does not change the
            ' result, because each statement writes a fixed value to one column.
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update clientes set datacadastro='19500101' where YEAR(datacadastro)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update clientes set cnh_validade='19500101' where YEAR(cnh_validade)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update clientes set cnh_primeira='19500101' where YEAR(cnh_primeira)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update clientes_campos set data='19500101' where YEAR(data)<1900"
            com_migrar.ExecuteNonQuery()
            ' The same replacement date is written everywhere. After this block, a 1950-01-01 in
            ' these columns may be an original value or a replaced one, and the code keeps no
            ' record of which.
            com_migrar.CommandText = "update digital set data='19500101' where YEAR(data)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_proposta set dtcadastro='19500101' where YEAR(dtcadastro)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_proposta set dtemissao='19500101' where YEAR(dtemissao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_proposta set dtiniciovig='19500101' where YEAR(dtiniciovig)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_proposta set dtfinalvig='19500101' where YEAR(dtfinalvig)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_proposta set dtprospeccao='19500101' where YEAR(dtprospeccao)<1900"
            com_migrar.ExecuteNonQuery()
            ' Worked case: a nascimento of 1899-12-31 matches because YEAR gives 1899, and it
            ' becomes 1950-01-01 00:00. A value of 1900-01-01 does not match, because YEAR gives
            ' 1900, which is not below 1900.
            com_migrar.CommandText = "update seg_itenspessoas set nascimento='19500101' where YEAR(nascimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itenspessoas set dtinclusao='19500101' where YEAR(dtinclusao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itenspessoas set dtiniciovig='19500101' where YEAR(dtiniciovig)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itenspessoas set dtexclusao='19500101' where YEAR(dtexclusao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itenspessoas set dtfinalvig='19500101' where YEAR(dtfinalvig)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensdependente set nascimento='19500101' where YEAR(nascimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensdependente set dtinclusao='19500101' where YEAR(dtinclusao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensdependente set dtiniciovig='19500101' where YEAR(dtiniciovig)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensdependente set dtexclusao='19500101' where YEAR(dtexclusao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensdependente set dtfinalvig='19500101' where YEAR(dtfinalvig)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensbeneficiario set nascimento='19500101' where YEAR(nascimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensbeneficiario set dtinclusao='19500101' where YEAR(dtinclusao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensbeneficiario set dtiniciovig='19500101' where YEAR(dtiniciovig)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensbeneficiario set dtexclusao='19500101' where YEAR(dtexclusao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensbeneficiario set dtfinalvig='19500101' where YEAR(dtfinalvig)<1900"
            com_migrar.ExecuteNonQuery()
            ' The column is wrapped in YEAR, so SQL Server cannot use an index seek on it for this
            ' WHERE. Each of these statements reads the whole table.
            com_migrar.CommandText = "update seg_itensmovimento set data='19500101' where YEAR(data)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensaluguel set dtinicioloca='19500101' where YEAR(dtinicioloca)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensaluguel set dtfinalloca='19500101' where YEAR(dtfinalloca)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensviagem set nascimento='19500101' where YEAR(nascimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensviagem set rg_data='19500101' where YEAR(rg_data)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensacompanhante set nascimento='19500101' where YEAR(nascimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensacompanhante set rg_data='19500101' where YEAR(rg_data)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensprevidencia set nascimento='19500101' where YEAR(nascimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_itensprevidencia set rg_data='19500101' where YEAR(rg_data)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update capa_campos set data='19500101' where YEAR(data)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update item_campos set data='19500101' where YEAR(data)<1900"
            com_migrar.ExecuteNonQuery()
            ' A table with several date columns, such as ch_cabec, gets one statement per column.
            ' Each replacement changes only its own column and leaves the other dates in that row
            ' alone.
            com_migrar.CommandText = "update ch_cabec set dtabre='19500101' where YEAR(dtabre)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update ch_cabec set dtoriginal='19500101' where YEAR(dtoriginal)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update ch_cabec set dtresolve='19500101' where YEAR(dtresolve)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update ch_movimento set dtmovimento='19500101' where YEAR(dtmovimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update ch_movimento set dtatual='19500101' where YEAR(dtatual)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update ch_movimento set dtantes='19500101' where YEAR(dtantes)<1900"
            com_migrar.ExecuteNonQuery()
            ' The text literal is converted to the column's type when compared and assigned, so
            ' the same '19500101' works for every column in the list.
            com_migrar.CommandText = "update com_cabec set dtproducao='19500101' where YEAR(dtproducao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update com_parcelas set dtprevista='19500101' where YEAR(dtprevista)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update com_parcelas set dtrecebe='19500101' where YEAR(dtrecebe)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update com_parcelas set dtmovimento='19500101' where YEAR(dtmovimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update com_pagprodutor set data='19500101' where YEAR(data)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update com_extrato set data='19500101' where YEAR(data)<1900"
            com_migrar.ExecuteNonQuery()
            ' A row can be matched by more than one statement, one per column, and each column is
            ' judged on its own value. For example, with dtvencimento in 1899 and dtpagamento in
            ' 2020, only dtvencimento changes.
            com_migrar.CommandText = "update seg_parcelas set dtvencimento='19500101' where YEAR(dtvencimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update seg_parcelas set dtpagamento='19500101' where YEAR(dtpagamento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update sinistro_processo set dtcadastro='19500101' where YEAR(dtcadastro)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update sinistro_processo set dtaviso='19500101' where YEAR(dtaviso)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update sinistro_processo set dtsinistro='19500101' where YEAR(dtsinistro)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update sinistro_historico set dtmovimento='19500101' where YEAR(dtmovimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update fornecedor set datacadastro='19500101' where YEAR(datacadastro)<1900"
            com_migrar.ExecuteNonQuery()
            ' cp_nota, cp_titulo and cp_extrato are updated in the same transaction as the other
            ' tables, so they cannot end up changed while the others are not.
            com_migrar.CommandText = "update cp_nota set dtemissao='19500101' where YEAR(dtemissao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update cp_nota set dtlanca='19500101' where YEAR(dtlanca)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update cp_titulo set dtvencimento='19500101' where YEAR(dtvencimento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update cp_titulo set dtpagamento='19500101' where YEAR(dtpagamento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update cp_titulo set dtbaixa='19500101' where YEAR(dtbaixa)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update cp_extrato set data='19500101' where YEAR(data)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update prospect set dtmovimento='19500101' where YEAR(dtmovimento)<1900"
            com_migrar.ExecuteNonQuery()
            ' mail_painel has two columns in the list, dtcria and dtevento. Each gets its own
            ' statement here and again in the noon block.
            com_migrar.CommandText = "update mail_painel set dtcria='19500101' where YEAR(dtcria)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update mail_painel set dtevento='19500101' where YEAR(dtevento)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update nfe_rps set dtemissao='19500101' where YEAR(dtemissao)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update impostos set data='19500101' where YEAR(data)<1900"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText = "update sinistro_historicoterceiro set dtmovimento='19500101' where YEAR(dtmovimento)<1900"
            com_migrar.ExecuteNonQuery()
            ' parametros_sistema is the last entry of the first block. The noon block below
            ' repeats the tables and columns in the same order.
            com_migrar.CommandText = "update parametros_sistema set databackup='19500101' where YEAR(databackup)<1900"
            com_migrar.ExecuteNonQuery()


            ' JOGAR DATAS PARA 12 HORAS
            com_migrar.CommandText =
                "update clientes set rg_data = DATEADD(HOUR, 12, CAST(CAST(rg_data AS DATE) AS DATETIME))"
            ' Every statement in this block has no WHERE, so every row of the table is rewritten.
            ' CAST to DATE drops the time, and adding 12 hours sets it to noon, e.g. 2021-03-15
            ' 23:40 becomes 2021-03-15 12:00. A shift of up to 11 hours either way then stays on
            ' the same day: 12:00 minus 3 hours is 09:00 on the 15th, whereas 00:00 minus 3 hours
            ' would be 21:00 on the 14th. NULL stays NULL through both casts.
            com_migrar.ExecuteNonQuery()
            ' Worked case: a nascimento of 1985-07-02 00:00 becomes DATE 1985-07-02, then DATETIME
            ' 1985-07-02 00:00, then 1985-07-02 12:00. A row set to 1950-01-01 by the first block
            ' ends as 1950-01-01 12:00.
            com_migrar.CommandText =
                "update clientes set nascimento = DATEADD(HOUR, 12, CAST(CAST(nascimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update clientes set datacadastro = DATEADD(HOUR, 12, CAST(CAST(datacadastro AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update clientes set cnh_validade = DATEADD(HOUR, 12, CAST(CAST(cnh_validade AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update clientes set cnh_primeira = DATEADD(HOUR, 12, CAST(CAST(cnh_primeira AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            ' CAST to DATE truncates rather than rounds. So 2021-03-15 23:59 stays on the 15th and
            ' becomes 2021-03-15 12:00, not a time on the 16th.
            com_migrar.CommandText =
                "update clientes_campos set data = DATEADD(HOUR, 12, CAST(CAST(data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update digital set data = DATEADD(HOUR, 12, CAST(CAST(data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_proposta set dtcadastro = DATEADD(HOUR, 12, CAST(CAST(dtcadastro AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_proposta set dtemissao = DATEADD(HOUR, 12, CAST(CAST(dtemissao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_proposta set dtiniciovig = DATEADD(HOUR, 12, CAST(CAST(dtiniciovig AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_proposta set dtfinalvig = DATEADD(HOUR, 12, CAST(CAST(dtfinalvig AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_proposta set dtprospeccao = DATEADD(HOUR, 12, CAST(CAST(dtprospeccao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            ' The expression yields DATETIME, and SQL Server converts it to the column's own type
            ' when assigning it, so the stored value follows that column's type.
            com_migrar.CommandText =
                "update seg_itenspessoas set nascimento = DATEADD(HOUR, 12, CAST(CAST(nascimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itenspessoas set dtinclusao = DATEADD(HOUR, 12, CAST(CAST(dtinclusao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itenspessoas set dtiniciovig = DATEADD(HOUR, 12, CAST(CAST(dtiniciovig AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itenspessoas set dtexclusao = DATEADD(HOUR, 12, CAST(CAST(dtexclusao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itenspessoas set dtfinalvig = DATEADD(HOUR, 12, CAST(CAST(dtfinalvig AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensdependente set nascimento = DATEADD(HOUR, 12, CAST(CAST(nascimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensdependente set dtinclusao = DATEADD(HOUR, 12, CAST(CAST(dtinclusao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensdependente set dtiniciovig = DATEADD(HOUR, 12, CAST(CAST(dtiniciovig AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensdependente set dtexclusao = DATEADD(HOUR, 12, CAST(CAST(dtexclusao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensdependente set dtfinalvig = DATEADD(HOUR, 12, CAST(CAST(dtfinalvig AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensbeneficiario set nascimento = DATEADD(HOUR, 12, CAST(CAST(nascimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensbeneficiario set dtinclusao = DATEADD(HOUR, 12, CAST(CAST(dtinclusao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensbeneficiario set dtiniciovig = DATEADD(HOUR, 12, CAST(CAST(dtiniciovig AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensbeneficiario set dtexclusao = DATEADD(HOUR, 12, CAST(CAST(dtexclusao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensbeneficiario set dtfinalvig = DATEADD(HOUR, 12, CAST(CAST(dtfinalvig AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            ' Without a WHERE clause, rows already at 12:00 are rewritten too. The time each
            ' statement takes therefore grows with the table's row count, not with how many values
            ' actually change.
            com_migrar.CommandText =
                "update seg_itensmovimento set data = DATEADD(HOUR, 12, CAST(CAST(data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensaluguel set dtinicioloca = DATEADD(HOUR, 12, CAST(CAST(dtinicioloca AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensaluguel set dtfinalloca = DATEADD(HOUR, 12, CAST(CAST(dtfinalloca AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensviagem set nascimento = DATEADD(HOUR, 12, CAST(CAST(nascimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensviagem set rg_data = DATEADD(HOUR, 12, CAST(CAST(rg_data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensacompanhante set nascimento = DATEADD(HOUR, 12, CAST(CAST(nascimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensacompanhante set rg_data = DATEADD(HOUR, 12, CAST(CAST(rg_data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensprevidencia set nascimento = DATEADD(HOUR, 12, CAST(CAST(nascimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_itensprevidencia set rg_data = DATEADD(HOUR, 12, CAST(CAST(rg_data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update capa_campos set data = DATEADD(HOUR, 12, CAST(CAST(data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update item_campos set data = DATEADD(HOUR, 12, CAST(CAST(data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            ' As in the first block, each column of ch_cabec is updated by its own statement. A
            ' failure on dtresolve still rolls back the dtabre and dtoriginal updates that ran
            ' just before it.
            com_migrar.CommandText =
                "update ch_cabec set dtabre = DATEADD(HOUR, 12, CAST(CAST(dtabre AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update ch_cabec set dtoriginal = DATEADD(HOUR, 12, CAST(CAST(dtoriginal AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update ch_cabec set dtresolve = DATEADD(HOUR, 12, CAST(CAST(dtresolve AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update ch_movimento set dtmovimento = DATEADD(HOUR, 12, CAST(CAST(dtmovimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update ch_movimento set dtatual = DATEADD(HOUR, 12, CAST(CAST(dtatual AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update ch_movimento set dtantes = DATEADD(HOUR, 12, CAST(CAST(dtantes AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update com_cabec set dtproducao = DATEADD(HOUR, 12, CAST(CAST(dtproducao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update com_parcelas set dtprevista = DATEADD(HOUR, 12, CAST(CAST(dtprevista AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update com_parcelas set dtrecebe = DATEADD(HOUR, 12, CAST(CAST(dtrecebe AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update com_parcelas set dtmovimento = DATEADD(HOUR, 12, CAST(CAST(dtmovimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update com_pagprodutor set data = DATEADD(HOUR, 12, CAST(CAST(data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update com_extrato set data = DATEADD(HOUR, 12, CAST(CAST(data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            ' Only the time part changes in this block. The day, month and year of every value are
            ' the same as after the first block.
            com_migrar.CommandText =
                "update seg_parcelas set dtvencimento = DATEADD(HOUR, 12, CAST(CAST(dtvencimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update seg_parcelas set dtpagamento = DATEADD(HOUR, 12, CAST(CAST(dtpagamento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update sinistro_processo set dtcadastro = DATEADD(HOUR, 12, CAST(CAST(dtcadastro AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update sinistro_processo set dtaviso = DATEADD(HOUR, 12, CAST(CAST(dtaviso AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update sinistro_processo set dtsinistro = DATEADD(HOUR, 12, CAST(CAST(dtsinistro AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update sinistro_historico set dtmovimento = DATEADD(HOUR, 12, CAST(CAST(dtmovimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update fornecedor set datacadastro = DATEADD(HOUR, 12, CAST(CAST(datacadastro AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update cp_nota set dtemissao = DATEADD(HOUR, 12, CAST(CAST(dtemissao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update cp_nota set dtlanca = DATEADD(HOUR, 12, CAST(CAST(dtlanca AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update cp_titulo set dtvencimento = DATEADD(HOUR, 12, CAST(CAST(dtvencimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update cp_titulo set dtpagamento = DATEADD(HOUR, 12, CAST(CAST(dtpagamento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update cp_titulo set dtbaixa = DATEADD(HOUR, 12, CAST(CAST(dtbaixa AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update cp_extrato set data = DATEADD(HOUR, 12, CAST(CAST(data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update prospect set dtmovimento = DATEADD(HOUR, 12, CAST(CAST(dtmovimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update mail_painel set dtcria = DATEADD(HOUR, 12, CAST(CAST(dtcria AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update mail_painel set dtevento = DATEADD(HOUR, 12, CAST(CAST(dtevento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update nfe_rps set dtemissao = DATEADD(HOUR, 12, CAST(CAST(dtemissao AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update impostos set data = DATEADD(HOUR, 12, CAST(CAST(data AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            com_migrar.CommandText =
                "update sinistro_historicoterceiro set dtmovimento = DATEADD(HOUR, 12, CAST(CAST(dtmovimento AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()
            ' This is the last statement. Reaching the Commit below means every UPDATE in both
            ' blocks completed without an exception.
            com_migrar.CommandText =
                "update parametros_sistema set databackup = DATEADD(HOUR, 12, CAST(CAST(databackup AS DATE) AS DATETIME))"
            com_migrar.ExecuteNonQuery()


            ' Until this commit the updated rows stay locked by the open transaction, so other
            ' sessions writing to these tables wait. Nothing written by either block becomes
            ' permanent before this point.
            trans.Commit()
            ' After Commit the changes are permanent, so closing cn here can no longer undo them.
            Call fechar_cn(cn)
            ' On the success path the waiting screen is closed after cn, just before True is
            ' returned.
            Call fechar_aguardando()
            ' True is what makes the click handler show the success message and dispose the form.
            Return True
        Catch ex As Exception
            ' The waiting screen is closed on this path as well, so once shown it is closed on
            ' every exit.
            Call fechar_aguardando()
            ' Rollback has its own Try because it can throw too. This can happen, for example,
            ' when the connection is broken or the server has already ended the transaction after
            ' a severe error.
            Try
                ' The rollback undoes both blocks together, including the 1950 replacements that
                ' had already executed.
                trans.Rollback()
                ' cn is passed to fechar_cn on both inner branches, whether or not the rollback
                ' succeeded.
                Call fechar_cn(cn)
                ' The rollback did not throw, so Err still holds what the outer Catch set from ex.
                ' The message shown is the error from the statement that failed.
                Call erro_comum(Err.Description)
                Return False
            Catch ex2 As Exception
                ' Inside this Catch, Err holds the rollback exception. The message shown is
                ' therefore the rollback failure, not the error that started the rollback.
                Call fechar_cn(cn)
                ' The connection is closed before the rollback failure is reported, in the same
                ' order as the other error paths.
                Call erro_comum(Err.Description)
                ' Commit was never called on this path, so none of the changes from either block
                ' was made permanent by this method.
                Return False
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Wired to SimpleButton4 through Handles. It ends the form with Dispose, the same call used on
    ''' the success path.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Sair closes the screen without touching the database.
        Me.Dispose()
    End Sub
End Class
