' Stand-in for the CEP (postal code) service RotinasWeb.popular_tabela_cep asks: GET
' <servidor_cep><8 digits>/json/ (src/App.config points servidor_cep here, at /ws/). It answers from
' ceps.csv beside the executable (invented addresses) with the JSON fields the program reads
' (cep, logradouro, complemento, bairro, localidade, uf), and {"erro": true} for a CEP it does not
' hold, as the public service does.
Public Module ServicoCep

    ' caminho: the request path after /ws/, e.g. "13010100/json/". Nothing: not a CEP request.
    Public Function Responder(ByVal caminho As String) As String
        Dim partes() As String = caminho.Trim("/"c).Split("/"c)
        If partes.Length <> 2 OrElse partes(1) <> "json" OrElse Not Text.RegularExpressions.Regex.IsMatch(partes(0), "^\d{8}$") Then Return Nothing

        Dim linhas() As String = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ceps.csv"), Encoding.UTF8)
        ' Line 1 holds the column names: cep;logradouro;bairro;localidade;uf
        For i As Integer = 1 To linhas.Length - 1
            Dim campos() As String = linhas(i).Split(";"c)
            If campos.Length < 5 OrElse campos(0) <> partes(0) Then Continue For
            Dim endereco As New Newtonsoft.Json.Linq.JObject()
            endereco("cep") = campos(0).Substring(0, 5) & "-" & campos(0).Substring(5)
            endereco("logradouro") = campos(1)
            endereco("complemento") = ""
            endereco("bairro") = campos(2)
            endereco("localidade") = campos(3)
            endereco("uf") = campos(4)
            Return endereco.ToString()
        Next
        Return "{""erro"": true}"
    End Function

End Module
