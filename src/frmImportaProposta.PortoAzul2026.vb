' Parses the plain text held in TextBox1 into in-memory dataset tables: the client function fills
' cliente, endereco, fones and internet, and the proposal function fills seguro and coberturas.
' Both find a label line with verifica_linha_texto, treat 0 as "label absent", and read values at
' fixed line offsets above or below it, so the code depends on the exact line layout of the text.
' stImporta.pessoa, nomecliente and descricaoseguro must be set before the calls. Each function
' sets stImporta.confirma and returns True when no exception occurs. On an exception it returns
' False, and any rows already added stay in the dataset.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the client record from stImporta and the text, then adds at most one address row, one
    ''' phone row and one e-mail row, each only when its label is found.
    ''' </summary>
    Public Function carregar_cliente_PORTO_AZUL_2026() As Boolean
        Try
            Dim nrlinha As Integer
            Dim nomelinha As String
            Dim linha As String
            Dim linha2 As String
            Dim teste As Boolean
            teste = False

            ' After the Add, the With block writes Rows(0), which is the row just added only when
            ' cliente was empty beforehand.
            dsImportaMemoria.cliente.Rows.Add()

            With dsImportaMemoria.cliente.Rows(0)
                ' -1 is the value stored for ecivil, which this import never fills from the text.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then
                    ' The line after "Nascimento" holds the birth date as its first block and the
                    ' CPF as its last. The CPF is kept only at 14 characters, the formatted
                    ' length, as in 123.456.789-00. A date that IsDate rejects leaves nascimento
                    ' unset.
                    nrlinha = verifica_linha_texto(Me.TextBox1, "Nascimento")
                    If nrlinha <> 0 Then
                        nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 1)
                        linha = bloco_da_linha(nomelinha, 1)
                        If IsDate(linha) Then
                            .Item("nascimento") = CDate(linha)
                        End If
                        linha = ultimo_bloco(nomelinha)
                        linha = Trim(linha)
                        If Len(linha) = 14 Then .Item("cpf") = linha
                    End If
                    ' sexo
                    .Item("sexo") = ""
                    ' Sexo starts empty and is set from the uppercased line after the label.
                    ' FEMININO is tested second, so it wins if both words appear. Neither word
                    ' contains the other, so there is no false match.
                    nrlinha = verifica_linha_texto(Me.TextBox1, "Sexo Profissão")
                    If nrlinha <> 0 Then
                        nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 1)
                        nomelinha = UCase(nomelinha)
                        If verificar_texto_existe_string(nomelinha, "MASCULINO") Then .Item("sexo") = "M"
                        If verificar_texto_existe_string(nomelinha, "FEMININO") Then .Item("sexo") = "F"
                    End If
                    ' cpf
                    .Item("tipodoc") = 1
                    ' Tipodoc 1 is stored with an empty issuing body and number; no document
                    ' number is read from the text.
                    .Item("orgaodoc") = ""
                    .Item("numerodoc") = ""
                Else
                    ' cnpj
                    nrlinha = verifica_linha_texto(Me.TextBox1, "CNPJ")
                    ' The CNPJ is kept only at 18 characters, the formatted length, as in
                    ' 12.345.678/0001-90; any other length leaves cnpj unset.
                    If nrlinha <> 0 Then
                        nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 1)
                        nomelinha = Trim(nomelinha)
                        If Len(nomelinha) = 18 Then .Item("cnpj") = nomelinha
                    End If
                End If
            End With
            '*******************************************************************************************
            Dim linha1 As String
            ' Every part starts as an empty string, so fields the text does not supply are stored
            ' empty rather than null.
            Dim tipo, logradouro, numero, complemento, bairro, cidade, estado, cep As String
            linha1 = ""
            tipo = ""
            logradouro = ""
            numero = ""
            complemento = ""
            bairro = ""
            cidade = ""
            estado = ""
            cep = ""
            ' Individuals use the "Endereço residencial" label and companies use plain "Endereço".
            ' The offsets below are the same for both.
            If stImporta.pessoa = "F" Then
                nrlinha = verifica_linha_texto(Me.TextBox1, "Endereço residencial")
            Else
                nrlinha = verifica_linha_texto(Me.TextBox1, "Endereço")
            End If
            If nrlinha <> 0 Then
                ' Values sit on alternating lines after the label: +1 street line, +3 complement,
                ' +5 CEP, +7 state, +9 district, +11 city. The line between each pair is
                ' presumably the next field's label.
                linha1 = Trim(conteudo_linha(Me.TextBox1, nrlinha + 1))

                complemento = Trim(conteudo_linha(Me.TextBox1, nrlinha + 3))

                bairro = Trim(conteudo_linha(Me.TextBox1, nrlinha + 9))
                cidade = Trim(conteudo_linha(Me.TextBox1, nrlinha + 11))
                estado = Trim(conteudo_linha(Me.TextBox1, nrlinha + 7))
                cep = Trim(conteudo_linha(Me.TextBox1, nrlinha + 5))

                ' A lone "-" in the text marks an absent complement and is stored as empty.
                If complemento = "-" Then complemento = ""

                ' The first block of the street line is the street type. With a comma, the last
                ' block is the number and the street name is the text between type and number. For
                ' example, "Rua das Flores, 120" gives type "Rua", number "120", and a name that
                ' may still carry the comma.
                tipo = bloco_da_linha(linha1, 1)
                If verificar_texto_existe_string(linha1, ",") Then
                    numero = ultimo_bloco(linha1)
                    logradouro = conteudo_linha_entretexto(linha1, tipo, numero)
                Else
                    logradouro = ultimo_bloco(linha1)
                End If

                ' Only a single trailing comma is removed. A comma followed by a space would stay.
                If logradouro.EndsWith(",") Then logradouro = (logradouro.Substring(0, logradouro.Length() - 1))


                ' Each following statement addresses the new row through Count - 1, so the row is
                ' appended even if the table already held addresses.
                dsImportaMemoria.endereco.Rows.Add()
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count() - 1).Item("cep") = cep
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count() - 1).Item("tipologradouro") = tipo
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count() - 1).Item("logradouro") = logradouro
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count() - 1).Item("bairro") = bairro
                ' The city is cut to its first 40 characters by Mid.
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count() - 1).Item("cidade") = Mid(cidade, 1, 40)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count() - 1).Item("estado") = estado
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count() - 1).Item("numero") = numero
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count() - 1).Item("complemento") = complemento
            End If
            '***************************************************************************************************************
            Dim tipof As Integer

            ' Phone type 3 is the fallback. The checks below run in sequence, so when several
            ' words appear the last match wins: a line naming both Celular and Comercial yields
            ' type 2 with the number after "Comercial:".
            tipof = 3 ' celular
            nrlinha = verifica_linha_texto(Me.TextBox1, "Telefone Tipo")
            If nrlinha <> 0 Then
                linha = ""
                nomelinha = Trim(conteudo_linha(Me.TextBox1, nrlinha + 1))
                If verificar_texto_existe_string(nomelinha, "Celular") Then
                    linha = Trim(conteudo_linha_apostexto(nomelinha, "Celular:"))
                    tipof = 3
                End If
                If verificar_texto_existe_string(nomelinha, "Residencial") Then
                    linha = Trim(conteudo_linha_apostexto(nomelinha, "Residencial:"))
                    tipof = 1
                End If
                If verificar_texto_existe_string(nomelinha, "Comercial") Then
                    linha = Trim(conteudo_linha_apostexto(nomelinha, "Comercial:"))
                    tipof = 2
                End If
                ' Keeps the leading run of digits, spaces, parentheses and hyphens. For example,
                ' "(11) 98765-4321 ramal" keeps "(11) 98765-4321 " and drops the trailing word.
                linha = conteudo_linha_enquanto_cadeia(linha, "01234567890 ()-")

                ' The phone row is added whenever the label exists, even if no number was
                ' extracted and linha is empty.
                dsImportaMemoria.fones.Rows.Add()
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count() - 1).Item("tipo") = tipof
                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count() - 1).Item("numero") = linha
                ' The e-mail is looked for above the phone label. If the line two above is exactly
                ' "E-mail", the address is the single line between them.
                nomelinha = Trim(conteudo_linha(Me.TextBox1, nrlinha - 2))
                If nomelinha = "E-mail" Then
                    nomelinha = Trim(conteudo_linha(Me.TextBox1, nrlinha - 1))
                    If verificar_texto_existe_string(nomelinha, "@") Then
                        nomelinha = Trim(nomelinha)
                        If Len(nomelinha) > 2 Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count() - 1).Item("email") = nomelinha
                        End If
                    End If
                Else
                    ' If the label is three lines above, the address was wrapped over two lines.
                    ' They are joined with no separator, so a split "joao.silva@" plus "mail.com"
                    ' rebuilds the full address. In both cases the address must contain "@" and be
                    ' longer than two characters.
                    nomelinha = Trim(conteudo_linha(Me.TextBox1, nrlinha - 3))
                    If nomelinha = "E-mail" Then
                        linha = Trim(conteudo_linha(Me.TextBox1, nrlinha - 2))
                        linha2 = Trim(conteudo_linha(Me.TextBox1, nrlinha - 1))
                        nomelinha = linha & linha2
                        nomelinha = Trim(nomelinha)
                        If verificar_texto_existe_string(nomelinha, "@") Then
                            nomelinha = Trim(nomelinha)
                            If Len(nomelinha) > 2 Then
                                dsImportaMemoria.internet.Rows.Add()
                                dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count() - 1).Item("email") = nomelinha
                            End If
                        End If
                    End If

                End If
            End If


            ' Reached only when every step above ran without an exception.
            stImporta.confirma = True
            carregar_cliente_PORTO_AZUL_2026 = True

        Catch ex As Exception
            ' Failure is reported only through the return value; stImporta.confirma is left as it
            ' was.
            carregar_cliente_PORTO_AZUL_2026 = False
        End Try


    End Function

    ''' <summary>
    ''' Builds the policy record in seguro from stImporta.descricaoseguro and the text, then appends
    ''' one coverage row per coverage found with a non-zero value.
    ''' </summary>
    Public Function carregar_proposta_PORTO_AZUL_2026() As Boolean

        Try

            Dim nrlinha As Integer
            Dim nomelinha As String
            Dim teste As Boolean
            Dim bloco As String
            teste = False


            ' As with cliente, Rows(0) is the new row only when seguro was empty before the call.
            dsImportaMemoria.seguro.Rows.Add()

            With dsImportaMemoria.seguro.Rows(0)
                ' descrição proposta  -   operação
                .Item("descr") = UCase(stImporta.descricaoseguro)

                ' The line after "Vigência" reads like "Das 24h do dia <start> até as 24h do dia
                ' <end>". The start date is the text between the two phrases, and the end date is
                ' the text after the second. Each date is stored only if IsDate accepts it.
                nrlinha = verifica_linha_texto(Me.TextBox1, "Vigência")
                If nrlinha <> 0 Then
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 1)
                    If verificar_texto_existe_string(nomelinha, "Das 24h do dia") Then
                        bloco = my_trim(conteudo_linha_entretexto(nomelinha, "Das 24h do dia", "até as 24h do dia"))
                        If IsDate(bloco) Then .Item("dtiniciovig") = CDate(bloco)
                        bloco = my_trim(conteudo_linha_apostexto(nomelinha, "até as 24h do dia"))
                        If IsDate(bloco) Then .Item("dtfinalvig") = CDate(bloco)
                    End If
                End If

                ' Tipoproposta defaults to 1. The uppercased operation line sets 2 when it
                ' contains "RENOVAÇÃO" and 3 when it contains "SUBSTITUICAO"; the second test wins
                ' if both match.
                .Item("tipoproposta") = 1

                nrlinha = verifica_linha_texto(Me.TextBox1, "Tipo de Operação")
                If nrlinha <> 0 Then
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 1)
                    nomelinha = UCase(nomelinha)
                    If verificar_texto_existe_string(nomelinha, "RENOVAÇÃO") Then .Item("tipoproposta") = 2
                    If verificar_texto_existe_string(nomelinha, "SUBSTITUICAO") Then .Item("tipoproposta") = 3
                End If

                ' CLASSE BONUS
                nrlinha = verifica_linha_texto(Me.TextBox1, "Segmento Origem do bônus")
                ' The search for "Bônus" starts on the line after the segment label, so an earlier
                ' "Bônus" in the text is skipped. The bonus class is the last block of the
                ' following line, stored only when numeric and at most 10.
                If nrlinha <> 0 Then
                    nrlinha = verifica_linha_texto_apartirdalinha(Me.TextBox1, "Bônus", nrlinha + 1)
                    If nrlinha <> 0 Then
                        nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 1)
                        nomelinha = Trim(ultimo_bloco(nomelinha))
                        If IsNumeric(nomelinha) Then
                            If Val(nomelinha) <= 10 Then .Item("bonus") = Val(nomelinha)
                        End If
                    End If
                End If


                '  proposta
                '  apolice
                nrlinha = verifica_linha_texto(Me.TextBox1, "Proposta Apólice")
                ' The proposal number is the last block of the line above the label, and the
                ' policy number is the whole line below. Each is skipped when empty or "-" and cut
                ' to 25 characters.
                If nrlinha <> 0 Then
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha - 1)
                    nomelinha = Trim(ultimo_bloco(nomelinha))
                    If nomelinha <> "" And nomelinha <> "-" Then
                        If Len(nomelinha) > 25 Then nomelinha = Mid(nomelinha, 1, 25)
                        .Item("nproposta") = nomelinha
                    End If

                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 1)
                    nomelinha = Trim(nomelinha)
                    If nomelinha <> "" And nomelinha <> "-" Then
                        If Len(nomelinha) > 25 Then nomelinha = Mid(nomelinha, 1, 25)
                        .Item("napolice") = nomelinha
                    End If

                End If
                ' Endorsement fields are always blank for a new proposal import.
                .Item("nendosso") = ""
                .Item("tipoendosso") = ""

                ' veículo

                ' combustivel
                nrlinha = verifica_linha_texto(Me.TextBox1, "Combustível")
                ' A description containing FLEX maps to 8 whatever the fuel line says. Combined
                ' fuels are tested before single ones because "GASOLINA/ALCOOL" also contains
                ' "ALCOOL" and "GASOLINA". For example, "GASOLINA/ELETRICO" yields 10, not 2. No
                ' match leaves combustivel unset.
                If nrlinha <> 0 Then
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 1)
                    If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                        .Item("combustivel") = 8
                    ElseIf verificar_texto_existe_string(nomelinha, "GASOLINA/ALCOOL") Then
                        .Item("combustivel") = 8
                    ElseIf verificar_texto_existe_string(nomelinha, "GASOLINA/ELETRICO") Then
                        .Item("combustivel") = 10
                    ElseIf verificar_texto_existe_string(nomelinha, "ALCOOL") Then
                        .Item("combustivel") = 1
                    ElseIf verificar_texto_existe_string(nomelinha, "GASOLINA") Then
                        .Item("combustivel") = 2
                    ElseIf verificar_texto_existe_string(nomelinha, "DIESEL") Then
                        .Item("combustivel") = 3
                    End If
                End If


                ' Vehicle values sit at fixed offsets from "Placa": -1 plate, +1 chassis, +3
                ' years, +6 FIPE code and zero-km flag, +10 armour, +12 gas kit, +14 the value
                ' stored as portas.
                nrlinha = verifica_linha_texto(Me.TextBox1, "Placa")
                If nrlinha <> 0 Then

                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 3)
                    nomelinha = Trim(nomelinha)
                    bloco = bloco_da_linha(nomelinha, 1)
                    If IsNumeric(bloco) Then
                        ' The first and last blocks of line +3 are the manufacture and model
                        ' years. For example, "2023 2024" sets anofab 2023 and anomod 2024; a
                        ' block that is not four digits is skipped.
                        If Len(bloco) = 4 Then .Item("anofab") = bloco
                    End If
                    bloco = ultimo_bloco(nomelinha)
                    If IsNumeric(bloco) Then
                        If Len(bloco) = 4 Then .Item("anomod") = bloco
                    End If
                    ' LOTACAO
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 14)

                    nomelinha = Trim(nomelinha)
                    bloco = ultimo_bloco(nomelinha)
                    If IsNumeric(bloco) Then
                        ' The last block of line +14 is stored as portas only when it is a single
                        ' digit.
                        If Len(bloco) = 1 Then .Item("portas") = bloco
                    End If
                    ' zero vf
                    .Item("zerovf") = False
                    ' A last block of exactly "S" marks the vehicle as zero km. The first block of
                    ' the same line, when numeric, is stored as codigofipe through Val.
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 6)
                    nomelinha = Trim(nomelinha)
                    bloco = ultimo_bloco(nomelinha)
                    If bloco = "S" Then .Item("zerovf") = True

                    bloco = bloco_da_linha(nomelinha, 1)
                    If IsNumeric(bloco) Then .Item("codigofipe") = Val(bloco)
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha - 1)
                    bloco = Trim(nomelinha)
                    ' A seven-character plate gets a hyphen after the third character. For
                    ' example, "ABC1D23" becomes "ABC-1D23", since Mid from position 4 returns the
                    ' remaining four characters.
                    If bloco <> "-" Then
                        If Len(bloco) = 7 Then
                            .Item("placa") = Mid(bloco, 1, 3) & "-" & Mid(bloco, 4, 5)
                        End If
                    End If
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 1)
                    bloco = Trim(nomelinha)
                    ' The chassis is stored only at exactly 17 characters, the length of a vehicle
                    ' identification number.
                    If Len(bloco) = 17 Then
                        .Item("chassi") = bloco
                    End If
                    ' Kitgas defaults to 1 and becomes 3 only when line +12 reads exactly "SIM" in
                    ' any case.
                    .Item("kitgas") = 1
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 12)
                    nomelinha = Trim(nomelinha)
                    If UCase(nomelinha) = "SIM" Then .Item("kitgas") = 3


                    ' Blindadovf uses the same exact "SIM" test on line +10.
                    .Item("blindadovf") = False
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 10)
                    nomelinha = Trim(nomelinha)
                    If UCase(nomelinha) = "SIM" Then .Item("blindadovf") = True

                End If


                ' Tipofranquia defaults to 1. The percentage tests on line +4 run in sequence, so
                ' 75% overrides 25% and 25% overrides 50%. The deductible amount is the text
                ' between "R$" and the first "(", stored only if numeric.
                .Item("tipofranquia") = 1
                nrlinha = verifica_linha_texto(Me.TextBox1, "Coberturas e serviços automóvel")
                If nrlinha <> 0 Then
                    nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 4)
                    If verificar_texto_existe_string(nomelinha, "50%") Then .Item("tipofranquia") = 3
                    If verificar_texto_existe_string(nomelinha, "25%") Then .Item("tipofranquia") = 2
                    If verificar_texto_existe_string(nomelinha, "75%") Then .Item("tipofranquia") = 4

                    bloco = conteudo_linha_entretexto(nomelinha, "R$", "(")
                    bloco = Trim(bloco)
                    If IsNumeric(bloco) Then
                        .Item("vlfranquia") = bloco
                    End If

                End If

                ' Usage type and tracker are fixed values, not read from the text.
                .Item("tipouso") = "PARTICULAR"
                .Item("rastreador") = 1
            End With
            Dim nrcob As Integer

            ' Uses the same section as the deductible. Line +2 chooses coverage id 1 when it
            ' mentions COMPREENSIVA and 3 otherwise, and line +4 supplies the amount.
            nrlinha = verifica_linha_texto(Me.TextBox1, "Coberturas e serviços automóvel")
            If nrlinha <> 0 Then
                nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 2)
                nomelinha = UCase(nomelinha)
                If verificar_texto_existe_string(nomelinha, "COMPREENSIVA") Then
                    nrcob = 1
                Else
                    nrcob = 3
                End If
                nomelinha = conteudo_linha(Me.TextBox1, nrlinha + 4)
                ' Keeps the leading run of digits, dots and commas. Every dot, a thousands
                ' separator, is then removed before the value is stored as text.
                bloco = conteudo_linha_enquanto_cadeia(nomelinha, "01234567890.,")
                ' No amount means no coverage row. For example, "1.234,56" is stored as "1234,56",
                ' with the comma kept as the decimal mark.
                If bloco <> "" Then
                    bloco = bloco.Replace(".", "")
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("id_importacao") = nrcob
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("valor") = bloco
                End If


            End If

            ' Each optional coverage reads its amount from the label line itself, as the first
            ' block after "R$". Rows are skipped when the amount is empty or exactly "0,00"; this
            ' one uses id 5.
            nrlinha = verifica_linha_texto(Me.TextBox1, "RCF-V Danos Materiais")
            If nrlinha <> 0 Then
                nomelinha = conteudo_linha(Me.TextBox1, nrlinha)

                bloco = conteudo_linha_apostexto(nomelinha, "R$")
                bloco = Trim(bloco)
                bloco = bloco_da_linha(bloco, 1)
                If bloco <> "" And bloco <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("valor") = bloco
                End If
            End If
            ' Same pattern as the block above, stored with id 6.
            nrlinha = verifica_linha_texto(Me.TextBox1, "RCF-V Danos Corporais")
            If nrlinha <> 0 Then
                nomelinha = conteudo_linha(Me.TextBox1, nrlinha)

                bloco = conteudo_linha_apostexto(nomelinha, "R$")
                bloco = Trim(bloco)
                bloco = bloco_da_linha(bloco, 1)
                If bloco <> "" And bloco <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("valor") = bloco
                End If
            End If
            ' Same pattern, stored with id 7.
            nrlinha = verifica_linha_texto(Me.TextBox1, "Acidentes Pessoais Passageiros")
            If nrlinha <> 0 Then
                nomelinha = conteudo_linha(Me.TextBox1, nrlinha)

                bloco = conteudo_linha_apostexto(nomelinha, "R$")
                bloco = Trim(bloco)
                bloco = bloco_da_linha(bloco, 1)
                If bloco <> "" And bloco <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("valor") = bloco
                End If
            End If

            ' Same pattern, stored with id 10. The ids in this method are 1 or 3, then 5, 6, 7 and
            ' 10, with no row for 2, 4, 8 or 9.
            nrlinha = verifica_linha_texto(Me.TextBox1, "Danos Morais e Estéticos")
            If nrlinha <> 0 Then
                nomelinha = conteudo_linha(Me.TextBox1, nrlinha)

                bloco = conteudo_linha_apostexto(nomelinha, "R$")
                bloco = Trim(bloco)
                bloco = bloco_da_linha(bloco, 1)
                If bloco <> "" And bloco <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count() - 1).Item("valor") = bloco
                End If
            End If
            ' Set only when every step completed; on an exception confirma keeps its earlier
            ' value.
            stImporta.confirma = True

            carregar_proposta_PORTO_AZUL_2026 = True

        Catch ex As Exception
            ' Coverage and seguro rows added before the exception remain in the dataset.
            carregar_proposta_PORTO_AZUL_2026 = False
        End Try


    End Function
End Class
