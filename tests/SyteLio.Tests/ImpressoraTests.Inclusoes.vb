Partial Public Class ImpressoraTests

    <Fact>
    Public Sub Proposals_query_batch_sheets_count_each_policys_own_items()
        AtrasDaLicenca()
        SegurosTests.Cadastros()
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Const Cliente As String = "CLIENTE DAS FICHAS"
        Consultar("if not exists (select codcli from clientes where nome=@pnome) insert into clientes (nome,codigocliente,codtipo,codstatus,codpessoa,codtipodoc,codsexo,codecivil,codprofissao,codatividade,codrenda,rg_numero,rg_orgao,cnh_numero,cnh_categoria,cpf,cnpj,cod_intermedio,codprodutor) select @pnome,'SEG055',1,1,1,1,1,1,1,1,1,'','','','','','',1,codprod from produtores where nome='CORRETORA DOS TESTES'",
                  "pnome", Cliente)
        ' In the client's folder, two property policies entered as the user does: one with two items, one with one.
        Dim seguro = Function(n As Integer) If(n = 2, "DOIS ITENS ", "UM ITEM ") & marca
        Dim itens As Integer
        Dim falhas As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmRamos", Sub(f)
                             Dim ramos = DirectCast(f, frmRamos)
                             ramos.GridView1.FocusedRowHandle = ramos.tbRamos.Rows.IndexOf(ramos.tbRamos.Select("descricao='RAMO 3'")(0))
                             SegurosTests.Acionar(f, "navSelecionar")
                         End Sub},
            {"frmCapaProposta", Sub(f)
                                    DirectCast(f, frmCapaProposta).dsCapa.Tables("SegProposta").Rows(0)("descricaoseguro") = seguro(itens)
                                    SegurosTests.Acionar(f, "cmdSalvarCapa")
                                    For i As Integer = 1 To itens
                                        SegurosTests.Acionar(f, "cmdIncluirItem")
                                    Next
                                    SegurosTests.Acionar(f, "cmdSair1")
                                End Sub},
            {"frmREDescricao", Sub(f)
                                   DirectCast(SegurosTests.Membro(f, "dsSeguro"), DataSet).Tables("seg_itensdescricao").Rows(0)("descricao") = "EQUIPAMENTOS DA FICHA"
                                   SegurosTests.Acionar(f, "cmdSalvar")
                               End Sub}}
        Ui.Run(Sub()
                   stFormulario.janelassimultaneas = True
                   Formularios.frmInicial.filtrar_clientes(20, "SEG055", 0, Today, Today)
                   stCliente.codcli = Consultar("select codcli from clientes where nome=@pnome", "pnome", Cliente)
                   stCliente.codtipo = 1
                   stCliente.nome = Cliente
                   stPasta.layout = "PADRAO"
                   Formularios.frmPastas.Dispose()
                   abrir_form(Formularios.frmPastas, False)
               End Sub)
        For Each n In {2, 1}
            itens = n
            SegurosTests.Rodar(Sub() Formularios.frmPastas.cmdNovoSeguro2.PerformClick(), acoes, falhas)
        Next
        Ui.Run(Sub() Formularios.frmPastas.Dispose())
        ' The proposals query filtered to those two policies, "Fichas" printed: each sheet's "QTD. ITENS" follows its policy.
        Dim consulta As frmPropostasGeral = Nothing
        Ui.Run(Sub()
                   consulta = SegurosTests.ConsultarPropostas()
                   consulta.GridView1.ActiveFilterString = "[descricaoseguro] In ('" & seguro(2) & "', '" & seguro(1) & "')"
               End Sub)
        Dim texto As String = Nothing
        Dim saiu = Impresso(Sub()
                                Ui.Run(Sub() SegurosTests.Acionar(consulta, "cmdFichas"),
                                       Function(f)
                                           If Not TypeOf f Is frmImprimeFichaAuto Then Return NaImpressora(f)
                                           Clicar(DirectCast(f, frmImprimeFichaAuto).cmdConfirma, Sub() f.Close())
                                           Return False
                                       End Function)
                                Ui.Run(Sub() consulta.Dispose())
                            End Sub, texto, seguro(2) & " 2", seguro(1) & " 1")
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.True(saiu, texto & vbLf & String.Join(vbLf, Mensagens))
    End Sub

End Class
