' Module functions that save and load e-mail panel entries and electronic invoice records. Each
' one builds its own connection from string_conexao(wc_registro). The write functions follow one
' pattern: open with abrir_cnSQL, begin a transaction, execute, commit, then close with fechar_cn.
' Their outcome goes back in row 0 of a dsRetornoWeb.retornoDataTable, with mensagem holding the
' text, vf the success flag and, for PrestadorTomador_Manutencao, codigo the key. On failure they
' roll back and take the message from mensagem_erro_comum, or use a fixed message if the rollback
' itself throws. The read functions fill a DataTable or DataSet through SqlDataAdapter and empty
' it when an error occurs.
Partial Module webservicelocal
    ''' <summary>
    ''' Inserts one mail_painel row per row of tbEmail, all inside one transaction, so either every
    ''' row is stored or none is. An empty tbEmail skips the loop and still commits, returning vf
    ''' True. The result row starts as vf False, so any early return reports failure.
    ''' </summary>
    Public Function CadastrarCentralEmail(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_usuarioevento As Integer, ByVal tbEmail As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Parameters are added once and only their values change for each row. A nonzero
        ' wn_usuarioevento selects the longer insert, which also records the event user, event
        ' date and event time. The parameter set must match the chosen SQL text.
        If wn_usuarioevento = 0 Then
            cm.CommandText = "insert into mail_painel (cod_usuariocria,cod_status,cod_tipo,cod_texto,cod_cliente,cod_proposta,cod_item,destinatario,copia,dtcria,cod_produtor,htm) values (@pcod_usuariocria,@pcod_status,@pcod_tipo,@pcod_texto,@pcod_cliente,@pcod_proposta,@pcod_item,@pdestinatario,@pcopia,@pdtcria,@pcod_produtor,@phtm)"
            cm.Parameters.Add("pcod_usuariocria", SqlDbType.Int)
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters.Add("pcod_tipo", SqlDbType.Int)
            cm.Parameters.Add("pcod_texto", SqlDbType.Int)
            cm.Parameters.Add("pcod_cliente", SqlDbType.Int)
            cm.Parameters.Add("pcod_proposta", SqlDbType.Int)
            cm.Parameters.Add("pcod_item", SqlDbType.Int)
            cm.Parameters.Add("pdestinatario", SqlDbType.VarChar)
            cm.Parameters.Add("pcopia", SqlDbType.VarChar)
            cm.Parameters.Add("pdtcria", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters.Add("phtm", SqlDbType.VarChar)
        Else
            cm.CommandText = "insert into mail_painel (cod_usuariocria,cod_status,cod_tipo,cod_texto,cod_cliente,cod_proposta,cod_item,destinatario,copia,dtcria,cod_produtor,htm,cod_usuarioevento,dtevento,hrevento) values (@pcod_usuariocria,@pcod_status,@pcod_tipo,@pcod_texto,@pcod_cliente,@pcod_proposta,@pcod_item,@pdestinatario,@pcopia,@pdtcria,@pcod_produtor,@phtm,@pcod_usuarioevento,@pdtevento,@phrevento)"
            cm.Parameters.Add("pcod_usuariocria", SqlDbType.Int)
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters.Add("pcod_tipo", SqlDbType.Int)
            cm.Parameters.Add("pcod_texto", SqlDbType.Int)
            cm.Parameters.Add("pcod_cliente", SqlDbType.Int)
            cm.Parameters.Add("pcod_proposta", SqlDbType.Int)
            cm.Parameters.Add("pcod_item", SqlDbType.Int)
            cm.Parameters.Add("pdestinatario", SqlDbType.VarChar)
            cm.Parameters.Add("pcopia", SqlDbType.VarChar)
            cm.Parameters.Add("pdtcria", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters.Add("phtm", SqlDbType.VarChar)
            cm.Parameters.Add("pcod_usuarioevento", SqlDbType.Int)
            cm.Parameters.Add("pdtevento", SqlDbType.SmallDateTime)
            cm.Parameters.Add("phrevento", SqlDbType.VarChar)
        End If
        ' Declared outside both Try blocks so that the second block's Catch can roll back the
        ' transaction opened in the first.
        Dim trans As SqlClient.SqlTransaction
        ' If opening the connection or starting the transaction fails, the function returns at
        ' once with a fixed message, and nothing is inserted.
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cm.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        Try
            Dim wn_linha As Integer
            For wn_linha = 0 To tbEmail.Rows.Count - 1
                With tbEmail.Rows(wn_linha)
                    cm.Parameters("pcod_usuariocria").Value = wn_usuario
                    ' Rows without an event user get cod_status 1 and rows with one get 3. These
                    ' are the codes that frmMailLimpeza selects through wl_pendente and
                    ' wl_enviado.
                    cm.Parameters("pcod_status").Value = IIf(wn_usuarioevento = 0, 1, 3)
                    cm.Parameters("pcod_tipo").Value = .Item("cod_tipo")
                    cm.Parameters("pcod_texto").Value = .Item("cod_texto")
                    cm.Parameters("pcod_cliente").Value = .Item("cod_cliente")
                    ' A zero cod_proposta or cod_item is stored as NULL instead of 0. For example,
                    ' a row with cod_proposta 0 and cod_item 7 inserts NULL and 7.
                    cm.Parameters("pcod_proposta").Value = IIf(.Item("cod_proposta") = 0, DBNull.Value, .Item("cod_proposta"))
                    cm.Parameters("pcod_item").Value = IIf(.Item("cod_item") = 0, DBNull.Value, .Item("cod_item"))
                    cm.Parameters("pdestinatario").Value = .Item("destinatario")
                    cm.Parameters("pcopia").Value = .Item("copia")
                    ' The creation date is data12 applied to today's date, taken again for each
                    ' row rather than once per call.
                    cm.Parameters("pdtcria").Value = data12(Today)
                    cm.Parameters("pcod_produtor").Value = .Item("cod_produtor")
                    cm.Parameters("phtm").Value = .Item("htm")
                    If wn_usuarioevento <> 0 Then
                        cm.Parameters("pcod_usuarioevento").Value = wn_usuarioevento
                        cm.Parameters("pdtevento").Value = data12(Today)
                        ' The event time is text: the hour and the minute of Now, each passed
                        ' through strzeron with width 2 and joined by a colon.
                        cm.Parameters("phrevento").Value = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2)
                    End If
                    ' An exception on any row stops the loop, so later rows are never tried and
                    ' the earlier ones are undone by the rollback in the Catch.
                    cm.ExecuteNonQuery()
                End With
            Next
            ' The commit happens only after every row has been executed, which is what makes the
            ' batch all-or-nothing.
            trans.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            ' If the rollback or the close throws, the inner Catch replaces the detailed message
            ' with a generic communication message.
            Try
                trans.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex1 As Exception
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                fechar_cn(cn)
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Returns the mail_campos rows whose localuso equals wn_localseleciona, ordered by codigo.
    ''' Each row is prefixed with a bit column ok that is False on every row. The adapter's Fill
    ''' opens and closes the connection itself, so no explicit open or close is needed here.
    ''' </summary>
    Public Function dsCarregaCamposSeleciona(ByVal wc_registro As String, ByVal wn_localseleciona As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New DataTable("retorno")
        Dim ad As SqlClient.SqlDataAdapter
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "select cast(0 as bit) as ok,* from mail_campos where localuso=@plocaluso order by codigo"
        cm.Parameters.Add("plocaluso", SqlDbType.Int)
        cm.Parameters("plocaluso").Value = wn_localseleciona
        Try
            ad = New SqlClient.SqlDataAdapter(cm)
            ad.Fill(tb)
        Catch ex As Exception
            ' On error the columns are cleared, so the caller gets the "retorno" table with no
            ' schema and no rows instead of an exception.
            tb.Columns.Clear()
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Deletes mail_painel rows created on or before a cutoff date, limited to the statuses whose
    ''' flags are set. The delete runs as a single statement in a transaction and reports back
    ''' through mensagem and vf.
    ''' </summary>
    Public Function frmMailLimpeza(ByVal wc_registro As String, ByVal wd_data As Date, ByVal wl_pendente As Boolean, ByVal wl_falha As Boolean, ByVal wl_enviado As Boolean, ByVal wl_cancelado As Boolean) As DataTable
        ' The value compared with dtcria is ultima_hora(wd_data), not the date exactly as passed
        ' in.
        wd_data = ultima_hora(wd_data)
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        ' Each set flag appends its status, joined with "or". For example, wl_pendente and
        ' wl_enviado give "cod_status=1 or cod_status=3", and all four flags give the four codes 1
        ' to 4.
        Dim wc_filtro As String = ""
        If wl_pendente Then
            If wc_filtro = "" Then
                wc_filtro = "cod_status=1"
            Else
                wc_filtro = wc_filtro & " or cod_status=1"
            End If
        End If
        If wl_falha Then
            If wc_filtro = "" Then
                wc_filtro = "cod_status=2"
            Else
                wc_filtro = wc_filtro & " or cod_status=2"
            End If
        End If
        If wl_enviado Then
            If wc_filtro = "" Then
                wc_filtro = "cod_status=3"
            Else
                wc_filtro = wc_filtro & " or cod_status=3"
            End If
        End If
        If wl_cancelado Then
            If wc_filtro = "" Then
                wc_filtro = "cod_status=4"
            Else
                wc_filtro = wc_filtro & " or cod_status=4"
            End If
        End If
        ' The status list is wrapped in parentheses so that the "or" terms stay bound under the
        ' date condition. When no flag is set, only the date condition remains, and rows of every
        ' status up to the cutoff are deleted.
        If wc_filtro = "" Then
            wc_filtro = "mail_painel.dtcria<=@pdtcria"
        Else
            wc_filtro = "mail_painel.dtcria<=@pdtcria and (" & wc_filtro & ")"
        End If
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        ' Only fixed text from the branches above is concatenated into the SQL; the date itself
        ' goes in through a parameter.
        cm.CommandText = "delete from mail_painel where " & wc_filtro
        cm.Parameters.Add("pdtcria", SqlDbType.SmallDateTime)
        cm.Parameters("pdtcria").Value = wd_data
        Dim trans As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cm.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        Try
            ' A failure here rolls back, so either the whole filtered set is deleted or nothing
            ' is.
            cm.ExecuteNonQuery()
            trans.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex1 As Exception
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                fechar_cn(cn)
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Inserts or updates a record from row 0 of tbEnvio: nfe_prestadores when prestador_tomador is
    ''' "P", and nfe_tomadores for any other value. A wn_chave of 0 means insert, and any other
    ''' value updates the row with that chave. codigo returns the key on success and 0 on failure.
    ''' tbEnvio must have at least one row, because row 0 is read before any Try.
    ''' </summary>
    Public Function PrestadorTomador_Manutencao(ByVal wc_registro As String, wn_chave As Integer, ByVal tbEnvio As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        tb.Rows(0)("codigo") = 0
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        If tbEnvio.Rows(0)("prestador_tomador") = "P" Then
            If wn_chave = 0 Then
                cm.CommandText = "insert into nfe_prestadores (razao,cod_pessoa,cpf,cnpj,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cidade_emissao,ultimo_recibo,serie) values (@prazao,@pcod_pessoa,@pcpf,@pcnpj,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@pcidade_emissao,@pultimo_recibo,@pserie); select cast(scope_identity() as int)"
            Else
                cm.CommandText = "update nfe_prestadores set razao=@prazao,cod_pessoa=@pcod_pessoa,cpf=@pcpf,cnpj=@pcnpj,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado,cidade_emissao=@pcidade_emissao,ultimo_recibo=@pultimo_recibo,serie=@pserie where chave=@pchave"
            End If
        Else
            If wn_chave = 0 Then
                cm.CommandText = "insert into nfe_tomadores (razao,cod_pessoa,cpf,cnpj,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado) values (@prazao,@pcod_pessoa,@pcpf,@pcnpj,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado); select cast(scope_identity() as int)"
            Else
                cm.CommandText = "update nfe_tomadores set razao=@prazao,cod_pessoa=@pcod_pessoa,cpf=@pcpf,cnpj=@pcnpj,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado where chave=@pchave"
            End If
        End If
        ' These twelve parameters are common to both tables and to both insert and update, so they
        ' are added whatever branch was chosen.
        cm.Parameters.Add("prazao", SqlDbType.VarChar)
        cm.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cm.Parameters.Add("pcod_pessoa", SqlDbType.Int)
        cm.Parameters.Add("pcpf", SqlDbType.VarChar)
        cm.Parameters.Add("pcep", SqlDbType.VarChar)
        cm.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cm.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cm.Parameters.Add("pnumero", SqlDbType.VarChar)
        cm.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cm.Parameters.Add("pbairro", SqlDbType.VarChar)
        cm.Parameters.Add("pcidade", SqlDbType.VarChar)
        cm.Parameters.Add("pestado", SqlDbType.VarChar)
        Dim trans As SqlClient.SqlTransaction
        With tbEnvio.Rows(0)
            cm.Parameters("prazao").Value = .Item("razao")
            cm.Parameters("pcnpj").Value = .Item("cnpj")
            cm.Parameters("pcod_pessoa").Value = .Item("cod_pessoa")
            cm.Parameters("pcpf").Value = .Item("cpf")
            cm.Parameters("pcep").Value = .Item("cep")
            cm.Parameters("ptipologradouro").Value = .Item("tipologradouro")
            cm.Parameters("plogradouro").Value = .Item("logradouro")
            cm.Parameters("pnumero").Value = .Item("numero")
            cm.Parameters("pcomplemento").Value = .Item("complemento")
            cm.Parameters("pbairro").Value = .Item("bairro")
            cm.Parameters("pcidade").Value = .Item("cidade")
            cm.Parameters("pestado").Value = .Item("estado")
        End With
        ' cidade_emissao, ultimo_recibo and serie are added only for "P", because only the
        ' nfe_prestadores SQL refers to them.
        If tbEnvio.Rows(0)("prestador_tomador") = "P" Then
            cm.Parameters.Add("pcidade_emissao", SqlDbType.VarChar)
            cm.Parameters.Add("pultimo_recibo", SqlDbType.Int)
            cm.Parameters.Add("pserie", SqlDbType.VarChar)
            With tbEnvio.Rows(0)
                cm.Parameters("pcidade_emissao").Value = .Item("cidade_emissao")
                cm.Parameters("pultimo_recibo").Value = .Item("ultimo_recibo")
                cm.Parameters("pserie").Value = .Item("serie")
            End With
        End If
        ' pchave is added only for updates; the insert statements do not reference it.
        If wn_chave <> 0 Then
            cm.Parameters.Add("pchave", SqlDbType.Int)
            cm.Parameters("pchave").Value = wn_chave
        End If
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cm.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            tb.Rows(0)("codigo") = 0
            Return tb
        End Try
        Try
            ' An insert returns the new key through ExecuteScalar, and an update keeps the
            ' wn_chave passed in, so codigo holds the same kind of value either way.
            If wn_chave = 0 Then
                ' The new key is the chave generated by this insert, read in the same batch, and is
                ' returned in codigo.
                wn_chave = CInt(cm.ExecuteScalar)
            Else
                cm.ExecuteNonQuery()
            End If
            trans.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
            tb.Rows(0)("codigo") = wn_chave
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
                fechar_cn(cn)
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Sets topo and rodape on nfe_parametros. The update has no WHERE clause, so every row of the
    ''' table gets the same two values. If the table has no rows, nothing is created and vf is still
    ''' True.
    ''' </summary>
    Public Function frmNFE_Preferencias_Salvar(ByVal wc_registro As String, ByVal wc_topo As String, ByVal wc_rodape As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cn
        cm.CommandText = "update nfe_parametros set topo=@ptopo,rodape=@prodape"
        cm.Parameters.Add("ptopo", SqlDbType.VarChar)
        cm.Parameters.Add("prodape", SqlDbType.VarChar)
        cm.Parameters("ptopo").Value = wc_topo
        cm.Parameters("prodape").Value = wc_rodape
        Dim trans As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cm.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        Try
            cm.ExecuteNonQuery()
            trans.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex1 As Exception
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                fechar_cn(cn)
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Loads five tables into one DataSet for the caller: nfe_rps ordered by cod_prestador, anoref
    ''' and mesref; prestadores and tomadores ordered by razao; service codes ordered by descricao;
    ''' and nfe_parametros. Each Fill opens and closes the connection on its own, and no transaction
    ''' is used.
    ''' </summary>
    Public Function frmRPS_CarregaTabelas(ByVal wc_registro As String) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim ds As New DataSet
        ' Fill looks each table up in ds by these names, so the names given to criar_tabela must
        ' match the ones used below.
        criar_tabela("nfe_rps", ds)
        criar_tabela("nfe_prestadores", ds)
        criar_tabela("nfe_tomadores", ds)
        criar_tabela("nfe_codigoservico", ds)
        criar_tabela("nfe_parametros", ds)
        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "select * from nfe_rps order by cod_prestador,anoref,mesref"
        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "select * from nfe_prestadores order by razao"
        Dim cm3 As New SqlClient.SqlCommand
        cm3.Connection = cn
        cm3.CommandText = "select * from nfe_tomadores order by razao"
        Dim cm4 As New SqlClient.SqlCommand
        cm4.Connection = cn
        cm4.CommandText = "select * from nfe_codigoservico order by descricao"
        Dim cm5 As New SqlClient.SqlCommand
        cm5.Connection = cn
        cm5.CommandText = "select * from nfe_parametros"
        Try
            ' One adapter variable is reused and replaced for each command; the fill order only
            ' decides which table fails first.
            Dim ad As New SqlClient.SqlDataAdapter(cm1)
            ad.Fill(ds.Tables("nfe_rps"))
            ad = New SqlClient.SqlDataAdapter(cm2)
            ad.Fill(ds.Tables("nfe_prestadores"))
            ad = New SqlClient.SqlDataAdapter(cm3)
            ad.Fill(ds.Tables("nfe_tomadores"))
            ad = New SqlClient.SqlDataAdapter(cm4)
            ad.Fill(ds.Tables("nfe_codigoservico"))
            ad = New SqlClient.SqlDataAdapter(cm5)
            ad.Fill(ds.Tables("nfe_parametros"))
        Catch ex As Exception
            ' Any failure removes every table, including those already filled, so the caller
            ' receives an empty DataSet.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

End Module
