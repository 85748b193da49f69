''' <summary>Printed grids show their column captions whole, wrapped to their columns' widths.</summary>
Partial Public Class ImpressoraTests

    <Fact>
    Public Sub Risk_locations_query_prints_its_wrapped_column_caption_whole()
        AtrasDaLicenca()
        SegurosTests.Cadastros()
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 5).ToUpper()
        Dim codcli = SegurosTests.NovoCliente("CLIENTE DA GRADE " & marca, "G" & marca)
        ' An active property policy of the client, its item a location of its own.
        Consultar("insert into seg_pasta (codcli,cod_ramo) select @pcodcli,codigo from ramos where descricao='RAMO 2'; " &
                  "insert into seg_proposta (chavepasta,cod_status,atual,descricaoseguro,dtcadastro) values (scope_identity(),1,1,'SEGURO DA GRADE',@phoje); " &
                  "insert into seg_itens (chaveproposta,nitem,ativo) values (scope_identity(),1,1); " &
                  "insert into seg_itenslocal (chaveitem,nitem,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep) values (scope_identity(),1,'RUA','DA GRADE','12','APTO 3','CENTRO','CAMPINAS','SP','13010-000')",
                  "pcodcli", codcli, "phoje", Today)
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        ' The active policies' locations, "Imprimir"; its preview printed.
        Dim texto As String = Nothing
        Dim saiu = Impresso(Sub()
                                 vistos.AddRange(Abrindo(Sub() Comando("400115"), "frmPropostasLocalRisco", {"SimpleButton1", "navImprimir"}, falhas, Mensagens))
                                 vistos.AddRange(ImprimirPrevia())
                             End Sub, texto, "Relatório de Locais de Risco", "CLIENTE DA GRADE " & marca & "RUADA GRADE12APTO 3CENTROCAMPINASSP13010-000")
        RemoverCliente(codcli, "seg_itenslocal")
        ' "Complemento" is wider than its column: it breaks with a hyphen, a glyph the PDF gives no text.
        Assert.True(falhas.Count = 0 AndAlso saiu AndAlso New String(texto.Where(AddressOf Char.IsLetter).ToArray()).Contains("NúmeroComplementoBairro"),
                    texto & vbLf & String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
    End Sub

End Class
