' Reads a Safra motor-insurance proposal whose plain text sits in TextBox1 and turns it into rows
' of the shared in-memory dataset VariaveisPublicas.dsImportaMemoria. carregar_proposta_06572
' finds each field by searching TextBox1 for a label line with verifica_linha_texto, where 0 is
' treated as "label not found". It then cuts the value out of that line, the line after it or the
' line before it, using the conteudo_linha_* helpers. Vehicle and policy fields go into the first
' row of the seguro table, and each coverage found is appended as a new row of the coberturas
' table. On success it sets stImporta.confirma and returns True; any exception returns False.
Imports System.Data.SqlClient
Imports DevExpress.Utils.Menu

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base


Partial Public Class frmImportaProposta
    Inherits XtraForm

#Region "PROPOSTAS"

    'SAFRA DE
    Function carregar_proposta_06572() As Boolean
        ' Any exception makes the function return False, but rows already added to seguro or
        ' coberturas stay in the dataset and are not removed here.
        Try

            ' A row is appended but Rows(0) is the one filled, so this assumes the seguro table
            ' was empty on entry; with rows already present, the new row would stay blank.
            VariaveisPublicas.dsImportaMemoria.seguro.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)
                ' Defaults to 1, so any tipoproposta letter other than N, R or E is treated like
                ' N.
                .Item("tipoproposta") = 1
                Select Case VariaveisPublicas.stImporta.tipoproposta
                    Case "N"
                        .Item("tipoproposta") = 1
                    Case "R"
                        .Item("tipoproposta") = 2
                    Case "E"
                        .Item("tipoproposta") = 3
                End Select
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'período de vigencia
                Dim reg As Integer = verifica_linha_texto(TextBox1, "Período de Vigência")
                ' The validity dates sit on the line after the "Período de Vigência" label. Three
                ' spellings of the hour marker ("24 hs", "24 h", "24h") are tried in turn, and
                ' only the first one present is parsed.
                If reg <> 0 Then
                    Dim linhatexto As String = my_trim(conteudo_linha(TextBox1, reg + 1))
                    Dim textodata As String

                    'Das 24 hs
                    If verificar_texto_existe_string(linhatexto, "Das 24 hs do dia") Then
                        ' The start date is the text between the opening marker and "às 24 ... do
                        ' dia", and the end date is the text after that second marker.
                        textodata = my_trim(conteudo_linha_entretexto(linhatexto, "Das 24 hs do dia", "às 24 hs do dia"))
                        ' IsDate guards each CDate, so an unparseable fragment leaves that date
                        ' column unset instead of throwing into the Catch.
                        If IsDate(textodata) Then
                            .Item("dtiniciovig") = CDate(textodata)
                        End If
                        textodata = my_trim(conteudo_linha_apostexto(linhatexto, "às 24 hs do dia"))
                        If IsDate(textodata) Then
                            .Item("dtfinalvig") = CDate(textodata)
                        End If
                    ElseIf verificar_texto_existe_string(linhatexto, "Das 24 h do dia") Then
                        textodata = my_trim(conteudo_linha_entretexto(linhatexto, "Das 24 h do dia", "às 24 h do dia"))
                        If IsDate(textodata) Then
                            .Item("dtiniciovig") = CDate(textodata)
                        End If
                        textodata = my_trim(conteudo_linha_apostexto(linhatexto, "às 24 h do dia"))
                        If IsDate(textodata) Then
                            .Item("dtfinalvig") = CDate(textodata)
                        End If
                    ElseIf verificar_texto_existe_string(linhatexto, "Das 24h do dia") Then
                        textodata = my_trim(conteudo_linha_entretexto(linhatexto, "Das 24h do dia", "às 24h do dia"))
                        If IsDate(textodata) Then
                            .Item("dtiniciovig") = CDate(textodata)
                        End If
                        textodata = my_trim(conteudo_linha_apostexto(linhatexto, "às 24h do dia"))
                        If IsDate(textodata) Then
                            .Item("dtfinalvig") = CDate(textodata)
                        End If

                    End If

                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'proposta ou apolice
                reg = verifica_linha_texto(TextBox1, "Especificação da Proposta")
                If reg <> 0 Then
                    ' The proposal number normally follows "Especificação da Proposta" on the same
                    ' line. The fallback reads the line below "Informações do Seguro" and uses it
                    ' only when it carries a "Proposta:" prefix; otherwise nproposta stays unset.
                    Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg))
                    linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, "Especificação da Proposta"))
                    .Item("nproposta") = linhaproposta
                Else
                    reg = verifica_linha_texto(TextBox1, "Informações do Seguro")
                    If reg <> 0 Then
                        Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg + 1))
                        If verificar_texto_existe_string(linhaproposta, "Proposta:") Then
                            linhaproposta = Trim(conteudo_linha_apostexto(linhaproposta, "Proposta:"))
                            .Item("nproposta") = linhaproposta
                        End If
                    End If
                End If

                'apolice
                .Item("napolice") = ""
                ' Both columns are set to empty strings first, so they are never left null. The
                ' policy number is read only for endorsements (tipoproposta 3).
                .Item("nendosso") = ""
                If .Item("tipoproposta") = 3 Then
                    reg = verifica_linha_texto(TextBox1, "Endosso da Apólice")
                    If reg <> 0 Then
                        Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg))
                        linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, "Endosso da Apólice"))
                        ' The text after the label goes through conteudo_linha_enquanto_cadeia
                        ' with a digit set before being stored as the policy number.
                        linhaproposta = conteudo_linha_enquanto_cadeia(linhaproposta, "01234567890")
                        .Item("napolice") = linhaproposta
                    End If
                    ' The label may appear anywhere in the text; its presence alone sets the
                    ' endorsement type, and no value is read from that line.
                    reg = verifica_linha_texto(TextBox1, "Substituicao Veiculo")
                    If reg <> 0 Then
                        .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                    End If
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'ano modelo
                Dim linhaver As String
                ' Three label variants are tried from most to least specific. With the bare
                ' "Fabr./Modelo" form the value is read from the next line, which may begin with a
                ' stray ":" that is then skipped.
                linhaver = "Ano Fabr./Modelo :"
                reg = verifica_linha_texto(TextBox1, linhaver)
                If reg = 0 Then
                    linhaver = "Ano Fabr./Modelo:"
                    reg = verifica_linha_texto(TextBox1, linhaver)
                    If reg = 0 Then
                        linhaver = "Fabr./Modelo"
                        reg = verifica_linha_texto(TextBox1, linhaver)
                    End If
                End If
                If reg <> 0 Then
                    Dim linhaproposta As String
                    Dim valcampo As String
                    'complementa
                    If linhaver = "Fabr./Modelo" Then
                        linhaproposta = my_trim(conteudo_linha(TextBox1, reg + 1))
                        If Mid(linhaproposta, 1, 1) = ":" Then
                            linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, ":"))
                        End If
                    Else
                        linhaproposta = my_trim(conteudo_linha(TextBox1, reg))
                        linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, linhaver))
                    End If

                    ' The value is read by fixed positions: characters 1-4 give the manufacture
                    ' year and characters 6-9 the model year. For example, "2015/2016 (Zero km)"
                    ' gives anofab "2015" and anomod "2016". Either year that is not numeric is
                    ' left unset.
                    valcampo = Mid(linhaproposta, 1, 4)
                    If IsNumeric(valcampo) Then
                        .Item("anofab") = valcampo
                    End If
                    valcampo = Mid(linhaproposta, 6, 4)
                    If IsNumeric(valcampo) Then
                        .Item("anomod") = valcampo
                    End If
                    ' zerovf is only ever set to True here; when the marker is absent the column
                    ' keeps whatever value it already had.
                    If verificar_texto_existe_string(linhaproposta, "(Zero km)") Then
                        .Item("zerovf") = True
                    End If
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'passageiros
                reg = verifica_linha_texto(TextBox1, "Passageiros :")
                If reg <> 0 Then
                    Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg))
                    linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, "Passageiros :"))
                    ' The passenger count is taken from the digits after the label and stored only
                    ' when the result is numeric.
                    linhaproposta = conteudo_linha_enquanto_cadeia(linhaproposta, "01234567890")
                    If IsNumeric(linhaproposta) Then
                        .Item("passageiros") = Val(linhaproposta)
                    End If
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'codigo fipe
                reg = verifica_linha_texto(TextBox1, "Código FIPE :")
                If reg <> 0 Then
                    Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg))
                    linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, "Código FIPE :"))
                    ' Characters 1-6 and 8 are joined, dropping the 7th, which is taken to be a
                    ' separator. For example, "012345-6" becomes "0123456", and Val then stores
                    ' 123456, losing the leading zero.
                    linhaproposta = Mid(linhaproposta, 1, 6) & Mid(linhaproposta, 8, 1)
                    If IsNumeric(linhaproposta) Then
                        .Item("codigofipe") = Val(linhaproposta)
                    End If
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'descricao do seguro
                VariaveisPublicas.stImporta.descricaoseguro = UCase(my_trim(VariaveisPublicas.stImporta.descricaoseguro))
                .Item("descr") = VariaveisPublicas.stImporta.descricaoseguro

                'descricao do seguro: obtem portas
                Dim linha As String
                ' The door count is derived from the tail of the description through two reverse
                ' passes over digits and "P", followed by a forward pass over digits.
                linha = conteudo_linha_enquanto_cadeia_inverso(VariaveisPublicas.stImporta.descricaoseguro, "0123456789P")
                linha = conteudo_linha_enquanto_cadeia_inverso(linha, "0123456789P")
                linha = conteudo_linha_enquanto_cadeia(linha, "0123456789")
                If IsNumeric(linha) Then
                    ' A numeric result above 5 is replaced by 2. A non-numeric result leaves
                    ' portas unset.
                    If Val(linha) <= 5 Then
                        .Item("portas") = Val(linha)
                    Else
                        .Item("portas") = 2
                    End If
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'placa
                reg = verifica_linha_texto(TextBox1, "Placa/UF :")
                If reg <> 0 Then
                    Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg))
                    linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, "Placa/UF :"))
                    ' A value that starts with "-" means no plate was given, and the plate is
                    ' skipped. Otherwise it is stored as the first 3 characters, a hyphen and the
                    ' next 4, e.g. "ABC1234" becomes "ABC-1234", and only when
                    ' verifica_placa_no_padrao accepts the text.
                    If Mid(linhaproposta, 1, 1) <> "-" Then
                        Dim strblocos As String
                        strblocos = bloco_da_linha(linhaproposta, 1)
                        If verifica_placa_no_padrao(linhaproposta) = True Then
                            .Item("placa") = Mid(linhaproposta, 1, 3) & "-" & Mid(linhaproposta, 4, 4)
                        End If
                    End If
                    ' The chassis number is first taken from the same line, after "Chassi :".
                    linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, "Chassi :"))

                    ' When nothing follows "Chassi :" on the same line, the first block of the
                    ' next line is used. If that block is only ":", the first block of the line
                    ' after it is used instead. Values from these following lines are accepted
                    ' only when they are exactly 17 characters long, while a same-line value is
                    ' stored without a length check.
                    If linhaproposta = "" Then
                        linhaproposta = my_trim(conteudo_linha(TextBox1, reg + 1))
                        linhaproposta = bloco_da_linha(linhaproposta, 1)

                        If linhaproposta = ":" Then
                            linhaproposta = my_trim(conteudo_linha(TextBox1, reg + 2))
                            linhaproposta = bloco_da_linha(linhaproposta, 1)
                            If Len(linhaproposta) = 17 Then
                                .Item("chassi") = UCase(linhaproposta)
                            End If
                        Else
                            If Len(linhaproposta) = 17 Then
                                .Item("chassi") = UCase(linhaproposta)
                            End If
                        End If
                    Else
                        .Item("chassi") = UCase(linhaproposta)
                    End If
                End If
                ' These defaults (franchise type 1, value 0) apply whenever the franchise lines
                ' below are missing or unrecognised.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'franquia
                reg = verifica_linha_texto(TextBox1, "Franquia :")
                If reg <> 0 Then
                    Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg))
                    linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, "Franquia :"))
                    ' The two-digit code at the start of the value is mapped to internal franchise
                    ' types: 01→1, 02→9, 03→10, 04→11 and 10→0. Any other prefix keeps the default
                    ' 1, and a missing "Franquia :" label gives 0.
                    Select Case Mid(linhaproposta, 1, 2)
                        Case "01" '01 - REDUZIDA
                            .Item("tipofranquia") = 1
                        Case "02" '02 - INTEGRAL
                            .Item("tipofranquia") = 9
                        Case "03" '03 - INTERMEDIÁRIA
                            .Item("tipofranquia") = 10
                        Case "04" '04 - ESPECIAL
                            .Item("tipofranquia") = 11
                        Case "10" '10 - NÃO POSSUI
                            .Item("tipofranquia") = 0
                    End Select
                Else
                    .Item("tipofranquia") = 0
                End If
                ' The franchise amount is looked up only when a franchise exists. It is taken from
                ' the line just above the first "Danos Materiais" line, using the trailing run of
                ' digits, dots and commas, and is stored only when it is numeric.
                If .Item("tipofranquia") <> 0 Then
                    reg = verifica_linha_texto(TextBox1, "Danos Materiais")
                    If reg <> 0 Then
                        linha = my_trim(conteudo_linha(TextBox1, reg - 1))
                        linha = conteudo_linha_enquanto_cadeia_inverso(linha, "0123456789.,")
                        linha = conteudo_linha_enquanto_cadeia_inverso(linha, "0123456789.,")
                        If linha <> "" Then
                            If IsNumeric(linha) Then
                                .Item("vlfranquia") = linha
                            End If
                        End If
                    End If
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'renavam
                reg = verifica_linha_texto(TextBox1, "Renavam :")
                If reg <> 0 Then
                    Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg))
                    ' The RENAVAM is the text between "Renavam :" and "Código". It must be numeric
                    ' and non-zero, and then only its first block is stored.
                    linhaproposta = my_trim(conteudo_linha_entretexto(linhaproposta, "Renavam :", "Código"))
                    If IsNumeric(linhaproposta) Then
                        If Val(linhaproposta) <> 0 Then
                            .Item("renavam") = bloco_da_linha(linhaproposta, 1)
                        End If
                    End If
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'combustivel
                reg = verifica_linha_texto(TextBox1, "Combustível :")
                If reg <> 0 Then
                    linha = my_trim(conteudo_linha(TextBox1, reg))
                End If
                ' Bi-combustivel is tested before Gasolina, so a line naming both gets code 8. The
                ' fragments "lcool" and "iesel" leave out the first letter, so the match does not
                ' depend on how that accented or capitalised letter is written.
                If verificar_texto_existe_string(linha, "Bi-combustivel") Then
                    .Item("combustivel") = 8
                ElseIf verificar_texto_existe_string(linha, "Gasolina") Then
                    .Item("combustivel") = 2
                ElseIf verificar_texto_existe_string(linha, "lcool") Then
                    .Item("combustivel") = 1
                ElseIf verificar_texto_existe_string(linha, "iesel") Then
                    .Item("combustivel") = 3
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'nivel de bonus
                reg = verifica_linha_texto(TextBox1, "Nível de Bônus :")
                ' The bonus class normally follows "Nível de Bônus :". The fallback accepts
                ' "Classe de Bônus" or a bare "Bônus" label, takes the text after "Bônus", and
                ' expects it to start with ":".
                If reg <> 0 Then
                    Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg))
                    linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, "Nível de Bônus :"))
                    linhaproposta = conteudo_linha_enquanto_cadeia(linhaproposta, "0123456789")
                    If IsNumeric(linhaproposta) Then
                        .Item("bonus") = Val(linhaproposta)
                    End If
                Else
                    reg = verifica_linha_texto(TextBox1, "Classe de Bônus")
                    If reg = 0 Then
                        reg = verifica_linha_texto(TextBox1, "Bônus")
                    End If
                    If reg <> 0 Then
                        Dim linhaproposta As String = my_trim(conteudo_linha(TextBox1, reg))
                        linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, "Bônus"))
                        If Mid(linhaproposta, 1, 1) = ":" Then
                            linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, ":"))
                            linhaproposta = conteudo_linha_enquanto_cadeia(linhaproposta, "0123456789")
                            If IsNumeric(linhaproposta) Then
                                .Item("bonus") = Val(linhaproposta)
                            End If
                        Else
                            ' When no colon follows the label on the same line, the value is
                            ' expected on the next line, introduced by ":". Otherwise bonus stays
                            ' unset.
                            linhaproposta = my_trim(conteudo_linha(TextBox1, reg + 1))
                            If Mid(linhaproposta, 1, 1) = ":" Then
                                linhaproposta = my_trim(conteudo_linha_apostexto(linhaproposta, ":"))
                                linhaproposta = conteudo_linha_enquanto_cadeia(linhaproposta, "0123456789")
                                If IsNumeric(linhaproposta) Then
                                    .Item("bonus") = Val(linhaproposta)
                                End If
                            End If
                        End If
                    End If
                End If

                'tipo de uso
                .Item("tipouso") = ""
                'blindado
                .Item("blindadovf") = False
                .Item("rastreador") = 1
            End With

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'COBERTURAS
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'ID_importacao: 01:CASCO (INDENIZAÇÃO INTEGRAL)          -> CASCO (Valor de Mercado)
            'ID_importacao: 02:RCF (R$ MAX/EVENTO x MAX. EVENTOS)   -> devese desmembrar
            'ID_importacao: 05:Danos Materiais
            'ID_importacao: 06:Danos Corporais
            'ID_importacao: 07:Morte
            'ID_importacao: 08:Invalidez Permanente

            Dim regcont As Integer

            ' The hull (casco) coverage row is created only when the market-value option "05-Valor
            ' de Mercado" appears in the text.
            regcont = verifica_linha_texto(TextBox1, "05-Valor de Mercado")
            If regcont <> 0 Then
                Dim linhadados As String
                VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                With VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1)
                    .Item("id_importacao") = 1 'casco
                    ' Starts at 100 (100% of the table value) and is replaced below by the
                    ' percentage written before "% tab.", when that is numeric.
                    .Item("valor") = 100 '1 vez. acerta depois
                    'acha % de tabela
                    regcont = verifica_linha_texto(TextBox1, "% tab.")
                    If regcont <> 0 Then
                        linhadados = my_trim(conteudo_linha(TextBox1, regcont))
                        linhadados = my_trim(conteudo_linha_antestexto(linhadados, "% tab.", False))
                        ' After keeping only the text before "% tab.", two reverse passes over
                        ' digits, dots and commas pull out the trailing number. A result that is
                        ' empty or not numeric leaves the 100.
                        linhadados = conteudo_linha_enquanto_cadeia_inverso(linhadados, "0123456789.,")
                        linhadados = conteudo_linha_enquanto_cadeia_inverso(linhadados, "0123456789.,")
                        If linhadados <> "" Then
                            If IsNumeric(linhadados) Then
                                VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linhadados
                            End If
                        End If
                    End If

                End With
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'COBERTURAS ADICIONAIS
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            'danos materiais
            regcont = verifica_linha_texto(TextBox1, "Danos Materiais")
            ' Each additional coverage uses the first line containing its label and takes the
            ' leading digits, dots and commas after it. A row is appended only when that value is
            ' non-empty, not "0,00" and numeric, so zero-value coverages are left out. The same
            ' "Danos Materiais" line is also the anchor used for the franchise amount above.
            If regcont <> 0 Then
                Dim linhadados As String = my_trim(conteudo_linha(TextBox1, regcont))
                linhadados = my_trim(conteudo_linha_apostexto(linhadados, "Danos Materiais"))
                linhadados = conteudo_linha_enquanto_cadeia(linhadados, "01234567890.,")
                If linhadados <> "" And linhadados <> "0,00" And IsNumeric(linhadados) Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    With VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1)
                        .Item("id_importacao") = 5 'danos materiais
                        .Item("valor") = linhadados
                    End With
                End If
            End If

            'danos corporais
            regcont = verifica_linha_texto(TextBox1, "Danos Corporais")
            ' Same extraction as for Danos Materiais, stored with import id 6.
            If regcont <> 0 Then
                Dim linhadados As String = my_trim(conteudo_linha(TextBox1, regcont))
                linhadados = my_trim(conteudo_linha_apostexto(linhadados, "Danos Corporais"))
                linhadados = conteudo_linha_enquanto_cadeia(linhadados, "01234567890.,")
                If linhadados <> "" And linhadados <> "0,00" And IsNumeric(linhadados) Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    With VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1)
                        .Item("id_importacao") = 6 'danos corporais
                        .Item("valor") = linhadados
                    End With
                End If
            End If

            'Morte
            regcont = verifica_linha_texto(TextBox1, "Morte")
            ' The bare word "Morte" is matched against the whole text, so the first line
            ' containing it anywhere is the one parsed.
            If regcont <> 0 Then
                Dim linhadados As String = my_trim(conteudo_linha(TextBox1, regcont))
                linhadados = my_trim(conteudo_linha_apostexto(linhadados, "Morte"))
                linhadados = conteudo_linha_enquanto_cadeia(linhadados, "01234567890.,")
                If linhadados <> "" And linhadados <> "0,00" And IsNumeric(linhadados) Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    With VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1)
                        .Item("id_importacao") = 7 'morte
                        .Item("valor") = linhadados
                    End With
                End If
            End If

            'IPA
            regcont = verifica_linha_texto(TextBox1, "Invalidez Permanente")
            ' Same extraction again, stored with import id 8 for permanent disability.
            If regcont <> 0 Then
                Dim linhadados As String = my_trim(conteudo_linha(TextBox1, regcont))
                linhadados = my_trim(conteudo_linha_apostexto(linhadados, "Invalidez Permanente"))
                linhadados = conteudo_linha_enquanto_cadeia(linhadados, "01234567890.,")
                If linhadados <> "" And linhadados <> "0,00" And IsNumeric(linhadados) Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    With VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1)
                        .Item("id_importacao") = 8 'invalidez permanente
                        .Item("valor") = linhadados
                    End With
                End If
            End If

            ' confirma is set only on this success path. When an exception occurs, this function
            ' leaves the flag as it was.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' No error is reported beyond the False result, and the partially filled dataset rows
            ' are left in place.
            Return False
        End Try
    End Function

#End Region

End Class
