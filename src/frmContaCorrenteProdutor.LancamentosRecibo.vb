' Handles the toolbar actions on a producer's account statement, whose lines are held in tbExtrato
' and shown in GridView1. The actions open a line's digital proposal files, delete a line or
' change its date through the web service, build a printable receipt, print or export the grid,
' set quick date ranges, save or drop the grid layout, and close the form. Delete and date change
' follow the same path: check the selection, confirm, call the service, check the reply flag, then
' reload the statement with filtrar_extrato. Dialogs get their input and return their answer
' through shared structures such as stPegaData, stProposta and stDigital, which are filled before
' ShowDialog and read after it.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports SyteLio.webSyteLio

Partial Public Class frmContaCorrenteProdutor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The proposal key comes from the row's cod_origem column. A row with a null cod_origem has no
    ''' digital file, so a message is shown and nothing opens.
    ''' </summary>
    Private Sub cmdDigital_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDigital.ItemClick
        Dim wr_rowsel As DataRow
        Dim wc_mensagem As String
        If linha_valida(GridView1) = False Then Exit Sub
        wr_rowsel = tbExtrato.Rows(wn_linhadev(GridView1))
        If IsDBNull(wr_rowsel("cod_origem")) = True Then
            wc_mensagem = "Este lançamento não possui arquivo digital de proposta."
            mensagem("Atenção!", wc_mensagem)
            Exit Sub
        End If
        stProposta.chave = CInt(wr_rowsel("cod_origem"))
        stProposta.chavepasta = 0
        stDigital.label1 = CStr(wr_rowsel("nome_cliente"))
        stDigital.label2 = CStr(wr_rowsel("descricaoseguro"))
        wr_rowsel = Nothing
        ' *******************************************
        stDigital.origem = 31
        ' codorigem copies the key already placed in stProposta.chave, so both structures carry
        ' the same proposal key when frmDigital opens.
        stDigital.codorigem = stProposta.chave
        ' *******************************************
        If verifica_nomes_pastas_digitais() = False Then
            If confirma("Pasta Digital", "A pasta padrão para o Arquivo Digital ainda não foi configurada nesta máquina. Deseja configurar ?", True) = True Then
                wl_confirma = False
                frmDigitalPastas.ShowDialog()
                If wl_confirma = False Then Exit Sub
            Else
                Exit Sub
            End If
        End If
        frmDigital.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes the selected statement line on the server. The line code and producer code are read
    ''' from the row after the user confirms, and those two integers are all the call needs.
    ''' </summary>
    Private Sub cmdExcluir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluir.ItemClick
        Dim wr_rowsel As DataRow
        Dim wi_codigo As Integer
        Dim wi_codigoprod As Integer

        If linha_valida(GridView1) = False Then Exit Sub
        If confirma("Excluir", "Tem certeza que deseja excluir o lançamento: " & tbExtrato.Rows(wn_linhadev(GridView1))("descricao") & " ?", True) = False Then Exit Sub
        wr_rowsel = tbExtrato.Rows(wn_linhadev(GridView1))
        wi_codigo = CInt(wr_rowsel("codigo"))
        wi_codigoprod = CInt(wr_rowsel("cod_produtor"))
        wr_rowsel = Nothing
        Dim wl_vai As Boolean
        wl_vai = True
        Dim wr_tabela_temp As New DataTable
        ' When wc_tipoacesso is "D" the call goes to webservicelocal. Otherwise it goes to the
        ' SOAP client returned by criar_obj_web(0). Both paths send the same arguments and share
        ' the result handling below.
        If wc_tipoacesso = "D" Then
            Dim exc As Exception
            ' The inner Try turns any call failure into wl_vai = False. The outer Finally closes
            ' the waiting indicator whether the call returned or threw.
            Try
                Try
                    exibir_aguardando()
                    wr_tabela_temp = webservicelocal.frmExtratoProdutor_Excluir(wc_wregcliente, wi_codigoprod, wi_codigo)

                Catch ex As Exception
                    exc = ex
                    wl_vai = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Dim exc As Exception
            Try
                Try
                    exibir_aguardando()
                    Dim wsISC As New webSyteLio.ServiceSoapClient
                    wsISC = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                    wr_tabela_temp = wsISC.frmExtratoProdutor_Excluir(wc_wregcliente, wi_codigoprod, wi_codigo)
                Catch ex As Exception
                    exc = ex
                    wl_vai = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If
        ' wl_vai is False only when the call threw. That case is reported as a connection failure
        ' and the reply table is not read.
        If wl_vai = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The reply's first row carries a vf flag and a mensagem text. When vf is False the
        ' message is shown and the grid is left as it was. Only a successful reply leads to
        ' filtrar_extrato reloading the statement.
        If wr_tabela_temp.Rows(0)("vf") = False Then
            erro_comum(CStr(wr_tabela_temp.Rows(0)("mensagem")))
            Exit Sub
        End If
        If filtrar_extrato() = False Then
        End If
    End Sub

    ''' <summary>
    ''' Builds a receipt for the producer chosen in lookProdutor. It uses every row of tbExtrato,
    ''' not just the focused one. It totals the lines, asks frmDataRecibo2 to confirm the amount,
    ''' title and period, fills a fresh dsFinanceiroSeguro, and previews rptComissoesExtrato.
    ''' </summary>
    Private Sub cmdRecibo_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRecibo.ItemClick
        Dim wn_tot1 As Single
        If GridView1.RowCount = 0 Then Exit Sub
        Dim j As Integer
        wn_tot1 = 0
        Dim wc_texto As String
        wc_texto = ""
        Dim wc_valor As String
        Dim dsImp As dsFinanceiroSeguro
        Dim wc_empresa, wc_cidade, wc_produtor, wc_doc As String
        Dim wc_tBanco, wc_tAgencia, wc_tConta, wc_tFavorecido, wc_tCPF, wc_tTipoPix, wc_tChavePix As String
        Dim wi_linhadev As Integer
        Dim rpt As rptComissoesExtrato
        '
        ' ********************** pegar periodo
        '
        For j = 0 To tbExtrato.Rows.Count - 1
            With tbExtrato.Rows(j)
                ' Each row adds the one column picked by tipodc. A debit is stored in valord with its
                ' sign, so valorc 100 on a C row plus valord -40 on another row gives 60.
                If .Item("tipodc") = "C" Then
                    wn_tot1 += .Item("valorc")
                Else
                    wn_tot1 += .Item("valord")
                End If
            End With
        Next
        ' The sum is handed to the dialog and read back only after a confirm. The receipt
        ' therefore prints whatever value the dialog leaves in stPegaData.valor, which may differ
        ' from the computed sum. Cancelling leaves confirma False and stops here.
        stPegaData.valor = wn_tot1
        stPegaData.confirma = False
        frmDataRecibo2.ShowDialog()
        If stPegaData.confirma = False Then Exit Sub
        wn_tot1 = stPegaData.valor
        '-------------------------------------------------
        dsImp = New dsFinanceiroSeguro
        ' The new dataset starts with an empty extrato_produtor, so Rows(j) is always the row that
        ' was just added for tbExtrato row j.
        For j = 0 To tbExtrato.Rows.Count - 1
            With tbExtrato.Rows(j)
                dsImp.extrato_produtor.Rows.Add()
                dsImp.extrato_produtor.Rows(j)("data") = .Item("data")
                dsImp.extrato_produtor.Rows(j)("descricao") = .Item("descricao")
                dsImp.extrato_produtor.Rows(j)("valorc") = .Item("valorc")
                dsImp.extrato_produtor.Rows(j)("valord") = .Item("valord")
                dsImp.extrato_produtor.Rows(j)("saldo") = .Item("saldo")
                dsImp.extrato_produtor.Rows(j)("tipodc") = .Item("tipodc")
                dsImp.extrato_produtor.Rows(j)("nome_cliente") = .Item("nome_cliente")
                dsImp.extrato_produtor.Rows(j)("descricaoseguro") = .Item("descricaoseguro")
                dsImp.extrato_produtor.Rows(j)("descricao_seguradora") = .Item("descricao_seguradora")
            End With
        Next
        dsImp.recibocomissao.Rows.Add()
        ' "n2" gives two decimals with the current culture's separators. Region 2 puts
        ' stRegiao.literal_moeda after the number, and every other region puts "R$ " before it.
        If stRegiao.codigo = 2 Then
            wc_valor = Format(wn_tot1, "n2") + " " + stRegiao.literal_moeda
        Else
            wc_valor = "R$ " & Format(wn_tot1, "n2")
        End If
        ' The company name and city come from the first row of parametros_corretora. A null or
        ' blank value keeps the placeholder "CORRETORA" or "CIDADE".
        wc_empresa = "CORRETORA"
        If IsDBNull(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")) = False Then
            If Trim(CStr(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome"))) <> "" Then
                wc_empresa = Trim(CStr(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")))
            End If
        End If
        wc_cidade = "CIDADE"
        If IsDBNull(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("cidade")) = False Then
            If Trim(CStr(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("cidade"))) <> "" Then
                wc_cidade = Trim(CStr(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("cidade")))
            End If
        End If
        ' The sentence reads "Recebi de <company> o valor de <amount> (<amount in words>)
        ' referente a <title>". The period clause with start and end dates is added only when
        ' usaperiodo is set.
        wc_texto = "Recebi "
        wc_texto = wc_texto + "de " + wc_empresa + " o valor de " + wc_valor
        wc_texto = wc_texto + " (" + Extenso(wn_tot1) + ")"
        wc_texto = wc_texto + " referente a " + Trim(stPegaData.titulo)
        If stPegaData.usaperiodo = True Then
            wc_texto = wc_texto + " do período de " + format_data(stPegaData.inicio) + " a " + format_data(stPegaData.final) + " conforme relação acima descrita."
        Else
            wc_texto = wc_texto + " conforme relação acima descrita."
        End If
        dsImp.recibocomissao.Rows(0)("texto") = wc_texto
        wc_texto = Trim(wc_cidade) + ","
        ' The date line is the city, the first two characters of format_data(Today), the month
        ' name from mes_extenso and the year.
        wc_texto = wc_texto + " " & Mid(format_data(Today), 1, 2) + " de " + mes_extenso(Today.Month) + " de " & Today.Year & "."
        dsImp.recibocomissao.Rows(0)("data") = wc_texto
        wc_produtor = "PRODUTOR"
        ' The placeholder on the line above is overwritten at once. The producer shown is the
        ' lookup's display text, and the document comes from the docrecibo column of the
        ' tbProdutores row whose codprod equals lookProdutor.EditValue.
        wc_produtor = lookProdutor.Text
        dsImp.recibocomissao.Rows(0)("produtor") = wc_produtor
        wc_doc = "DOC"
        wc_doc = find_dataset(tbProdutores, "codprod", "docrecibo", CInt(lookProdutor.EditValue))
        dsImp.recibocomissao.Rows(0)("cpf") = wc_doc
        wc_tBanco = ""
        wc_tAgencia = ""
        wc_tConta = ""
        wc_tFavorecido = ""
        wc_tCPF = ""
        wc_tTipoPix = ""
        wc_tChavePix = ""
        ' The bank and payment fields come from the producer's row in tbProdutores. The bank is
        ' shown as code, " - ", then the tbBanco description, for example "1 - <description>". The
        ' pix type is the description from tbTipoPix. A null code leaves its field empty.
        wi_linhadev = find_numerolinha(tbProdutores, "codprod", CInt(lookProdutor.EditValue))
        With tbProdutores.Rows(wi_linhadev)
            If IsDBNull(.Item("cod_banco")) = False Then
                wc_tBanco = .Item("cod_banco") & " - " & find_dataset(tbBanco, "codigo", "descricao", CInt(.Item("cod_banco")))
            End If
            ' Null account and instant-payment columns leave the matching field blank.
            wc_tAgencia = .Item("agencia").ToString()
            wc_tConta = .Item("conta").ToString()
            wc_tFavorecido = .Item("favorecido").ToString()
            wc_tCPF = .Item("cpfcnpj").ToString()
            If IsDBNull(.Item("cod_tipopix")) = False Then
                wc_tTipoPix = find_dataset(tbTipoPix, "codigo", "descricao", CInt(.Item("cod_tipopix")))
            End If
            wc_tChavePix = .Item("chavepix").ToString()
        End With
        dsImp.recibocomissao.Rows(0)("tBanco") = wc_tBanco
        dsImp.recibocomissao.Rows(0)("tAgencia") = wc_tAgencia
        dsImp.recibocomissao.Rows(0)("tConta") = wc_tConta
        dsImp.recibocomissao.Rows(0)("tFavorecido") = wc_tFavorecido
        dsImp.recibocomissao.Rows(0)("tCPF") = wc_tCPF
        dsImp.recibocomissao.Rows(0)("tTipoPix") = wc_tTipoPix
        dsImp.recibocomissao.Rows(0)("tChavePix") = wc_tChavePix
        rpt = New rptComissoesExtrato
        rpt.DataSource = dsImp
        rpt.lblTitulo.Text = "Recibo de Pagamento ao Produtor: " + wc_produtor
        rpt.lblDataHora.Text = format_data(Today) & " - Página:"
        rpt.lblCorretora.Text = wc_empresa
        ' The report shows the account frame only when the receipt dialog asked for it.
        rpt.fraContaCorrente.Visible = stPegaData.exibircontacorrente
        ' The logo bytes in logo_imp are decoded into an image. Any failure here, such as a null
        ' value or bytes that are not an image, is swallowed, and the receipt previews without a
        ' logo.
        Try
            Dim wbi2() As Byte
            wbi2 = CType(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp"), [Byte]())
            Dim str2 As New System.IO.MemoryStream(wbi2)
            rpt.pctLogo.Image = System.Drawing.Image.FromStream(str2)
        Catch ex As Exception
        End Try
        rpt.ShowPreview()
    End Sub

    Private Sub cmdImprimirExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirExportar.ItemClick
        ' The print title names the producer and the period taken from dtVence1 and dtVence2.
        botao_imprimir(GridControl1, GridView1, "Extrato do Produtor: " + lookProdutor.Text + " - Período: " + format_data(dtVence1.DateTime) + " até " + format_data(dtVence2.DateTime), True)
    End Sub

    ''' <summary>
    ''' Lets only an administrator change the date of the selected line. The single-date dialog
    ''' opens with the line's current date. A result equal to that date, compared through data12, is
    ''' rejected before the user is asked to confirm. After that the server call follows the same
    ''' pattern as deletion, using AlterarData.
    ''' </summary>
    Private Sub cmdEditarADM_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarADM.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        If stUsuario.adm <> "S" Then
            mensagem("Atenção!", "Esta opção só pode ser usada pelo ADMINISTRADOR do sistema.")
            Exit Sub
        End If
        stPegaData.confirma = False
        stPegaData.inicio = CDate(tbExtrato.Rows(wn_linhadev(GridView1))("data"))
        frmPegaDataUnica.ShowDialog()
        If stPegaData.confirma = False Then Exit Sub
        If stPegaData.inicio = data12(tbExtrato.Rows(wn_linhadev(GridView1))("data")) Then
            mensagem("Atenção!", "Uma data diferente da atual deve ser informada.")
            Exit Sub
        End If
        If confirma("Data", "Tem certeza que deseja alterar a data do lançamento: " & tbExtrato.Rows(wn_linhadev(GridView1))("descricao") & " ?", True) = False Then Exit Sub
        Dim wr_rowsel As DataRow
        Dim wi_codigo As Integer
        Dim wi_codigoprod As Integer
        Dim wi_data As Date

        wr_rowsel = tbExtrato.Rows(wn_linhadev(GridView1))
        wi_codigo = CInt(wr_rowsel("codigo"))
        wi_codigoprod = CInt(wr_rowsel("cod_produtor"))
        ' The date sent is the data12 form of the chosen date converted back to Date, the same
        ' form used in the comparison above.
        wi_data = CDate(data12(stPegaData.inicio))
        wr_rowsel = Nothing
        Dim wl_vai As Boolean
        wl_vai = True
        Dim wr_tabela_temp As New DataTable
        If wc_tipoacesso = "D" Then
            Dim exc As Exception
            Try
                Try
                    exibir_aguardando()
                    wr_tabela_temp = webservicelocal.frmExtratoProdutor_AlterarData(wc_wregcliente, wi_codigoprod, wi_codigo, wi_data)

                Catch ex As Exception
                    exc = ex
                    wl_vai = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Dim exc As Exception
            Try
                Try
                    exibir_aguardando()
                    Dim wsISC As New webSyteLio.ServiceSoapClient
                    wsISC = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                    wr_tabela_temp = wsISC.frmExtratoProdutor_AlterarData(wc_wregcliente, wi_codigoprod, wi_codigo, wi_data)
                Catch ex As Exception
                    exc = ex
                    wl_vai = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_vai = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If wr_tabela_temp.Rows(0)("vf") = False Then
            erro_comum(CStr(wr_tabela_temp.Rows(0)("mensagem")))
            Exit Sub
        End If
        If filtrar_extrato() = False Then
        End If
    End Sub


    ''' <summary>
    ''' Sets the range from seven days ago to today. Like the 15- and 30-day buttons below, it only
    ''' fills the two date editors and does not reload the statement here.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        dtVence1.DateTime = Today.AddDays(-7)
        dtVence2.DateTime = Today
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        dtVence1.DateTime = Today.AddDays(-15)
        dtVence2.DateTime = Today
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        dtVence1.DateTime = Today.AddDays(-30)
        dtVence2.DateTime = Today
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is stored under the form's Name, which is the same key cmdExcluiLayout1
        ' uses to delete it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout1.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair3.ItemClick
        ' The form is disposed directly rather than closed.
        Me.Dispose()
    End Sub
End Class
