' Saves producers, licensing-month settings and envelope records, and marks which envelope is the
' default. Each function builds its parameterized SqlCommands first. It then opens the connection
' from string_conexao(wc_registro) and begins a transaction, returning a failure row at once if
' either step fails. Next it executes and commits, and on error rolls back and reports through
' mensagem_erro_comum. A fixed message is used if the rollback itself throws. Every function
' returns a one-row dsRetornoWeb.retornoDataTable whose mensagem, vf and (where used) codigo tell
' the caller the outcome, and Rotinas.fechar_cn is called on each exit path.
Imports System.Data.SqlClient

Partial Module webservicelocal
    ''' <summary>
    ''' Inserts a producer when wn_codigo is 0 and otherwise updates the row whose codprod equals
    ''' wn_codigo. Both commands are fully prepared before the connection opens, but only one of
    ''' them runs. On success the row carries vf True and codigo set to either the new identity or
    ''' the code that was passed in.
    ''' </summary>
    Public Function frmProdutores_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_nomecompleto As String, ByVal wc_email As String, ByVal wc_fones As String, ByVal wc_obs As String, ByVal wn_rateiopadrao As Single, ByVal wc_nomemail As String, ByVal wc_doc As String, ByVal wc_smtp As String, ByVal wn_porta As Integer, ByVal wc_senha As String, ByVal wl_ssl As Boolean, ByVal wl_rateiopl As Boolean, ByVal wc_usuarioalternativo As String, ByVal wc_favorecido As String, ByVal wn_pessoa As Integer, ByVal wc_cpfcnpj As String, ByVal wn_codbanco As Integer, ByVal wc_agencia As String, ByVal wc_conta As String, ByVal wn_codchavepix As Integer, ByVal wc_chavepix As String) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tbRamos As New DataTable("ramos")
        Dim tb As New dsRetornoWeb.retornoDataTable

        ' The single result row starts in the failure state (empty message, vf False, codigo 0).
        ' It is switched to success only after the commit, so any early return or exception leaves
        ' the caller with a failed row.
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        tb.Rows(0)("codigo") = 0

        Dim cmdIncluir As SqlCommand = New SqlCommand
        cmdIncluir.Connection = cn
        ' The insert and the select of scope_identity() run as one batch. ExecuteScalar therefore
        ' returns the identity produced by this insert in this scope; for example, if the new
        ' producer gets codprod 57, then 57 is returned. The cast to int lets the result be
        ' assigned to an Integer.
        cmdIncluir.CommandText = "insert into produtores (nome,nomecompleto,email,fones,obs,corretora,comissao,nomeemail,docrecibo,smtp,senha,porta,chkssl,rateiopl,usuarioalternativo,favorecido,cod_pessoa,cpfcnpj,cod_banco,agencia,conta,cod_tipopix,chavepix) values (@pnome,@pnomecompleto,@pemail,@pfones,@pobs,@pcorretora,@pcomissao,@pnomeemail,@pdocrecibo,@psmtp,@psenha,@pporta,@pchkssl,@prateiopl,@pusuarioalternativo,@pfavorecido,@pcod_pessoa,@pcpfcnpj,@pcod_banco,@pagencia,@pconta,@pcod_tipopix,@pchavepix); select cast(scope_identity() as int)"

        cmdIncluir.Parameters.Add("pnome", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pnomecompleto", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pemail", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pfones", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pobs", SqlDbType.VarChar)
        ' corretora appears only in the insert, where it is fixed at 0; the update statement
        ' leaves the column out, so an existing row keeps its stored value.
        cmdIncluir.Parameters.Add("pcorretora", SqlDbType.Int)
        ' comissao is typed Decimal but receives the Single wn_rateiopadrao. No precision or scale
        ' is set on this parameter.
        cmdIncluir.Parameters.Add("pcomissao", SqlDbType.Decimal)
        cmdIncluir.Parameters.Add("pnomeemail", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pdocrecibo", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("psmtp", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("psenha", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pporta", SqlDbType.Int)
        cmdIncluir.Parameters.Add("pchkssl", SqlDbType.Bit)
        cmdIncluir.Parameters.Add("prateiopl", SqlDbType.Bit)
        cmdIncluir.Parameters.Add("pusuarioalternativo", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pfavorecido", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        cmdIncluir.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pcod_banco", SqlDbType.Int)
        cmdIncluir.Parameters.Add("pagencia", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pconta", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pcod_tipopix", SqlDbType.Int)
        cmdIncluir.Parameters.Add("pchavepix", SqlDbType.VarChar)

        cmdIncluir.Parameters("pnome").Value = wc_nome
        cmdIncluir.Parameters("pnomecompleto").Value = wc_nomecompleto
        cmdIncluir.Parameters("pemail").Value = wc_email
        cmdIncluir.Parameters("pfones").Value = wc_fones
        cmdIncluir.Parameters("pobs").Value = wc_obs
        cmdIncluir.Parameters("pcorretora").Value = 0
        cmdIncluir.Parameters("pcomissao").Value = wn_rateiopadrao
        cmdIncluir.Parameters("pnomeemail").Value = wc_nomemail
        cmdIncluir.Parameters("pdocrecibo").Value = wc_doc
        cmdIncluir.Parameters("psmtp").Value = wc_smtp
        cmdIncluir.Parameters("psenha").Value = wc_senha
        cmdIncluir.Parameters("pporta").Value = wn_porta
        cmdIncluir.Parameters("pchkssl").Value = wl_ssl
        cmdIncluir.Parameters("prateiopl").Value = wl_rateiopl
        cmdIncluir.Parameters("pusuarioalternativo").Value = wc_usuarioalternativo
        cmdIncluir.Parameters("pfavorecido").Value = wc_favorecido
        cmdIncluir.Parameters("pcod_pessoa").Value = wn_pessoa
        cmdIncluir.Parameters("pcpfcnpj").Value = wc_cpfcnpj
        ' -1 means no bank is chosen: IIf turns it into DBNull so cod_banco is stored as NULL. Any
        ' other value, including 0, is stored as given. IIf evaluates both branches, which does no
        ' harm here because both are plain values.
        cmdIncluir.Parameters("pcod_banco").Value = IIf(wn_codbanco = -1, DBNull.Value, wn_codbanco)
        cmdIncluir.Parameters("pagencia").Value = wc_agencia
        cmdIncluir.Parameters("pconta").Value = wc_conta
        cmdIncluir.Parameters("pcod_tipopix").Value = wn_codchavepix
        cmdIncluir.Parameters("pchavepix").Value = wc_chavepix

        Dim cmdAlterar As SqlCommand = New SqlCommand
        cmdAlterar.Connection = cn
        ' The update is keyed on codprod and rewrites every column except corretora. If no row
        ' matches, ExecuteNonQuery simply affects zero rows without raising, so the function still
        ' reports vf True with codigo equal to wn_codigo.
        cmdAlterar.CommandText = "update produtores set nome=@pnome,nomecompleto=@pnomecompleto,email=@pemail,fones=@pfones,obs=@pobs,comissao=@pcomissao,nomeemail=@pnomeemail,docrecibo=@pdocrecibo,smtp=@psmtp,senha=@psenha,porta=@pporta,chkssl=@pchkssl,rateiopl=@prateiopl,usuarioalternativo=@pusuarioalternativo,favorecido=@pfavorecido,cod_pessoa=@pcod_pessoa,cpfcnpj=@pcpfcnpj,cod_banco=@pcod_banco,agencia=@pagencia,conta=@pconta,cod_tipopix=@pcod_tipopix,chavepix=@pchavepix where codprod=@pcodprod"
        cmdAlterar.Parameters.Add("pnome", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pnomecompleto", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pemail", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pfones", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pcomissao", SqlDbType.Decimal)
        cmdAlterar.Parameters.Add("pnomeemail", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pdocrecibo", SqlDbType.VarChar)
        ' SqlClient binds parameters by name, so it does not matter that pcodprod is added among
        ' the others rather than last.
        cmdAlterar.Parameters.Add("pcodprod", SqlDbType.Int)
        cmdAlterar.Parameters.Add("psmtp", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("psenha", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pporta", SqlDbType.Int)
        cmdAlterar.Parameters.Add("pchkssl", SqlDbType.Bit)
        cmdAlterar.Parameters.Add("prateiopl", SqlDbType.Bit)
        cmdAlterar.Parameters.Add("pusuarioalternativo", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pfavorecido", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        cmdAlterar.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pcod_banco", SqlDbType.Int)
        cmdAlterar.Parameters.Add("pagencia", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pconta", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pcod_tipopix", SqlDbType.Int)
        cmdAlterar.Parameters.Add("pchavepix", SqlDbType.VarChar)

        cmdAlterar.Parameters("pnome").Value = wc_nome
        cmdAlterar.Parameters("pnomecompleto").Value = wc_nomecompleto
        cmdAlterar.Parameters("pemail").Value = wc_email
        cmdAlterar.Parameters("pfones").Value = wc_fones
        cmdAlterar.Parameters("pobs").Value = wc_obs
        cmdAlterar.Parameters("pcomissao").Value = wn_rateiopadrao
        cmdAlterar.Parameters("pnomeemail").Value = wc_nomemail
        cmdAlterar.Parameters("pdocrecibo").Value = wc_doc
        cmdAlterar.Parameters("psmtp").Value = wc_smtp
        cmdAlterar.Parameters("psenha").Value = wc_senha
        cmdAlterar.Parameters("pporta").Value = wn_porta
        cmdAlterar.Parameters("pchkssl").Value = wl_ssl
        cmdAlterar.Parameters("prateiopl").Value = wl_rateiopl
        cmdAlterar.Parameters("pcodprod").Value = wn_codigo
        cmdAlterar.Parameters("pusuarioalternativo").Value = wc_usuarioalternativo
        cmdAlterar.Parameters("pfavorecido").Value = wc_favorecido
        cmdAlterar.Parameters("pcod_pessoa").Value = wn_pessoa
        cmdAlterar.Parameters("pcpfcnpj").Value = wc_cpfcnpj
        cmdAlterar.Parameters("pcod_banco").Value = IIf(wn_codbanco = -1, DBNull.Value, wn_codbanco)
        cmdAlterar.Parameters("pagencia").Value = wc_agencia
        cmdAlterar.Parameters("pconta").Value = wc_conta
        cmdAlterar.Parameters("pcod_tipopix").Value = wn_codchavepix
        cmdAlterar.Parameters("pchavepix").Value = wc_chavepix

        ' Holds the code returned to the caller. It is filled from the insert's identity or copied
        ' from wn_codigo, and is written to the result only after commit.
        Dim wn_codproduto As Integer = 0

        Dim tran As SqlTransaction
        Try
            ' The commands must be attached to the transaction. SqlClient refuses to execute a
            ' command on a connection with a pending local transaction unless that command's
            ' Transaction is set.
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            'assinala o SqlCommand ao local de transação 
            cmdIncluir.Transaction = tran
            cmdAlterar.Transaction = tran
        Catch Ex As Exception
            ' If opening the connection or beginning the transaction fails, the function returns
            ' here. The second Try therefore never runs with tran unassigned.
            Call Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            tb.Rows(0)("codigo") = 0
            Return tb
        End Try

        Try
            If wn_codigo = 0 Then
                ' ExecuteScalar returns an Object holding the cast int, which is converted
                ' implicitly to Integer on assignment.
                wn_codproduto = cmdIncluir.ExecuteScalar
            Else
                cmdAlterar.ExecuteNonQuery()
                wn_codproduto = wn_codigo
            End If

            ' The commit comes before the success fields are written, so vf True is reported only
            ' for changes that were actually committed.
            tran.Commit()
            Call Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            tb.Rows(0)("codigo") = wn_codproduto

        Catch Ex As Exception
            Try
                ' Rollback sits in its own Try because it can throw too, for example when the
                ' connection has already dropped. In that case the inner Catch replaces the
                ' original error with a generic communication message.
                tran.Rollback()

                Call Rotinas.fechar_cn(cn)

                ' The reply text comes from mensagem_erro_comum, which receives the registro and
                ' the original exception message.
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, Ex.Message, True)
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
            Catch e2 As Exception
                Call Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Applies every row of tbLicenciamento as an update to a_licenciamentomeses, keyed by codigo,
    ''' inside one transaction. A failure on any row rolls back the rows already updated. An empty
    ''' table skips the loop, commits nothing and still returns vf True. Rows whose codigo matches
    ''' nothing affect no rows and raise no error.
    ''' </summary>
    Public Function frmConfiguraLicenciamento_salvar(ByVal wc_registro As String, ByVal tbLicenciamento As DataTable) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim cmdIncluir As SqlCommand = New SqlCommand
        cmdIncluir.Connection = cn
        ' One command is reused for all rows; only its three parameter values change on each pass
        ' through the loop.
        cmdIncluir.CommandText = "update a_licenciamentomeses set mesveiculo=@pmesveiculo,mescaminhao=@pmescaminhao where codigo=@pcodigo"

        cmdIncluir.Parameters.Add("pmesveiculo", SqlDbType.Int)
        cmdIncluir.Parameters.Add("pmescaminhao", SqlDbType.Int)
        cmdIncluir.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tran As SqlTransaction
        Try
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            'assinala o SqlCommand ao local de transação 
            cmdIncluir.Transaction = tran
        Catch Ex As Exception
            Call Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        ' x is declared outside the Try and serves only as the loop index over
        ' tbLicenciamento.Rows.
        Dim x As Integer
        Try
            For x = 0 To tbLicenciamento.Rows.Count - 1
                With tbLicenciamento.Rows(x)
                    ' Values are copied from the row as they are, so a DBNull in the source
                    ' becomes NULL in the table. If tbLicenciamento lacks a column named
                    ' mesveiculo, mescaminhao or codigo, Item throws, and the Catch below rolls
                    ' everything back.
                    cmdIncluir.Parameters("pmesveiculo").Value = .Item("mesveiculo")
                    cmdIncluir.Parameters("pmescaminhao").Value = .Item("mescaminhao")
                    cmdIncluir.Parameters("pcodigo").Value = .Item("codigo")
                    cmdIncluir.ExecuteNonQuery()
                End With
            Next

            ' This commit is reached only after every row has executed, which keeps the batch
            ' all-or-nothing.
            tran.Commit()
            Call Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True

        Catch Ex As Exception
            Try
                ' As in the producer save, a rollback that throws switches the reply to the
                ' generic communication message.
                tran.Rollback()

                Call Rotinas.fechar_cn(cn)

                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, Ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch e2 As Exception
                Call Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Inserts an envelope when wn_codigo is 0 and otherwise updates the envelope with that codigo,
    ''' using the same transaction and reply pattern as the producer save. wc_endereco and wn_subir
    ''' have no ByVal keyword, but VB.NET passes parameters by value by default, so they behave like
    ''' the others.
    ''' </summary>
    Public Function frmEnvelopes_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_largura As Integer, ByVal wn_altura As Integer, ByVal wc_imprimelogo As String, ByVal wc_imprimerodape As String, ByVal wc_usacorretora As String, ByVal wc_corretora As String, wc_endereco As String, ByVal wn_orientacao As Integer, wn_subir As Integer) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        ' This reply row also carries codigo, which starts at 0 like the other failure defaults.
        tb.Rows(0)("codigo") = 0
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim cmdIncluir As SqlCommand = New SqlCommand
        cmdIncluir.Connection = cn
        ' As with producers, the trailing select of scope_identity() makes ExecuteScalar return
        ' the new envelope codigo from this same batch.
        cmdIncluir.CommandText = "insert into envelope (descricao,altura,largura,imprimelogo,imprimerodape,usacorretora,corretora,endereco,orientacao,subir) values (@pdescricao,@paltura,@plargura,@pimprimelogo,@pimprimerodape,@pusacorretora,@pcorretora,@pendereco,@porientacao,@psubir); select cast(scope_identity() as int)"
        cmdIncluir.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("paltura", SqlDbType.Int)
        cmdIncluir.Parameters.Add("plargura", SqlDbType.Int)
        cmdIncluir.Parameters.Add("pimprimelogo", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pimprimerodape", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pusacorretora", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pcorretora", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("pendereco", SqlDbType.VarChar)
        cmdIncluir.Parameters.Add("porientacao", SqlDbType.Int)
        cmdIncluir.Parameters.Add("psubir", SqlDbType.Int)

        cmdIncluir.Parameters("pdescricao").Value = wc_descricao
        cmdIncluir.Parameters("paltura").Value = wn_altura
        cmdIncluir.Parameters("plargura").Value = wn_largura
        cmdIncluir.Parameters("pimprimelogo").Value = wc_imprimelogo
        cmdIncluir.Parameters("pimprimerodape").Value = wc_imprimerodape
        cmdIncluir.Parameters("pusacorretora").Value = wc_usacorretora
        cmdIncluir.Parameters("pcorretora").Value = wc_corretora
        cmdIncluir.Parameters("pendereco").Value = wc_endereco
        cmdIncluir.Parameters("porientacao").Value = wn_orientacao
        cmdIncluir.Parameters("psubir").Value = wn_subir

        Dim cmdAlterar As SqlCommand = New SqlCommand
        cmdAlterar.Connection = cn
        ' The update is keyed on codigo and rewrites all ten columns. A codigo that matches
        ' nothing changes no rows and is still reported as success.
        cmdAlterar.CommandText = "update envelope set descricao=@pdescricao,altura=@paltura,largura=@plargura,imprimelogo=@pimprimelogo,imprimerodape=@pimprimerodape,usacorretora=@pusacorretora,corretora=@pcorretora,endereco=@pendereco,orientacao=@porientacao,subir=@psubir where codigo=@pcodigo"
        cmdAlterar.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("paltura", SqlDbType.Int)
        cmdAlterar.Parameters.Add("plargura", SqlDbType.Int)
        cmdAlterar.Parameters.Add("pimprimelogo", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pimprimerodape", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pusacorretora", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pcorretora", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("pendereco", SqlDbType.VarChar)
        cmdAlterar.Parameters.Add("porientacao", SqlDbType.Int)
        cmdAlterar.Parameters.Add("psubir", SqlDbType.Int)
        cmdAlterar.Parameters.Add("pcodigo", SqlDbType.Int)

        cmdAlterar.Parameters("pdescricao").Value = wc_descricao
        cmdAlterar.Parameters("paltura").Value = wn_altura
        cmdAlterar.Parameters("plargura").Value = wn_largura
        cmdAlterar.Parameters("pimprimelogo").Value = wc_imprimelogo
        cmdAlterar.Parameters("pimprimerodape").Value = wc_imprimerodape
        cmdAlterar.Parameters("pusacorretora").Value = wc_usacorretora
        cmdAlterar.Parameters("pcorretora").Value = wc_corretora
        cmdAlterar.Parameters("pendereco").Value = wc_endereco
        cmdAlterar.Parameters("porientacao").Value = wn_orientacao
        cmdAlterar.Parameters("psubir").Value = wn_subir
        cmdAlterar.Parameters("pcodigo").Value = wn_codigo

        ' Stays 0 unless the insert path runs. After a successful update the reply therefore holds
        ' vf True with codigo 0, and callers must keep the code they passed in.
        Dim wn_codenvelope As Integer = 0

        Dim tran As SqlTransaction
        Try
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            'assinala o SqlCommand ao local de transação 
            cmdIncluir.Transaction = tran
            cmdAlterar.Transaction = tran
        Catch Ex As Exception
            Call Rotinas.fechar_cn(cn)
            tb.Rows(0)("codigo") = 0
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            If wn_codigo = 0 Then
                ' As in the producer save, the Object from ExecuteScalar is converted implicitly
                ' to Integer.
                wn_codenvelope = cmdIncluir.ExecuteScalar
            Else
                cmdAlterar.ExecuteNonQuery()
            End If

            tran.Commit()
            Call Rotinas.fechar_cn(cn)
            ' For an insert this is the new identity; for an update it is the initial 0 described
            ' above.
            tb.Rows(0)("codigo") = wn_codenvelope
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True

        Catch Ex As Exception
            Try
                ' A failed rollback is handled the same way as in the other saves: the generic
                ' communication message replaces the original error text.
                tran.Rollback()

                Call Rotinas.fechar_cn(cn)

                tb.Rows(0)("codigo") = 0
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, Ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch e2 As Exception
                Call Rotinas.fechar_cn(cn)
                tb.Rows(0)("codigo") = 0
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Makes the envelope wn_codigo the default. It clears padrao on every envelope and then sets
    ''' padrao to 1 on the chosen one, both in one transaction. If the second step fails, the
    ''' rollback restores the previous default instead of leaving the table with none.
    ''' </summary>
    Public Function frmEnvelopes_DefinirPadrao(ByVal wc_registro As String, ByVal wn_codigo As Integer) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection()
        cn.ConnectionString = string_conexao(wc_registro)

        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim cmdLimpaPadrao As SqlCommand = New SqlCommand
        cmdLimpaPadrao.Connection = cn
        ' There is no WHERE clause, so this statement touches every envelope row.
        cmdLimpaPadrao.CommandText = "update envelope set padrao=0"

        Dim cmdDefinirPadrao As SqlCommand = New SqlCommand
        cmdDefinirPadrao.Connection = cn
        ' If wn_codigo matches no envelope, this update changes nothing after the clear has run.
        ' The commit then leaves all envelopes with padrao 0, and the reply still shows vf True.
        cmdDefinirPadrao.CommandText = "update envelope set padrao=1 where codigo=@pcodigo"
        cmdDefinirPadrao.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdDefinirPadrao.Parameters("pcodigo").Value = wn_codigo

        Dim tran As SqlTransaction
        Try
            Call Rotinas.abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            'assinala o SqlCommand ao local de transação 
            cmdDefinirPadrao.Transaction = tran
            cmdLimpaPadrao.Transaction = tran
        Catch Ex As Exception
            Call Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            ' The order matters: clearing first and then setting leaves exactly the chosen row
            ' marked. Reversing the two steps would wipe the flag that had just been set.
            cmdLimpaPadrao.ExecuteNonQuery()
            cmdDefinirPadrao.ExecuteNonQuery()

            ' Committing both updates together means other sessions see either the old default or
            ' the new one, never an intermediate state with no default.
            tran.Commit()
            Call Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True

        Catch Ex As Exception
            Try
                ' A rollback that throws is handled as in the other functions: the generic
                ' communication message is returned and vf stays False.
                tran.Rollback()

                Call Rotinas.fechar_cn(cn)

                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, Ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch e2 As Exception
                Call Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try

        Return tb
    End Function
End Module
