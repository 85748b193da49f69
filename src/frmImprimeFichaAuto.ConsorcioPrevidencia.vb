' Fills the report dataset dsRel with the rows for a consortium or a pension-plan policy form,
' copying item data from dsItem and per-item detail tables from ds. carrega_previdencia replaces
' dsItem with a dataset fetched either from webservicelocal or through a SOAP client, depending on
' wc_tipoacesso, and monta_parte_previdencia reads seg_itensprevidencia from it, so the load must
' succeed first. Both monta functions add one itens row per item that verifica_item_marcado
' accepts, then append coverage, clause, extra-field and observation rows only when the matching
' option editor holds "S". Rows in the child tables are tied to their item through chaveitem.
Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    'Inicio Funções ref a consorcio
    Function monta_parte_consorcio()
        Dim Ln As Integer

        ' Only items marked for printing get an itens row; each new row is appended and then
        ' filled through the last index, so the fill always targets the row just added.
        For Ln = 0 To dsItem.Tables("seg_itensconsorcio").Rows.Count - 1
            If verifica_item_marcado(dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("chaveitem")) = True Then

                dsRel.itens.Rows.Add()
                With dsRel.itens.Rows(dsRel.itens.Rows.Count - 1)
                    .Item("chaveitem") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("chaveitem")
                    .Item("nitem") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("nitem")
                    ' codtipo maps 1, 2 and 3 to the printed type label; any other value leaves
                    ' tipoconsorcio unset in the new row.
                    Select Case dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("codtipo")
                        Case 1
                            .Item("tipoconsorcio") = "AUTOMÓVEL"
                        Case 2
                            .Item("tipoconsorcio") = "IMÓVEL"
                        Case 3
                            .Item("tipoconsorcio") = "OUTROS"
                    End Select
                    .Item("grupo") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("grupo")
                    .Item("cota") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("cota")
                    .Item("prazo") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("prazo")
                    .Item("indice") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("indice")
                    ' The credit value becomes text with two decimals and thousands grouping, e.g.
                    ' 1234567.5 becomes 1,234,567.50 under a culture that uses comma grouping and
                    ' dot decimals.
                    .Item("valor") = Format(dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("valorcredito"), "###,###,##0.00")
                    .Item("bem") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("bemreferencia")
                    .Item("string1") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("produto")
                End With
            End If
        Next

        'campos extras
        If optExtraItem.EditValue = "S" Then
            ' Extra fields are copied for every row of item_campos, not only for marked items; the
            ' report links them to items through chaveitem.
            For Ln = 0 To ds.Tables("item_campos").Rows.Count - 1
                dsRel.extraitem.Rows.Add()
                With dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("item_campos").Rows(Ln).Item("chave")
                    .Item("literal") = ds.Tables("item_campos").Rows(Ln).Item("literal")
                    ' codtipo 1 means the field holds text in descricao; any other type takes the
                    ' data column and formats it as a date through formatdatenull.
                    If ds.Tables("item_campos").Rows(Ln).Item("codtipo") = 1 Then
                        .Item("descricao") = ds.Tables("item_campos").Rows(Ln).Item("descricao")
                    Else
                        .Item("descricao") = formatdatenull(ds.Tables("item_campos").Rows(Ln).Item("data"))
                    End If
                End With
            Next
        End If

        If optObsItem.EditValue = "S" Then
            For Ln = 0 To dsItem.Tables("seg_itensconsorcio").Rows.Count - 1

                ' Only items whose observation text is not blank after trimming get an obsitem
                ' row, and this loop covers all items, marked or not.
                If Trim(dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("observacoes")) <> "" Then

                    dsRel.obsitem.Rows.Add()
                    With dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1)
                        .Item("chaveitem") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("chaveitem")
                        .Item("descricao") = dsItem.Tables("seg_itensconsorcio").Rows(Ln).Item("observacoes")
                    End With
                End If
            Next
        End If

        ' The result is always True, so callers cannot detect a partial fill through it.
        Return True

    End Function
    'Fim Funções ref a consorcio

    'Inicio Funções ref a Previdencia
    Public Function carrega_previdencia(ByVal wn_chaveproposta As Integer) As Boolean

        ' Existing tables are dropped before the fetch, so a failed call leaves no stale items for
        ' monta_parte_previdencia to print.
        dsItem.Tables.Clear()

        Try
            exibir_aguardando()

            ' wc_tipoacesso "D" calls the dataset method on webservicelocal directly; any other
            ' value goes through the client returned by criar_obj_web(0). Both calls pass the
            ' client registration and the proposal key.
            If wc_tipoacesso = "D" Then

                dsItem = webservicelocal.dsFichaSeguroPrevidencia(wc_wregcliente, wn_chaveproposta)

            Else

                Dim ws As New webSyteLio.ServiceSoapClient

                ws = criar_obj_web(0)

                dsItem = ws.dsFichaSeguroPrevidencia(wc_wregcliente, wn_chaveproposta)

            End If

            fechar_aguardando()

            ' A returned dataset with no tables counts as a load failure: the user sees a message
            ' and the caller gets False, as for any exception caught below.
            If dsItem.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            ' Errors are shown to the user through erro_comum and turned into a False result
            ' rather than rethrown.
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Function monta_parte_previdencia()
        Dim Ln As Integer
        Dim wd_txtclausulas As String
        Dim wd_itemantes As Double

        ' Each marked pension item gets an itens row with the holder's identity data; the ID issue
        ' date and birth date go through formatdatenull before being stored.
        For Ln = 0 To dsItem.Tables("seg_itensprevidencia").Rows.Count - 1
            If verifica_item_marcado(dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("chaveitem")) = True Then

                dsRel.itens.Rows.Add()
                With dsRel.itens.Rows(dsRel.itens.Rows.Count - 1)
                    .Item("chaveitem") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("chaveitem")
                    .Item("nitem") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("nitem")
                    .Item("titular") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("nome")
                    .Item("titular") = .Item("titular")
                    .Item("cpf") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("cpf")
                    .Item("rg") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("rg_numero")
                    .Item("rgemissao") = formatdatenull(dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("rg_data"))
                    .Item("rgorgao") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("rg_orgao")
                    .Item("nascimento") = formatdatenull(dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("nascimento"))
                    .Item("sexo") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("sexo_descricao")
                    .Item("ecivil") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("ecivil_descricao")
                    .Item("mae") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("nomemae")
                    .Item("string1") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("produto")
                    .Item("indice") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("indice")

                End With
            End If
        Next

        ' Coverages are copied for every row, with the insured value and contribution formatted
        ' like the consortium credit value.
        If optCoberturas.EditValue = "S" Then
            For Ln = 0 To ds.Tables("coberturas").Rows.Count - 1
                dsRel.coberturas.Rows.Add()
                With dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("coberturas").Rows(Ln).Item("chave")
                    .Item("descricao") = ds.Tables("coberturas").Rows(Ln).Item("cobertura_descricao")
                    .Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(Ln).Item("valoris"), "###,###,##0.00")
                    .Item("contribuicao") = Format(ds.Tables("coberturas").Rows(Ln).Item("premio"), "###,###,##0.00")
                End With
            Next
        End If

        wd_txtclausulas = ""
        wd_itemantes = 0

        ' Clauses are joined per item: consecutive rows with the same chave are concatenated with
        ' "; ", and a dsRel.clausulas row is written whenever chave changes. For chave 5, 5, 7
        ' with clauses A, B, C the result is (5, "A; B;") and (7, "C;"), Trim removing only the
        ' trailing space. Rows of one item that are not adjacent produce separate clause rows.
        If optClausulas.EditValue = "S" Then
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                ' Seeding with the first row's chave keeps the first iteration from writing an
                ' empty group.
                wd_itemantes = ds.Tables("clausulas").Rows(0).Item("chave")

                wd_txtclausulas = ""

                For Ln = 0 To ds.Tables("clausulas").Rows.Count - 1
                    If wd_itemantes = ds.Tables("clausulas").Rows(Ln).Item("chave") Then
                        wd_txtclausulas = wd_txtclausulas & ds.Tables("clausulas").Rows(Ln).Item("clausula_descricao") & "; "
                    Else
                        ' The finished group is written before wd_itemantes and wd_txtclausulas
                        ' are switched to the new chave, otherwise its text would be lost.
                        dsRel.clausulas.Rows.Add()
                        With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                            .Item("chaveitem") = wd_itemantes
                            .Item("descricao") = Trim(wd_txtclausulas)
                        End With
                        wd_itemantes = ds.Tables("clausulas").Rows(Ln).Item("chave")
                        wd_txtclausulas = ""
                        wd_txtclausulas = wd_txtclausulas & ds.Tables("clausulas").Rows(Ln).Item("clausula_descricao") & "; "
                    End If

                Next

                ' The last group is never written inside the loop, so it is added here; with at
                ' least one clause row the text is never empty at this point.
                If wd_txtclausulas <> "" Then
                    dsRel.clausulas.Rows.Add()
                    With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                        .Item("chaveitem") = wd_itemantes
                        .Item("descricao") = Trim(wd_txtclausulas)
                    End With
                End If

            End If
        End If
        'campos extras
        If optExtraItem.EditValue = "S" Then
            ' Same extra-field copy as in the consortium part: text for codtipo 1, a formatted
            ' date otherwise.
            For Ln = 0 To ds.Tables("item_campos").Rows.Count - 1
                dsRel.extraitem.Rows.Add()
                With dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("item_campos").Rows(Ln).Item("chave")
                    .Item("literal") = ds.Tables("item_campos").Rows(Ln).Item("literal")
                    If ds.Tables("item_campos").Rows(Ln).Item("codtipo") = 1 Then
                        .Item("descricao") = ds.Tables("item_campos").Rows(Ln).Item("descricao")
                    Else
                        .Item("descricao") = formatdatenull(ds.Tables("item_campos").Rows(Ln).Item("data"))
                    End If
                End With
            Next
        End If

        ' Observations follow the same rule as for consortium items, reading seg_itensprevidencia
        ' instead.
        If optObsItem.EditValue = "S" Then
            For Ln = 0 To dsItem.Tables("seg_itensprevidencia").Rows.Count - 1

                If Trim(dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("observacoes")) <> "" Then

                    dsRel.obsitem.Rows.Add()
                    With dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1)
                        .Item("chaveitem") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("chaveitem")
                        .Item("descricao") = dsItem.Tables("seg_itensprevidencia").Rows(Ln).Item("observacoes")
                    End With
                End If
            Next
        End If

        ' Always returns True.
        Return True

    End Function

End Class
