' Collects the data for a payment receipt for one insurance installment and shows it as a report
' preview. On load, carrega_dataset fetches the receipt, bank, payment-form, client, address and
' phone tables into dsRecibo, through either a local or a remote web service. carrega_grid then
' fills DsImp.recibo with labelled rows, each carrying an ok flag and a text, taken from the
' policy selected in frmPastas and from that client data. The installment values come from the row
' selected in frmAlteraParcelaCliente. cmdConfirma reads the ok flags and texts back by label,
' builds one reciboapolice row and binds it to rptReciboPagParcela, so both steps must use the
' same labels.
Imports DevExpress.XtraReports.UI

Public Class frmReciboParcela
    Dim ds As New DataSet
    Dim dsRecibo As New DataSet
    ''' <summary>
    ''' True only while Load runs; the EditValueChanged handlers return at once while it is set, so
    ''' the values Load assigns are not overwritten from ItemIndex and the cheque frame is not
    ''' toggled early.
    ''' </summary>
    Dim wl_primeira As Boolean

    Private Sub frmReciboParcela_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires each time the form regains focus, so focus goes back to the confirm
        ' button every time.
        cmdConfirma.Focus()
    End Sub

    Private Sub frmReciboParcela_Load(sender As Object, e As EventArgs) Handles Me.Load

        wl_primeira = True

        ' On a failed load the form is disposed; wl_primeira is still cleared afterwards because
        ' that line sits outside the If.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else

            ' Must follow carrega_dataset, since carrega_grid reads the clientes, endereco and
            ' fones tables that it loads.
            carrega_grid()

            ' Rows(0) is read from recibos, a_banco and cp_formapagto only when that table has
            ' rows, so an empty table leaves its fields unset.
            If dsRecibo.Tables("recibos").Rows.Count > 0 Then
                LookUpEdit1.EditValue = dsRecibo.Tables("recibos").Rows(0)("chaverecibo")
                txtTitulo.Text = dsRecibo.Tables("recibos").Rows(0)("titulorecibo")
                txtObs.Text = dsRecibo.Tables("recibos").Rows(0)("obsrecibo")
            End If

            If dsRecibo.Tables("a_banco").Rows.Count > 0 Then cmbBanco.EditValue = dsRecibo.Tables("a_banco").Rows(0)("codigo")
            If dsRecibo.Tables("cp_formapagto").Rows.Count > 0 Then cmbForma.EditValue = dsRecibo.Tables("cp_formapagto").Rows(0)("codigo")

            fraCheque.Visible = False

            ' Copies number, due date and amount from the installment row at the index wn_linhadev
            ' returns for that form's grid.
            With frmAlteraParcelaCliente.DsFinanceiroSeguro.seg_parcelas.Rows(wn_linhadev(frmAlteraParcelaCliente.GridView1))

                txtNParcela.Text = .Item("nparcela")
                dtVence.EditValue = .Item("dtvencimento")
                calValor.Value = .Item("valor")

            End With

            txtNtitulo.Text = stFinanceiro.numerotitulo
            txtAgencia.Text = ""
            txtConta.Text = ""
            txtCheque.Text = ""

            ' Called directly because the cmbForma handler skips its work while wl_primeira is
            ' True.
            verifica_forma_cheque()

        End If

        wl_primeira = False

    End Sub

    ''' <summary>
    ''' Returns True only when the service sent back at least one table; any exception is caught,
    ''' the waiting indicator is closed and the message shown. dsRecibo is replaced by the returned
    ''' DataSet.
    ''' </summary>
    Function carrega_dataset()

        dsRecibo.Tables.Clear()

        Try

            Call exibir_aguardando()

            ' Access type "D" uses webservicelocal; any other value uses a SOAP client from
            ' criar_obj_web(0). Both get the same arguments.
            If wc_tipoacesso = "D" Then
                '  Chama WebService
                dsRecibo = webservicelocal.frmImprimeRecibo_CarregaTabelas(wc_wregcliente, stProposta.codcli, True)
            Else
                'Chama Web Disk
                Dim servico As New webSyteLio.ServiceSoapClient
                servico = criar_obj_web(0)
                dsRecibo = servico.frmImprimeRecibo_CarregaTabelas(wc_wregcliente, stProposta.codcli, True)
            End If

            Call fechar_aguardando()

            If dsRecibo.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The binding sources feed the lookup lists for receipt model, bank and payment form.
            RecibosBindingSource.DataSource = dsRecibo.Tables("recibos")
            AbancoBindingSource.DataSource = dsRecibo.Tables("a_banco")
            CpformapagtoBindingSource.DataSource = dsRecibo.Tables("cp_formapagto")

            Return True

        Catch ex As Exception

            Call fechar_aguardando()

            Call erro_comum(ex.Message)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Clears DsImp.recibo and appends rows in a fixed order: PROPOSTA, APÓLICE, PRODUTOR, CIDADE,
    ''' DATA, CPF or CNPJ, ASSINADO POR, RG RECEBEDOR, ENDEREÇO, TELEFONES. The first argument sets
    ''' each row's starting ok flag; PRODUTOR and RG RECEBEDOR start unchecked. Returns True in
    ''' every path.
    ''' </summary>
    Public Function carrega_grid() As Boolean

        Dim wn_k As Integer
        Dim wc_telefones As String = ""

        DsImp.recibo.Rows.Clear()

        ' Tab 0 reads tbArquivoDeSeguros through GridView2, any other tab tbHistoricoPropostas
        ' through GridView3; cmdConfirma uses the same test, so both read the same policy row.
        If frmPastas.XtraTabControl1.SelectedTabPageIndex = 0 Then

            With frmPastas.tbArquivoDeSeguros.Rows(wn_linhadev(frmPastas.GridView2))
                cria_linha_dsImpRecibo(True, "PROPOSTA", .Item("nproposta"))
                cria_linha_dsImpRecibo(True, "APÓLICE", .Item("napolice"))
                cria_linha_dsImpRecibo(False, "PRODUTOR", .Item("nome_produtor"))
            End With

        Else

            With frmPastas.tbHistoricoPropostas.Rows(wn_linhadev(frmPastas.GridView3))
                cria_linha_dsImpRecibo(True, "PROPOSTA", .Item("nproposta"))
                cria_linha_dsImpRecibo(True, "APÓLICE", .Item("napolice"))
                cria_linha_dsImpRecibo(False, "PRODUTOR", .Item("nome_produtor"))

            End With

        End If

        cria_linha_dsImpRecibo(True, "CIDADE", Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("cidade")))

        cria_linha_dsImpRecibo(True, "DATA", format_data(Today))

        ' codpessoa 1 gives a row labelled stRegiao.literal_cpf, any other value one labelled
        ' literal_cnpj. cmdConfirma looks these rows up by the same labels.
        With dsRecibo.Tables("clientes").Rows(0)
            If .Item("codpessoa") = 1 Then
                cria_linha_dsImpRecibo(True, stRegiao.literal_cpf, .Item("cpf"))
            Else
                cria_linha_dsImpRecibo(True, stRegiao.literal_cnpj, .Item("cnpj"))
            End If

            cria_linha_dsImpRecibo(True, "ASSINADO POR", Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome")))

            cria_linha_dsImpRecibo(False, "RG RECEBEDOR", "")
        End With

        ' Without an address or phone row, the field is still added, unchecked and empty, so
        ' lookups by label still find it.
        If dsRecibo.Tables("endereco").Rows.Count <> 0 Then

            With dsRecibo.Tables("endereco").Rows(0)
                cria_linha_dsImpRecibo(True, "ENDEREÇO", .Item("endereco") & " " & .Item("bairro") & " " & .Item("cidade") & " " & .Item("estado") & " " & .Item("cep"))
            End With

        Else
            cria_linha_dsImpRecibo(False, "ENDEREÇO", "")
        End If

        If dsRecibo.Tables("fones").Rows.Count <> 0 Then

            ' Each phone adds "descricao: fone " and the final Trim drops the trailing space; rows
            ' ("A","1") and ("B","2") give "A: 1 B: 2".
            For wn_k = 0 To dsRecibo.Tables("fones").Rows.Count - 1
                With dsRecibo.Tables("fones").Rows(wn_k)
                    wc_telefones = wc_telefones & Trim(.Item("descricao")) & ": " & Trim(.Item("fone")) & " "
                End With
            Next

            wc_telefones = Trim(wc_telefones)

            cria_linha_dsImpRecibo(True, "TELEFONES", wc_telefones)

        Else
            cria_linha_dsImpRecibo(False, "TELEFONES", "")
        End If

        Return True

    End Function

    ''' <summary>
    ''' Adds an empty row, then fills the last row, which is the one just added. Always returns
    ''' True.
    ''' </summary>
    Function cria_linha_dsImpRecibo(wl_marca As Boolean, wc_campo As String, wc_descricao As String) As Boolean

        DsImp.recibo.Rows.Add()

        With DsImp.recibo.Rows(DsImp.recibo.Rows.Count - 1)
            .Item("ok") = wl_marca
            .Item("campo") = wc_campo
            .Item("descricao") = wc_descricao
        End With

        Return True

    End Function

    ''' <summary>
    ''' Linear search by label: the first match wins, and "" is returned when no row has that label.
    ''' </summary>
    Function retorna_conteudo_campo(wc_campo As String) As String

        Dim wn_k As Integer

        retorna_conteudo_campo = ""

        For wn_k = 0 To DsImp.recibo.Rows.Count - 1

            With DsImp.recibo.Rows(wn_k)

                If wc_campo = .Item("campo") Then
                    retorna_conteudo_campo = .Item("descricao")
                    Exit Function
                End If

            End With

        Next

    End Function

    ''' <summary>
    ''' Same search as retorna_conteudo_campo, but returns the ok flag, or False when the label is
    ''' absent.
    ''' </summary>
    Function retorna_check_campo(wc_campo As String) As Boolean

        Dim wn_k As Integer

        retorna_check_campo = False

        For wn_k = 0 To DsImp.recibo.Rows.Count - 1

            With DsImp.recibo.Rows(wn_k)

                If wc_campo = .Item("campo") Then
                    retorna_check_campo = .Item("ok")
                    Exit Function
                End If

            End With

        Next

    End Function

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged

        If wl_primeira Then Exit Sub

        ' ItemIndex is -1 when nothing is selected; otherwise it is used as the row index into
        ' recibos.
        If LookUpEdit1.ItemIndex < 0 Then Exit Sub

        txtTitulo.Text = dsRecibo.Tables("recibos").Rows(LookUpEdit1.ItemIndex)("titulorecibo")
        txtObs.Text = dsRecibo.Tables("recibos").Rows(LookUpEdit1.ItemIndex)("obsrecibo")

    End Sub

    ''' <summary>
    ''' Compares the displayed text with "CHEQUE" untrimmed, while cmdConfirma trims it first.
    ''' Always returns True.
    ''' </summary>
    Function verifica_forma_cheque() As Boolean

        If cmbForma.Text = "CHEQUE" Then
            fraCheque.Visible = True
        Else
            fraCheque.Visible = False
        End If

        Return True

    End Function

    Private Sub cmbForma_EditValueChanged(sender As Object, e As EventArgs) Handles cmbForma.EditValueChanged

        If wl_primeira Then Exit Sub

        verifica_forma_cheque()

    End Sub

    Private Sub cmdConfirma_Click_1(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim dsRenovacoes1 As New dsRenovacoes
        Dim wc_string As String
        Dim rpt As rptReciboPagParcela
        Dim wc_endereco As String

        ' The new DataSet gets a single row, and every assignment below targets Rows(0).
        dsRenovacoes1.reciboapolice.Rows.Add()

        dsRenovacoes1.reciboapolice.Rows(0)("nome") = dsRecibo.Tables("clientes").Rows(0)("nome")

        ' A person (codpessoa 1) gets the CPF text and, when checked, the RG; any other codpessoa
        ' gets the CNPJ text and no RG.
        If dsRecibo.Tables("clientes").Rows(0)("codpessoa") = 1 Then
            dsRenovacoes1.reciboapolice.Rows(0)("cpf") = retorna_conteudo_campo(stRegiao.literal_cpf)
            If retorna_check_campo("RG RECEBEDOR") Then
                dsRenovacoes1.reciboapolice.Rows(0)("rg") = retorna_conteudo_campo("RG RECEBEDOR")
            End If
        Else
            dsRenovacoes1.reciboapolice.Rows(0)("cpf") = retorna_conteudo_campo(stRegiao.literal_cnpj)
        End If

        If frmPastas.XtraTabControl1.SelectedTabPageIndex = 0 Then

            With frmPastas.tbArquivoDeSeguros.Rows(wn_linhadev(frmPastas.GridView2))

                ' When renovar is False, vigencia is "A PARTIR DE: " plus the start date;
                ' otherwise it is "start a end".
                If Not .Item("renovar") Then
                    dsRenovacoes1.reciboapolice.Rows(0)("vigencia") = "A PARTIR DE: " & format_data(.Item("DTINICIOVIG"))
                Else
                    dsRenovacoes1.reciboapolice.Rows(0)("vigencia") = format_data(.Item("DTINICIOVIG")) & " a " & format_data(.Item("DTFINALVIG"))
                End If

                dsRenovacoes1.reciboapolice.Rows(0)("descricao") = .Item("descricaoseguro")
                dsRenovacoes1.reciboapolice.Rows(0)("seguradora") = .Item("descricao_seguradora")
                dsRenovacoes1.reciboapolice.Rows(0)("ramo") = .Item("descricao_ramo")

            End With

        Else

            With frmPastas.tbHistoricoPropostas.Rows(wn_linhadev(frmPastas.GridView3))

                If Not .Item("renovar") Then
                    dsRenovacoes1.reciboapolice.Rows(0)("vigencia") = "A PARTIR DE: " & format_data(.Item("DTINICIOVIG"))
                Else
                    dsRenovacoes1.reciboapolice.Rows(0)("vigencia") = format_data(.Item("DTINICIOVIG")) & " a " & format_data(.Item("DTFINALVIG"))
                End If

                dsRenovacoes1.reciboapolice.Rows(0)("descricao") = .Item("descricaoseguro")
                dsRenovacoes1.reciboapolice.Rows(0)("seguradora") = .Item("descricao_seguradora")
                dsRenovacoes1.reciboapolice.Rows(0)("ramo") = .Item("descricao_ramo")

            End With
        End If

        ' Unchecked apolice and proposta become "", but unchecked cidade, data and nomeassina are
        ' left unset.
        If retorna_check_campo("APÓLICE") Then
            dsRenovacoes1.reciboapolice.Rows(0)("apolice") = retorna_conteudo_campo("APÓLICE")
        Else
            dsRenovacoes1.reciboapolice.Rows(0)("apolice") = ""
        End If

        If retorna_check_campo("PROPOSTA") Then
            dsRenovacoes1.reciboapolice.Rows(0)("proposta") = retorna_conteudo_campo("PROPOSTA")
        Else
            dsRenovacoes1.reciboapolice.Rows(0)("proposta") = ""
        End If

        If retorna_check_campo("CIDADE") Then
            dsRenovacoes1.reciboapolice.Rows(0)("cidade") = retorna_conteudo_campo("CIDADE")
        End If

        If retorna_check_campo("DATA") Then
            dsRenovacoes1.reciboapolice.Rows(0)("data") = retorna_conteudo_campo("DATA")
        End If

        If retorna_check_campo("ASSINADO POR") Then
            dsRenovacoes1.reciboapolice.Rows(0)("nomeassina") = retorna_conteudo_campo("ASSINADO POR")
        End If

        wc_string = ""

        ' Region 2 puts stRegiao.literal_moeda after the words; any other region prefixes "R$ ".
        ' The format uses the current culture's separators, so under Brazilian Portuguese 1234.5
        ' becomes "1.234,50". Extenso gets the absolute value, so a minus sign shows only in the
        ' figure.
        If stRegiao.codigo = 2 Then
            dsRenovacoes1.reciboapolice.Rows(0)("valor") = Format(calValor.Value, "###,###,##0.00") & vbNewLine & "(" & Extenso(Math.Abs(calValor.Value)) & ") " & stRegiao.literal_moeda
        Else
            dsRenovacoes1.reciboapolice.Rows(0)("valor") = "R$ " & Format(calValor.Value, "###,###,##0.00") & vbNewLine & "(" & Extenso(Math.Abs(calValor.Value)) & ")"
        End If

        dsRenovacoes1.reciboapolice.Rows(0)("vencimento") = format_data(dtVence.DateTime)

        dsRenovacoes1.reciboapolice.Rows(0)("parcela") = txtNParcela.Text

        dsRenovacoes1.reciboapolice.Rows(0)("titulo") = txtNtitulo.Text

        wc_string = Trim(cmbForma.Text)

        ' Bank, branch, account and cheque number are added on a second line only for the CHEQUE
        ' payment form.
        If wc_string = "CHEQUE" Then
            wc_string = wc_string & vbNewLine & "Banco: " & cmbBanco.Text & " - Agência: " & txtAgencia.Text & " - Conta: " & txtConta.Text & " - Nº do Cheque: " & txtCheque.Text
        End If

        dsRenovacoes1.reciboapolice.Rows(0)("forma") = wc_string

        rpt = New rptReciboPagParcela

        ' Any failure reading or decoding logo_imp is swallowed, so the report still shows, just
        ' without a logo.
        Try

            Dim bytearray As Byte() = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("logo_imp")
            Dim memstream As New System.IO.MemoryStream(bytearray)
            rpt.pctLogo.Image = System.Drawing.Image.FromStream(memstream)

        Catch caught As System.Exception

        End Try

        rpt.DataSource = dsRenovacoes1

        rpt.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - Página:"

        ' The producer name is added after the company name only when PRODUTOR is checked and not
        ' blank.
        If retorna_check_campo("PRODUTOR") And Trim(retorna_conteudo_campo("PRODUTOR")) <> "" Then
            rpt.lblCorretora.Text = (Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome"))) & " - " & Trim(retorna_conteudo_campo("PRODUTOR"))
        Else
            rpt.lblCorretora.Text = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome"))
        End If

        ' A person shows an "RG" caption with a bottom border on XrTableCell22; a company blanks
        ' the caption and removes the border. If the CPF or CNPJ row is unchecked, XrTableCell3
        ' and XrTableCell4 are disposed.
        If dsRecibo.Tables("clientes").Rows(0)("codpessoa") = 1 Then
            rpt.XrTableCell4.Text = stRegiao.literal_cpf
            rpt.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            rpt.XrTableCell24.Text = "RG"
            If Not retorna_check_campo(stRegiao.literal_cpf) Then
                rpt.XrTableCell3.Dispose()
                rpt.XrTableCell4.Dispose()
            End If
        Else
            rpt.XrTableCell4.Text = stRegiao.literal_cnpj
            rpt.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.None
            rpt.XrTableCell24.Text = ""
            If Not retorna_check_campo(stRegiao.literal_cnpj) Then
                rpt.XrTableCell3.Dispose()
                rpt.XrTableCell4.Dispose()
            End If
        End If

        rpt.lblTitulo.Text = txtTitulo.Text

        rpt.XrTableCell52.Text = txtObs.Text

        wc_endereco = ""

        ' Address and phones share one cell, separated by a line break when both are checked;
        ' either one alone is used as is.
        If retorna_check_campo("ENDEREÇO") = True Then
            wc_endereco = retorna_conteudo_campo("ENDEREÇO")
        End If

        If retorna_check_campo("TELEFONES") = True Then
            If wc_endereco = "" Then
                wc_endereco = retorna_conteudo_campo("TELEFONES")
            Else
                wc_endereco = wc_endereco & vbNewLine & retorna_conteudo_campo("TELEFONES")
            End If
        End If

        rpt.XrTableCell16.Text = Trim(wc_endereco)

        ' Only previews; printing is left to the preview window.
        rpt.ShowPreview()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Disposing closes the form without building a report.
        Me.Dispose()
    End Sub
End Class
