' Reads the plain text held in TextBox1 and turns it into one in-memory policy row in
' dsImportaMemoria.seguro and zero or more rows in dsImportaMemoria.coberturas. Each field is
' found the same way: verifica_linha_texto locates a labeled line, conteudo_linha fetches it, and
' the helper slicers cut out the text after, before or between labels. A return of 0 from
' verifica_linha_texto is treated as "label absent", and the field then keeps its preset default
' or is left unset. The stImporta state drives the proposal type and description. On success
' stImporta.confirma is set and True is returned. Any exception returns False instead, and rows
' already added are not removed.
Option Strict Off
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports Google.Apis.Drive.v3
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Utils.Drawing
Imports DevExpress.Pdf
Imports DevExpress.Utils
Imports System.ServiceModel.Channels

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Expects dsImportaMemoria.seguro to be empty on entry, because the row added next is then
    ''' read back as Rows(0); with existing rows, Rows(0) would be an older row.
    ''' </summary>
    Function carregar_proposta_05355_endosso() As Boolean

        Try

            dsImportaMemoria.seguro.Rows.Add()

            Dim a As Integer
            Dim linha1, linha2 As String

            With dsImportaMemoria.seguro.Rows(0)

                ' Sets type 1 as a baseline so the field has a value even when neither vigência
                ' branch below assigns one (for example, an "R" import whose labels are all
                ' missing still gets 2, but an unknown stImporta.tipoproposta keeps 1).
                .Item("tipoproposta") = 1

                ' A line with the full "Vigência Apólice às 24h de:" label carries both dates on
                ' one line. The Else branch handles layouts where that exact label is not found.
                a = verifica_linha_texto(TextBox1, "Vigência Apólice às 24h de:")
                If a <> 0 Then
                    linha1 = conteudo_linha(TextBox1, a)

                    ' The start date is the text between the two labels, and it is written only if
                    ' IsDate accepts it, so a malformed date leaves dtiniciovig unset rather than
                    ' failing.
                    linha2 = conteudo_linha_entretexto(linha1, "às 24h de:", "até às 24h de:")
                    linha2 = Trim(linha2)
                    If IsDate(linha2) Then
                        .Item("dtiniciovig") = CDate(linha2)
                    End If

                    linha2 = conteudo_linha_apostexto(linha1, "até às 24h de:")
                    linha2 = Trim(linha2)
                    ' Only the first block after "até às 24h de:" is kept, so words following the
                    ' end date on the same line do not make IsDate reject it.
                    linha2 = bloco_da_linha(linha2, 1)
                    If IsDate(linha2) Then
                        .Item("dtfinalvig") = CDate(linha2)
                    End If

                    ' "Seguro Novo" on the vigência line overrides stImporta: type 1. Otherwise
                    ' "R" gives 2 and any other value gives 3.
                    If verificar_texto_existe_string(linha1, "Seguro Novo") = True Then
                        .Item("tipoproposta") = 1
                    Else
                        If stImporta.tipoproposta = "R" Then
                            .Item("tipoproposta") = 2
                        Else
                            .Item("tipoproposta") = 3
                        End If
                    End If

                Else

                    ' Without the one-line label, the layout depends on the import kind. "R" reads
                    ' the policy vigência, "E"/"N" read the endorsement vigência, and any other
                    ' value sets no dates at all.
                    Select Case stImporta.tipoproposta

                        Case "R"
                            .Item("tipoproposta") = 2

                            a = verifica_linha_texto(TextBox1, "Dados do Seguro: Vigência")

                            ' Falls back to the shorter "Vigência Apólice" label when "Dados do
                            ' Seguro: Vigência" is not present.
                            If a = 0 Then
                                a = verifica_linha_texto(TextBox1, "Vigência Apólice")
                            End If

                            If a <> 0 Then
                                linha1 = my_trim(conteudo_linha(TextBox1, a))

                                linha2 = my_trim(conteudo_linha_apostexto(linha1, "às 24h de:"))
                                ' The text is cut down with the digit-and-slash character set so
                                ' that only date characters reach IsDate.
                                linha2 = conteudo_linha_enquanto_cadeia(linha2, "0123456789/")

                                If IsDate(linha2) Then
                                    .Item("dtiniciovig") = CDate(linha2)
                                End If

                                linha2 = my_trim(conteudo_linha_apostexto(linha1, "até às 24h de:"))

                                ' An empty result means the end date is not on the labeled line.
                                ' The next line (a + 1) is then tried, but only if that whole line
                                ' parses as a date; otherwise linha2 stays empty and dtfinalvig is
                                ' not set.
                                If linha2 = "" Then
                                    linha1 = my_trim(conteudo_linha(TextBox1, a + 1))
                                    linha1 = Trim(linha1)
                                    If IsDate(linha1) Then
                                        linha2 = linha1
                                    End If
                                Else
                                    linha2 = conteudo_linha_enquanto_cadeia(linha2, "0123456789/")
                                End If


                                If IsDate(linha2) Then
                                    .Item("dtfinalvig") = CDate(linha2)
                                End If
                            Else

                            End If

                        Case "E", "N"

                            ' "N" maps to type 1 and "E" to type 3; both share the
                            ' endorsement-vigência parsing below.
                            If stImporta.tipoproposta = "N" Then
                                .Item("tipoproposta") = 1
                            Else
                                .Item("tipoproposta") = 3
                            End If

                            a = verifica_linha_texto(TextBox1, "Vigência End")
                            If a <> 0 Then
                                linha1 = my_trim(conteudo_linha(TextBox1, a))

                                ' The start label here includes "End", so "Vigência End às 24h
                                ' de:" is split at "End às 24h de:" and not at the first "às 24h
                                ' de:".
                                linha2 = my_trim(conteudo_linha_apostexto(linha1, "End às 24h de:"))
                                linha2 = conteudo_linha_enquanto_cadeia(linha2, "0123456789/")

                                If IsDate(linha2) Then
                                    .Item("dtiniciovig") = CDate(linha2)
                                End If

                                linha2 = my_trim(conteudo_linha_apostexto(linha1, "até às 24h de:"))

                                ' Same wrap-to-next-line fallback as the "R" branch, using the
                                ' line after the "Vigência End" line.
                                If linha2 = "" Then
                                    linha1 = my_trim(conteudo_linha(TextBox1, a + 1))
                                    linha1 = Trim(linha1)
                                    If IsDate(linha1) Then
                                        linha2 = linha1
                                    End If
                                Else
                                    linha2 = conteudo_linha_enquanto_cadeia(linha2, "0123456789/")
                                End If

                                If IsDate(linha2) Then
                                    .Item("dtfinalvig") = CDate(linha2)
                                End If

                            End If

                    End Select

                End If

                ' Proposal, policy and endorsement numbers are always written as empty strings;
                ' none of them is parsed from the text.
                .Item("nproposta") = ""
                .Item("napolice") = ""
                .Item("nendosso") = ""

                .Item("descr") = stImporta.descricaoseguro

                a = verifica_linha_texto(TextBox1, "Ano/Model:")
                If a <> 0 Then
                    linha1 = my_trim(conteudo_linha(TextBox1, a))

                    linha2 = my_trim(conteudo_linha_apostexto(linha1, "Ano/Model:"))
                    ' Fixed positions assume a "yyyy/yyyy" layout. For example, "2019/2020 …"
                    ' gives anofab "2019" from positions 1–4 and anomod "2020" from positions 6–9.
                    linha2 = Mid(linha2, 1, 4)
                    If IsNumeric(linha2) Then
                        .Item("anofab") = linha2
                    End If
                    linha2 = my_trim(conteudo_linha_apostexto(linha1, "Ano/Model:"))
                    linha2 = Mid(linha2, 6, 4)
                    If IsNumeric(linha2) Then
                        .Item("anomod") = linha2
                    Else
                        linha2 = my_trim(conteudo_linha_apostexto(linha1, "Ano/Model:"))
                        linha2 = bloco_da_linha(linha2, 3)
                        If Len(my_trim(linha2)) = 4 Then
                            If IsNumeric(linha2) Then
                                .Item("anomod") = linha2
                            End If
                        End If
                    End If

                    ' Only a value starting with "N" marks the vehicle as not zero-km. An empty
                    ' result, including a missing "0KM:" label on this line, gives True, because
                    ' Mid of "" is "" and not "N".
                    linha2 = my_trim(conteudo_linha_apostexto(linha1, "0KM:"))
                    If Mid(linha2, 1, 1) = "N" Then
                        .Item("zerovf") = False
                    Else
                        .Item("zerovf") = True
                    End If

                End If

                a = verifica_linha_texto(TextBox1, "Cód.FIPE/AZUL:")
                If a <> 0 Then
                    linha1 = my_trim(conteudo_linha(TextBox1, a))

                    linha2 = my_trim(conteudo_linha_apostexto(linha1, "Cód.FIPE/AZUL:"))
                    ' Digits and dashes are kept first, then the dashes are stripped. A code such
                    ' as "012345-6" thus becomes "0123456", and Val stores 123456.
                    linha2 = conteudo_linha_enquanto_cadeia(linha2, "0123456789-")
                    linha2 = conteudo_string_caracteres_validos(linha2, "0123456789")

                    If linha2 <> "" Then
                        .Item("codigofipe") = Val(linha2)
                    End If

                End If

                a = verifica_linha_texto(TextBox1, "Capacidade:")
                If a <> 0 Then
                    linha1 = my_trim(conteudo_linha(TextBox1, a))

                    linha2 = my_trim(conteudo_linha_apostexto(linha1, "Capacidade:"))
                    linha2 = conteudo_linha_enquanto_cadeia(linha2, "0123456789")

                    If linha2 <> "" Then
                        .Item("passageiros") = Val(linha2)
                    End If

                    ' Portas is read from the same line as Capacidade, so a missing "Capacidade:"
                    ' label also leaves portas unset.
                    linha2 = my_trim(conteudo_linha_apostexto(linha1, "Portas:"))
                    linha2 = conteudo_linha_enquanto_cadeia(linha2, "0123456789")

                    If linha2 <> "" Then
                        .Item("portas") = Val(linha2)
                    End If
                End If

                ' Placa defaults to empty and is overwritten only by a valid plate.
                .Item("placa") = ""

                a = verifica_linha_texto(TextBox1, "Placa:")
                If a <> 0 Then
                    linha1 = my_trim(conteudo_linha(TextBox1, a))

                    linha2 = my_trim(conteudo_linha_apostexto(linha1, "Placa:"))

                    ' The plate is taken from the second block after "Placa:", not the first.
                    linha2 = bloco_da_linha(linha2, 2)

                    If linha2 <> "" Then
                        ' Only a seven-character value that passes verifica_placa_no_padrao is
                        ' stored, reformatted as three plus four characters. For example,
                        ' "ABC1234" is stored as "ABC-1234".
                        If Len(linha2) = 7 Then
                            If verifica_placa_no_padrao(linha2) = True Then
                                .Item("placa") = Mid(linha2, 1, 3) & "-" & Mid(linha2, 4, 4)
                            End If
                        End If
                    End If

                    ' Chassi and Renavam are read from the Placa line, so they stay unset when
                    ' "Placa:" is not found. When found, they are written even if the result is
                    ' empty.
                    linha2 = my_trim(conteudo_linha_apostexto(linha1, "Chassi:"))
                    linha2 = bloco_da_linha(linha2, 1)
                    .Item("chassi") = my_trim(linha2)

                    linha2 = my_trim(conteudo_linha_apostexto(linha1, "Renavam:"))
                    linha2 = bloco_da_linha(linha2, 1)
                    .Item("renavam") = my_trim(linha2)

                End If

                a = verifica_linha_texto(TextBox1, "Combustível:")
                If a <> 0 Then

                    linha1 = my_trim(conteudo_linha(TextBox1, a))

                    linha1 = my_trim(conteudo_linha_apostexto(linha1, "Combustível:"))

                    ' Only the first letter of the fuel text is checked: G→2, D→3, B→8. Anything
                    ' else, including an empty value, becomes 1.
                    Select Case Mid(linha1, 1, 1)
                        Case "G"
                            .Item("combustivel") = 2
                        Case "D"
                            .Item("combustivel") = 3
                        Case "B"
                            .Item("combustivel") = 8
                        Case Else
                            .Item("combustivel") = 1
                    End Select

                End If

                a = verifica_linha_texto(TextBox1, "Bônus: Classe")
                If a <> 0 Then
                    linha1 = my_trim(conteudo_linha(TextBox1, a))
                    linha1 = my_trim(conteudo_linha_apostexto(linha1, "Bônus: Classe"))

                    ' Only the run of digits after "Bônus: Classe" is kept, and the bonus is
                    ' written only when that run is numeric.
                    linha1 = conteudo_linha_enquanto_cadeia(linha1, "0123456789")
                    If IsNumeric(linha1) Then
                        .Item("bonus") = Val(linha1)
                    End If

                End If

                ' Kit gas defaults to 1. It becomes 2 only when the text before "Possui KitGás"
                ' contains a marked box, "(X)" or "(x)".
                .Item("kitgas") = 1
                a = verifica_linha_texto(TextBox1, "Possui KitGás")
                If a <> 0 Then
                    linha1 = my_trim(conteudo_linha(TextBox1, a))

                    linha1 = my_trim(conteudo_linha_antestexto(linha1, "Possui KitGás", False))
                    If verificar_texto_existe_string(linha1, "(X)") = True Or verificar_texto_existe_string(linha1, "(x)") = True Then
                        .Item("kitgas") = 2
                    End If

                End If

                .Item("tipofranquia") = 1
                a = verifica_linha_texto(TextBox1, "Franquia:")
                If a <> 0 Then

                    linha1 = my_trim(conteudo_linha(TextBox1, a))

                    ' The digit set is applied through conteudo_linha_enquanto_cadeia_inverso
                    ' twice. The result must be a single digit string for the Select below to
                    ' match.
                    linha1 = conteudo_linha_enquanto_cadeia_inverso(linha1, "0123456789")
                    linha1 = conteudo_linha_enquanto_cadeia_inverso(linha1, "0123456789")
                    If my_trim(linha1) <> "" Then
                        If IsNumeric(linha1) Then

                            ' Franquia digits are remapped rather than copied: 1→1, 2→8, 3→3, 4→2,
                            ' 5→4, 6→5, 7→6, 8→7. Any other numeric value leaves the default 1.
                            Select Case linha1
                                Case "1"
                                    .Item("tipofranquia") = 1
                                Case "2"
                                    .Item("tipofranquia") = 8
                                Case "3"
                                    .Item("tipofranquia") = 3
                                Case "4"
                                    .Item("tipofranquia") = 2
                                Case "5"
                                    .Item("tipofranquia") = 4
                                Case "6"
                                    .Item("tipofranquia") = 5
                                Case "7"
                                    .Item("tipofranquia") = 6
                                Case "8"
                                    .Item("tipofranquia") = 7
                            End Select
                        End If
                    End If

                End If

                .Item("vlfranquia") = 0
                a = verifica_linha_texto(TextBox1, "Automóvel (casco): R$")
                If a <> 0 Then

                    linha1 = my_trim(conteudo_linha(TextBox1, a))

                    linha1 = my_trim(conteudo_linha_apostexto(linha1, "Automóvel (casco): R$"))
                    linha1 = bloco_da_linha(linha1, 1)

                    If my_trim(linha1) <> "" Then
                        If IsNumeric(linha1) Then
                            ' The first block after the label is stored as text when IsNumeric
                            ' accepts it. Option Strict Off lets the string go into the column
                            ' without an explicit conversion.
                            .Item("vlfranquia") = linha1
                        End If
                    End If

                End If

                ' These three fields are not parsed from the text and always receive fixed values.
                .Item("tipouso") = ""

                .Item("blindadovf") = False
                .Item("rastreador") = 1

            End With

            Dim vlcasco As String
            Dim idtag As Integer

            ' Defaults used when the casco line exists but carries no numeric value of its own:
            ' marker 1 with "100,00".
            vlcasco = "100,00"

            idtag = 1

            a = verifica_linha_texto(TextBox1, "11-Automóvel (Casco) 1")

            ' The casco coverage row is added only when its label line exists. Without the label,
            ' no casco row is created at all.
            If a <> 0 Then

                linha1 = my_trim(conteudo_linha(TextBox1, a))

                linha2 = my_trim(conteudo_linha_apostexto(linha1, "11-Automóvel (Casco) 1"))

                linha2 = bloco_da_linha(linha2, 1)

                ' A numeric first block after the label is used directly and tagged 2. Otherwise
                ' the row is tagged 1, and its value comes from the "com fator de ajuste de" line,
                ' or stays "100,00" when that line is missing or not numeric.
                If IsNumeric(linha2) Then
                    idtag = 2
                    vlcasco = linha2
                Else

                    idtag = 1

                    a = verifica_linha_texto(TextBox1, "com fator de ajuste de")

                    If a <> 0 Then
                        linha1 = my_trim(conteudo_linha(TextBox1, a))
                        linha2 = my_trim(conteudo_linha_apostexto(linha1, "com fator de ajuste de"))

                        linha2 = conteudo_linha_enquanto_cadeia(linha2, "0123456789,.")

                        If linha2 <> "" Then
                            If IsNumeric(linha2) Then
                                vlcasco = linha2
                            End If
                        End If
                    End If


                End If

                dsImportaMemoria.coberturas.Rows.Add()
                ' Each coverage row is added and then addressed as the last row (Count - 1), so
                ' these writes go to the row just appended.
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = idtag
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vlcasco

            End If

            a = verifica_linha_texto(TextBox1, "14-RCFV DM 118")
            If a <> 0 Then
                linha1 = my_trim(conteudo_linha(TextBox1, a))
                linha1 = my_trim(conteudo_linha_apostexto(linha1, "14-RCFV DM 118"))

                ' Digits, commas and dots are kept so that values such as "1.234,56" survive.
                ' Unlike the coverages that follow, this one has no "0,00" check, so a zero value
                ' still produces a row tagged 5.
                linha1 = conteudo_linha_enquanto_cadeia(linha1, "0123456789,.")
                If linha1 <> "" Then
                    If IsNumeric(linha1) Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha1

                    End If
                End If
            End If

            a = verifica_linha_texto(TextBox1, "15-RCFV DC 119")
            If a <> 0 Then
                linha1 = my_trim(conteudo_linha(TextBox1, a))
                linha1 = my_trim(conteudo_linha_apostexto(linha1, "15-RCFV DC 119"))

                linha1 = conteudo_linha_enquanto_cadeia(linha1, "0123456789,.")
                If linha1 <> "" Then
                    ' A literal "0,00" is treated as "not contracted" and produces no row. A zero
                    ' written in another form, such as "0", still passes if IsNumeric accepts it.
                    If linha1 <> "0,00" Then
                        If IsNumeric(linha1) Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha1

                        End If
                    End If
                End If
            End If

            a = verifica_linha_texto(TextBox1, "190-APP Morte Acidental")
            If a <> 0 Then
                linha1 = my_trim(conteudo_linha(TextBox1, a))
                linha1 = my_trim(conteudo_linha_apostexto(linha1, "190-APP Morte Acidental"))

                linha1 = conteudo_linha_enquanto_cadeia(linha1, "0123456789,.")
                If linha1 <> "" Then
                    If linha1 <> "0,00" Then
                        If IsNumeric(linha1) Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            ' APP death coverage is tagged 7, with the same empty, zero and
                            ' numeric filters as the coverage above.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha1

                        End If
                    End If
                End If
            End If

            a = verifica_linha_texto(TextBox1, "191-APP Invalidez")
            If a <> 0 Then
                linha1 = my_trim(conteudo_linha(TextBox1, a))

                ' When the line contains "ermanente", the value is read after that word instead of
                ' after the label. Matching without the first letter accepts both "Permanente" and
                ' "permanente".
                If verificar_texto_existe_string(linha1, "ermanente") = True Then
                    linha1 = my_trim(conteudo_linha_apostexto(linha1, "ermanente"))
                Else
                    linha1 = my_trim(conteudo_linha_apostexto(linha1, "191-APP Invalidez"))
                End If

                linha1 = conteudo_linha_enquanto_cadeia(linha1, "0123456789,.")
                If linha1 <> "" Then
                    If linha1 <> "0,00" Then
                        If IsNumeric(linha1) Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            ' APP disability coverage is tagged 8.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha1

                        End If
                    End If
                End If

            End If

            a = verifica_linha_texto(TextBox1, "35-Danos Morais 135")
            If a <> 0 Then
                linha1 = my_trim(conteudo_linha(TextBox1, a))
                linha1 = my_trim(conteudo_linha_apostexto(linha1, "35-Danos Morais 135"))

                linha1 = conteudo_linha_enquanto_cadeia(linha1, "0123456789,.")
                If linha1 <> "" Then
                    If linha1 <> "0,00" Then
                        If IsNumeric(linha1) Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            ' Moral damages coverage is tagged 10.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha1

                        End If
                    End If
                End If
            End If


            ' Reached only when every step above completed without an exception. A failure jumps
            ' to the Catch, leaving confirma unchanged and any rows added so far in place.
            stImporta.confirma = True

            Return True

        Catch ex As Exception
            ' Any exception from parsing, conversion or column assignment is swallowed here. The
            ' caller sees only False, with no detail about which field failed.
            Return False
        End Try

    End Function


End Class
