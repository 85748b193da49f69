' Loads the installment-commission dataset for the current configuration, either from the local
' service or from a SOAP client, and binds its item, division and flow-type tables to the form's
' binding sources. On load it fills the 1–12 installment and S/N lookup tables. It then either
' links existing division rows to their item rows or seeds twelve default items, and finally
' relates items to divisions through qtdpcliente and controleparcela. Saving validates the rows
' with consiste_grid, sends the whole dataset back, and sets stConfiguraComissao.confirma for the
' caller.
Imports DevExpress.XtraNavBar

Public Class frmConfiguraComissaoParcelas

    ''' <summary>
    ''' Replaced wholesale by carrega_dataset; the binding sources, the relation and consiste_grid
    ''' all read whichever instance is current.
    ''' </summary>
    Public dsParcelas As New DataSet
    Private Sub frmConfiguraComissaoParcelas_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' If loading fails the form disposes itself before any lookup or relation setup, so
        ' nothing below runs against an empty dataset.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        Dim wsegura As String = Rotinas.find_dataset(frmConfiguraComissao.dsComissao.Tables("seguradoras"), "codigo", "descricao", stConfiguraComissao.seguradora)
        Dim wramo As String = Rotinas.find_dataset(frmConfiguraComissao.dsComissao.Tables("ramos"), "codigo", "descricao", stConfiguraComissao.ramo)
        Dim wproduto As String = Rotinas.find_dataset(frmConfiguraComissao.dsComissao.Tables("produtos"), "codigo", "descricao", stConfiguraComissao.produto)

        ' The type decides how much of the path is shown: 1 shows the insurer, 2 the
        ' insurer/branch, and 3 the insurer/branch/product. Any other value leaves both labels
        ' untouched.
        Select Case stConfiguraComissao.tipo
            Case 1
                LabelControl1.Text = "SEGURADORA"
                LabelControl2.Text = wsegura
            Case 2
                LabelControl1.Text = "SEGURADORA E RAMO"
                LabelControl2.Text = wsegura + "/" + wramo
            Case 3
                LabelControl1.Text = "PRODUTO"
                LabelControl2.Text = wsegura + "/" + wramo + "/" + wproduto
        End Select

        DsConfiguraComissao.qtd_parcelas.Rows.Clear()
        Dim i As Integer
        ' Builds the lookup list with qtd values 1 through 12, matching the twelve
        ' client-installment rows seeded below.
        For i = 1 To 12
            DsConfiguraComissao.qtd_parcelas.Rows.Add()
            DsConfiguraComissao.qtd_parcelas.Rows(i - 1)("qtd") = i
        Next

        DsConfiguraComissao.sim_nao.Rows.Clear()
        DsConfiguraComissao.sim_nao.Rows.Add()
        DsConfiguraComissao.sim_nao.Rows(0)("codigo") = "S"
        DsConfiguraComissao.sim_nao.Rows(0)("descricao") = "SIM"
        DsConfiguraComissao.sim_nao.Rows.Add()
        DsConfiguraComissao.sim_nao.Rows(1)("codigo") = "N"
        DsConfiguraComissao.sim_nao.Rows(1)("descricao") = "NÃO"


        Dim j As Integer
        ' For an existing configuration, each division row takes its item's qtdpcliente by
        ' matching cod_item to codigo. For example, an item with codigo 7 and qtdpcliente 3 sets
        ' controleparcela to 3 on every division row whose cod_item is 7. AcceptChanges then marks
        ' these copied links as unchanged rows.
        If stConfiguraComissao.configurado Then
            For i = 0 To dsParcelas.Tables("com_calculoitemdif").Rows.Count - 1
                For j = 0 To dsParcelas.Tables("com_calculoitem").Rows.Count - 1
                    If dsParcelas.Tables("com_calculoitemdif").Rows(i)("cod_item") = dsParcelas.Tables("com_calculoitem").Rows(j)("codigo") Then
                        dsParcelas.Tables("com_calculoitemdif").Rows(i)("controleparcela") = dsParcelas.Tables("com_calculoitem").Rows(j)("qtdpcliente")
                    End If
                Next
            Next
            dsParcelas.Tables("com_calculoitemdif").AcceptChanges()
        Else
            ' For a new configuration, twelve default rows are created, one per client installment
            ' count. Each gets an equal commission count, simple division, a net value of 100 and
            ' flow type F.
            dsParcelas.Tables("com_calculoitem").Rows.Clear()
            For i = 1 To 12
                dsParcelas.Tables("com_calculoitem").Rows.Add()
                With dsParcelas.Tables("com_calculoitem").Rows(i - 1)
                    .Item("qtdpcliente") = i
                    .Item("qtdpcomissao") = i
                    .Item("pagaadicional") = "N"
                    .Item("divisaosimples") = "S"
                    .Item("parcelaliquida") = 100
                    .Item("tipofluxo") = "F"
                End With
            Next
            dsParcelas.Tables("com_calculoitem").AcceptChanges()
        End If

        ' ADO.NET adds constraints with the relation by default, so qtdpcliente must be unique and
        ' each controleparcela must exist among the items, or Add throws. Load runs once per form
        ' instance, so the "Divisao" name is added only once.
        dsParcelas.Relations.Add("Divisao", dsParcelas.Tables("com_calculoitem").Columns("qtdpcliente"), dsParcelas.Tables("com_calculoitemdif").Columns("controleparcela"))

    End Sub

    Public Function carrega_dataset() As Boolean

        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" calls the local service. Every other value gets a SOAP client from
            ' criar_obj_web(0), which replaces the instance created with New.
            If wc_tipoacesso = "D" Then
                dsParcelas = webservicelocal.dsCalculoItemParcelas(wc_wregcliente, stConfiguraComissao.codigo)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)
                dsParcelas = ws.dsCalculoItemParcelas(wc_wregcliente, stConfiguraComissao.codigo)
            End If
            Rotinas.fechar_aguardando()

            ' A dataset with no tables is treated as a load failure.
            If dsParcelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ComcalculoitemBindingSource.DataSource = dsParcelas.Tables("com_calculoitem")
            DivisaoBindingSource.DataSource = dsParcelas.Tables("com_calculoitemdif")
            ComcalculotipofluxoBindingSource.DataSource = dsParcelas.Tables("com_calculotipofluxo")

            Return True

        Catch ex As Exception
            ' The waiting indicator is closed here too, so it is never left open when the call
            ' throws.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        ' Validation runs before confirmation, and nothing is sent if either step stops.
        If consiste_grid() = False Then Exit Sub
        If Rotinas.confirma("Salvar", "Pode salvar configuração das parcelas ?", True) = False Then Exit Sub

        ' vf records only a failed call; the exception itself is discarded and the user gets a
        ' generic connection message.
        Dim vf As Boolean = True
        Dim d1 As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                d1 = webservicelocal.frmConfiguraComissaoParcelas_Salvar(wc_wregcliente, stConfiguraComissao.codigo, dsParcelas)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = Rotinas.criar_obj_web(0)
                d1 = ws.frmConfiguraComissaoParcelas_Salvar(wc_wregcliente, stConfiguraComissao.codigo, dsParcelas)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        If vf = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server replies with a table whose first row carries a success flag and an error
        ' message.
        If d1.Rows(0)("vf") = False Then
            Rotinas.erro_comum(d1.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Tells the opening form that the configuration was saved.
        stConfiguraComissao.confirma = True
        Me.Dispose()

    End Sub

    Private Sub navDivisao_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDivisao.LinkClicked

        If Not Rotinas.linha_valida(GridView3) Then Exit Sub

        ' The index from wn_linhadev is used directly as a row position in com_calculoitem.
        Dim dr As DataRow = dsParcelas.Tables("com_calculoitem").Rows(Rotinas.wn_linhadev(GridView3))

        ' A division can only be set for flow type F, non-simple division and at least two
        ' commission installments, mirroring the rules consiste_grid enforces.
        If dr("tipofluxo") = "E" Then
            Rotinas.mensagem("Atenção!", "Para configurar divisão, o tipo de parcelamento deve ser FLUXO.")
            Exit Sub
        End If

        If dr("divisaosimples") = "S" Then
            Rotinas.mensagem("Atenção!", "Divisão não pode ser configurada para Divisão Simples das parcelas de comissão.")
            Exit Sub
        End If

        If dr("qtdpcomissao") = 1 Then
            Rotinas.mensagem("Atenção!", "Para configurar divisão, a quantidade de parcelas de comissão deve ser maior ou igual a 2.")
            Exit Sub
        End If

        ' confirma is reset first so the grid refreshes only when the dialog reports a change.
        stConfiguraComissao.confirma = False
        frmConfiguraComissaoParcelasDif.ShowDialog()
        If stConfiguraComissao.confirma = True Then
            GridView3.RefreshData()
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing discards any unsaved edits in dsParcelas.
        If Rotinas.confirma("Sair", "Deseja sair sem Salvar ?", True) Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Stops at the first invalid row with a message and returns False; it returns True only when
    ''' every row passes.
    ''' </summary>
    Public Function consiste_grid() As Boolean

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        For i = 0 To dsParcelas.Tables("com_calculoitem").Rows.Count - 1
            With dsParcelas.Tables("com_calculoitem").Rows(i)
                Select Case .Item("tipofluxo")
                    Case "F"
                        ' Normalises the data in place: non-simple division with a single
                        ' commission installment is forced to simple, so it is saved that way too.
                        If .Item("divisaosimples") = "N" And .Item("qtdpcomissao") = 1 Then
                            .Item("divisaosimples") = "S"
                        End If
                        If .Item("divisaosimples") = "N" Then
                            k = 0
                            ' Counts the division rows linked to this client installment count,
                            ' which must equal qtdpcomissao. For example, qtdpcliente 6 with
                            ' qtdpcomissao 3 needs exactly three division rows with
                            ' controleparcela 6.
                            For j = 0 To dsParcelas.Tables("com_calculoitemdif").Rows.Count - 1
                                If .Item("qtdpcliente") = dsParcelas.Tables("com_calculoitemdif").Rows(j)("controleparcela") Then
                                    k = k + 1
                                End If
                            Next
                            If k = 0 Then
                                Rotinas.mensagem("Atenção!", "Falta configurar a Divisão da Comissão para o pagamento do cliente em " & .Item("qtdpcliente") & " parcelas.")
                                Return False
                            End If
                            If k <> .Item("qtdpcomissao") Then
                                Rotinas.mensagem("Atenção!", "Quantidade de Parcelas de Comissão configuradas é diferente da quantidade de Parcelas de Comissão informada para o pagamento do cliente em " & .Item("qtdpcliente") & " parcelas.")
                                Return False
                            End If
                        End If
                    Case "E"
                        ' Rows of type E only need a non-zero net installment; their division rows
                        ' are not checked.
                        If .Item("parcelaliquida") = 0 Then
                            Rotinas.mensagem("Atenção!", "Parcela líquida deve ser diferente de zero.")
                            Return False
                        End If
                End Select
            End With
        Next

        Return True

    End Function

End Class
