Imports System.Data.SqlClient

''' <summary>The program's database on the SQL Server stand-in, through the program's own code.</summary>
Public Class DatabaseTests

    <Fact>
    Public Sub Connection_form_creates_the_database_and_saves_the_connection()
        Dim pasta = PastaComBanco()
        Assert.True(File.Exists(Path.Combine(pasta, "parametros.xml")))
        Using c As New SqlConnection("User ID=sa;PWD=" & SenhaSa & ";Initial Catalog=DBLOCAL;Data Source=127.0.0.1,1433")
            c.Open()
            Assert.Equal("6.50", New SqlCommand("select versaoservidor from parametros_sistema", c).ExecuteScalar())
            Assert.Equal(0, New SqlCommand("select count(*) from controle", c).ExecuteScalar())
        End Using
    End Sub

    <Fact>
    Public Sub Connection_form_with_a_wrong_password_shows_the_login_failure()
        IniciarSqlServer()
        NewDataFolder()
        Dim mensagens As New List(Of String)
        Ui.Run(Sub() Formularios.frmConfiguraConexao.ShowDialog(),
               Function(f)
                   If TypeOf f Is frmConfiguraConexao Then
                       Dim conexao = DirectCast(f, frmConfiguraConexao)
                       conexao.wc_senhabanco = "errada"
                       conexao.txtServidor.Text = "127.0.0.1"
                       Clicar(conexao.cmdConfirma, Sub() conexao.Dispose())
                       Return False
                   Else
                       mensagens.Add(wc_mensagem_corpo)
                   End If
                   Return True
               End Function, erroEsperado:=True)
        Assert.Contains(mensagens, Function(m) m.Contains("Login failed for user 'sa'"))
        Assert.False(File.Exists("parametros.xml"))
    End Sub

    <Fact>
    Public Sub Connection_details_keep_a_password_typed_with_a_space()
        Dim senha As String = ""
        Ui.Run(Sub() Formularios.frmConfiguraConexao.ShowDialog(),
               Function(f)
                   If TypeOf f Is frmConfiguraConexao Then
                       Dim conexao = DirectCast(f, frmConfiguraConexao)
                       ' The server field's button opens the connection details.
                       conexao.BeginInvoke(Sub()
                                               GetType(DevExpress.XtraEditors.ButtonEdit).GetMethod("OnEditorButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(conexao.txtServidor, {conexao.txtServidor.Properties.Buttons(0)})
                                               senha = conexao.wc_senhabanco
                                               conexao.Dispose()
                                           End Sub)
                   ElseIf TypeOf f Is frmDetalhesConexao Then
                       Dim detalhes = DirectCast(f, frmDetalhesConexao)
                       ' The password typed key by key.
                       detalhes.txtSenha.Text = ""
                       For Each tecla In "MINHA SENHA"
                           detalhes.txtSenha.Text &= tecla
                       Next
                       Clicar(detalhes.cmdConfirma)
                   End If
                   Return False
               End Function)
        Assert.Equal("MINHA SENHA", senha)
    End Sub

    <Fact>
    Public Sub Start_reads_the_startup_tables_and_stops_at_the_licence()
        Dim vistos = AtrasDaLicenca()
        Assert.Contains("frmControleLicenca", vistos)
        Assert.Equal("D", wc_tipoacesso)
        Dim licencas As Integer = -1
        Dim usuario As String = ""
        Ui.Run(Sub()
                   licencas = Formularios.frmInicial.dsInicial.Tables("controle").Rows.Count
                   usuario = Formularios.frmInicial.dsInicial.Tables("usuarios").Rows(0)("nome")
               End Sub)
        Assert.Equal(0, licencas)
        Assert.Equal("ADMINISTRADOR", usuario)
    End Sub

    <Fact>
    Public Sub Login_reads_the_user_with_typed_values()
        AtrasDaLicenca()
        Dim ds = webservicelocal.frmPrincipal_validar_usuario_acesso(wc_wregcliente, "ADMINISTRADOR", stUsuario.maquina, False)
        With ds.Tables("retorno").Rows(0)
            Assert.Equal(1, .Item("codigo"))
            Assert.Equal(True, .Item("ativo"))
            Assert.Equal(Senhas.criptografa("123", strzeron(1, 4)), .Item("senhacripto"))
            Assert.IsType(Of TimeSpan)(.Item("horaincial"))
            Assert.IsType(Of DateTime)(.Item("horaatual"))
            Assert.IsType(Of String)(.Item("seriemaquina"))
        End With
    End Sub

    <Fact>
    Public Sub Saving_a_repeated_employee_name_gives_the_stored_message_and_saves_nothing()
        AtrasDaLicenca()
        Dim ficha = webservicelocal.frmFichaFuncionario_carregarficha(wc_wregcliente, 0).Tables("func_cadastro")
        ficha.Rows.Add(ficha.NewRow())
        Dim nome As String = "FUNCIONARIO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        ficha.Rows(0)("nome") = nome
        Dim primeiro = webservicelocal.frmFichaFuncionario_Salvar(wc_wregcliente, 0, ficha)
        Assert.True(primeiro.Rows(0)("vf"), primeiro.Rows(0)("mensagem").ToString)
        Dim segundo = webservicelocal.frmFichaFuncionario_Salvar(wc_wregcliente, 0, ficha)
        Assert.False(segundo.Rows(0)("vf"))
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim esperado = New SqlCommand("select mensagem from mensagem_erro where restricao='FUNCCADASTRO_NOME_UN'", c).ExecuteScalar()
            Assert.Equal(esperado, segundo.Rows(0)("mensagem"))
            Dim conta As New SqlCommand("select count(*) from func_cadastro where nome=@pnome", c)
            conta.Parameters.AddWithValue("pnome", nome)
            Assert.Equal(1, conta.ExecuteScalar())
        End Using
    End Sub

    <Fact>
    Public Sub Client_print_list_filters_by_extra_field_and_missing_email_and_takes_the_main_address()
        AtrasDaLicenca()
        Dim nome As String = "CLIENTE IMPRESSAO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into clientes (nome,codtipo,codstatus,email) values (@pnome,1,1,NULL)", c)
            cmd.Parameters.AddWithValue("pnome", nome)
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("select codcli from clientes where nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", nome)
            Dim codcli As Integer = cmd.ExecuteScalar()
            For Each endereco In {"RUA DE ENTREGA|0", "RUA PRINCIPAL|1"}
                cmd = New SqlCommand("insert into clientes_enderecos (codcli,endereco,bairro,cidade,estado,cep,padrao) values (@pcodcli,@pendereco,'CENTRO','CAMPINAS','SP','13000000',@ppadrao)", c)
                cmd.Parameters.AddWithValue("pcodcli", codcli)
                cmd.Parameters.AddWithValue("pendereco", endereco.Split("|"c)(0))
                cmd.Parameters.AddWithValue("ppadrao", endereco.Split("|"c)(1) = "1")
                cmd.ExecuteNonQuery()
            Next
            cmd = New SqlCommand("insert into clientes_campos (codcli,descricao) values (@pcodcli,'CLIENTE VIP')", c)
            cmd.Parameters.AddWithValue("pcodcli", codcli)
            cmd.ExecuteNonQuery()
        End Using
        ' Extra field 1 (description like '%' + text + '%'), clients without e-mail (isnull), the address by top 1.
        Dim lista = webservicelocal.frmImpCliente_carregar(wc_wregcliente, 0, 0, Today, Today, 0, 0, 0, 0, 0, 0, 0, 0, 1, "VIP",
                                                            Today, Today, False, 0, 0, 0, 0, Today, Today, True)
        Dim linhas = lista.Rows.Cast(Of DataRow)().Where(Function(r) r("nome").ToString = nome).ToList()
        Assert.Single(linhas)
        Assert.Equal("RUA PRINCIPAL", linhas(0)("endereco"))
        Dim semFiltro = webservicelocal.frmImpCliente_carregar(wc_wregcliente, 0, 0, Today, Today, 0, 0, 0, 0, 0, 0, 0, 0, 1, "NINGUEM",
                                                                Today, Today, False, 0, 0, 0, 0, Today, Today, True)
        Assert.DoesNotContain(semFiltro.Rows.Cast(Of DataRow)(), Function(r) r("nome").ToString = nome)
    End Sub

End Class
