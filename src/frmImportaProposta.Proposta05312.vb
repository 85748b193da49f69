' Fills an in-memory import dataset from the text of a proposal pasted into TextBox1. Each field
' is found by searching for a label line, then cutting the value out of that line between known
' labels. The values go into one row of the seguro table, and one row per cover found goes into
' the coberturas table. A dataset column is only written when its label is found, apart from the
' defaults set before each search. The function returns True and sets stImporta.confirma when the
' whole pass succeeds, and returns False on any exception.
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The With block below writes to Rows(0), so the fields land in the row added here only when
    ''' the seguro table is empty before the call. Rows added before an exception are not removed
    ''' when the function returns False.
    ''' </summary>
    Public Function carregar_proposta_05312() As Boolean
        Try

            dsImportaMemoria.seguro.Rows.Add()

            With dsImportaMemoria.seguro.Rows(0)

                'pega inicio e final de vigência
                Dim linha As Integer = verifica_linha_texto(TextBox1, "Vigência: das 24h de")

                ' A line number of zero means the label was not found, and every block below uses
                ' that test. Here the start date is taken between "de" and "às", and it is stored
                ' only if IsDate accepts it.
                If linha <> 0 Then

                    Dim Angulo As String = conteudo_linha(TextBox1, linha)

                    Dim inicio As String = my_trim(conteudo_linha_entretexto(Angulo, "de", "às"))

                    If IsDate(inicio) Then .Item("dtiniciovig") = CDate(inicio)

                    ' The end date is looked for after the longer marker "às 24h de" first. The
                    ' shorter "às 24h" is the fallback for lines that lack the trailing "de".
                    If verificar_texto_existe_string(Angulo, "às 24h de") Then

                        inicio = my_trim(conteudo_linha_apostexto(Angulo, "às 24h de"))

                    Else

                        inicio = my_trim(conteudo_linha_apostexto(Angulo, "às 24h"))

                    End If

                    If IsDate(inicio) Then .Item("dtfinalvig") = CDate(inicio)

                End If

                'tipo de proposta
                .Item("tipoproposta") = 1
                ' The proposal type defaults to 1 and becomes 2 only when the answer after
                ' "Renovação?" starts with exactly "Sim".
                linha = verifica_linha_texto(TextBox1, "Renovação?")

                If linha <> 0 Then

                    Dim ach As String = conteudo_linha(TextBox1, linha)
                    ach = my_trim(conteudo_linha_apostexto(ach, "Renovação?"))

                    If Mid(ach, 1, 3) = "Sim" Then

                        .Item("tipoproposta") = 2

                    End If

                End If

                'número da proposta
                linha = verifica_linha_texto(TextBox1, "Proposta:")

                If linha <> 0 Then

                    Dim ach As String = my_trim(conteudo_linha(TextBox1, linha))
                    ach = my_trim(conteudo_linha_apostexto(ach, "Proposta:"))
                    ' The ten digit characters are passed as the allowed set, so only the leading
                    ' run of digits is kept. For example, "12345 - X" would give "12345".
                    ach = conteudo_linha_enquanto_cadeia(ach, Chr(48) & Chr(49) & Chr(50) & Chr(51) & Chr(52) & Chr(53) & Chr(54) & Chr(55) & Chr(56) & Chr(57))

                    .Item("nproposta") = ach

                End If

                'número da apólice e do endosso
                .Item("napolice") = ""
                .Item("nendosso") = ""
                'descrição do seguro
                'ano e modelo
                linha = verifica_linha_texto(TextBox1, "Tipo Veículo:")

                ' The same "Tipo Veículo:" line carries both the manufacture year after "Fab.:"
                ' and the model year after "Mod.:". Each is cut back to its leading digits in the
                ' same way as the proposal number.
                If linha <> 0 Then

                    Dim ach As String = conteudo_linha(TextBox1, linha)

                    'descrição do seguro
                    .Item("descr") = stImporta.descricaoseguro

                    'ano e modelo
                    Dim auto As String = my_trim(conteudo_linha_apostexto(ach, "Fab.:"))
                    auto = conteudo_linha_enquanto_cadeia(auto, Chr(48) & Chr(49) & Chr(50) & Chr(51) & Chr(52) & Chr(53) & Chr(54) & Chr(55) & Chr(56) & Chr(57))
                    .Item("anofab") = auto

                    auto = my_trim(conteudo_linha_apostexto(ach, "Mod.:"))
                    auto = conteudo_linha_enquanto_cadeia(auto, Chr(48) & Chr(49) & Chr(50) & Chr(51) & Chr(52) & Chr(53) & Chr(54) & Chr(55) & Chr(56) & Chr(57))
                    .Item("anomod") = auto

                End If

                linha = verifica_linha_texto(TextBox1, "Zero Km:")

                If linha <> 0 Then

                    Dim ach As String = conteudo_linha(TextBox1, linha)

                    'zero km
                    Dim auto As String = my_trim(conteudo_linha_apostexto(ach, "Zero Km:"))
                    ' Any answer that does not start with "N" counts as zero km, including an
                    ' empty one.
                    If Mid(auto, 1, 1) = "N" Then

                        .Item("zerovf") = False

                    Else

                        .Item("zerovf") = True

                    End If

                    'portas
                    auto = my_trim(conteudo_linha_apostexto(ach, "Portas:"))

                    If IsNumeric(auto) Then .Item("portas") = Val(auto)

                End If

                'código fipe
                'combustivel
                linha = verifica_linha_texto(TextBox1, "Código FIPE:")

                If linha <> 0 Then

                    Dim ach As String = conteudo_linha(TextBox1, linha)

                    'Código da FIPE
                    Dim auto As String = my_trim(conteudo_linha_apostexto(ach, "Código FIPE:"))
                    auto = conteudo_linha_enquanto_cadeia(auto, Chr(48) & Chr(49) & Chr(50) & Chr(51) & Chr(52) & Chr(53) & Chr(54) & Chr(55) & Chr(56) & Chr(57))
                    ' After the value is cut to digits, an empty result fails IsNumeric, which
                    ' leaves codigofipe unset.
                    If IsNumeric(auto) Then .Item("codigofipe") = auto

                    'combustível
                    auto = my_trim(conteudo_linha_entretexto(ach, "Combustível:", "Chassi"))
                    ' Fuel text outside these four exact spellings leaves the combustivel column
                    ' unset. Note the unaccented "Alcool" in the matches.
                    Select Case auto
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

                'licença
                'chassi
                linha = verifica_linha_texto(TextBox1, "Licença:")

                If linha <> 0 Then

                    Dim ach As String = conteudo_linha(TextBox1, linha)

                    'licença
                    Dim auto As String = my_trim(conteudo_linha_apostexto(ach, "Licença:"))

                    ' Only a seven-character plate that passes verifica_placa_no_padrao is stored.
                    ' It is split as three plus four characters, so "ABC1234" becomes "ABC-1234".
                    If Len(auto) = 7 Then

                        If verifica_placa_no_padrao(auto) Then .Item("placa") = Mid(auto, 1, 3) & "-" & Mid(auto, 4, 4)

                    End If

                    'chassi
                    auto = my_trim(conteudo_linha_entretexto(ach, "Chassi:", "Licença:"))
                    ' The chassis value is read between "Chassi:" and "Licença:" on the licence
                    ' line, so this depends on the chassis appearing before the licence label on
                    ' that line.
                    .Item("chassi") = auto

                End If

                'bonus
                linha = verifica_linha_texto(TextBox1, "Classe Bônus:")

                If linha <> 0 Then

                    Dim ach As String = conteudo_linha(TextBox1, linha)

                    Dim auto As String = my_trim(conteudo_linha_apostexto(ach, "Classe Bônus:"))

                    If IsNumeric(auto) Then .Item("bonus") = Val(auto)

                End If

                'tipo de franquia
                .Item("tipofranquia") = 1
                'valor da franquia
                .Item("vlfranquia") = 0

                'tipo de kit gás
                .Item("kitgas") = 1
                ' The longer header is tried before the shorter one. The franchise data is read
                ' from the line after the header, hence the increment below.
                linha = verifica_linha_texto(TextBox1, "FRANQUIAS (R$) DESCONTOS")
                If linha = 0 Then linha = verifica_linha_texto(TextBox1, "FRANQUIAS (R$)")

                If linha <> 0 Then

                    linha += 1

                    Dim ach As String = my_trim(conteudo_linha(TextBox1, linha))

                    Dim aut As String = my_trim(conteudo_linha_entretexto(ach, "(", ")"))
                    ' The text inside the first parentheses picks the franchise type: 9, 10 or 11.
                    ' Any other text keeps the default of 1 set above.
                    Select Case aut
                        Case "Facultativa I"
                            .Item("tipofranquia") = 9
                        Case "Facultativa II"
                            .Item("tipofranquia") = 10
                        Case "Reduzida"
                            .Item("tipofranquia") = 11
                    End Select

                    ' The franchise value sits between ")" and "Kit". It is stored only when it is
                    ' non-empty and numeric, otherwise vlfranquia stays 0.
                    aut = my_trim(conteudo_linha_entretexto(ach, ")", "Kit"))

                    If my_trim(aut) <> "" Then

                        If IsNumeric(aut) Then .Item("vlfranquia") = aut

                    End If

                    ' A numeric, non-zero amount between "Gás:" and "AUTO" marks a gas kit (2). A
                    ' zero or missing amount keeps 1.
                    aut = my_trim(conteudo_linha_entretexto(ach, "Gás:", "AUTO"))

                    If my_trim(aut) <> "" Then

                        If IsNumeric(aut) Then

                            If Val(aut) <> 0.0 Then .Item("kitgas") = 2

                        End If

                    End If

                End If

                'tipo de uso
                .Item("tipouso") = ""
                'blindagem
                .Item("blindadovf") = False
                linha = verifica_linha_texto(TextBox1, "Blindagem:")

                If linha <> 0 Then

                    Dim ach As String = my_trim(conteudo_linha(TextBox1, linha))
                    Dim aut As String = my_trim(conteudo_linha_entretexto(ach, "Blindagem:", "Acessórios:"))

                    If my_trim(aut) <> "" Then

                        If IsNumeric(aut) Then

                            ' Armouring is flagged only by a numeric, non-zero value between
                            ' "Blindagem:" and "Acessórios:".
                            If Val(aut) <> 0.0 Then .Item("blindadovf") = True

                        End If

                    End If

                End If

                ' Tracker type is 1 by default. The loan anti-theft line wins and gives 2, and the
                ' tracker/blocker line is checked only when that one is absent, giving 3.
                .Item("rastreador") = 1
                linha = verifica_linha_texto(TextBox1, "Antifurto em Comodato (008)")

                If linha <> 0 Then

                    .Item("rastreador") = 2

                Else

                    linha = verifica_linha_texto(TextBox1, "Veiculo com Rastreador/Bloqueador (079)")

                    If linha <> 0 Then

                        .Item("rastreador") = 3

                    End If

                End If

            End With

            'carrega coberturas
            Dim conteudo As String = "100,00"
            ' The two defaults are set up for the cover choice below. conteudo is used as text
            ' when no vehicle amount is found, and premio stays at its starting value unless one
            ' is parsed.
            Dim premio As Double = "0,00"

            Dim linha2 As Integer = verifica_linha_texto(TextBox1, "Fator de Ajuste:")

            If linha2 <> 0 Then

                Dim ach3 As String = my_trim(conteudo_linha(TextBox1, linha2))

                ' The adjustment percentage is read between "Fator de Ajuste:" and "%". For
                ' example, "Fator de Ajuste: 105,00 %" replaces the default with "105,00".
                Dim ach2 As String = my_trim(conteudo_linha_entretexto(ach3, "Fator de Ajuste:", "%"))

                If my_trim(ach2) <> "" Then

                    If IsNumeric(ach2) Then

                        conteudo = ach2

                    End If

                End If

                ' The vehicle amount is read from the line just before the adjustment-factor line,
                ' between "Veículo:" and "Blindagem:".
                ach3 = my_trim(conteudo_linha(TextBox1, linha2 - 1))

                ach2 = my_trim(conteudo_linha_entretexto(ach3, "Veículo:", "Blindagem:"))

                If my_trim(ach2) <> "" Then

                    If IsNumeric(ach2) Then

                        premio = CDbl(ach2)

                    End If

                End If

            End If

            ' Only one main cover is recorded, and the comprehensive cover is checked first. If
            ' the vehicle amount was found, the row gets id 2 with that amount. Otherwise it gets
            ' id 1 with the adjustment percentage.
            Dim linha5 As Integer = verifica_linha_texto(TextBox1, "Cobertura Compreensiva (001)")

            If linha5 <> 0 Then

                If premio <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 2
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = premio

                Else

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo

                End If

            Else

                ' The fire and theft cover is checked only when the comprehensive cover is absent.
                ' It follows the same rule: id 4 with the vehicle amount, or id 3 with the
                ' percentage.
                Dim linha6 As Integer = verifica_linha_texto(TextBox1, "Cobertura Incendio e Roubo (002)")

                If linha6 <> 0 Then

                    If premio <> "0,00" Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 4
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = premio

                    Else

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo

                    End If

                End If

            End If

            ' Three covers share the "D.M.:" line: D.M. with id 5, D.C. with id 6, and the amount
            ' after "D. Morais.:" with id 10. Each is added only when its text is neither empty
            ' nor "0,00".
            Dim linha3 As Integer = verifica_linha_texto(TextBox1, "D.M.:")

            If linha3 <> 0 Then

                Dim Angulo As String = conteudo_linha(TextBox1, linha3)
                Dim inicio As String = my_trim(conteudo_linha_entretexto(Angulo, "D.M.:", "D.C.:"))

                If inicio <> "" And inicio <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = inicio

                End If

                inicio = my_trim(conteudo_linha_entretexto(Angulo, "D.C.:", "G.U.:"))

                If inicio <> "" And inicio <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = inicio

                End If

                inicio = my_trim(conteudo_linha_apostexto(Angulo, "D. Morais.:"))

                If inicio <> "" And inicio <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = inicio

                End If

            End If

            ' The passenger death amount (id 7) and passenger disability amount (id 8) come from
            ' the same line. Each is bounded by the next label, and each is skipped when it is
            ' empty or "0,00".
            Dim linha4 As Integer = verifica_linha_texto(TextBox1, "Morte p/ Passageiro:")

            If linha4 <> 0 Then

                Dim Angulo As String = conteudo_linha(TextBox1, linha4)
                Dim inicio As String = my_trim(conteudo_linha_entretexto(Angulo, "Morte p/ Passageiro:", "Invalidez p/ Passageiro:"))

                If inicio <> "" And inicio <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = inicio

                End If

                inicio = my_trim(conteudo_linha_entretexto(Angulo, "Invalidez p/ Passageiro:", "Lotação"))

                If inicio <> "" And inicio <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = inicio

                End If

            End If

            ' Reaching this point means every lookup ran without an exception. The flag on
            ' stImporta is set only here, so it is not set on the failure path.
            stImporta.confirma = True

            carregar_proposta_05312 = True

        Catch ex As Exception

            ' Any exception while reading or writing fields ends the import with False. Rows and
            ' values written before the failure are left in the dataset.
            carregar_proposta_05312 = False

        End Try

    End Function

End Class
