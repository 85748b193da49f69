' Copies insurance-proposal data from the source datasets dsItem and ds into the report dataset
' dsRel, and reloads dsItem from a data service. monta_parte_pessoas fills one dsRel table per
' section: person items, coverages, clauses, dependents, movements, beneficiaries, extra fields
' and item notes. Every section except person items runs only when its form option holds "S".
' carrega_fianca swaps in a new dsItem, so it and monta_parte_pessoas share that field, and
' monta_parte_pessoas needs its named tables already present. Each copied row keeps its source key
' in chaveitem so the report can relate sections to their item.
Imports System.Data.SqlClient

Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Appends to dsRel without clearing it first, so calling it twice duplicates every section. It
    ''' always returns True.
    ''' </summary>
    Public Function monta_parte_pessoas()

        ' itens
        Dim i As Integer
        For i = 0 To dsItem.Tables("seg_itenspessoas").Rows.Count - 1
            ' Only person rows that verifica_item_marcado accepts become report items.
            If verifica_item_marcado(dsItem.Tables("seg_itenspessoas").Rows(i)!chaveitem) = True Then

                dsRel.itens.Rows.Add()
                ' Each block writes into the row just added, found as the last row of the target
                ' table.
                With dsRel.itens.Rows(dsRel.itens.Rows.Count - 1)
                    !chaveitem = dsItem.Tables("seg_itenspessoas").Rows(i)!chaveitem
                    !titular = dsItem.Tables("seg_itenspessoas").Rows(i)!nome
                    !titular = !titular
                    !sexo = dsItem.Tables("seg_itenspessoas").Rows(i)!sexo_descricao
                    !nascimento = formatdatenull(dsItem.Tables("seg_itenspessoas").Rows(i)!nascimento)
                    !ecivil = dsItem.Tables("seg_itenspessoas").Rows(i)!ecivil_descricao
                    !dtinclusao = formatdatenull(dsItem.Tables("seg_itenspessoas").Rows(i)!dtinclusao)
                    !dtinicio = formatdatenull(dsItem.Tables("seg_itenspessoas").Rows(i)!dtiniciovig)
                    !mae = dsItem.Tables("seg_itenspessoas").Rows(i)!nomemae
                    !produto = dsItem.Tables("seg_itenspessoas").Rows(i)!produto
                    !cartao = dsItem.Tables("seg_itenspessoas").Rows(i)!cartao
                    !valormensal = Format(dsItem.Tables("seg_itenspessoas").Rows(i)!valormensal, "###,###,##0.00")
                End With

            End If
        Next

        ' coberturas
        If optCoberturas.EditValue = "S" Then
            ' Coverage keys come from the chave column of ds, not from dsItem, and all rows are
            ' copied with no item filter.
            For i = 0 To ds.Tables("coberturas").Rows.Count - 1
                dsRel.coberturas.Rows.Add()
                With dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1)
                    !chaveitem = ds.Tables("coberturas").Rows(i)!chave
                    ' A non-blank note goes on its own line under the coverage name.
                    If Trim(ds.Tables("coberturas").Rows(i)!obs) <> "" Then
                        !descricao = ds.Tables("coberturas").Rows(i)!cobertura_descricao & vbNewLine & Trim(ds.Tables("coberturas").Rows(i)!obs)
                    Else
                        !descricao = ds.Tables("coberturas").Rows(i)!cobertura_descricao
                    End If
                    !valorsegurado = Format(ds.Tables("coberturas").Rows(i)!valoris, "###,###,##0.00")
                    !contribuicao = Format(ds.Tables("coberturas").Rows(i)!premio, "###,###,##0.00")
                    !franquia = Format(ds.Tables("coberturas").Rows(i)!franquia, "###,###,##0.00")
                End With
            Next
        End If

        ' clausulas
        Dim wc_clausula As String = ""
        ' Holds the key of the clause group being built. Clauses are merged per key, one report
        ' row per run of consecutive rows that share a key.
        Dim wn_chave As Double = 0
        If optClausulas.EditValue = "S" Then
            ' An empty table adds no clause rows and avoids reading Rows(0).
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                ' Starts the first group from the first row's key.
                wn_chave = ds.Tables("clausulas").Rows(0)!chave

                wc_clausula = ""
                For i = 0 To ds.Tables("clausulas").Rows.Count - 1
                    ' Grouping relies on the source order: a key that shows up again after another
                    ' key starts a new report row. It is not merged with the earlier run.
                    If wn_chave = ds.Tables("clausulas").Rows(i)!chave Then
                        If Trim(ds.Tables("clausulas").Rows(i)!obs) <> "" Then
                            ' A clause with a note is written as "name (note); ". One without a
                            ' note is "name; ".
                            wc_clausula = wc_clausula & ds.Tables("clausulas").Rows(i)!clausula_descricao & " (" & Trim(ds.Tables("clausulas").Rows(i)!obs) & "); "
                        Else
                            wc_clausula = wc_clausula & ds.Tables("clausulas").Rows(i)!clausula_descricao & "; "
                        End If
                    Else
                        ' The key changed, so the finished group is saved before the new one
                        ' starts. Example: rows (5,"A",obs "x"), (5,"B",obs ""), (7,"C",obs "")
                        ' give (5,"A (x); B;") here, then (7,"C;") after the loop.
                        dsRel.clausulas.Rows.Add()
                        With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                            !chaveitem = wn_chave
                            !descricao = Trim(wc_clausula)
                        End With
                        ' The current row opens the next group, so its own clause is added at once
                        ' below.
                        wn_chave = ds.Tables("clausulas").Rows(i)!chave
                        wc_clausula = ""
                        If Trim(ds.Tables("clausulas").Rows(i)!obs) <> "" Then
                            wc_clausula = wc_clausula & ds.Tables("clausulas").Rows(i)!clausula_descricao & " (" & Trim(ds.Tables("clausulas").Rows(i)!obs) & "); "
                        Else
                            wc_clausula = wc_clausula & ds.Tables("clausulas").Rows(i)!clausula_descricao & "; "
                        End If
                    End If
                Next
                ' Saves the last group, which the loop never reaches because no later key change
                ' follows it. After at least one row this text is never empty.
                If wc_clausula <> "" Then
                    dsRel.clausulas.Rows.Add()
                    With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                        !chaveitem = wn_chave
                        !descricao = Trim(wc_clausula)
                    End With
                End If
            End If
        End If

        ' dependentes
        If optDependentes.EditValue = "S" Then
            ' All dependent rows are copied, whatever item they belong to. The report filters by
            ' chaveitem.
            For i = 0 To dsItem.Tables("seg_itensdependente").Rows.Count - 1
                dsRel.dependentes.Rows.Add()
                With dsRel.dependentes.Rows(dsRel.dependentes.Rows.Count - 1)
                    !chaveitem = dsItem.Tables("seg_itensdependente").Rows(i)!chaveitem
                    !relacao = dsItem.Tables("seg_itensdependente").Rows(i)!relacao_descricao
                    !dependente = dsItem.Tables("seg_itensdependente").Rows(i)!nome
                    !nascimento = formatdatenull(dsItem.Tables("seg_itensdependente").Rows(i)!nascimento)
                    !sexo = dsItem.Tables("seg_itensdependente").Rows(i)!sexo_descricao
                    !ecivil = dsItem.Tables("seg_itensdependente").Rows(i)!ecivil_descricao
                    !dtinclusao = formatdatenull(dsItem.Tables("seg_itensdependente").Rows(i)!dtinclusao)
                    !dtiniciovig = formatdatenull(dsItem.Tables("seg_itensdependente").Rows(i)!dtiniciovig)
                    !cartao = "Nº DA CARTEIRINHA: " & dsItem.Tables("seg_itensdependente").Rows(i)!cartao
                    !valormensal = "VALOR DA CONTRIBUIÇÃO: " & Format(dsItem.Tables("seg_itensdependente").Rows(i)!valormensal, "###,###,##0.00")
                End With
            Next

        End If

        ' alterações
        If optAlteracoes.EditValue = "S" Then
            ' Movements are copied one to one, with only the date passed through formatdatenull.
            For i = 0 To dsItem.Tables("seg_itensmovimento").Rows.Count - 1
                dsRel.alteracoes.Rows.Add()
                With dsRel.alteracoes.Rows(dsRel.alteracoes.Rows.Count - 1)
                    !chaveitem = dsItem.Tables("seg_itensmovimento").Rows(i)!chaveitem
                    !datamovimento = formatdatenull(dsItem.Tables("seg_itensmovimento").Rows(i)!data)
                    !descricaomovimento = dsItem.Tables("seg_itensmovimento").Rows(i)!descricao
                End With
            Next

        End If

        ' The beneficiary section has no heading comment but follows the same option-gated
        ' pattern.
        If optBeneficiarios.EditValue = "S" Then
            For i = 0 To dsItem.Tables("seg_itensbeneficiario").Rows.Count - 1
                dsRel.beneficiarios.Rows.Add()
                With dsRel.beneficiarios.Rows(dsRel.beneficiarios.Rows.Count - 1)
                    !chaveitem = dsItem.Tables("seg_itensbeneficiario").Rows(i)!chaveitem
                    !relacao = dsItem.Tables("seg_itensbeneficiario").Rows(i)!relacao_descricao
                    !beneficiario = dsItem.Tables("seg_itensbeneficiario").Rows(i)!nome
                    !nascimento = formatdatenull(dsItem.Tables("seg_itensbeneficiario").Rows(i)!nascimento)
                    !percentual = Format(dsItem.Tables("seg_itensbeneficiario").Rows(i)!valormensal, "##0.00")
                End With
            Next
        End If

        ' extra item_campos
        If optExtraItem.EditValue = "S" Then
            ' Extra fields are keyed by the chave column of ds.
            For i = 0 To ds.Tables("item_campos").Rows.Count - 1
                dsRel.extraitem.Rows.Add()
                With dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1)
                    !chaveitem = ds.Tables("item_campos").Rows(i)!chave
                    !literal = ds.Tables("item_campos").Rows(i)!literal
                    ' Type code 1 prints the text value. Any other code prints the formatted date
                    ' column.
                    If ds.Tables("item_campos").Rows(i)!codtipo = 1 Then
                        !descricao = ds.Tables("item_campos").Rows(i)!descricao
                    Else
                        !descricao = formatdatenull(ds.Tables("item_campos").Rows(i)!data)
                    End If
                End With
            Next
        End If

        ' obs item
        If optObsItem.EditValue = "S" Then
            ' Notes are taken from every person row, including rows that verifica_item_marcado
            ' would leave out of the items section.
            For i = 0 To dsItem.Tables("seg_itenspessoas").Rows.Count - 1
                ' Blank or space-only notes produce no row.
                If Trim(dsItem.Tables("seg_itenspessoas").Rows(i)!observacoes) <> "" Then
                    dsRel.obsitem.Rows.Add()
                    With dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1)
                        !chaveitem = dsItem.Tables("seg_itenspessoas").Rows(i)!chaveitem
                        !descricao = dsItem.Tables("seg_itenspessoas").Rows(i)!observacoes
                    End With
                End If
            Next
        End If


        ' Nothing in the method returns False, so callers cannot detect a failed section from this
        ' value.
        Return True

    End Function


    ''' <summary>
    ''' Returns True only when the service call succeeds and returns at least one table. On any
    ''' failure it shows an error message and returns False.
    ''' </summary>
    Public Function carrega_fianca(ByVal wn_chaveproposta As Integer) As Boolean

        ' Rotina que irá carregar as informações do webservice

        dsItem.Tables.Clear()

        Try

            ' Shows the waiting indicator only for the duration of the service call.
            exibir_aguardando()
            ' Access type "D" calls webservicelocal. Any other value goes through the SOAP client.
            ' Both calls receive the same client registration and proposal key.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsItem = webservicelocal.dsFichaSeguroFianca(VariaveisPublicas.wc_wregcliente, wn_chaveproposta)
            Else
                Dim ws As New SyteLio.webSyteLio.ServiceSoapClient
                ' The client created on the line above is replaced by the one criar_obj_web(0)
                ' returns.
                ws = criar_obj_web(0)
                dsItem = ws.dsFichaSeguroFianca(VariaveisPublicas.wc_wregcliente, wn_chaveproposta)
            End If

            fechar_aguardando()
            ' An empty dataset counts as a load failure, even though no exception was raised.
            If dsItem.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception

            ' Any exception from either service path is reported through erro_comum and turned
            ' into False.
            erro_comum(ex.Message)
            Return False

        End Try

    End Function


End Class
