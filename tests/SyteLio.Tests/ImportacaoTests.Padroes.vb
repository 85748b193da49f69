Imports System.Data.SqlClient

Partial Public Class ImportacaoTests

    <Fact>
    Public Sub Porto_pdf_with_a_deductible_of_half_the_compulsory_one_saves_the_item_with_that_deductible_type()
        AtrasDaLicenca()
        CadastrosDaImportacao()
        Dim marca As String = Guid.NewGuid().ToString("N").Substring(0, 5).ToUpper()
        Dim nproposta As String = "77" & (Guid.NewGuid().GetHashCode() And &HFFFF).ToString("00000")
        Dim nome As String = "SEGURADA DA FRANQUIA " & marca
        ' The Porto proposal of another insured, its deductible half the compulsory one.
        Dim linhas = Porto.Select(Function(l) If(l.StartsWith("45000,00 Franquia"), "45000,00 Franquia R$ 1250,00 (50% da obrigatória)",
                                             If(l.StartsWith("Numero da proposta"), "Numero da proposta " & nproposta, If(l = Segurada, nome, l)))).ToArray()
        Dim pasta = Path.Combine(Path.GetTempPath(), "sytelio-importar-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(pasta)
        EscreverPdf(Path.Combine(pasta, "proposta.pdf"), linhas)
        Dim codcli As Integer = Consultar("insert into clientes (nome,codigocliente,codpessoa,cpf,cnpj,codtipo,codstatus,datacadastro,email,fonesms,codprodutor,codtipodoc,rg_numero,rg_orgao,cnh_numero,cnh_categoria,obs,contato,codsexo,codecivil,codprofissao,codatividade,codrenda,fantasia,cod_intermedio,apelidocliente) " &
                                          "select @pnome,@pcodigo,1,'','',1,1,getdate(),'','',codprod,1,'','','','','','',1,1,1,1,1,'',1,'' from produtores where nome='CORRETORA DOS TESTES'; select scope_identity()",
                                          "pnome", nome, "pcodigo", "F" & marca)
        Dim falhas As New List(Of String)
        Dim novaApolice As New Dictionary(Of String, Action(Of Form)) From {
            {"frmRamos", Sub(f)
                             Dim ramos = DirectCast(f, frmRamos)
                             ramos.GridView1.FocusedRowHandle = ramos.tbRamos.Rows.IndexOf(ramos.tbRamos.Select("descricao='AUTO DAS IMPORTACOES'")(0))
                             SegurosTests.Acionar(f, "navSelecionar")
                         End Sub},
            {"frmCapaProposta", Sub(f) SegurosTests.Acionar(f, "cmdImportar", "cmdSair1")},
            {"frmImportaProposta", AddressOf Importar}}
        Dim franquia As Object
        Try
            stDigital.pastapadrao = pasta
            ' The insured's folder, opened as the main window's command does for the client selected in its list; a new auto policy imported.
            Ui.Run(Sub()
                       stFormulario.janelassimultaneas = True
                       Formularios.frmInicial.filtrar_clientes(20, "F" & marca, 0, Today, Today)
                       stCliente.codcli = codcli
                       stCliente.codtipo = 1
                       stCliente.nome = nome
                       stPasta.layout = "PADRAO"
                       Formularios.frmPastas.Dispose()
                       abrir_form(Formularios.frmPastas, False)
                   End Sub)
            SegurosTests.Rodar(Sub() Formularios.frmPastas.cmdNovoSeguro2.PerformClick(), novaApolice, falhas)
            Ui.Run(Sub()
                       Formularios.frmPastas.Dispose()
                       stFormulario.janelassimultaneas = False
                   End Sub)
            franquia = Consultar("select f.descricao from seg_itensauto a inner join a_franquia f on f.codigo=a.tipofranquia inner join seg_itens i on i.chave=a.chaveitem " &
                                 "inner join seg_proposta p on p.chave=i.chaveproposta where p.nproposta=@pnproposta", "pnproposta", nproposta)
        Finally
            stDigital.pastapadrao = ""
            Directory.Delete(pasta, True)
            ' The insured goes with her policy: other tests list this month's policies.
            Consultar("delete from seg_itenscobertura where chaveitem in (select i.chave from seg_itens i inner join seg_proposta p on p.chave=i.chaveproposta inner join seg_pasta s on s.chave=p.chavepasta where s.codcli=@pcodcli); " &
                      "delete from seg_itensauto where chaveitem in (select i.chave from seg_itens i inner join seg_proposta p on p.chave=i.chaveproposta inner join seg_pasta s on s.chave=p.chavepasta where s.codcli=@pcodcli); " &
                      "delete from seg_itens where chaveproposta in (select p.chave from seg_proposta p inner join seg_pasta s on s.chave=p.chavepasta where s.codcli=@pcodcli); " &
                      "delete from seg_proposta where chavepasta in (select chave from seg_pasta where codcli=@pcodcli); delete from seg_pasta where codcli=@pcodcli; delete from clientes where codcli=@pcodcli", "pcodcli", codcli)
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.Equal("REDUZIDA 50%", franquia)
    End Sub

End Class
