' Reads an endorsement proposal from the text in TextBox1 and fills the in-memory dataset: one row
' of the seguro table plus one row in coberturas for each coverage found. Fields are found by
' searching for a label, then reading the value on the next line or after a marker on the same
' line. Each value is checked for format before it is stored. Fields whose label is missing or
' whose value fails the check are left as they were, apart from the few set to fixed defaults. The
' description comes from the shared stImporta state, which is changed in place. On success
' stImporta.confirma is set before returning True.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when the whole text was processed and False if any exception occurs. The code
    ''' treats a 0 from the label-search helpers as "label not found" and then skips that field.
    ''' </summary>
    Function carregar_proposta_05118_endosso() As Boolean
        Try
            Dim linha_bloco As String
            Dim linha As Integer
            ' All later writes go to Rows(0), so the seguro table must be empty on entry;
            ' otherwise the values land in an existing row rather than the one just added.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                ' cobertura para produto de automovel
                .Item("tipoproposta") = 3 ' endosso
                ' The date is taken from the first block of the line below the label and stored
                ' only if IsDate accepts it.
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Início de Vigência")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    Dim s As String = RotinasImportacao.bloco_da_linha(linha_bloco, 1)
                    If IsDate(s) Then
                        .Item("dtiniciovig") = CDate(s)
                    End If
                End If
                ' Both spellings of the label are searched for, with "Nº" and with "No".
                linha = RotinasImportacao.verifica_linha_texto_2(TextBox1, "Pedido de Endosso Nº", "Pedido de Endosso No")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    If IsNumeric(linha_bloco) Then
                        .Item("nproposta") = linha_bloco
                    End If
                End If
                ' The policy and endorsement numbers are always blanked for this proposal type.
                .Item("napolice") = ""
                .Item("nendosso") = ""
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Ano Modelo")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    ' The value must be exactly four numeric characters. It is then used for both
                    ' the model year and the manufacture year.
                    If Len(linha_bloco) = 4 Then
                        If IsNumeric(linha_bloco) Then
                            .Item("anomod") = linha_bloco
                            .Item("anofab") = linha_bloco
                        End If
                    End If
                End If
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Veículo Zero Km?")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    ' Only a value starting with "S" sets the flag; any other answer leaves zerovf
                    ' untouched.
                    If Mid(linha_bloco, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    End If
                End If
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Placa")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    ' Characters 5 to 8 are checked by verifica_sulfixo_placa_no_padrao; for
                    ' "ABC-1234" that part is "1234". The full trimmed line is stored only when
                    ' the check accepts it.
                    If verifica_sulfixo_placa_no_padrao(Mid(linha_bloco, 5, 4)) Then
                        .Item("placa") = linha_bloco
                    End If
                End If
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Chassi")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    ' A value is accepted only at exactly 17 characters, and is stored
                    ' upper-cased.
                    If Len(linha_bloco) = 17 Then
                        .Item("chassi") = UCase(linha_bloco)
                    End If
                End If
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Código do Veículo (Tabela FIPE)")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    ' Drops the seventh character and keeps characters 1–6 and 8, so "123456-7"
                    ' becomes "1234567" before the numeric test.
                    linha_bloco = Mid(linha_bloco, 1, 6) & Mid(linha_bloco, 8, 1)
                    If IsNumeric(linha_bloco) Then
                        .Item("codigofipe") = Val(linha_bloco)
                    End If
                End If
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo de Combustível")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    ' Select Case True takes the first code found in the text. Codes "1 -" and "2
                    ' -" are swapped (to 2 and 1), while "3 -" and "8 -" keep their number. No
                    ' match leaves combustivel unset.
                    Select Case True
                        Case RotinasImportacao.verificar_texto_existe_string(linha_bloco, "1 -")
                            .Item("combustivel") = 2
                        Case RotinasImportacao.verificar_texto_existe_string(linha_bloco, "2 -")
                            .Item("combustivel") = 1
                        Case RotinasImportacao.verificar_texto_existe_string(linha_bloco, "3 -")
                            .Item("combustivel") = 3
                        Case RotinasImportacao.verificar_texto_existe_string(linha_bloco, "8 -")
                            .Item("combustivel") = 8
                    End Select
                End If
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Quantidade de Passageiros:")
                If linha <> 0 Then
                    ' Unlike the other fields, this value sits on the label's own line, after the
                    ' text "Passageiros:".
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha))
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(linha_bloco, "Passageiros:"))
                    If IsNumeric(linha_bloco) Then
                        .Item("passageiros") = Val(linha_bloco)
                    End If
                End If
                ' The trimmed, upper-cased description is written back to stImporta, so later
                ' readers of descricaoseguro see the normalized text too.
                stImporta.descricaoseguro = UCase(RotinasImportacao.my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro

                ' The door count is pulled from the end of the description: two reverse passes
                ' over the set "0123456789P", then a forward pass keeping digits. The result is
                ' stored only if it is numeric and at most 5.
                linha_bloco = RotinasImportacao.conteudo_linha_enquanto_cadeia_inverso(stImporta.descricaoseguro, "0123456789P")
                linha_bloco = RotinasImportacao.conteudo_linha_enquanto_cadeia_inverso(linha_bloco, "0123456789P")
                linha_bloco = RotinasImportacao.conteudo_linha_enquanto_cadeia(linha_bloco, "0123456789")
                If IsNumeric(linha_bloco) Then
                    If Val(linha_bloco) <= 5 Then .Item("portas") = Val(linha_bloco)
                End If

                ' These are defaults for when the value labels are absent; tipofranquia is
                ' overwritten just below in every case.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Franquia Veículo")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    ' Matching is exact and case-sensitive: "NORMAL" gives 1, "REDUZIDA" gives 11,
                    ' and any other text gives 9.
                    Select Case linha_bloco
                        Case "NORMAL"
                            .Item("tipofranquia") = 1
                        Case "REDUZIDA"
                            .Item("tipofranquia") = 11
                        Case Else
                            .Item("tipofranquia") = 9
                    End Select
                Else
                    ' With no deductible label at all, tipofranquia becomes 0 rather than keeping
                    ' the default 1.
                    .Item("tipofranquia") = 0
                End If
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Valor da Franquia Veículo")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    If IsNumeric(linha_bloco) Then
                        ' If the value is not numeric, vlfranquia keeps the 0 set above.
                        .Item("vlfranquia") = linha_bloco
                    End If
                End If
                linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Desconto Comercial Bônus")
                If linha <> 0 Then
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                    ' Two reverse passes over digits narrow the line to its number before the
                    ' numeric test; a non-numeric result leaves bonus unset.
                    linha_bloco = RotinasImportacao.conteudo_linha_enquanto_cadeia_inverso(linha_bloco, "0123456789")
                    linha_bloco = RotinasImportacao.conteudo_linha_enquanto_cadeia_inverso(linha_bloco, "0123456789")
                    If IsNumeric(linha_bloco) Then
                        .Item("bonus") = Val(linha_bloco)
                    End If
                End If
                ' Fixed values for fields this proposal layout does not provide.
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = 1

            End With
            ' --------------------------------------------------------
            ' carrega coberturas
            ' --------------------------------------------------------
            linha = RotinasImportacao.verifica_linha_texto(TextBox1, "forma de contratação")
            ' When the label is found, exactly one coverage row is added. Its id depends on two
            ' lines: one line below the label (marked "( X )" or not) and three lines below
            ' (starting with "1 - COMPREENSIVA" or not). The result is marked+comprehensive=1,
            ' marked+other=3, unmarked+comprehensive=2, unmarked+other=4.
            If linha <> 0 Then
                Dim idimp = 1
                Dim vlmax As Decimal = 0
                Dim linha_bloco2 As String
                Dim linha_bloco1 As String
                linha_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                linha_bloco2 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 3))
                If Mid(linha_bloco1, 1, 5) = "( X )" Then
                    If Mid(linha_bloco2, 1, 16) = "1 - COMPREENSIVA" Then
                        idimp = 1
                    Else
                        idimp = 3
                    End If
                    ' The value follows "(Tabela FIPE):" on the marked line; only the leading run
                    ' of digits, dots and commas is kept, so trailing text does not break
                    ' IsNumeric.
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(linha_bloco1, "(Tabela FIPE):"))
                    linha_bloco = RotinasImportacao.conteudo_linha_enquanto_cadeia(linha_bloco, "0123456789.,")
                    If IsNumeric(linha_bloco) Then
                        ' The string is converted to Decimal using the current culture, so under
                        ' pt-BR "45.000,00" becomes 45000. If no number is found, the row is still
                        ' added with value 0.
                        vlmax = linha_bloco
                    End If
                Else
                    If Mid(linha_bloco2, 1, 16) = "1 - COMPREENSIVA" Then
                        idimp = 2
                    Else
                        idimp = 4
                    End If
                    ' In the unmarked case the amount follows "Valor Determinado R$" on the same
                    ' line instead.
                    linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(linha_bloco1, "Valor Determinado R$"))
                    linha_bloco = RotinasImportacao.conteudo_linha_enquanto_cadeia(linha_bloco, "0123456789.,")
                    If IsNumeric(linha_bloco) Then
                        vlmax = linha_bloco
                    End If
                End If
                dsImportaMemoria.coberturas.Rows.Add()
                ' Rows.Count - 1 addresses the row added on the line before, so the add and the
                ' writes must stay in this order.
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = idimp
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vlmax
            End If
            ' -------------------------------------------------------------
            ' responsabilidade civil
            ' -------------------------------------------------------------
            linha = RotinasImportacao.verifica_linha_texto(TextBox1, "responsabilidade civil (lmg)")
            If linha <> 0 Then
                linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                Dim linha_bloco1 As String
                ' Both liability amounts are read from the same line below the label, after their
                ' own markers. They produce separate rows with ids 5 and 6.
                linha_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(linha_bloco, "RCF-DM:"))
                linha_bloco1 = RotinasImportacao.conteudo_linha_enquanto_cadeia(linha_bloco1, "0123456789.,")
                If IsNumeric(linha_bloco1) Then
                    ' The zero test compares text, so only the exact string "00,00" is skipped;
                    ' any other numeric text adds a row.
                    If linha_bloco1 <> "00,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_bloco1
                    End If

                End If
                linha_bloco1 = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha_apostexto(linha_bloco, "RCF-DC:"))
                linha_bloco1 = RotinasImportacao.conteudo_linha_enquanto_cadeia(linha_bloco1, "0123456789.,")
                If IsNumeric(linha_bloco1) Then
                    If linha_bloco1 <> "00,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_bloco1
                    End If
                End If
            End If
            ' --------------------------------------------
            ' Danos morais
            ' --------------------------------------------
            linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Danos Morais (LMG)")
            If linha <> 0 Then
                linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                ' The whole trimmed line must be numeric; a value with a currency prefix or
                ' trailing text adds no row.
                If IsNumeric(linha_bloco) Then
                    If linha_bloco <> "00,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_bloco
                    End If
                End If
            End If
            ' --------------------------------------------
            ' capital segurado APP
            ' --------------------------------------------
            linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Capital Segurado APP")
            If linha <> 0 Then
                linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                If IsNumeric(linha_bloco) Then
                    If linha_bloco <> "00,00" Then
                        ' A single APP amount produces two coverage rows, ids 7 and 8, with the
                        ' same value.
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_bloco
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_bloco
                    End If
                End If
            End If
            ' -----------------------------------------------
            ' valor DMH
            ' ---------------------------------------------------
            linha = RotinasImportacao.verifica_linha_texto(TextBox1, "Valor DMH")
            If linha <> 0 Then
                linha_bloco = RotinasImportacao.my_trim(RotinasImportacao.conteudo_linha(TextBox1, linha + 1))
                If IsNumeric(linha_bloco) Then
                    If linha_bloco <> "00,00" Then
                        ' The DMH amount goes in as id 9, following the same numeric and "00,00"
                        ' rules as the other coverages.
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 9
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_bloco
                    End If
                End If
            End If

            ' Reached only if nothing threw. On an exception, rows already added stay in the
            ' dataset and confirma is not changed.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
