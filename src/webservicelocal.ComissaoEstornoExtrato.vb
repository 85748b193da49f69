' Maintains commission instalments (com_parcelas), their split among producers (com_rateio), and a
' per-producer ledger (com_extrato) whose saldo column carries a running balance. Each write
' method opens a connection from string_conexao(wc_registro) and runs all its commands in one
' SqlTransaction. It reports through a single-row retornoDataTable whose vf becomes True only
' after commit. Postings read the latest saldo under updlock/holdlock and insert a row with the
' adjusted balance, while deleting a row recomputes every remaining balance for that producer.
' Debits are stored as negative valord, so a balance is the plain sum of valorc and valord, and
' dsExtratoProdutor lists the resulting rows.
Imports System.Data.SqlClient
Partial Module webservicelocal
    ''' <summary>
    ''' Changes only dtprevista of one instalment, so a later frmBaixaComissaoCancelar copies this
    ''' new date into dtrecebe.
    ''' </summary>
    Public Function frmBaixaComissaoAlteraDataPrevista(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_dataprevista As Date) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        ' The result row starts as a failure with an empty message, and every exit path below
        ' overwrites both fields.
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmd1 As New SqlClient.SqlCommand
        cmd1.Connection = cn
        cmd1.CommandText = "update com_parcelas set dtprevista=@pdtprevista where codigo=@pcodigo"
        cmd1.Parameters.Add("pdtprevista", SqlDbType.SmallDateTime)
        cmd1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd1.Parameters("pdtprevista").Value = data12(wd_dataprevista)
        cmd1.Parameters("pcodigo").Value = wn_codigo

        Dim t As SqlTransaction
        Try
            ' Opening the connection and starting the transaction share one guard: if either
            ' throws, the connection is closed and the fixed connection message is returned before
            ' any command runs.
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd1.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try


        Try
            ' The affected row count is not checked, so a codigo that matches nothing still
            ' commits and returns vf True.
            cmd1.ExecuteNonQuery()

            t.Commit()
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' On a failed statement the transaction is rolled back and mensagem_erro_comum
                ' builds the message from the exception text; if the rollback itself throws, the
                ' generic communication message is returned instead.
                t.Rollback()
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Cancels one instalment in a single transaction: it sets cod_status 3, copies the
    ''' instalment's own dtprevista into dtrecebe, stamps today as dtmovimento and optionally stores
    ''' the cancellation reason.
    ''' </summary>
    Public Function frmBaixaComissaoCancelar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_motivo As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmd1 As New SqlClient.SqlCommand
        cmd1.Connection = cn
        cmd1.CommandText = "update com_parcelas set cod_status=3,dtrecebe=dtprevista,dtmovimento=@pdtmovimento where codigo=@pcodigo"
        cmd1.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmd1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd1.Parameters("pdtmovimento").Value = data12(Today)
        cmd1.Parameters("pcodigo").Value = wn_codigo

        Dim cmd2 As New SqlClient.SqlCommand
        cmd2.Connection = cn
        cmd2.CommandText = "insert into com_cancelada (cod_parcela,motivocancela) values (@pcod_parcela,@pmotivocancela)"
        cmd2.Parameters.Add("pcod_parcela", SqlDbType.Int)
        cmd2.Parameters.Add("pmotivocancela", SqlDbType.VarChar)
        cmd2.Parameters("pcod_parcela").Value = wn_codigo
        cmd2.Parameters("pmotivocancela").Value = wc_motivo

        Dim t As SqlTransaction
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd1.Transaction = t
            cmd2.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try


        Try
            cmd1.ExecuteNonQuery()
            ' The com_cancelada row is written only for a non-empty reason; Visual Basic compares
            ' a Nothing string as equal to "", so a missing reason also skips the insert while the
            ' status change still commits.
            If wc_motivo <> "" Then cmd2.ExecuteNonQuery()

            t.Commit()
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Reverses a settlement: resets the instalment to cod_status 1 with its receipt fields
    ''' cleared, then for each com_rateio share clears vlrecebido and posts an offsetting ledger
    ''' entry for that share's producer.
    ''' </summary>
    Public Function frmEstonarComissao_Confirma(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable
        ' Holds the shares of this instalment, read by cmd2 inside the transaction so they are
        ' consistent with the reset in cmd1.
        Dim dt1 As New DataTable("RegistrosRateioParcela")

        Dim da As New SqlClient.SqlDataAdapter

        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim cmd1 As New SqlClient.SqlCommand
        cmd1.Connection = cn
        cmd1.CommandText = "update com_parcelas set cod_status=1,dtrecebe=null,vlrecebe=null,faturaseguradora='',datafaturaseguradora=null,dtmovimento=null where codigo=@pcodigo"
        cmd1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd1.Parameters("pcodigo").Value = wn_codigo

        Dim cmd2 As New SqlClient.SqlCommand
        cmd2.Connection = cn
        cmd2.CommandText = "select codigo,cod_produtor,vlrecebido,cod_proposta from com_rateio where cod_parcela=@pcod_parcela"
        cmd2.Parameters.Add("pcod_parcela", SqlDbType.Int)
        cmd2.Parameters("pcod_parcela").Value = wn_codigo

        Dim cmd3 As New SqlClient.SqlCommand
        cmd3.Connection = cn
        cmd3.CommandText = "update com_rateio set vlrecebido=null where codigo=@pcodigo"
        cmd3.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim dr1 As SqlClient.SqlDataReader
        Dim cmd4 As New SqlClient.SqlCommand
        cmd4.Connection = cn
        ' updlock with holdlock keeps the producer's latest ledger row and range locked until
        ' commit or rollback, so a concurrent posting cannot read the same balance and insert a
        ' competing one in between.
        cmd4.CommandText = "select top 1 saldo from com_extrato with (updlock,holdlock) where cod_produtor=@pcod_produtor order by codigo desc"
        cmd4.Parameters.Add("pcod_produtor", SqlDbType.Int)

        Dim cmd5 As New SqlClient.SqlCommand
        cmd5.Connection = cn
        cmd5.CommandText = "insert into com_extrato (descricao,data,hora,cod_produtor,cod_usuario,tipodc,valorc,valord,saldo,cod_origem) values (@pdescricao,@pdata,@phora,@pcod_produtor,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo,@pcod_origem)"
        cmd5.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd5.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmd5.Parameters.Add("phora", SqlDbType.VarChar)
        cmd5.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmd5.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd5.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmd5.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmd5.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmd5.Parameters.Add("psaldo", SqlDbType.Decimal)
        cmd5.Parameters.Add("pcod_origem", SqlDbType.Int)

        Dim t As SqlTransaction
        Dim vl_estorno_disponivel As Decimal = 0
        Dim x As Integer
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd1.Transaction = t
            cmd2.Transaction = t
            cmd3.Transaction = t
            cmd4.Transaction = t
            cmd5.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try


        Try
            cmd1.ExecuteNonQuery()

            ' Fill reads every share and closes its reader before the loop, which matters because
            ' the loop runs cmd3, cmd4 and cmd5 on the same connection; dr1 is likewise closed
            ' before cmd5 runs.
            da = New SqlClient.SqlDataAdapter(cmd2)
            da.Fill(dt1)
            For x = 0 To dt1.Rows.Count - 1
                With dt1.Rows(x)
                    cmd3.Parameters("pcodigo").Value = .Item("codigo")
                    ' Only the database copy of vlrecebido is cleared here; dt1 still holds the
                    ' old amount, which the ledger entry below reverses.
                    cmd3.ExecuteNonQuery()

                    'Lança no extrato do produtor o valor a ser estornado
                    vl_estorno_disponivel = 0
                    cmd4.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                    dr1 = cmd4.ExecuteReader
                    ' With no earlier ledger row for this producer the balance starts from 0.
                    If dr1.Read = True Then vl_estorno_disponivel = dr1.GetValue(0)
                    dr1.Close()

                    ' Example: a latest saldo of 500 and a vlrecebido of 120 give a new saldo of
                    ' 380; a vlrecebido of -30 gives 530.
                    vl_estorno_disponivel = vl_estorno_disponivel - .Item("vlrecebido")

                    cmd5.Parameters("pdata").Value = data12(Today)
                    cmd5.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
                    cmd5.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                    cmd5.Parameters("pcod_usuario").Value = wn_usuario
                    cmd5.Parameters("pdescricao").Value = "ESTORNO DE BAIXA"
                    ' A negative received amount is reversed as a credit of its absolute value;
                    ' zero or positive is reversed as a debit stored negative in valord, e.g. 120
                    ' becomes valord -120, the same sign rule frmContaCorrenteProdutor_Lancar
                    ' uses.
                    If .Item("vlrecebido") < 0 Then
                        cmd5.Parameters("ptipodc").Value = "C"
                        cmd5.Parameters("pvalorc").Value = (-1 * .Item("vlrecebido"))
                        cmd5.Parameters("pvalord").Value = 0
                    Else
                        cmd5.Parameters("ptipodc").Value = "D"
                        cmd5.Parameters("pvalorc").Value = 0
                        cmd5.Parameters("pvalord").Value = (-1 * .Item("vlrecebido"))

                    End If
                    ' cod_origem links the entry to the proposal, which dsExtratoProdutor joins
                    ' against seg_proposta.chave.
                    cmd5.Parameters("pcod_origem").Value = .Item("cod_proposta")
                    cmd5.Parameters("psaldo").Value = vl_estorno_disponivel
                    cmd5.ExecuteNonQuery()

                End With
            Next

            ' One commit covers the instalment reset, every share update and every ledger insert,
            ' so a failure on any share in the loop rolls all of them back.
            t.Commit()
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Returns one producer's ledger rows between two dates with user, client, insurer and proposal
    ''' details, ordered by data then codigo; it opens no transaction.
    ''' </summary>
    Public Function dsExtratoProdutor(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codprod As Integer) As DataTable
        wd_dtinicio = primeira_hora(wd_dtinicio)
        wd_dtfinal = ultima_hora(wd_dtfinal)
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt1 As New DataTable("retorno")

        Dim cmd1 As New SqlClient.SqlCommand
        cmd1.Connection = cn
        ' The inner join on usuarios drops ledger rows whose cod_usuario matches no user, while
        ' the left joins keep rows without a matching proposal, such as manual postings that set
        ' no cod_origem, with null proposal, client and insurer columns.
        cmd1.CommandText = "select com_extrato.*,usuarios.nome,clientes.nome as nome_cliente,seg_proposta.descricaoseguro,seguradoras.descricao as descricao_seguradora,seg_pasta.cod_ramo,seg_proposta.descricaoseguro,seg_proposta.cod_produto,seg_proposta.cod_seguradora,seg_pasta.codcli from com_extrato inner join usuarios on com_extrato.cod_usuario=usuarios.codigo left join seg_proposta on com_extrato.cod_origem=seg_proposta.chave left join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave left join clientes on seg_pasta.codcli=clientes.codcli left join seguradoras on seg_proposta.cod_seguradora=seguradoras.codigo  where com_extrato.cod_produtor=@pcod_produtor and data>=@pdtinicio and data<=@pdtfinal order by com_extrato.data,com_extrato.codigo"
        cmd1.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmd1.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmd1.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmd1.Parameters("pdtinicio").Value = wd_dtinicio
        cmd1.Parameters("pdtfinal").Value = wd_dtfinal
        cmd1.Parameters("pcod_produtor").Value = wn_codprod


        Dim da1 As SqlClient.SqlDataAdapter
        Try

            da1 = New SqlClient.SqlDataAdapter(cmd1)
            da1.Fill(dt1)
        Catch ex As Exception
            dt1.Columns.Clear()

        End Try

        Return dt1
    End Function
    ''' <summary>
    ''' Deletes one ledger row and then rebuilds saldo for every remaining row of the given producer
    ''' as a running sum in order of data then codigo.
    ''' </summary>
    Public Function frmExtratoProdutor_Excluir(ByVal wc_registro As String, ByVal wn_codprodutor As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable
        Dim dt1 As New DataTable("extrato")

        Dim saldo As Decimal
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim da1 As SqlClient.SqlDataAdapter
        Dim cmd1 As New SqlClient.SqlCommand
        cmd1.Connection = cn
        cmd1.CommandText = "select codigo,tipodc,valorc,valord,saldo from com_extrato where cod_produtor=@pcod_produtor order by data,codigo"
        cmd1.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmd1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd1.Parameters("pcod_produtor").Value = wn_codprodutor
        cmd1.Parameters("pcodigo").Value = wn_codigo

        Dim cmd2 As New SqlClient.SqlCommand
        cmd2.Connection = cn
        ' The delete matches on codigo alone; wn_codprodutor only chooses whose balances are
        ' rebuilt afterwards.
        cmd2.CommandText = "delete from com_extrato where codigo=@pcodigo"
        cmd2.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd2.Parameters("pcodigo").Value = wn_codigo

        Dim cmd3 As New SqlClient.SqlCommand
        cmd3.Connection = cn
        cmd3.CommandText = "update com_extrato set saldo=@psaldo where codigo=@pcodigo"
        cmd3.Parameters.Add("psaldo", SqlDbType.Decimal)
        cmd3.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim t As SqlTransaction
        Dim x As Integer
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd1.Transaction = t
            cmd2.Transaction = t
            cmd3.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try


        Try
            ' The delete runs before the select in the same transaction, so the removed row is no
            ' longer part of the rebuilt running sum.
            cmd2.ExecuteNonQuery()

            da1 = New SqlClient.SqlDataAdapter(cmd1)
            da1.Fill(dt1)
            ' saldo starts at the Decimal default of 0; because debits are stored negative, adding
            ' valord or valorc gives the balance, e.g. rows C 100, D -40, C 10 get 100, 60, 70,
            ' and after deleting the D row the remaining two become 100 and 110.
            For x = 0 To dt1.Rows.Count - 1
                With dt1.Rows(x)
                    ' Any tipodc other than D is summed through valorc.
                    If .Item("tipodc") = "D" Then
                        saldo += .Item("valord")
                    Else
                        saldo += .Item("valorc")
                    End If
                    cmd3.Parameters("psaldo").Value = saldo
                    cmd3.Parameters("pcodigo").Value = .Item("codigo")
                    cmd3.ExecuteNonQuery()

                End With
            Next

            t.Commit()
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Posts one manual entry to a producer's ledger, deriving the new balance from the latest
    ''' stored saldo and the given amount.
    ''' </summary>
    Public Function frmContaCorrenteProdutor_Lancar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        Dim dt As New dsRetornoWeb.retornoDataTable
        dt.Rows.Add()
        dt.Rows(0)("mensagem") = ""
        dt.Rows(0)("vf") = False

        Dim saldo As Decimal = 0
        Dim dr1 As SqlClient.SqlDataReader
        Dim cmd1 As New SqlClient.SqlCommand
        cmd1.Connection = cn
        cmd1.CommandText = "select top 1 saldo from com_extrato with (updlock,holdlock) where cod_produtor=@pcod_produtor order by codigo desc"
        cmd1.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmd1.Parameters("pcod_produtor").Value = wn_codprod

        Dim cmd2 As New SqlClient.SqlCommand
        cmd2.Connection = cn
        cmd2.CommandText = "insert into com_extrato (descricao,data,hora,cod_produtor,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_produtor,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)"
        cmd2.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd2.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmd2.Parameters.Add("phora", SqlDbType.VarChar)
        cmd2.Parameters.Add("pcod_produtor", SqlDbType.Int)
        cmd2.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd2.Parameters.Add("ptipodc", SqlDbType.VarChar)
        cmd2.Parameters.Add("pvalorc", SqlDbType.Decimal)
        cmd2.Parameters.Add("pvalord", SqlDbType.Decimal)
        cmd2.Parameters.Add("psaldo", SqlDbType.Decimal)

        Dim t As SqlTransaction
        Try
            abrir_cnSQL(cn)
            t = cn.BeginTransaction
            cmd1.Transaction = t
            cmd2.Transaction = t
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dt.Rows(0)("vf") = False
            Return dt
        End Try


        Try
            saldo = 0
            ' GetDecimal reads saldo as a decimal column; when the producer has no ledger row yet
            ' the balance stays 0.
            dr1 = cmd1.ExecuteReader
            If dr1.Read = True Then saldo = dr1.GetDecimal(0)
            dr1.Close()

            cmd2.Parameters("pdescricao").Value = wc_descricao
            cmd2.Parameters("pdata").Value = data12(Today)
            cmd2.Parameters("phora").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
            cmd2.Parameters("pcod_produtor").Value = wn_codprod
            cmd2.Parameters("pcod_usuario").Value = wn_codusuario
            cmd2.Parameters("ptipodc").Value = wc_tipodc
            ' Only D is a debit and any other tipodc is posted as a credit. Example: a saldo of
            ' 1000 with a D of 250 stores valord -250 and saldo 750, while a C of 250 stores
            ' valorc 250 and saldo 1250.
            If wc_tipodc = "D" Then
                saldo -= CDec(wn_valor)
                cmd2.Parameters("pvalorc").Value = 0
                cmd2.Parameters("pvalord").Value = (wn_valor * -1)
            Else
                saldo += CDec(wn_valor)
                cmd2.Parameters("pvalorc").Value = wn_valor
                cmd2.Parameters("pvalord").Value = 0
            End If
            cmd2.Parameters("psaldo").Value = saldo
            cmd2.ExecuteNonQuery()

            ' The lock taken by cmd1 lasts until this commit, so the balance that was read and the
            ' row inserted from it stay consistent with other postings for the same producer.
            t.Commit()
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = ""
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                t.Rollback()
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                dt.Rows(0)("vf") = False
            Catch ex1 As Exception
                fechar_cn(cn)
                dt.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dt.Rows(0)("vf") = False
            End Try

        End Try
        Return dt
    End Function


End Module
