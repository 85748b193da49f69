' Saves an insurance claim process and its child rows in one SQL Server transaction, either
' inserting a new process or updating an existing one. The caller passes the process as the first
' row of tbProcesso, the loss lines in tbPrejuizo, and the third parties in tbTerceiro. All
' commands are built before the connection opens. They run in a fixed order: process insert or
' update, then on update the deletion of old loss lines, then the loss line inserts, third-party
' updates and third-party inserts. Every outcome is reported through a one-row table holding
' codigo, mensagem and vf, never through an exception, except for a bad hrsinistro value.
Imports System.Data.SqlClient
Partial Module webservicelocal

    ''' <summary>
    ''' wn_codprocesso equal to 0 means insert; any other value is the codigo of the process to
    ''' update. wn_qtdterceiros is how many leading rows of tbTerceiro already exist in the
    ''' database. wc_registro selects the connection string and is passed on to the error message
    ''' builder. tbProcesso must have at least one row, and only row 0 is read.
    ''' </summary>
    Public Function frmSinistro_Salvar(wc_registro As String, wn_codprocesso As Integer, wn_chaveproposta As Integer, wn_codigoitem As Integer, tbProcesso As DataTable, tbPrejuizo As DataTable, tbTerceiro As DataTable, wn_qtdterceiros As Integer) As DataTable
        Dim cn As New SqlConnection
        ' Only the connection string is set here; the connection is not opened until the first Try
        ' block, after every command has been prepared.
        cn.ConnectionString = string_conexao(wc_registro)
        ' The result row starts with failure values (codigo 0, vf False), and each exit path below
        ' overwrites all three columns.
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("codigo") = 0
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False
        Dim hrsinistro As String = ""
        ' This runs outside any Try, so a hrsinistro value that CDate cannot parse throws straight
        ' to the caller before any connection is opened. Only the hour and minute of the value are
        ' kept; any date part is discarded.
        Dim hh As String = Hour(CDate(tbProcesso.Rows(0)("hrsinistro").ToString))
        Dim mm As String = Minute(CDate(tbProcesso.Rows(0)("hrsinistro").ToString))
        ' The formatted time is computed once and bound identically to both the insert (cm1) and
        ' the update (cm2).
        hrsinistro = Rotinas.strzeron(hh, 2) & ":" & Rotinas.strzeron(mm, 2)
        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        ' The trailing select cast(scope_identity() as int) makes ExecuteScalar return the
        ' identity generated by this insert. scope_identity ignores identities produced in other
        ' scopes such as triggers, so the value is the new process codigo.
        cm1.CommandText = "insert into sinistro_processo (chaveproposta,chaveitem,cod_status,cod_natureza,cod_guincho,cod_culpa,informacondutor,cod_relcondutor,cod_clicondutor,informaoficina,cod_tipooficina,cod_clioficina,dtcadastro,dtaviso,dtsinistro,hrsinistro,nbo ,localbo,naviso,nvistoria,localsinistro,descricao,danos,obs ,vltotal,vlcoberto,vlfranquia,vlindenizado,vlparticular,vlterceiros,impactobonus,advogado,reclamante,valoracao,motivorecusa) values (@pchaveproposta,@pchaveitem,@pcod_status,@pcod_natureza,@pcod_guincho,@pcod_culpa,@pinformacondutor,@pcod_relcondutor,@pcod_clicondutor,@pinformaoficina,@pcod_tipooficina,@pcod_clioficina,@pdtcadastro,@pdtaviso,@pdtsinistro,@phrsinistro,@pnbo ,@plocalbo,@pnaviso,@pnvistoria,@plocalsinistro,@pdescricao,@pdanos,@pobs ,@pvltotal,@pvlcoberto,@pvlfranquia,@pvlindenizado,@pvlparticular,@pvlterceiros,@pimpactobonus,@padvogado,@preclamante,@pvaloracao,@pmotivorecusa); select cast(scope_identity() as int)"
        ' Parameters are declared with their SQL types only here; their values are bound in the
        ' With block below, while the transaction has not yet started.
        cm1.Parameters.Add("pchaveproposta", SqlDbType.Int)
        cm1.Parameters.Add("pchaveitem", SqlDbType.Int)
        cm1.Parameters.Add("pcod_status", SqlDbType.Int)
        cm1.Parameters.Add("pcod_natureza", SqlDbType.Int)
        cm1.Parameters.Add("pcod_guincho", SqlDbType.Int)
        cm1.Parameters.Add("pcod_culpa", SqlDbType.Int)
        cm1.Parameters.Add("pinformacondutor", SqlDbType.Bit)
        cm1.Parameters.Add("pcod_relcondutor", SqlDbType.Int)
        cm1.Parameters.Add("pcod_clicondutor", SqlDbType.Int)
        cm1.Parameters.Add("pinformaoficina", SqlDbType.Bit)
        cm1.Parameters.Add("pcod_tipooficina", SqlDbType.Int)
        cm1.Parameters.Add("pcod_clioficina", SqlDbType.Int)
        cm1.Parameters.Add("pdtcadastro", SqlDbType.SmallDateTime)
        cm1.Parameters.Add("pdtaviso", SqlDbType.SmallDateTime)
        cm1.Parameters.Add("pdtsinistro", SqlDbType.SmallDateTime)
        cm1.Parameters.Add("phrsinistro", SqlDbType.VarChar)
        cm1.Parameters.Add("pnbo", SqlDbType.VarChar)
        cm1.Parameters.Add("plocalbo", SqlDbType.VarChar)
        cm1.Parameters.Add("pnaviso", SqlDbType.VarChar)
        cm1.Parameters.Add("pnvistoria", SqlDbType.VarChar)
        cm1.Parameters.Add("plocalsinistro", SqlDbType.VarChar)
        cm1.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm1.Parameters.Add("pdanos", SqlDbType.VarChar)
        cm1.Parameters.Add("pobs", SqlDbType.VarChar)
        cm1.Parameters.Add("pvltotal", SqlDbType.Decimal)
        cm1.Parameters.Add("pvlcoberto", SqlDbType.Decimal)
        cm1.Parameters.Add("pvlfranquia", SqlDbType.Decimal)
        cm1.Parameters.Add("pvlindenizado", SqlDbType.Decimal)
        cm1.Parameters.Add("pvlparticular", SqlDbType.Decimal)
        cm1.Parameters.Add("pvlterceiros", SqlDbType.Decimal)
        cm1.Parameters.Add("pimpactobonus", SqlDbType.Int)
        cm1.Parameters.Add("padvogado", SqlDbType.VarChar)
        cm1.Parameters.Add("preclamante", SqlDbType.VarChar)
        cm1.Parameters.Add("pvaloracao", SqlDbType.Decimal)
        cm1.Parameters.Add("pmotivorecusa", SqlDbType.VarChar)
        With tbProcesso.Rows(0)
            ' Proposal and item keys come from the method arguments, not from the row. Only the
            ' insert writes them, so an update never moves a process to another proposal or item.
            cm1.Parameters("pchaveproposta").Value = wn_chaveproposta
            cm1.Parameters("pchaveitem").Value = wn_codigoitem
            cm1.Parameters("pcod_status").Value = .Item("cod_status")
            cm1.Parameters("pcod_natureza").Value = .Item("cod_natureza")
            cm1.Parameters("pcod_guincho").Value = .Item("cod_guincho")
            cm1.Parameters("pcod_culpa").Value = .Item("cod_culpa")
            cm1.Parameters("pinformacondutor").Value = .Item("informacondutor")
            ' When informacondutor is false, both driver codes are sent as NULL whatever the row
            ' holds. Stale codes from the client therefore cannot be stored alongside a "no driver
            ' informed" flag.
            If .Item("informacondutor") = False Then
                cm1.Parameters("pcod_relcondutor").Value = DBNull.Value
                cm1.Parameters("pcod_clicondutor").Value = DBNull.Value
            Else
                cm1.Parameters("pcod_relcondutor").Value = .Item("cod_relcondutor")
                cm1.Parameters("pcod_clicondutor").Value = .Item("cod_clicondutor")
            End If
            cm1.Parameters("pinformaoficina").Value = .Item("informaoficina")
            ' The same rule applies to the workshop: with informaoficina false, the workshop type
            ' and client codes are forced to NULL.
            If .Item("informaoficina") = False Then
                cm1.Parameters("pcod_tipooficina").Value = DBNull.Value
                cm1.Parameters("pcod_clioficina").Value = DBNull.Value
            Else
                cm1.Parameters("pcod_tipooficina").Value = .Item("cod_tipooficina")
                cm1.Parameters("pcod_clioficina").Value = .Item("cod_clioficina")
            End If
            ' All three dates go through Rotinas.data12 before being bound as smalldatetime.
            ' dtcadastro is set only on insert, so the registration date stays fixed on later
            ' saves.
            cm1.Parameters("pdtcadastro").Value = Rotinas.data12(.Item("dtcadastro"))
            cm1.Parameters("pdtaviso").Value = Rotinas.data12(.Item("dtaviso"))
            cm1.Parameters("pdtsinistro").Value = Rotinas.data12(.Item("dtsinistro"))
            cm1.Parameters("phrsinistro").Value = hrsinistro
            cm1.Parameters("pnbo").Value = .Item("nbo")
            cm1.Parameters("plocalbo").Value = .Item("localbo")
            cm1.Parameters("pnaviso").Value = .Item("naviso")
            cm1.Parameters("pnvistoria").Value = .Item("nvistoria")
            cm1.Parameters("plocalsinistro").Value = .Item("localsinistro")
            cm1.Parameters("pdescricao").Value = .Item("descricao")
            cm1.Parameters("pdanos").Value = .Item("danos")
            cm1.Parameters("pobs").Value = .Item("obs")
            cm1.Parameters("pvltotal").Value = .Item("vltotal")
            cm1.Parameters("pvlcoberto").Value = .Item("vlcoberto")
            cm1.Parameters("pvlfranquia").Value = .Item("vlfranquia")
            cm1.Parameters("pvlindenizado").Value = .Item("vlindenizado")
            cm1.Parameters("pvlparticular").Value = .Item("vlparticular")
            cm1.Parameters("pvlterceiros").Value = .Item("vlterceiros")
            cm1.Parameters("pimpactobonus").Value = .Item("impactobonus")
            cm1.Parameters("padvogado").Value = .Item("advogado")
            cm1.Parameters("preclamante").Value = .Item("reclamante")
            cm1.Parameters("pvaloracao").Value = .Item("valoracao")
            cm1.Parameters("pmotivorecusa").Value = .Item("motivorecusa")

        End With
        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        ' The update writes the same columns as the insert except chaveproposta, chaveitem and
        ' dtcadastro, filtered by codigo. If no row has that codigo, zero rows are affected
        ' without an error, and the child statements still run with that code.
        cm2.CommandText = "update sinistro_processo set cod_status=@pcod_status,cod_natureza=@pcod_natureza,cod_guincho=@pcod_guincho,cod_culpa=@pcod_culpa,informacondutor=@pinformacondutor,cod_relcondutor=@pcod_relcondutor,cod_clicondutor=@pcod_clicondutor,informaoficina=@pinformaoficina,cod_tipooficina=@pcod_tipooficina,cod_clioficina=@pcod_clioficina,dtaviso=@pdtaviso,dtsinistro=@pdtsinistro,hrsinistro=@phrsinistro,nbo=@pnbo,localbo=@plocalbo,naviso=@pnaviso,nvistoria=@pnvistoria,localsinistro=@plocalsinistro,descricao=@pdescricao,danos=@pdanos,obs=@pobs,vltotal=@pvltotal,vlcoberto=@pvlcoberto,vlfranquia=@pvlfranquia,vlindenizado=@pvlindenizado,vlparticular=@pvlparticular,vlterceiros=@pvlterceiros,impactobonus=@pimpactobonus,advogado=@padvogado,reclamante=@preclamante,valoracao=@pvaloracao,motivorecusa=@pmotivorecusa where codigo=@pcodigo"
        cm2.Parameters.Add("pcod_status", SqlDbType.Int)
        cm2.Parameters.Add("pcod_natureza", SqlDbType.Int)
        cm2.Parameters.Add("pcod_guincho", SqlDbType.Int)
        cm2.Parameters.Add("pcod_culpa", SqlDbType.Int)
        cm2.Parameters.Add("pinformacondutor", SqlDbType.Bit)
        cm2.Parameters.Add("pcod_relcondutor", SqlDbType.Int)
        cm2.Parameters.Add("pcod_clicondutor", SqlDbType.Int)
        cm2.Parameters.Add("pinformaoficina", SqlDbType.Bit)
        cm2.Parameters.Add("pcod_tipooficina", SqlDbType.Int)
        cm2.Parameters.Add("pcod_clioficina", SqlDbType.Int)
        cm2.Parameters.Add("pdtaviso", SqlDbType.SmallDateTime)
        cm2.Parameters.Add("pdtsinistro", SqlDbType.SmallDateTime)
        cm2.Parameters.Add("phrsinistro", SqlDbType.VarChar)
        cm2.Parameters.Add("pnbo", SqlDbType.VarChar)
        cm2.Parameters.Add("plocalbo", SqlDbType.VarChar)
        cm2.Parameters.Add("pnaviso", SqlDbType.VarChar)
        cm2.Parameters.Add("pnvistoria", SqlDbType.VarChar)
        cm2.Parameters.Add("plocalsinistro", SqlDbType.VarChar)
        cm2.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm2.Parameters.Add("pdanos", SqlDbType.VarChar)
        cm2.Parameters.Add("pobs", SqlDbType.VarChar)
        cm2.Parameters.Add("pvltotal", SqlDbType.Decimal)
        cm2.Parameters.Add("pvlcoberto", SqlDbType.Decimal)
        cm2.Parameters.Add("pvlfranquia", SqlDbType.Decimal)
        cm2.Parameters.Add("pvlindenizado", SqlDbType.Decimal)
        cm2.Parameters.Add("pvlparticular", SqlDbType.Decimal)
        cm2.Parameters.Add("pvlterceiros", SqlDbType.Decimal)
        cm2.Parameters.Add("pimpactobonus", SqlDbType.Int)
        cm2.Parameters.Add("padvogado", SqlDbType.VarChar)
        cm2.Parameters.Add("preclamante", SqlDbType.VarChar)
        cm2.Parameters.Add("pvaloracao", SqlDbType.Decimal)
        cm2.Parameters.Add("pmotivorecusa", SqlDbType.VarChar)
        ' pcodigo exists only in the update and is bound to the incoming wn_codprocesso. That is
        ' consistent because cm2 runs only when this value is nonzero and therefore not replaced
        ' by the insert.
        cm2.Parameters.Add("pcodigo", SqlDbType.Int)
        With tbProcesso.Rows(0)
            ' The bindings mirror the insert block one for one, including the NULL rules for
            ' driver and workshop. A column changed in one block must be changed in the other.
            cm2.Parameters("pcod_status").Value = .Item("cod_status")
            cm2.Parameters("pcod_natureza").Value = .Item("cod_natureza")
            cm2.Parameters("pcod_guincho").Value = .Item("cod_guincho")
            cm2.Parameters("pcod_culpa").Value = .Item("cod_culpa")
            cm2.Parameters("pinformacondutor").Value = .Item("informacondutor")
            If .Item("informacondutor") = False Then
                cm2.Parameters("pcod_relcondutor").Value = DBNull.Value
                cm2.Parameters("pcod_clicondutor").Value = DBNull.Value
            Else
                cm2.Parameters("pcod_relcondutor").Value = .Item("cod_relcondutor")
                cm2.Parameters("pcod_clicondutor").Value = .Item("cod_clicondutor")
            End If
            cm2.Parameters("pinformaoficina").Value = .Item("informaoficina")
            If .Item("informaoficina") = False Then
                cm2.Parameters("pcod_tipooficina").Value = DBNull.Value
                cm2.Parameters("pcod_clioficina").Value = DBNull.Value
            Else
                cm2.Parameters("pcod_tipooficina").Value = .Item("cod_tipooficina")
                cm2.Parameters("pcod_clioficina").Value = .Item("cod_clioficina")
            End If
            cm2.Parameters("pdtaviso").Value = Rotinas.data12(.Item("dtaviso"))
            cm2.Parameters("pdtsinistro").Value = Rotinas.data12(.Item("dtsinistro"))
            cm2.Parameters("phrsinistro").Value = hrsinistro
            cm2.Parameters("pnbo").Value = .Item("nbo")
            cm2.Parameters("plocalbo").Value = .Item("localbo")
            cm2.Parameters("pnaviso").Value = .Item("naviso")
            cm2.Parameters("pnvistoria").Value = .Item("nvistoria")
            cm2.Parameters("plocalsinistro").Value = .Item("localsinistro")
            cm2.Parameters("pdescricao").Value = .Item("descricao")
            cm2.Parameters("pdanos").Value = .Item("danos")
            cm2.Parameters("pobs").Value = .Item("obs")
            cm2.Parameters("pvltotal").Value = .Item("vltotal")
            cm2.Parameters("pvlcoberto").Value = .Item("vlcoberto")
            cm2.Parameters("pvlfranquia").Value = .Item("vlfranquia")
            cm2.Parameters("pvlindenizado").Value = .Item("vlindenizado")
            cm2.Parameters("pvlparticular").Value = .Item("vlparticular")
            cm2.Parameters("pvlterceiros").Value = .Item("vlterceiros")
            cm2.Parameters("pimpactobonus").Value = .Item("impactobonus")
            cm2.Parameters("padvogado").Value = .Item("advogado")
            cm2.Parameters("preclamante").Value = .Item("reclamante")
            cm2.Parameters("pvaloracao").Value = .Item("valoracao")
            cm2.Parameters("pmotivorecusa").Value = .Item("motivorecusa")
            cm2.Parameters("pcodigo").Value = wn_codprocesso
        End With
        Dim cm4 As New SqlCommand
        cm4.Connection = cn
        ' This deletes every loss line of the process. It runs only on the update path and before
        ' the cm5 inserts, so after the save tbPrejuizo is the complete set of loss lines, not a
        ' delta.
        cm4.CommandText = "delete from sinistro_prejuizo where cod_processo=@pcod_processo"
        cm4.Parameters.Add("pcod_processo", SqlDbType.Int)
        cm4.Parameters("pcod_processo").Value = wn_codprocesso
        Dim cm5 As New SqlCommand
        cm5.Connection = cn
        ' The statement is prepared once and re-executed per row. cod_processo is bound inside the
        ' loop because on the insert path the key is known only after cm1 runs.
        cm5.CommandText = "insert into sinistro_prejuizo (cod_processo,cod_cobertura,vltotal,vlcoberto,vlfranquia,vlindenizado,vlparticular,vlterceiros) values (@pcod_processo,@pcod_cobertura,@pvltotal,@pvlcoberto,@pvlfranquia,@pvlindenizado,@pvlparticular,@pvlterceiros)"
        cm5.Parameters.Add("pcod_processo", SqlDbType.Int)
        cm5.Parameters.Add("pcod_cobertura", SqlDbType.Int)
        cm5.Parameters.Add("pvltotal", SqlDbType.Decimal)
        cm5.Parameters.Add("pvlcoberto", SqlDbType.Decimal)
        cm5.Parameters.Add("pvlfranquia", SqlDbType.Decimal)
        cm5.Parameters.Add("pvlindenizado", SqlDbType.Decimal)
        cm5.Parameters.Add("pvlparticular", SqlDbType.Decimal)
        cm5.Parameters.Add("pvlterceiros", SqlDbType.Decimal)
        Dim cm6 As New SqlCommand
        cm6.Connection = cn
        ' This inserts a new third party. The column list has no codigo, and cod_processo is bound
        ' per row for the same reason as in cm5.
        cm6.CommandText = "insert into sinistro_terceiro (cod_processo,cod_status,infoseguradora,cod_seguradora,informaoficina,cod_tipooficina,cod_clioficina,nome,veiculo,fones,cod_cor,placa,descricao,danos,naviso,codpessoa,cpf,cnpj) values (@pcod_processo,@pcod_status,@pinfoseguradora,@pcod_seguradora,@pinformaoficina,@pcod_tipooficina,@pcod_clioficina,@pnome,@pveiculo,@pfones,@pcod_cor,@pplaca,@pdescricao,@pdanos,@pnaviso,@pcodpessoa,@pcpf,@pcnpj)"
        cm6.Parameters.Add("pcod_processo", SqlDbType.Int)
        cm6.Parameters.Add("pcod_status", SqlDbType.Int)
        cm6.Parameters.Add("pinfoseguradora", SqlDbType.Bit)
        cm6.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cm6.Parameters.Add("pinformaoficina", SqlDbType.Bit)
        cm6.Parameters.Add("pcod_tipooficina", SqlDbType.Int)
        cm6.Parameters.Add("pcod_clioficina", SqlDbType.Int)
        cm6.Parameters.Add("pnome", SqlDbType.VarChar)
        cm6.Parameters.Add("pveiculo", SqlDbType.VarChar)
        cm6.Parameters.Add("pfones", SqlDbType.VarChar)
        cm6.Parameters.Add("pcod_cor", SqlDbType.Int)
        cm6.Parameters.Add("pplaca", SqlDbType.VarChar)
        cm6.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm6.Parameters.Add("pdanos", SqlDbType.VarChar)
        cm6.Parameters.Add("pnaviso", SqlDbType.VarChar)
        cm6.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cm6.Parameters.Add("pcpf", SqlDbType.VarChar)
        cm6.Parameters.Add("pcnpj", SqlDbType.VarChar)
        Dim cm7 As New SqlCommand
        cm7.Connection = cn
        ' This updates an existing third party by its own codigo only. cod_processo is neither
        ' written nor checked, so the row keeps whatever process it already belongs to.
        cm7.CommandText = "update sinistro_terceiro set cod_status=@pcod_status,infoseguradora=@pinfoseguradora,cod_seguradora=@pcod_seguradora,informaoficina=@pinformaoficina,cod_tipooficina=@pcod_tipooficina,cod_clioficina=@pcod_clioficina,nome=@pnome,veiculo=@pveiculo,fones=@pfones,cod_cor=@pcod_cor,placa=@pplaca,descricao=@pdescricao,danos=@pdanos,naviso=@pnaviso,codpessoa=@pcodpessoa,cpf=@pcpf,cnpj=@pcnpj where codigo=@pcodigo"
        cm7.Parameters.Add("pcod_status", SqlDbType.Int)
        cm7.Parameters.Add("pinfoseguradora", SqlDbType.Bit)
        cm7.Parameters.Add("pcod_seguradora", SqlDbType.Int)
        cm7.Parameters.Add("pinformaoficina", SqlDbType.Bit)
        cm7.Parameters.Add("pcod_tipooficina", SqlDbType.Int)
        cm7.Parameters.Add("pcod_clioficina", SqlDbType.Int)
        cm7.Parameters.Add("pnome", SqlDbType.VarChar)
        cm7.Parameters.Add("pveiculo", SqlDbType.VarChar)
        cm7.Parameters.Add("pfones", SqlDbType.VarChar)
        cm7.Parameters.Add("pcod_cor", SqlDbType.Int)
        cm7.Parameters.Add("pplaca", SqlDbType.VarChar)
        cm7.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cm7.Parameters.Add("pdanos", SqlDbType.VarChar)
        cm7.Parameters.Add("pnaviso", SqlDbType.VarChar)
        cm7.Parameters.Add("pcodpessoa", SqlDbType.Int)
        cm7.Parameters.Add("pcpf", SqlDbType.VarChar)
        cm7.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cm7.Parameters.Add("pcodigo", SqlDbType.Int)

        ' tr is assigned only in the first Try. If that block fails, the function returns there,
        ' so the second Try always sees a started transaction.
        Dim tr As SqlTransaction

        Try
            ' Opening the connection and starting the transaction have their own Try, so a
            ' connection failure returns a fixed message and never attempts a rollback. Every
            ' command must be given the transaction, because SqlClient refuses to execute a
            ' command without its Transaction set on a connection with a pending local
            ' transaction.
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm1.Transaction = tr
            cm2.Transaction = tr
            cm4.Transaction = tr
            cm5.Transaction = tr
            cm6.Transaction = tr
            cm7.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try
            ' A zero key chooses the insert; any other key chooses the update followed by the
            ' deletion of the old loss lines.
            If wn_codprocesso = 0 Then
                ' The scalar result is converted implicitly to Integer. From here wn_codprocesso
                ' holds the new key, which the loss lines, the third-party inserts and the
                ' returned codigo all use.
                wn_codprocesso = cm1.ExecuteScalar
            Else
                ' The order of cm2 and cm4 is not significant between themselves, but both must
                ' finish before the cm5 loop re-inserts the loss lines.
                cm2.ExecuteNonQuery()
                cm4.ExecuteNonQuery()
            End If

            Dim w As Integer
            ' With an empty tbPrejuizo the loop does nothing. On the update path this leaves the
            ' process with no loss lines, since cm4 already removed them.
            For w = 0 To tbPrejuizo.Rows.Count - 1
                With tbPrejuizo.Rows(w)
                    cm5.Parameters("pcod_processo").Value = wn_codprocesso
                    cm5.Parameters("pcod_cobertura").Value = .Item("cod_cobertura")
                    cm5.Parameters("pvltotal").Value = .Item("vltotal")
                    cm5.Parameters("pvlcoberto").Value = .Item("vlcoberto")
                    cm5.Parameters("pvlfranquia").Value = .Item("vlfranquia")
                    cm5.Parameters("pvlindenizado").Value = .Item("vlindenizado")
                    cm5.Parameters("pvlparticular").Value = .Item("vlparticular")
                    cm5.Parameters("pvlterceiros").Value = .Item("vlterceiros")
                    cm5.ExecuteNonQuery()
                End With
            Next
            ' The first wn_qtdterceiros rows are treated as existing records and updated by their
            ' codigo column. For example, with wn_qtdterceiros = 2 and 5 rows, rows 0 and 1 are
            ' updated and rows 2, 3 and 4 are inserted by the next loop. A count larger than the
            ' row count makes Rows(w) throw, which the Catch turns into a rollback.
            If wn_qtdterceiros > 0 Then
                For w = 0 To wn_qtdterceiros - 1
                    With tbTerceiro.Rows(w)
                        cm7.Parameters("pcod_status").Value = .Item("cod_status")
                        cm7.Parameters("pinfoseguradora").Value = .Item("infoseguradora")
                        cm7.Parameters("pcod_seguradora").Value = .Item("cod_seguradora")
                        cm7.Parameters("pinformaoficina").Value = .Item("informaoficina")
                        cm7.Parameters("pcod_tipooficina").Value = .Item("cod_tipooficina")
                        cm7.Parameters("pcod_clioficina").Value = .Item("cod_clioficina")
                        cm7.Parameters("pnome").Value = .Item("nome")
                        cm7.Parameters("pveiculo").Value = .Item("veiculo")
                        cm7.Parameters("pfones").Value = .Item("fones")
                        cm7.Parameters("pcod_cor").Value = .Item("cod_cor")
                        cm7.Parameters("pplaca").Value = .Item("placa")
                        cm7.Parameters("pdescricao").Value = .Item("descricao")
                        cm7.Parameters("pdanos").Value = .Item("danos")
                        cm7.Parameters("pnaviso").Value = .Item("naviso")
                        cm7.Parameters("pcodpessoa").Value = .Item("codpessoa")
                        cm7.Parameters("pcpf").Value = .Item("cpf")
                        cm7.Parameters("pcnpj").Value = .Item("cnpj")
                        cm7.Parameters("pcodigo").Value = .Item("codigo")
                        cm7.ExecuteNonQuery()
                    End With
                Next
            End If
            ' The remaining rows, from index wn_qtdterceiros to the end, are inserted; when the
            ' count already covers every row, nothing is inserted. No statement deletes third
            ' parties, so records absent from tbTerceiro stay in the database.
            If wn_qtdterceiros < tbTerceiro.Rows.Count Then
                For w = wn_qtdterceiros To tbTerceiro.Rows.Count - 1
                    With tbTerceiro.Rows(w)
                        ' Unlike the process row, third-party workshop codes are bound exactly as
                        ' given, whatever the value of informaoficina.
                        cm6.Parameters("pcod_processo").Value = wn_codprocesso
                        cm6.Parameters("pcod_status").Value = .Item("cod_status")
                        cm6.Parameters("pinfoseguradora").Value = .Item("infoseguradora")
                        cm6.Parameters("pcod_seguradora").Value = .Item("cod_seguradora")
                        cm6.Parameters("pinformaoficina").Value = .Item("informaoficina")
                        cm6.Parameters("pcod_tipooficina").Value = .Item("cod_tipooficina")
                        cm6.Parameters("pcod_clioficina").Value = .Item("cod_clioficina")
                        cm6.Parameters("pnome").Value = .Item("nome")
                        cm6.Parameters("pveiculo").Value = .Item("veiculo")
                        cm6.Parameters("pfones").Value = .Item("fones")
                        cm6.Parameters("pcod_cor").Value = .Item("cod_cor")
                        cm6.Parameters("pplaca").Value = .Item("placa")
                        cm6.Parameters("pdescricao").Value = .Item("descricao")
                        cm6.Parameters("pdanos").Value = .Item("danos")
                        cm6.Parameters("pnaviso").Value = .Item("naviso")
                        cm6.Parameters("pcodpessoa").Value = .Item("codpessoa")
                        cm6.Parameters("pcpf").Value = .Item("cpf")
                        cm6.Parameters("pcnpj").Value = .Item("cnpj")
                        cm6.ExecuteNonQuery()
                    End With
                Next
            End If
            ' The commit comes only after every statement has succeeded. Any exception before it
            ' leads to the rollback below, so a save is applied completely or not at all.
            tr.Commit()
            Rotinas.fechar_cn(cn)
            ' On success codigo returns the process key: either the identity just created or the
            ' key the caller passed in.
            tbRetorno.Rows(0)("codigo") = wn_codprocesso
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
        Catch ex As Exception
            ' The rollback has its own Try because it can itself throw, for instance when the
            ' connection has already dropped. In that case a fixed communication message replaces
            ' the detailed one.
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                tbRetorno.Rows(0)("codigo") = 0
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wc_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tbRetorno.Rows(0)("codigo") = 0
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try
        ' Every path that reaches this point has already closed the connection and filled all
        ' three columns of the single result row.
        Return tbRetorno
    End Function

End Module
