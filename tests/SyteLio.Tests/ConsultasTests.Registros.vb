Imports System.Data.SqlClient

''' <summary>The queries' charts, opened from their ribbon commands, behind the licence.</summary>
Public Class ConsultasTests

    ''' <summary>
    ''' Production evolution (400190), Quantidade of an insurer's proposals: the date moves from Produção (a
    ''' launch's date, which proposals without launches lack) to Emissão, and the chart shows this month's count.
    ''' Asked with Produção all the same (as a web caller may), the query counts them by Emissão too.
    ''' </summary>
    <Fact>
    Public Sub Production_evolution_charts_the_number_of_proposals_by_issue_date()
        AtrasDaLicenca()
        CriarCadastros()
        Dim nome As String = "SEGURADORA DA EVOLUCAO " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim pasta As Integer
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("insert into seguradoras (descricao,codigosusep,fone24horas,obs) values (@pnome,'','',''); " &
                                      "insert into seg_pasta (cod_ramo,codcli) values (null,null); " &
                                      "insert into seg_proposta (chavepasta,cod_seguradora,cod_status,atual,dtemissao,nproposta) select max(p.chave),s.codigo,1,1,@pdata,'EVOLUCAO 1' from seg_pasta p, seguradoras s where s.descricao=@pnome group by s.codigo; " &
                                      "insert into seg_proposta (chavepasta,cod_seguradora,cod_status,atual,dtemissao,nproposta) select max(p.chave),s.codigo,1,1,@pdata,'EVOLUCAO 2' from seg_pasta p, seguradoras s where s.descricao=@pnome group by s.codigo; select max(chave) from seg_pasta", c)
            cmd.Parameters.AddWithValue("pnome", nome)
            cmd.Parameters.AddWithValue("pdata", Today)
            pasta = cmd.ExecuteScalar()
        End Using
        Dim data As Object = Nothing
        Dim pontos As New List(Of String)
        Dim producao As New List(Of String)
        Dim mensagens As New List(Of String)
        Ui.Run(Sub()
                   stFormulario.janelassimultaneas = True
                   Formularios.frmEvolucaoProducao.Dispose()
                   Comando("400190")
                   Dim tela = Formularios.frmEvolucaoProducao
                   Try
                       tela.rSeguradora.Checked = True
                       tela.cSeguradora.EditValue = tela.dsTabelas.Tables("seguradoras").Select("descricao='" & nome & "'")(0)("codigo")
                       tela.optTipo.EditValue = 3
                       data = tela.optData.EditValue
                       tela.SimpleButton1.PerformClick()
                       For Each p In tela.ChartControl1.Series("Valor").GetPoints()
                           pontos.Add(p.Argument & " " & p.Value)
                       Next
                       Dim tabelas = webservicelocal.dsGraficoEvolucaoProducao(wc_wregcliente, Today.AddDays(1 - Today.Day), Today, 1, 3, 0, tela.cSeguradora.EditValue, 0, 0, 0)
                       For Each linha As DataRow In If(tabelas.Tables.Contains("atual"), tabelas.Tables("atual").Rows, New DataTable().Rows)
                           producao.Add(linha("mes") & "/" & linha("ano") & " " & linha("valor"))
                       Next
                   Finally
                       tela.Dispose()
                       stFormulario.janelassimultaneas = False
                       ' The branch the screen's lookups needed goes again, and the insurer with its proposals.
                       ExcluirRamo()
                       Consultar("delete from seg_proposta where chavepasta=@ppasta; delete from seg_pasta where chave=@ppasta; delete from seguradoras where descricao=@pnome", "ppasta", pasta, "pnome", nome)
                   End Try
               End Sub,
               Function(f)
                   If TypeOf f Is frmMensagem Then mensagens.Add(wc_mensagem_corpo)
                   Return True
               End Function)
        Assert.True(mensagens.Count = 0, String.Join(" | ", mensagens))
        Assert.Equal(2, data)
        Dim mes = {"JAN", "FEV", "MAR", "ABR", "MAI", "JUN", "JUL", "AGO", "SET", "OUT", "NOV", "DEZ"}(Today.Month - 1)
        Assert.Contains(mes & "/" & Today.Year & " 2", pontos)
        Assert.Equal({Today.Month & "/" & Today.Year & " 2"}, producao)
    End Sub

    ''' <summary>
    ''' Production pie chart (400200) by branch, filtered by one insurer: a branch's claims are only those of that insurer's
    ''' policies, so its loss ratio counts the 100.00 claim against its 1,000.00 commission, not the other insurer's 400.00.
    ''' </summary>
    <Fact>
    Public Sub Production_chart_filtered_by_insurer_counts_only_that_insurers_claims()
        AtrasDaLicenca()
        CriarCadastros()
        Dim marca As String = "SINISTROS DO FILTRO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim dia As New Date(2047, 5, 10)
        Consultar("insert into ramos (descricao,codigo_tipo,iofpadrao,isspadrao,renovar) values (@pmarca,1,0,0,1); " &
                  "insert into seguradoras (descricao,codigosusep,fone24horas,obs) values (@pmarca,'','',''); " &
                  "insert into seg_pasta (cod_ramo,codcli) select codigo,(select min(codcli) from clientes) from ramos where descricao=@pmarca; " &
                  "insert into seg_proposta (chavepasta,cod_seguradora,cod_status,atual,cod_tipoproposta,emitido,nproposta) select max(p.chave),s.codigo,1,1,1,1,@pmarca from seg_pasta p, seguradoras s where s.descricao=@pmarca group by s.codigo; " &
                  "insert into seg_proposta (chavepasta,cod_seguradora,cod_status,atual,cod_tipoproposta,emitido,nproposta) select max(p.chave),(select min(codigo) from seguradoras where descricao<>@pmarca),1,1,1,1,@pmarca from seg_pasta p; " &
                  "insert into com_cabec (cod_tipolanca,cod_proposta,premioliquido,parcelacalculo,comissaotrab,impostoretido,valorcomissao,qtd_comissao,qtd_parcelas,obs,dtproducao,lancamentoconfirmado) select 1,min(chave),10000,1000,10,0,100,1,1,@pmarca,@pdia,1 from seg_proposta where nproposta=@pmarca; " &
                  "insert into sinistro_processo (chaveproposta,dtaviso,vlindenizado,naviso) select chave,@pdia,case when chave=(select min(chave) from seg_proposta where nproposta=@pmarca) then 100 else 400 end,@pmarca from seg_proposta where nproposta=@pmarca",
                  "pmarca", marca, "pdia", dia)
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim partes As New List(Of String)
        Try
            Abrindo(Sub() Comando("400200"), "frmGraficoProducao", {"navFiltrar"}, falhas, mensagens,
                    Sub(f)
                        Dim grafico = DirectCast(f, frmGraficoProducao)
                        grafico.dtInicioData.DateTime = New Date(2047, 5, 1)
                        grafico.dtFinalData.DateTime = New Date(2047, 5, 31)
                        grafico.optTipo.EditValue = 1
                        grafico.rSeguradora.Checked = True
                        grafico.cSeguradora.EditValue = Consultar("select codigo from seguradoras where descricao=@pmarca", "pmarca", marca)
                    End Sub, manter:=True)
            Ui.Run(Sub()
                       Dim grafico = Formularios.frmGraficoProducao
                       For Each linha As DataRow In DirectCast(grafico.ComissoesGraficoBindingSource1.DataSource, DataTable).Select("descricao='" & marca & "'")
                           partes.Add(CDec(linha("valorsinistro")).ToString("0.00") & " " & CDec(linha("sinistropremio")).ToString("0.00"))
                       Next
                       partes.Add(grafico.lblSinistro.Text)
                       grafico.Dispose()
                   End Sub)
        Finally
            Consultar("delete from sinistro_processo where naviso=@pmarca; delete from com_cabec where obs=@pmarca; " &
                      "delete from seg_proposta where nproposta=@pmarca; delete from seg_pasta where cod_ramo in (select codigo from ramos where descricao=@pmarca); " &
                      "delete from seguradoras where descricao=@pmarca; delete from ramos where descricao=@pmarca", "pmarca", marca)
        End Try
        Assert.True(falhas.Count = 0 AndAlso mensagens.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(" | ", mensagens))
        Assert.Equal({"100,00 10,00", "10,00"}, partes)
    End Sub

    ''' <summary>
    ''' Detailed production (400180) with the invoice options and addresses and phones: the rows of a commission entered by
    ''' installments carry their client's address and phone, as the other rows do. With the latest proposals only, the
    ''' installments of the proposal it superseded are not listed.
    ''' </summary>
    <Fact>
    Public Sub Detailed_production_shows_the_address_and_phone_of_installment_rows()
        AtrasDaLicenca()
        CriarCadastros()
        Dim marca As String = "PARCELAS COM ENDERECO " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim dia As New Date(2047, 6, 10)
        Consultar("insert into clientes (nome,codtipo,codstatus,codpessoa,datacadastro,cpf,apelidocliente,obs) values (@pmarca,1,1,1,@pdia,'','',''); " &
                  "insert into clientes_enderecos (codcli,endereco,bairro,cidade,estado,cep,padrao) select codcli,'RUA DAS PARCELAS','CENTRO','CIDADE','SP','01000-000',1 from clientes where nome=@pmarca; " &
                  "insert into clientes_fones (codcli,fone) select codcli,'1111-2222' from clientes where nome=@pmarca; " &
                  "insert into seguradoras (descricao,codigosusep,fone24horas,obs) values (@pmarca,'','',''); " &
                  "insert into seg_pasta (cod_ramo,codcli) select (select min(codigo) from ramos),codcli from clientes where nome=@pmarca; " &
                  "insert into seg_proposta (chavepasta,cod_seguradora,cod_status,atual,cod_tipoproposta,emitido,nproposta,napolice) select p.chave,s.codigo,1,1,1,1,@pmarca,'ATUAL' from seg_pasta p inner join clientes c on p.codcli=c.codcli, seguradoras s where c.nome=@pmarca and s.descricao=@pmarca; " &
                  "insert into seg_proposta (chavepasta,cod_seguradora,cod_status,atual,cod_tipoproposta,emitido,nproposta,napolice) select p.chave,s.codigo,1,0,1,1,@pmarca,'ANTERIOR' from seg_pasta p inner join clientes c on p.codcli=c.codcli, seguradoras s where c.nome=@pmarca and s.descricao=@pmarca; " &
                  "insert into com_cabec (cod_tipolanca,cod_proposta,premioliquido,parcelacalculo,comissaotrab,impostoretido,valorcomissao,qtd_comissao,qtd_parcelas,obs,dtproducao,lancamentoconfirmado) select 3,chave,3000,300,10,0,30,2,2,@pmarca,@pdia,1 from seg_proposta where nproposta=@pmarca; " &
                  "insert into seg_parcelas (cod_cabec,cod_proposta,cod_status,nparcela,dtvencimento,valor) select codigo,cod_proposta,1,1,@pdia,1500 from com_cabec where obs=@pmarca; " &
                  "insert into seg_parcelas (cod_cabec,cod_proposta,cod_status,nparcela,dtvencimento,valor) select codigo,cod_proposta,1,2,@pdia,1500 from com_cabec where obs=@pmarca",
                  "pmarca", marca, "pdia", dia)
        Dim producao = stProducaoDetalhada
        stProducaoDetalhada.padrao_datapessoas = False
        stProducaoDetalhada.padrao_primeiraparcela = False
        stProducaoDetalhada.configurado = True
        Dim falhas As New List(Of String)
        Dim mensagens As New List(Of String)
        Dim linhas As New List(Of String)
        Try
            Abrindo(Sub() Comando("400180"), "frmProducaoDetalhada", {"navFiltrar"}, falhas, mensagens,
                    Sub(f)
                        Dim tela = DirectCast(f, frmProducaoDetalhada)
                        tela.dtInicioData.DateTime = New Date(2047, 6, 1)
                        tela.dtFinalData.DateTime = New Date(2047, 6, 30)
                        tela.rStatus.Checked = False
                        tela.rUltimaProposta.Checked = True
                        tela.rSeguradora.Checked = True
                        tela.cSeguradora.EditValue = Consultar("select codigo from seguradoras where descricao=@pmarca", "pmarca", marca)
                        tela.optEnderecoTelefone.EditValue = 2
                    End Sub, manter:=True)
            Ui.Run(Sub()
                       Dim tela = Formularios.frmProducaoDetalhada
                       For Each linha As DataRow In If(TryCast(tela.ProducaoDetalhadaBindingSource.DataSource, DataTable), New DataTable).Rows
                           linhas.Add(linha("cod_tipolanca") & " " & linha("napolice").ToString & " " & linha("endereco").ToString & " " & linha("telefones").ToString)
                       Next
                       tela.Dispose()
                   End Sub)
        Finally
            stProducaoDetalhada = producao
            Consultar("delete from seg_parcelas where cod_cabec in (select codigo from com_cabec where obs=@pmarca); delete from com_cabec where obs=@pmarca; " &
                      "delete from seg_proposta where nproposta=@pmarca; delete from seg_pasta where codcli in (select codcli from clientes where nome=@pmarca); " &
                      "delete from clientes_enderecos where codcli in (select codcli from clientes where nome=@pmarca); delete from clientes_fones where codcli in (select codcli from clientes where nome=@pmarca); " &
                      "delete from clientes where nome=@pmarca; delete from seguradoras where descricao=@pmarca", "pmarca", marca)
        End Try
        Assert.True(falhas.Count = 0 AndAlso mensagens.Count = 0, String.Join(vbLf, falhas) & vbLf & String.Join(" | ", mensagens))
        Assert.Equal({"3 ATUAL RUA DAS PARCELAS 1111-2222", "3 ATUAL RUA DAS PARCELAS 1111-2222"}, linhas)
    End Sub

End Class
