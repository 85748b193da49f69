' Reads the text of a vehicle insurance proposal from TextBox1 and turns it into rows of the
' in-memory dataset dsImportaMemoria. It writes one policy row in the seguro table, then adds one
' coberturas row for each insured amount it finds. Each field is found by locating the line that
' holds a fixed label, taking the text after that label and picking out a whitespace block or a
' run of characters with the shared parsing helpers. stImporta supplies the proposal kind ("NR" or
' not) and the description text; on success the method sets stImporta.confirma and returns True.
' Any exception returns False and leaves whatever rows were already added.
Imports System.Math
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Drawing
Imports System.Data.SqlClient
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Data.Filtering.Helpers
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraVerticalGrid

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills dsImportaMemoria from TextBox1. The seguro row is edited through Rows(0), so the
    ''' seguro table is expected to be empty on entry. Fields whose label is missing or whose text
    ''' fails its check are left unset instead of raising an error.
    ''' </summary>
    Public Function carregar_proposta_05118_2017() As Boolean
        Try

            ' Adds the blank policy row first, because the With block below edits Rows(0) and
            ' needs that row to exist.
            dsImportaMemoria.seguro.Rows.Add()

            Dim linha As Integer
            Dim s As String
            Dim s_data As String
            Dim ss As String
            Dim x As Decimal
            Dim tipocoberturacasco As Integer

            With dsImportaMemoria.seguro.Rows(0)

                ' Proposal type defaults to 1. An "NR" proposal becomes 2 when its "Tipo:" line
                ' exists but doesn't mention "Seguro Novo". Any other kind becomes 3 and is
                ' recorded as a vehicle-substitution endorsement.
                .Item("tipoproposta") = 1

                If stImporta.tipoproposta = "NR" Then

                    linha = verifica_linha_texto(TextBox1, "Tipo:")
                    If linha <> 0 Then

                        s = my_trim(conteudo_linha(TextBox1, linha))

                        If verificar_texto_existe_string(s, "Seguro Novo") = False Then
                            .Item("tipoproposta") = 2
                        End If

                    End If


                Else

                    .Item("tipoproposta") = 3

                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"

                End If

                '--- vigencia 
                linha = verifica_linha_texto(TextBox1, "Vigência:")
                ' On the "Vigência:" line, block 2 is the start date and block 4 the end date.
                ' Block 5 is tried when block 4 isn't a date. Each date is stored only when IsDate
                ' accepts it.
                If linha <> 0 Then
                    s = my_trim(conteudo_linha(TextBox1, linha))
                    s_data = bloco_da_linha(s, 2)
                    If IsDate(s_data) Then
                        .Item("dtiniciovig") = CDate(s_data)
                    End If
                    s_data = bloco_da_linha(s, 4)
                    If IsDate(s_data) Then
                        .Item("dtfinalvig") = CDate(s_data)
                    Else
                        s_data = bloco_da_linha(s, 5)
                        If IsDate(s_data) Then
                            .Item("dtfinalvig") = CDate(s_data)
                        End If
                    End If

                End If

                'Nr Proposta

                If stImporta.tipoproposta = "NR" Then

                    ' The label is searched in both accented and unaccented spelling, and the same
                    ' pair is passed again to cut the text after whichever one matched.
                    linha = verifica_linha_texto_2(TextBox1, "Número da Proposta:", "Numero da Proposta:")

                    If linha <> 0 Then

                        s = my_trim(conteudo_linha(TextBox1, linha))
                        s = my_trim(conteudo_linha_apostexto_2(s, "Número da Proposta:", "Numero da Proposta:"))
                        ' Only all-numeric text is taken as the proposal number. Otherwise
                        ' nproposta stays unset.
                        If IsNumeric(s) Then
                            .Item("nproposta") = s
                        End If

                    End If

                    .Item("napolice") = ""

                Else

                    ' For endorsements, the endorsement request number fills nproposta, and the
                    ' policy number is also read.
                    linha = verifica_linha_texto_2(TextBox1, "Nº Pedido Endosso:", "No Pedido Endosso:")

                    If linha <> 0 Then

                        s = my_trim(conteudo_linha(TextBox1, linha))

                        s = my_trim(conteudo_linha_apostexto_2(s, "Nº Pedido Endosso:", "No Pedido Endosso:"))
                        s = bloco_da_linha(s, 1)

                        If IsNumeric(s) Then
                            .Item("nproposta") = s
                        End If

                    End If

                    linha = verifica_linha_texto(TextBox1, "Apólice:")
                    s = my_trim(conteudo_linha(TextBox1, linha))
                    s = my_trim(conteudo_linha_apostexto(s, "Apólice:"))
                    s = bloco_da_linha(s, 1)
                    ' A policy number longer than 20 characters is replaced by an empty string
                    ' rather than stored.
                    If Len(s) <= 20 Then
                        .Item("napolice") = s
                    Else
                        .Item("napolice") = ""
                    End If

                End If

                .Item("nendosso") = ""

                'ano/modelo
                linha = verifica_linha_texto(TextBox1, "Ano/Modelo:")
                If linha <> 0 Then

                    s = my_trim(conteudo_linha(TextBox1, linha))

                    s = my_trim(conteudo_linha_apostexto(s, "Ano/Modelo:"))
                    s = bloco_da_linha(s, 1)

                    ' The first block must be exactly four characters and numeric. For example,
                    ' "2017" is accepted and stored as both the model year and the manufacture
                    ' year.
                    If Len(s) = 4 Then
                        If IsNumeric(s) Then
                            .Item("anomod") = s
                            .Item("anofab") = s
                        End If
                    End If

                End If

                'placa
                linha = verifica_linha_texto(TextBox1, "Placa:")
                If linha <> 0 Then

                    s = my_trim(conteudo_linha(TextBox1, linha))

                    s = my_trim(conteudo_linha_apostexto(s, "Placa:"))
                    s = bloco_da_linha(s, 1)
                    ' A plate of exactly 8 characters is kept. Longer text is cut to 8 and
                    ' kept only if characters 5 to 8 pass verifica_sulfixo_placa_no_padrao. In both
                    ' cases "AVI-0000" is stored as empty. Shorter text leaves the plate unset.
                    If Len(s) = 8 Then
                        .Item("placa") = IIf(s = "AVI-0000", "", s)
                    Else

                        If Len(s) > 8 Then

                            ' For example, "ABC-1234X" is cut to "ABC-1234", and characters 5 to 8
                            ' ("1234") are then checked.
                            s = Mid(s, 1, 8)

                            If verifica_sulfixo_placa_no_padrao(Mid(s, 5, 4)) Then

                                If s = "AVI-0000" Then
                                    .Item("placa") = ""
                                Else
                                    .Item("placa") = s
                                End If
                            End If

                        End If

                    End If
                End If

                'ZERO KM
                linha = verifica_linha_texto(TextBox1, "Zero KM:")
                If linha <> 0 Then

                    s = my_trim(conteudo_linha(TextBox1, linha))
                    s = my_trim(conteudo_linha_apostexto(s, "Zero KM:"))

                    ' Only a value starting with "S" sets zerovf. Any other value leaves the field
                    ' untouched rather than storing False.
                    If Mid(s, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    End If

                End If

                'chassi
                linha = verifica_linha_texto(TextBox1, "Chassi:")
                If linha <> 0 Then

                    s = my_trim(conteudo_linha(TextBox1, linha))
                    s = my_trim(conteudo_linha_apostexto(s, "Chassi:"))

                    ' The chassis text is stored only when it is exactly 17 characters long.
                    If Len(s) = 17 Then
                        .Item("chassi") = s
                    End If

                End If

                'codigo FIPE
                linha = verifica_linha_texto(TextBox1, "Código FIPE:")
                If linha <> 0 Then

                    s = my_trim(conteudo_linha(TextBox1, linha))
                    s = my_trim(conteudo_linha_apostexto(s, "Código FIPE:"))
                    ' Drops the seventh character and keeps characters 1–6 plus the eighth. For
                    ' example, "001234-5" becomes "0012345", which Val turns into 12345.
                    s = Mid(s, 1, 6) & Mid(s, 8, 1)

                    If IsNumeric(s) Then
                        .Item("codigofipe") = Val(s)
                    End If

                End If

                ' A description containing "FLEX" forces fuel code 8 without reading the
                ' "Combustível:" line. This test runs before the description is upper-cased and
                ' trimmed further down.
                If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                    .Item("combustivel") = 8
                Else

                    linha = verifica_linha_texto(TextBox1, "Combustível:")
                    If linha <> 0 Then

                        s = my_trim(conteudo_linha(TextBox1, linha))
                        s = my_trim(conteudo_linha_apostexto(s, "Combustível:"))

                        ' Order matters here: "GASOLINA E ALCOOL" must be tested before "ALCOOL"
                        ' and "GASOLINA", or the combined fuel would be caught by one of the
                        ' single-fuel tests. The codes are 8 combined, 1 alcohol, 2 gasoline, 3
                        ' diesel. No match leaves the field unset.
                        If verificar_texto_existe_string(s, "GASOLINA E ALCOOL") Then
                            .Item("combustivel") = 8
                        Else

                            If verificar_texto_existe_string(s, "ALCOOL") Then
                                .Item("combustivel") = 1
                            Else

                                If verificar_texto_existe_string(s, "GASOLINA") Then
                                    .Item("combustivel") = 2
                                Else

                                    If verificar_texto_existe_string(s, "DIESEL") Then
                                        .Item("combustivel") = 3
                                    End If

                                End If

                            End If

                        End If


                    End If

                End If

                '----------------------------
                'DESCRICAO SEGURO
                '---------------------------

                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))

                ' The normalized description is written back to stImporta as well as to the row.
                .Item("descr") = stImporta.descricaoseguro

                'portas
                linha = verifica_linha_texto(TextBox1, "PASSEIO QUATRO")
                ' Door count is 4 only when some line contains "PASSEIO QUATRO". In every other
                ' case it is 2.
                If linha <> 0 Then
                    .Item("portas") = 4
                Else
                    .Item("portas") = 2
                End If

                '------ franquia

                .Item("tipofranquia") = 1
                ' These defaults (type 1, amount 0) stay in place when the "Tipo de Franquia:"
                ' line is absent.
                .Item("vlfranquia") = 0

                linha = verifica_linha_texto(TextBox1, "Tipo de Franquia:")
                If linha <> 0 Then

                    s = my_trim(conteudo_linha(TextBox1, linha))
                    s = my_trim(conteudo_linha_apostexto(s, "Tipo de Franquia:"))

                    ' An empty type or "NORMAL" gives 1, "REDUZIDA" gives 11, and any other
                    ' non-empty text gives 9.
                    If s = "" Then
                        .Item("tipofranquia") = 1
                    Else

                        Select Case s

                            Case "NORMAL"
                                .Item("tipofranquia") = 1

                            Case "REDUZIDA"
                                .Item("tipofranquia") = 11

                            Case Else
                                .Item("tipofranquia") = 9

                        End Select

                    End If

                    ' The deductible amount is the next-to-last block of the line two below the
                    ' deductible-type line. The last block is removed and then the new last block
                    ' is taken.
                    s = my_trim(conteudo_linha(TextBox1, linha + 2))
                    s = tirar_ultimo_bloco(s)

                    s = ultimo_bloco(s)
                    If IsNumeric(s) Then
                        .Item("vlfranquia") = s
                    Else

                        ' Fallback when that block isn't numeric: take the next-to-last block of
                        ' the comprehensive-cover line, accepting either capitalization of the
                        ' label.
                        linha = verifica_linha_texto_2(TextBox1, "Cobertura COMPREENSIVA", "Cobertura Compreensiva")
                        If linha <> 0 Then
                            s = my_trim(conteudo_linha(TextBox1, linha))
                            s = tirar_ultimo_bloco(s)

                            s = ultimo_bloco(s)
                            If IsNumeric(s) Then
                                .Item("vlfranquia") = s
                            End If
                        End If

                    End If

                End If

                'bonus
                linha = verifica_linha_texto(TextBox1, "Bônus Atual:")
                If linha <> 0 Then

                    s = my_trim(conteudo_linha(TextBox1, linha))
                    ' Takes the text after "Classe" on the bonus line and keeps the run of
                    ' characters drawn from the digits. That number is stored as the bonus class.
                    s = my_trim(conteudo_linha_apostexto(s, "Classe"))
                    s = conteudo_linha_enquanto_cadeia(s, "0123456789")
                    If IsNumeric(s) Then
                        .Item("bonus") = Val(s)
                    End If

                End If

                ' These three fields are not read from the text. Every import gets the same fixed
                ' values.
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = 1

            End With

            '------coberturas ----

            tipocoberturacasco = 1

            ' x holds the hull amount. Zero means no hull cover row is added below, and
            ' tipocoberturacasco defaults to 1.
            x = 0

            'coberturas
            linha = verifica_linha_texto(TextBox1, "Tipo de Franquia:")
            ' The hull cover is located relative to the "Tipo de Franquia:" line, so without that
            ' line no hull cover is added.
            If linha <> 0 Then


                If stImporta.tipoproposta = "NR" Then

                    ' For "NR" proposals, the line two below the deductible-type line decides the
                    ' format. It is either a "Cobertura" line or a "Valor Determinado" line.
                    s = my_trim(conteudo_linha(TextBox1, linha + 2))

                    If verificar_texto_existe_string(s, "Cobertura") Then

                        s = bloco_da_linha(s, 2)

                        ' Block 2 of the cover line names the hull cover. "COMPREENSIVA" in any
                        ' case maps to 1, and any other name maps to 3.
                        If UCase(s) = "COMPREENSIVA" Then
                            tipocoberturacasco = 1
                        Else
                            tipocoberturacasco = 3
                        End If

                        ' The insured amount sits on the line just above the deductible-type line.
                        ' Only its digits, dots and commas are kept.
                        s = my_trim(conteudo_linha(TextBox1, linha - 1))
                        ss = conteudo_linha_enquanto_cadeia(s, "0123456789.,")

                        ' The literal "0,00" is skipped. Other zero spellings still yield x = 0,
                        ' which the check before the row is added filters out.
                        If ss <> "0,00" Then
                            If IsNumeric(ss) Then
                                x = ss
                            End If
                        End If

                    Else 'Se não tem a linha de "Cobertura", pode ter antes a linha "Valor Determinado de:"

                        If verificar_texto_existe_string(s, "Valor Determinado") Then

                            ' For a determined-value line, the type is 2 when a "Cobertura
                            ' COMPREENSIVA" line exists anywhere in the text, and 3 otherwise. The
                            ' amount is the first block after "Valor:".
                            If verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA") <> 0 Then
                                tipocoberturacasco = 2
                            Else
                                tipocoberturacasco = 3
                            End If

                            s = my_trim(conteudo_linha_apostexto(s, "Valor:"))
                            s = bloco_da_linha(s, 1)
                            If IsNumeric(s) Then
                                x = s
                            End If

                        Else 'nn tinha coberturas
                        End If
                    End If


                Else

                    ' Endorsements choose hull type 1 or 3 only by whether a "Cobertura
                    ' COMPREENSIVA" line exists. The amount is taken from the "Fator de Ajuste:"
                    ' line, between "Ajuste:" and "Tipo".
                    If verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA") <> 0 Then
                        tipocoberturacasco = 1
                    Else
                        tipocoberturacasco = 3
                    End If

                    linha = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
                    If linha <> 0 Then

                        s = my_trim(conteudo_linha(TextBox1, linha))
                        s = my_trim(conteudo_linha_entretexto(s, "Ajuste:", "Tipo"))

                        If s <> "" Then
                            s = conteudo_linha_enquanto_cadeia(s, "0123456789.,")
                            If s <> "0,00" Then
                                If IsNumeric(s) Then
                                    x = s
                                End If
                            End If
                        End If

                    End If

                End If

            End If

            ' The hull row's id_importacao is the chosen cover type (1, 2 or 3), not a fixed code.
            If x <> 0 Then

                dsImportaMemoria.coberturas.Rows.Add()
                ' Each new cover row is reached through Count - 1, meaning the row just added.
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = tipocoberturacasco
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = x
            End If

            'Dmh LMG DM
            linha = verifica_linha_texto(TextBox1, "LMG DM")
            ' Each block below follows the same pattern. It takes the first block after the label
            ' and adds a cover row only if that block is numeric and not "0,00" or "00,00". The
            ' fixed id_importacao codes are 5 for LMG DM, 6 for LMG DC, 10 for moral damages, 7
            ' for death and 8 for disability.
            If linha <> 0 Then

                s = my_trim(conteudo_linha(TextBox1, linha))
                s = my_trim(conteudo_linha_apostexto(s, "LMG DM"))

                If s <> "" Then

                    s = bloco_da_linha(s, 1)

                    If IsNumeric(s) Then

                        If s <> "00,00" And s <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                            ' The value is stored as the text that was read, and the column
                            ' receives that string.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s

                        End If

                    End If

                End If

            End If

            'Dmh LMG DC
            linha = verifica_linha_texto(TextBox1, "LMG DC")
            If linha <> 0 Then

                s = my_trim(conteudo_linha(TextBox1, linha))
                s = my_trim(conteudo_linha_apostexto(s, "LMG DC"))

                If s <> "" Then

                    s = bloco_da_linha(s, 1)

                    If IsNumeric(s) Then

                        If s <> "00,00" And s <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s

                        End If

                    End If

                End If

            End If

            'Dmh Danos Morais
            linha = verifica_linha_texto(TextBox1, "Danos Morais")
            If linha <> 0 Then

                s = my_trim(conteudo_linha(TextBox1, linha))
                s = my_trim(conteudo_linha_apostexto(s, "Danos Morais"))

                If s <> "" Then

                    s = bloco_da_linha(s, 1)

                    If IsNumeric(s) Then

                        If s <> "00,00" And s <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s
                        End If
                    End If
                End If
            End If

            'Pessoa Morte
            linha = verifica_linha_texto(TextBox1, "Morte:")
            ' The label includes the colon, so only a "Morte:" line qualifies.
            If linha <> 0 Then

                s = my_trim(conteudo_linha(TextBox1, linha))
                s = my_trim(conteudo_linha_apostexto(s, "Morte:"))

                If s <> "" Then

                    s = bloco_da_linha(s, 1)

                    If IsNumeric(s) Then

                        If s <> "00,00" And s <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s
                        End If
                    End If
                End If
            End If

            'pessoa invalidês
            linha = verifica_linha_texto(TextBox1, "Invalidez:")
            If linha <> 0 Then

                s = my_trim(conteudo_linha(TextBox1, linha))
                s = my_trim(conteudo_linha_apostexto(s, "Invalidez:"))

                If s <> "" Then

                    s = bloco_da_linha(s, 1)

                    If IsNumeric(s) Then

                        If s <> "00,00" And s <> "0,00" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s
                        End If
                    End If
                End If
            End If

            ' The confirmation flag is set only after every step has run without an exception.
            stImporta.confirma = True

            Return True
        Catch ex As Exception

            ' A failure part-way through returns False without removing rows already added to
            ' seguro or coberturas, and stImporta.confirma is not set.
            Return False
        End Try


    End Function

End Class
