' Performs small database edits and one bulk load for a web service, each opening its own
' connection from string_conexao(wc_registro). Every update function seeds a one-row retorno table
' with failure defaults. It then opens the connection and a transaction, runs one parameterized
' UPDATE, commits or rolls back, closes with fechar_cn, and writes the outcome into the row's
' "mensagem" and "vf" columns. The load function registers named tables with criar_tabela and
' fills them in sequence from one connection. Its last two queries are keyed from rows fetched by
' earlier fills, so that fill order must be kept.
Imports DevExpress.XtraCharts.Native
Imports System.Drawing.Imaging


Partial Module webservicelocal

#Region "frmPastas"


    ''' <summary>
    ''' Sets cod_ramo on the seg_pasta row whose chave is wn_chavepasta and returns the one-row
    ''' status table, where vf is True only after a commit. A chave that matches no row still
    ''' reports success, because the affected-row count from ExecuteNonQuery is not examined.
    ''' </summary>
    Public Function frmPastas_TransferirRamo(wc_registro As String, wn_chavepasta As Integer, wn_codramo As Integer) As DataTable

        Dim vcn As New SqlClient.SqlConnection

        vcn.ConnectionString = string_conexao(wc_registro)

        Dim dttransf As New dsRetornoWeb.retornoDataTable

        ' The row is created with an empty message and vf False before any work, so every return
        ' path, including the early one, hands back a row with both columns set.
        dttransf.Rows.Add()
        dttransf.Rows(0)("mensagem") = ""
        dttransf.Rows(0)("vf") = False

        Dim vcm As New SqlClient.SqlCommand

        vcm.Connection = vcn

        vcm.CommandText = "update seg_pasta set cod_ramo=@pcod_ramo where chave=@pchave"

        vcm.Parameters.Add("pcod_ramo", SqlDbType.Int)
        vcm.Parameters.Add("pchave", SqlDbType.Int)

        vcm.Parameters("pcod_ramo").Value = wn_codramo
        vcm.Parameters("pchave").Value = wn_chavepasta

        Dim vtrans As SqlClient.SqlTransaction

        ' Opening the connection and starting the transaction get their own Try so a failure there
        ' returns a fixed connection message without running the UPDATE; vtrans is still Nothing
        ' on that path.
        Try
            abrir_cnSQL(vcn)
            vtrans = vcn.BeginTransaction
            vcm.Transaction = vtrans
        Catch ex As Exception
            fechar_cn(vcn)
            dttransf.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dttransf.Rows(0)("vf") = False
            Return dttransf
        End Try

        ' Commit happens before fechar_cn and before vf is set True, so the caller sees success
        ' only when the change is durable.
        Try
            vcm.ExecuteNonQuery()
            vtrans.Commit()
            fechar_cn(vcn)
            dttransf.Rows(0)("mensagem") = ""
            dttransf.Rows(0)("vf") = True

        Catch ex As Exception
            ' The rollback sits in an empty Try because it can itself throw, for example when the
            ' connection has already dropped. Swallowing that keeps the reported text tied to the
            ' original exception.
            Try
                vtrans.Rollback()
            Catch
            End Try
            fechar_cn(vcn)
            ' The message is built by mensagem_erro_comum from the UPDATE's exception text, never
            ' from a rollback failure.
            dttransf.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            dttransf.Rows(0)("vf") = False
        End Try

        Return dttransf
    End Function

#End Region

#Region "frmStatus"

#Region "frmStatus_Coberturas_Clausulas"

    ''' <summary>
    ''' Writes wc_ativo into the ativo column of the row with chave wn_chave in a caller-named
    ''' table, using the same seed, transaction, commit/rollback and status-row pattern as the ramo
    ''' transfer.
    ''' </summary>
    Public Function frmStatus_Coberturas_Clausulas(ByVal wc_registro As String, ByVal wc_tabela As String, ByVal wn_chave As Integer, ByVal wc_ativo As String) As DataTable

        Dim vcn As New SqlClient.SqlConnection

        vcn.ConnectionString = string_conexao(wc_registro)

        Dim dtstatus As New dsRetornoWeb.retornoDataTable

        dtstatus.Rows.Add()
        dtstatus.Rows(0)("mensagem") = ""
        dtstatus.Rows(0)("vf") = False

        ' A table name cannot be passed as a SQL parameter, so it is concatenated into the
        ' statement and first checked to hold only ASCII letters, digits and underscores. For
        ' example, "coberturas_item" passes, while "dbo.coberturas" or an empty string fails, and
        ' Nothing is rejected before Regex is called. Rejection returns before any connection is
        ' opened.
        If wc_tabela Is Nothing OrElse Not Text.RegularExpressions.Regex.IsMatch(wc_tabela, "^[A-Za-z0-9_]+$") Then
            dtstatus.Rows(0)("mensagem") = "Tabela inválida."
            dtstatus.Rows(0)("vf") = False
            Return dtstatus
        End If

        Dim vcm As New SqlClient.SqlCommand

        vcm.Connection = vcn

        vcm.CommandText = "update " & wc_tabela & " set ativo=@pativo where chave=@pchave"

        vcm.Parameters.Add("pativo", SqlDbType.VarChar)
        vcm.Parameters.Add("pchave", SqlDbType.Int)

        ' A parameter whose Value is Nothing is treated by ADO.NET as not supplied and makes the
        ' command fail. Mapping Nothing to an empty string always sends a value.
        vcm.Parameters("pativo").Value = If(wc_ativo, "")
        vcm.Parameters("pchave").Value = wn_chave

        Dim vtrans As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(vcn)
            vtrans = vcn.BeginTransaction
            vcm.Transaction = vtrans
        Catch ex As Exception
            fechar_cn(vcn)
            dtstatus.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtstatus.Rows(0)("vf") = False
            Return dtstatus
        End Try

        Try
            vcm.ExecuteNonQuery()
            vtrans.Commit()
            fechar_cn(vcn)
            dtstatus.Rows(0)("mensagem") = ""
            dtstatus.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                vtrans.Rollback()
            Catch
            End Try
            fechar_cn(vcn)
            dtstatus.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
            dtstatus.Rows(0)("vf") = False
        End Try

        Return dtstatus
    End Function

