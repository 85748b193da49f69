Imports System.Data.SqlClient

''' <summary>
''' The records a user enters before the daily jobs (a client, an insurer, a producer, the groups of
''' proposals and payables, a cost centre, an envelope, a supplier, a client extra field): a new database
''' has none of them, and the job screens preset their lookups to the first one.
''' </summary>
Public Module DadosDeTeste

    ''' <summary>Runs a statement of test data with its parameters in name, value pairs; returns the first column of its result.</summary>
    Public Function Consultar(ByVal texto As String, ByVal ParamArray parametros() As Object) As Object
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand(texto, c)
            For i As Integer = 0 To parametros.Length - 1 Step 2
                cmd.Parameters.AddWithValue(parametros(i).ToString, parametros(i + 1))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Const NomeCliente As String = "CLIENTE DA FAIXA"
    Public Const NomeRamo As String = "AUTOMÓVEL DA FAIXA"

    ''' <summary>The auto items' driver profile, registered once: a questionnaire with a free-text question and a single-choice one with its answers.</summary>
    Public Const QuestionarioPerfil As String = "if not exists (select chave from perfil_qcabec) begin " &
                                                "insert into perfil_qcabec (descricao) values ('QUESTIONARIO DOS TESTES'); " &
                                                "insert into perfil_perguntas (chave_tipo,chave_status,pergunta) values (1,1,'PROFISSAO DO CONDUTOR'); " &
                                                "insert into perfil_qitens (chave_pergunta,chave_qcabec,ordem) select p.chave,q.chave,1 from perfil_perguntas p, perfil_qcabec q where p.pergunta='PROFISSAO DO CONDUTOR'; " &
                                                "insert into perfil_perguntas (chave_tipo,chave_status,pergunta) values (3,1,'GARAGEM NA RESIDENCIA'); " &
                                                "insert into perfil_qitens (chave_pergunta,chave_qcabec,ordem) select p.chave,q.chave,2 from perfil_perguntas p, perfil_qcabec q where p.pergunta='GARAGEM NA RESIDENCIA'; " &
                                                "insert into perfil_respostas (chave_pergunta,resposta) select chave,'SIM' from perfil_perguntas where pergunta='GARAGEM NA RESIDENCIA'; " &
                                                "insert into perfil_respostas (chave_pergunta,resposta) select chave,'NAO' from perfil_perguntas where pergunta='GARAGEM NA RESIDENCIA' end"

    ''' <summary>Writes each record once per database.</summary>
    Public Sub CriarCadastros()
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Inserir(c, "clientes", "nome", NomeCliente, "codigocliente", "000001", "codtipo", 1, "codstatus", 1, "codpessoa", 1, "datacadastro", Today, "cpf", "111.444.777-35", "apelidocliente", "", "obs", "")
            Inserir(c, "seguradoras", "descricao", "SEGURADORA DA FAIXA", "codigosusep", "00001", "fone24horas", "0800 000 0000", "obs", "")
            Inserir(c, "produtores", "nome", "PRODUTOR DA FAIXA", "nomecompleto", "PRODUTOR DA FAIXA", "cod_pessoa", 1, "comissao", 10D, "corretora", 0, "rateiopl", False, "chkssl", False, "porta", 0, "obs", "")
            Inserir(c, "ramos", "descricao", NomeRamo, "codigo_tipo", 1, "iofpadrao", 7.38D, "isspadrao", 0D, "renovar", True)
            Inserir(c, "seg_grupo", "descricao", "GRUPO DA FAIXA")
            Inserir(c, "cp_grupo", "descricao", "DESPESAS DA FAIXA")
            Inserir(c, "cp_subgrupo", "descricao", "SUBGRUPO DA FAIXA", "cod_grupo", 1)
            Inserir(c, "cp_ccusto", "descricao", "CENTRO DA FAIXA", "padrao", True)
            Inserir(c, "fornecedor", "razao", "FORNECEDOR DA FAIXA", "fantasia", "FORNECEDOR DA FAIXA", "codpessoa", 2, "datacadastro", Today, "indefinido", False, "obs", "")
            Inserir(c, "envelope", "descricao", "ENVELOPE DA FAIXA", "altura", 110, "largura", 220, "orientacao", 1, "padrao", True, "subir", 0, "imprimelogo", "N", "imprimerodape", "N", "usacorretora", "S", "corretora", "", "endereco", "")
            Inserir(c, "a_camposcliente", "descricao", "TIME DO CORAÇÃO", "codpessoa", 0, "codtipo", 1, "ordem", 1)
        End Using
    End Sub

    Public Const NomeUsuario As String = "GERENTE DA FAIXA"
    Public Const SenhaUsuario As String = "Faixa#2026"

    ''' <summary>
    ''' What a new office registers before its daily logins: this computer, authorised (support registers it at
    ''' the first login), and a user of the administrator type with a password of its own (the administrator's
    ''' first password must be changed at login).
    ''' </summary>
    Public Sub CriarUsuarioEComputador()
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Inserir(c, "computadores", "nome", stUsuario.maquina, "serie", stUsuario.serie, "autorizado", True)
            Inserir(c, "usuarios", "nome", NomeUsuario, "ativo", True, "cod_tipo", 1, "cod_produtor", 0, "adm", "S", "vercomissao", True, "verrateio", True, "senha", "")
            Dim cmd As New SqlCommand("select codigo from usuarios where nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", NomeUsuario)
            Dim codigo As Integer = cmd.ExecuteScalar()
            cmd = New SqlCommand("update usuarios set senha=@psenha where codigo=@pcodigo", c)
            cmd.Parameters.AddWithValue("psenha", Senhas.criptografa(SenhaUsuario, strzeron(codigo, 4)))
            cmd.Parameters.AddWithValue("pcodigo", codigo)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Removes the branch again, for the tests whose jobs need none.</summary>
    Public Sub ExcluirRamo()
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("delete from ramos where descricao=@pdescricao", c)
            cmd.Parameters.AddWithValue("pdescricao", NomeRamo)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Inserts a row in tabela unless one has campo = valor; the other columns come in name, value pairs.</summary>
    Private Sub Inserir(ByVal c As SqlConnection, ByVal tabela As String, ByVal campo As String, ByVal valor As Object, ByVal ParamArray outros() As Object)
        Dim campos As New List(Of String) From {campo}
        Dim cmd As New SqlCommand With {.Connection = c}
        cmd.Parameters.AddWithValue("p0", valor)
        For i As Integer = 0 To outros.Length - 1 Step 2
            campos.Add(outros(i).ToString)
            cmd.Parameters.AddWithValue("p" & campos.Count - 1, outros(i + 1))
        Next
        cmd.CommandText = "if not exists (select * from " & tabela & " where " & campo & "=@p0) insert into " & tabela &
                          " (" & String.Join(",", campos) & ") values (" & String.Join(",", campos.Select(Function(x, i) "@p" & i)) & ")"
        cmd.ExecuteNonQuery()
    End Sub

End Module
