' Builds the in-memory tables behind the lives query screen from the query results held in
' dsConsulta. It produces detail counts of titulares and dependentes per ramo/seguradora/produtor
' and per client, three chart tables summed by code, and age-band tables split by sex.
' preencher_tabelas drives the whole process and calls popular_grafico once per source row for
' each chart table, so chart totals from titulares and dependentes are summed before the total is
' appended to each description. Age bands are copied into DsConsultas for titulares and
' DsConsultas1 for dependentes, and both sets of counts are then added into DsConsultas2. A button
' closes the form by disposing it.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Math

Partial Public Class frmConsultaVidas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills every target table in one pass and always returns True. Several loops address the new
    ''' row as Rows(wn_i) right after Rows.Add, which is the added row only when the target table
    ''' starts empty, so the tables must be cleared before this runs.
    ''' </summary>
    Function preencher_tabelas() As Boolean
        ' wn_localiza holds the index of a matched row, or -1 when no match was found.
        Dim wn_i, wn_j, wn_idade, wn_localiza, wn_sexo As Integer

        ' Each titulares row becomes its own detail row with dependents set to 0; the dependentes
        ' loop below finds that row again by the same three codes.
        For wn_i = 0 To dsConsulta.Tables("titulares").Rows.Count - 1
            DsConsultas.vidasdetalhado.Rows.Add()

            With DsConsultas.vidasdetalhado.Rows(wn_i)
                .Item("codramo") = dsConsulta.Tables("titulares").Rows(wn_i).Item("cod_ramo")
                .Item("codseguradora") = dsConsulta.Tables("titulares").Rows(wn_i).Item("cod_seguradora")
                .Item("codprodutor") = dsConsulta.Tables("titulares").Rows(wn_i).Item("cod_produtor")
                .Item("qtdtitulares") = dsConsulta.Tables("titulares").Rows(wn_i).Item("totalvidas")
                .Item("qtddependentes") = 0
            End With

            ' The row's totalvidas is added into all three chart tables, each keyed by its own
            ' code column; the last argument selects the lookup table used to describe a code seen
            ' for the first time.
            popular_grafico(dsConsulta.Tables("titulares"), wn_i, "cod_ramo", DsConsultas.gvidaramo, 1)
            popular_grafico(dsConsulta.Tables("titulares"), wn_i, "cod_seguradora", DsConsultas.gvidaseguradora, 2)
            popular_grafico(dsConsulta.Tables("titulares"), wn_i, "cod_produtor", DsConsultas.gvidaprodutor, 3)
        Next wn_i

        ' Client-level summary keyed by codcli, built the same way; these rows do not feed the
        ' charts.
        For wn_i = 0 To dsConsulta.Tables("clititulares").Rows.Count - 1
            DsConsultas.vidasdetalhadocliente.Rows.Add()

            With DsConsultas.vidasdetalhadocliente.Rows(wn_i)
                .Item("codcli") = dsConsulta.Tables("clititulares").Rows(wn_i).Item("codcli")
                .Item("nome") = dsConsulta.Tables("clititulares").Rows(wn_i).Item("nome")
                .Item("qtdtitulares") = dsConsulta.Tables("clititulares").Rows(wn_i).Item("totalvidas")
                .Item("qtddependentes") = 0
            End With
        Next wn_i

        For wn_i = 0 To dsConsulta.Tables("dependentes").Rows.Count - 1
            wn_localiza = -1
            ' Linear search for the detail row with the same ramo, seguradora and produtor; Exit
            ' For keeps the first match.
            For wn_j = 0 To DsConsultas.vidasdetalhado.Rows.Count - 1
                With DsConsultas.vidasdetalhado.Rows(wn_j)
                    If dsConsulta.Tables("dependentes").Rows(wn_i).Item("cod_ramo") = .Item("codramo") Then
                        If dsConsulta.Tables("dependentes").Rows(wn_i).Item("cod_seguradora") = .Item("codseguradora") Then
                            If dsConsulta.Tables("dependentes").Rows(wn_i).Item("cod_produtor") = .Item("codprodutor") Then
                                wn_localiza = wn_j
                                Exit For
                            End If
                        End If
                    End If
                End With
            Next wn_j

            ' A combination that has dependentes but no titulares gets a new row; its qtdtitulares
            ' starts as DBNull and is set to 0 below, so the column never stays empty.
            If wn_localiza = -1 Then
                DsConsultas.vidasdetalhado.Rows.Add()
                wn_localiza = DsConsultas.vidasdetalhado.Rows.Count - 1
            End If

            With DsConsultas.vidasdetalhado.Rows(wn_localiza)
                .Item("codramo") = dsConsulta.Tables("dependentes").Rows(wn_i).Item("cod_ramo")
                .Item("codseguradora") = dsConsulta.Tables("dependentes").Rows(wn_i).Item("cod_seguradora")
                .Item("codprodutor") = dsConsulta.Tables("dependentes").Rows(wn_i).Item("cod_produtor")
                If IsDBNull(.Item("qtdtitulares")) Then
                    .Item("qtdtitulares") = 0
                End If
                ' qtddependentes is assigned rather than summed, so a second dependentes row with
                ' the same three codes would replace the earlier value.
                .Item("qtddependentes") = dsConsulta.Tables("dependentes").Rows(wn_i).Item("totalvidas")
            End With

            ' Dependents feed the same chart rows as titulares, so a ramo with 10 titulares and 4
            ' dependentes ends with a total of 14.
            popular_grafico(dsConsulta.Tables("dependentes"), wn_i, "cod_ramo", DsConsultas.gvidaramo, 1)
            popular_grafico(dsConsulta.Tables("dependentes"), wn_i, "cod_seguradora", DsConsultas.gvidaseguradora, 2)
            popular_grafico(dsConsulta.Tables("dependentes"), wn_i, "cod_produtor", DsConsultas.gvidaprodutor, 3)
        Next wn_i

        For wn_i = 0 To dsConsulta.Tables("clidependentes").Rows.Count - 1
            wn_localiza = -1
            For wn_j = 0 To DsConsultas.vidasdetalhadocliente.Rows.Count - 1
                With DsConsultas.vidasdetalhadocliente.Rows(wn_j)
                    ' Client rows are matched on codcli alone; an unmatched client gets a new row
                    ' with qtdtitulares set to 0 below.
                    If dsConsulta.Tables("clidependentes").Rows(wn_i).Item("codcli") = .Item("codcli") Then
                        wn_localiza = wn_j
                        Exit For
                    End If
                End With
            Next wn_j

            If wn_localiza = -1 Then
                DsConsultas.vidasdetalhadocliente.Rows.Add()
                wn_localiza = DsConsultas.vidasdetalhadocliente.Rows.Count - 1
            End If

            With DsConsultas.vidasdetalhadocliente.Rows(wn_localiza)
                .Item("codcli") = dsConsulta.Tables("clidependentes").Rows(wn_i).Item("codcli")
                .Item("nome") = dsConsulta.Tables("clidependentes").Rows(wn_i).Item("nome")
                If IsDBNull(.Item("qtdtitulares")) Then
                    .Item("qtdtitulares") = 0
                End If
                .Item("qtddependentes") = dsConsulta.Tables("clidependentes").Rows(wn_i).Item("totalvidas")
            End With
        Next wn_i

        ' This runs only after all totals are summed, so each description carries the final
        ' figure. For example, total 1234 appends " - 1,234", using the current culture's group
        ' separator. Running it earlier would show a partial total, and running it twice would
        ' repeat the suffix.
        For wn_i = 0 To DsConsultas.gvidaramo.Rows.Count - 1
            With DsConsultas.gvidaramo.Rows(wn_i)
                .Item("descricao") = .Item("descricao") & " - " & Format(.Item("total"), "n0")
            End With
        Next wn_i

        For wn_i = 0 To DsConsultas.gvidaseguradora.Rows.Count - 1
            With DsConsultas.gvidaseguradora.Rows(wn_i)
                .Item("descricao") = .Item("descricao") & " - " & Format(.Item("total"), "n0")
            End With
        Next wn_i

        For wn_i = 0 To DsConsultas.gvidaprodutor.Rows.Count - 1
            With DsConsultas.gvidaprodutor.Rows(wn_i)
                .Item("descricao") = .Item("descricao") & " - " & Format(.Item("total"), "n0")
            End With
        Next wn_i

        ' The same bands are copied into three datasets: DsConsultas counts titulares,
        ' DsConsultas1 counts dependentes, and DsConsultas2 starts at zero and receives the sum of
        ' both.
        For wn_i = 0 To dsConsulta.Tables("faixaetaria").Rows.Count - 1
            DsConsultas.vidasfaixaetaria.Rows.Add()

            With DsConsultas.vidasfaixaetaria.Rows(wn_i)
                .Item("descricao") = dsConsulta.Tables("faixaetaria").Rows(wn_i).Item("descricao")
                .Item("idadeinicial") = dsConsulta.Tables("faixaetaria").Rows(wn_i).Item("inicial")
                .Item("idadefinal") = dsConsulta.Tables("faixaetaria").Rows(wn_i).Item("final")
                .Item("masculino") = 0
                .Item("feminino") = 0
                .Item("indefinido") = 0
            End With
        Next wn_i

        ' A trailing band with bounds -1 to -1 collects anyone whose computed age is -1; because
        ' it is checked last, any earlier band that includes -1 takes precedence.
        DsConsultas.vidasfaixaetaria.Rows.Add()

        With DsConsultas.vidasfaixaetaria.Rows(DsConsultas.vidasfaixaetaria.Rows.Count - 1)
            .Item("descricao") = "NÃO INFORMADO"
            .Item("idadeinicial") = -1
            .Item("idadefinal") = -1
            .Item("masculino") = 0
            .Item("feminino") = 0
            .Item("indefinido") = 0
        End With

        For wn_i = 0 To dsConsulta.Tables("faixaetaria").Rows.Count - 1
            DsConsultas1.vidasfaixaetaria.Rows.Add()

            With DsConsultas1.vidasfaixaetaria.Rows(wn_i)
                .Item("descricao") = dsConsulta.Tables("faixaetaria").Rows(wn_i).Item("descricao")
                .Item("idadeinicial") = dsConsulta.Tables("faixaetaria").Rows(wn_i).Item("inicial")
                .Item("idadefinal") = dsConsulta.Tables("faixaetaria").Rows(wn_i).Item("final")
                .Item("masculino") = 0
                .Item("feminino") = 0
                .Item("indefinido") = 0
            End With
        Next wn_i

        DsConsultas1.vidasfaixaetaria.Rows.Add()

        With DsConsultas1.vidasfaixaetaria.Rows(DsConsultas1.vidasfaixaetaria.Rows.Count - 1)
            .Item("descricao") = "NÃO INFORMADO"
            .Item("idadeinicial") = -1
            .Item("idadefinal") = -1
            .Item("masculino") = 0
            .Item("feminino") = 0
            .Item("indefinido") = 0
        End With

        For wn_i = 0 To dsConsulta.Tables("faixaetaria").Rows.Count - 1
            DsConsultas2.vidasfaixaetaria.Rows.Add()

            With DsConsultas2.vidasfaixaetaria.Rows(wn_i)
                .Item("descricao") = dsConsulta.Tables("faixaetaria").Rows(wn_i).Item("descricao")
                .Item("idadeinicial") = dsConsulta.Tables("faixaetaria").Rows(wn_i).Item("inicial")
                .Item("idadefinal") = dsConsulta.Tables("faixaetaria").Rows(wn_i).Item("final")
                .Item("masculino") = 0
                .Item("feminino") = 0
                .Item("indefinido") = 0
            End With
        Next wn_i

        DsConsultas2.vidasfaixaetaria.Rows.Add()

        With DsConsultas2.vidasfaixaetaria.Rows(DsConsultas2.vidasfaixaetaria.Rows.Count - 1)
            .Item("descricao") = "NÃO INFORMADO"
            .Item("idadeinicial") = -1
            .Item("idadefinal") = -1
            .Item("masculino") = 0
            .Item("feminino") = 0
            .Item("indefinido") = 0
        End With

        For wn_i = 0 To dsConsulta.Tables("idadetitulares").Rows.Count - 1
            ' The age comes from Rotinas.calcula_idade_faixas applied to the birth date and is
            ' compared with both band bounds inclusively.
            wn_idade = Rotinas.calcula_idade_faixas(dsConsulta.Tables("idadetitulares").Rows(wn_i).Item("nascimento"))

            ' A missing sex code counts as undefined (1); codes 2 and 3 go to masculino and
            ' feminino.
            If IsDBNull(dsConsulta.Tables("idadetitulares").Rows(wn_i).Item("codsexo")) Then
                wn_sexo = 1
            Else
                wn_sexo = dsConsulta.Tables("idadetitulares").Rows(wn_i).Item("codsexo")
            End If

            For wn_j = 0 To DsConsultas.vidasfaixaetaria.Rows.Count - 1
                With DsConsultas.vidasfaixaetaria.Rows(wn_j)
                    ' Bounds are inclusive and the first matching band wins. For example, age 25
                    ' with code 3 against an 18-29 band raises that row's feminino by 1. An age
                    ' that fits no band adds nothing, and neither does a code outside 1 to 3,
                    ' although the search still stops at that band.
                    If wn_idade >= .Item("idadeinicial") And wn_idade <= .Item("idadefinal") Then
                        Select Case wn_sexo
                            Case 1
                                .Item("indefinido") = .Item("indefinido") + 1
                            Case 2
                                .Item("masculino") = .Item("masculino") + 1
                            Case 3
                                .Item("feminino") = .Item("feminino") + 1
                        End Select

                        Exit For
                    End If
                End With
            Next wn_j
        Next wn_i

        For wn_i = 0 To dsConsulta.Tables("idadedependentes").Rows.Count - 1
            ' Dependents are counted with the same rules but into DsConsultas1, which keeps the
            ' two populations apart until the merge below.
            wn_idade = Rotinas.calcula_idade_faixas(dsConsulta.Tables("idadedependentes").Rows(wn_i).Item("nascimento"))

            If IsDBNull(dsConsulta.Tables("idadedependentes").Rows(wn_i).Item("codsexo")) Then
                wn_sexo = 1
            Else
                wn_sexo = dsConsulta.Tables("idadedependentes").Rows(wn_i).Item("codsexo")
            End If

            For wn_j = 0 To DsConsultas1.vidasfaixaetaria.Rows.Count - 1
                With DsConsultas1.vidasfaixaetaria.Rows(wn_j)
                    If wn_idade >= .Item("idadeinicial") And wn_idade <= .Item("idadefinal") Then
                        Select Case wn_sexo
                            Case 1
                                .Item("indefinido") = .Item("indefinido") + 1
                            Case 2
                                .Item("masculino") = .Item("masculino") + 1
                            Case 3
                                .Item("feminino") = .Item("feminino") + 1
                        End Select

                        Exit For
                    End If
                End With
            Next wn_j
        Next wn_i

        ' Adds titular counts into DsConsultas2 by matching both bounds. All three tables were
        ' built from the same bands plus the same sentinel, so each row finds its counterpart; for
        ' example, 4 masculino titulares and 3 masculino dependentes in 18-29 give 7.
        For wn_j = 0 To DsConsultas.vidasfaixaetaria.Rows.Count - 1
            With DsConsultas.vidasfaixaetaria.Rows(wn_j)
                For wn_i = 0 To DsConsultas2.vidasfaixaetaria.Rows.Count - 1
                    If .Item("idadeinicial") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("idadeinicial") And .Item("idadefinal") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("idadefinal") Then
                        DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("masculino") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("masculino") + .Item("masculino")
                        DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("feminino") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("feminino") + .Item("feminino")
                        DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("indefinido") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("indefinido") + .Item("indefinido")

                        Exit For
                    End If
                Next wn_i
            End With
        Next wn_j

        ' Second merge pass, for dependents; since both passes only add, their order does not
        ' change the result.
        For wn_j = 0 To DsConsultas1.vidasfaixaetaria.Rows.Count - 1
            With DsConsultas1.vidasfaixaetaria.Rows(wn_j)
                For wn_i = 0 To DsConsultas2.vidasfaixaetaria.Rows.Count - 1
                    If .Item("idadeinicial") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("idadeinicial") And .Item("idadefinal") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("idadefinal") Then
                        DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("masculino") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("masculino") + .Item("masculino")
                        DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("feminino") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("feminino") + .Item("feminino")
                        DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("indefinido") = DsConsultas2.vidasfaixaetaria.Rows(wn_i).Item("indefinido") + .Item("indefinido")

                        Exit For
                    End If
                Next wn_i
            End With
        Next wn_j

        Return True
    End Function

    ''' <summary>
    ''' Adds the totalvidas of source row wn_lweb into tbLocal under the code read from column
    ''' wc_nomecampo. tbLocal needs codigo, descricao and total columns. The function has no
    ''' declared return type and always returns True.
    ''' </summary>
    Function popular_grafico(tbPadrao As System.Data.DataTable,
                             wn_lweb As Integer,
                             wc_nomecampo As String,
                             tbLocal As System.Data.DataTable,
                             wn_tipo As Integer)

        Dim wn_localiza, wn_i As Integer

        wn_localiza = -1
        For wn_i = 0 To tbLocal.Rows.Count - 1
            With tbLocal.Rows(wn_i)
                ' Linear lookup of the code in tbLocal; Exit For stops at the first row whose
                ' codigo equals it.
                If tbPadrao.Rows(wn_lweb).Item(wc_nomecampo) = .Item("codigo") Then
                    wn_localiza = wn_i

                    Exit For
                End If
            End With
        Next wn_i

        ' For a code seen for the first time, the description comes from Rotinas.find_dataset. It
        ' searches ramos or seguradoras by codigo/descricao, or produtores by codprod/nome. A
        ' wn_tipo outside 1 to 3 leaves descricao unset.
        If wn_localiza = -1 Then
            tbLocal.Rows.Add()

            With tbLocal.Rows(tbLocal.Rows.Count - 1)
                .Item("codigo") = tbPadrao.Rows(wn_lweb).Item(wc_nomecampo)
                Select Case wn_tipo
                    Case 1
                        .Item("descricao") = Rotinas.find_dataset(dsTabelas.Tables("ramos"), "codigo", "descricao", tbPadrao.Rows(wn_lweb).Item(wc_nomecampo))
                    Case 2
                        .Item("descricao") = Rotinas.find_dataset(dsTabelas.Tables("seguradoras"), "codigo", "descricao", tbPadrao.Rows(wn_lweb).Item(wc_nomecampo))
                    Case 3
                        .Item("descricao") = Rotinas.find_dataset(dsTabelas.Tables("produtores"), "codprod", "nome", tbPadrao.Rows(wn_lweb).Item(wc_nomecampo))
                End Select
                .Item("total") = tbPadrao.Rows(wn_lweb).Item("totalvidas")
            End With
        Else
            ' After Exit For, wn_i still holds the matched index, the same value as wn_localiza,
            ' so this updates the row that was found.
            With tbLocal.Rows(wn_i)
                .Item("total") = .Item("total") + tbPadrao.Rows(wn_lweb).Item("totalvidas")
            End With
        End If

        Return True
    End Function

    ''' <summary>
    ''' Only disposes the form; nothing built by preencher_tabelas is kept or saved here.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
