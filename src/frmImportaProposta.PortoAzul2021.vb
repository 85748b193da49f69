' Reads a pasted proposal text held in TextBox1 and fills the in-memory dataset dsImportaMemoria
' for one proposal layout. carregar_proposta_PORTO_AZUL_2021 writes the vehicle and policy row of
' seguro plus rows of coberturas, and carregar_financeiro_PORTO_AZUL_2021 writes cab_parcelas,
' parcelas and premios. Both find a label with RotinasImportacao.verifica_linha_texto, treat a
' result of 0 as absent, then read that line or a following one and cut it into blocks; a field
' whose text is missing or fails its check keeps its default. Both fill Rows(0) of their tables,
' so those tables should be empty on entry. Each sets stImporta.confirma and returns True when it
' finishes, and returns False on an exception, leaving rows already added in place.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports Google.Apis.Drive.v3
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraScheduler.iCalendar.Components

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the seguro row and adds coberturas rows from TextBox1; field values are only taken
    ''' when the extracted text passes each length, numeric or date check.
    ''' </summary>
    Function carregar_proposta_PORTO_AZUL_2021() As Boolean
        ' An exception in any step below is caught at the end and becomes a False result; values
        ' written before it stay in seguro and coberturas.
        Try


            ' rowSeguro below is Rows(0) of seguro, which is the row just added only when the
            ' table was empty before this call; with older rows present, every value lands on the
            ' first row instead.
            Dim nr As Integer
            '
            'alimenta variaveis iniciais
            Dim wl_contlinha As String
            Dim wl_conteudolinha As String
            '
            Dim wc_sinistro As Boolean = False


            'cria uma linha nova
            dsImportaMemoria.seguro.Rows.Add()
            '
            'aponta para a ultima linha incluída
            Dim rowSeguro As DataRow = dsImportaMemoria.seguro.Rows(0)


            '
            'VIGÊNCIA DA APÓLICE:
            '12/08/2021 ÀS 00H00M
            'até
            '13/08/2022 ÀS 24H00M

            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "VIGÊNCIA")
            ' The dates sit on the two lines after the VIGÊNCIA label, each as the last block,
            ' start first and end second; a block that IsDate rejects leaves that column unset.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                wl_contlinha = RotinasImportacao.ultimo_bloco(wl_conteudolinha)
                '   
                If IsDate(wl_contlinha) Then
                    rowSeguro("dtiniciovig") = CDate(wl_contlinha)
                End If
                '
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 2)
                wl_contlinha = RotinasImportacao.ultimo_bloco(wl_conteudolinha)
                '   
                If IsDate(wl_contlinha) Then
                    rowSeguro("dtfinalvig") = CDate(wl_contlinha)
                End If
                '
            End If


            'zera variaveis
            rowSeguro("tipoproposta") = 1
            'TIPO OPERAÇÃ: NOVA AQUISIÇÃO
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo de Operação")
            ' tipoproposta starts at 1 and becomes 2 or 3 from the words on the line after the
            ' label; SUBSTITUICAO DE VEICULO is tested last, so it wins if both words appear.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                If RotinasImportacao.verificar_texto_existe_string(wl_conteudolinha, "RENOVAÇÃO") Then rowSeguro("tipoproposta") = 2
                If RotinasImportacao.verificar_texto_existe_string(wl_conteudolinha, "SUBSTITUICAO DE VEICULO") Then rowSeguro("tipoproposta") = 3
            End If
            '
            '
            'Valor decrescimo do BÔNUS: Último Percentual de Desconto.
            '0,00 %
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Bônus Único")
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                wl_contlinha = Trim(RotinasImportacao.ultimo_bloco(wl_conteudolinha))
                '   
                If IsNumeric(wl_contlinha) Then
                    ' Only values up to 10 are kept. Val reads digits only up to the first comma,
                    ' so a block of 5,00 stores 5 and 7,50 stores 7.
                    If Val(wl_contlinha) <= 10 Then
                        rowSeguro("bonus") = Val(wl_contlinha)
                    End If
                End If
                '
            End If

            'da Proposta:
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "da Proposta:")
            ' Unlike the labels above, the number is on the label's own line, after the label
            ' text; it is cut to 25 characters, and a blank result leaves nproposta unset.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr)
                wl_contlinha = Trim(RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "da Proposta:"))
                '   
                If RotinasImportacao.my_trim(wl_contlinha) <> "" Then
                    '
                    If Len(wl_contlinha) > 25 Then wl_contlinha = Mid(wl_contlinha, 1, 25)
                    '
                    rowSeguro("nproposta") = wl_contlinha
                    '
                End If
                '
            End If

            'Nº da Apólice:
            rowSeguro("napolice") = ""
            ' napolice is set to an empty string first so the column is not left null when the
            ' label is missing or nothing follows it.
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Nº da Apólice:")
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr)
                wl_contlinha = Trim(RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "Nº da Apólice:"))
                '   
                If RotinasImportacao.my_trim(wl_contlinha) <> "" Then
                    '
                    If Len(wl_contlinha) > 25 Then wl_contlinha = Mid(wl_contlinha, 1, 25)
                    '
                    rowSeguro("napolice") = wl_contlinha
                    '
                End If
                '
            End If

            ' No endorsement data is read for this layout, so both columns are set to empty
            ' strings.
            rowSeguro("nendosso") = ""
            rowSeguro("tipoendosso") = ""

            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Portas/Combustível")
            If nr <> 0 Then
                ' The label's line and the five after it are joined with spaces so that fields
                ' wrapping onto later lines can still be cut out between Portas/Combustível and
                ' Placa Chassi.
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr)
                wl_conteudolinha = wl_conteudolinha & " " & RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                wl_conteudolinha = wl_conteudolinha & " " & RotinasImportacao.conteudo_linha(TextBox1, nr + 2)
                wl_conteudolinha = wl_conteudolinha & " " & RotinasImportacao.conteudo_linha(TextBox1, nr + 3)
                wl_conteudolinha = wl_conteudolinha & " " & RotinasImportacao.conteudo_linha(TextBox1, nr + 4)
                wl_conteudolinha = wl_conteudolinha & " " & RotinasImportacao.conteudo_linha(TextBox1, nr + 5)
                wl_conteudolinha = RotinasImportacao.conteudo_linha_entretexto(wl_conteudolinha, "Portas/Combustível", "Placa Chassi")
                '
                wl_contlinha = RotinasImportacao.conteudo_linha_antestexto(wl_conteudolinha, "/", True)
                ' For instance, for a joined segment like 2020/2021 4/GASOLINA, the text ahead of
                ' the slash ends in 2020, which is stored as anofab because it is numeric with
                ' four characters.
                wl_contlinha = Trim(wl_contlinha)
                wl_contlinha = RotinasImportacao.ultimo_bloco(wl_contlinha)
                If IsNumeric(wl_contlinha) Then
                    If Len(wl_contlinha) = 4 Then
                        rowSeguro("anofab") = wl_contlinha
                    End If
                End If
                '
                '
                wl_contlinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "/")
                wl_contlinha = Trim(wl_contlinha)
                ' The first block after the slash, 2021 in that example, becomes anomod when it is
                ' four digits.
                wl_contlinha = RotinasImportacao.bloco_da_linha(wl_contlinha, 1)
                If IsNumeric(wl_contlinha) Then
                    If Len(wl_contlinha) = 4 Then
                        rowSeguro("anomod") = wl_contlinha
                    End If
                End If
                '
                wl_contlinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "/")
                wl_contlinha = Trim(wl_contlinha)
                ' Doors come from the text after the slash cut again at the next slash: in the
                ' example that is 2021 4, whose last block 4 is kept only as a single digit.
                wl_contlinha = RotinasImportacao.conteudo_linha_antestexto(wl_contlinha, "/", True)
                wl_contlinha = RotinasImportacao.ultimo_bloco(wl_contlinha)
                If IsNumeric(wl_contlinha) Then
                    If Len(wl_contlinha) = 1 Then
                        rowSeguro("portas") = wl_contlinha
                    End If
                End If
                '
                '
                If RotinasImportacao.verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                    ' FLEX in the description from stImporta takes precedence over anything found
                    ' in the vehicle segment.
                    rowSeguro("combustivel") = 8
                Else
                    ' GASOLINA/ALCOOL must be tested before ALCOOL and GASOLINA, since each word
                    ' alone also matches it and would give 1 or 2 instead of 8; with no match,
                    ' combustivel is left unset.
                    If RotinasImportacao.verificar_texto_existe_string(wl_conteudolinha, "GASOLINA/ALCOOL") Then
                        rowSeguro("combustivel") = 8
                    ElseIf RotinasImportacao.verificar_texto_existe_string(wl_conteudolinha, "ALCOOL") Then
                        rowSeguro("combustivel") = 1
                    ElseIf RotinasImportacao.verificar_texto_existe_string(wl_conteudolinha, "GASOLINA") Then
                        rowSeguro("combustivel") = 2
                    ElseIf RotinasImportacao.verificar_texto_existe_string(wl_conteudolinha, "DIESEL") Then
                        rowSeguro("combustivel") = 3
                    End If
                End If
                '
            End If
            '
            '
            '
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Quantidade de Passageiros")
            ' The count is the whole next line, not one block of it, and values of 100 or more are
            ' ignored.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                wl_contlinha = Trim(wl_conteudolinha)
                '   
                If IsNumeric(wl_contlinha) Then
                    If Val(wl_contlinha) < 100 Then
                        rowSeguro("passageiros") = Val(wl_contlinha)
                    End If
                End If
                '
            End If
            '
            'zera variaveis
            rowSeguro("zerovf") = False

            'Placa   Chassi  Cód. FIPE
            '
            '
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Placa Chassi Fipe")
            If nr <> 0 Then
                ' The line after the header holds placa, chassi and the FIPE code as blocks 1, 2
                ' and 3, and a flag as its last block where S sets zerovf.
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                wl_contlinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 1)
                If wl_contlinha <> "-" Then
                    ' A seven-character plate is split after its third character, so ABC1234
                    ' becomes ABC-1234; a dash or any other length leaves placa unset.
                    If Len(wl_contlinha) = 7 Then
                        rowSeguro("placa") = Mid(wl_contlinha, 1, 3) & "-" & Mid(wl_contlinha, 4, 5)
                    End If
                End If
                '
                wl_contlinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 2)
                ' Only a block of exactly 17 characters is accepted as chassi.
                If Len(wl_contlinha) = 17 Then
                    'chassi
                    rowSeguro("chassi") = wl_contlinha

                End If
                '
                wl_contlinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 3)
                ' codigofipe goes through Val, so leading zeros of the block are dropped: 012345
                ' is stored as 12345.
                If IsNumeric(wl_contlinha) Then
                    rowSeguro("codigofipe") = Val(wl_contlinha)
                    '
                End If
                '
                wl_contlinha = RotinasImportacao.ultimo_bloco(wl_conteudolinha)
                wl_contlinha = Trim(wl_contlinha)
                If wl_contlinha = "S" Then
                    rowSeguro("zerovf") = True
                End If
                '
            End If
            '
            '
            '
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Vistoria Especial Chassi")
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                ' renavam is the last block of the line after the label, stored through Val only
                ' when numeric.
                wl_contlinha = RotinasImportacao.ultimo_bloco(wl_conteudolinha)
                If IsNumeric(wl_contlinha) Then
                    rowSeguro("renavam") = Val(wl_contlinha)
                    '
                End If
                '
            End If
            '
            '

            'VP  1   Descrição
            'PASSAT GLI     SEDAN 4P VW 2.0 MI DEEPBLACK PR GA9 8V ÁLCOOL 4P AUTOMA
            '
            rowSeguro("descr") = UCase(stImporta.descricaoseguro)


            '
            '
            rowSeguro("kitgas") = 1

            'VP   3
            'Vistoria Especial Chassi Remarcado      NÃO
            '

            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Vistoria Especial Chassi Remarcado")
            ' kitgas defaults to 1 and becomes 3 whenever the fourth block of the next line is
            ' anything other than NÃO.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                wl_contlinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 4)
                If wl_contlinha <> "NÃO" Then
                    rowSeguro("kitgas") = 3
                End If
                '
            End If
            '
            '
            'zera variaveis
            rowSeguro("blindadovf") = False
            'Veículo Blindado    NÃO

            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Veículo Blindado")
            ' blindadovf was reset to False just above and only turns True when the first block of
            ' the line after the label is something other than NÃO.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                wl_contlinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 1)
                If wl_contlinha <> "NÃO" Then
                    rowSeguro("blindadovf") = True
                End If
                '
            End If
            '
            '


            rowSeguro("tipofranquia") = 1
            'MATERIAL FLEX    
            'Definido em Cobertura       
            'Franquia: 75%  

            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "Franquia:")
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr)
                wl_conteudolinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "Franquia:")
                wl_conteudolinha = Trim(wl_conteudolinha)

                ' Only the first two characters after Franquia: are compared, so 75% reads as 75
                ' and maps to 4; 50 gives 3, 25 gives 2, and any other start or a missing label
                ' leaves 1.
                wl_conteudolinha = Mid(wl_conteudolinha, 1, 2)
                Select Case wl_conteudolinha
                    Case "50"
                        rowSeguro("tipofranquia") = 3
                    Case "25"
                        rowSeguro("tipofranquia") = 2
                    Case "75"
                        rowSeguro("tipofranquia") = 4
                    Case Else
                        rowSeguro("tipofranquia") = 1
                End Select
            End If


            '
            rowSeguro("vlfranquia") = 0

            'valor da franquia
            'COBERTURAS AUTO  VALOR R$                                   TAXA
            '
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "COBERTURAS AUTO")
            If nr <> 0 Then
                ' vlfranquia is the first block after R$ on the second line below COBERTURAS AUTO,
                ' stored as text only when IsNumeric accepts it; otherwise it stays 0.
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 2)
                wl_conteudolinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "R$")
                wl_conteudolinha = Trim(wl_conteudolinha)
                wl_conteudolinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 1)

                If RotinasImportacao.my_trim(wl_conteudolinha) <> "" Then
                    If IsNumeric(wl_conteudolinha) Then
                        rowSeguro("vlfranquia") = wl_conteudolinha
                    End If
                End If
                '
            End If
            '
            rowSeguro("tipouso") = "PARTICULAR"
            ' tipouso and rastreador are fixed values for this layout, not read from the text.
            rowSeguro("rastreador") = 1
            '
            '


            rowSeguro = Nothing


            '
            '
            Dim wl_id_importacao As Integer
            ' The same line below COBERTURAS AUTO is read again, now for the amount ahead of R$,
            ' while vlfranquia above came from the text after it.
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "COBERTURAS AUTO")
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 2)

                '
                'compreensiva
                '
                If RotinasImportacao.verificar_texto_existe_string(wl_conteudolinha, "COMPREENSIVA") Then
                    ' id_importacao is 1 when the line names COMPREENSIVA and 3 otherwise.
                    wl_id_importacao = 1
                Else
                    wl_id_importacao = 3
                End If
                '
                '
                wl_contlinha = RotinasImportacao.conteudo_linha_antestexto(wl_conteudolinha, "R$", True)
                wl_contlinha = Trim(wl_contlinha)
                wl_contlinha = RotinasImportacao.ultimo_bloco(wl_contlinha)
                ' Keeps only digits, dots and commas from the last block before "R$". Dots, the
                ' thousands separators, are then removed before the value is stored.
                wl_contlinha = RotinasImportacao.conteudo_linha_enquanto_cadeia(wl_contlinha, "01234567890.,")
                ' For a last block of 45.300,00 the filter keeps it whole and dropping the dots
                ' stores 45300,00; an empty result adds no row.
                If wl_contlinha <> "" Then
                    wl_contlinha = wl_contlinha.Replace(".", "")
                    dsImportaMemoria.coberturas.Rows.Add()
                    ' Rows(Count - 1) addresses the row Add has just appended, so each coverage
                    ' found becomes one new row.
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = wl_id_importacao
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wl_contlinha
                End If
            End If
            '
            '
            '
            'RCFV - DANOS MATERIAIS      R$                              1.000.000,00
            '
            nr = RotinasImportacao.verifica_linha_texto_2(TextBox1, "RCFV - DANOS MATERIAIS", "RCF-V DANOS MATERIAIS")
            ' verifica_linha_texto_2 accepts either spelling of the label. Unlike the main
            ' coverage, the amount after R$ keeps its thousands dots, so 1.000.000,00 is stored as
            ' written.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr)
                wl_conteudolinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "R$")
                wl_conteudolinha = Trim(wl_conteudolinha)
                wl_conteudolinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 1)

                ' An empty amount or exactly 0,00 adds no row, so coverages the proposal leaves at
                ' zero are absent from coberturas.
                If wl_conteudolinha <> "" And wl_conteudolinha <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wl_conteudolinha
                End If
                '
            End If


            '
            '
            '
            'RCFV - DANOS CORPORAIS      R$                              1.000.000,00

            nr = RotinasImportacao.verifica_linha_texto_2(TextBox1, "RCFV - DANOS CORPORAIS", "RCF-V DANOS CORPORAIS")

            ' Same extraction as the material damage block, stored under id_importacao 6.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr)
                wl_conteudolinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "R$")
                wl_conteudolinha = Trim(wl_conteudolinha)
                wl_conteudolinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 1)

                If wl_conteudolinha <> "" And wl_conteudolinha <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wl_conteudolinha
                End If
                '
            End If
            '
            '


            '
            '
            'ACIDENTES PESSOAIS PASSAGEIROS R$                              1.000.000,00

            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "ACIDENTES PESSOAIS PASSAGEIROS")

            ' Stored under id_importacao 7; only one spelling of this label is searched.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr)
                wl_conteudolinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "R$")
                wl_conteudolinha = Trim(wl_conteudolinha)
                wl_conteudolinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 1)

                If wl_conteudolinha <> "" And wl_conteudolinha <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wl_conteudolinha
                End If
                '
            End If
            '
            '
            'DANOS MORAIS E ESTÉTICOS    R$                             50.000,00

            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "DANOS MORAIS E ESTÉTICOS")
            ' Stored under id_importacao 10, with the same empty and 0,00 rule.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr)
                wl_conteudolinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudolinha, "R$")
                wl_conteudolinha = Trim(wl_conteudolinha)
                wl_conteudolinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 1)

                If wl_conteudolinha <> "" And wl_conteudolinha <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wl_conteudolinha
                End If
                '
            End If

            '
            '
            '
            stImporta.confirma = True
            ' confirma is set only on this path; a caught exception returns False without touching
            ' it.
            Return True
            '
            '
        Catch ex As Exception
            ' The exception is discarded, so the caller sees only False and cannot tell which
            ' field failed.
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Builds the payment plan and premium figures from the same TextBox1 text: one cab_parcelas
    ''' row, one parcelas row per instalment and one premios row. Returns False when the payment
    ''' section is missing or blank, or when an exception occurs.
    ''' </summary>
    Function carregar_financeiro_PORTO_AZUL_2021() As Boolean

        Try
            '
            Dim i As Integer
            Dim nr As Integer

            '
            Dim wl_contlinha As String
            Dim wl_conteudolinha As String

            '
            Dim wc_descontocorretor As String
            '
            Dim wc_iofpadrao As Single
            '
            Dim wc_idpagamento_1 As Integer
            Dim wc_idpagamento_demais As Integer
            Dim wc_valor As Single
            Dim wc_qtd As Integer
            '
            Dim wc_datainicio As Date


            wc_descontocorretor = ""
            ' The IOF percentage comes from frmFinanceiroSeguroPL.wn_iofpadrao and is only used in
            ' the card branch of the premium calculation.
            wc_iofpadrao = frmFinanceiroSeguroPL.wn_iofpadrao

            Dim wc_valores As String
            '
            Dim wc_codigobandeira As String
            '
            '
            Dim wc_codautorizacao As String


            wc_valores = ""
            wc_codigobandeira = ""
            wc_codautorizacao = ""
            '
            '
            '            
            wc_datainicio = Today
            '
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "VIGÊNCIA")
            ' Due dates count from the vigência start, read exactly as in the proposal method;
            ' with the label or date missing, today's date is used.
            If nr <> 0 Then
                wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + 1)
                wl_contlinha = RotinasImportacao.ultimo_bloco(wl_conteudolinha)
                '   
                If IsDate(wl_contlinha) Then
                    wc_datainicio = CDate(wl_contlinha)
                End If
                '
            End If
            '
            '
            'FORMA DE PAGAMENTO
            'Número de Parcelas Forma de Pagamento
            '1                  BOLETO PORTO SEGURO
            nr = RotinasImportacao.verifica_linha_texto(TextBox1, "FORMA DE PAGAMENTO")
            Dim wl_conteudo_parcelamento As String = ""

            If nr <> 0 Then
                ' The label's line and the fifty after it are concatenated with single spaces into
                ' one string, so every search below looks across all of them regardless of line
                ' breaks; without the label the string stays empty.
                For i = 0 To 50
                    wl_conteudolinha = RotinasImportacao.conteudo_linha(TextBox1, nr + i)

                    wl_conteudo_parcelamento = wl_conteudo_parcelamento & " " & wl_conteudolinha
                Next
            End If
            '
            '
            '
            wl_conteudo_parcelamento = Trim(wl_conteudo_parcelamento)
            ' A blank section ends the import with False before any financial row is added.
            If wl_conteudo_parcelamento = "" Then
                Return False
            End If
            '
            '
            wc_idpagamento_1 = 3
            ' Payment id 3 is the default; DÉBITO or DEBITO anywhere in the section sets 1,
            ' otherwise the credit card wording sets 5. Debit is checked first, so a section
            ' mentioning both gives 1.
            wc_idpagamento_demais = 3
            wc_qtd = 1
            wc_valor = 0
            '
            If RotinasImportacao.verificar_texto_existe_string_2(wl_conteudo_parcelamento, "DÉBITO", "DEBITO") Then
                wc_idpagamento_1 = 1
                wc_idpagamento_demais = 1
            Else
                If RotinasImportacao.verificar_texto_existe_string_2(wl_conteudo_parcelamento, "CARTÃO DE CRÉDITO", "CARTAO DE CREDITO") Then
                    wc_idpagamento_1 = 5
                    wc_idpagamento_demais = 5
                End If
            End If
            '
            '
            wl_contlinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudo_parcelamento, "Parcelas Forma de Pagamento")
            ' The instalment count is the first block after the column header, reduced with the
            ' digit set; for a block of 10 it gives 10, and with nothing found wc_qtd stays 1.
            wl_contlinha = Trim(wl_contlinha)
            wl_contlinha = RotinasImportacao.bloco_da_linha(wl_contlinha, 1)
            wl_contlinha = RotinasImportacao.conteudo_linha_enquanto_cadeia(wl_contlinha, "0123456789")
            If wl_contlinha <> "" Then
                wc_qtd = wl_contlinha
            End If
            '
            '
            wl_contlinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudo_parcelamento, "R$")
            ' The instalment amount is the first block after the first R$ in the section; a
            ' non-numeric block leaves wc_valor at 0.
            wl_contlinha = Trim(wl_contlinha)
            wl_contlinha = RotinasImportacao.bloco_da_linha(wl_contlinha, 1)
            If IsNumeric(wl_contlinha) Then
                wc_valor = wl_contlinha
            End If
            '
            '
            If wc_idpagamento_1 = 1 Or wc_idpagamento_demais = 1 Then
                'adc bank   Tipo da Conta    Conta   Código Conta Corretura

                wl_contlinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudo_parcelamento, "ADC")
                ' For debit, the bank code is the first block after ADC, kept only when numeric.
                wl_contlinha = Trim(wl_contlinha)
                wl_contlinha = RotinasImportacao.bloco_da_linha(wl_contlinha, 1)
                If wl_contlinha <> "" Then
                    If IsNumeric(wl_contlinha) Then
                        wc_banco = wl_contlinha
                    End If
                End If
                '
                '
                wl_contlinha = RotinasImportacao.conteudo_linha_entretexto(wl_conteudo_parcelamento, "Titular", "Tipo Banco")
                ' Agency and account are the first and last blocks of the text between Titular and
                ' Tipo Banco.
                wl_contlinha = Trim(wl_contlinha)
                wc_agencia = RotinasImportacao.bloco_da_linha(wl_contlinha, 1)
                wc_conta = RotinasImportacao.ultimo_bloco(wl_contlinha)
                '
                '   
                wl_contlinha = RotinasImportacao.conteudo_linha_entretexto(wl_conteudo_parcelamento, "Conta", "CPF/CNPJ do Titular")
                ' The holder document is told apart by length: a masked CPF such as 000.000.000-00
                ' has 14 characters and gives pessoa F, a masked CNPJ has 18 and gives J; any
                ' other length leaves wc_pessoa and wc_cpfcnpj as they were.
                wl_contlinha = Trim(wl_contlinha)
                '
                If Len(wl_contlinha) = 14 Then
                    wc_pessoa = "F"
                    wc_cpfcnpj = wl_contlinha
                Else
                    If Len(wl_contlinha) = 18 Then
                        wc_pessoa = "J"
                        wc_cpfcnpj = wl_contlinha
                    End If
                End If
                '
            End If
            '
            '
            Dim wc_totalparcelas As Single = 0
            Dim wc_codbandeira As Integer = 1
            ' No card details are read, so card instalments get wc_codbandeira 1 and empty card
            ' number and expiry.
            If wc_idpagamento_1 = 5 Or wc_idpagamento_demais = 5 Then
                '
                'Código Autorização Numero do Cartão Codigo da Bandeira Data de Validade
                '
                '
            End If
            '
            dsImportaMemoria.cab_parcelas.Rows.Add()
            '

            Dim wc_venciparcela As Date
            Dim wc_idpagamento As Integer


            ' cab_parcelas is also addressed through Rows(0), so it must be empty on entry for the
            ' header just added to be the one filled.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = wc_qtd
            End With

            ' The total is count times instalment amount, rounded to cents: 4 × 250,50 gives
            ' 1002,00. It feeds only the card premium calculation below.
            wc_totalparcelas = wc_qtd * wc_valor
            wc_totalparcelas = Math.Round(wc_totalparcelas, 2)

            ' One parcelas row per instalment, all with the same wc_valor. Only the first uses
            ' wc_idpagamento_1; each later one is due i - 1 months after the start, so the third
            ' falls two months later on the same day, or the month's last day when that day does
            ' not exist.
            For i = 1 To dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas")
                '
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    'defini o idpagamento
                    wc_idpagamento = IIf(i = 1, wc_idpagamento_1, wc_idpagamento_demais)
                    'defini o vencimento
                    wc_venciparcela = IIf(i = 1, wc_datainicio, wc_datainicio.AddMonths(i - 1))
                    '
                    .Item("valor") = wc_valor
                    '
                    .Item("vencimento") = wc_venciparcela
                    '
                    .Item("id_formapag") = wc_idpagamento
                    '
                    Select Case wc_idpagamento
                        ' Debit rows copy the bank, agency, account and holder values gathered in
                        ' the ADC block above.
                        Case 1
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                            '
                        Case 3

                        ' Card rows get the fixed flag code and blank card number and expiry; id 3
                        ' rows carry no extra columns.
                        Case 5
                            .Item("codbandeira") = wc_codbandeira
                            .Item("ncartao") = ""
                            .Item("validadecartao") = ""
                    End Select
                    '
                End With
            Next
            '
            'PRÊMIO LÍQUIDO
            'CUSTO DA APÓLICE
            'Adicional Parcelamento
            'Prêmio Total
            'Descontos Comerciais Prêmio Líquido
            'Prêmio Bruto  IOF  Encargos Juros

            '
            '
            wc_idpagamento = 1
            'Prêmio Total     R$       COMISSÃO CORRETOR:
            '
            '
            'IOF      R$      NÚMERO DA FATURA:
            'Forma de Pagamento:       DÉBITO EM CONTA CORRENTE


            dsImportaMemoria.premios.Rows.Add()
            ' premios is also filled through Rows(0) and needs to start empty; the AcceptChanges
            ' after this block marks the row Unchanged, so GetChanges on the table will not return
            ' it.
            With dsImportaMemoria.premios.Rows(0)
                'ADICIONAL DE PARCELAMENTO
                .Item("adicional") = 0
                'buscando informação no txt
                wl_conteudolinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudo_parcelamento, "Prêmio Total")
                wl_conteudolinha = Trim(wl_conteudolinha)
                ' adicional is read only when the first block after Prêmio Total is R$; the next
                ' block is then stored as text unless it is 0,00, which leaves 0.
                wl_contlinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 1)
                '
                If wl_contlinha = "R$" Then
                    wl_contlinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 2)
                    If wl_contlinha <> "0,00" Then
                        .Item("adicional") = Trim(wl_contlinha)
                    End If
                End If
                '
                .Item("custoapolice") = 0
                '
                .Item("premioliquido") = 0
                'buscando informação no txt
                wl_conteudolinha = RotinasImportacao.conteudo_linha_apostexto(wl_conteudo_parcelamento, "Encargos Juros")
                ' premioliquido is read the same way after Encargos Juros, and is replaced below
                ' when the card wording is present.
                wl_conteudolinha = Trim(wl_conteudolinha)
                wl_contlinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 1)
                '
                If wl_contlinha = "R$" Then
                    wl_contlinha = RotinasImportacao.bloco_da_linha(wl_conteudolinha, 2)
                    If wl_contlinha <> "0,00" Then
                        .Item("premioliquido") = Trim(wl_contlinha)
                    End If
                End If
                '
                If RotinasImportacao.verificar_texto_existe_string(wl_conteudo_parcelamento, "CARTÃO DE CRÉDITO PORTO SEGURO") Then
                    ' For the card wording the net premium is derived from the instalment total
                    ' instead: custoapolice and adicional plus their IOF are subtracted and the
                    ' rest is divided by 1 + IOF/100. With a total of 1100,00, no adicional and
                    ' 10% IOF this gives 1100 / 1,10 = 1000,00; custoapolice is 0 here, so its
                    ' term subtracts nothing.
                    Dim wl_premioliquidosemiof As Single = 0
                    wl_premioliquidosemiof = wc_totalparcelas
                    '
                    wl_premioliquidosemiof = wl_premioliquidosemiof - (.Item("custoapolice") + ((.Item("custoapolice") * wc_iofpadrao) / 100))
                    '
                    If .Item("adicional") <> 0 Then
                        ' With adicional 50,00 at 10% IOF, 55,00 is removed before the division.
                        wl_premioliquidosemiof = wl_premioliquidosemiof - (.Item("adicional") + ((.Item("adicional") * wc_iofpadrao) / 100))
                    End If
                    wl_premioliquidosemiof = wl_premioliquidosemiof / (1 + (wc_iofpadrao / 100))
                    '
                    .Item("premioliquido") = Math.Round(wl_premioliquidosemiof, 2)
                End If
                '
                .Item("iof") = 0
                'buscando informação no txt
                If RotinasImportacao.verificar_texto_existe_string(wl_conteudo_parcelamento, "CARTÃO DE CRÉDITO PORTO SEGURO") Then
                    ' The card IOF is recomputed from the values just set, so it must follow the
                    ' premioliquido step: 1000,00 at 10% gives 100,00.
                    .Item("iof") = ((.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * wc_iofpadrao) / 100
                Else
                    ' Otherwise IOF is the last block before Prêmio Líquido in the section, kept
                    ' only when numeric and not 0,00.
                    wl_conteudolinha = RotinasImportacao.conteudo_linha_antestexto(wl_conteudo_parcelamento, "Prêmio Líquido", True)
                    wl_conteudolinha = Trim(wl_conteudolinha)
                    wl_contlinha = RotinasImportacao.ultimo_bloco(wl_conteudolinha)
                    '
                    If wl_contlinha <> "0,00" Then
                        If IsNumeric(wl_contlinha) Then
                            .Item("iof") = RotinasImportacao.my_trim(wl_contlinha)
                        End If
                    End If
                End If
                '
                .Item("descontocorretor") = 0
            End With
            '
            dsImportaMemoria.premios.AcceptChanges()

            '
            stImporta.confirma = True
            ' As in the proposal method, confirma is set only when every step ran without an
            ' exception.
            Return True
        Catch ex As Exception
            ' Rows added to cab_parcelas, parcelas or premios before a failure stay in the
            ' dataset.
            Return False
        End Try
    End Function
    '
    '


End Class
