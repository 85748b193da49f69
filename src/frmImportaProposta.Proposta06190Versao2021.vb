' Reads the proposal text pasted into TextBox1 and copies it into dsImportaMemoria: one seguro row
' with term, vehicle, proposal type, doors and deductible, followed by one coverages row per value
' found. Fields are found by searching for an anchor label, then reading lines at fixed offsets
' from it and picking whitespace-separated blocks by position with the form's text helpers.
' stImporta supplies descricaoseguro and tipoproposta and receives confirma. The seguro part must
' run first, because the coverage part reuses nlinha and leaves the seguro row alone.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.BandedGrid
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after every step has run and stImporta.confirma has been set, or False if any
    ''' call throws; rows already added before an exception stay in the dataset.
    ''' </summary>
    Public Function carregar_proposta_06190_2021() As Boolean
        Try
            'Renovação Tokio Marine - Compra de Proposta - Hr: 11:24:25
            'Proposta 1.471.114-8.
            'Cliente
            'Parcela 01/00 R$ 312,23
            'Parcela 02/00 R$ 312,23
            'Parcela 03/00 R$ 312,23,03 3,12.23% 312,23
            'Parcela 04/00 R$ 312,23
            'Parcela 05/00 R$ 312,23
            'Parcela 06/00 R$ 312,24
            'Prêmio R$ 1.873,39
            'Valor Segurado R$ 86.700,00
            'VigênciA 21/07/2020 a 21/07/2021.
            '- Associado
            '- Gerente Congênere Seguradora Consórcio SÓ R$-512 CARRO MODELO COM GNV
            'PÁGINA1/3 Proposta: 1.471.114-8 gerado em 21/07/2020 às 11:22:06 MM (2) RENOVAÇÃO COM SINISTRO
            '01/03/2021 - Veículo BÁSICO SUZUKI / GRAND VITARA 2.0 4X2 16V GASOLINA 4P MECANICO
            '(VMR) 86.700,00 | | 3.270,00              R$ 312,24
            '- Veículo Código Fipe
            '- Proprietário Chassi
            'Fab./Mod. 2000 /2000
            'ResidSim Tipo Nao Limitado
            'CUI/VRC
            'R$ 318.310,00/R$ 90.000,00/ Cias: TOKIO MARINE
            'Não Informado
            'RCF-V - Danos - Matérias
            'RCF-V - Danos - Corporais R$85.000,00
            'RCF-V - Danos - Morais R$500,00
            'APP - Morte (por passageiro) R$45.000,00 1
            'APP - Invalidez permanente (por passageiro) R$45.000,00 1
            'Assistência em viagens Passageiro km
            'Carro Reserva 1 dias
            'Chaveiro 150,00
            'Remoção Prestador Próprio
            'Socorro Mecânico Prestador Próprio
            'Táxi 100,00
            'Antiguidade
            'Locais Presumidos
            'Não Informados Kitgás Sim
            'Provável Utilização 300km/dia ou 9000km/mês Blindado não
            'Rastreadora R$ 1.676,73R$ 1.873,39
            'Legenda

            Dim campo, variavel, variavel2 As String

            ' nlinha holds the line index found by the search helpers, with 0 meaning "not found";
            ' every later read such as nlinha + 2 is relative to that anchor, so a shifted layout
            ' moves every field.
            Dim nlinha As Integer

            campo = ""
            ' Rows.Add() appends a row with default values, but the With block below works on
            ' Rows(0), which is the new row only when the seguro table was empty before this call.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                ' The three headings are tried in this order, and the first one found wins; campo
                ' keeps the text after "Sinistro" when that word is present, otherwise the text
                ' after the heading word, so its first block is the start date.
                nlinha = verifica_linha_texto(TextBox1, "Renovação Tokio")
                If nlinha <> 0 Then
                    campo = Trim(conteudo_linha(TextBox1, nlinha))
                    If verificar_texto_existe_string(campo, "Sinistro") Then
                        campo = conteudo_linha_apostexto(campo, "Sinistro")
                    Else
                        campo = conteudo_linha_apostexto(campo, "Tokio")
                    End If
                Else
                    nlinha = verifica_linha_texto(TextBox1, "Renovação Congênere")
                    If nlinha <> 0 Then
                        campo = Trim(conteudo_linha(TextBox1, nlinha))
                        If verificar_texto_existe_string(campo, "Sinistro") Then
                            campo = conteudo_linha_apostexto(campo, "Sinistro")
                        Else
                            campo = conteudo_linha_apostexto(campo, "Congênere")
                        End If
                    Else
                        nlinha = verifica_linha_texto(TextBox1, "Seguro Novo")
                        If nlinha <> 0 Then
                            campo = Trim(conteudo_linha(TextBox1, nlinha))
                            If verificar_texto_existe_string(campo, "Sinistro") Then
                                campo = conteudo_linha_apostexto(campo, "Sinistro")
                            Else
                                campo = conteudo_linha_apostexto(campo, "Novo")
                            End If
                        End If
                    End If
                End If
                ' All vehicle fields depend on one of the three headings being found; without one,
                ' only the type, number, description, doors, deductible and fixed defaults below
                ' are filled.
                If nlinha <> 0 Then
                    'data de inicio da vigência deste seguro
                    variavel = bloco_da_linha(campo, 1)
                    ' IsDate guards CDate, so a block that is not a date leaves the column at its
                    ' default instead of throwing.
                    If IsDate(variavel) = True Then .Item("dtiniciovig") = CDate(variavel)
                    'data final do seguro
                    'necessario verificar se existe esta coluna
                    variavel = bloco_da_linha(campo, 3)
                    If IsDate(variavel) = True Then .Item("dtfinalvig") = CDate(variavel)
                    'placa do auto
                    variavel = bloco_da_linha(campo, 5)
                    variavel = Trim(variavel)
                    ' Block 5 is taken as the plate only when it is 7 or 8 characters; a
                    ' 7-character plate like "ABC1234" becomes "ABC-1234". With a plate, the
                    ' chassis is block 6 and the year block 7. Without one, block 5 itself is
                    ' tested as a 17-character chassis and the year moves to block 6.
                    If Len(variavel) = 7 Or Len(variavel) = 8 Then
                        If Len(variavel) = 7 Then
                            variavel = Mid(variavel, 1, 3) & "-" & Mid(variavel, 4, 4)
                        End If
                        .Item("placa") = variavel
                        variavel = bloco_da_linha(campo, 6)
                        variavel = Trim(variavel)
                        If Len(variavel) = 17 Then .Item("chassi") = variavel
                        variavel = bloco_da_linha(campo, 7)
                        variavel = Trim(variavel)
                        ' Only a 4-character numeric year is accepted, and the same value fills
                        ' both fabrication and model year.
                        If Len(variavel) = 4 Then
                            If IsNumeric(variavel) Then
                                .Item("anofab") = variavel
                                .Item("anomod") = variavel
                            End If
                        End If
                    Else
                        If Len(variavel) = 17 Then .Item("chassi") = variavel
                        variavel = bloco_da_linha(campo, 6)
                        variavel = Trim(variavel)
                        If Len(variavel) = 4 Then
                            If IsNumeric(variavel) Then
                                .Item("anofab") = variavel
                                .Item("anomod") = variavel
                            End If
                        End If
                    End If

                    ' The second line below the anchor holds the zero-km flag in block 3 and the
                    ' passenger count in block 2; upper-casing lets "sim" and "Sim" both set
                    ' zerovf.
                    campo = Trim(conteudo_linha(TextBox1, nlinha + 2))
                    variavel = bloco_da_linha(campo, 3)
                    variavel = UCase(variavel)
                    If Mid(variavel, 1, 1) = "S" Then
                        'tem zero km
                        .Item("zerovf") = True
                    Else
                        .Item("zerovf") = False
                    End If
                    'numero de passageiros
                    variavel = bloco_da_linha(campo, 2)
                    variavel = my_trim(variavel)
                    If IsNumeric(variavel) Then .Item("passageiros") = Val(variavel)
                    ' "FLEX" in the description wins with code 8; otherwise the whole line is
                    ' searched for Gasolina, Álcool, Alcool and Diesel in that order, and the
                    ' first hit sets the code, while no hit leaves combustivel unset.
                    If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                        .Item("combustivel") = 8
                    Else
                        'combustivel (1-alcool, 2-gasolina, 3-diesel)
                        variavel = bloco_da_linha(campo, 2)
                        variavel = my_trim(variavel)
                        campo = my_trim(conteudo_linha(TextBox1, nlinha + 2))
                        If verificar_texto_existe_string(campo, "Gasolina") Then
                            .Item("combustivel") = 2
                        ElseIf verificar_texto_existe_string(campo, "Álcool") Then
                            .Item("combustivel") = 1
                        ElseIf verificar_texto_existe_string(campo, "Alcool") Then
                            .Item("combustivel") = 1
                        ElseIf verificar_texto_existe_string(campo, "Diesel") Then
                            .Item("combustivel") = 3
                        End If
                    End If
                    ' Both fuel branches leave campo holding line nlinha + 2, so the FIPE code is
                    ' always read from that line's last block.
                    variavel = ultimo_bloco(campo)
                    'codigo fipe
                    variavel = conteudo_string_caracteres_validos(variavel, "0123456789")
                    If IsNumeric(variavel) Then
                        .Item("codigofipe") = variavel
                    End If

                    ' The bonus class is read only for renewals, from the fifth line below the
                    ' anchor. The last block is dropped and the last block of what remains is
                    ' taken, so "a b 7 c" yields "7"; values above 10 are discarded.
                    If stImporta.tipoproposta = "R" Then
                        'bonus
                        campo = Trim(conteudo_linha(TextBox1, nlinha + 5))
                        variavel = ultimo_bloco(campo)
                        variavel = Trim(variavel)
                        variavel = conteudo_linha_antestexto(campo, variavel, True)
                        variavel = Trim(variavel)
                        variavel = ultimo_bloco(variavel)
                        If IsNumeric(variavel) Then
                            If Val(variavel) <= 10 Then
                                .Item("bonus") = Val(variavel)
                            End If
                        End If
                    End If

                    ' Defaults are set first, so the flags change only when the fourth line below
                    ' the anchor has a block starting with S or s: block 2 for armoured, block 3
                    ' for the gas kit (code 2).
                    .Item("blindadovf") = False
                    .Item("kitgas") = 1
                    campo = Trim(conteudo_linha(TextBox1, nlinha + 4))

                    variavel = bloco_da_linha(campo, 2)
                    If Mid(variavel, 1, 1) = "S" Or Mid(variavel, 1, 1) = "s" Then
                        .Item("blindadovf") = True
                    End If

                    variavel = bloco_da_linha(campo, 3)
                    If Mid(variavel, 1, 1) = "S" Or Mid(variavel, 1, 1) = "s" Then
                        .Item("kitgas") = 2
                    End If

                End If
                ' Maps the proposal letter to the stored code (N=1, R=2, E=3); any other letter
                ' leaves tipoproposta unset.
                Select Case stImporta.tipoproposta
                    Case "N"
                        .Item("tipoproposta") = 1
                    Case "R"
                        .Item("tipoproposta") = 2
                    Case "E"
                        .Item("tipoproposta") = 3
                End Select

                ' The proposal number is the last block of the "Negócio:" line; a value longer
                ' than 25 characters is dropped instead of stored.
                nlinha = verifica_linha_texto(TextBox1, "Negócio:")
                If nlinha <> 0 Then
                    campo = my_trim(conteudo_linha(TextBox1, nlinha))
                    campo = ultimo_bloco(campo)
                    If Len(campo) <= 25 Then
                        .Item("nproposta") = campo
                    End If
                End If
                ' Policy and endorsement numbers start empty for an imported proposal, and the
                ' full description is kept for the door and fuel searches.
                .Item("napolice") = ""
                .Item("nendosso") = ""
                .Item("descr") = stImporta.descricaoseguro
                campo = my_trim(stImporta.descricaoseguro)
                ' Door count is a plain substring test tried in the order 4P, 2P, 5P, 3P, so the
                ' first hit wins even inside a longer word; no hit leaves portas unset.
                If verificar_texto_existe_string(campo, "4P") Then
                    .Item("portas") = 4
                Else
                    If verificar_texto_existe_string(campo, "2P") Then
                        .Item("portas") = 2
                    Else
                        If verificar_texto_existe_string(campo, "5P") Then
                            .Item("portas") = 5
                        Else
                            If verificar_texto_existe_string(campo, "3P") Then
                                .Item("portas") = 3
                            End If
                        End If
                    End If
                End If
                ' Defaults of type 1 and value 0 hold unless the "(VMR)" line exists. The
                ' deductible text is read four lines below it: BÁSICA/BASICA gives 1, REDUZIDA
                ' gives 11, a bare "---" gives 9, otherwise the first matching percentage gives
                ' codes 2 to 8.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                nlinha = verifica_linha_texto(TextBox1, "(VMR)")
                If nlinha <> 0 Then
                    campo = my_trim(conteudo_linha(TextBox1, nlinha + 4))
                    If verificar_texto_existe_string_2(campo, "BÁSICA", "BASICA") Then
                        .Item("tipofranquia") = 1
                    ElseIf verificar_texto_existe_string(campo, "REDUZIDA") Then
                        .Item("tipofranquia") = 11
                    Else
                        variavel = ultimo_bloco(campo)
                        variavel = Trim(variavel)
                        If variavel = "---" Or Trim(campo) = "---" Then
                            .Item("tipofranquia") = 9
                        Else
                            'tipofranquia
                            Select Case True
                                Case verificar_texto_existe_string(campo, "0,25")
                                    .Item("tipofranquia") = 2
                                Case verificar_texto_existe_string(campo, "0,50")
                                    .Item("tipofranquia") = 3
                                Case verificar_texto_existe_string(campo, "0,75")
                                    .Item("tipofranquia") = 4
                                Case verificar_texto_existe_string(campo, "1,25")
                                    .Item("tipofranquia") = 5
                                Case verificar_texto_existe_string(campo, "1,50")
                                    .Item("tipofranquia") = 6
                                Case verificar_texto_existe_string(campo, "1,75")
                                    .Item("tipofranquia") = 7
                                Case verificar_texto_existe_string(campo, "2,00")
                                    .Item("tipofranquia") = 8
                            End Select
                        End If
                    End If
                    ' For the deductible value, a numeric last block is used as it is. A
                    ' non-numeric last block is stepped over to the block before it, and an empty
                    ' line falls back to the text before "(". The result is stored only if
                    ' IsNumeric accepts it under the current culture's separators.
                    variavel = ultimo_bloco(campo)
                    variavel = Trim(variavel)
                    If variavel <> "" Then
                        If IsNumeric(variavel) = False Then
                            variavel = conteudo_linha_antestexto(campo, variavel, True)
                            variavel = Trim(variavel)
                            variavel = ultimo_bloco(variavel)
                        Else

                        End If
                    Else
                        variavel = conteudo_linha_antestexto(campo, "(", True)
                        variavel = Trim(variavel)
                    End If
                    If IsNumeric(variavel) Then
                        .Item("vlfranquia") = variavel
                    End If
                End If


                ' Use type and tracker are written as fixed values, since the text is not read for
                ' them.
                .Item("tipouso") = ""
                .Item("rastreador") = 1


            End With

            ' variavel2 starts as "100,00", so the vehicle coverage row gets that value whenever
            ' no numeric value can be read from the vehicle line.
            variavel2 = "100,00"
            Dim valor_inicial_VMR = False
            nlinha = verifica_linha_texto(TextBox1, "|")
            If nlinha <> 0 Then
                If nlinha <= 10 Then
                    nlinha = verifica_linha_texto_apartirdalinha(TextBox1, "|", 10)
                    If nlinha <> 0 Then
                        valor_inicial_VMR = True
                    End If
                End If
            End If

            nlinha = verifica_linha_texto(TextBox1, "(VMR)")

            If nlinha <> 0 Then


                ' Line nlinha + 2 is read later. When the flag is set, that is the line after
                ' "(VMR)". Otherwise it is two lines below the first "|" from five lines above
                ' "(VMR)", or the "(VMR)" line itself when no such "|" exists. No "(VMR)" leaves
                ' nlinha at 0 and skips all coverages.
                If valor_inicial_VMR = True Then
                    nlinha = nlinha - 1
                Else
                    nlinha = verifica_linha_texto_apartirdalinha(TextBox1, "|", nlinha - 5)
                    If nlinha = 0 Then
                        nlinha = verifica_linha_texto(TextBox1, "(VMR)")
                        nlinha = nlinha - 2
                    End If
                End If
            End If

            If nlinha <> 0 Then
                'veículo
                variavel = Trim(conteudo_linha(TextBox1, nlinha + 2))
                ' A vehicle line starting with "Não" skips the vehicle coverage and every RCF-V
                ' and APP coverage below.
                If Mid(variavel, 1, 3) <> "Não" Then
                    variavel2 = "100,00"
                    'valor do veículo
                    variavel = ultimo_bloco(variavel)
                    variavel = Trim(conteudo_linha_enquanto_cadeia(variavel, "0123456789,."))
                    If Trim(variavel) <> "" Then
                        If IsNumeric(variavel) Then
                            variavel2 = variavel
                        End If
                    End If
                    ' Each coverage is appended as a new row, and Rows.Count - 1 addresses that
                    ' row; id_importacao codes are 1 vehicle, 5 material, 6 bodily, 10 moral, 7
                    ' APP death and 8 APP disability.
                    dsImportaMemoria.coberturas.Rows.Add()
                    With dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)
                        'cobertura veiculo
                        .Item("id_importacao") = 1
                        .Item("valor") = variavel2
                    End With

                    ' Each RCF-V and APP coverage follows the same steps: find the line by its
                    ' exact label, keep the text after "R$", and take its first block. The row is
                    ' skipped when that block is empty, "0,00" or not numeric. For example, "RCF-V
                    ' - Danos Corporais R$85.000,00" yields "85.000,00" under code 6.
                    nlinha = verifica_linha_texto(TextBox1, "RCF-V - Danos Materiais")
                    If nlinha <> 0 Then
                        variavel = conteudo_linha(TextBox1, nlinha)
                        variavel = Trim(conteudo_linha_apostexto(variavel, "R$"))
                        variavel = bloco_da_linha(variavel, 1)
                        If Trim(variavel) <> "" And variavel <> "0,00" Then
                            If IsNumeric(variavel) Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                With dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)
                                    'coberturas materiais
                                    .Item("id_importacao") = 5
                                    .Item("valor") = variavel
                                End With
                            End If
                        End If
                    End If
                    ' The lookup restarts from the top of the text for each label, so the order of
                    ' these blocks does not depend on the order of lines in the proposal.
                    nlinha = verifica_linha_texto(TextBox1, "RCF-V - Danos Corporais")
                    If nlinha <> 0 Then
                        variavel = conteudo_linha(TextBox1, nlinha)
                        variavel = Trim(conteudo_linha_apostexto(variavel, "R$"))
                        variavel = bloco_da_linha(variavel, 1)
                        If Trim(variavel) <> "" And variavel <> "0,00" Then
                            If IsNumeric(variavel) Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                With dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)
                                    'cobertura corporais
                                    .Item("id_importacao") = 6
                                    .Item("valor") = variavel
                                End With
                            End If
                        End If
                    End If
                    nlinha = verifica_linha_texto(TextBox1, "RCF-V - Danos Morais")
                    If nlinha <> 0 Then
                        variavel = conteudo_linha(TextBox1, nlinha)
                        variavel = Trim(conteudo_linha_apostexto(variavel, "R$"))
                        variavel = bloco_da_linha(variavel, 1)
                        If Trim(variavel) <> "" And variavel <> "0,00" Then
                            If IsNumeric(variavel) Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                With dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)
                                    'morais
                                    .Item("id_importacao") = 10
                                    .Item("valor") = variavel
                                End With
                            End If
                        End If
                    End If

                    'morte passageiro
                    nlinha = verifica_linha_texto(TextBox1, "APP - Morte (por passageiro)")
                    If nlinha <> 0 Then
                        variavel = conteudo_linha(TextBox1, nlinha)
                        variavel = Trim(conteudo_linha_apostexto(variavel, "R$"))
                        variavel = bloco_da_linha(variavel, 1)
                        If Trim(variavel) <> "" And variavel <> "0,00" Then
                            If IsNumeric(variavel) Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                With dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)
                                    'morte passageiro
                                    .Item("id_importacao") = 7
                                    .Item("valor") = variavel
                                End With
                            End If
                        End If
                    End If

                    nlinha = verifica_linha_texto(TextBox1, "APP - Invalidez permanente (por passageiro)")
                    If nlinha <> 0 Then
                        variavel = conteudo_linha(TextBox1, nlinha)
                        variavel = Trim(conteudo_linha_apostexto(variavel, "R$"))
                        variavel = bloco_da_linha(variavel, 1)
                        If Trim(variavel) <> "" And variavel <> "0,00" Then
                            If IsNumeric(variavel) Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                With dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)
                                    'invalidez  pessoal
                                    .Item("id_importacao") = 8
                                    .Item("valor") = variavel
                                End With
                            End If
                        End If
                    End If
                End If
            End If

            ' confirma is set only here, after every step has finished without an exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Any failure returns False without clearing rows already added, and
            ' stImporta.confirma is left as it was.
            Return False
        End Try
    End Function
End Class
