Imports System.Data.SqlClient

''' <summary>A client's policy folder and the forms it opens: the branch choice, the proposal cover and the item form of each kind.</summary>
Public Class SegurosTests

    Private Const Cliente As String = "CLIENTE DOS SEGUROS"

    ''' <summary>The tables a broker fills before a first policy: a branch of each item kind, an insurer and its products.</summary>
    Private Shared Sub Cadastros()
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("if not exists (select codprod from produtores where nome=@pnome) insert into produtores (nome,cod_status,corretora) values (@pnome,1,1)", c)
            cmd.Parameters.AddWithValue("pnome", "CORRETORA DOS TESTES")
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("if not exists (select codcli from clientes where nome=@pnome) insert into clientes (nome,codtipo,codstatus,codpessoa,cpf,cnpj,cod_intermedio,codprodutor) select @pnome,1,1,1,'','',1,codprod from produtores where nome='CORRETORA DOS TESTES'", c)
            cmd.Parameters.AddWithValue("pnome", Cliente)
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("if not exists (select codigo from seguradoras where descricao=@pdescricao) insert into seguradoras (descricao) values (@pdescricao)", c)
            cmd.Parameters.AddWithValue("pdescricao", "SEGURADORA DOS TESTES")
            cmd.ExecuteNonQuery()
            ' An auto item asks the insurers' profile questionnaire: the broker registers one first.
            cmd = New SqlCommand("if not exists (select chave from perfil_qcabec) insert into perfil_qcabec (descricao) values (@pdescricao)", c)
            cmd.Parameters.AddWithValue("pdescricao", "QUESTIONÁRIO DOS TESTES")
            cmd.ExecuteNonQuery()
            For tipo As Integer = 1 To 8
                cmd = New SqlCommand("if not exists (select codigo from ramos where codigo_tipo=@ptipo) begin " &
                                     "insert into ramos (codigo_tipo,descricao,iofpadrao,isspadrao,renovar) values (@ptipo,@pdescricao,0,0,0); " &
                                     "insert into produtos (cod_ramo,cod_seguradora,descricao) select scope_identity(),codigo,@pdescricao from seguradoras where descricao='SEGURADORA DOS TESTES' end", c)
                cmd.Parameters.AddWithValue("ptipo", tipo)
                cmd.Parameters.AddWithValue("pdescricao", "RAMO " & tipo)
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>Opens the client's policy folder as the main window's command 100110 does for the selected client.</summary>
    Private Shared Sub AbrirPasta()
        stFormulario.janelassimultaneas = True
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select codcli,codtipo from clientes where nome=@pnome", c)
            cmd.Parameters.AddWithValue("pnome", Cliente)
            Using r = cmd.ExecuteReader()
                r.Read()
                stCliente.codcli = r("codcli")
                stCliente.codtipo = r("codtipo")
            End Using
        End Using
        stCliente.nome = Cliente
        stPasta.layout = "PADRAO"
        Formularios.frmPastas.Dispose()
        abrir_form(Formularios.frmPastas, False)
    End Sub

    Private excecoes As New List(Of String)

    ''' <summary>Acts on a form after the answer returns; an exception closes the form and is kept.</summary>
    Private Sub Depois(ByVal f As Form, ByVal acao As Action)
        f.BeginInvoke(Sub()
                          Try
                              acao()
                          Catch ex As Exception
                              excecoes.Add(f.Name & ": " & ex.ToString)
                              f.Dispose()
                          End Try
                      End Sub)
    End Sub

    <Fact>
    Public Sub New_policy_of_each_branch_opens_its_cover_and_item_forms()
        AtrasDaLicenca()
        Cadastros()
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        Dim mensagens As New List(Of String)
        vistos.AddRange(Ui.Run(Sub() AbrirPasta()))
        For tipo As Integer = 1 To 8
            Dim t As Integer = tipo
            Try
                vistos.AddRange(Ui.Run(Sub() Formularios.frmPastas.cmdNovoSeguro2.PerformClick(),
                    Function(f)
                        If TypeOf f Is frmRamos Then
                            Dim ramos = DirectCast(f, frmRamos)
                            Depois(f, Sub()
                                          ramos.GridView1.FocusedRowHandle = ramos.tbRamos.Rows.IndexOf(ramos.tbRamos.Select("descricao='RAMO " & t & "'")(0))
                                          ramos.navSelecionar.Links(0).PerformClick()
                                      End Sub)
                            Return False
                        ElseIf TypeOf f Is frmCapaProposta Then
                            Dim capa = DirectCast(f, frmCapaProposta)
                            Depois(f, Sub()
                                          capa.dsCapa.Tables("SegProposta").Rows(0)("descricaoseguro") = "SEGURO " & t
                                          capa.cmbSeguradoraProduto.EditValue = capa.dsCapa.Tables("seguradora_produto").Rows(0)("codigo")
                                          capa.cmdSalvarCapa.PerformClick()
                                          capa.cmdIncluirItem.PerformClick()
                                          capa.cmdSair1.PerformClick()
                                      End Sub)
                            Return False
                        End If
                        mensagens.Add(f.GetType().Name & ": " & wc_mensagem_corpo)
                        Return True
                    End Function, seconds:=40))
            Catch ex As Exception
                falhas.Add("ramo " & t & ": " & If(ex.InnerException, ex).ToString)
                Exit For
            End Try
        Next
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        falhas.AddRange(excecoes)
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(vbLf, mensagens))
        For Each item In {"frmAuto", "frmLocalRisco", "frmREDescricao", "frmPessoas", "frmAluguel", "frmViagem", "frmConsorcio", "frmPrevidencia"}
            Assert.Contains(item, vistos)
        Next
    End Sub

End Class
