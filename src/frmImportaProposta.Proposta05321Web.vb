' Fills an in-memory import dataset from the plain text of a proposal held in TextBox1. One row
' added to dsImportaMemoria.seguro receives validity dates, proposal and policy numbers, vehicle
' data, deductible and usage flags. Each value is found by searching for a label line and then
' reading that line or a line at a fixed offset from it. Coverage amounts are then appended as
' rows of dsImportaMemoria.coberturas, keyed by id_importacao. On success stImporta.confirma is
' set and True is returned; any exception returns False and keeps whatever rows were already
' added.
Imports System.Data.SqlClient
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the fields in a fixed order and depends on the text layout: every position is relative
    ''' to a matched label, so an extra or missing line in the source shifts the offsets used below.
    ''' The helper functions are given TextBox1 and label strings, and the results go straight into
    ''' DataRow columns.
    ''' </summary>
    Public Function carregar_proposta_05321_web() As Boolean
        Try
            ' Rows(0) is the row just added only when the seguro table was empty beforehand. Every
            ' later field write goes to that row through drseguro.
            dsImportaMemoria.seguro.Rows.Add()
            Dim drseguro As DataRow = dsImportaMemoria.seguro.Rows(0)

            Dim x_linha As Integer
            Dim x_cobertura As Integer
            Dim nome As String
            Dim y As String

            'BUSCAR DATA VIGENCIA
            x_linha = verifica_linha_texto(TextBox1, "VIGÊNCIA")
            ' Throughout the method a search result of 0 means the label was not found. Any other
            ' value is used as a line position for conteudo_linha and the other readers.
            If (x_linha <> 0) Then
                nome = my_trim(conteudo_linha(TextBox1, x_linha))
                ' If the first hit is not a line holding only VIGÊNCIA after trimming, such as the
                ' word inside a sentence, a second search starts on the following line and only
                ' that hit is used.
                If (nome <> "VIGÊNCIA") Then
                    x_linha = verifica_linha_texto_apartirdalinha(TextBox1, "VIGÊNCIA", x_linha + 1)
                End If
                If (x_linha <> 0) Then
                    ' The start date is read five lines below the label and the end date six lines
                    ' below. Only digits and slashes are kept before IsDate, and a date column
                    ' stays unset when the filtered text isn't a date.
                    x_linha = x_linha + 5
                    nome = conteudo_linha_caracteres_validos(TextBox1, x_linha, "0123456789/")
                    If (IsDate(nome)) Then : drseguro("dtiniciovig") = CDate(nome) : End If
                    nome = conteudo_linha_caracteres_validos(TextBox1, x_linha + 1, "0123456789/")
                    If (IsDate(nome)) Then : drseguro("dtfinalvig") = CDate(nome) : End If
                End If
            End If

            'tipo de proposta
            drseguro("tipoproposta") = 1
            ' tipoproposta defaults to 1, and only the line right after the label is examined.
            ' Both tests run in turn, so a line containing both RENOVAÇÃO and Substituição ends as
            ' 3.
            x_linha = verifica_linha_texto(TextBox1, "Tipo de Operação")
            If (x_linha <> 0) Then
                nome = conteudo_linha(TextBox1, x_linha + 1)
                If (verificar_texto_existe_string(nome, "RENOVAÇÃO")) Then : drseguro("tipoproposta") = 2 : End If
                If (verificar_texto_existe_string(nome, "Substituição")) Then : drseguro("tipoproposta") = 3 : End If
            End If
            ' Both spellings of the label, with º and with o, are accepted. The renewal-number
            ' label is searched only when the CIA label is absent.
            x_linha = verifica_linha_texto_2(TextBox1, "Nº da Proposta na CIA", "No da Proposta na CIA")
            If (x_linha <> 0) Then
                nome = conteudo_linha(TextBox1, x_linha)
                nome = my_trim(conteudo_linha_apostexto_2(nome, "Nº da Proposta na CIA", "No da Proposta na CIA"))
                If (my_trim(nome) <> "") Then
                    ' Cleanup steps in order: drop everything from "Tarifa" on, drop a leading
                    ' six-character "(Auto)", cut off a repeated label, then keep at most 25
                    ' characters. A 30-character result keeps its first 25.
                    If (verificar_texto_existe_string(nome, "Tarifa")) Then : nome = conteudo_linha_antestexto(nome, "Tarifa", False) : End If
                    If (Mid(nome, 1, 6) = "(Auto)") Then : nome = conteudo_linha_apostexto(nome, "(Auto)") : End If
                    If (verificar_texto_existe_string_2(nome, "Nº da Proposta na CIA", "No da Proposta na CIA")) Then : nome = conteudo_linha_antestexto_2(nome, "Nº da Proposta na CIA", "No da Proposta na CIA", False) : End If
                    If (Len(nome) > 25) Then : nome = Mid(nome, 1, 25) : End If
                    drseguro("nproposta") = nome
                End If
            Else
                x_linha = verifica_linha_texto_2(TextBox1, "Nº da Proposta de Renovação", "No da Proposta de Renovação")
                If (x_linha <> 0) Then
                    nome = conteudo_linha(TextBox1, x_linha)
                    nome = my_trim(conteudo_linha_apostexto_2(nome, "Nº da Proposta de Renovação", "No da Proposta de Renovação"))
                    If (my_trim(nome) <> "") Then
                        If (verificar_texto_existe_string(nome, "Tarifa")) Then : nome = conteudo_linha_antestexto(nome, "Tarifa", False) : End If
                        If (Len(nome) > 25) Then : nome = Mid(nome, 1, 25) : End If
                        drseguro("nproposta") = nome
                    End If
                End If
            End If

            'nao encontrei
            drseguro("napolice") = ""
            drseguro("nendosso") = ""
            drseguro("tipoendosso") = ""

            'BUSCAR NUMERO DA APOLICE
            x_linha = verifica_linha_texto(TextBox1, "Documento EMITIDO eletronicamente")
            If (x_linha <> 0) Then
                nome = my_trim(conteudo_linha(TextBox1, x_linha))
                ' The policy number is the text after "apólice" on the electronic-emission line,
                ' reduced to its leading run of digits, spaces, slashes, dashes and dots.
                nome = conteudo_linha_apostexto(nome, "apólice")
                nome = conteudo_linha_enquanto_cadeia(nome, "01234567890 /-.")
                nome = my_trim(nome)
                drseguro("napolice") = nome
            End If

            'BUSCAR ORIGEM DO VEICULO
            drseguro("zerovf") = False
            ' A line equal to "0Km" after trimming marks the vehicle as new. Otherwise it still
            ' counts as new unless the line contains one of the "N0km" substrings. A line reading
            ' "1500km" contains "00km" and gives False.
            x_linha = verifica_linha_texto(TextBox1, "0Km")
            If (x_linha <> 0) Then
                nome = my_trim(conteudo_linha(TextBox1, x_linha))
                If (nome = "0Km") Then
                    drseguro("zerovf") = True
                Else
                    Dim ffalse As Boolean = True
                    If (verificar_texto_existe_string(nome, "00km")) Then : ffalse = False : End If
                    If (verificar_texto_existe_string(nome, "90km")) Then : ffalse = False : End If
                    If (verificar_texto_existe_string(nome, "80km")) Then : ffalse = False : End If
                    If (verificar_texto_existe_string(nome, "70km")) Then : ffalse = False : End If
                    If (verificar_texto_existe_string(nome, "60km")) Then : ffalse = False : End If
                    If (verificar_texto_existe_string(nome, "50km")) Then : ffalse = False : End If
                    If (verificar_texto_existe_string(nome, "40km")) Then : ffalse = False : End If
                    If (verificar_texto_existe_string(nome, "30km")) Then : ffalse = False : End If
                    If (verificar_texto_existe_string(nome, "20km")) Then : ffalse = False : End If
                    If (verificar_texto_existe_string(nome, "10km")) Then : ffalse = False : End If
                    drseguro("zerovf") = ffalse
                End If
            End If


            'BUSCAR ANO MODELO
            x_linha = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora")
            If (x_linha <> 0) Then

                ' Two lines below the label, characters 1–4 give the manufacture year and
                ' characters 6–9 the model year. A line starting "2019/2020" gives 2019 and 2020.
                ' Val returns 0 when those characters aren't digits.
                nome = conteudo_linha(TextBox1, x_linha + 2)
                drseguro("anofab") = Val(Mid(nome, 1, 4))
                drseguro("anomod") = Val(Mid(nome, 6, 4))
                y = bloco_da_linha(nome, 2)
                If (IsNumeric(y)) Then
                    ' The second block is taken as the passenger count only when it is numeric and
                    ' below 100.
                    If (Val(y) < 100) Then : drseguro("passageiros") = Val(y) : End If
                End If

                y = bloco_da_linha(nome, 3)
                'placa
                If (Len(y) = 7) Then
                    drseguro("placa") = Mid(y, 1, 3) + "-" + Mid(y, 4, 4)
                    y = bloco_da_linha(nome, 4)
                    If (Len(y) = 17) Then : drseguro("chassi") = y : End If
                    y = bloco_da_linha(nome, 5)
                    If (IsNumeric(y)) Then : drseguro("renavam") = Val(y) : End If
                Else
                    If (Len(y) = 17) Then : drseguro("chassi") = y : End If
                    y = bloco_da_linha(nome, 4)
                    If (IsNumeric(y)) Then : drseguro("renavam") = Val(y) : End If
                End If

                'em baixo

                nome = my_trim(conteudo_linha(TextBox1, x_linha + 1))
                'pegar cod fipe
                y = bloco_da_linha(nome, 2)
                ' On the line directly below the label, the second block is stored as the FIPE
                ' code when numeric.
                If (IsNumeric(y)) Then
                    drseguro("codigofipe") = Val(y)
                End If

                ' The last block is the door count when numeric and below 10. Removing it makes
                ' the fuel name the new last block.
                y = ultimo_bloco(nome)
                If (IsNumeric(y)) Then
                    If (Val(y) < 10) Then : drseguro("portas") = Val(y) : End If
                End If

                nome = tirar_ultimo_bloco(nome)
                y = ultimo_bloco(nome)
                y = my_trim(y)
                ' Only these four exact names set combustivel, with Gasolina/Álcool mapped to 8.
                ' Any other text leaves the column unset.
                If (y = "Álcool") Then
                    drseguro("combustivel") = 1
                ElseIf (y = "Gasolina") Then
                    drseguro("combustivel") = 2
                ElseIf (y = "Diesel") Then
                    drseguro("combustivel") = 3
                ElseIf (y = "Gasolina/Álcool") Then
                    drseguro("combustivel") = 8
                End If


                'BONUS EM CLASSE
                nome = my_trim(conteudo_linha(TextBox1, x_linha + 6))
                ' The bonus class is read six lines below the label from the text after "Classe".
                ' It is stored only when numeric and at most 10.
                If (verificar_texto_existe_string(nome, "Classe")) Then
                    nome = my_trim(conteudo_linha_apostexto(nome, "Classe"))
                    If (IsNumeric(nome)) Then
                        If (Val(nome) <= 10) Then : drseguro("bonus") = Val(nome) : End If
                    End If
                End If

            End If
            ' descr comes from stImporta, not from the proposal text.
            drseguro("descr") = UCase(stImporta.descricaoseguro)

            'BUSCAR TIPO DE FRANQUIA
            drseguro("tipofranquia") = 1
            ' tipofranquia defaults to 1. Only the first character of what conteudo_linha_numero
            ' returns is used, so a document digit 4 stores 2 and a 2 stores 8. A value such as 10
            ' would be read as 1.
            x_linha = verifica_linha_texto(TextBox1, "Franquia:")
            If (x_linha <> 0) Then
                nome = conteudo_linha(TextBox1, x_linha)
                nome = conteudo_linha_numero(nome)
                nome = Mid(nome, 1, 1)

                If (my_trim(nome) <> "") Then
                    If (IsNumeric(nome)) Then
                        Select Case nome
                            Case "1"
                                drseguro("tipofranquia") = 1
                            Case "2"
                                drseguro("tipofranquia") = 8
                            Case "3"
                                drseguro("tipofranquia") = 3
                            Case "4"
                                drseguro("tipofranquia") = 2
                            Case "5"
                                drseguro("tipofranquia") = 4
                            Case "6"
                                drseguro("tipofranquia") = 5
                            Case "7"
                                drseguro("tipofranquia") = 6
                            Case "8"
                                drseguro("tipofranquia") = 7
                        End Select
                    End If
                End If
            End If


            'valor da franquia
            drseguro("vlfranquia") = 0
            ' vlfranquia defaults to 0. When the label stands alone on its line, the amount is
            ' read from the line above. "Franquia R$ Casco" is tried only when "Franquia Casco" is
            ' missing. The numeric string is stored as found.
            x_linha = verifica_linha_texto(TextBox1, "Franquia Casco")
            If (x_linha <> 0) Then
                nome = conteudo_linha(TextBox1, x_linha)
                nome = my_trim(nome)
                If (nome = "Franquia Casco") Then
                    nome = conteudo_linha(TextBox1, x_linha - 1)
                End If
                nome = conteudo_linha_enquanto_cadeia_inverso(nome, "0123456789.,")
                nome = conteudo_linha_enquanto_cadeia_inverso(nome, "0123456789.,")
                If (my_trim(nome) <> "") Then
                    If (IsNumeric(nome)) Then
                        drseguro("vlfranquia") = nome
                    End If
                End If
            Else
                x_linha = verifica_linha_texto(TextBox1, "Franquia R$ Casco")
                If (x_linha <> 0) Then
                    nome = conteudo_linha(TextBox1, x_linha)
                    nome = conteudo_linha_enquanto_cadeia_inverso(nome, "0123456789.,")
                    nome = conteudo_linha_enquanto_cadeia_inverso(nome, "0123456789.,")
                    If (my_trim(nome) <> "") Then
                        If (IsNumeric(nome)) Then
                            drseguro("vlfranquia") = nome
                        End If
                    End If
                End If
            End If

            ' Kit-gas phrases are tried in order and the first match wins. When none appears,
            ' kitgas is left unset.
            x_linha = verifica_linha_texto(TextBox1, "Veículo sem Kit gás")
            If (x_linha <> 0) Then
                drseguro("kitgas") = 1
            Else
                x_linha = verifica_linha_texto(TextBox1, "Veículo com Kit gás e com a contratação da cobertura")
                If (x_linha <> 0) Then
                    drseguro("kitgas") = 2
                Else
                    x_linha = verifica_linha_texto(TextBox1, "Veículo com Kit gás sem a contratação da cobertura")
                    If (x_linha <> 0) Then
                        drseguro("kitgas") = 3
                    End If
                End If
            End If


            'uso
            drseguro("tipouso") = "PARTICULAR"





            ' Armoring, tracker and usage are fixed defaults, not read from the text.
            drseguro("blindadovf") = False
            drseguro("rastreador") = 1

            ' The seguro row is no longer needed; every later write goes to the coberturas table.
            drseguro = Nothing
            ' Set when the line after the coverage heading lacks "Colisão". It later decides
            ' whether RCF-V and APP amounts come from the last block of the label line or from the
            ' filtered and shifted lines.
            Dim implicito As Boolean = False
            'buscar
            '1 colisao, 2 determinado, 3 total, 4 determinado total
            x_linha = verifica_linha_texto(TextBox1, "Cobertura do veículo Franquia")
            If (x_linha <> 0) Then
                If (verificar_texto_existe(TextBox1, "Colisão", x_linha + 1)) Then
                    ' "Determinado" is accepted on either of the two lines following the heading.
                    If ((verificar_texto_existe(TextBox1, "Determinado", x_linha + 1)) Or (verificar_texto_existe(TextBox1, "Determinado", x_linha + 2))) Then
                        x_cobertura = 2
                    Else
                        x_cobertura = 1
                    End If
                Else
                    implicito = True
                    If ((verificar_texto_existe(TextBox1, "Determinado", x_linha + 1)) Or (verificar_texto_existe(TextBox1, "Determinado", x_linha + 2))) Then
                        x_cobertura = 4
                    Else
                        x_cobertura = 3
                    End If
                End If

                ' Codes 1 and 3 take their amount from the full-indemnity sentence, and codes 2
                ' and 4 from the "Determinado ( R$" line. A row is added only when digits remain.
                If ((x_cobertura = 1) Or (x_cobertura = 3)) Then
                    x_linha = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")
                    If (x_linha <> 0) Then
                        nome = conteudo_linha(TextBox1, x_linha)
                        nome = conteudo_linha_apostexto(nome, "Em caso de indenização integral, a mesma, será de")
                        nome = conteudo_linha_enquanto_cadeia(nome, "01234567890.,")
                        nome = my_trim(nome)
                        If (nome <> "") Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            ' Each coverage row is appended and then addressed as Count - 1, the
                            ' row just added. It gets the coverage code and the amount text as
                            ' found.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = x_cobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                        End If
                    End If
                Else
                    x_linha = verifica_linha_texto(TextBox1, "Determinado ( R$")
                    If (x_linha <> 0) Then
                        nome = conteudo_linha(TextBox1, x_linha)
                        nome = conteudo_linha_apostexto(nome, "Determinado ( R$")
                        nome = conteudo_linha_enquanto_cadeia(nome, "01234567890.,")
                        nome = my_trim(nome)
                        If (nome <> "") Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = x_cobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                        End If
                    End If
                End If
            End If

            ' The non-implicit path falls back to shorter labels and keeps numeric characters from
            ' the whole line. Empty results and "0,00" add no row.
            If (implicito = False) Then

                x_linha = verifica_linha_texto(TextBox1, "RCF-V Danos Materiais")
                If (x_linha = 0) Then
                    x_linha = verifica_linha_texto(TextBox1, "Materiais")
                Else
                    x_linha = x_linha - 1
                    nome = conteudo_linha(TextBox1, x_linha)
                    nome = Trim(nome)
                    If (verificar_texto_existe_string(nome, "Franquia:")) Then
                        x_linha = x_linha + 2
                    End If
                End If

                If (x_linha <> 0) Then
                    nome = conteudo_linha(TextBox1, x_linha)
                    nome = conteudo_string_caracteres_validos(nome, "01234567890.,")
                    If (nome <> "") And (nome <> "0,00") Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                    End If
                End If


                x_linha = verifica_linha_texto(TextBox1, "RCF-V Danos Corporais")
                If (x_linha = 0) Then
                    x_linha = verifica_linha_texto(TextBox1, "Corporais")
                Else
                    ' For bodily damage the hit moves one line up. Any text from "Cláusulas"
                    ' onward is dropped before digits are kept, so clause numbers don't join the
                    ' amount.
                    x_linha = x_linha - 1
                End If

                If (x_linha <> 0) Then
                    nome = conteudo_linha(TextBox1, x_linha)
                    If (verificar_texto_existe_string_2(nome, "Cláusulas", "Clausulas")) Then
                        nome = conteudo_linha_antestexto_2(nome, "Cláusulas", "Clausulas", False)
                    End If
                    nome = conteudo_string_caracteres_validos(nome, "01234567890.,")
                    If (nome <> "") And (nome <> "0,00") Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                    End If
                End If

                x_linha = verifica_linha_texto(TextBox1, "APP-Morte/Invalidez")
                If (x_linha = 0) Then
                    x_linha = verifica_linha_texto(TextBox1, "APP-Morte")
                End If
                If (x_linha <> 0) Then
                    nome = my_trim(conteudo_linha(TextBox1, x_linha))

                    ' A line starting with a digit keeps its leading numeric run. Otherwise digits
                    ' and commas are gathered from the whole line. If that still doesn't start
                    ' with a digit, the leading numeric run of the previous line is used.
                    If (IsNumeric(Mid(nome, 1, 1))) Then
                        nome = conteudo_linha_enquanto_cadeia(nome, "01234567890.,")
                    Else
                        nome = conteudo_linha_caracteres_validos(TextBox1, x_linha, "01234567890,")
                        If (Not (IsNumeric(Mid(nome, 1, 1)))) Then
                            nome = my_trim(conteudo_linha(TextBox1, x_linha - 1))
                            nome = conteudo_linha_enquanto_cadeia(nome, "01234567890.,")
                        End If
                    End If

                    If (nome <> "") And (nome <> "0,00") Then
                        ' The same APP amount is stored twice, under codes 7 and 8.
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                    End If
                End If
            Else

                ' In the implicit path the amount is the last block of the label line itself, with
                ' no fallback labels or line shifts.
                x_linha = verifica_linha_texto(TextBox1, "RCF-V Danos Materiais")
                If (x_linha <> 0) Then
                    nome = conteudo_linha(TextBox1, x_linha)
                    nome = ultimo_bloco(nome)
                    If (nome <> "") And (nome <> "0,00") Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                    End If
                End If


                x_linha = verifica_linha_texto(TextBox1, "RCF-V Danos Corporais")
                If (x_linha <> 0) Then
                    nome = conteudo_linha(TextBox1, x_linha)
                    nome = ultimo_bloco(nome)
                    If (nome <> "") And (nome <> "0,00") Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                    End If
                End If

                x_linha = verifica_linha_texto(TextBox1, "APP-Morte/Invalidez")
                If (x_linha <> 0) Then
                    nome = conteudo_linha(TextBox1, x_linha)
                    nome = ultimo_bloco(nome)
                    If (nome <> "") And (nome <> "0,00") Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                    End If
                End If

            End If

            'reparar que eu nao sei se eles tem outras coberturas


            x_linha = verifica_linha_texto(TextBox1, "Danos morais - Cobertura até R$")
            ' Moral damages are read independently of implicito and stored under code 10 when
            ' non-zero.
            If (x_linha <> 0) Then
                nome = conteudo_linha(TextBox1, x_linha)
                nome = conteudo_linha_apostexto(nome, "Danos morais - Cobertura até R$")
                nome = conteudo_linha_enquanto_cadeia(nome, "01234567890.,")
                nome = my_trim(nome)
                If (nome <> "") And (nome <> "0,00") Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = nome
                End If
            End If

            ' confirma is set only when every step ran without an exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' The exception detail is discarded. Rows already added to seguro and coberturas
            ' remain, and confirma is left unchanged.
            Return False
        End Try
    End Function

End Class
