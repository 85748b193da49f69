' Loads the data for one proposal's vehicle items from a web service and copies it into the report
' dataset that the printed form reads. carrega_relocal replaces the shared dsItem with the tables
' the service returns. monta_parte_auto then reads dsItem, together with the already loaded ds,
' and appends rows to the tables of dsRel. carrega_relocal must succeed first, because
' monta_parte_auto looks up dsItem and ds tables by name without checking that they exist. Apart
' from the item rows, each section is added only when its option control holds "S".
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when the service returned at least one table. It returns False after showing a
    ''' message through erro_comum, either for an empty result or for any exception raised along the
    ''' way.
    ''' </summary>
    Public Function carrega_relocal(ByVal wn_chaveproposta As Integer) As Boolean

        ' Clears the previous proposal's tables. The service result then replaces dsItem outright,
        ' so if the call throws, dsItem stays empty rather than keeping stale data.
        dsItem.Tables.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" calls webservicelocal directly. Any other value calls the same
            ' method on a client obtained from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsItem = DirectCast(webservicelocal.dsFichaSeguroReLocal(wc_wregcliente, wn_chaveproposta), DataSet)
            Else
                Dim web = New webSyteLio.ServiceSoapClient
                web = criar_obj_web(0)
                dsItem = DirectCast(web.dsFichaSeguroReLocal(wc_wregcliente, wn_chaveproposta), DataSet)
            End If

            fechar_aguardando()

            ' A call that completes without an exception but returns no tables is still treated as
            ' a failure.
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
    ''' Appends rows to dsRel without clearing it first, so each call adds to whatever dsRel already
    ''' holds. It returns True on every path that finishes, and has no declared return type, so the
    ''' result is an Object.
    ''' </summary>
    Public Function monta_parte_auto()


        ' Only items whose chaveitem passes verifica_item_marcado become report items. The later
        ' sections are not filtered by that selection. Instead, each of their rows copies its own
        ' chaveitem or chave key, which ties it to an item.
        For I = 0 To dsItem.Tables("seg_itensauto").Rows.Count - 1
            If verifica_item_marcado(dsItem.Tables("seg_itensauto").Rows(I).Item("chaveitem")) Then
                dsRel.itens.Rows.Add()
                ' Rows.Add() with no arguments appends an empty row, and the With block then fills
                ' that last row. The same pattern repeats in every section below.
                With dsRel.itens.Rows(dsRel.itens.Rows.Count - 1)
                    .Item("chaveitem") = dsItem.Tables("seg_itensauto").Rows(I).Item("chaveitem")
                    .Item("nitem") = "ITEM Nº " & dsItem.Tables("seg_itensauto").Rows(I).Item("nitem")
                    .Item("anofab") = dsItem.Tables("seg_itensauto").Rows(I).Item("anofab")
                    .Item("anomod") = dsItem.Tables("seg_itensauto").Rows(I).Item("anomod")
                    ' Builds descr from parts. For example, descricao "GOL 1.0", portas 4, anofab
                    ' 2020, anomod 2021 and zero True give "GOL 1.0 4P 2020/2021 ZERO KM". When
                    ' portas is 0, the door part is left out.
                    .Item("descr") = Trim(dsItem.Tables("seg_itensauto").Rows(I).Item("descricao"))
                    If dsItem.Tables("seg_itensauto").Rows(I).Item("portas") <> 0 Then
                        .Item("descr") = .Item("descr") & " " & dsItem.Tables("seg_itensauto").Rows(I).Item("portas") & "P"
                    End If
                    .Item("descr") = .Item("descr") & " " & dsItem.Tables("seg_itensauto").Rows(I).Item("anofab") & "/" & dsItem.Tables("seg_itensauto").Rows(I).Item("anomod")
                    If dsItem.Tables("seg_itensauto").Rows(I).Item("zero") = True Then
                        .Item("descr") = .Item("descr") & " ZERO KM"
                    End If
                    .Item("descr") = .Item("descr")
                    .Item("placa") = dsItem.Tables("seg_itensauto").Rows(I).Item("placa")
                    .Item("chassi") = dsItem.Tables("seg_itensauto").Rows(I).Item("chassi")
                    .Item("renavam") = dsItem.Tables("seg_itensauto").Rows(I).Item("renavam")
                    .Item("ci") = dsItem.Tables("seg_itensauto").Rows(I).Item("ci")
                    .Item("bonus") = dsItem.Tables("seg_itensauto").Rows(I).Item("bonus")
                    .Item("combustivel") = dsItem.Tables("seg_itensauto").Rows(I).Item("combustivel_descricao")
                    .Item("cor") = dsItem.Tables("seg_itensauto").Rows(I).Item("cor_descricao")
                    .Item("passageiros") = dsItem.Tables("seg_itensauto").Rows(I).Item("passageiros")
                    .Item("uso") = dsItem.Tables("seg_itensauto").Rows(I).Item("uso_descricao")
                    .Item("tipofranquia") = dsItem.Tables("seg_itensauto").Rows(I).Item("franquia_descricao")
                    ' The pattern groups thousands and keeps two decimals, so 1234.5 becomes
                    ' 1,234.50. The separators used follow the current culture.
                    .Item("vlfranquia") = Format(dsItem.Tables("seg_itensauto").Rows(I).Item("vlfranquia"), "###,###,##0.00")
                    .Item("kitgas") = dsItem.Tables("seg_itensauto").Rows(I).Item("kitgas_descricao")
                    .Item("rastreador") = dsItem.Tables("seg_itensauto").Rows(I).Item("rastreador_descricao")
                    .Item("licenciamento") = dsItem.Tables("seg_itensauto").Rows(I).Item("licenciamento_descricao")
                    ' Turns the boolean into the printed words SIM or NÃO.
                    .Item("blindado") = IIf(dsItem.Tables("seg_itensauto").Rows(I).Item("blindado") = True, "SIM", "NÃO")
                    ' The field holds two lines: the code string, a CRLF, and then the value
                    ' formatted with n2.
                    .Item("codigofipe") = dsItem.Tables("seg_itensauto").Rows(I).Item("codigofipestring") & vbCrLf & Format(dsItem.Tables("seg_itensauto").Rows(I).Item("valorfipe"), "n2")
                End With
            End If
        Next

        ' Coverages come from ds, not from dsItem. A null insured value, premium or deductible is
        ' written as the literal text "0.00". Non-null values are formatted.
        If optCoberturas.EditValue = "S" Then
            For I = 0 To ds.Tables("coberturas").Rows.Count - 1
                dsRel.coberturas.Rows.Add()
                With dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("coberturas").Rows(I).Item("chave")
                    .Item("descricao") = ds.Tables("coberturas").Rows(I).Item("cobertura_descricao")
                    If IsDBNull(ds.Tables("coberturas").Rows(I).Item("valoris")) Then
                        .Item("valorsegurado") = "0.00"
                    Else
                        .Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(I).Item("valoris"), "###,###,##0.00")
                    End If
                    If IsDBNull(ds.Tables("coberturas").Rows(I).Item("premio")) Then
                        .Item("contribuicao") = "0.00"
                    Else
                        .Item("contribuicao") = Format(ds.Tables("coberturas").Rows(I).Item("premio"), "###,###,##0.00")
                    End If
                    If IsDBNull(ds.Tables("coberturas").Rows(I).Item("franquia")) Then
                        .Item("franquia") = "0.00"
                    Else
                        .Item("franquia") = Format(ds.Tables("coberturas").Rows(I).Item("franquia"), "###,###,##0.00")
                    End If
                End With
            Next
        End If

        ' Gathers clauses into one row per key. The grouping only works if the rows arrive sorted
        ' by chave, because the code compares each row with the one before it. A key that shows up
        ' again after a different key starts a second row.
        Dim ws_clausulas = ""
        Dim wn_chave As Double = 0

        If optClausulas.EditValue = "S" Then
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                ' Starts the first group from the first row's key. For keys 5, 5, 7 with
                ' descriptions A, B, C, the code emits (5, "A; B;") when the key changes to 7, and
                ' then (7, "C;") after the loop.
                wn_chave = ds.Tables("clausulas").Rows(0).Item("chave")
                ws_clausulas = ""
                For I = 0 To ds.Tables("clausulas").Rows.Count - 1
                    If wn_chave = ds.Tables("clausulas").Rows(I).Item("chave") Then
                        ws_clausulas = ws_clausulas & ds.Tables("clausulas").Rows(I).Item("clausula_descricao") & "; "
                    Else
                        ' A key change closes the running group. The finished row is written
                        ' before wn_chave and the text are reset, so the new row's description
                        ' starts the next group.
                        dsRel.clausulas.Rows.Add()
                        With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                            .Item("chaveitem") = wn_chave
                            ' Trim removes the trailing space but keeps the final semicolon.
                            .Item("descricao") = Trim(ws_clausulas)
                        End With
                        wn_chave = ds.Tables("clausulas").Rows(I).Item("chave")
                        ws_clausulas = ""
                        ws_clausulas = ws_clausulas & ds.Tables("clausulas").Rows(I).Item("clausula_descricao") & "; "
                    End If

                Next
                ' Flushes the last group, which the loop never writes itself. The text is never
                ' empty here, because every row appends at least "; ".
                If ws_clausulas <> "" Then
                    dsRel.clausulas.Rows.Add()
                    With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                        .Item("chaveitem") = wn_chave
                        .Item("descricao") = Trim(ws_clausulas)
                    End With
                End If
            End If
        End If

        If optCondutores.EditValue = "S" Then
            Dim ws_obs = ""
            ' Adds one row per driver. The cnh1 text is built piece by piece, for example "Nº CNH:
            ' 123 - Categoria: B - Validade: …". The category is left out when it is blank, and
            ' each date is left out unless IsDate accepts it.
            For I = 0 To dsItem.Tables("seg_itenscondutor").Rows.Count - 1
                dsRel.condutores.Rows.Add()
                With dsRel.condutores.Rows(dsRel.condutores.Rows.Count - 1)
                    .Item("chaveitem") = dsItem.Tables("seg_itenscondutor").Rows(I).Item("chaveitem")
                    .Item("relacao") = dsItem.Tables("seg_itenscondutor").Rows(I).Item("relacao_descricao")
                    .Item("nome") = dsItem.Tables("seg_itenscondutor").Rows(I).Item("nome")
                    .Item("cpf") = dsItem.Tables("seg_itenscondutor").Rows(I).Item("cpf")
                    .Item("rg") = dsItem.Tables("seg_itenscondutor").Rows(I).Item("rg_numero")
                    ' Birth dates go through formatdatenull. The CNH dates below are checked with
                    ' IsDate first and then formatted with format_data.
                    .Item("nascimento") = formatdatenull(dsItem.Tables("seg_itenscondutor").Rows(I).Item("nascimento"))
                    .Item("sexo") = dsItem.Tables("seg_itenscondutor").Rows(I).Item("sexo_descricao")
                    .Item("ecivil") = dsItem.Tables("seg_itenscondutor").Rows(I).Item("ecivil_descricao")
                    ws_obs = ""
                    ws_obs = ws_obs & "Nº CNH: " & Trim(dsItem.Tables("seg_itenscondutor").Rows(I).Item("cnh_numero"))
                    If Trim(dsItem.Tables("seg_itenscondutor").Rows(I).Item("cnh_categoria")) <> "" Then
                        ws_obs = ws_obs & " - Categoria: " & Trim(dsItem.Tables("seg_itenscondutor").Rows(I).Item("cnh_categoria"))
                    End If
                    If IsDate(dsItem.Tables("seg_itenscondutor").Rows(I).Item("cnh_validade")) Then
                        ws_obs = ws_obs & " - Validade: " & format_data(dsItem.Tables("seg_itenscondutor").Rows(I).Item("cnh_validade"))
                    End If
                    If IsDate(dsItem.Tables("seg_itenscondutor").Rows(I).Item("cnh_primeira")) Then
                        ws_obs = ws_obs & " - Primeira CNH: " & format_data(dsItem.Tables("seg_itenscondutor").Rows(I).Item("cnh_primeira"))
                    End If
                    .Item("cnh1") = ws_obs
                    ' Adds a "Profissão: " label to the occupation description.
                    .Item("profissao") = "Profissão: " & dsItem.Tables("seg_itenscondutor").Rows(I).Item("profissao_descricao")
                End With
            Next
        End If

        If optPerfil.EditValue = "S" Then
            For I = 0 To dsItem.Tables("seg_itensperfil").Rows.Count - 1
                dsRel.perfil.Rows.Add()
                With dsRel.perfil.Rows(dsRel.perfil.Rows.Count - 1)
                    .Item("chaveitem") = dsItem.Tables("seg_itensperfil").Rows(I).Item("chaveitem")
                    .Item("pergunta") = dsItem.Tables("seg_itensperfil").Rows(I).Item("pergunta")
                    ' Uses resposta when it has a value. When it is null, the free-text
                    ' resposta_texto is used instead.
                    If IsDBNull(dsItem.Tables("seg_itensperfil").Rows(I).Item("resposta")) Then
                        .Item("resposta") = dsItem.Tables("seg_itensperfil").Rows(I).Item("resposta_texto")
                    Else
                        .Item("resposta") = dsItem.Tables("seg_itensperfil").Rows(I).Item("resposta")
                    End If
                End With
            Next
        End If

        If optAcessorios.EditValue = "S" Then
            For I = 0 To dsItem.Tables("seg_itensacessorios").Rows.Count - 1
                dsRel.acessorios.Rows.Add()
                With dsRel.acessorios.Rows(dsRel.acessorios.Rows.Count - 1)
                    .Item("chaveitem") = dsItem.Tables("seg_itensacessorios").Rows(I).Item("chaveitem")
                    .Item("grupo") = dsItem.Tables("seg_itensacessorios").Rows(I).Item("grupo_descricao")
                    .Item("acessorio") = dsItem.Tables("seg_itensacessorios").Rows(I).Item("acessorio_descricao")
                    ' The accessory's insured value uses the same two-decimal grouped pattern as
                    ' the coverage amounts.
                    .Item("valorsegurado") = Format(dsItem.Tables("seg_itensacessorios").Rows(I).Item("valoris"), "###,###,##0.00")
                End With
            Next
        End If

        If optExtraItem.EditValue = "S" Then
            For I = 0 To ds.Tables("item_campos").Rows.Count - 1
                dsRel.extraitem.Rows.Add()
                With dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("item_campos").Rows(I).Item("chave")
                    .Item("literal") = ds.Tables("item_campos").Rows(I).Item("literal")
                    ' A codtipo of 1 prints the text in descricao. Any other code prints the date
                    ' column data through formatdatenull.
                    If ds.Tables("item_campos").Rows(I).Item("codtipo") = 1 Then
                        .Item("descricao") = ds.Tables("item_campos").Rows(I).Item("descricao")
                    Else
                        .Item("descricao") = formatdatenull(ds.Tables("item_campos").Rows(I).Item("data"))
                    End If
                End With
            Next
        End If

        If optObsItem.EditValue = "S" Then
            ' Goes through every row of seg_itensauto, not just the items that passed
            ' verifica_item_marcado. Observations that are blank after Trim are skipped.
            For I = 0 To dsItem.Tables("seg_itensauto").Rows.Count - 1
                If Trim(dsItem.Tables("seg_itensauto").Rows(I).Item("observacoes")) <> "" Then
                    dsRel.obsitem.Rows.Add()
                    With dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1)
                        .Item("chaveitem") = dsItem.Tables("seg_itensauto").Rows(I).Item("chaveitem")
                        .Item("descricao") = dsItem.Tables("seg_itensauto").Rows(I).Item("observacoes")
                    End With
                End If
            Next
        End If

        ' Every section has already been appended to dsRel by this point. Nothing in this method
        ' returns False.
        Return True

    End Function

End Class
