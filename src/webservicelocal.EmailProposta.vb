' Builds the recipient list for mailing about insurance proposals. It turns a set of optional
' filters into one shared WHERE clause and runs two queries with it: the proposals joined with
' their folder and client, and each matching client's contact entries. It then folds every contact
' that differs from the client's main email into that client's proposal rows. The result is a
' DataTable with an unticked ok column for each row, and on any failure the same table comes back
' with no columns.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Management

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Net.Mime
Imports MimeTypes
Imports System.Reflection
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v3
Imports Google.Apis.Services
Imports Google.Apis.Util.Store
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Pdf

Partial Module webservicelocal

    ''' <summary>
    ''' A zero integer filter means "no filter". wn_vigencia and wn_emissao apply only when exactly
    ''' 1. wn_emitido 1 keeps issued proposals, 2 keeps unissued ones, and any other nonzero value
    ''' adds nothing. wn_extra 1 matches wc_extratexto against capa_campos.descricao, and any other
    ''' nonzero value uses the wd_dtinicioextra/wd_dtfinalextra range instead.
    ''' </summary>
    Public Function frmMailCapaProposta_carregar(wc_registro As String, wn_tipocliente As Integer, wn_vigencia As Integer, wd_iniciovig As Date, wd_finalvig As Date, wn_emissao As Integer, wd_inicioemissao As Date, wd_finalemissao As Date, wn_ramo As Integer, wn_seguradora As Integer, wn_produtor As Integer, wn_status As Integer, wn_pessoa As Integer, wn_extra As Integer, wc_extratexto As String, wd_dtinicioextra As Date, wd_dtfinalextra As Date, wl_emailcadastrado As Boolean, wn_emitido As Integer, wn_statuscliente As Integer) As DataTable
        Dim dt As DataTable
        Dim demails As DataTable
        Dim cn As SqlClient.SqlConnection
        Dim cm As SqlClient.SqlCommand
        Dim da As SqlDataAdapter

        Dim wc_where As String

        ' All three date ranges pass through these routines even when their filter is off; the
        ' results are used only where the matching parameter is bound below.
        wd_iniciovig = Rotinas.primeira_hora(wd_iniciovig)
        wd_finalvig = Rotinas.ultima_hora(wd_finalvig)

        wd_inicioemissao = Rotinas.primeira_hora(wd_inicioemissao)
        wd_finalemissao = Rotinas.ultima_hora(wd_finalemissao)

        wd_dtinicioextra = Rotinas.primeira_hora(wd_dtinicioextra)
        wd_dtfinalextra = Rotinas.ultima_hora(wd_dtfinalextra)

        ' The connection is never opened here: SqlDataAdapter.Fill opens a closed connection and
        ' closes it again after each fill.
        cn = New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wc_registro)

        dt = New DataTable("retorno")
        demails = New DataTable("emails")

        ' Conditions accumulate in wc_where, and each block checks for an empty string first so
        ' that only later conditions get the " and " prefix.
        wc_where = ""
        ' This condition needs no parameter. Rows are kept only when the client email is neither
        ' null nor empty.
        If wl_emailcadastrado = True Then
            wc_where = "isnull(clientes.email,'')<>'' and clientes.email<>''"
        End If

        If wn_tipocliente <> 0 Then
            If wc_where = "" Then
                wc_where = "clientes.codtipo=@pcodtipo"
            Else
                wc_where += " and clientes.codtipo=@pcodtipo"
            End If
        End If

        If wn_statuscliente <> 0 Then
            If wc_where = "" Then
                wc_where = "clientes.codstatus=@pcodstatus"
            Else
                wc_where += " and clientes.codstatus=@pcodstatus"
            End If
        End If

        ' Both bounds of the validity filter apply to dtfinalvig, the end date, and only rows with
        ' renovar=1 are kept.
        If wn_vigencia = 1 Then
            If wc_where = "" Then
                wc_where = "seg_proposta.dtfinalvig>=@pdtiniciovig and seg_proposta.dtfinalvig<=@pdtfinalvig and renovar=1"
            Else
                wc_where += " and seg_proposta.dtfinalvig>=@pdtiniciovig and seg_proposta.dtfinalvig<=@pdtfinalvig and renovar=1"
            End If

        End If

        If wn_emissao = 1 Then
            If wc_where = "" Then
                wc_where = "seg_proposta.dtemissao>=@pdtinicioemissao and seg_proposta.dtemissao<=@pdtfinalemissao"
            Else
                wc_where += " and seg_proposta.dtemissao>=@pdtinicioemissao and seg_proposta.dtemissao<=@pdtfinalemissao"
            End If

        End If

        If wn_ramo <> 0 Then
            If wc_where = "" Then
                wc_where = "seg_pasta.cod_ramo=@pcod_ramo"
            Else
                wc_where += " and seg_pasta.cod_ramo=@pcod_ramo"
            End If
        End If

        If wn_seguradora <> 0 Then
            If wc_where = "" Then
                wc_where = "seg_proposta.cod_seguradora=@pcod_seguradora"
            Else
                wc_where += " and seg_proposta.cod_seguradora=@pcod_seguradora"
            End If
        End If

        If wn_produtor <> 0 Then
            If wc_where = "" Then
                wc_where = "seg_proposta.cod_produtor=@pcod_produtor"
            Else
                wc_where += " and seg_proposta.cod_produtor=@pcod_produtor"
            End If
        End If

        If wn_status <> 0 Then
            If wc_where = "" Then
                wc_where = "seg_proposta.cod_status=@pcod_status"
            Else
                wc_where += " and seg_proposta.cod_status=@pcod_status"
            End If
        End If

        If wn_emitido <> 0 Then

            ' Case 1 and case 2 write a literal, so no parameter is bound for wn_emitido. Values
            ' other than 1 or 2 leave wc_where unchanged.
            Select Case wn_emitido
                Case 1
                    If wc_where = "" Then
                        wc_where = "seg_proposta.emitido=1"
                    Else
                        wc_where += " and seg_proposta.emitido=1"
                    End If
                Case 2
                    If wc_where = "" Then
                        wc_where = "seg_proposta.emitido=0"
                    Else
                        wc_where += " and seg_proposta.emitido=0"
                    End If
            End Select

        End If

        If wn_pessoa <> 0 Then
            If wc_where = "" Then
                wc_where = "clientes.codpessoa=@pcodpessoa"
            Else
                wc_where += " and clientes.codpessoa=@pcodpessoa"
            End If
        End If

        ' Both variants go through a subquery on capa_campos. A proposal matches if any of its
        ' capa_campos rows satisfies the text or date test.
        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                If wc_where = "" Then
                    wc_where = "seg_proposta.chave in (select codproposta from capa_campos where descricao like '%' + @pDescricaoCampo + '%')"
                Else
                    wc_where += " and seg_proposta.chave in (select codproposta from capa_campos where descricao like '%' + @pDescricaoCampo + '%')"
                End If
            Else
                If wc_where = "" Then
                    wc_where = "seg_proposta.chave in (select codproposta from capa_campos where data>=@pdatacampoinicio and data<=@pdatacampofinal)"
                Else
                    wc_where += " and seg_proposta.chave in (select codproposta from capa_campos where data>=@pdatacampoinicio and data<=@pdatacampofinal)"
                End If
            End If
        End If


        ' The trailing space lets the clause join straight onto "order by" or "group by". When no
        ' filter is set, both queries run unfiltered.
        If wc_where <> "" Then
            wc_where = "where " + wc_where + " "
        End If

        cm = New SqlClient.SqlCommand
        cm.Connection = cn
        ' ok and outros_emails are blank placeholders filled or edited after loading. The result
        ' has one row per proposal, so a client with three matching proposals appears three times,
        ' ordered by proposal end date.
        cm.CommandText = "select cast(0 as bit) as ok,cast('' as varchar) as outros_emails,clientes.codcli as clientes_codcli,clientes.nome,clientes.apelidocliente,isnull(clientes.email,'') as email_cliente,clientes.codpessoa,clientes.codtipo,clientes.fonesms,clientes.codsexo,clientes.datacadastro,seg_proposta.chave as proposta_chave,seg_proposta.descricaoseguro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.dtemissao,seg_proposta.cod_produtor,seg_proposta.cod_seguradora,seg_proposta.cod_status,seg_proposta.napolice,seg_proposta.cod_tipoproposta,seg_proposta.cod_grupo,seg_proposta.renovar,seg_pasta.cod_ramo from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chave inner join clientes on seg_pasta.codcli=clientes.codcli " + wc_where + "order by seg_proposta.dtfinalvig"

        ' Each parameter is bound under exactly the same test that added its placeholder to
        ' wc_where. A placeholder without a parameter makes the fill throw, which ends in the
        ' Catch below.
        If wn_tipocliente <> 0 Then
            cm.Parameters.Add("pcodtipo", SqlDbType.Int)
            cm.Parameters("pcodtipo").Value = wn_tipocliente
        End If

        If wn_statuscliente <> 0 Then
            cm.Parameters.Add("pcodstatus", SqlDbType.Int)
            cm.Parameters("pcodstatus").Value = wn_statuscliente
        End If

        If wn_vigencia = 1 Then
            cm.Parameters.Add("pdtiniciovig", SqlDbType.SmallDateTime)
            ' pdtfinalvig is bound as SqlDbType.Date, which carries no time part, while
            ' pdtiniciovig is SmallDateTime.
            cm.Parameters.Add("pdtfinalvig", SqlDbType.Date)
            cm.Parameters("pdtiniciovig").Value = wd_iniciovig
            cm.Parameters("pdtfinalvig").Value = wd_finalvig
        End If

        If wn_emissao = 1 Then
            cm.Parameters.Add("pdtinicioemissao", SqlDbType.SmallDateTime)
            cm.Parameters.Add("pdtfinalemissao", SqlDbType.SmallDateTime)
            cm.Parameters("pdtinicioemissao").Value = wd_inicioemissao
            cm.Parameters("pdtfinalemissao").Value = wd_finalemissao
        End If

        If wn_ramo <> 0 Then
            cm.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cm.Parameters("pcod_ramo").Value = wn_ramo
        End If

        If wn_seguradora <> 0 Then
            cm.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cm.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        If wn_produtor <> 0 Then
            cm.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cm.Parameters("pcod_produtor").Value = wn_produtor
        End If

        If wn_status <> 0 Then
            cm.Parameters.Add("pcod_status", SqlDbType.Int)
            cm.Parameters("pcod_status").Value = wn_status
        End If

        If wn_pessoa <> 0 Then
            cm.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cm.Parameters("pcodpessoa").Value = wn_pessoa
        End If

        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                cm.Parameters.Add("pDescricaoCampo", SqlDbType.VarChar)
                cm.Parameters("pDescricaoCampo").Value = wc_extratexto
            Else
                cm.Parameters.Add("pdatacampoinicio", SqlDbType.SmallDateTime)
                cm.Parameters.Add("pdatacampofinal", SqlDbType.SmallDateTime)
                cm.Parameters("pdatacampoinicio").Value = wd_dtinicioextra
                cm.Parameters("pdatacampofinal").Value = wd_dtfinalextra
            End If
        End If


        ' This query repeats the same joins through seg_pasta and seg_proposta so that wc_where
        ' can be reused verbatim. The group by collapses the duplicates that arise when a client
        ' has several matching proposals.
        Dim cmemails As New SqlClient.SqlCommand
        cmemails.Connection = cn
        cmemails.CommandText = "select clientes_internet.codcli,clientes_internet.internet,clientes_internet.obs,a_internet.descricao as internet_descricao from clientes_internet inner join clientes on clientes_internet.codcli=clientes.codcli inner join a_internet on clientes_internet.codtipointernet=a_internet.codigo inner join seg_pasta on seg_pasta.codcli=clientes.codcli inner join seg_proposta on seg_pasta.chave=seg_proposta.chavepasta " + wc_where + "group by clientes_internet.codcli,clientes_internet.internet,clientes_internet.obs,a_internet.descricao"
        ' This block mirrors the parameter binding for cm, because both commands share wc_where.
        ' Any filter added later must be added to the clause builder and to both binding blocks.
        If wn_tipocliente <> 0 Then
            cmemails.Parameters.Add("pcodtipo", SqlDbType.Int)
            cmemails.Parameters("pcodtipo").Value = wn_tipocliente
        End If

        If wn_statuscliente <> 0 Then
            cmemails.Parameters.Add("pcodstatus", SqlDbType.Int)
            cmemails.Parameters("pcodstatus").Value = wn_statuscliente
        End If

        If wn_vigencia = 1 Then
            cmemails.Parameters.Add("pdtiniciovig", SqlDbType.SmallDateTime)
            cmemails.Parameters.Add("pdtfinalvig", SqlDbType.Date)
            cmemails.Parameters("pdtiniciovig").Value = wd_iniciovig
            cmemails.Parameters("pdtfinalvig").Value = wd_finalvig
        End If

        If wn_emissao = 1 Then
            cmemails.Parameters.Add("pdtinicioemissao", SqlDbType.SmallDateTime)
            cmemails.Parameters.Add("pdtfinalemissao", SqlDbType.SmallDateTime)
            cmemails.Parameters("pdtinicioemissao").Value = wd_inicioemissao
            cmemails.Parameters("pdtfinalemissao").Value = wd_finalemissao
        End If

        If wn_ramo <> 0 Then
            cmemails.Parameters.Add("pcod_ramo", SqlDbType.Int)
            cmemails.Parameters("pcod_ramo").Value = wn_ramo
        End If

        If wn_seguradora <> 0 Then
            cmemails.Parameters.Add("pcod_seguradora", SqlDbType.Int)
            cmemails.Parameters("pcod_seguradora").Value = wn_seguradora
        End If

        If wn_produtor <> 0 Then
            cmemails.Parameters.Add("pcod_produtor", SqlDbType.Int)
            cmemails.Parameters("pcod_produtor").Value = wn_produtor
        End If

        If wn_status <> 0 Then
            cmemails.Parameters.Add("pcod_status", SqlDbType.Int)
            cmemails.Parameters("pcod_status").Value = wn_status
        End If

        If wn_pessoa <> 0 Then
            cmemails.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cmemails.Parameters("pcodpessoa").Value = wn_pessoa
        End If

        If wn_extra <> 0 Then
            If wn_extra = 1 Then
                cmemails.Parameters.Add("pDescricaoCampo", SqlDbType.VarChar)
                cmemails.Parameters("pDescricaoCampo").Value = wc_extratexto
            Else
                cmemails.Parameters.Add("pdatacampoinicio", SqlDbType.SmallDateTime)
                cmemails.Parameters.Add("pdatacampofinal", SqlDbType.SmallDateTime)
                cmemails.Parameters("pdatacampoinicio").Value = wd_dtinicioextra
                cmemails.Parameters("pdatacampofinal").Value = wd_dtfinalextra
            End If
        End If

        ' Both fills share the one connection, and each fill opens and closes it.
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(dt)

            da = New SqlDataAdapter(cmemails)
            da.Fill(demails)

            ' Nested loop over every contact and every proposal row. A contact goes to each row of
            ' its client when its trimmed value differs from the trimmed main email. Contacts are
            ' not filtered by type, so any differing entry is appended.
            For Each dremail As DataRow In demails.Rows
                For i = 0 To dt.Rows.Count - 1
                    If dremail("codcli") = dt.Rows(i)("clientes_codcli") Then
                        If Trim(dremail("internet")) <> Trim(dt.Rows(i)("email_cliente")) Then
                            ' Entries are joined with vbCrLf. Example: client 7 has main email
                            ' "a@x" and contacts "a@x", "b@x" and " c@x ". Every row of client 7
                            ' ends with outros_emails = "b@x" & vbCrLf & "c@x".
                            If dt.Rows(i)("outros_emails") = "" Then
                                dt.Rows(i)("outros_emails") = Trim(dremail("internet"))
                            Else
                                dt.Rows(i)("outros_emails") = dt.Rows(i)("outros_emails") & vbCrLf & Trim(dremail("internet"))
                            End If
                        End If
                    End If
                Next
            Next

            ' Marks every row Unchanged, so the outros_emails edits are not reported as pending
            ' modifications to whoever receives the table.
            dt.AcceptChanges()

        Catch ex As Exception
            ' The exception is swallowed. The only sign of failure is a table with its columns
            ' removed.
            dt.Columns.Clear()
        End Try

        ' The table is returned on both the success path and the failure path.
        Return dt
    End Function

End Module
