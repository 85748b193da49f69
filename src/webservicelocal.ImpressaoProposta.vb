' Builds a proposal-cover listing by joining proposals (seg_proposta) to their folders (seg_pasta)
' and clients, filtered by whichever criteria the caller switched on, and returns the rows in a
' DataTable named "retorno". Each active filter adds one condition to a WHERE string and adds a
' matching SQL parameter further down, so the two sets of If blocks must stay in step. After the
' fill, the code runs two prepared per-client lookups on the same open connection and writes the
' first address and first e-mail into placeholder columns. On any exception, the function returns
' the table with its columns cleared instead of throwing.
Imports System.ServiceModel
Imports System.ServiceProcess
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Security
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Office.Utils
Imports DevExpress.Utils.Svg
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraScheduler
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports System.Media
Imports System.Text
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Charts.Model
Partial Module webservicelocal

    ''' <summary>
    ''' Zero in a numeric filter means "no filter". The flags wn_vigencia, wn_emissao and
    ''' wn_inciovigencia filter only when they are exactly 1. wn_emitido filters only for 1 or 2,
    ''' and wn_extra chooses between a text search and a date search. Boolean flags filter only when
    ''' True, and each date pair matters only when its flag is on.
    ''' </summary>
    Function frmImpCapaProposta_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_enderecocadastrado As Boolean, ByVal wn_emitido As Integer, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean, ByVal wn_inciovigencia As Integer, ByVal wd_inicioiniciovig As Date, wd_iniciofinalvig As Date, ByVal wn_temramo As Integer) As DataTable
        ' Start bounds go through primeira_hora and end bounds through ultima_hora before being
        ' bound. Every range below compares with >= and <=, so whatever those helpers return is
        ' the inclusive edge of each range.
        wd_iniciovig = primeira_hora(wd_iniciovig)
        wd_finalvig = ultima_hora(wd_finalvig)
        wd_inicioemissao = primeira_hora(wd_inicioemissao)
        wd_finalemissao = ultima_hora(wd_finalemissao)
        wd_dtinicioextra = primeira_hora(wd_dtinicioextra)
        wd_dtfinalextra = ultima_hora(wd_dtfinalextra)
        wd_inicioiniciovig = primeira_hora(wd_inicioiniciovig)
        wd_iniciofinalvig = ultima_hora(wd_iniciofinalvig)

        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)
        Dim dt As New DataTable("retorno")
        Dim ls_where As String
        Dim cm As SqlCommand
        Dim da As SqlDataAdapter
        Dim dr As SqlDataReader
        Dim wn_pos As Integer
        Dim dr_linha As DataRow
        ' Every block below appends with " and " when ls_where is not empty, so conditions can be
        ' switched on in any combination without a leading or doubled "and".
        ls_where = ""
        ' Keeps only clients who have at least one row in clientes_enderecos.
        If wl_enderecocadastrado = True Then
            ls_where = "clientes.codcli in (select codcli from clientes_enderecos)"
        End If
        ' Tests the clients.email column itself, not clientes_internet, which is the table the
        ' returned email column is later filled from.
        If wl_sememailcadastrado = True Then
            If ls_where = "" Then
                ls_where = "(isnull(clientes.email,'')='' or clientes.email='')"
            Else
                ls_where = ls_where & " and (isnull(clientes.email,'')='' or clientes.email='')"
            End If
        End If
        If wn_tipocliente <> 0 Then
            If ls_where = "" Then
                ls_where = "clientes.codtipo=@pcodtipo"
            Else
                ls_where = ls_where & " and " & "clientes.codtipo=@pcodtipo"
            End If
        End If
        If wn_statuscliente <> 0 Then
            If ls_where = "" Then
                ls_where = "clientes.codstatus=@pcodstatus"
            Else
                ls_where = ls_where & " and " & "clientes.codstatus=@pcodstatus"
            End If
        End If
        ' Matches proposals whose end of coverage falls inside the range and that are marked
        ' renovar=1.
        If wn_vigencia = 1 Then
            If ls_where = "" Then
                ls_where = "seg_proposta.dtfinalvig>=@pdtiniciovig and seg_proposta.dtfinalvig<=@pdtfinalvig and renovar=1"
            Else
                ls_where = ls_where & " and " & "seg_proposta.dtfinalvig>=@pdtiniciovig and seg_proposta.dtfinalvig<=@pdtfinalvig and renovar=1"
            End If
        End If
        If wn_emissao = 1 Then
            If ls_where = "" Then
                ls_where = "seg_proposta.dtemissao>=@pdtinicioemissao and seg_proposta.dtemissao<=@pdtfinalemissao"
            Else
                ls_where = ls_where & " and " & "seg_proposta.dtemissao>=@pdtinicioemissao and seg_proposta.dtemissao<=@pdtfinalemissao"
            End If
        End If
        If wn_ramo <> 0 Then
            If ls_where = "" Then
                ls_where = "seg_pasta.cod_ramo=@pcod_ramo"
            Else
                ls_where = ls_where & " and " & "seg_pasta.cod_ramo=@pcod_ramo"
            End If
        End If
        If wn_seguradora <> 0 Then
            If ls_where = "" Then
                ls_where = "seg_proposta.cod_seguradora=@pcod_seguradora"
            Else
                ls_where = ls_where & " and " & "seg_proposta.cod_seguradora=@pcod_seguradora"
            End If
        End If
        If wn_produtor <> 0 Then
            If ls_where = "" Then
                ls_where = "seg_proposta.cod_produtor=@pcod_produtor"
            Else
                ls_where = ls_where & " and " & "seg_proposta.cod_produtor=@pcod_produtor"
            End If
        End If
        If wn_status <> 0 Then
            If ls_where = "" Then
                ls_where = "seg_proposta.cod_status=@pcod_status"
            Else
                ls_where = ls_where & " and " & "seg_proposta.cod_status=@pcod_status"
            End If
        End If
        ' Value 1 keeps issued proposals and 2 keeps unissued ones. Any other nonzero value adds
        ' no condition.
        If wn_emitido <> 0 Then
            Select Case wn_emitido
                Case 1
                    If ls_where = "" Then
                        ls_where = "seg_proposta.emitido=1"
                    Else
                        ls_where = ls_where & " and " & "seg_proposta.emitido=1"
                    End If
                Case 2
                    If ls_where = "" Then
                        ls_where = "seg_proposta.emitido=0"
                    Else
                        ls_where = ls_where & " and " & "seg_proposta.emitido=0"
                    End If
            End Select
        End If
        If wn_pessoa <> 0 Then
            If ls_where = "" Then
                ls_where = "clientes.codpessoa=@pcodpessoa"
            Else
                ls_where = ls_where & " and " & "clientes.codpessoa=@pcodpessoa"
            End If
        End If
        ' With wn_extra = 1, the query keeps proposals that have a capa_campos description
        ' containing wc_extratexto, because the '%' wildcards are concatenated around the
        ' parameter on the server. Any other nonzero value filters instead on capa_campos.data
        ' within the extra date range.
        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                If ls_where = "" Then
                    ls_where = "seg_proposta.chave in (select codproposta from capa_campos where descricao like '%' + @pDescricaoCampo + '%')"
                Else
                    ls_where = ls_where & " and " & "seg_proposta.chave in (select codproposta from capa_campos where descricao like '%' + @pDescricaoCampo + '%')"
                End If
            Else
                If ls_where = "" Then
                    ls_where = "seg_proposta.chave in (select codproposta from capa_campos where data>=@pdatacampoinicio and data<=@pdatacampofinal)"
                Else
                    ls_where = ls_where & " and " & "seg_proposta.chave in (select codproposta from capa_campos where data>=@pdatacampoinicio and data<=@pdatacampofinal)"
                End If
            End If
        End If
        If wn_inciovigencia = 1 Then
            If ls_where = "" Then
                ls_where = "seg_proposta.dtiniciovig>=@pdtinicioinicio and seg_proposta.dtiniciovig<=@pdtfinalinicio"
            Else
                ls_where = ls_where & " and " & "seg_proposta.dtiniciovig>=@pdtinicioinicio and seg_proposta.dtiniciovig<=@pdtfinalinicio"
            End If
        End If
        ' Filters on the client rather than the row: it keeps every proposal of any client who has
        ' some proposal with cod_status=1 in a folder of the given branch, even when the row
        ' itself belongs to another branch.
        If wn_temramo <> 0 Then
            If ls_where = "" Then
                ls_where = "clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_temramo)"
            Else
                ls_where = ls_where & " and " & "clientes.codcli in (select codcli from seg_pasta inner join seg_proposta on seg_proposta.chavepasta=seg_pasta.chave where seg_proposta.cod_status=1 and seg_pasta.cod_ramo=@pcod_temramo)"
            End If
        End If
        ' The trailing space matters because "order by" is concatenated directly after. Example:
        ' with wn_tipocliente=3 and wn_ramo=5, the SQL ends "...clientes.codcli where
        ' clientes.codtipo=@pcodtipo and seg_pasta.cod_ramo=@pcod_ramo order by
        ' seg_proposta.dtfinalvig".
        If ls_where <> "" Then
            ls_where = "where " & ls_where & " "
        End If

        cm = New SqlCommand
        cm.Connection = cn
        ' There is one row per proposal, so a client appears once for each matching proposal. The
        ' cast('' ...) columns are empty slots filled by the lookups after the fill, and "ok"
        ' starts as false for the caller to use.
        cm.CommandText = "select cast(0 as bit) as ok,clientes.codcli as clientes_codcli,clientes.nome,clientes.codpessoa,clientes.codtipo,clientes.fonesms,clientes.codsexo,clientes.datacadastro,cast('' as varchar) as endereco,cast('' as varchar) as bairro,cast('' as varchar) as cidade,cast('' as varchar) as estado,cast('' as varchar) as cep,cast('' as varchar) as email,seg_proposta.chave as proposta_chave,seg_proposta.descricaoseguro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.dtemissao,seg_proposta.cod_produtor,seg_proposta.cod_seguradora,seg_proposta.cod_status,seg_proposta.napolice,seg_proposta.cod_tipoproposta,seg_proposta.cod_grupo,seg_proposta.renovar,seg_pasta.cod_ramo from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli " & ls_where & "order by seg_proposta.dtfinalvig"
        ' These conditions must mirror the WHERE blocks above. A placeholder that appears in the
        ' SQL without a parameter added here makes the query fail and lands in the Catch, which
        ' empties the result.
        If wn_tipocliente <> 0 Then
            cm.Parameters.Add("pcodtipo", SqlDbType.Int)
            cm.Parameters.Item("pcodtipo").Value = wn_tipocliente
        End If
        If wn_statuscliente <> 0 Then
            cm.Parameters.Add("pcodstatus", SqlDbType.Int)
            cm.Parameters.Item("pcodstatus").Value = wn_statuscliente
        End If
        If wn_vigencia = 1 Then
            cm.Parameters.Add("pdtiniciovig", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pdtfinalvig", SqlDbType.Date)
            cm.Parameters.Item("pdtiniciovig").Value = wd_iniciovig
            cm.Parameters.Item("pdtfinalvig").Value = wd_finalvig
        End If
        If wn_emissao = 1 Then
            cm.Parameters.Add("pdtinicioemissao", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pdtfinalemissao", SqlDbType.SmallDateTime)
            cm.Parameters.Item("pdtinicioemissao").Value = wd_inicioemissao
            cm.Parameters.Item("pdtfinalemissao").Value = wd_finalemissao
        End If
        If wn_ramo <> 0 Then
            cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm.Parameters.Item("pcod_ramo").Value = wn_ramo
        End If
        If wn_seguradora <> 0 Then
            cm.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm.Parameters.Item("pcod_seguradora").Value = wn_seguradora
        End If
        If wn_produtor <> 0 Then
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters.Item("pcod_produtor").Value = wn_produtor
        End If
        If wn_status <> 0 Then
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters.Item("pcod_status").Value = wn_status
        End If
        If wn_pessoa <> 0 Then
            cm.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cm.Parameters.Item("pcodpessoa").Value = wn_pessoa
        End If
        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                cm.Parameters.Add("pDescricaoCampo", SqlDbType.VarChar)
                cm.Parameters.Item("pDescricaoCampo").Value = wc_extratexto
            Else
                cm.Parameters.Add("pdatacampoinicio", SqlDbType.SmallDateTime)
                cm.Parameters.Add("pdatacampofinal", SqlDbType.SmallDateTime)
                cm.Parameters.Item("pdatacampoinicio").Value = wd_dtinicioextra
                cm.Parameters.Item("pdatacampofinal").Value = wd_dtfinalextra
            End If
        End If
        If wn_inciovigencia = 1 Then
            cm.Parameters.Add("pdtinicioinicio", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pdtfinalinicio", SqlDbType.SmallDateTime)
            cm.Parameters.Item("pdtinicioinicio").Value = wd_inicioiniciovig
            cm.Parameters.Item("pdtfinalinicio").Value = wd_iniciofinalvig
        End If
        If wn_temramo <> 0 Then
            cm.Parameters.Add("pcod_temramo", SqlDbType.Int)
            cm.Parameters.Item("pcod_temramo").Value = wn_temramo
        End If
        ' This command and the next are prepared once with an unset @pcodcli and reused for every
        ' row, with only the value changed per row.
        Dim cm_endereco As New SqlCommand
        cm_endereco.Connection = cn
        ' When a client has several addresses, sorting by padrao descending picks the one flagged
        ' as default first.
        cm_endereco.CommandText = "select top 1 endereco,bairro,cidade,estado,cep from clientes_enderecos where codcli=@pcodcli order by padrao desc"
        cm_endereco.Parameters.Add("pcodcli", SqlDbType.Int)
        Dim cm_email As New SqlCommand
        cm_email.Connection = cn
        ' Takes only clientes_internet rows with codtipointernet = 1. If there is no such row, the
        ' email column stays empty.
        cm_email.CommandText = "select top 1 internet from clientes_internet where codcli=@pcodcli and codtipointernet = 1"
        cm_email.Parameters.Add("pcodcli", SqlDbType.Int)
        Try
            ' The connection stays open for the fill and both lookup loops. SqlDataAdapter leaves
            ' an already-open connection open, so the lookups can reuse it.
            abrir_cnSQL(cn)
            da = New SqlDataAdapter(cm)
            da.Fill(dt)
            'pega endereco
            For wn_pos = 0 To dt.Rows.Count - 1
                dr_linha = dt.Rows(wn_pos)
                cm_endereco.Parameters.Item("pcodcli").Value = dr_linha.Item("clientes_codcli")
                ' If a client has no address row, the placeholders keep their empty strings. A
                ' NULL in any of the five columns makes GetString throw, which goes to the Catch.
                dr = cm_endereco.ExecuteReader
                If dr.Read Then
                    dr_linha.Item("endereco") = dr.GetString(0)
                    dr_linha.Item("bairro") = dr.GetString(1)
                    dr_linha.Item("cidade") = dr.GetString(2)
                    dr_linha.Item("estado") = dr.GetString(3)
                    dr_linha.Item("cep") = dr.GetString(4)
                End If
                ' Each reader must be closed before the next ExecuteReader, because a single
                ' connection allows only one open reader at a time.
                dr.Close()
            Next
            'pega email
            For wn_pos = 0 To dt.Rows.Count - 1
                dr_linha = dt.Rows(wn_pos)
                cm_email.Parameters.Item("pcodcli").Value = dr_linha.Item("clientes_codcli")
                dr = cm_email.ExecuteReader
                If dr.Read Then
                    dr_linha.Item("email") = dr.GetString(0)
                End If
                dr.Close()
            Next
            ' Accepting changes marks the rows as unchanged, so the values filled in by the
            ' lookups do not show up as pending edits in RowState.
            dt.AcceptChanges()
            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            dt.Columns.Clear()
        End Try
        Return dt
    End Function
End Module
