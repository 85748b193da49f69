' Fills the typed report dataset dsRel for printing a proposal's item sheet, using two sources:
' dsItem, which the carrega_* functions replace with tables fetched from either webservicelocal or
' a SOAP client, and ds, which supplies coverages, clauses and extra fields. monta_parte_fianca
' handles rental items from seg_itensaluguel and monta_parte_viagem handles travellers from
' seg_itensviagem. Both copy only items that verifica_item_marcado accepts. Each optional section
' runs only when its option editor holds "S". dsItem must already hold the tables a builder reads
' by name, so loading comes first. Builders only append rows and never clear dsRel, so calling one
' twice duplicates report rows.
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraScheduler.VCalendar
Imports DevExpress.XtraScheduler.Common
Imports DevExpress.XtraScheduler
Imports System.Security
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Office.Utils
Imports DevExpress.Office.PInvoke.Win32
Imports DevExpress.XtraRichEdit
Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Has no declared return type, so it returns Object; the result is always True. Every section
    ''' follows the same pattern: Rows.Add, then address the new row through Rows.Count - 1, so the
    ''' other dsRel rows are never touched.
    ''' </summary>
    Function monta_parte_fianca()

        Dim nLixo As Integer
        Dim aTextoCidade As String
        Dim aOutro As Double

        For nLixo = 0 To dsItem.Tables("seg_itensaluguel").Rows.Count - 1

            ' Only items marked for printing become item rows; the later sections below copy their
            ' rows without this check.
            If verifica_item_marcado(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("chaveitem")) Then

                dsRel.itens.Rows.Add()
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("chaveitem") = dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("chaveitem")
                ' Prefixes the item number with "ITEM Nº ". monta_parte_viagem stores the raw
                ' number instead.
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("nitem") = "ITEM Nº " & dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("nitem")

                ' Builds a one-line address from eight trimmed parts joined by single spaces. An
                ' empty part still adds its separator: with an empty complemento, "RUA", "X",
                ' "10", "", "CENTRO" gives "RUA X 10  CENTRO". The Trim below only strips the
                ' ends.
                aTextoCidade = Trim(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("tipologradouro"))
                aTextoCidade = aTextoCidade & " " & Trim(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("logradouro"))
                aTextoCidade = aTextoCidade & " " & Trim(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("numero"))
                aTextoCidade = aTextoCidade & " " & Trim(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("complemento"))
                aTextoCidade = aTextoCidade & " " & Trim(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("bairro"))
                aTextoCidade = aTextoCidade & " " & Trim(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("cidade"))
                aTextoCidade = aTextoCidade & " " & Trim(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("estado"))
                aTextoCidade = aTextoCidade & " " & Trim(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("cep"))
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("descr") = Trim(aTextoCidade)
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("descr") = dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("descr")


                ' IIf evaluates both branches. Only a residencial value equal to True yields
                ' "RESIDENCIAL"; every other value yields "COMERCIAL".
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("string1") = _
                                                     IIf(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("residencial") = True, "RESIDENCIAL", "COMERCIAL")

                ' Lease start and end dates pass through formatdatenull before they are stored in
                ' the report row.
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("dtinicio") = formatdatenull(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("dtinicioloca"))
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("dtfinal") = formatdatenull(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("dtfinalloca"))

            End If

        Next

        ' Copies every coverage row in ds, not only those of marked items. The coverage's "chave"
        ' goes into chaveitem so the report can relate it to an item. The amounts become strings
        ' with two decimals and group separators from the current culture: 1234567.5 prints as
        ' 1,234,567.50 under an English culture, and 0 prints as 0.00.
        If optCoberturas.EditValue = "S" Then
            For nLixo = 0 To ds.Tables("coberturas").Rows.Count - 1

                dsRel.coberturas.Rows.Add()
                dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1).Item("chaveitem") = ds.Tables("coberturas").Rows(nLixo).Item("chave")
                dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1).Item("descricao") = ds.Tables("coberturas").Rows(nLixo).Item("cobertura_descricao")
                dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1).Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(nLixo).Item("valoris"), "###,###,##0.00")
                dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1).Item("contribuicao") = Format(ds.Tables("coberturas").Rows(nLixo).Item("premio"), "###,###,##0.00")

            Next
        End If

        ' Collapses clause rows into one report row per run of equal "chave" values. aOutro holds
        ' the key of the current run and aTextoCidade accumulates "description; " for each clause.
        ' For keys 5,5,7 with texts A,B,C this emits (5,"A; B;") and (7,"C;"). Trim removes only
        ' the final space. Runs are detected only between neighbouring rows, so with keys 5,7,5
        ' key 5 gets two separate rows.
        aTextoCidade = ""
        aOutro = 0
        If optClausulas.EditValue = "S" Then
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                aOutro = ds.Tables("clausulas").Rows(0).Item("chave")
                aTextoCidade = ""
                For nLixo = 0 To ds.Tables("clausulas").Rows.Count - 1
                    If aOutro = ds.Tables("clausulas").Rows(nLixo).Item("chave") Then
                        aTextoCidade = aTextoCidade & ds.Tables("clausulas").Rows(nLixo).Item("clausula_descricao") & "; "
                    Else


                        ' A key change closes the previous run. Its text is written under the old
                        ' key before aOutro moves to the new key and the buffer restarts with the
                        ' current clause.
                        dsRel.clausulas.Rows.Add()
                        dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1).Item("chaveitem") = aOutro
                        dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1).Item("descricao") = Trim(aTextoCidade)
                        aOutro = ds.Tables("clausulas").Rows(nLixo).Item("chave")
                        aTextoCidade = ""
                        aTextoCidade = aTextoCidade & ds.Tables("clausulas").Rows(nLixo).Item("clausula_descricao") & "; "
                    End If

                Next

                ' The loop writes a run only when the key changes, so the last run is flushed
                ' here. The buffer is non-empty whenever the table had rows, because every clause
                ' appends "; ".
                If aTextoCidade <> "" Then
                    dsRel.clausulas.Rows.Add()
                    dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1).Item("chaveitem") = aOutro
                    dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1).Item("descricao") = Trim(aTextoCidade)
                End If
            End If
        End If

        ' Copies all landlord rows. codpessoa 1 takes the cpf column; any other value takes cnpj,
        ' and both go into the same cpfcnpj field.
        If optLocador.EditValue = "S" Then
            For nLixo = 0 To dsItem.Tables("seg_itenslocador").Rows.Count - 1
                dsRel.locador.Rows.Add()
                dsRel.locador.Rows(dsRel.locador.Rows.Count - 1).Item("chaveitem") = dsItem.Tables("seg_itenslocador").Rows(nLixo).Item("chaveitem")
                dsRel.locador.Rows(dsRel.locador.Rows.Count - 1).Item("nome") = dsItem.Tables("seg_itenslocador").Rows(nLixo).Item("nome")
                If dsItem.Tables("seg_itenslocador").Rows(nLixo).Item("codpessoa") = 1 Then
                    dsRel.locador.Rows(dsRel.locador.Rows.Count - 1).Item("cpfcnpj") = dsItem.Tables("seg_itenslocador").Rows(nLixo).Item("cpf")
                Else
                    dsRel.locador.Rows(dsRel.locador.Rows.Count - 1).Item("cpfcnpj") = dsItem.Tables("seg_itenslocador").Rows(nLixo).Item("cnpj")
                End If

            Next
        End If

        ' Tenant rows use the same codpessoa rule as landlords: 1 takes cpf, anything else takes
        ' cnpj.
        If optLocatario.EditValue = "S" Then
            For nLixo = 0 To dsItem.Tables("seg_itenslocatario").Rows.Count - 1
                dsRel.locatario.Rows.Add()
                dsRel.locatario.Rows(dsRel.locatario.Rows.Count - 1).Item("chaveitem") = dsItem.Tables("seg_itenslocatario").Rows(nLixo).Item("chaveitem")
                dsRel.locatario.Rows(dsRel.locatario.Rows.Count - 1).Item("nome") = dsItem.Tables("seg_itenslocatario").Rows(nLixo).Item("nome")
                If dsItem.Tables("seg_itenslocatario").Rows(nLixo).Item("codpessoa") = 1 Then
                    dsRel.locatario.Rows(dsRel.locatario.Rows.Count - 1).Item("cpfcnpj") = dsItem.Tables("seg_itenslocatario").Rows(nLixo).Item("cpf")
                Else
                    dsRel.locatario.Rows(dsRel.locatario.Rows.Count - 1).Item("cpfcnpj") = dsItem.Tables("seg_itenslocatario").Rows(nLixo).Item("cnpj")
                End If
            Next
        End If

        ' Real-estate agency rows follow the same codpessoa rule.
        If optImobiliaria.EditValue = "S" Then
            For nLixo = 0 To dsItem.Tables("seg_itensimobiliaria").Rows.Count - 1
                dsRel.imobiliaria.Rows.Add()
                dsRel.imobiliaria.Rows(dsRel.imobiliaria.Rows.Count - 1).Item("chaveitem") = dsItem.Tables("seg_itensimobiliaria").Rows(nLixo).Item("chaveitem")
                dsRel.imobiliaria.Rows(dsRel.imobiliaria.Rows.Count - 1).Item("nome") = dsItem.Tables("seg_itensimobiliaria").Rows(nLixo).Item("nome")
                If dsItem.Tables("seg_itensimobiliaria").Rows(nLixo).Item("codpessoa") = 1 Then
                    dsRel.imobiliaria.Rows(dsRel.imobiliaria.Rows.Count - 1).Item("cpfcnpj") = dsItem.Tables("seg_itensimobiliaria").Rows(nLixo).Item("cpf")
                Else
                    dsRel.imobiliaria.Rows(dsRel.imobiliaria.Rows.Count - 1).Item("cpfcnpj") = dsItem.Tables("seg_itensimobiliaria").Rows(nLixo).Item("cnpj")
                End If
            Next
        End If

        ' Extra fields with codtipo 1 print their text descricao. Any other type prints the
        ' formatted "data" column in the same descricao field.
        If optExtraItem.EditValue = "S" Then
            For nLixo = 0 To ds.Tables("item_campos").Rows.Count - 1

                dsRel.extraitem.Rows.Add()
                dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1).Item("chaveitem") = ds.Tables("item_campos").Rows(nLixo).Item("chave")
                dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1).Item("literal") = ds.Tables("item_campos").Rows(nLixo).Item("literal")
                If ds.Tables("item_campos").Rows(nLixo).Item("codtipo") = 1 Then
                    dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1).Item("descricao") = ds.Tables("item_campos").Rows(nLixo).Item("descricao")
                Else
                    dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1).Item("descricao") = formatdatenull(ds.Tables("item_campos").Rows(nLixo).Item("data"))
                End If
            Next
        End If

        ' Scans every rental item, marked or not, and skips those whose trimmed observations are
        ' empty.
        If optObsItem.EditValue = "S" Then
            For nLixo = 0 To dsItem.Tables("seg_itensaluguel").Rows.Count - 1
                If Trim(dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("observacoes")) <> "" Then

                    dsRel.obsitem.Rows.Add()
                    dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1).Item("chaveitem") = dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("chaveitem")
                    dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1).Item("descricao") = dsItem.Tables("seg_itensaluguel").Rows(nLixo).Item("observacoes")

                End If
            Next
        End If

        Return True


    End Function

    ''' <summary>
    ''' Returns True when dsItem was replaced by a dataset with at least one table. It returns False
    ''' after showing a message on an empty result or on any exception.
    ''' </summary>
    Function carrega_viagem(ByVal wn_chaveproposta As Integer) As Boolean

        ' Clearing comes first, so if the fetch throws, dsItem is left without tables rather than
        ' holding the previous proposal's data.
        dsItem.Tables.Clear()

        Try
            exibir_aguardando()

            ' When wc_tipoacesso is "D", the local webservicelocal object is called directly; any
            ' other value goes through the SOAP client that criar_obj_web(0) returns. Both calls
            ' take the client registration and the proposal key.
            If wc_tipoacesso = "D" Then
                dsItem = webservicelocal.dsFichaSeguroViagem(wc_wregcliente, wn_chaveproposta)
            Else
                Dim xi As New webSyteLio.ServiceSoapClient
                xi = criar_obj_web(0)
                dsItem = xi.dsFichaSeguroViagem(wc_wregcliente, wn_chaveproposta)
            End If

            fechar_aguardando()

            ' A reply with no tables counts as a failure, because the builders look up tables by
            ' name and would find none.
            If dsItem.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Mirrors monta_parte_fianca for travel proposals. Each marked traveller becomes an item row
    ''' holding personal data, and a companions section replaces the landlord, tenant and agency
    ''' sections. It returns True unconditionally.
    ''' </summary>
    Function monta_parte_viagem()
        Dim nLixo As Integer
        Dim aTextoCidade As String
        Dim aOutro As Double

        For nLixo = 0 To dsItem.Tables("seg_itensviagem").Rows.Count - 1

            If verifica_item_marcado(dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("chaveitem")) Then

                dsRel.itens.Rows.Add()
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("chaveitem") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("chaveitem")
                ' The item number is copied unchanged, without the "ITEM Nº " prefix the rental
                ' builder adds.
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("nitem") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("nitem")

                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("titular") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("nome")
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("titular") = dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("titular")
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("cpf") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("cpf")
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("rg") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("rg_numero")
                ' RG issue date and birth date go through formatdatenull; the other personal
                ' fields are copied as they arrive.
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("rgemissao") = formatdatenull(dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("rg_data"))
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("rgorgao") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("rg_orgao")
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("nascimento") = formatdatenull(dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("nascimento"))
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("sexo") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("sexo_descricao")
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("ecivil") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("ecivil_descricao")
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("mae") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("nomemae")
                ' The product goes into string1, the same report column the rental builder fills
                ' with RESIDENCIAL or COMERCIAL.
                dsRel.itens.Rows(dsRel.itens.Rows.Count - 1).Item("string1") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("produto")

            End If

        Next

        ' Same coverage copy as the rental builder: all rows, with amounts formatted to two
        ' decimals in the current culture.
        If optCoberturas.EditValue = "S" Then
            For nLixo = 0 To ds.Tables("coberturas").Rows.Count - 1

                dsRel.coberturas.Rows.Add()
                dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1).Item("chaveitem") = ds.Tables("coberturas").Rows(nLixo).Item("chave")
                dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1).Item("descricao") = ds.Tables("coberturas").Rows(nLixo).Item("cobertura_descricao")
                dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1).Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(nLixo).Item("valoris"), "###,###,##0.00")
                dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1).Item("contribuicao") = Format(ds.Tables("coberturas").Rows(nLixo).Item("premio"), "###,###,##0.00")

            Next
        End If

        ' Same clause grouping as the rental builder: consecutive rows sharing a "chave" are
        ' joined with "; " into one row per run, and the last run is flushed after the loop.
        aTextoCidade = ""
        aOutro = 0
        If optClausulas.EditValue = "S" Then
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                aOutro = ds.Tables("clausulas").Rows(0).Item("chave")
                aTextoCidade = ""
                For nLixo = 0 To ds.Tables("clausulas").Rows.Count - 1
                    If aOutro = ds.Tables("clausulas").Rows(nLixo).Item("chave") Then
                        aTextoCidade = aTextoCidade & ds.Tables("clausulas").Rows(nLixo).Item("clausula_descricao") & "; "
                    Else


                        dsRel.clausulas.Rows.Add()
                        dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1).Item("chaveitem") = aOutro
                        dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1).Item("descricao") = Trim(aTextoCidade)
                        aOutro = ds.Tables("clausulas").Rows(nLixo).Item("chave")
                        aTextoCidade = ""
                        aTextoCidade = aTextoCidade & ds.Tables("clausulas").Rows(nLixo).Item("clausula_descricao") & "; "
                    End If

                Next

                If aTextoCidade <> "" Then
                    dsRel.clausulas.Rows.Add()
                    dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1).Item("chaveitem") = aOutro
                    dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1).Item("descricao") = Trim(aTextoCidade)
                End If
            End If
        End If

        ' Copies every companion row, linked to its traveller through chaveitem, without checking
        ' whether that traveller is marked. The dates are formatted the same way as the
        ' traveller's own.
        If optAcompanhante.EditValue = "S" Then
            For nLixo = 0 To dsItem.Tables("seg_itensacompanhante").Rows.Count - 1
                dsRel.acompanhante.Rows.Add()
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("chaveitem") = dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("chaveitem")
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("relacao") = dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("relacao_descricao")
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("nome") = dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("nome")
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("cpf") = dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("cpf")
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("rg") = dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("rg_numero")
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("rgemissao") = formatdatenull(dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("rg_data"))
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("rgorgao") = dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("rg_orgao")
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("nascimento") = formatdatenull(dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("nascimento"))
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("sexo") = dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("sexo_descricao")
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("ecivil") = dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("ecivil_descricao")
                dsRel.acompanhante.Rows(dsRel.acompanhante.Rows.Count - 1).Item("mae") = dsItem.Tables("seg_itensacompanhante").Rows(nLixo).Item("nomemae")
            Next
        End If

        ' Same extra-field rule as the rental builder: codtipo 1 prints the text, any other type
        ' prints the formatted date.
        If optExtraItem.EditValue = "S" Then
            For nLixo = 0 To ds.Tables("item_campos").Rows.Count - 1

                dsRel.extraitem.Rows.Add()
                dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1).Item("chaveitem") = ds.Tables("item_campos").Rows(nLixo).Item("chave")
                dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1).Item("literal") = ds.Tables("item_campos").Rows(nLixo).Item("literal")
                If ds.Tables("item_campos").Rows(nLixo).Item("codtipo") = 1 Then
                    dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1).Item("descricao") = ds.Tables("item_campos").Rows(nLixo).Item("descricao")
                Else
                    dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1).Item("descricao") = formatdatenull(ds.Tables("item_campos").Rows(nLixo).Item("data"))
                End If

            Next
        End If

        ' Observations come from every traveller row, marked or not, and blank texts are skipped
        ' after Trim.
        If optObsItem.EditValue = "S" Then
            For nLixo = 0 To dsItem.Tables("seg_itensviagem").Rows.Count - 1
                If Trim(dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("observacoes")) <> "" Then

                    dsRel.obsitem.Rows.Add()
                    dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1).Item("chaveitem") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("chaveitem")
                    dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1).Item("descricao") = dsItem.Tables("seg_itensviagem").Rows(nLixo).Item("observacoes")

                End If
            Next
        End If
        Return True

    End Function

    ''' <summary>
    ''' Same load sequence as carrega_viagem, but calls dsFichaSeguroConsorcio. It shares the same
    ''' wc_tipoacesso switch, the empty-result check and the False result on any exception.
    ''' </summary>
    Function carrega_consorcio(ByVal wn_chaveproposta As Integer) As Boolean

        dsItem.Tables.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsItem = webservicelocal.dsFichaSeguroConsorcio(wc_wregcliente, wn_chaveproposta)
            Else
                Dim xi As New webSyteLio.ServiceSoapClient
                xi = criar_obj_web(0)
                dsItem = xi.dsFichaSeguroConsorcio(wc_wregcliente, wn_chaveproposta)
            End If

            fechar_aguardando()

            If dsItem.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


End Class
