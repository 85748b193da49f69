Imports System.Data.SqlClient

''' <summary>The queries' charts, opened from their ribbon commands, behind the licence.</summary>
Public Class ConsultasTests

    ''' <summary>
    ''' Production evolution (400190), Quantidade of an insurer's proposals: the date moves from Produção (a
    ''' launch's date, which proposals without launches lack) to Emissão, and the chart shows this month's count.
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
    End Sub

End Class
