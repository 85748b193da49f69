' Parses the plain text of an insurance proposal held in TextBox1 and loads it into the in-memory
' dataset dsImportaMemoria. The single function works in independent sections: each one finds a
' labelled line, reads a value from that line or from a line at a fixed offset from it, and writes
' it to a column. A section runs only when its label's line index is nonzero. Vehicle and policy
' data go into the first row of the seguro table, and each insured amount is appended as a row of
' the coberturas table, keyed by id_importacao. The function returns True and sets
' stImporta.confirma only when every section finishes without an exception.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraBars

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True on success. Any exception makes it return False, but rows already added to
    ''' seguro or coberturas stay in the dataset.
    ''' </summary>
    Public Function carregar_proposta_05312_web() As Boolean
        Try
            ' Adds a new row, but every later write goes to Rows(0), so the new row is the one
            ' filled only when the seguro table was empty before the call.
            dsImportaMemoria.seguro.Rows.Add()
            Dim i As Integer
            Dim textotela, txt2 As String
            With dsImportaMemoria.seguro.Rows(0)
                i = verifica_linha_texto(TextBox1, "Vigência: das 24h de")
                If i <> 0 Then
                    textotela = conteudo_linha(TextBox1, i)
                    ' The start date is the text between "de" and "às" on the vigência line. The
                    ' IsDate guards leave a date column unset instead of throwing when the text is
                    ' not a date.
                    txt2 = my_trim(conteudo_linha_entretexto(textotela, "de", "às"))
                    If IsDate(txt2) Then .Item("dtiniciovig") = CDate(txt2)
                    ' Checks for the longer suffix first, so a line ending "às 24h de <date>" does
                    ' not keep the word "de" in front of the end date.
                    If verificar_texto_existe_string(textotela, "às 24h de") Then
                        txt2 = my_trim(conteudo_linha_apostexto(textotela, "às 24h de"))
                    Else
                        txt2 = my_trim(conteudo_linha_apostexto(textotela, "às 24h"))
                    End If
                    If IsDate(txt2) Then .Item("dtfinalvig") = CDate(txt2)
                End If
                ' Defaults to 1 and becomes 2 only when the text after "Renovação?" starts with
                ' exactly "Sim".
                .Item("tipoproposta") = 1
                i = verifica_linha_texto(TextBox1, "Renovação?")
                If i <> 0 Then
                    textotela = conteudo_linha(TextBox1, i)
                    txt2 = my_trim(conteudo_linha_apostexto(textotela, "Renovação?"))
                    If Mid(txt2, 1, 3) = "Sim" Then
                        .Item("tipoproposta") = 2
                    End If
                End If
                i = verifica_linha_texto(TextBox1, "Proposta:")
                If i <> 0 Then
                    textotela = my_trim(conteudo_linha(TextBox1, i))
                    textotela = my_trim(conteudo_linha_apostexto(textotela, "Proposta:"))
                    ' The number after "Proposta:" is filtered by the digit set and stored as
                    ' text, not converted to a number.
                    textotela = conteudo_linha_enquanto_cadeia(textotela, "0123456789")
                    .Item("nproposta") = textotela
                End If
                .Item("napolice") = ""
                .Item("nendosso") = ""
                .Item("descr") = stImporta.descricaoseguro
                i = verifica_linha_texto(TextBox1, "Ano Fab.:")
                If i <> 0 Then
                    textotela = conteudo_linha(TextBox1, i)
                    ' Both years come from the same line: one after "Fab.:" and one after "Mod.:".
                    ' Each is filtered to digits and stored as text.
                    txt2 = my_trim(conteudo_linha_apostexto(textotela, "Fab.:"))
                    txt2 = conteudo_linha_enquanto_cadeia(txt2, "0123456789")
                    .Item("anofab") = txt2
                    txt2 = my_trim(conteudo_linha_apostexto(textotela, "Mod.:"))
                    txt2 = conteudo_linha_enquanto_cadeia(txt2, "0123456789")
                    .Item("anomod") = txt2
                End If
                i = verifica_linha_texto(TextBox1, "Acessórios:")
                If i <> 0 Then
                    ' The value two lines above "Acessórios:" is read as a yes/no flag. Only a
                    ' leading "N" gives False; any other text, including an empty line, gives
                    ' True.
                    textotela = conteudo_linha(TextBox1, i - 2)
                    If Mid(textotela, 1, 1) = "N" Then
                        .Item("zerovf") = False
                    Else
                        .Item("zerovf") = True
                    End If
                    textotela = conteudo_linha(TextBox1, i - 4)
                    If IsNumeric(textotela) Then
                        ' The line four above "Acessórios:" can hold either field, and its size
                        ' decides which. For example, "4" is 10 or less, so it is the door count
                        ' and the code is read from the line five above. A value above 10, such as
                        ' "12345", is the code itself, and the doors are read from the line three
                        ' above.
                        If Val(textotela) > 10 Then
                            textotela = conteudo_linha(TextBox1, i - 3)
                            If IsNumeric(textotela) Then
                                .Item("portas") = Val(textotela)
                                textotela = conteudo_linha(TextBox1, i - 4)
                                If IsNumeric(textotela) Then
                                    .Item("codigofipe") = Val(textotela)
                                End If
                            End If
                        Else
                            .Item("portas") = Val(textotela)
                            textotela = conteudo_linha(TextBox1, i - 5)
                            If IsNumeric(textotela) Then
                                .Item("codigofipe") = Val(textotela)
                            End If
                        End If
                    End If
                End If
                i = verifica_linha_texto(TextBox1, "Combustível:")
                If i <> 0 Then
                    textotela = conteudo_linha(TextBox1, i)
                    textotela = my_trim(conteudo_linha_apostexto(textotela, "Combustível:"))
                    ' Matching is exact and case-sensitive. Any other fuel text leaves combustivel
                    ' unset. "Gasolina / Alcool" maps to 8, not to a value next to the single
                    ' fuels.
                    Select Case textotela
                        Case "Alcool"
                            .Item("combustivel") = 1
                        Case "Gasolina"
                            .Item("combustivel") = 2
                        Case "Diesel"
                            .Item("combustivel") = 3
                        Case "Gasolina / Alcool"
                            .Item("combustivel") = 8
                    End Select
                End If
                i = verifica_linha_texto(TextBox1, "Licença:")
                If i <> 0 Then
                    textotela = conteudo_linha(TextBox1, i)
                    txt2 = my_trim(conteudo_linha_apostexto(textotela, "Licença:"))
                    ' Only 7-character plates that pass the pattern check are stored, and they are
                    ' split 3+4 with a hyphen. For example, "ABC1234" becomes "ABC-1234".
                    If Len(txt2) = 7 Then
                        If verifica_placa_no_padrao(txt2) Then
                            .Item("placa") = Mid(txt2, 1, 3) & "-" & Mid(txt2, 4, 4)
                        End If
                    End If
                End If
                i = verifica_linha_texto_2(TextBox1, "Nº Eixos:", "No Eixos:")
                If i <> 0 Then
                    ' The chassis is taken from the line just above the axle label, using either
                    ' spelling of the label. Its last block is used, or the whole line if there is
                    ' no block, and it is kept only when it is exactly 17 characters.
                    textotela = conteudo_linha(TextBox1, i - 1)
                    textotela = my_trim(textotela)
                    txt2 = ultimo_bloco(textotela)
                    If txt2 = "" Then txt2 = textotela
                    If Len(txt2) = 17 Then .Item("chassi") = txt2
                End If
                i = verifica_linha_texto(TextBox1, "Classe Bônus:")
                If i <> 0 Then
                    textotela = conteudo_linha(TextBox1, i)
                    txt2 = my_trim(conteudo_linha_apostexto(textotela, "Classe Bônus:"))
                    If IsNumeric(txt2) Then .Item("bonus") = Val(txt2)
                End If
                ' Defaults for the deductible type, the deductible value and the gas kit are set
                ' before the searches, so they stay in place when a label is missing.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                .Item("kitgas") = 1
                i = verifica_linha_texto(TextBox1, "FRANQUIAS (R$)")
                If i <> 0 Then
                    ' The deductible amount is read from the line just after the "FRANQUIAS (R$)"
                    ' heading. That line number then becomes the start of the "Veículo:" search,
                    ' so a "Veículo:" line earlier in the text is not used.
                    i += 1
                    textotela = my_trim(conteudo_linha(TextBox1, i))
                    If textotela <> "" Then
                        If IsNumeric(textotela) Then .Item("vlfranquia") = textotela
                    End If
                    i = verifica_linha_texto_apartirdalinha(TextBox1, "Veículo:", i)
                    If i <> 0 Then
                        textotela = my_trim(conteudo_linha(TextBox1, i))
                        ' The line is upper-cased so the match is case-insensitive. The checks run
                        ' in order, and "FACULTATIVA II" contains "FACULTATIVA I". A line with
                        ' "FACULTATIVA II" therefore first sets 9 and is then overwritten with 10,
                        ' so the II check must stay last.
                        textotela = UCase(textotela)
                        If verificar_texto_existe_string(textotela, "REDUZIDA") Then .Item("tipofranquia") = 11
                        If verificar_texto_existe_string(textotela, "FACULTATIVA I") Then .Item("tipofranquia") = 9
                        If verificar_texto_existe_string(textotela, "FACULTATIVA II") Then .Item("tipofranquia") = 10
                    End If
                End If
                i = verifica_linha_texto(TextBox1, "Kit Gás:")
                If i <> 0 Then
                    ' The gas kit amount sits three lines below its label. Any nonzero number
                    ' there switches kitgas from 1 to 2.
                    textotela = my_trim(conteudo_linha(TextBox1, i + 3))
                    If IsNumeric(textotela) Then
                        If Val(textotela) <> 0 Then
                            .Item("kitgas") = 2
                        End If
                    End If
                End If
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                i = verifica_linha_texto(TextBox1, "Blindagem:")
                If i <> 0 Then
                    textotela = my_trim(conteudo_linha(TextBox1, i))
                    textotela = my_trim(conteudo_linha_apostexto(textotela, "Blindagem:"))
                    ' Only the first block after "Blindagem:" is checked. A nonzero number marks
                    ' the vehicle as armoured; anything else keeps the False default.
                    textotela = bloco_da_linha(textotela, 1)
                    If my_trim(textotela) <> "" Then
                        If IsNumeric(textotela) Then
                            If Val(textotela) <> 0 Then
                                .Item("blindadovf") = True
                            End If
                        End If
                    End If
                End If
                ' rastreador is always set to 1; no line of the text is read for it.
                .Item("rastreador") = 1
                i = verifica_linha_texto(TextBox1, "Lotação Oficial:")
                If i <> 0 Then
                    textotela = conteudo_linha(TextBox1, i)
                    textotela = conteudo_linha_apostexto(textotela, "Lotação Oficial:")
                    textotela = my_trim(textotela)
                    ' The passenger count is the first block after "Lotação Oficial:", stored only
                    ' when it is numeric.
                    textotela = bloco_da_linha(textotela, 1)
                    If IsNumeric(textotela) Then
                        .Item("passageiros") = Val(textotela)
                    End If
                End If
            End With

            ' The limit defaults to "100,00" and is kept as text. It is replaced by the first
            ' block of the line five below "Fator de Ajuste:" when that block is numeric.
            Dim alt_limite_mda As String = "100,00"
            Dim alt_mda As Double = CDbl("0,00")
            i = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
            If i <> 0 Then
                textotela = my_trim(conteudo_linha(TextBox1, i + 5))
                If my_trim(textotela) <> "" Then
                    textotela = bloco_da_linha(textotela, 1)
                    If IsNumeric(textotela) Then alt_limite_mda = textotela
                End If
            End If
            ' At most one main coverage row is added, and comprehensive is checked first. A
            ' nonzero alt_mda writes id 2 with that value. Otherwise id 1 is written with the
            ' limit, and the fire-and-theft label gives 4 or 3 the same way.
            i = verifica_linha_texto(TextBox1, "Cobertura Compreensiva (001)")
            If i <> 0 Then
                If alt_mda <> CDbl("0,00") Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 2
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = alt_mda
                Else
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = alt_limite_mda
                End If
            Else
                i = verifica_linha_texto(TextBox1, "Cobertura Incendio e Roubo (002)")
                If i <> 0 Then
                    If alt_mda <> CDbl("0,00") Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 4
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = alt_mda
                    Else
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = alt_limite_mda
                    End If
                End If
            End If

            ' The D.M., D.C. and "D. Morais:" amounts all come from the same line. Each value runs
            ' up to the next label, and the last one runs to the end of the line. Empty values and
            ' "0,00" add no row, so only coverages with an amount are imported.
            i = verifica_linha_texto(TextBox1, "D.M.:")
            If i <> 0 Then
                textotela = conteudo_linha(TextBox1, i)
                txt2 = my_trim(conteudo_linha_entretexto(textotela, "D.M.:", "D.C.:"))
                If txt2 <> "" And txt2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt2
                End If
                txt2 = my_trim(conteudo_linha_entretexto(textotela, "D.C.:", "G.U.:"))
                If txt2 <> "" And txt2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt2
                End If
                txt2 = my_trim(conteudo_linha_apostexto(textotela, "D. Morais:"))
                If txt2 <> "" And txt2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt2
                End If
            End If
            i = verifica_linha_texto(TextBox1, "Morte p/ Passageiro:")
            If i <> 0 Then
                textotela = conteudo_linha(TextBox1, i)
                ' The death amount ends at the disability label, and the disability amount ends at
                ' "Lotação" on the same line. They become rows 7 and 8 under the same empty and
                ' "0,00" rule.
                txt2 = my_trim(conteudo_linha_entretexto(textotela, "Morte p/ Passageiro:", "Invalidez p/ Passageiro:"))
                If txt2 <> "" And txt2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt2
                End If
                txt2 = my_trim(conteudo_linha_entretexto(textotela, "Invalidez p/ Passageiro:", "Lotação"))
                If txt2 <> "" And txt2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt2
                End If
            End If

            ' confirma is set only here, after every section has run, so a failure part-way
            ' through leaves it unchanged.
            stImporta.confirma = True
            carregar_proposta_05312_web = True
        Catch ex As Exception
            carregar_proposta_05312_web = False
        End Try
    End Function

End Class
