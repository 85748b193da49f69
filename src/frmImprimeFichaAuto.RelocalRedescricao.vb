' Fills the report dataset dsRel with item, coverage, clause, extra-field and observation rows for
' a proposal record. Item rows come from dsItem, either location items (seg_itenslocal) or
' description items (seg_itensdescricao), while coverages, clauses and extra fields come from the
' shared tables in ds. carrega_redescricao and carrega_pessoas replace dsItem with a dataset from
' a web service, with a wait indicator shown during the call. A load must succeed before the
' matching monta_parte function runs, because those functions read dsItem tables by name. Neither
' monta function clears dsRel, so rows from repeated calls accumulate.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the report from location items. Only items accepted by verifica_item_marcado get an
    ''' item row. Coverage and clause rows are copied for every key, whether or not that item is
    ''' marked, and extra-field rows likewise when their options are on, each carrying its own
    ''' chaveitem. Has no declared return type and returns True on every path that completes.
    ''' </summary>
    Function monta_parte_relocal()
        Dim i As Integer

        For i = 0 To dsItem.Tables("seg_itenslocal").Rows.Count - 1
            If verifica_item_marcado(dsItem.Tables("seg_itenslocal").Rows(i).Item("chaveitem")) = True Then
                dsRel.itens.Rows.Add()
                ' The row just added is the last one, so Count - 1 addresses it.
                With dsRel.itens.Rows(dsRel.itens.Rows.Count - 1)
                    .Item("chaveitem") = dsItem.Tables("seg_itenslocal").Rows(i).Item("chaveitem")
                    .Item("nitem") = "ITEM Nº " & dsItem.Tables("seg_itenslocal").Rows(i).Item("nitem")
                    Dim wc_descr As String
                    ' Joins the address parts with single spaces, trimming each part. An empty
                    ' part still adds its separator, so blanks inside the text stay doubled, and
                    ' only the ends are trimmed. For example "RUA", "A", "10", "" gives "RUA A 10
                    ' ..." with two spaces.
                    wc_descr = Trim(dsItem.Tables("seg_itenslocal").Rows(i).Item("tipologradouro"))
                    wc_descr = wc_descr & " " & Trim(dsItem.Tables("seg_itenslocal").Rows(i).Item("logradouro"))
                    wc_descr = wc_descr & " " & Trim(dsItem.Tables("seg_itenslocal").Rows(i).Item("numero"))
                    wc_descr = wc_descr & " " & Trim(dsItem.Tables("seg_itenslocal").Rows(i).Item("complemento"))
                    wc_descr = wc_descr & " " & Trim(dsItem.Tables("seg_itenslocal").Rows(i).Item("bairro"))
                    wc_descr = wc_descr & " " & Trim(dsItem.Tables("seg_itenslocal").Rows(i).Item("cidade"))
                    wc_descr = wc_descr & " " & Trim(dsItem.Tables("seg_itenslocal").Rows(i).Item("estado"))
                    wc_descr = wc_descr & " " & Trim(dsItem.Tables("seg_itenslocal").Rows(i).Item("cep"))
                    .Item("descr") = Trim(wc_descr)
                    .Item("descr") = .Item("descr")
                    .Item("bonus") = dsItem.Tables("seg_itenslocal").Rows(i).Item("bonus")
                    .Item("ci") = dsItem.Tables("seg_itenslocal").Rows(i).Item("ci")
                End With
            End If
        Next
        ' A section is filled only when its option control holds "S"; any other value leaves that
        ' dsRel table untouched.
        If optCoberturas.EditValue = "S" Then
            For i = 0 To ds.Tables("coberturas").Rows.Count - 1
                dsRel.coberturas.Rows.Add()
                With dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("coberturas").Rows(i).Item("chave")
                    ' A non-blank obs goes on a new line under the coverage description; a blank
                    ' one leaves the description alone.
                    If Trim(ds.Tables("coberturas").Rows(i).Item("obs")) <> "" Then
                        .Item("descricao") = ds.Tables("coberturas").Rows(i).Item("cobertura_descricao") &
                                          vbCrLf &
                                          Trim(ds.Tables("coberturas").Rows(i).Item("obs"))
                    Else
                        .Item("descricao") = ds.Tables("coberturas").Rows(i).Item("cobertura_descricao")
                    End If
                    ' The pattern gives at least one integer digit and two decimals, with digit
                    ' grouping. 1234.5 becomes 1,234.50 and 0 becomes 0.00. The grouping and
                    ' decimal marks follow the current culture.
                    .Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(i).Item("valoris"), "###,###,##0.00")
                    .Item("contribuicao") = Format(ds.Tables("coberturas").Rows(i).Item("premio"), "###,###,##0.00")
                    .Item("franquia") = Format(ds.Tables("coberturas").Rows(i).Item("franquia"), "###,###,##0.00")
                End With
            Next
        End If
        ' Clauses are grouped by runs of equal chave, joined with "; ". Rows with keys 5, 5, 7 and
        ' texts A, B, C give (5, "A; B;") and (7, "C;"). Trim removes only the trailing space.
        ' Rows must arrive ordered by chave, or one key yields several clause rows.
        Dim wc_clausulas As String = ""
        Dim wn_chvbase As Double = 0
        If optClausulas.EditValue = "S" Then
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                wn_chvbase = ds.Tables("clausulas").Rows(0).Item("chave")
                wc_clausulas = ""
                For i = 0 To ds.Tables("clausulas").Rows.Count - 1
                    If wn_chvbase = ds.Tables("clausulas").Rows(i).Item("chave") Then
                        wc_clausulas = wc_clausulas & ds.Tables("clausulas").Rows(i).Item("clausula_descricao") & "; "
                    Else
                        dsRel.clausulas.Rows.Add()
                        With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                            .Item("chaveitem") = wn_chvbase
                            .Item("descricao") = Trim(wc_clausulas)
                        End With
                        wn_chvbase = ds.Tables("clausulas").Rows(i).Item("chave")
                        wc_clausulas = ""
                        wc_clausulas = wc_clausulas & ds.Tables("clausulas").Rows(i).Item("clausula_descricao") & "; "
                    End If
                Next
                ' Writes out the last group, which the loop never flushes. After at least one row
                ' the string holds at least "; ", so this test passes whenever clauses exist.
                If wc_clausulas <> "" Then
                    dsRel.clausulas.Rows.Add()
                    With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                        .Item("chaveitem") = wn_chvbase
                        .Item("descricao") = Trim(wc_clausulas)
                    End With
                End If
            End If
        End If
        If optExtraItem.EditValue = "S" Then
            For i = 0 To ds.Tables("item_campos").Rows.Count - 1
                dsRel.extraitem.Rows.Add()
                With dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("item_campos").Rows(i).Item("chave")
                    .Item("literal") = ds.Tables("item_campos").Rows(i).Item("literal")
                    ' codtipo 1 marks a text field and copies descricao. Every other code shows
                    ' the data column through Rotinas.formatdatenull.
                    If ds.Tables("item_campos").Rows(i).Item("codtipo") = 1 Then
                        .Item("descricao") = ds.Tables("item_campos").Rows(i).Item("descricao")
                    Else
                        .Item("descricao") = Rotinas.formatdatenull(ds.Tables("item_campos").Rows(i).Item("data"))
                    End If
                End With
            Next
        End If
        ' Observation rows are taken for every item with non-blank observacoes; unlike item rows,
        ' they are not filtered by verifica_item_marcado.
        If optObsItem.EditValue = "S" Then
            For i = 0 To dsItem.Tables("seg_itenslocal").Rows.Count - 1
                If Trim(dsItem.Tables("seg_itenslocal").Rows(i).Item("observacoes")) <> "" Then
                    dsRel.obsitem.Rows.Add()
                    With dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1)
                        .Item("chaveitem") = dsItem.Tables("seg_itenslocal").Rows(i).Item("chaveitem")
                        .Item("descricao") = dsItem.Tables("seg_itenslocal").Rows(i).Item("observacoes")
                    End With
                End If
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Loads the description-item dataset for a proposal into dsItem. Returns False after showing
    ''' an error when the call throws or returns no tables.
    ''' </summary>
    Function carrega_redescricao(ByVal wn_chaveproposta As Integer) As Boolean
        ' The old tables are cleared first. If the service call then throws, dsItem stays empty,
        ' so a later monta_parte_redescricao would find no table.
        dsItem.Tables.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls webservicelocal directly. Any other value calls a SOAP client,
            ' and the one used is the object returned by Rotinas.criar_obj_web(0), not the one
            ' just created.
            If wc_tipoacesso = "D" Then
                dsItem = webservicelocal.dsFichaSeguroReDescricao(wc_wregcliente, wn_chaveproposta)
            Else
                Dim webserv1 As New webSyteLio.ServiceSoapClient
                webserv1 = Rotinas.criar_obj_web(0)
                dsItem = webserv1.dsFichaSeguroReDescricao(wc_wregcliente, wn_chaveproposta)
            End If
            ' The wait indicator is closed on both the success and the exception path, so it does
            ' not stay on screen after an error.
            fechar_aguardando()
            ' A dataset with no tables is treated as a load failure, even though no exception was
            ' raised.
            If dsItem.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same assembly as monta_parte_relocal, except that item text is the trimmed descricao field
    ''' of seg_itensdescricao instead of a joined address. Coverage, clause and extra-field handling
    ''' is identical and reads the same ds tables.
    ''' </summary>
    Function monta_parte_redescricao()
        Dim i As Integer
        For i = 0 To dsItem.Tables("seg_itensdescricao").Rows.Count - 1
            If verifica_item_marcado(dsItem.Tables("seg_itensdescricao").Rows(i).Item("chaveitem")) = True Then
                dsRel.itens.Rows.Add()
                With dsRel.itens.Rows(dsRel.itens.Rows.Count - 1)
                    .Item("chaveitem") = dsItem.Tables("seg_itensdescricao").Rows(i).Item("chaveitem")
                    .Item("nitem") = "ITEM Nº " & dsItem.Tables("seg_itensdescricao").Rows(i).Item("nitem")
                    ' Trim here covers only the outer whitespace of the stored description; inner
                    ' line breaks are kept.
                    .Item("descr") = Trim(dsItem.Tables("seg_itensdescricao").Rows(i).Item("descricao"))
                    .Item("descr") = .Item("descr")
                    .Item("bonus") = dsItem.Tables("seg_itensdescricao").Rows(i).Item("bonus")
                    .Item("ci") = dsItem.Tables("seg_itensdescricao").Rows(i).Item("ci")
                End With
            End If

        Next
        If optCoberturas.EditValue = "S" Then
            For i = 0 To ds.Tables("coberturas").Rows.Count - 1
                dsRel.coberturas.Rows.Add()
                With dsRel.coberturas.Rows(dsRel.coberturas.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("coberturas").Rows(i).Item("chave")
                    If Trim(ds.Tables("coberturas").Rows(i).Item("obs")) <> "" Then
                        .Item("descricao") = ds.Tables("coberturas").Rows(i).Item("cobertura_descricao") &
                                          vbCrLf &
                                          Trim(ds.Tables("coberturas").Rows(i).Item("obs"))
                    Else
                        .Item("descricao") = ds.Tables("coberturas").Rows(i).Item("cobertura_descricao")
                    End If
                    .Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(i).Item("valoris"), "###,###,##0.00")
                    .Item("contribuicao") = Format(ds.Tables("coberturas").Rows(i).Item("premio"), "###,###,##0.00")
                    .Item("franquia") = Format(ds.Tables("coberturas").Rows(i).Item("franquia"), "###,###,##0.00")
                End With
            Next
        End If
        ' Same run grouping as the location version: consecutive equal chave values make one
        ' clause row, so the input must be sorted by chave.
        Dim wc_clausulas As String = ""
        Dim wn_chvbase As Double = 0
        If optClausulas.EditValue = "S" Then
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                wn_chvbase = ds.Tables("clausulas").Rows(0).Item("chave")
                wc_clausulas = ""
                For i = 0 To ds.Tables("clausulas").Rows.Count - 1
                    If wn_chvbase = ds.Tables("clausulas").Rows(i).Item("chave") Then
                        wc_clausulas = wc_clausulas & ds.Tables("clausulas").Rows(i).Item("clausula_descricao") & "; "
                    Else
                        dsRel.clausulas.Rows.Add()
                        With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                            .Item("chaveitem") = wn_chvbase
                            .Item("descricao") = Trim(wc_clausulas)
                        End With
                        wn_chvbase = ds.Tables("clausulas").Rows(i).Item("chave")
                        wc_clausulas = ""
                        wc_clausulas = wc_clausulas & ds.Tables("clausulas").Rows(i).Item("clausula_descricao") & "; "
                    End If
                Next
                ' Flushes the final clause group. It is non-empty whenever at least one clause row
                ' was read.
                If wc_clausulas <> "" Then
                    dsRel.clausulas.Rows.Add()
                    With dsRel.clausulas.Rows(dsRel.clausulas.Rows.Count - 1)
                        .Item("chaveitem") = wn_chvbase
                        .Item("descricao") = Trim(wc_clausulas)
                    End With
                End If
            End If
        End If
        ' Extra fields use the same codtipo rule: 1 copies text, and anything else is shown
        ' through the date formatter.
        If optExtraItem.EditValue = "S" Then
            For i = 0 To ds.Tables("item_campos").Rows.Count - 1
                dsRel.extraitem.Rows.Add()
                With dsRel.extraitem.Rows(dsRel.extraitem.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("item_campos").Rows(i).Item("chave")
                    .Item("literal") = ds.Tables("item_campos").Rows(i).Item("literal")
                    If ds.Tables("item_campos").Rows(i).Item("codtipo") = 1 Then
                        .Item("descricao") = ds.Tables("item_campos").Rows(i).Item("descricao")
                    Else
                        .Item("descricao") = Rotinas.formatdatenull(ds.Tables("item_campos").Rows(i).Item("data"))
                    End If
                End With
            Next
        End If
        If optObsItem.EditValue = "S" Then
            ' Observations come from the description items, again without the marked-item filter.
            For i = 0 To dsItem.Tables("seg_itensdescricao").Rows.Count - 1
                If Trim(dsItem.Tables("seg_itensdescricao").Rows(i).Item("observacoes")) <> "" Then
                    dsRel.obsitem.Rows.Add()
                    With dsRel.obsitem.Rows(dsRel.obsitem.Rows.Count - 1)
                        .Item("chaveitem") = dsItem.Tables("seg_itensdescricao").Rows(i).Item("chaveitem")
                        .Item("descricao") = dsItem.Tables("seg_itensdescricao").Rows(i).Item("observacoes")
                    End With
                End If
            Next
        End If
        Return True
    End Function
    ''' <summary>
    ''' Loads the person dataset for a proposal into dsItem with the same clear, fetch and check
    ''' steps as carrega_redescricao. It returns False on an exception or when the result has no
    ''' tables.
    ''' </summary>
    Function carrega_pessoas(ByVal wn_chaveproposta As Integer) As Boolean
        dsItem.Tables.Clear()
        Try
            exibir_aguardando()
            ' Same access split: "D" uses webservicelocal, and any other value uses the client
            ' from Rotinas.criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsItem = webservicelocal.dsFichaSeguroPessoas(wc_wregcliente, wn_chaveproposta)
            Else
                Dim webserv1 As New webSyteLio.ServiceSoapClient
                webserv1 = Rotinas.criar_obj_web(0)
                dsItem = webserv1.dsFichaSeguroPessoas(wc_wregcliente, wn_chaveproposta)
            End If
            fechar_aguardando()
            If dsItem.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
End Class
