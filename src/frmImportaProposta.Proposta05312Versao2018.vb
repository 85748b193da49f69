' Reads an automobile insurance proposal held as text in TextBox1 and fills the in-memory dataset
' dsImportaMemoria with one seguro row (vigência, bonus, proposal type, vehicle data, franquia)
' and zero or more coberturas rows, each holding an id_importacao code and a valor. Each section
' is found by searching for a label, and the values are then taken from lines at fixed offsets
' from the line number returned. A result of 0 means the label was not found, and the section is
' skipped. Defaults are written before the optional sections, so a missing label still leaves a
' known value.
Imports SyteLio.VariaveisPublicas
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after setting stImporta.confirma. Any exception returns False, and rows already
    ''' added to seguro or coberturas stay in the dataset.
    ''' </summary>
    Function carregar_proposta_05312_2018() As Boolean
        Try

            ' Values are written to Rows(0), which is the row just added only when seguro was
            ' empty before this call.
            dsImportaMemoria.seguro.Rows.Add()

            Dim row = dsImportaMemoria.seguro.Rows(0)

            Dim n As Integer
            Dim m As Integer

            Dim valor_livre As String
            Dim valor_livre_2 As String

            ' The start date is the text between "de" and "às" on the line found. The end date is
            ' the text after "às 24h de", or after "às 24h" when that longer marker is absent.
            ' Each date is stored only if IsDate accepts it.
            n = verifica_linha_texto(TextBox1, "das 24h de")

            If n <> 0 Then
                valor_livre = conteudo_linha(TextBox1, n)
                valor_livre_2 = my_trim(conteudo_linha_entretexto(valor_livre, "de", "às"))
                If IsDate(valor_livre_2) Then row("dtiniciovig") = CDate(valor_livre_2)
                If verificar_texto_existe_string(valor_livre, "às 24h de") Then
                    valor_livre_2 = my_trim(conteudo_linha_apostexto(valor_livre, "às 24h de"))
                Else
                    valor_livre_2 = my_trim(conteudo_linha_apostexto(valor_livre, "às 24h"))
                End If
                If IsDate(valor_livre_2) Then row("dtfinalvig") = CDate(valor_livre_2)

                ' Bonus is the first block of the line two below the vigência line. Non-numeric
                ' text stores 0 rather than leaving the field unset.
                valor_livre = conteudo_linha(TextBox1, n + 2)
                valor_livre = Trim(valor_livre)
                valor_livre = bloco_da_linha(valor_livre, 1)
                If IsNumeric(valor_livre) Then
                    row("bonus") = Val(valor_livre)
                Else
                    row("bonus") = 0
                End If

            End If

            ' Type 1 is the default. It changes to 2 only when the text after "Renovação:" starts
            ' with SIM, compared in upper case.
            row("tipoproposta") = 1

            n = verifica_linha_texto(TextBox1, "Renovação:")

            If n <> 0 Then
                valor_livre = conteudo_linha(TextBox1, n)
                valor_livre = my_trim(conteudo_linha_apostexto(valor_livre, "Renovação:"))
                valor_livre = UCase(valor_livre)
                If Mid(valor_livre, 1, 3) = "SIM" Then row("tipoproposta") = 2
            End If

            n = verifica_linha_texto(TextBox1, "Proposta:")

            If n <> 0 Then
                valor_livre = my_trim(conteudo_linha(TextBox1, n))
                valor_livre = my_trim(conteudo_linha_apostexto(valor_livre, "Proposta:"))
                ' The proposal number is reduced with the digit set "0123456789" before being
                ' stored as text.
                valor_livre = conteudo_linha_enquanto_cadeia(valor_livre, "0123456789")
                row("nproposta") = valor_livre
            End If

            row("napolice") = ""
            row("nendosso") = ""
            row("descr") = stImporta.descricaoseguro

            n = verifica_linha_texto(TextBox1, "Itens Veículo:")
            ' "Tipo Semi-Reb" is a second anchor, tried only when "Itens Veículo:" is not found.
            ' Every offset below is then counted from whichever anchor matched.
            If n = 0 Then n = verifica_linha_texto(TextBox1, "Tipo Semi-Reb")
            Dim deslocamento As Integer = 0
            If n <> 0 Then
                valor_livre = conteudo_linha(TextBox1, n + 1)
                valor_livre = Trim(valor_livre)
                valor_livre = UCase(valor_livre)
                ' A CARROCERIA line right after the anchor sets deslocamento to 1, which moves
                ' every later read down one line (for example, anomod from n+8 to n+9).
                If Mid(valor_livre, 1, 10) = "CARROCERIA" Then deslocamento = 1
                valor_livre = conteudo_linha(TextBox1, n + 6 + deslocamento)

                valor_livre = Trim(valor_livre)
                If IsNumeric(valor_livre) Then
                    ' A numeric value above 2050 at n+6+deslocamento is not taken as a year.
                    ' deslocamento drops by one and the line above is read instead, for example
                    ' n+5 when it was 0. The new deslocamento also shifts every read that follows.
                    If Val(valor_livre) > 2050 Then
                        deslocamento = deslocamento - 1
                        valor_livre = conteudo_linha(TextBox1, n + 6 + deslocamento)
                        valor_livre = Trim(valor_livre)
                        If IsNumeric(valor_livre) Then row("anofab") = valor_livre
                    Else
                        row("anofab") = valor_livre
                    End If
                End If
                valor_livre = conteudo_linha(TextBox1, n + 8 + deslocamento)
                valor_livre = Trim(valor_livre)
                If IsNumeric(valor_livre) Then row("anomod") = valor_livre
                valor_livre = conteudo_linha(TextBox1, n + 13 + deslocamento)
                valor_livre = Trim(valor_livre)
                ' Only a value starting with "N" gives False, so an empty or unexpected line
                ' counts as True.
                If Mid(valor_livre, 1, 1) = "N" Then
                    row("zerovf") = False
                Else
                    row("zerovf") = True
                End If
                ' Portas ignores the value of deslocamento beyond whether it is zero. It reads
                ' n+14 when it is 0, and n+16 for both 1 and -1.
                If deslocamento = 0 Then
                    valor_livre = conteudo_linha(TextBox1, n + 14)
                Else
                    valor_livre = conteudo_linha(TextBox1, n + 16)
                End If
                valor_livre = Trim(valor_livre)
                If IsNumeric(valor_livre) Then row("portas") = Val(valor_livre)
                valor_livre = conteudo_linha(TextBox1, n + 12 + deslocamento)
                valor_livre = Trim(valor_livre)
                If IsNumeric(valor_livre) Then row("codigofipe") = Val(valor_livre)
                valor_livre = conteudo_linha(TextBox1, n + 3 + deslocamento)
                valor_livre = Trim(valor_livre)
                ' The match is exact and case-sensitive after Trim. A fuel text that is not listed
                ' leaves combustivel unset.
                Select Case valor_livre
                    Case "Alcool", "Álcool"
                        row("combustivel") = 1
                    Case "Gasolina"
                        row("combustivel") = 2
                    Case "Diesel"
                        row("combustivel") = 3
                    Case "Gasolina / Alcool", "Gasolina / Álcool"
                        row("combustivel") = 8
                End Select
                valor_livre = conteudo_linha(TextBox1, n + 10 + deslocamento)
                valor_livre = Trim(valor_livre)
                ' Only a 7-character value accepted by verifica_placa_no_padrao is stored, with a
                ' dash after the third character, so "ABC1234" becomes "ABC-1234".
                If Len(valor_livre) = 7 Then
                    If verifica_placa_no_padrao(valor_livre) Then
                        row("placa") = Mid(valor_livre, 1, 3) & "-" & Mid(valor_livre, 4, 4)
                    End If
                End If
                valor_livre = conteudo_linha(TextBox1, n + 9 + deslocamento)
                valor_livre = Trim(valor_livre)
                ' The chassi is kept only when it is exactly 17 characters long.
                If Len(valor_livre) = 17 Then
                    row("chassi") = valor_livre
                End If

            End If

            ' These defaults stay in place when the "FRANQUIAS (R$)" label is missing or its line
            ' holds no usable value.
            row("tipofranquia") = 1
            row("vlfranquia") = 0
            row("kitgas") = 1

            n = verifica_linha_texto(TextBox1, "FRANQUIAS (R$)")
            If n <> 0 Then
                ' The franquia value is the first block of the line ten below the label, and the
                ' type is read from the same line.
                valor_livre = my_trim(conteudo_linha(TextBox1, n + 10))
                valor_livre_2 = bloco_da_linha(valor_livre, 1)
                If valor_livre_2 <> "" Then
                    If IsNumeric(valor_livre_2) Then row("vlfranquia") = valor_livre_2
                End If
                valor_livre = UCase(valor_livre)
                ' The order of these checks matters. "FACULTATIVA II" also contains "FACULTATIVA
                ' I", so a line with II matches both checks and ends with 10 only because that
                ' check runs last.
                If verificar_texto_existe_string(valor_livre, "REDUZIDA") Then row("tipofranquia") = 11
                If verificar_texto_existe_string(valor_livre, "FACULTATIVA I") Then row("tipofranquia") = 9
                If verificar_texto_existe_string(valor_livre, "FACULTATIVA II") Then row("tipofranquia") = 10
                ' The passenger count is read from the line just above the FRANQUIAS label.
                valor_livre = conteudo_linha(TextBox1, n - 1)
                valor_livre = my_trim(valor_livre)
                If IsNumeric(valor_livre) Then row("passageiros") = Val(valor_livre)
            End If

            row("tipouso") = ""
            row("blindadovf") = False
            row("rastreador") = 1
            ' This clears only the local reference. The DataRow remains in seguro, and row must
            ' not be used below this line.
            row = Nothing


            ' importancia_q keeps "100,00" unless a numeric value is found in the insured-amount
            ' column.
            Dim importancia_q As String = "100,00"
            Dim valor_deslocamento As Double = "0,00"

            ' Two spellings of the label are tried, one of them without the accented letter.
            n = verifica_linha_texto_2(TextBox1, "LIMITES MÁXIMOS DE INDENIZAÇÃO", "LIMITES MXIMOS DE INDENIZAÇÃO")
            If n <> 0 Then

                valor_livre = conteudo_linha(TextBox1, n + 29)
                valor_livre = Trim(valor_livre)
                Dim linha_coberturas_coluna As Integer = 0
                Dim coluna_importancia_segurada_q As Integer = 0
                ' The layout is chosen by probing n+29. If that line is numeric, the extra
                ' coverages start there and the insured amount is at n+21. Otherwise both are read
                ' above the label, at n-8 and n-16.
                If IsNumeric(valor_livre) Then
                    linha_coberturas_coluna = n + 29
                    coluna_importancia_segurada_q = n + 21
                Else
                    linha_coberturas_coluna = n - 8
                    coluna_importancia_segurada_q = n - 16
                End If
                'coluna casco qualificada
                valor_livre = conteudo_linha(TextBox1, coluna_importancia_segurada_q)
                valor_livre = Trim(valor_livre)
                valor_livre = bloco_da_linha(valor_livre, 1)
                If IsNumeric(valor_livre) Then importancia_q = valor_livre
                'coberturas
                m = verifica_linha_texto(TextBox1, "Cobertura Compreensiva (001)")
                If m = 0 Then m = verifica_linha_texto(TextBox1, "(001) Cobertura Compreensiva")
                ' Only one main coverage row is added. "Cobertura Compreensiva (001)", in either
                ' word order, takes precedence over "Incendio e Roubo (002)". Which code pair
                ' applies (1/2 or 3/4) depends on whether valor_deslocamento differs from "0,00".
                If m <> 0 Then
                    If valor_deslocamento <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 2
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_deslocamento
                    Else
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = importancia_q
                    End If

                Else
                    m = verifica_linha_texto(TextBox1, "Cobertura Incendio e Roubo (002)")
                    If m = 0 Then m = verifica_linha_texto(TextBox1, "(002) Cobertura Incendio e Roubo")
                    If m <> 0 Then


                        If valor_deslocamento <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 4
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_deslocamento
                        Else
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = importancia_q
                        End If
                    End If
                End If
                'coberturas
                valor_livre = conteudo_linha(TextBox1, linha_coberturas_coluna)
                valor_livre = Trim(valor_livre)
                If IsNumeric(valor_livre) Then
                    ' A value is skipped only when it is the exact text "0,00". Other forms of
                    ' zero, such as "0", are still added as a coverage row.
                    If valor_livre <> "" And valor_livre <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_livre
                    End If
                End If
                valor_livre = conteudo_linha(TextBox1, linha_coberturas_coluna + 1)
                valor_livre = Trim(valor_livre)
                If IsNumeric(valor_livre) Then
                    If valor_livre <> "" And valor_livre <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_livre
                    End If
                End If
                valor_livre = conteudo_linha(TextBox1, linha_coberturas_coluna + 3)
                valor_livre = Trim(valor_livre)
                If IsNumeric(valor_livre) Then
                    If valor_livre <> "" And valor_livre <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_livre
                    End If
                End If
                valor_livre = conteudo_linha(TextBox1, linha_coberturas_coluna + 4)
                valor_livre = Trim(valor_livre)
                If IsNumeric(valor_livre) Then
                    If valor_livre <> "" And valor_livre <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_livre
                    End If
                End If
                valor_livre = conteudo_linha(TextBox1, linha_coberturas_coluna + 5)
                valor_livre = Trim(valor_livre)
                If IsNumeric(valor_livre) Then
                    If valor_livre <> "" And valor_livre <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_livre
                    End If
                End If
            End If

            ' confirma is set only on this success path, after all sections have been processed.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False

        End Try
    End Function

End Class
