Imports System.Data.SqlClient

Partial Public Class TabelasTests

    ''' <summary>
    ''' Commission configuration (500390): a rule for an insurer included (the insurer picked, the header
    ''' confirmed), then its instalments (customer in 2, commission in 2, split not simple) and their split
    ''' 60/40 entered in the instalment and split forms and saved.
    ''' </summary>
    <Fact>
    Public Sub Commission_configuration_saves_its_instalments_and_their_split()
        AtrasDaLicenca()
        Dim nome As String = "SEGURADORA DA COMISSAO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into seguradoras (descricao,codigosusep,fone24horas,obs) values (@pnome,'','','')", c)
            cmd.Parameters.AddWithValue("pnome", nome)
            cmd.ExecuteNonQuery()
        End Using
        Dim mensagens As New List(Of String)
        Dim responder = Function(f As Form) As Boolean
                            If TypeOf f Is frmConfiguraComissaoIncluir Then
                                Dim incluir = DirectCast(f, frmConfiguraComissaoIncluir)
                                Dim seguradoras = Formularios.frmConfiguraComissao.dsComissao.Tables("seguradoras")
                                incluir.GridView1.FocusedRowHandle = incluir.GridView1.GetRowHandle(seguradoras.Rows.IndexOf(seguradoras.Select("descricao='" & nome & "'")(0)))
                                f.BeginInvoke(Sub() Clique(incluir.navSelecionar))
                            ElseIf TypeOf f Is frmConfiguraComissaoCabec Then
                                Dim cabecalho = DirectCast(f, frmConfiguraComissaoCabec)
                                cabecalho.calComissao.Value = 10
                                Clicar(cabecalho.cmdConfirma)
                            ElseIf TypeOf f Is frmConfiguraComissaoParcelas Then
                                Dim parcelas = DirectCast(f, frmConfiguraComissaoParcelas)
                                parcelas.GridView3.FocusedRowHandle = 1
                                parcelas.GridView3.SetRowCellValue(1, "divisaosimples", "N")
                                f.BeginInvoke(Sub()
                                                  Clique(parcelas.navDivisao)
                                                  Clique(parcelas.navSalvar)
                                              End Sub)
                            ElseIf TypeOf f Is frmConfiguraComissaoParcelasDif Then
                                Dim divisao = DirectCast(f, frmConfiguraComissaoParcelasDif)
                                divisao.GridView1.SetRowCellValue(0, "percentual", 60)
                                divisao.GridView1.SetRowCellValue(1, "percentual", 40)
                                f.BeginInvoke(Sub() Clique(divisao.navConfirma))
                            ElseIf TypeOf f Is frmConfirma Then
                                Clicar(DirectCast(f, frmConfirma).SimpleButton2)
                            Else
                                If TypeOf f Is frmMensagem Then mensagens.Add(wc_mensagem_corpo)
                                Return True
                            End If
                            Return False
                        End Function
        Dim tela As frmConfiguraComissao = Nothing
        Dim cabec As Integer
        Dim vistos = Ui.Run(Sub()
                                stFormulario.janelassimultaneas = True
                                Formularios.frmConfiguraComissao.Dispose()
                                Comando("500390")
                                tela = Formularios.frmConfiguraComissao
                                Clique(tela.navIncluir)
                            End Sub, responder)
        vistos.AddRange(Ui.Run(Sub()
                                   Try
                                       Dim regras = tela.dsComissao.Tables("com_calculocabec")
                                       Dim regra = regras.Select("cod_seguradora=" & tela.dsComissao.Tables("seguradoras").Select("descricao='" & nome & "'")(0)("codigo"))(0)
                                       cabec = regra("codigo")
                                       tela.GridView1.FocusedRowHandle = tela.GridView1.GetRowHandle(regras.Rows.IndexOf(regra))
                                       Clique(tela.navParcelas)
                                   Finally
                                       tela.Dispose()
                                       stFormulario.janelassimultaneas = False
                                   End Try
                               End Sub, responder, 90))
        Assert.True(mensagens.Count = 0, String.Join(" | ", mensagens))
        Assert.Equal({"frmConfiguraComissaoIncluir", "frmConfiguraComissaoCabec", "frmConfirma", "frmConfiguraComissaoParcelas", "frmConfiguraComissaoParcelasDif", "frmConfirma"}, vistos)
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select count(*) from com_calculoitem where cod_cabec=@pcabec", c)
            cmd.Parameters.AddWithValue("pcabec", cabec)
            Assert.Equal(12, CInt(cmd.ExecuteScalar()))
            cmd = New SqlCommand("select d.parcela,d.percentual from com_calculoitemdif d inner join com_calculoitem i on d.cod_item=i.codigo where d.cod_cabec=@pcabec and i.qtdpcliente=2 and i.divisaosimples='N' order by d.parcela", c)
            cmd.Parameters.AddWithValue("pcabec", cabec)
            Dim divisao As New List(Of String)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    divisao.Add(r("parcela") & ":" & CDec(r("percentual")).ToString("0"))
                End While
            End Using
            Assert.Equal({"1:60", "2:40"}, divisao)
            cmd = New SqlCommand("select configurado from com_calculocabec where codigo=@pcabec", c)
            cmd.Parameters.AddWithValue("pcabec", cabec)
            Assert.True(CBool(cmd.ExecuteScalar()))
        End Using
    End Sub

    ''' <summary>
    ''' Commission configuration (500390): the commission of a customer in 3 instalments split 70.24/7.88/21.88 (100% in
    ''' all) is accepted and saved.
    ''' </summary>
    <Fact>
    Public Sub Commission_configuration_saves_a_split_with_cents()
        AtrasDaLicenca()
        Dim nome As String = "SEGURADORA DA DIVISAO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Consultar("insert into seguradoras (descricao,codigosusep,fone24horas,obs) values (@pnome,'','','')", "pnome", nome)
        Dim mensagens As New List(Of String)
        Dim responder = Function(f As Form) As Boolean
                            If TypeOf f Is frmConfiguraComissaoIncluir Then
                                Dim incluir = DirectCast(f, frmConfiguraComissaoIncluir)
                                Dim seguradoras = Formularios.frmConfiguraComissao.dsComissao.Tables("seguradoras")
                                incluir.GridView1.FocusedRowHandle = incluir.GridView1.GetRowHandle(seguradoras.Rows.IndexOf(seguradoras.Select("descricao='" & nome & "'")(0)))
                                f.BeginInvoke(Sub() Clique(incluir.navSelecionar))
                            ElseIf TypeOf f Is frmConfiguraComissaoCabec Then
                                Dim cabecalho = DirectCast(f, frmConfiguraComissaoCabec)
                                cabecalho.calComissao.Value = 10
                                Clicar(cabecalho.cmdConfirma)
                            ElseIf TypeOf f Is frmConfiguraComissaoParcelas Then
                                Dim parcelas = DirectCast(f, frmConfiguraComissaoParcelas)
                                parcelas.GridView3.FocusedRowHandle = 2
                                parcelas.GridView3.SetRowCellValue(2, "divisaosimples", "N")
                                f.BeginInvoke(Sub()
                                                  Clique(parcelas.navDivisao)
                                                  Clique(parcelas.navSalvar)
                                                  If Not f.IsDisposed Then f.Close()
                                              End Sub)
                            ElseIf TypeOf f Is frmConfiguraComissaoParcelasDif Then
                                Dim divisao = DirectCast(f, frmConfiguraComissaoParcelasDif)
                                divisao.GridView1.SetRowCellValue(0, "percentual", 70.24D)
                                divisao.GridView1.SetRowCellValue(1, "percentual", 7.88D)
                                divisao.GridView1.SetRowCellValue(2, "percentual", 21.88D)
                                ' A split refused leaves the form open: it is closed then.
                                f.BeginInvoke(Sub()
                                                  Clique(divisao.navConfirma)
                                                  If Not f.IsDisposed Then f.Close()
                                              End Sub)
                            ElseIf TypeOf f Is frmConfirma Then
                                Clicar(DirectCast(f, frmConfirma).SimpleButton2)
                            Else
                                If TypeOf f Is frmMensagem Then mensagens.Add(wc_mensagem_corpo)
                                Return True
                            End If
                            Return False
                        End Function
        Dim tela As frmConfiguraComissao = Nothing
        Dim cabec As Integer
        Ui.Run(Sub()
                   stFormulario.janelassimultaneas = True
                   Formularios.frmConfiguraComissao.Dispose()
                   Comando("500390")
                   tela = Formularios.frmConfiguraComissao
                   Clique(tela.navIncluir)
               End Sub, responder)
        Ui.Run(Sub()
                   Try
                       Dim regras = tela.dsComissao.Tables("com_calculocabec")
                       Dim regra = regras.Select("cod_seguradora=" & tela.dsComissao.Tables("seguradoras").Select("descricao='" & nome & "'")(0)("codigo"))(0)
                       cabec = regra("codigo")
                       tela.GridView1.FocusedRowHandle = tela.GridView1.GetRowHandle(regras.Rows.IndexOf(regra))
                       Clique(tela.navParcelas)
                   Finally
                       tela.Dispose()
                       stFormulario.janelassimultaneas = False
                   End Try
               End Sub, responder, 90)
        Assert.True(mensagens.Count = 0, String.Join(" | ", mensagens))
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("select d.parcela,d.percentual from com_calculoitemdif d inner join com_calculoitem i on d.cod_item=i.codigo where d.cod_cabec=@pcabec and i.qtdpcliente=3 and i.divisaosimples='N' order by d.parcela", c)
            cmd.Parameters.AddWithValue("pcabec", cabec)
            Dim divisao As New List(Of String)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    divisao.Add(r("parcela") & ":" & CDec(r("percentual")).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
                End While
            End Using
            Assert.Equal({"1:70.24", "2:7.88", "3:21.88"}, divisao)
        End Using
    End Sub

    ''' <summary>
    ''' Commission configuration (500390): a rule for an insurer that already has a rule of another kind (insurer and
    ''' line) is included; the new row in the list carries the code of the rule just saved.
    ''' </summary>
    <Fact>
    Public Sub Commission_configuration_lists_a_new_rule_with_its_own_code()
        AtrasDaLicenca()
        Dim nome As String = "SEGURADORA DA SEGUNDA REGRA " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Consultar("insert into seguradoras (descricao,codigosusep,fone24horas,obs) values (@pnome,'','','')", "pnome", nome)
        Dim seguradora As Integer = CInt(Consultar("select codigo from seguradoras where descricao=@pnome", "pnome", nome))
        Consultar("insert into com_calculocabec (cod_tipo,comissaobase,custoapolice,tipodesconto,ca_primeira,pliquidadif,esgotamentodif,cod_seguradora,cod_ramo,cod_produto,configurado) " &
                  "values (2,5,0,'P','N','N','N',@pseg,1,0,0)", "pseg", seguradora)
        Dim responder = Function(f As Form) As Boolean
                            If TypeOf f Is frmConfiguraComissaoIncluir Then
                                Dim incluir = DirectCast(f, frmConfiguraComissaoIncluir)
                                Dim seguradoras = Formularios.frmConfiguraComissao.dsComissao.Tables("seguradoras")
                                incluir.GridView1.FocusedRowHandle = incluir.GridView1.GetRowHandle(seguradoras.Rows.IndexOf(seguradoras.Select("descricao='" & nome & "'")(0)))
                                f.BeginInvoke(Sub() Clique(incluir.navSelecionar))
                            ElseIf TypeOf f Is frmConfiguraComissaoCabec Then
                                DirectCast(f, frmConfiguraComissaoCabec).calComissao.Value = 10
                                Clicar(DirectCast(f, frmConfiguraComissaoCabec).cmdConfirma)
                            ElseIf TypeOf f Is frmConfirma Then
                                Clicar(DirectCast(f, frmConfirma).SimpleButton2)
                            Else
                                Return True
                            End If
                            Return False
                        End Function
        Dim listado As Object = Nothing
        Ui.Run(Sub()
                   stFormulario.janelassimultaneas = True
                   Formularios.frmConfiguraComissao.Dispose()
                   Comando("500390")
                   Dim tela = Formularios.frmConfiguraComissao
                   Try
                       Clique(tela.navIncluir)
                       listado = tela.dsComissao.Tables("com_calculocabec").Select("cod_tipo=1 and cod_seguradora=" & seguradora)(0)("codigo")
                   Finally
                       tela.Dispose()
                       stFormulario.janelassimultaneas = False
                   End Try
               End Sub, responder)
        Assert.Equal(CInt(Consultar("select codigo from com_calculocabec where cod_tipo=1 and cod_seguradora=@pseg", "pseg", seguradora)), CInt(listado))
    End Sub
End Class
