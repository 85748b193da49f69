Imports System.Data.SqlClient
Imports UglyToad.PdfPig

''' <summary>
''' Printing as a user does it here: to the virtual PDF printer (cups-pdf, the default printer .ci/run sets up),
''' which writes each job as a PDF in the user's PDF folder. Each job prints, and its PDF holds what it printed.
''' </summary>
Public Class ImpressoraTests

    ''' <summary>Where cups-pdf writes the jobs of the user running the tests (its Out setting, ~/PDF).</summary>
    Private Shared ReadOnly PastaPdf As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>The text without its spaces and line breaks (how a PDF spaces its words is its own).</summary>
    Private Shared Function Sem(ByVal texto As String) As String
        Return New String(texto.Where(Function(c) Not Char.IsWhiteSpace(c)).ToArray())
    End Function

    ''' <summary>
    ''' Runs imprimir, then waits (up to a minute) until the PDFs printed since then hold every text expected (spaces left
    ''' out); returns whether they do, and their text in texto. Other jobs of the user may print beside them.
    ''' </summary>
    Private Shared Function Impresso(ByVal imprimir As Action, ByRef texto As String, ByVal ParamArray esperados As String()) As Boolean
        Directory.CreateDirectory(PastaPdf)
        Dim antes = Directory.GetFiles(PastaPdf, "*.pdf")
        imprimir()
        Dim lido As String = ""
        For i As Integer = 1 To 120
            Dim textos As New List(Of String)
            For Each arquivo In Directory.GetFiles(PastaPdf, "*.pdf").Except(antes)
                Try
                    Using doc = PdfDocument.Open(arquivo)
                        textos.Add(String.Concat(doc.GetPages().Select(Function(p) p.Text)))
                    End Using
                Catch ex As Exception
                    ' A PDF the printer is still writing.
                End Try
            Next
            lido = Sem(String.Join(vbLf, textos))
            If esperados.All(Function(e) lido.Contains(Sem(e))) Then Exit For
            Threading.Thread.Sleep(500)
        Next
        texto = lido
        Return esperados.All(Function(e) lido.Contains(Sem(e)))
    End Function

    ''' <summary>Answers the printer dialog with OK, on the printer it offers (the default one); other forms as Telas does.</summary>
    Private Shared Function NaImpressora(ByVal f As Form) As Boolean
        If f.GetType().DeclaringType Is GetType(CommonDialog) Then
            Clicar(DirectCast(f.AcceptButton, Button))
            Return False
        End If
        Return Responder(f)
    End Function

    ''' <summary>Prints the print preview the job left open with its print button (through the printer dialog) and closes it.</summary>
    Private Shared Function ImprimirPrevia() As List(Of String)
        Return Ui.Run(Sub()
                          Dim previa = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.GetType().Name = "PrintPreviewWindow")
                          previa.Controls.OfType(Of ToolStrip)().Single().Items.Cast(Of ToolStripItem)().First(Function(b) b.Text = "Imprimir...").PerformClick()
                          previa.Close()
                      End Sub, AddressOf NaImpressora)
    End Function

    <Fact>
    Public Sub Agenda_print_preview_prints_the_appointments()
        AtrasDaLicenca()
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' Two appointments of the user today, as the agenda saves them.
        For Each hora In {10, 15}
            Consultar("insert into appointments (subject,resourceid,startdate,enddate,allday,type,status,label,location,description) values (@psubject,@pusuario,@pinicio,@pfim,0,0,0,0,'','')",
                     "psubject", "VISITA " & hora & " " & marca, "pusuario", stUsuario.codigo, "pinicio", Today.AddHours(hora), "pfim", Today.AddHours(hora + 1))
        Next
        ' The login's agenda: the user's own.
        Ui.Run(Sub()
                   Formularios.frmInicial.dsAcesso = webservicelocal.frmPrincipal_validar_usuario_acesso(wc_wregcliente, stLogin.usuario, stUsuario.maquina, False)
                   Formularios.frmInicial.carregar_agenda_uso_atual()
               End Sub)
        Dim vistos As New List(Of String)
        ' The agenda's options, "Imprimir": its print preview, printed.
        Dim texto As String = Nothing
        Dim saiu = Impresso(Sub()
                                 vistos.AddRange(Ui.Run(Sub() Clicado(Formularios.frmInicial.cmdOpcoesAgenda),
                                                        Function(f)
                                                            If TypeOf f Is frmAgendaOpcoes Then Clique(DirectCast(f, frmAgendaOpcoes).navImprimir)
                                                            Return NaImpressora(f)
                                                        End Function))
                                 vistos.AddRange(ImprimirPrevia())
                             End Sub, texto, "10:00 VISITA 10 " & marca, "15:00 VISITA 15 " & marca)
        Assert.True(saiu, texto & vbLf & String.Join(", ", vistos) & vbLf & String.Join(vbLf, Mensagens))
    End Sub

    <Fact>
    Public Sub Proposals_query_prints_the_sheets_of_its_two_filtered_policies_each_counting_its_own_items()
        AtrasDaLicenca()
        SegurosTests.Cadastros()
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim cliente = "CLIENTE DAS FICHAS " & marca
        Dim codigo = "F" & marca.Substring(0, 5)
        Dim codcli = SegurosTests.NovoCliente(cliente, codigo)
        ' In the client's folder, two property policies entered as the user does: one with two items, one with one.
        Dim seguro = Function(n As Integer) If(n = 2, "DOIS ITENS ", "UM ITEM ") & marca
        Dim itens As Integer
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        Dim acoes As New Dictionary(Of String, Action(Of Form)) From {
            {"frmRamos", Sub(f) SegurosTests.EscolherRamo(f, "RAMO 3")},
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
        Dim texto As String = Nothing
        Dim saiu As Boolean
        Try
            Ui.Run(Sub() SegurosTests.AbrirPasta(codigo, codcli, cliente))
            For Each n In {2, 1}
                itens = n
                SegurosTests.Rodar(Sub() Formularios.frmPastas.cmdNovoSeguro2.PerformClick(), acoes, falhas)
            Next
            Ui.Run(Sub() Formularios.frmPastas.Dispose())
            ' This month's policies, the grid filtered by the user to those two.
            Dim consulta As frmPropostasGeral = Nothing
            Ui.Run(Sub()
                       consulta = SegurosTests.ConsultarPropostas(cliente)
                       consulta.GridView1.ActiveFilterString = "[descricaoseguro] In ('" & seguro(2) & "', '" & seguro(1) & "')"
                   End Sub)
            ' "Fichas": the sheet options confirmed, the printer chosen in the printer dialog; a sheet a policy, its "QTD. ITENS" its own policy's.
            saiu = Impresso(Sub()
                                vistos.AddRange(Ui.Run(Sub() SegurosTests.Acionar(consulta, "cmdFichas"),
                                                       Function(f)
                                                           If Not TypeOf f Is frmImprimeFichaAuto Then Return NaImpressora(f)
                                                           Clicar(DirectCast(f, frmImprimeFichaAuto).cmdConfirma, Sub() f.Close())
                                                           Return False
                                                       End Function))
                                Ui.Run(Sub() consulta.Dispose())
                            End Sub, texto, "FICHA DO SEGURO", "QTD. ITENS " & seguro(2) & " 2", "QTD. ITENS " & seguro(1) & " 1")
        Finally
            stFormulario.janelassimultaneas = False
            ' The client goes with its policies: other tests list this month's policies.
            RemoverCliente(codcli, "seg_itenscobertura", "seg_itensdescricao")
        End Try
        Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
        Assert.True(saiu, texto & vbLf & String.Join(", ", vistos) & vbLf & String.Join(vbLf, Mensagens))
    End Sub

    ''' <summary>Removes the test's client with its policies, their items and the rows of the item tables named.</summary>
    Private Shared Sub RemoverCliente(ByVal codcli As Object, ByVal ParamArray tabelasDoItem As String())
        Dim itens = "select i.chave from seg_itens i inner join seg_proposta p on p.chave=i.chaveproposta inner join seg_pasta s on s.chave=p.chavepasta where s.codcli=@pcodcli"
        Consultar(String.Concat(tabelasDoItem.Select(Function(t) "delete from " & t & " where chaveitem in (" & itens & "); ")) &
                  "delete from seg_itens where chaveproposta in (select p.chave from seg_proposta p inner join seg_pasta s on s.chave=p.chavepasta where s.codcli=@pcodcli); " &
                  "delete from seg_proposta where chavepasta in (select chave from seg_pasta where codcli=@pcodcli); delete from seg_pasta where codcli=@pcodcli; delete from clientes where codcli=@pcodcli", "pcodcli", codcli)
    End Sub

    <Fact>
    Public Sub Client_record_preview_prints_the_client_with_its_print_button()
        AtrasDaLicenca()
        Dim codcli = ClientesTests.ClienteCompleto()
        ClientesTests.SelecionarCliente(codcli)
        Dim nome As String = Nothing
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            nome = New SqlCommand("select nome from clientes where codcli=" & codcli, c).ExecuteScalar()
        End Using
        Dim vistos As New List(Of String)
        ' The client's record print (command 100235), with all the policies; its preview printed.
        Dim texto As String = Nothing
        Dim saiu = Impresso(Sub()
                                 vistos.AddRange(Ui.Run(Sub() Comando("100235"),
                                                        Function(f)
                                                            If Not TypeOf f Is frmImpressaoFichaOpcoes Then Return NaImpressora(f)
                                                            Clicar(DirectCast(f, frmImpressaoFichaOpcoes).SimpleButton2)
                                                            Return False
                                                        End Function))
                                 vistos.AddRange(ImprimirPrevia())
                             End Sub, texto, "FICHA CADASTRAL DO CLIENTE", nome, "(19) 99876-5432", "CAMPINAS")
        Assert.True(saiu, texto & vbLf & String.Join(", ", vistos) & vbLf & String.Join(vbLf, Mensagens))
    End Sub

    <Fact>
    Public Sub Rps_list_prints_its_group_captions_and_every_receipt()
        AtrasDaLicenca()
        Dim numero = New Random().Next(100000, 999999)
        Dim pt As New Globalization.CultureInfo("pt-BR")
        ' A provider's receipts of two months, as the RPS form saves them.
        Consultar("if not exists (select * from nfe_prestadores where razao=@prazao) insert into nfe_prestadores (razao,cnpj,serie,ultimo_recibo) values (@prazao,'',1,0)", "prazao", "PRESTADOR DA LISTAGEM")
        For Each mes In {1, 2}
            Consultar("insert into nfe_rps (anoref,mesref,cod_prestador,cod_servico,cod_tomador,dtemissao,nrps,serie,valor) select 2025,@pmes,chave,1,1,@pdata,@pnrps,'1',150 from nfe_prestadores where razao=@prazao",
                     "pmes", mes, "pdata", New Date(2025, mes, 10), "pnrps", numero + mes, "prazao", "PRESTADOR DA LISTAGEM")
        Next
        Dim falhas As New List(Of String)
        Dim vistos As New List(Of String)
        ' The RPS list's "Imprimir Listagem", its month groups collapsed as the list opens; its preview printed. The list
        ' writes the receipt numbers with thousands separators.
        Dim texto As String = Nothing
        Dim saiu = Impresso(Sub()
                                 vistos.AddRange(Abrindo(Sub() Comando("200440"), "frmNFE_RPS", {"navImpListagem"}, falhas, Mensagens))
                                 vistos.AddRange(ImprimirPrevia())
                             End Sub, texto, "Prestador: PRESTADOR DA LISTAGEM", "Mês Referência: 1", (numero + 1).ToString("N0", pt), "Mês Referência: 2", (numero + 2).ToString("N0", pt))
        ' The provider goes again: the payables test counts the providers its receipts choose from.
        Consultar("delete from nfe_rps where cod_prestador in (select chave from nfe_prestadores where razao=@prazao); delete from nfe_prestadores where razao=@prazao", "prazao", "PRESTADOR DA LISTAGEM")
        Assert.True(falhas.Count = 0 AndAlso saiu, texto & vbLf & String.Join(vbLf, falhas) & vbLf & String.Join(", ", vistos))
    End Sub

End Class