#End Region
#End Region

#Region "frmPesquisaPW"

    ''' <summary>
    ''' Rewrites dtcadastro on the seg_proposta row with chave wn_chave. The date goes through
    ''' data12 before binding as SmallDateTime, whose range is narrower than .NET Date, so
    ''' out-of-range dates surface as a command error in the catch below.
    ''' </summary>
    Public Function frmCapaProposta_AlterarDataCadastro(wc_registro As String, wn_chave As Integer, wd_datacadastro As Date) As DataTable
        Dim vcn As New SqlClient.SqlConnection

        vcn.ConnectionString = string_conexao(wc_registro)

        Dim dtretorno As New dsRetornoWeb.retornoDataTable

        dtretorno.Rows.Add()
        dtretorno.Rows(0)("mensagem") = ""
        dtretorno.Rows(0)("vf") = False

        Dim vcm As New SqlClient.SqlCommand

        vcm.Connection = vcn

        vcm.CommandText = "update seg_proposta set dtcadastro=@pdtcadastro where chave=@pchave"
        vcm.Parameters.Add("pdtcadastro", SqlDbType.SmallDateTime)
        vcm.Parameters.Add("pchave", SqlDbType.Int)

        vcm.Parameters("pdtcadastro").Value = data12(wd_datacadastro)
        vcm.Parameters("pchave").Value = wn_chave

        Dim vtrans As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(vcn)
            vtrans = vcn.BeginTransaction
            vcm.Transaction = vtrans
        Catch ex As Exception
            fechar_cn(vcn)
            ' Unlike the other update functions, this one also writes 0 into a "codigo" column on
            ' every failure path.
            dtretorno.Rows(0)("codigo") = 0
            dtretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtretorno.Rows(0)("vf") = False
            Return dtretorno
        End Try

        Try
            vcm.ExecuteNonQuery()
            vtrans.Commit()
            fechar_cn(vcn)

            dtretorno.Rows(0)("mensagem") = ""
            dtretorno.Rows(0)("vf") = True

        Catch ex As Exception
            ' Here rollback and the failure bookkeeping share one Try. When rollback succeeds, the
            ' text comes from mensagem_erro_comum with the UPDATE's exception. When rollback
            ' throws, control jumps to the inner Catch and a fixed communication message replaces
            ' the original error text.
            Try
                vtrans.Rollback()
                fechar_cn(vcn)

                dtretorno.Rows(0)("codigo") = 0
                dtretorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dtretorno.Rows(0)("vf") = False

            Catch ex2 As Exception
                ' Reached only when Rollback threw, so the connection is closed here because the
                ' fechar_cn call in the Try above was skipped.
                fechar_cn(vcn)
                dtretorno.Rows(0)("codigo") = 0
                dtretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtretorno.Rows(0)("vf") = False
            End Try
        End Try

        Return dtretorno
    End Function

#End Region

#Region "novocarro"

    ''' <summary>
    ''' Loads the lookup tables for the vehicle item form plus every stored row of item wn_chaveitem
    ''' into one DataSet. With wn_chaveitem 0, the item queries return no rows and the questionnaire
    ''' falls back to the first Perfilqcabec row. The coverage and clause lookups are limited to
    ''' ramo wn_codramo.
    ''' </summary>
    Public Function dsSeguros_itemautocompleta(wc_registro As String, wn_chaveitem As Integer, wn_codramo As Integer) As DataSet
        Dim vcn As New SqlClient.SqlConnection

        vcn.ConnectionString = string_conexao(wc_registro)

        ' Each Fill below targets ds.Tables by the same name registered here, so a name added to
        ' the queries must also be registered or the lookup returns Nothing and the Fill throws.
        Dim ds As New DataSet
        criar_tabela("Licenciamento", ds)
        criar_tabela("Usoveiculo", ds)
        criar_tabela("Rastreador", ds)
        criar_tabela("Kitgas", ds)
        criar_tabela("Franquia", ds)
        criar_tabela("Cores", ds)
        criar_tabela("Combustivel", ds)
        criar_tabela("Coberturas", ds)
        criar_tabela("Clausulas", ds)
        criar_tabela("Tipocliente", ds)
        criar_tabela("Tiporelacao", ds)
        criar_tabela("Acessoriostipo", ds)
        criar_tabela("Acessorios", ds)
        criar_tabela("Perfilqcabec", ds)
        criar_tabela("Perfilperguntas", ds)
        criar_tabela("Perfilrespostas", ds)
        criar_tabela("Perfilqitens", ds)
        criar_tabela("Segitensperfilaux", ds)

        criar_tabela("seg_itenscondutoraux", ds)
        criar_tabela("seg_itens", ds)
        criar_tabela("seg_itensauto", ds)
        criar_tabela("seg_itenscobertura", ds)
        criar_tabela("seg_itensclausula", ds)
        criar_tabela("seg_itenscondutor", ds)
        criar_tabela("seg_itensperfil", ds)
        criar_tabela("seg_itensacessorios", ds)

        Dim vcmLicenciamento As New SqlClient.SqlCommand
        vcmLicenciamento.Connection = vcn
        vcmLicenciamento.CommandText = "select a_licenciamento.* from a_licenciamento order by codigo"

        Dim vcmUsoveiculo As New SqlClient.SqlCommand
        vcmUsoveiculo.Connection = vcn
        vcmUsoveiculo.CommandText = "select a_usoveiculo.* from a_usoveiculo order by ordem,descricao"

        Dim vcmRastreador As New SqlClient.SqlCommand
        vcmRastreador.Connection = vcn
        vcmRastreador.CommandText = "select a_rastreador.* from a_rastreador order by codigo"

        Dim vcmKitgas As New SqlClient.SqlCommand
        vcmKitgas.Connection = vcn
        vcmKitgas.CommandText = "select a_kitgas.* from a_kitgas order by codigo"

        Dim vcmFranquia As New SqlClient.SqlCommand
        vcmFranquia.Connection = vcn
        vcmFranquia.CommandText = "select a_franquia.* from a_franquia order by codigo"

        Dim vcmCores As New SqlClient.SqlCommand
        vcmCores.Connection = vcn
        vcmCores.CommandText = "select a_cores.* from a_cores order by ordem,descricao"

        Dim vcmCombustivel As New SqlClient.SqlCommand
        vcmCombustivel.Connection = vcn
        vcmCombustivel.CommandText = "select a_combustivel.* from a_combustivel order by codigo"

        Dim vcmCoberturas As New SqlClient.SqlCommand
        vcmCoberturas.Connection = vcn
        ' Coberturas and Clausulas are the only lookup lists filtered by ramo; the other lookups
        ' return whole tables.
        vcmCoberturas.CommandText = "select coberturas.* from coberturas where cod_ramo=@pcod_ramo order by ordem"
        vcmCoberturas.Parameters.Add("pcod_ramo", SqlDbType.Int)
        vcmCoberturas.Parameters("pcod_ramo").Value = wn_codramo

        Dim vcmClausulas As New SqlClient.SqlCommand
        vcmClausulas.Connection = vcn
        vcmClausulas.CommandText = "select clausulas.* from clausulas where cod_ramo=@pcod_ramo order by ordem"
        vcmClausulas.Parameters.Add("pcod_ramo", SqlDbType.Int)
        vcmClausulas.Parameters("pcod_ramo").Value = wn_codramo

        Dim vcmTipocliente As New SqlClient.SqlCommand
        vcmTipocliente.Connection = vcn
        vcmTipocliente.CommandText = "select * from a_tipocliente  order by codigo"

        Dim vcmTiporelacao As New SqlClient.SqlCommand
        vcmTiporelacao.Connection = vcn
        vcmTiporelacao.CommandText = "select * from a_tiporelacao order by descricao"

        Dim vcmAcessoriostipo As New SqlClient.SqlCommand
        vcmAcessoriostipo.Connection = vcn
        vcmAcessoriostipo.CommandText = "select * from acessorios_tipo order by descricao"

        Dim vcmAcessorios As New SqlClient.SqlCommand
        vcmAcessorios.Connection = vcn
        vcmAcessorios.CommandText = "select * from acessorios order by descricao"

        Dim vcmPerfilqcabec As New SqlClient.SqlCommand
        vcmPerfilqcabec.Connection = vcn
        vcmPerfilqcabec.CommandText = "select * from perfil_qcabec order by descricao"

        Dim vcmPerfilperguntas As New SqlClient.SqlCommand
        vcmPerfilperguntas.Connection = vcn
        vcmPerfilperguntas.CommandText = "select * from perfil_perguntas"

        Dim vcmPerfilrespostas As New SqlClient.SqlCommand
        vcmPerfilrespostas.Connection = vcn
        ' Every response row arrives with an extra bit column ok set to 0, so the consumer has a
        ' False flag per answer before any selection is made.
        vcmPerfilrespostas.CommandText = "select *,cast(0 as bit) as ok from perfil_respostas order by chave"

        Dim vcmseg_itenscondutoraux As New SqlClient.SqlCommand
        vcmseg_itenscondutoraux.Connection = vcn
        ' The inner join with clientes adds nome and codtipo per driver. A driver whose
        ' codclirelacao has no clientes row appears in seg_itenscondutor but not in this auxiliary
        ' table.
        vcmseg_itenscondutoraux.CommandText = "select seg_itenscondutor.*,clientes.nome,clientes.codtipo from seg_itenscondutor inner join clientes on seg_itenscondutor.codclirelacao=clientes.codcli where chaveitem=@pchaveitem order by seg_itenscondutor.chave"
        vcmseg_itenscondutoraux.Parameters.Add("pchaveitem", SqlDbType.Int)
        vcmseg_itenscondutoraux.Parameters("pchaveitem").Value = wn_chaveitem

        Dim vcmseg_itens As New SqlClient.SqlCommand
        vcmseg_itens.Connection = vcn
        vcmseg_itens.CommandText = "select * from seg_itens where chave=@pchaveitem order by nitem"
        vcmseg_itens.Parameters.Add("pchaveitem", SqlDbType.Int)
        vcmseg_itens.Parameters("pchaveitem").Value = wn_chaveitem

        Dim vcmseg_itensauto As New SqlClient.SqlCommand
        vcmseg_itensauto.Connection = vcn
        vcmseg_itensauto.CommandText = "SELECT * FROM seg_itensauto WHERE (chaveitem = @pchaveitem)"
        vcmseg_itensauto.Parameters.Add("pchaveitem", SqlDbType.Int)
        vcmseg_itensauto.Parameters("pchaveitem").Value = wn_chaveitem

        Dim vcmseg_itenscobertura As New SqlClient.SqlCommand
        vcmseg_itenscobertura.Connection = vcn
        vcmseg_itenscobertura.CommandText = "SELECT * FROM seg_itenscobertura WHERE (chaveitem = @pchaveitem) ORDER BY chave"
        vcmseg_itenscobertura.Parameters.Add("pchaveitem", SqlDbType.Int)
        vcmseg_itenscobertura.Parameters("pchaveitem").Value = wn_chaveitem

        Dim vcmseg_itensclausula As New SqlClient.SqlCommand
        vcmseg_itensclausula.Connection = vcn
        vcmseg_itensclausula.CommandText = "SELECT * FROM seg_itensclausula WHERE (chaveitem = @pchaveitem) ORDER BY chave"
        vcmseg_itensclausula.Parameters.Add("pchaveitem", SqlDbType.Int)
        vcmseg_itensclausula.Parameters("pchaveitem").Value = wn_chaveitem

        Dim vcmseg_itenscondutor As New SqlClient.SqlCommand
        vcmseg_itenscondutor.Connection = vcn
        vcmseg_itenscondutor.CommandText = "select seg_itenscondutor.* from seg_itenscondutor where chaveitem=@pchaveitem order by chave"
        vcmseg_itenscondutor.Parameters.Add("pchaveitem", SqlDbType.Int)
        vcmseg_itenscondutor.Parameters("pchaveitem").Value = wn_chaveitem

        Dim vcmseg_itensperfil As New SqlClient.SqlCommand
        vcmseg_itensperfil.Connection = vcn
        vcmseg_itensperfil.CommandText = "select * from seg_itensperfil where chaveitem=@pchaveitem"
        vcmseg_itensperfil.Parameters.Add("pchaveitem", SqlDbType.Int)
        vcmseg_itensperfil.Parameters("pchaveitem").Value = wn_chaveitem

        Dim vcmseg_itensacessorios As New SqlClient.SqlCommand
        vcmseg_itensacessorios.Connection = vcn
        vcmseg_itensacessorios.CommandText = "SELECT * FROM seg_itensacessorios WHERE (chaveitem = @pchaveitem)"
        vcmseg_itensacessorios.Parameters.Add("pchaveitem", SqlDbType.Int)
        vcmseg_itensacessorios.Parameters("pchaveitem").Value = wn_chaveitem

        Dim vcmPerfilqitens As New SqlClient.SqlCommand
        vcmPerfilqitens.Connection = vcn
        vcmPerfilqitens.CommandText = "select * from perfil_qitens where chave_qcabec=@pchave_qcabec order by ordem"
        ' The parameter value is left unset here because it comes from rows that are only
        ' available after the earlier fills have run.
        vcmPerfilqitens.Parameters.Add("pchave_qcabec", SqlDbType.Int)

        Dim vcmSegitensperfilaux As New SqlClient.SqlCommand
        vcmSegitensperfilaux.Connection = vcn
        ' Returns every possible answer to every question in the chosen questionnaire, with the
        ' response key renamed chave_resposta so it can sit beside chave_pergunta like a per-item
        ' answer row.
        vcmSegitensperfilaux.CommandText = "select chave as chave_resposta,chave_pergunta,resposta from perfil_respostas where chave_pergunta in (select chave_pergunta from perfil_qitens where chave_qcabec=@pchave_qcabec)"
        vcmSegitensperfilaux.Parameters.Add("pchave_qcabec", SqlDbType.Int)

        ' One adapter variable is replaced for each query. The connection is never opened
        ' explicitly because SqlDataAdapter.Fill opens a closed connection and closes it again
        ' after each fill.
        Dim vda As SqlClient.SqlDataAdapter
        Try
            vda = New SqlClient.SqlDataAdapter(vcmLicenciamento)
            vda.Fill(ds.Tables("Licenciamento"))

            vda = New SqlClient.SqlDataAdapter(vcmUsoveiculo)
            vda.Fill(ds.Tables("Usoveiculo"))

            vda = New SqlClient.SqlDataAdapter(vcmRastreador)
            vda.Fill(ds.Tables("Rastreador"))

            vda = New SqlClient.SqlDataAdapter(vcmKitgas)
            vda.Fill(ds.Tables("Kitgas"))

            vda = New SqlClient.SqlDataAdapter(vcmFranquia)
            vda.Fill(ds.Tables("Franquia"))

            vda = New SqlClient.SqlDataAdapter(vcmCores)
            vda.Fill(ds.Tables("Cores"))

            vda = New SqlClient.SqlDataAdapter(vcmCombustivel)
            vda.Fill(ds.Tables("Combustivel"))

            vda = New SqlClient.SqlDataAdapter(vcmCoberturas)
            vda.Fill(ds.Tables("Coberturas"))

            vda = New SqlClient.SqlDataAdapter(vcmClausulas)
            vda.Fill(ds.Tables("Clausulas"))

            vda = New SqlClient.SqlDataAdapter(vcmTipocliente)
            vda.Fill(ds.Tables("Tipocliente"))

            vda = New SqlClient.SqlDataAdapter(vcmTiporelacao)
            vda.Fill(ds.Tables("Tiporelacao"))

            vda = New SqlClient.SqlDataAdapter(vcmAcessoriostipo)
            vda.Fill(ds.Tables("Acessoriostipo"))

            vda = New SqlClient.SqlDataAdapter(vcmAcessorios)
            vda.Fill(ds.Tables("Acessorios"))

            vda = New SqlClient.SqlDataAdapter(vcmPerfilqcabec)
            vda.Fill(ds.Tables("Perfilqcabec"))

            vda = New SqlClient.SqlDataAdapter(vcmPerfilperguntas)
            vda.Fill(ds.Tables("Perfilperguntas"))

            vda = New SqlClient.SqlDataAdapter(vcmPerfilrespostas)
            vda.Fill(ds.Tables("Perfilrespostas"))

            vda = New SqlClient.SqlDataAdapter(vcmseg_itenscondutoraux)
            vda.Fill(ds.Tables("seg_itenscondutoraux"))

            vda = New SqlClient.SqlDataAdapter(vcmseg_itens)
            vda.Fill(ds.Tables("seg_itens"))

            vda = New SqlClient.SqlDataAdapter(vcmseg_itensauto)
            vda.Fill(ds.Tables("seg_itensauto"))

            vda = New SqlClient.SqlDataAdapter(vcmseg_itenscobertura)
            vda.Fill(ds.Tables("seg_itenscobertura"))

            vda = New SqlClient.SqlDataAdapter(vcmseg_itensclausula)
            vda.Fill(ds.Tables("seg_itensclausula"))

            vda = New SqlClient.SqlDataAdapter(vcmseg_itenscondutor)
            vda.Fill(ds.Tables("seg_itenscondutor"))

            vda = New SqlClient.SqlDataAdapter(vcmseg_itensperfil)
            vda.Fill(ds.Tables("seg_itensperfil"))

            vda = New SqlClient.SqlDataAdapter(vcmseg_itensacessorios)
            vda.Fill(ds.Tables("seg_itensacessorios"))

            ' Picks the questionnaire header. A new item (key 0) uses the first Perfilqcabec row,
            ' which comes first by descricao. An existing item uses chave_perfil from its
            ' seg_itensauto row. If either source table is empty, Rows(0) throws and the catch
            ' empties the DataSet.
            If wn_chaveitem = 0 Then
                vcmPerfilqitens.Parameters("pchave_qcabec").Value = ds.Tables("Perfilqcabec").Rows(0)("chave")
            Else
                vcmPerfilqitens.Parameters("pchave_qcabec").Value = ds.Tables("seg_itensauto").Rows(0)("chave_perfil")
            End If
            vda = New SqlClient.SqlDataAdapter(vcmPerfilqitens)
            vda.Fill(ds.Tables("Perfilqitens"))

            ' This choice must match the one above so that Perfilqitens and Segitensperfilaux
            ' describe the same questionnaire; both read the same row of the same table.
            If wn_chaveitem = 0 Then
                vcmSegitensperfilaux.Parameters("pchave_qcabec").Value = ds.Tables("Perfilqcabec").Rows(0)("chave")
            Else
                vcmSegitensperfilaux.Parameters("pchave_qcabec").Value = ds.Tables("seg_itensauto").Rows(0)("chave_perfil")
            End If
            vda = New SqlClient.SqlDataAdapter(vcmSegitensperfilaux)
            vda.Fill(ds.Tables("Segitensperfilaux"))
        Catch ex As Exception
            ' Any failure in any fill removes every table, including ones already filled. The
            ' caller receives a DataSet with no tables and no error text, and must detect failure
            ' by the missing tables.
            ds.Tables.Clear()
        End Try

        Return ds
    End Function

#End Region

End Module
