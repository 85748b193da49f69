' Implements server-side routines that write and read the seg_proposta, seg_pasta, prospect,
' coberturas and clausulas tables on a SQL Server connection built from
' string_conexao(wc_registro). The write routines share one pattern: prepare parameterised
' SqlCommands, open the connection with abrir_cnSQL, bind every command to a single transaction,
' execute, commit and close with fechar_cn. Results go back in a one-row
' dsRetornoWeb.retornoDataTable whose vf flag marks success and whose mensagem holds the error
' text. The two read routines instead return a filled DataTable, or one with no columns when the
' query fails.
Imports System.Data.SqlClient


Partial Module webservicelocal

    ''' <summary>
    ''' Saves a proposal header from the first row of tbCapa. wc_operacao selects the path: "N"
    ''' creates a folder and then inserts the proposal into it, "NA" inserts the proposal into the
    ''' existing folder wn_chavepasta, and "A" updates proposal wn_chaveproposta. On success, codigo
    ''' holds the proposal key and codigo2 the folder key.
    ''' </summary>
    Public Function dsSeguros_SalvarCapa(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_codramo As Integer, ByVal wn_codcli As Integer, ByVal wn_chavepasta As Integer, ByVal wn_chaveproposta As Integer, ByVal tbCapa As DataTable, ByVal wn_codusuario As Integer) As DataTable
        Dim cn_seg As New SqlConnection
        cn_seg.ConnectionString = string_conexao(wc_registro)

        ' The row starts in the failure state (zero keys, vf False), so any early return reports
        ' failure unless the success branch overwrites it.
        Dim tb_retorno As dsRetornoWeb.retornoDataTable = New dsRetornoWeb.retornoDataTable
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0).Item("codigo") = 0
        tb_retorno.Rows(0).Item("codigo2") = 0
        tb_retorno.Rows(0).Item("mensagem") = ""
        tb_retorno.Rows(0).Item("vf") = False

        'comandos sql pasta
        Dim cmPasta_novo As New SqlCommand
        cmPasta_novo.Connection = cn_seg
        ' Runs only when wc_operacao is "N". The new folder's key is then read back through
        ' cmPasta_confirma on the same connection and transaction.
        cmPasta_novo.CommandText = "insert into seg_pasta (cod_ramo,codcli) " &
                                   "values (@pcod_ramo,@pcodcli)"
        cmPasta_novo.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmPasta_novo.Parameters.Add("pcodcli", SqlDbType.Int)

        Dim cmPasta_confirma As New SqlCommand
        cmPasta_confirma.Connection = cn_seg
        ' Reads the last identity generated on this connection, which is the key of the folder
        ' just inserted. Other sessions' inserts do not affect it.
        cmPasta_confirma.CommandText = "select cast(@@identity as int)"

        'comandos sql carrega
        Dim cmCapa_confirma As New SqlCommand
        cmCapa_confirma.Connection = cn_seg
        ' Any code other than "N", "NA" or "A" leaves CommandText empty, so ExecuteNonQuery throws
        ' and the outer catch rolls back and reports failure.
        Select Case wc_operacao
            Case "N", "NA"
                cmCapa_confirma.CommandText = "insert into seg_proposta (" &
                                   "chavepasta,chaveorigem,cod_seguradora,cod_produto,cod_produtor,cod_tipoproposta,cod_tipoendosso,cod_status,cod_grupo,descricaoseguro,cmp_endosso,renovar,dtcadastro,dtemissao,dtiniciovig,dtfinalvig,nproposta,napolice,nendosso,emitido,bloqueio,atual,gerarnome,obs,dtprospeccao,hrprospeccao,numeropasta,cod_usuario) " &
                                   "values (@pchavepasta,@pchaveorigem,@pcod_seguradora,@pcod_produto,@pcod_produtor,@pcod_tipoproposta,@pcod_tipoendosso,@pcod_status,@pcod_grupo,@pdescricaoseguro,@pcmp_endosso,@prenovar,@pdtcadastro,@pdtemissao,@pdtiniciovig,@pdtfinalvig,@pnproposta,@pnapolice,@pnendosso,@pemitido,@pbloqueio,@patual,@pgerarnome,@pobs,@pdtprospeccao,@phrprospeccao,@pnumeropasta,@pcod_usuario)"
            Case "A"
                ' The update does not touch chaveorigem or cod_usuario, so those keep their stored
                ' values even though pchaveorigem is still bound below.
                cmCapa_confirma.CommandText = "update seg_proposta set chavepasta=@pchavepasta,cod_seguradora=@pcod_seguradora,cod_produto=@pcod_produto,cod_produtor=@pcod_produtor,cod_tipoproposta=@pcod_tipoproposta,cod_tipoendosso=@pcod_tipoendosso,cod_status=@pcod_status,cod_grupo=@pcod_grupo,descricaoseguro=@pdescricaoseguro,cmp_endosso=@pcmp_endosso,renovar=@prenovar,dtcadastro=@pdtcadastro,dtemissao=@pdtemissao,dtiniciovig=@pdtiniciovig,dtfinalvig=@pdtfinalvig,nproposta=@pnproposta,napolice=@pnapolice,nendosso=@pnendosso,emitido=@pemitido,bloqueio=@pbloqueio,atual=@patual,gerarnome=@pgerarnome,obs=@pobs,dtprospeccao=@pdtprospeccao,hrprospeccao=@phrprospeccao,numeropasta=@pnumeropasta where chave=@pchave"
        End Select
        cmCapa_confirma.Parameters.Add("pchavepasta", SqlDbType.Int)
        cmCapa_confirma.Parameters.Add("pchaveorigem", SqlDbType.Int)
        cmCapa_confirma.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cmCapa_confirma.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmCapa_confirma.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmCapa_confirma.Parameters.Add("pcod_tipoproposta", SqlDbType.Int)
        cmCapa_confirma.Parameters.Add("pcod_tipoendosso", SqlDbType.Int)
        cmCapa_confirma.Parameters.Add("pcod_status", SqlDbType.Int)
        cmCapa_confirma.Parameters.Add("pcod_grupo", SqlDbType.Int)
        cmCapa_confirma.Parameters.Add("pdescricaoseguro", SqlDbType.VarChar)
        cmCapa_confirma.Parameters.Add("pcmp_endosso", SqlDbType.VarChar)
        cmCapa_confirma.Parameters.Add("prenovar", SqlDbType.Bit)
        cmCapa_confirma.Parameters.Add("pdtcadastro", SqlDbType.SmallDateTime)
        cmCapa_confirma.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cmCapa_confirma.Parameters.Add("pdtiniciovig", SqlDbType.SmallDateTime)
        cmCapa_confirma.Parameters.Add("pdtfinalvig", SqlDbType.Date)
        cmCapa_confirma.Parameters.Add("pnproposta", SqlDbType.VarChar)
        cmCapa_confirma.Parameters.Add("pnapolice", SqlDbType.VarChar)
        cmCapa_confirma.Parameters.Add("pnendosso", SqlDbType.VarChar)
        cmCapa_confirma.Parameters.Add("pemitido", SqlDbType.Bit)
        cmCapa_confirma.Parameters.Add("pbloqueio", SqlDbType.Bit)
        cmCapa_confirma.Parameters.Add("patual", SqlDbType.Bit)
        cmCapa_confirma.Parameters.Add("pgerarnome", SqlDbType.Bit)
        cmCapa_confirma.Parameters.Add("pobs", SqlDbType.VarChar)
        cmCapa_confirma.Parameters.Add("pdtprospeccao", SqlDbType.SmallDateTime)
        cmCapa_confirma.Parameters.Add("phrprospeccao", SqlDbType.VarChar)
        cmCapa_confirma.Parameters.Add("pnumeropasta", SqlDbType.VarChar)
        ' Exactly one of pchave or pcod_usuario is added, matching the placeholder that the chosen
        ' statement text uses.
        If wc_operacao = "A" Then
            cmCapa_confirma.Parameters.Add("pchave", SqlDbType.Int)
        Else
            cmCapa_confirma.Parameters.Add("pcod_usuario", SqlDbType.Int)
        End If

        Dim cmCapa_confirma_pegachave As New SqlCommand
        cmCapa_confirma_pegachave.Connection = cn_seg
        ' Reads the last identity generated on this connection, which is the key of the proposal
        ' just inserted. Other sessions' inserts do not affect it.
        cmCapa_confirma_pegachave.CommandText = "select cast(@@identity as int)"

        Dim cmCapa_confirma_atualiza As New SqlCommand
        cmCapa_confirma_atualiza.Connection = cn_seg
        ' After an insert, this points chaveorigem at the row's own key, which replaces the
        ' chaveorigem value taken from tbCapa.
        cmCapa_confirma_atualiza.CommandText = "update seg_proposta set chaveorigem=@pchave where chave=@pchave"
        cmCapa_confirma_atualiza.Parameters.Add("pchave", SqlDbType.Int)

        Dim tr_seg As SqlTransaction
        ' All five commands must carry tr_seg, because SqlClient refuses to run a command on a
        ' connection that has a pending transaction unless the command is enlisted in it.
        Try
            abrir_cnSQL(cn_seg)
            'cria a transação no servidor com o BeginTransaction e associa aos objetos command ---------------------------------------
            tr_seg = cn_seg.BeginTransaction
            cmPasta_novo.Transaction = tr_seg
            cmPasta_confirma.Transaction = tr_seg
            cmCapa_confirma.Transaction = tr_seg
            cmCapa_confirma_pegachave.Transaction = tr_seg
            cmCapa_confirma_atualiza.Transaction = tr_seg
        Catch ex As Exception
            fechar_cn(cn_seg)
            tb_retorno.Rows(0).Item("codigo") = 0
            tb_retorno.Rows(0).Item("codigo2") = 0
            tb_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retorno.Rows(0).Item("vf") = False

            Return tb_retorno
        End Try

        Try

            Dim wn_chavepasta_novo As Integer

            'salva pasta no servidor, caso seja novo -------------------------------------------------------------
            If wc_operacao = "N" Then
                cmPasta_novo.Parameters("pcod_ramo").Value = wn_codramo
                cmPasta_novo.Parameters("pcodcli").Value = wn_codcli
                cmPasta_novo.ExecuteNonQuery()

                ' ExecuteScalar returns an Object that is implicitly converted to Integer here.
                wn_chavepasta_novo = cmPasta_confirma.ExecuteScalar
                ' The caller's folder key is overwritten so the proposal insert below uses the new
                ' folder.
                wn_chavepasta = wn_chavepasta_novo
            Else
                wn_chavepasta_novo = wn_chavepasta
            End If
            '-------------------------------------------------------------------------------------------------------

            'salva a capa no servidor ------------------------------------------------------------
            'atualiza os dados para enviar na internet
            Dim regcapa As DataRow = tbCapa.Rows(0)

            cmCapa_confirma.Parameters("pchavepasta").Value = wn_chavepasta
            cmCapa_confirma.Parameters("pchaveorigem").Value = regcapa("chaveorigem")
            cmCapa_confirma.Parameters("pcod_seguradora").Value = regcapa("cod_seguradora")
            cmCapa_confirma.Parameters("pcod_produto").Value = regcapa("cod_produto")
            cmCapa_confirma.Parameters("pcod_produtor").Value = regcapa("cod_produtor")
            cmCapa_confirma.Parameters("pcod_tipoproposta").Value = regcapa("cod_tipoproposta")
            cmCapa_confirma.Parameters("pcod_tipoendosso").Value = regcapa("cod_tipoendosso")
            cmCapa_confirma.Parameters("pcod_status").Value = regcapa("cod_status")
            cmCapa_confirma.Parameters("pcod_grupo").Value = regcapa("cod_grupo")
            cmCapa_confirma.Parameters("pdescricaoseguro").Value = regcapa("descricaoseguro")
            cmCapa_confirma.Parameters("pcmp_endosso").Value = regcapa("cmp_endosso")
            cmCapa_confirma.Parameters("prenovar").Value = regcapa("renovar")
            ' Every date column passes through data12 before binding, and dtprospeccao goes
            ' through the same call further down.
            cmCapa_confirma.Parameters("pdtcadastro").Value = data12(regcapa("dtcadastro"))
            cmCapa_confirma.Parameters("pdtemissao").Value = data12(regcapa("dtemissao"))
            cmCapa_confirma.Parameters("pdtiniciovig").Value = data12(regcapa("dtiniciovig"))
            cmCapa_confirma.Parameters("pdtfinalvig").Value = data12(regcapa("dtfinalvig"))
            cmCapa_confirma.Parameters("pnproposta").Value = regcapa("nproposta")
            cmCapa_confirma.Parameters("pnapolice").Value = regcapa("napolice")
            cmCapa_confirma.Parameters("pnendosso").Value = regcapa("nendosso")
            cmCapa_confirma.Parameters("pemitido").Value = regcapa("emitido")
            cmCapa_confirma.Parameters("pbloqueio").Value = regcapa("bloqueio")
            cmCapa_confirma.Parameters("patual").Value = regcapa("atual")
            cmCapa_confirma.Parameters("pgerarnome").Value = regcapa("gerarnome")
            cmCapa_confirma.Parameters("pobs").Value = regcapa("obs")
            cmCapa_confirma.Parameters("pdtprospeccao").Value = data12(regcapa("dtprospeccao"))
            ' The time is stored only when the date exists. With a null dtprospeccao, both columns
            ' become null, whatever hrprospeccao holds.
            If Not IsDBNull(regcapa("dtprospeccao")) Then
                cmCapa_confirma.Parameters("phrprospeccao").Value = regcapa("hrprospeccao").ToString
            Else
                cmCapa_confirma.Parameters("phrprospeccao").Value = DBNull.Value
            End If
            cmCapa_confirma.Parameters("pnumeropasta").Value = regcapa("numeropasta")

            ' An update targets the caller's proposal key. An insert instead records the acting
            ' user, a column the update never changes.
            If wc_operacao = "A" Then
                cmCapa_confirma.Parameters("pchave").Value = wn_chaveproposta
            Else
                cmCapa_confirma.Parameters("pcod_usuario").Value = wn_codusuario
            End If

            cmCapa_confirma.ExecuteNonQuery()

            regcapa = Nothing
            '-------------------------------------------------------------------------------------------------------

            Dim wn_chaveproposta_novo As Integer
            ' For "N" and "NA", the new identity is read and written back as chaveorigem. For
            ' example, a new key of 310 gives chave 310 and chaveorigem 310. For "A", the caller's
            ' key passes through unchanged.
            If wc_operacao <> "A" Then
                wn_chaveproposta_novo = cmCapa_confirma_pegachave.ExecuteScalar

                cmCapa_confirma_atualiza.Parameters("pchave").Value = wn_chaveproposta_novo
                cmCapa_confirma_atualiza.ExecuteNonQuery()
            Else
                wn_chaveproposta_novo = wn_chaveproposta
            End If

            ' Commit comes before the result row is filled, so vf True is reported only for data
            ' that has actually been committed.
            tr_seg.Commit()
            fechar_cn(cn_seg)

            ' For example, "N" creating folder 57 and proposal 310 returns codigo 310 and codigo2
            ' 57. "A" returns wn_chaveproposta and the caller's wn_chavepasta.
            tb_retorno.Rows(0).Item("codigo") = wn_chaveproposta_novo
            tb_retorno.Rows(0).Item("codigo2") = wn_chavepasta_novo
            tb_retorno.Rows(0).Item("mensagem") = ""
            tb_retorno.Rows(0).Item("vf") = True
        Catch ex As Exception
            ' Rollback can itself throw, for example when the connection has already dropped, so
            ' it gets its own handler.
            Try
                tr_seg.Rollback()
                fechar_cn(cn_seg)

                tb_retorno.Rows(0).Item("codigo") = 0
                tb_retorno.Rows(0).Item("codigo2") = 0
                ' The exception text is passed through mensagem_erro_comum, and whatever it
                ' returns becomes the message shown to the caller.
                tb_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb_retorno.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn_seg)
                tb_retorno.Rows(0).Item("codigo") = 0
                tb_retorno.Rows(0).Item("codigo2") = 0
                tb_retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb_retorno.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tb_retorno
    End Function

    ''' <summary>
    ''' Returns every coberturas row for branch wn_codramo, sorted by ordem.
    ''' </summary>
    Public Function dsSeguros_Coberturas_Ramo(ByVal wc_registro As String, ByVal wn_codramo As Integer) As DataTable
        Dim cn_seg As New SqlConnection
        cn_seg.ConnectionString = string_conexao(wc_registro)

        Dim tb_retorno As New DataTable("retorno")

        Dim cmFiliais As New SqlCommand
        cmFiliais.Connection = cn_seg
        cmFiliais.CommandText = "select * from coberturas where cod_ramo=@pcod_ramo order by ordem"
        cmFiliais.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmFiliais.Parameters("pcod_ramo").Value = wn_codramo

        Try
            ' Fill opens the closed connection itself and closes it again afterwards, so no
            ' explicit open or close is needed here.
            Dim dp_retorno As New SqlDataAdapter(cmFiliais)
            dp_retorno.Fill(tb_retorno)
        Catch ex As Exception
            ' On failure the caller gets a table with no columns rather than an exception, so
            ' callers should check the column count before trusting the result.
            tb_retorno.Columns.Clear()
        End Try

        Return tb_retorno
    End Function

    ''' <summary>
    ''' Same pattern as the coverage query, but reads clausulas for branch wn_codramo, sorted by
    ''' ordem.
    ''' </summary>
    Public Function dsSeguros_Clausulas_Ramo(ByVal wc_registro As String, ByVal wn_codramo As Integer) As DataTable
        Dim cn_seg As New SqlConnection
        cn_seg.ConnectionString = string_conexao(wc_registro)

        Dim tb_retorno As New DataTable("retorno")

        Dim cmFiliais As New SqlCommand
        cmFiliais.Connection = cn_seg
        cmFiliais.CommandText = "select * from clausulas where cod_ramo=@pcod_ramo order by ordem"
        cmFiliais.Parameters.Add("pcod_ramo", SqlDbType.Int)
        cmFiliais.Parameters("pcod_ramo").Value = wn_codramo

        Try
            Dim dp_retorno As New SqlDataAdapter(cmFiliais)
            dp_retorno.Fill(tb_retorno)
        Catch ex As Exception
            tb_retorno.Columns.Clear()
        End Try

        Return tb_retorno
    End Function

    ''' <summary>
    ''' Changes a proposal's status and keeps its prospect history in step, all inside one
    ''' transaction. Status 3 is handled separately: it stores the given date and time and may log a
    ''' prospect movement, while any other status clears the prospect rows for that proposal.
    ''' </summary>
    Public Function frmAlteraStatusProposta_Confirma(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_status As Integer, ByVal wd_data As Date, ByVal wc_motivoinativo As String, ByVal wn_usuario As Integer, ByVal wc_hora As String) As DataTable
        Dim cn_seg As New SqlConnection
        cn_seg.ConnectionString = string_conexao(wc_registro)

        Dim tb_retorno As dsRetornoWeb.retornoDataTable = New dsRetornoWeb.retornoDataTable
        tb_retorno.Rows.Add()
        ' This return row has no codigo fields set. Callers read only mensagem and vf.
        tb_retorno.Rows(0).Item("mensagem") = ""
        tb_retorno.Rows(0).Item("vf") = False

        Dim cmStatus_confirma As New SqlCommand
        cmStatus_confirma.Connection = cn_seg
        cmStatus_confirma.CommandText = "update seg_proposta set cod_status=@pcod_status,dtprospeccao=@pdtprospeccao,hrprospeccao=@phrprospeccao,motivoinativo=@pmotivoinativo where chave=@pchave"
        cmStatus_confirma.Parameters.Add("pcod_status", SqlDbType.Int)
        cmStatus_confirma.Parameters.Add("pdtprospeccao", SqlDbType.SmallDateTime)
        cmStatus_confirma.Parameters.Add("phrprospeccao", SqlDbType.VarChar)
        cmStatus_confirma.Parameters.Add("pmotivoinativo", SqlDbType.VarChar)
        cmStatus_confirma.Parameters.Add("pchave", SqlDbType.Int)
        cmStatus_confirma.Parameters("pcod_status").Value = wn_status
        ' IIf evaluates both arms, so data12(wd_data) runs even when the status is not 3. For
        ' status 3 the date and time are stored, and for any other status both become null.
        cmStatus_confirma.Parameters("pdtprospeccao").Value = IIf(wn_status = 3, data12(wd_data), DBNull.Value)
        cmStatus_confirma.Parameters("phrprospeccao").Value = IIf(wn_status = 3, wc_hora, DBNull.Value)
        ' The motive is written for every status, including an empty string.
        cmStatus_confirma.Parameters("pmotivoinativo").Value = wc_motivoinativo
        cmStatus_confirma.Parameters("pchave").Value = wn_chaveproposta

        Dim cmProspect_apaga As New SqlCommand
        cmProspect_apaga.Connection = cn_seg
        ' Removes all prospect history for the proposal. It runs only when the new status is not
        ' 3.
        cmProspect_apaga.CommandText = "delete from prospect where chaveproposta=@pchaveproposta"
        cmProspect_apaga.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmProspect_apaga.Parameters("pchaveproposta").Value = wn_chaveproposta

        Dim cmProspect_registra As New SqlCommand
        cmProspect_registra.Connection = cn_seg
        ' Logs one prospect movement for a status-3 change. It uses the server's current date and
        ' time, not wd_data and wc_hora, and uses the motive text as its description.
        cmProspect_registra.CommandText = "insert into prospect (chaveproposta,dtmovimento,hrmovimento,descricao,cod_usuario) " &
            "values (@pchaveproposta,@pdtmovimento,@phrmovimento,@pdescricao,@pcod_usuario)"
        cmProspect_registra.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cmProspect_registra.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmProspect_registra.Parameters.Add("phrmovimento", SqlDbType.VarChar)
        cmProspect_registra.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmProspect_registra.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmProspect_registra.Parameters("pchaveproposta").Value = wn_chaveproposta
        cmProspect_registra.Parameters("pdtmovimento").Value = data12(Today)
        ' Builds the time as hour and minute joined by a colon, with each part formatted by
        ' strzeron with width 2.
        cmProspect_registra.Parameters("phrmovimento").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
        cmProspect_registra.Parameters("pdescricao").Value = wc_motivoinativo
        cmProspect_registra.Parameters("pcod_usuario").Value = wn_usuario

        Dim tr_seg As SqlTransaction
        ' All three commands join the same transaction, so the status change and its prospect
        ' insert or delete commit or roll back together.
        Try
            abrir_cnSQL(cn_seg)
            tr_seg = cn_seg.BeginTransaction
            cmStatus_confirma.Transaction = tr_seg
            cmProspect_apaga.Transaction = tr_seg
            cmProspect_registra.Transaction = tr_seg
        Catch ex As Exception
            fechar_cn(cn_seg)
            tb_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retorno.Rows(0).Item("vf") = False
            Return tb_retorno
        End Try

        Try
            cmStatus_confirma.ExecuteNonQuery()
            ' Status 3 never deletes history, and any other status never inserts it.
            If wn_status <> 3 Then
                cmProspect_apaga.ExecuteNonQuery()
            Else
                ' In Visual Basic, Nothing compares equal to "", so a missing motive also skips
                ' the insert.
                If wc_motivoinativo <> "" Then
                    cmProspect_registra.ExecuteNonQuery()
                End If
            End If

            tr_seg.Commit()
            fechar_cn(cn_seg)

            tb_retorno.Rows(0).Item("mensagem") = ""
            tb_retorno.Rows(0).Item("vf") = True
        Catch ex2 As Exception
            Try
                tr_seg.Rollback()
            Catch
            End Try
            fechar_cn(cn_seg)
            tb_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex2.Message, True)
            tb_retorno.Rows(0).Item("vf") = False
        End Try

        Return tb_retorno
    End Function

    ''' <summary>
    ''' Sets or clears the bloqueio flag of proposal wn_chaveproposta inside a one-statement
    ''' transaction, reporting the outcome in mensagem and vf.
    ''' </summary>
    Public Function frmAlteraBloqueioProposta_Confirma(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_bloqueio As Boolean) As DataTable
        Dim cn_seg As New SqlConnection
        cn_seg.ConnectionString = string_conexao(wc_registro)

        Dim tb_retorno As dsRetornoWeb.retornoDataTable = New dsRetornoWeb.retornoDataTable
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0).Item("mensagem") = ""
        tb_retorno.Rows(0).Item("vf") = False

        Dim cmStatus_confirma As New SqlCommand
        cmStatus_confirma.Connection = cn_seg
        cmStatus_confirma.CommandText = "update seg_proposta set bloqueio=@pbloqueio where chave=@pchave"
        cmStatus_confirma.Parameters.Add("pbloqueio", SqlDbType.Bit)
        cmStatus_confirma.Parameters.Add("pchave", SqlDbType.Int)
        cmStatus_confirma.Parameters("pbloqueio").Value = wl_bloqueio
        cmStatus_confirma.Parameters("pchave").Value = wn_chaveproposta

        Dim tr_seg As SqlTransaction
        Try
            abrir_cnSQL(cn_seg)
            tr_seg = cn_seg.BeginTransaction
            cmStatus_confirma.Transaction = tr_seg
        Catch ex As Exception
            fechar_cn(cn_seg)
            tb_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retorno.Rows(0).Item("vf") = False
            Return tb_retorno
        End Try

        Try
            ' The affected-row count is not checked, so a key that matches no proposal still
            ' reports vf True.
            cmStatus_confirma.ExecuteNonQuery()

            tr_seg.Commit()
            fechar_cn(cn_seg)

            tb_retorno.Rows(0).Item("mensagem") = ""
            tb_retorno.Rows(0).Item("vf") = True
        Catch ex2 As Exception
            Try
                tr_seg.Rollback()
            Catch
            End Try
            fechar_cn(cn_seg)
            tb_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex2.Message, True)
            tb_retorno.Rows(0).Item("vf") = False
        End Try

        Return tb_retorno
    End Function

    ''' <summary>
    ''' Reassigns folder wn_chavepasta to client wn_codcli by rewriting its codcli, using the same
    ''' transaction and result-row pattern as the bloqueio change.
    ''' </summary>
    Public Function frmPastas_TransferirCliente(ByVal wc_registro As String, ByVal wn_chavepasta As Integer, ByVal wn_codcli As Integer) As DataTable
        Dim cn_seg As New SqlConnection
        cn_seg.ConnectionString = string_conexao(wc_registro)

        Dim tb_retorno As dsRetornoWeb.retornoDataTable = New dsRetornoWeb.retornoDataTable
        tb_retorno.Rows.Add()
        tb_retorno.Rows(0).Item("mensagem") = ""
        tb_retorno.Rows(0).Item("vf") = False

        Dim cmStatus_confirma As New SqlCommand
        cmStatus_confirma.Connection = cn_seg
        cmStatus_confirma.CommandText = "update seg_pasta set codcli=@pcodcli where chave=@pchave"
        cmStatus_confirma.Parameters.Add("pcodcli", SqlDbType.Int)
        cmStatus_confirma.Parameters.Add("pchave", SqlDbType.Int)
        cmStatus_confirma.Parameters("pcodcli").Value = wn_codcli
        cmStatus_confirma.Parameters("pchave").Value = wn_chavepasta

        Dim tr_seg As SqlTransaction
        Try
            abrir_cnSQL(cn_seg)
            tr_seg = cn_seg.BeginTransaction
            cmStatus_confirma.Transaction = tr_seg
        Catch ex As Exception
            fechar_cn(cn_seg)
            tb_retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb_retorno.Rows(0).Item("vf") = False
            Return tb_retorno
        End Try

        Try
            ' Only the seg_pasta row changes here. As with the bloqueio update, a folder key that
            ' matches nothing still ends with vf True.
            cmStatus_confirma.ExecuteNonQuery()

            tr_seg.Commit()
            fechar_cn(cn_seg)

            tb_retorno.Rows(0).Item("mensagem") = ""
            tb_retorno.Rows(0).Item("vf") = True
        Catch ex2 As Exception
            Try
                tr_seg.Rollback()
            Catch
            End Try
            fechar_cn(cn_seg)
            tb_retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wc_registro, ex2.Message, True)
            tb_retorno.Rows(0).Item("vf") = False
        End Try

        Return tb_retorno
    End Function


End Module
