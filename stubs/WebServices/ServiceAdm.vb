' Stand-in for the maker's administration server (/SyteLioADM/Service.asmx, contract
' webAdmSyteLio.ServiceSoap). No licence can be had here: every licence operation refuses, always,
' in the form its callers read as a refusal (frmControleLicenca, frmInicial.valida_licenca,
' frmComputadores). The data-centre address is this host's own address, and busca_veiculo searches
' the vehicle file veiculos.csv beside the executable.

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.PerCall, IncludeExceptionDetailInFaults:=True)>
Public Class ServiceAdm
    Implements webAdmSyteLio.ServiceSoap

    Const wc_recusa As String = "Licença não liberada. Este servidor não ativa nem valida licenças."

    Public Function testar_conexao() As Boolean Implements webAdmSyteLio.ServiceSoap.testar_conexao
        Return True
    End Function

    ' frmControleLicenca.consiste_campos: no row means "A Licença informada não está cadastrada."
    Public Function webautorun_verifica_licenca_disponivel(ByVal wc_licenca As String) As DataTable Implements webAdmSyteLio.ServiceSoap.webautorun_verifica_licenca_disponivel
        Dim dt As New DataTable("licenca")
        dt.Columns.Add("cod_cliente", GetType(Integer))
        dt.Columns.Add("registro", GetType(Integer))
        dt.Columns.Add("emuso", GetType(Boolean))
        dt.Columns.Add("localremoto", GetType(String))
        Return dt
    End Function

    ' frmControleLicenca.grava_servidor: ok False, and LINK is the message shown.
    Public Function webautorun_ativacao_retaguarda(ByVal wn_codigocliente As Integer, ByVal wc_nlicenca As String) As DataTable Implements webAdmSyteLio.ServiceSoap.webautorun_ativacao_retaguarda
        Dim dt As New DataTable("ativacao")
        dt.Columns.Add("ok", GetType(Boolean))
        dt.Columns.Add("link", GetType(String))
        dt.Columns.Add("versaoservidor", GetType(String))
        dt.Columns.Add("limitemaquinas", GetType(Integer))
        dt.Rows.Add(False, wc_recusa, "", 0)
        Return dt
    End Function

    ' frmComputadores.navAtualiza: ok False keeps the limit as it is.
    Public Function webautorun_limite_maquinas(ByVal wn_codigocliente As Integer) As DataTable Implements webAdmSyteLio.ServiceSoap.webautorun_limite_maquinas
        Dim dt As New DataTable("limite")
        dt.Columns.Add("ok", GetType(Boolean))
        dt.Columns.Add("limitemaquinas", GetType(Integer))
        dt.Rows.Add(False, 0)
        Return dt
    End Function

    Public Function webautorun_validacao_cliente(ByVal wn_codigocliente As Integer, ByVal wn_qtdclientes As Integer, ByVal wn_qtdpropostas As Integer, ByVal wc_nomecadastrado As String, ByVal wm_qtdcomputadores As Integer) As DataTable Implements webAdmSyteLio.ServiceSoap.webautorun_validacao_cliente
        Return validacao_recusada("")
    End Function

    Public Function webautorun_validacao_cliente_versao(ByVal wn_codigocliente As Integer, ByVal wn_qtdclientes As Integer, ByVal wn_qtdpropostas As Integer, ByVal wc_nomecadastrado As String, ByVal wm_qtdcomputadores As Integer, ByVal wc_versaocliente As String) As DataTable Implements webAdmSyteLio.ServiceSoap.webautorun_validacao_cliente_versao
        Return validacao_recusada(wc_versaocliente)
    End Function

    Public Function webautorun_validacao_cliente_versao_2017(ByVal wn_codigocliente As Integer, ByVal wn_qtdclientes As Integer, ByVal wn_qtdpropostas As Integer, ByVal wc_nomecadastrado As String, ByVal wm_qtdcomputadores As Integer, ByVal wc_versaocliente As String, ByVal wc_tipoacesso As String) As DataTable Implements webAdmSyteLio.ServiceSoap.webautorun_validacao_cliente_versao_2017
        Return validacao_recusada(wc_versaocliente)
    End Function

    ' frmInicial.valida_licenca: travado True is "Sistema bloqueado". The version sent is given back
    ' as the server's, so the refusal asks for no update.
    Private Function validacao_recusada(ByVal wc_versaocliente As String) As DataTable
        Dim dt As New DataTable("validacao")
        dt.Columns.Add("travado", GetType(Boolean))
        dt.Columns.Add("estourolimitemaquinas", GetType(Boolean))
        dt.Columns.Add("versaoservidor", GetType(String))
        dt.Columns.Add("link", GetType(String))
        dt.Columns.Add("limitemaquinas", GetType(Integer))
        dt.Rows.Add(True, False, wc_versaocliente, "", 0)
        Return dt
    End Function

    ' frmConfiguraConexao.retornar_ip_datacenter: the data web service runs on this same host and
    ' port, so endereco_banco2 becomes "http://" & ip.
    Public Function webautorun_ip_datacenter(ByVal wc_registro As String) As DataTable Implements webAdmSyteLio.ServiceSoap.webautorun_ip_datacenter
        Dim dt As New DataTable("datacenter")
        dt.Columns.Add("ip", GetType(String))
        dt.Columns.Add("erro", GetType(String))
        dt.Rows.Add(wc_endereco, "")
        Return dt
    End Function

    ' frmFIPE.carrega_dataset: the vehicles whose make, model and year hold every word of
    ' wc_veiculo, ignoring case and accents. No match gives an empty table.
    Public Function busca_veiculo(ByVal wc_senhafipe As String, ByVal wc_veiculo As String) As DataTable Implements webAdmSyteLio.ServiceSoap.busca_veiculo
        Dim dt As New DataTable("fipe")
        dt.Columns.Add("tipo", GetType(String))
        dt.Columns.Add("marca", GetType(String))
        dt.Columns.Add("descricao", GetType(String))
        dt.Columns.Add("ano", GetType(Integer))
        dt.Columns.Add("valor", GetType(Decimal))
        dt.Columns.Add("codigofipe", GetType(Integer))
        dt.Columns.Add("codigofipestring", GetType(String))

        Dim palavras() As String = sem_acento(wc_veiculo).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        If palavras.Length = 0 Then Return dt

        Dim linhas() As String = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "veiculos.csv"), Encoding.UTF8)
        ' Line 1 holds the column names: tipo;marca;descricao;ano;valor;codigofipestring
        For i As Integer = 1 To linhas.Length - 1
            Dim campos() As String = linhas(i).Split(";"c)
            If campos.Length < 6 Then Continue For
            Dim texto As String = sem_acento(campos(1) & " " & campos(2) & " " & campos(3))
            If palavras.All(Function(p) texto.Contains(p)) Then
                dt.Rows.Add(campos(0), campos(1), campos(2), CInt(campos(3)),
                            Decimal.Parse(campos(4), CultureInfo.InvariantCulture),
                            CInt(campos(5).Replace("-", "")), campos(5))
            End If
        Next
        Return dt
    End Function

    Private Function sem_acento(ByVal wc_texto As String) As String
        Dim sb As New StringBuilder
        For Each c As Char In wc_texto.Normalize(NormalizationForm.FormD)
            If CharUnicodeInfo.GetUnicodeCategory(c) <> UnicodeCategory.NonSpacingMark Then sb.Append(c)
        Next
        Return sb.ToString.ToUpperInvariant
    End Function

End Class
