Imports System.Data.SqlClient

''' <summary>The payables and NFS-e areas: each screen, opened as its ribbon command opens it, opens its record forms.</summary>
Public Class PagarTests

    ''' <summary>A service provider, with the taker and the service a receipt needs, as their screens save them.</summary>
    Private Shared Sub CadastrarPrestador(ByVal razao As String)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into nfe_prestadores (razao,cod_pessoa,cnpj,cpf,serie,ultimo_recibo,tipologradouro,logradouro,numero,complemento,bairro,cidade,cidade_emissao,estado,cep) values (@prazao,2,'11.222.333/0001-81','','1',0,'RUA','UM','1','','CENTRO','CAMPINAS','CAMPINAS','SP','13000-000'); " &
                                      "if not exists (select * from nfe_tomadores) insert into nfe_tomadores (razao,cod_pessoa,cnpj,cpf,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep) values ('TOMADOR DA FAIXA',2,'11.444.777/0001-61','','RUA','DOIS','2','','CENTRO','CAMPINAS','SP','13000-000'); " &
                                      "if not exists (select * from nfe_codigoservico) insert into nfe_codigoservico (descricao) values ('CORRETAGEM DE SEGUROS')", c)
            cmd.Parameters.AddWithValue("prazao", razao)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub Payables_and_NFSe_screens_open_their_forms()
        AtrasDaLicenca()
        CriarCadastros()
        ' These screens need no branch: it goes again.
        ExcluirRamo()
        Dim codcc, codfornecedor As Integer
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("if not exists (select * from cp_contacorrente where descricao=@pconta) insert into cp_contacorrente (descricao) values (@pconta); " &
                                      "if not exists (select * from cp_localtitulo where descricao=@plocal) insert into cp_localtitulo (descricao,padrao) values (@plocal,1); " &
                                      "select codigo from cp_contacorrente where descricao=@pconta", c)
            cmd.Parameters.AddWithValue("pconta", "CONTA DA FAIXA")
            cmd.Parameters.AddWithValue("plocal", "LOCAL DA FAIXA")
            codcc = cmd.ExecuteScalar()
            codfornecedor = New SqlCommand("select codigo from fornecedor where razao='FORNECEDOR DA FAIXA'", c).ExecuteScalar()
        End Using
        ' A launch on the bank account, by the program's own routine.
        Assert.True(webservicelocal.frmContaCorrente_Lancar(wc_wregcliente, codcc, "LANÇAMENTO DA FAIXA", "D", 10D, 1).Rows(0)("vf"))
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim vistos As New List(Of String)
        Dim incluirAlterar = {"navIncluir", "navAlterar"}
        For Each t In {Tuple.Create("200240", "frmCP_SubgrupoConta", incluirAlterar),
                       Tuple.Create("200250", "frmCP_Ccusto", incluirAlterar),
                       Tuple.Create("200280", "frmCP_LocalTitulo", incluirAlterar),
                       Tuple.Create("200290", "frmFornecedor", {"navIncluir", "navEditar"}),
                       Tuple.Create("200400", "frmNFE_Prestadores", incluirAlterar),
                       Tuple.Create("200410", "frmNFE_Tomadores", incluirAlterar),
                       Tuple.Create("200450", "frmImpostos", {"navIncluir"})}
            Dim etiqueta = t.Item1
            vistos.AddRange(Abrindo(Sub() Comando(etiqueta), t.Item2, t.Item3, falhas, mensagens))
        Next
        ' A receipt (RPS) goes straight to its form for the only provider, through the provider choice for two.
        For Each prestador In {"PRESTADOR DA FAIXA", "OUTRO PRESTADOR DA FAIXA"}
            CadastrarPrestador(prestador)
            vistos.AddRange(Abrindo(Sub() Comando("200440"), "frmNFE_RPS", {"navIncluir"}, falhas, mensagens))
        Next
        ' The bank-account statement on the account with its launch.
        vistos.AddRange(Abrindo(Sub() Comando("200220"), "frmContaCorrente", {"navNovo", "navLancamentoADM", "navEditarADM"}, falhas, mensagens,
                                Sub(f)
                                    Dim extrato = DirectCast(f, frmContaCorrente)
                                    extrato.lookConta.EditValue = codcc
                                    extrato.filtrar_extrato()
                                    extrato.GridView1.FocusedRowHandle = 0
                                End Sub))
        ' An open title of a bill, and the open titles screen on it, filtered on the bill's supplier (as its pick leaves it).
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into cp_nota (automatico,cod_ccusto,cod_fornecedor,cod_grupo,cod_subgrupo,cod_usuario,dtemissao,dtlanca,nota,obs,vlbruto,vldesconto,vlliquido) " &
                                      "select 'N',(select codigo from cp_ccusto where descricao='CENTRO DA FAIXA'),@pfornecedor,(select codigo from cp_grupo where descricao='DESPESAS DA FAIXA'),(select codigo from cp_subgrupo where descricao='SUBGRUPO DA FAIXA'),1,@phoje,@phoje,'NOTA DA FAIXA','',10,0,10; " &
                                      "insert into cp_titulo (cod_cc,cod_formapagto,cod_local,cod_nota,cod_status,documento,dtvencimento,nparcela,titulo,vldesconto,vljuros,vloriginal,vlpago) " &
                                      "select @pconta,0,(select codigo from cp_localtitulo where descricao='LOCAL DA FAIXA'),max(codigo),1,'',@phoje,1,'1/1',0,0,10,0 from cp_nota", c)
            cmd.Parameters.AddWithValue("pfornecedor", codfornecedor)
            cmd.Parameters.AddWithValue("pconta", codcc)
            cmd.Parameters.AddWithValue("phoje", Today)
            For i = 1 To 3
                cmd.ExecuteNonQuery()
            Next
        End Using
        vistos.AddRange(Abrindo(Sub() Comando("200160"), "frmTitulo_Pagar", {"cmdEditarTitulo", "cmdAlterarLocal", "cmdVerLancamento", "cmdRecibo", "cmdBaixar"}, falhas, mensagens,
                                Sub(f)
                                    Dim titulos = DirectCast(f, frmTitulo_Pagar)
                                    titulos.radioFornecedor.EditValue = 1
                                    stFornecedor.codigo = codfornecedor
                                    titulos.radioVence.EditValue = 1
                                    titulos.SimpleButton5.PerformClick()
                                    titulos.GridView1.FocusedRowHandle = 0
                                End Sub))
        ' The supplier's titles marked and paid at once, from the account with cash; then the paid titles screen on this month.
        vistos.AddRange(Abrindo(Sub() Comando("200160"), "frmTitulo_Pagar", {"cmdBaixar"}, falhas, mensagens,
                                Sub(f)
                                    Dim titulos = DirectCast(f, frmTitulo_Pagar)
                                    titulos.radioFornecedor.EditValue = 1
                                    stFornecedor.codigo = codfornecedor
                                    titulos.radioVence.EditValue = 1
                                    titulos.SimpleButton5.PerformClick()
                                    titulos.GridView1.SelectAll()
                                End Sub, agir:=Function(x)
                                                   If TypeOf x Is frmTitulo_Pagar_Multiplo Then
                                                       Dim baixa = DirectCast(x, frmTitulo_Pagar_Multiplo)
                                                       baixa.LookUpEdit3.EditValue = codcc
                                                       baixa.LookUpEdit4.EditValue = 1
                                                       Clicar(baixa.cmdConfirma)
                                                   ElseIf TypeOf x Is frmConfirma Then
                                                       Clicar(DirectCast(x, frmConfirma).SimpleButton2)
                                                   End If
                                                   Return Not (TypeOf x Is frmTitulo_Pagar_Multiplo OrElse TypeOf x Is frmConfirma)
                                               End Function))
        vistos.AddRange(Abrindo(Sub() Comando("200170"), "frmTitulo_Pagos", {"cmdRecibo", "cmdChamado", "cmdBaixar"}, falhas, mensagens,
                                Sub(f)
                                    Dim pagos = DirectCast(f, frmTitulo_Pagos)
                                    pagos.SimpleButton5.PerformClick()
                                    pagos.GridView1.FocusedRowHandle = 0
                                End Sub))
        ' A payment on the account statement shows its paid title.
        vistos.AddRange(Abrindo(Sub() Comando("200220"), "frmContaCorrente", {"navVerLancamento"}, falhas, mensagens,
                                Sub(f)
                                    Dim extrato = DirectCast(f, frmContaCorrente)
                                    extrato.lookConta.EditValue = codcc
                                    extrato.filtrar_extrato()
                                    extrato.GridView1.FocusedRowHandle = Enumerable.Range(0, extrato.GridView1.RowCount).First(Function(h) Not IsDBNull(extrato.GridView1.GetRowCellValue(h, "cod_titulo")))
                                End Sub))
        ' A new bill in instalments, single or paid, as the bills screen opens it after the supplier is picked.
        For Each lancar In {"frmNotasLancar", "frmNotasLancarUnica", "frmNotasLancarPaga"}
            vistos.AddRange(Ui.Run(Sub()
                                       stFormulario.janelassimultaneas = False
                                       stPagarNota.codigofornecedor = codfornecedor
                                       stPagarNota.codnota = 0
                                       stPagarNota.confirma = 0
                                       stPagarNota.exibirsalvar = True
                                       stPagarNota.nomeform = "frmNotas"
                                       DirectCast(GetType(SyteLio.My.MyProject.MyForms).GetProperty(lancar).GetValue(Formularios), Form).ShowDialog()
                                   End Sub, Function(f)
                                                If TypeOf f Is frmMensagem Then mensagens.Add(f.GetType().Name & ": " & wc_mensagem_corpo)
                                                Return True
                                            End Function))
        Next
        Dim esperados = {"frmCP_SubgrupoManutencao", "frmCP_CcustoManutencao", "frmCP_LocalTituloManutencao", "frmFornecedorManutencao",
                         "frmEnderecoNFE", "frmNFE_RPSManutencao", "frmNFE_PrestadorSelecionar", "frmImpostosManutencao", "frmContaCorrenteLancar",
                         "frmContaCorrenteLancarADM", "frmContaCorrenteEditarADM", "frmTitulo_Editar", "frmCP_LocalTituloSelecionar", "frmCP_ReciboPagamento",
                         "frmTitulo_Pagar_Unico", "frmTitulo_Pagar_Multiplo", "frmChamadosIncluir", "frmConsultaTituloPago", "frmNotasLancar", "frmNotasLancarUnica", "frmNotasLancarPaga"}
        Dim faltam = esperados.Where(Function(e) Not vistos.Contains(e)).ToList()
        Assert.True(falhas.Count = 0 AndAlso faltam.Count = 0, "not opened: " & String.Join(", ", faltam) & vbLf & String.Join(vbLf, falhas) & vbLf & "seen: " & String.Join(", ", vistos) & vbLf & "messages: " & String.Join(" | ", mensagens))
    End Sub

End Class
