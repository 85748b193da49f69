' Copies the loaded proposal and client data in ds into the report dataset dsRel. The rows cover
' the proposal cover, the person or company block, contacts, instalments, premiums, commission
' instalments, extra fields, observations and the signature block. Each optional block is switched
' on or off by an option editor on the form. carrega_auto fetches the dsItem dataset, either from
' a local service object or through a SOAP client, while showing a wait indicator.
' verifica_item_marcado tells whether an item key is ticked in dsInicialFicha. monta_parte_comum
' needs ds already filled, with at least one row in seg_proposta and in clientes.
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraReports.UI
Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills dsRel by appending rows to its tables. The single-row sections (capa, clientepf,
    ''' clientepj, obsproposta) are read back at index 0, so they must be empty on entry, or the
    ''' values overwrite a row that already exists. The function always returns True once it reaches
    ''' the end. Any missing table or column surfaces as an exception to the caller.
    ''' </summary>
    Function monta_parte_comum() As Object

        Dim i As Integer
        ' wc_literal is a scratch buffer shared by the address loop and then the phone loop.
        ' wn_num holds the running total of one premium row.
        Dim wc_literal As String
        Dim wn_num As Double
        Dim lMostra As Boolean

        dsRel.capa.Rows.Add()

        ' Index 0 is the row just added only when capa was empty before the call.
        Dim w_lin As DataRow = dsRel.capa.Rows(0)
        '############## CAPA ##############
        If ds.Tables("seg_proposta").Rows(0).Item("renovar") = False Then
            w_lin.Item("vigencia") = "A PARTIR DE" + Chr(13) + Chr(10) + Rotinas.format_data(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig"))
        Else
            w_lin.Item("vigencia") = Rotinas.format_data(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig")) + Chr(13) + Chr(10) +
                                      Rotinas.format_data(ds.Tables("seg_proposta").Rows(0).Item("dtfinalvig"))
        End If
        w_lin.Item("emissao") = Rotinas.format_data(ds.Tables("seg_proposta").Rows(0).Item("dtemissao"))
        ' The form-level wc_numeropasta is set only for a non-null, non-blank folder number.
        ' Otherwise it keeps whatever value it already had.
        If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) Then
            If Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) <> "" Then
                wc_numeropasta = Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta"))
            End If
        End If

        ' Proposal type codes up to 2 show only their description. Higher codes add the
        ' endorsement type on a second line, and add cmp_endosso on a third line when it is not
        ' empty.
        If ds.Tables("seg_proposta").Rows(0).Item("cod_tipoproposta") <= 2 Then
            w_lin.Item("tipoproposta") = ds.Tables("seg_proposta").Rows(0).Item("tipoproposta_descricao")
        Else
            w_lin.Item("tipoproposta") = ds.Tables("seg_proposta").Rows(0).Item("tipoproposta_descricao") & Chr(13) + Chr(10) &
                                     ds.Tables("seg_proposta").Rows(0).Item("tipoendosso_descricao")
            If ds.Tables("seg_proposta").Rows(0).Item("cmp_endosso") <> "" Then
                w_lin.Item("tipoproposta") = w_lin.Item("tipoproposta") & Chr(13) + Chr(10) &
                                         ds.Tables("seg_proposta").Rows(0).Item("cmp_endosso")
            End If
        End If


        w_lin.Item("produtor") = ds.Tables("seg_proposta").Rows(0).Item("nome_produtor")
        ' The seguradora cell stacks the ramo description above the insurer name. The ramo is also
        ' stored alone in its own column.
        w_lin.Item("seguradora") = ds.Tables("seg_proposta").Rows(0).Item("ramo_descricao") & Chr(13) + Chr(10) &
                                  ds.Tables("seg_proposta").Rows(0).Item("seguradora_descricao")
        w_lin.Item("ramo") = ds.Tables("seg_proposta").Rows(0).Item("ramo_descricao")
        w_lin.Item("nproposta") = ds.Tables("seg_proposta").Rows(0).Item("nproposta")
        w_lin.Item("napolice") = ds.Tables("seg_proposta").Rows(0).Item("napolice")
        w_lin.Item("nendosso") = ds.Tables("seg_proposta").Rows(0).Item("nendosso")

        ' A blank client code prints the name alone; otherwise the cell reads "code - name".
        If Trim(ds.Tables("clientes").Rows(0).Item("codigocliente")) = "" Then
            w_lin.Item("nomecliente") = ds.Tables("clientes").Rows(0).Item("nome")
        Else
            w_lin.Item("nomecliente") = Trim(ds.Tables("clientes").Rows(0).Item("codigocliente")) + " - " & ds.Tables("clientes").Rows(0).Item("nome")
        End If
        ' codpessoa 1 selects the CPF here and the person block below. Any other value selects the
        ' CNPJ and the company block.
        If ds.Tables("clientes").Rows(0).Item("codpessoa") = 1 Then
            w_lin.Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cpf")
        Else
            w_lin.Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cnpj")
        End If
        w_lin.Item("descricaogrupo") = ds.Tables("seg_proposta").Rows(0).Item("grupo_descricao")
        ' Setting the variable to Nothing only drops the local reference; the row stays in
        ' dsRel.capa.
        w_lin = Nothing

        If ds.Tables("clientes").Rows(0).Item("codpessoa") = 1 Then
            '############## CLIENTE - PF ##############
            dsRel.clientepf.Rows.Add()
            Dim wPf As DataRow = dsRel.clientepf.Rows(0)
            wPf.Item("nascimento") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0).Item("nascimento"))
            wPf.Item("documento") = ds.Tables("clientes").Rows(0).Item("rg_numero")
            wPf.Item("tipodoc") = ds.Tables("clientes").Rows(0).Item("tipodoc_descricao")
            wPf.Item("emissao") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0).Item("rg_data"))
            wPf.Item("orgao") = ds.Tables("clientes").Rows(0).Item("rg_orgao")
            wPf.Item("sexo") = ds.Tables("clientes").Rows(0).Item("sexo_descricao")
            wPf.Item("ecivil") = ds.Tables("clientes").Rows(0).Item("ecivil_descricao")
            wPf.Item("cnh") = ds.Tables("clientes").Rows(0).Item("cnh_numero")
            wPf.Item("validade") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0).Item("cnh_validade"))
            wPf.Item("categoria") = ds.Tables("clientes").Rows(0).Item("cnh_categoria")
            wPf.Item("primeiracnh") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0).Item("cnh_primeira"))
            wPf.Item("renda") = ds.Tables("clientes").Rows(0).Item("renda_descricao")
            wPf.Item("profissao") = ds.Tables("clientes").Rows(0).Item("profissao_descricao")
            wPf = Nothing
        Else
            dsRel.clientepj.Rows.Add()
            Dim wPj As DataRow = dsRel.clientepj.Rows(0)
            wPj.Item("contato") = ds.Tables("clientes").Rows(0).Item("contato")
            wPj = Nothing
        End If

        ' optEnderecos value "N" skips addresses, and "P" keeps only rows whose padrao is True.
        ' Any other value keeps every address.
        If optEnderecos.EditValue <> "N" Then
            For i = 0 To ds.Tables("clientes_enderecos").Rows.Count - 1
                lMostra = False
                If optEnderecos.EditValue = "P" Then
                    If ds.Tables("clientes_enderecos").Rows(i).Item("padrao") = True Then lMostra = True
                Else
                    lMostra = True
                End If
                If lMostra Then
                    dsRel.contatos.Rows.Add()
                    Dim [wEnd] As DataRow = dsRel.contatos.Rows(dsRel.contatos.Rows.Count - 1)
                    ' Each address shown becomes one contatos row labelled "END. " plus the
                    ' address type.
                    [wEnd].Item("literal") = "END. " + Trim(ds.Tables("clientes_enderecos").Rows(i).Item("tipoendereco_descricao"))
                    wc_literal = Trim(ds.Tables("clientes_enderecos").Rows(i).Item("endereco"))
                    ' The parts are trimmed one by one and then joined with single spaces, and
                    ' only the outer ends are trimmed at the end. A blank bairro therefore leaves
                    ' two spaces, as in "Rua A  Cidade UF 00000".
                    wc_literal = wc_literal + " " + Trim(ds.Tables("clientes_enderecos").Rows(i).Item("bairro"))
                    wc_literal = wc_literal + " " + Trim(ds.Tables("clientes_enderecos").Rows(i).Item("cidade"))
                    wc_literal = wc_literal + " " + Trim(ds.Tables("clientes_enderecos").Rows(i).Item("estado"))
                    wc_literal = wc_literal + " " + Trim(ds.Tables("clientes_enderecos").Rows(i).Item("cep"))
                    [wEnd].Item("descricao") = Trim(wc_literal)
                    [wEnd] = Nothing
                End If
            Next
        End If

        ' All phones go into a single contatos row as "type: number" entries separated by two
        ' spaces. The trailing separator is trimmed off, and no row is added when the client has
        ' no phones.
        If optFones.EditValue = "S" Then
            wc_literal = ""
            For i = 0 To ds.Tables("clientes_fones").Rows.Count - 1
                wc_literal = wc_literal &
                             ds.Tables("clientes_fones").Rows(i).Item("tipofone_descricao") & ": " &
                             ds.Tables("clientes_fones").Rows(i).Item("fone") & "  "
            Next
            If wc_literal <> "" Then
                dsRel.contatos.Rows.Add()
                Dim wCont As DataRow = dsRel.contatos.Rows(dsRel.contatos.Rows.Count - 1)
                wCont.Item("literal") = "TELEFONES"
                wCont.Item("descricao") = Trim(wc_literal)
                wCont = Nothing
            End If
        End If
        ' Unlike phones, each internet entry gets its own contatos row, labelled with its type.
        If optEmails.EditValue = "S" Then
            For i = 0 To ds.Tables("clientes_internet").Rows.Count - 1
                dsRel.contatos.Rows.Add()
                Dim wCont As DataRow = dsRel.contatos.Rows(dsRel.contatos.Rows.Count - 1)
                wCont.Item("literal") = ds.Tables("clientes_internet").Rows(i).Item("tipointernet_descricao")
                wCont.Item("descricao") = ds.Tables("clientes_internet").Rows(i).Item("internet")
                wCont = Nothing
            Next
        End If

        ' The first pass writes the payment description into ds.seg_parcelas itself, calling
        ' descricao_forma_pagto with the row index i together with the form-of-payment, bank and
        ' card-brand tables.
        If optParcelas.EditValue = "S" Then
            For i = 0 To ds.Tables("seg_parcelas").Rows.Count - 1
                With ds
                    .Tables("seg_parcelas").Rows(i).Item("descricao") =
                         descricao_forma_pagto(.Tables("seg_parcelas"), .Tables("seg_formapag"), .Tables("a_banco"), .Tables("a_bandeiracartao"), i)
                End With
            Next
            ' AcceptChanges commits the written descriptions, so these rows are no longer marked
            ' as modified in ds.
            ds.Tables("seg_parcelas").AcceptChanges()

            ' The second pass copies each instalment, with the description just computed, into
            ' dsRel.parcelas.
            For i = 0 To ds.Tables("seg_parcelas").Rows.Count - 1
                dsRel.parcelas.Rows.Add()
                Dim wPar As DataRow = dsRel.parcelas.Rows(dsRel.parcelas.Rows.Count - 1)
                wPar.Item("parcela") = ds.Tables("seg_parcelas").Rows(i).Item("nparcela")
                wPar.Item("vencimento") = Rotinas.formatdatenull(ds.Tables("seg_parcelas").Rows(i).Item("dtvencimento"))
                ' The pattern gives thousands grouping and two decimals using the current culture.
                ' For example, 1234.5 becomes "1,234.50" under en-US and "1.234,50" under pt-BR.
                wPar.Item("valor") = Format(ds.Tables("seg_parcelas").Rows(i).Item("valor"), "###,###,##0.00")
                wPar.Item("forma") = ds.Tables("seg_parcelas").Rows(i).Item("descricao")
                wPar = Nothing
            Next
        End If
        ' The total premium is the net premium plus custoapolice, adicional and iof, plus fga only
        ' when stRegiao.codigo is 2. desconto, comissaotrab, impostoretido and valorcomissao are
        ' shown but not added to the total.
        If optPremios.EditValue = "S" Then
            For i = 0 To ds.Tables("com_cabec").Rows.Count - 1
                dsRel.premios.Rows.Add()
                Dim wC As DataRow = dsRel.premios.Rows(dsRel.premios.Rows.Count - 1)
                ' The total is reset for each row, so one premium row never carries into the next.
                wn_num = 0
                ' When premioliquido is 0, parcelacalculo is used in its place. For example, with
                ' parcelacalculo 1000, custoapolice 50, adicional 0, iof 77.08 and fga 10, region
                ' 2 gives 1137.08 and any other region gives 1127.08.
                If ds.Tables("com_cabec").Rows(i).Item("premioliquido") = 0 Then
                    wC.Item("premioliquido") = Format(ds.Tables("com_cabec").Rows(i).Item("parcelacalculo"), "###,###,##0.00")
                    wn_num = wn_num + ds.Tables("com_cabec").Rows(i).Item("parcelacalculo")
                Else
                    wC.Item("premioliquido") = Format(ds.Tables("com_cabec").Rows(i).Item("premioliquido"), "###,###,##0.00")
                    wn_num = wn_num + ds.Tables("com_cabec").Rows(i).Item("premioliquido")
                End If
                wC.Item("ca") = Format(ds.Tables("com_cabec").Rows(i).Item("custoapolice"), "###,###,##0.00")
                wC.Item("adicional") = Format(ds.Tables("com_cabec").Rows(i).Item("adicional"), "###,###,##0.00")
                wC.Item("iof") = Format(ds.Tables("com_cabec").Rows(i).Item("iof"), "###,###,##0.00")
                wC.Item("fga") = Format(ds.Tables("com_cabec").Rows(i).Item("fga"), "###,###,##0.00")
                wC.Item("desconto") = Format(ds.Tables("com_cabec").Rows(i).Item("desconto"), "###,###,##0.00")
                wC.Item("comissaotrab") = Format(ds.Tables("com_cabec").Rows(i).Item("comissaotrab"), "###,###,##0.00")
                wC.Item("imposto") = Format(ds.Tables("com_cabec").Rows(i).Item("impostoretido"), "###,###,##0.00")
                ' The commission instalment count uses a pattern without decimals.
                wC.Item("parcelas") = Format(ds.Tables("com_cabec").Rows(i).Item("qtd_comissao"), "###,###,##0")
                wC.Item("comissaototal") = Format(ds.Tables("com_cabec").Rows(i).Item("valorcomissao"), "###,###,##0.00")
                wn_num = wn_num + ds.Tables("com_cabec").Rows(i).Item("custoapolice")
                wn_num = wn_num + ds.Tables("com_cabec").Rows(i).Item("adicional")
                wn_num = wn_num + ds.Tables("com_cabec").Rows(i).Item("iof")
                If VariaveisPublicas.stRegiao.codigo = 2 Then wn_num = wn_num + ds.Tables("com_cabec").Rows(i).Item("fga")
                wC.Item("premiototal") = Format(wn_num, "###,###,##0.00")
                wC = Nothing
            Next
        End If
        If optParcelasComissao.EditValue = "S" Then
            ' Each commission instalment row carries its number, expected date and expected value.
            For i = 0 To ds.Tables("com_parcelas").Rows.Count - 1
                dsRel.comissoespessoas.Rows.Add()
                Dim wPar As DataRow = dsRel.comissoespessoas.Rows(dsRel.comissoespessoas.Rows.Count - 1)
                wPar.Item("parcela") = ds.Tables("com_parcelas").Rows(i).Item("nparcela")
                wPar.Item("vencimento") = Rotinas.formatdatenull(ds.Tables("com_parcelas").Rows(i).Item("dtprevista"))
                wPar.Item("valor") = Format(ds.Tables("com_parcelas").Rows(i).Item("vlprevisto"), "###,###,##0.00")
                wPar = Nothing
            Next
        End If
        If optExtraCapa.EditValue = "S" Then
            For i = 0 To ds.Tables("capa_campos").Rows.Count - 1
                dsRel.extraproposta.Rows.Add()
                Dim wEx As DataRow = dsRel.extraproposta.Rows(dsRel.extraproposta.Rows.Count - 1)
                wEx.Item("literal") = ds.Tables("capa_campos").Rows(i).Item("literal")
                ' codtipo 1 prints the text field. Any other codtipo prints the formatted date
                ' field instead.
                If ds.Tables("capa_campos").Rows(i).Item("codtipo") = 1 Then
                    wEx.Item("descricao") = ds.Tables("capa_campos").Rows(i).Item("descricao")
                Else
                    wEx.Item("descricao") = Rotinas.formatdatenull(ds.Tables("capa_campos").Rows(i).Item("data"))
                End If
                wEx = Nothing
            Next
        End If
        If optObsCapa.EditValue = "S" Then
            ' An observation that is blank after trimming adds no obsproposta row at all.
            If Trim(ds.Tables("seg_proposta").Rows(0).Item("obs")) = "" Then
            Else
                dsRel.obsproposta.Rows.Add()
                Dim wEx As DataRow = dsRel.obsproposta.Rows(0)
                wEx.Item("descricao") = ds.Tables("seg_proposta").Rows(0).Item("obs")
                wEx = Nothing
            End If
        End If

        ' The signature row is always added, whatever the options. It carries the city from row 0
        ' of the brokerage parameters and today's date.
        dsRel.assina.Rows.Add()
        Dim wAs As DataRow = dsRel.assina.Rows(dsRel.assina.Rows.Count - 1)
        wAs.Item("local") = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("cidade")
        wAs.Item("data") = Rotinas.format_data(Today)
        ' With the option "S" the client's name is printed under the signature line. Otherwise a
        ' generic label for the insured or legal representative is printed.
        If optAssinatura.EditValue = "S" Then
            wAs.Item("cliente") = ds.Tables("clientes").Rows(0).Item("nome")
        Else
            wAs.Item("cliente") = "Assinatura do Segurado/Representante Legal"
        End If
        wAs = Nothing

        Return True
    End Function

    ''' <summary>
    ''' Clears dsItem and then replaces it with the dataset returned for the given proposal key.
    ''' Access type "D" calls webservicelocal. Any other value calls dsFichaSeguroAuto on the client
    ''' returned by criar_obj_web(0).
    ''' </summary>
    Function carrega_auto(wn_chaveproposta As Integer) As Boolean
        dsItem.Tables.Clear()
        Try
            Rotinas.exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsItem = webservicelocal.dsFichaSeguroAuto(wc_wregcliente, wn_chaveproposta)
            Else
                Dim C As New webSyteLio.ServiceSoapClient
                C = criar_obj_web(0)
                dsItem = C.dsFichaSeguroAuto(wc_wregcliente, wn_chaveproposta)
            End If
            Rotinas.fechar_aguardando()
            ' A returned dataset with no tables counts as a failure; the user is shown a message
            ' and False is returned.
            If dsItem.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            ' The wait indicator is closed before the error message, so it does not stay open
            ' behind the message.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' When stFichaSeguro.tipo is 1, looks up the item by chave in seg_itens and returns its ok
    ''' flag. The search stops at the first matching key, and a key that is not found gives False.
    ''' For any other tipo, every item counts as marked.
    ''' </summary>
    Function verifica_item_marcado(wn_chaveitem As Integer) As Boolean
        Dim i As Integer
        Verifica_item_marcado = False
        If stFichaSeguro.tipo = 1 Then
            For i = 0 To dsInicialFicha.Tables("seg_itens").Rows.Count - 1
                With dsInicialFicha.Tables("seg_itens").Rows(i)
                    If .Item("chave") = wn_chaveitem Then
                        If .Item("ok") = True Then Verifica_item_marcado = True
                        Exit For
                    End If
                End With
            Next
        Else
            Verifica_item_marcado = True
        End If
    End Function
End Class
