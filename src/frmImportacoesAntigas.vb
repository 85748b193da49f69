' Reads the plain text of an auto insurance proposal held in TextBox1 and turns it into rows of
' the in-memory import dataset. carrega_proposta_antigo tests marker strings to choose one of
' three layout parsers: a 2019 layout, a 2016 layout and a layout tagged NOVA. Each parser fills
' the shared stImporta record with insurer identity, person type, client name, proposal type and
' vehicle description. The carregar_cliente, carregar_proposta and carregar_financeiro functions
' for the same layout then read stImporta and the text again to fill the cliente, endereco, fones,
' internet, seguro, coberturas, cab_parcelas, parcelas and premios tables of dsImportaMemoria.
' Almost every lookup goes through shared helpers that return a line number, and a result of zero
' is treated as "label not found".
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.Office
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit
''' <summary>
''' Besides the form itself, the class keeps the debit account fields at class level, so a financial
''' loader can read them once and copy them into every debit installment row it creates.
''' </summary>
Public Class frmImportacoesAntigas
    ''' <summary>
    ''' Declared as a string, but the financial loaders assign the number 1 to it as the default
    ''' bank code, so the parcel rows receive the text "1" when no bank is read.
    ''' </summary>
    Dim wc_banco As String = ""
    Dim wc_agencia As String = ""
    Dim wc_conta As String = ""
    Dim wc_pessoa As String = ""
    ''' <summary>
    ''' Filled only when the document text has the punctuated length for the person type: 14
    ''' characters for a CPF in the form 000.000.000-00, 18 for a CNPJ. Any other length leaves it
    ''' empty.
    ''' </summary>
    Dim wc_cpfcnpj As String = ""
    Dim wc_nomearquivo As String
    Dim dsAuxAllianz As New dsImporta
    Dim wl_tokionovocomformatoendosso As Boolean
    Dim tbSeguradoras As New DataTable

    Private Sub frmImportacoesAntigas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Chooses the layout parser by testing marker strings in a fixed order. The insurer name
    ''' together with AUTO selects the 2019 parser. Otherwise a fixed marker string must be present:
    ''' a second fixed marker then selects the 2016 parser, and a "Ramo: 31" line for cars,
    ''' motorcycles or trucks selects the NOVA parser. For 2016 and NOVA the proposal type is
    ''' settled here before the parser runs, while the 2019 parser settles it itself. When nothing
    ''' matches, stImporta keeps whatever it held before.
    ''' </summary>
    Public Function carrega_proposta_antigo() As Boolean
        Dim ws_texto As String = VariaveisPublicas.stImporta.texto
        Dim lin As Integer
        Dim cam As String
        Dim ok As Boolean = True
        '--------------------------------------------------------------------------------
        'ALLIANZ
        If (verificar_texto_existe(TextBox1, "ALLIANZ", 1) And verificar_texto_existe(TextBox1, "AUTO", 2)) = ok Then
            importar_auto_allianz_2019()
        Else
            ' Comparing with ok turns the line-number result into a found/not-found test: any
            ' non-zero line counts as found.
            If (verifica_linha_texto(TextBox1, "61.573.796/0001-66") <> 0) = ok Then
                If verificar_texto_existe(TextBox1, "Ayrton", 2) Then
                    ' Starts as a new proposal. The checks below may change it to renewal or
                    ' endorsement.
                    stImporta.tipoproposta = "N"
                    lin = verifica_linha_texto(TextBox1, "Tipo de seguro:")
                    If lin <> 0 Then
                        cam = my_trim(conteudo_linha(TextBox1, lin))
                        cam = my_trim(conteudo_linha_apostexto(cam, "Tipo de seguro:"))
                        ' Only the first six characters are compared, so any value that starts
                        ' with "Renova" counts as a renewal, whatever follows it.
                        If Mid(cam, 1, 6) = "Renova" Then
                            stImporta.tipoproposta = "R"
                        End If
                        ' This check sits inside the Tipo de seguro branch, so an endorsement is
                        ' detected only when that line exists. When it is detected, it overrides a
                        ' renewal set just above.
                        lin = verifica_linha_texto(TextBox1, "No Apólice Endossada")
                        If lin <> 0 Then
                            stImporta.tipoproposta = "E"
                        End If
                    End If
                    stImporta.versao = "2016"
                    importar_auto_allianz_2016()
                Else
                    ' Any one of the three Ramo labels selects the NOVA layout. If none is
                    ' present, no parser runs and stImporta is left unchanged.
                    If verifica_linha_texto(TextBox1, "Ramo: 31 - Autom") <> 0 Or
                       verifica_linha_texto(TextBox1, "Ramo: 31 - Moto") <> 0 Or
                       verifica_linha_texto(TextBox1, "Ramo: 31 - Caminh") <> 0 Then
                        ' Unlike the 2016 branch, this branch makes no endorsement check, so the
                        ' type can only end as N or R.
                        stImporta.tipoproposta = "N"
                        lin = verifica_linha_texto(TextBox1, "Tipo de seguro:")
                        If lin <> 0 Then
                            cam = my_trim(conteudo_linha(TextBox1, lin))
                            cam = my_trim(conteudo_linha_apostexto(cam, "Tipo de seguro:"))
                            If Mid(cam, 1, 6) = "Renova" Then
                                stImporta.tipoproposta = "R"
                            End If
                        End If
                        stImporta.versao = "NOVA"
                        importar_auto_allianz_nova()
                    End If
                End If
            End If
        End If
        ' The result is True on every path, so a caller cannot tell from it whether any layout was
        ' recognised.
        Return True
    End Function

    ''' <summary>
    ''' Fills stImporta for the NOVA layout with the insurer identity, the proponent's name and
    ''' person type, and a vehicle description built from the Marca and Modelo labels. If anything
    ''' throws, the error text goes to erro_comum and True is still returned, so fields set before
    ''' the failure stay in stImporta.
    ''' </summary>
    Public Function importar_auto_allianz_nova()
        Try
            Dim lin As Integer
            Dim car As String = ""
            Dim marca As String = ""
            Dim modelo As String = ""
            stImporta.ramo = "AUTOMÓVEL"          'Define o ramo
            stImporta.susepseguradora = "05177"   'Susep da seguradora
            stImporta.seguradora = "ALLIANZ"      'Nome da seguradora
            lin = verifica_linha_texto(TextBox1, "Dados do Proponente")
            If lin <> 0 Then
                ' The proponent is on the line after the section title, not on the title line
                ' itself.
                car = my_trim(conteudo_linha(TextBox1, lin + 1))
                car = my_trim(conteudo_linha_apostexto(car, "Proponente:"))
                ' Two line shapes are handled. In the first, the CPF or CNPJ label follows the
                ' name on the same line. In the second, the name stands alone and CPF/CNPJ is on
                ' the next line.
                If verificar_texto_existe_string_2(car, "CPF:", "CNPJ:") = True Then
                    If verificar_texto_existe_string(car, "CPF:") = True Then
                        stImporta.pessoa = "F"
                        ' Only the text before the document label is kept as the name, so the
                        ' document number never reaches nomecliente.
                        car = my_trim(conteudo_linha_antestexto(car, "CPF:", False))
                    Else
                        stImporta.pessoa = "J"
                        car = my_trim(conteudo_linha_antestexto(car, "CNPJ:", False))
                    End If
                    stImporta.nomecliente = UCase(car)
                Else
                    stImporta.nomecliente = UCase(car)
                    car = my_trim(conteudo_linha(TextBox1, lin + 2))
                    car = my_trim(conteudo_linha_apostexto(car, "CPF/CNPJ:"))
                    ' Person type comes from the length of the document text. A punctuated CPF has
                    ' 14 characters and a punctuated CNPJ has 18, so any value up to 14
                    ' characters, including an empty one, is treated as an individual.
                    If Len(car) <= 14 Then
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                End If
            End If
            ' car is cleared so that, when there is no Marca line, the Modelo test below runs on
            ' an empty string and takes the else branch.
            car = ""
            lin = verifica_linha_texto(TextBox1, "Marca:")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Marca:"))
            End If
            ' When Marca and Modelo share one line, the brand is the text before Modelo, and the
            ' model text comes after a leading numeric code.
            If verificar_texto_existe_string(car, "Modelo:") = True Then
                marca = conteudo_linha_antestexto(car, "Modelo:", False)
                car = conteudo_linha_apostexto(car, "Modelo:")
                ' The leading run of digits after Modelo is taken as a code and then skipped, so
                ' only the text after it joins the brand. Example: "X Modelo: 001234 Y 1.0" gives
                ' brand "X" and description "X Y 1.0".
                modelo = conteudo_linha_enquanto_cadeia(car, "0123456789")
                car = conteudo_linha_apostexto(car, modelo)
                car = Trim(car)
                stImporta.descricaoseguro = Mid(my_trim(UCase(marca & " " & car)), 1, 100)
            Else
                lin = verifica_linha_texto(TextBox1, "Modelo:")
                If lin <> 0 Then
                    marca = my_trim(conteudo_linha(TextBox1, lin))
                    marca = my_trim(conteudo_linha_apostexto(marca, "Modelo:"))
                    modelo = conteudo_linha_enquanto_cadeia(marca, "0123456789")
                    marca = conteudo_linha_apostexto(marca, modelo)
                End If
                ' Here car holds the Marca text and marca holds the model text with its code
                ' removed, so the brand still comes first, as in the other branch. The description
                ' is upper-cased and cut to 100 characters.
                stImporta.descricaoseguro = Mid(my_trim(UCase(car & " " & marca)), 1, 100)
            End If
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Fills stImporta for the 2016 layout with insurer identity, proponent name and type, and a
    ''' description taken from the Marca line. Errors go to erro_comum and True is still returned.
    ''' </summary>
    Public Function importar_auto_allianz_2016()
        Try
            Dim lin As Integer
            Dim car As String = ""
            Dim modelo As String = ""
            stImporta.ramo = "AUTOMÓVEL"          'Define o ramo
            stImporta.susepseguradora = "05177"   'Susep da seguradora
            stImporta.seguradora = "ALLIANZ"      'Nome da seguradora
            lin = verifica_linha_texto(TextBox1, "Dados do Proponente")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin + 1))
                car = my_trim(conteudo_linha_apostexto(car, "Proponente:"))
                ' Here the labels are matched without a colon. The name is cut before the first
                ' CPF, or else before the first CNPJ.
                If verificar_texto_existe_string(car, "CPF") = True Then
                    car = conteudo_linha_antestexto(car, "CPF", False)
                    stImporta.pessoa = "F"
                Else
                    If verificar_texto_existe_string(car, "CNPJ") = True Then
                        car = conteudo_linha_antestexto(car, "CNPJ", False)
                        stImporta.pessoa = "J"
                    Else
                        ' With neither label on the proponent line, the proponent is taken as an
                        ' individual and the whole text after Proponente: becomes the name.
                        stImporta.pessoa = "F"
                    End If
                End If
                ' The name is upper-cased here because the 2016 client loader compares it with an
                ' upper-cased driver name.
                stImporta.nomecliente = UCase(car)
            End If
            car = ""
            lin = verifica_linha_texto(TextBox1, "Marca:")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Marca:"))
            End If
            ' Without a Modelo label on the Marca line, modelo stays empty and the description is
            ' just the Marca text.
            If verificar_texto_existe_string(car, "Modelo:") = True Then
                modelo = my_trim(conteudo_linha_apostexto(car, "Modelo:"))
                ' Keeps the text from the twelfth character on, so the first eleven characters
                ' after the Modelo label are dropped before the model is added to the brand.
                modelo = Mid(modelo, 12)
                car = my_trim(conteudo_linha_antestexto(car, "Modelo:", False))
            End If
            stImporta.descricaoseguro = Mid(my_trim(UCase(car & " " & modelo)), 1, 100)
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Parser for the 2019 layout, whose labels are matched in upper case. Besides the fields the
    ''' other parsers set, it settles the proposal type itself. The type is new by default, renewal
    ''' when the Tipo de seguro line mentions RENOVAÇÃO, and endorsement when the coverage period is
    ''' not exactly one year. Errors go to erro_comum and True is returned on every path.
    ''' </summary>
    Public Function importar_auto_allianz_2019()
        Try
            Dim lin As Integer
            Dim car As String = ""
            Dim marca As String = ""
            Dim modelo As String = ""
            Dim ano As String = ""
            Dim ini, fim As String
            stImporta.ramo = "AUTOMÓVEL"          'Define o ramo
            stImporta.susepseguradora = "05177"   'Susep da seguradora
            stImporta.seguradora = "ALLIANZ"      'Nome da seguradora
            stImporta.versao = "2019"
            stImporta.tipoproposta = "N"
            lin = verifica_linha_texto(TextBox1, "TIPO DE SEGURO:")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                ' The line is upper-cased before the search, so the accented word matches however
                ' the document capitalises it.
                car = UCase(car)
                If verificar_texto_existe_string(car, "RENOVAÇÃO") = True Then
                    stImporta.tipoproposta = "R"
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "VIGÊNCIA:")
            If lin <> 0 Then
                'VIGÊNCIA: DAS 24H DE 25/10/2019 ÀS 24H DE 25/10/2020
                car = conteudo_linha(TextBox1, lin)
                car = UCase(car)

                ' The start and end dates are each taken as the first block after their "24H DE"
                ' phrase.
                ini = conteudo_linha_apostexto(car, "DAS 24H DE")
                ini = bloco_da_linha(ini, 1)
                fim = conteudo_linha_apostexto(car, "ÀS 24H DE")
                fim = bloco_da_linha(fim, 1)
                Dim wcin, wcfi As Date
                ' Both dates default to today. If neither can be parsed, today plus one year never
                ' equals today, so the proposal is marked as an endorsement.
                wcin = Today
                wcfi = Today
                If IsDate(ini) Then
                    wcin = ini
                End If
                If IsDate(fim) Then
                    wcfi = fim
                End If
                ' A period that is not exactly one year marks an endorsement, and this overrides a
                ' renewal found above. Example: a start of 01/03/2020 plus one year is 01/03/2021,
                ' so an end of 01/03/2021 keeps N or R, while an end of 15/09/2020 gives E.
                If wcin.AddYears(1) <> wcfi Then
                    stImporta.tipoproposta = "E"
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "PROPONENTE:")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                car = UCase(car)
                car = conteudo_linha_apostexto(car, "PROPONENTE:")
                car = Trim(car)
                stImporta.nomecliente = car
                ' Individual is the default. Only a CNPJ: label on the line below the proponent
                ' switches to legal entity; the empty CPF branch leaves F unchanged.
                stImporta.pessoa = "F"
                'Se no texto abaixo constatar CNPJ: então é pessoa Jurídica
                car = conteudo_linha(TextBox1, lin + 1)
                If verificar_texto_existe_string(car, "CPF:") = True Then

                Else
                    If verificar_texto_existe_string(car, "CNPJ:") = True Then
                        stImporta.pessoa = "J"
                    End If
                End If
            End If
            ' The description is the whole rest of the line after VEÍCULO:, upper-cased. It is not
            ' cut to 100 characters as in the other parsers.
            lin = verifica_linha_texto(TextBox1, "VEÍCULO:")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                car = UCase(car)
                car = conteudo_linha_apostexto(car, "VEÍCULO:")
                car = Trim(car)
                stImporta.descricaoseguro = car
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Builds the single client row for the NOVA layout from stImporta and the text, then one
    ''' address row and, when a phone is found, one phone row. Birth date, marital status and sex
    ''' are copied only when the named driver equals the client name. Any exception returns False
    ''' with no message, and the rows already added stay in place.
    ''' </summary>
    Public Function carregar_cliente_05177_nova() As Boolean
        Try
            ' Rows(0) is the row just added only when the cliente table was empty beforehand. The
            ' same holds for every other table this form fills through index 0.
            dsImportaMemoria.cliente.Rows.Add()
            Dim lin As Integer
            Dim car, ini, fim, endereco As String
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 marks an unknown marital status. It remains when none of the cases below
                ' matches.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    lin = verifica_linha_texto(TextBox1, "Nome Condutor:")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin))
                        car = my_trim(conteudo_linha_apostexto(car, "Nome Condutor:"))
                        car = UCase(car)
                        ' nomecliente was upper-cased by the parser and the driver name is
                        ' upper-cased here, so the test is an exact match. Any difference in
                        ' spacing or punctuation skips all the driver fields.
                        If stImporta.nomecliente = car Then
                            lin = verifica_linha_texto(TextBox1, "Data de nascimento:")
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "Data de nascimento:"))
                            If IsDate(car) Then
                                .Item("nascimento") = CDate(car)
                            End If
                            lin = verifica_linha_texto(TextBox1, "Estado Civil:")
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "Estado Civil:"))
                            ' Only the first five characters are compared, and only in the three
                            ' casings listed. Any other mix of upper and lower case leaves ecivil
                            ' at -1. Separated is grouped with divorced.
                            Select Case Mid(car, 1, 5)
                                Case "CASAD", "casad", "Casad"
                                    .Item("ecivil") = 2  'Casado(a)
                                Case "SOLTE", "solte", "Solte"
                                    .Item("ecivil") = 1  'Solteiro(a)
                                Case "DISQU", "disqu", "Disqu"
                                    .Item("ecivil") = 4  'Desquitada
                                Case "DIVOR", "divor", "Divor", "SEPAR", "separ", "Separ"
                                    .Item("ecivil") = 3  'Divorciado(a)
                                Case "VIUVO", "viuvo", "Viuvo", "VIÚVO", "viúvo", "Viúvo"
                                    .Item("ecivil") = 5  'Viúvo(a)
                            End Select
                            lin = verifica_linha_texto(TextBox1, "Sexo:")
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "Sexo:"))
                            ' The search leaves out the first letter of the word, so both
                            ' capitalised and lower-case spellings match.
                            If verificar_texto_existe_string(car, "eminino") = True Then
                                .Item("sexo") = "F"
                            Else
                                If verificar_texto_existe_string(car, "asculino") = True Then
                                    .Item("sexo") = "M"
                                End If
                            End If
                        End If
                    End If
                    ' The document columns get empty defaults here, so the row has them even when
                    ' nothing is found below.
                    .Item("tipodoc") = 1
                    .Item("numerocnh") = ""
                    .Item("orgaodoc") = ""
                    .Item("numerodoc") = ""
                    ' The CPF comes from the CPF/CNPJ line when that line exists, otherwise from
                    ' the last block of the line after Dados do Proponente. In both cases only a
                    ' 14-character value is stored.
                    lin = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin))
                        car = my_trim(conteudo_linha_apostexto(car, "CPF/CNPJ:"))
                        If Len(car) = 14 Then
                            .Item("cpf") = car
                        End If
                    Else
                        lin = verifica_linha_texto(TextBox1, "Dados do Proponente")
                        If lin <> 0 Then
                            car = my_trim(conteudo_linha(TextBox1, lin + 1))
                            car = ultimo_bloco(car)
                            car = Trim(car)
                            If Len(car) = 14 Then
                                .Item("cpf") = car
                            End If
                        End If
                    End If
                Else
                    ' The legal entity path uses the same two sources, but accepts only an
                    ' 18-character punctuated CNPJ.
                    lin = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin))
                        car = my_trim(conteudo_linha_apostexto(car, "CPF/CNPJ:"))
                        If Len(car) = 18 Then
                            .Item("cnpj") = car
                        End If
                    Else
                        lin = verifica_linha_texto(TextBox1, "Dados do Proponente")
                        If lin <> 0 Then
                            car = my_trim(conteudo_linha(TextBox1, lin + 1))
                            car = ultimo_bloco(car)
                            car = Trim(car)
                            If Len(car) = 18 Then
                                .Item("cnpj") = car
                            End If
                        End If
                    End If
                End If
            End With
            ' The address block runs from Endereço: to Demonstração do Prêmio across the whole
            ' text. Each field is cut between the next pair of labels inside that block.
            ' Rows.Count - 1 always addresses the endereco row just added.
            lin = verifica_linha_texto(TextBox1, "Endereço:")
            If lin <> 0 Then
                dsImportaMemoria.endereco.Rows.Add()
                car = conteudo_linha_entretexto(TextBox1.Text, "Endereço:", "Demonstração do Prêmio")
                ' The text before the first comma holds the street type and name: its first block
                ' is the type and the rest is the name. Example: "Rua das Flores, 120, Apto 3"
                ' gives Rua and "das Flores".
                ini = my_trim(conteudo_linha_antestexto(car, ",", False))
                fim = my_trim(bloco_da_linha(ini, 1))
                ini = my_trim(conteudo_linha_apostexto(ini, fim))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = fim
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = ini
                ' Number and complement are the text between the street name with its comma and
                ' Bairro:. A further comma splits them, with the number cut to 10 characters and
                ' the complement to 20. In the example, "120, Apto 3" gives 120 and "Apto 3".
                endereco = conteudo_linha_entretexto(car, ini & ",", "Bairro:")
                endereco = Trim(endereco)
                If verificar_texto_existe_string(endereco, ",") Then
                    fim = conteudo_linha_antestexto(endereco, ",", False)
                    fim = Trim(fim)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(fim, 1, 10)
                    fim = conteudo_linha_apostexto(endereco, ",")
                    fim = Trim(fim)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(fim, 1, 20)
                Else
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(endereco, 1, 10)
                End If
                endereco = conteudo_linha_entretexto(car, "Bairro:", "Telefone:")
                endereco = Trim(endereco)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = endereco
                ' The CEP is the last block of the whole address block. It is kept only with 9
                ' characters, the punctuated 00000-000 form.
                fim = my_trim(ultimo_bloco(car))
                If Len(fim) = 9 Then
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = fim
                End If
                endereco = conteudo_linha_entretexto(car, "Cidade:", "Estado:")
                endereco = Trim(endereco)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = endereco
                endereco = conteudo_linha_entretexto(car, "Estado:", "CEP:")
                endereco = Trim(endereco)
                ' The state is stored only as a two-character code. Anything longer or shorter is
                ' dropped.
                If Len(endereco) = 2 Then
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = endereco
                End If
                endereco = conteudo_linha_entretexto(car, "Telefone:", "Cidade:")
                endereco = Trim(endereco)
                ' The first two characters are wrapped as an area code and the rest is appended
                ' unchanged. Example: "1133334444" becomes "(11) 33334444", with no hyphen
                ' inserted.
                If Len(endereco) >= 2 Then
                    endereco = "(" & Mid(endereco, 1, 2) & ") " & Mid(endereco, 3, Len(endereco) - 2)
                    dsImportaMemoria.fones.Rows.Add()
                    ' Phone type 6 is the only type this loader writes.
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = endereco
                End If
            End If
            ' Marks stImporta as confirmed. Each loader sets the same flag when it finishes
            ' without an exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds the single insurance row for the NOVA layout: proposal type code, proposal number,
    ''' coverage dates, vehicle data, deductible and bonus class. It then adds one coverage row per
    ''' value found. Door count and fuel are inferred from the description set by the parser. Any
    ''' exception returns False with no message.
    ''' </summary>
    Public Function carregar_proposta_05177_nova() As Boolean
        Try
            dsImportaMemoria.seguro.Rows.Add()  'Primeira linha do cabeçalho de seguro
            Dim lin As Integer
            Dim car, ini As String
            With dsImportaMemoria.seguro.Rows(0)
                ' The proposal type maps N to 1, R to 2 and E to 3. Any other value keeps the
                ' default of 1.
                .Item("tipoproposta") = 1
                Select Case stImporta.tipoproposta
                    Case "N"
                        .Item("tipoproposta") = 1
                    Case "R"
                        .Item("tipoproposta") = 2
                    Case "E"
                        .Item("tipoproposta") = 3
                End Select
                ' The proposal number is on the line after the label, with either spelling of the
                ' number sign, and is cut to 25 characters.
                lin = verifica_linha_texto_2(TextBox1, "Nº Proposta:", "No Proposta:")
                car = my_trim(conteudo_linha(TextBox1, lin + 1))
                .Item("nproposta") = Mid(car, 1, 25)
                lin = verifica_linha_texto(TextBox1, "Vigência das 24h de")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Vigência das 24h de"))
                    ' The start date is the first block after the label and the end date is the
                    ' last block on that line. Each is stored only when IsDate accepts it.
                    ini = bloco_da_linha(car, 1)
                    If IsDate(ini) Then
                        .Item("dtiniciovig") = CDate(ini)
                    End If
                    ini = ultimo_bloco(car)
                    If IsDate(ini) Then
                        .Item("dtfinalvig") = CDate(ini)
                    End If
                End If
                .Item("napolice") = ""
                .Item("nendosso") = ""
                If stImporta.tipoproposta = "E" Then
                    'É um endosso
                    ini = bloco_da_linha(car, 1)
                    If IsNumeric(ini) Then
                        If Val(ini) <> 0 Then
                            .Item("napolice") = ini
                        End If
                    End If
                    ' Every endorsement imported by this loader is labelled as a vehicle
                    ' substitution.
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If
                lin = verifica_linha_texto(TextBox1, "Veículo zero km:")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Veículo zero km:"))
                    ' Only a value starting with a capital S counts as zero km. Anything else,
                    ' including a lower-case s, stores False.
                    If Mid(car, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    Else
                        .Item("zerovf") = False
                    End If
                End If
                lin = verifica_linha_texto(TextBox1, "Ano Modelo:")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Ano Modelo:"))
                    ' A single four-digit year is stored as both the manufacturing year and the
                    ' model year.
                    ini = bloco_da_linha(car, 1)
                    If Len(ini) = 4 Then
                        If IsNumeric(ini) Then
                            .Item("anofab") = ini
                            .Item("anomod") = ini
                        End If
                    End If
                    ' Plate and chassis are read from the same Ano Modelo line, each as the first
                    ' block after its own label.
                    ini = my_trim(conteudo_linha_apostexto(car, "Placa:"))
                    ini = bloco_da_linha(ini, 1)
                    If ini <> "" Then
                        ' An 8-character plate is kept as it is. A 7-character plate gets a hyphen
                        ' after the third character, so ABC1234 becomes ABC-1234. Any other length
                        ' is ignored.
                        If Len(ini) = 8 Then
                            .Item("placa") = ini
                        End If
                        If Len(ini) = 7 Then
                            .Item("placa") = Mid(ini, 1, 3) & "-" & Mid(ini, 4, 4)
                        End If
                    End If
                    ini = my_trim(conteudo_linha_apostexto(car, "Chassi:"))
                    ini = bloco_da_linha(ini, 1)
                    ' Only a 17-character chassis is accepted.
                    If Len(ini) = 17 Then
                        .Item("chassi") = ini
                    End If
                End If
                .Item("passageiros") = 0
                ' The description is normalised inside stImporta itself, so anything that reads it
                ' later sees the trimmed, upper-cased form.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro
                car = my_trim(stImporta.descricaoseguro)
                ' The door tests run in the order 4P, 2P, 5P, 3P and stop at the first hit, so a
                ' text containing both 4P and 2P gives 4. With no hit, portas stays unset.
                If verificar_texto_existe_string(car, "4P") = True Then
                    .Item("portas") = 4
                Else
                    If verificar_texto_existe_string(car, "2P") = True Then
                        .Item("portas") = 2
                    Else
                        If verificar_texto_existe_string(car, "5P") = True Then
                            .Item("portas") = 5
                        Else
                            If verificar_texto_existe_string(car, "3P") = True Then
                                .Item("portas") = 3
                            End If
                        End If
                    End If
                End If
                ' Fuel codes are tested in the order FLEX 8, DIESEL or DIES. 3, GAS. 2, ALC 1. The
                ' first hit wins, so FLEX takes priority over any other word in the same text.
                If verificar_texto_existe_string(car, "FLEX") = True Then
                    .Item("combustivel") = 8
                Else
                    If verificar_texto_existe_string(car, "DIESEL") = True Or verificar_texto_existe_string(car, "DIES.") = True Then
                        .Item("combustivel") = 3
                    Else
                        If verificar_texto_existe_string(car, "GAS.") = True Then
                            .Item("combustivel") = 2
                        Else
                            If verificar_texto_existe_string(car, "ALC") = True Then
                                .Item("combustivel") = 1
                            End If
                        End If
                    End If
                End If
                ' The deductible starts as type 1 with value 0. It becomes 11 for the reduced
                ' option, and 0 when the coverage section has no Opção contratada line.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                lin = verifica_linha_texto(TextBox1, "Coberturas/Serviços agregados:")
                If lin <> 0 Then
                    lin = verifica_linha_texto(TextBox1, "Opção contratada:")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin))
                        If verificar_texto_existe_string(car, "Reduzida") = True Then
                            .Item("tipofranquia") = 11
                        End If
                    Else
                        .Item("tipofranquia") = 0
                    End If
                    ' The value is read only while a type remains. It is the last block of the
                    ' line after the coverage heading and is stored only when numeric.
                    If .Item("tipofranquia") <> 0 Then
                        lin = verifica_linha_texto(TextBox1, "Coberturas/Serviços agregados:")
                        If lin <> 0 Then
                            car = my_trim(conteudo_linha(TextBox1, lin + 1))
                            car = ultimo_bloco(car)
                            If car <> "" Then
                                If IsNumeric(car) Then
                                    .Item("vlfranquia") = car
                                End If
                            End If
                        End If
                    End If
                Else
                    ' Without the coverage heading, the deductible comes from the line after
                    ' Franquias (Valores R$), using the first block after R$.
                    lin = verifica_linha_texto(TextBox1, "Franquias (Valores R$)")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin + 1))
                        If verificar_texto_existe_string(car, "Reduzida") = True Then
                            .Item("tipofranquia") = 11
                        End If
                        If verificar_texto_existe_string(car, "R$") = True Then
                            car = conteudo_linha_apostexto(car, "R$")
                            car = bloco_da_linha(car, 1)
                            If car <> "" Then
                                If IsNumeric(car) Then
                                    .Item("vlfranquia") = car
                                End If
                            End If
                        End If
                    End If
                End If
                .Item("renavam") = ""
                lin = verifica_linha_texto(TextBox1, "Classe bônus:")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "bônus:"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        ' Bonus classes above 10 are rejected and leave bonus unset.
                        If Val(car) <= 10 Then
                            .Item("bonus") = Val(car)
                        End If
                    End If
                End If
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                ' These three columns get fixed values; the text is never consulted for them.
                .Item("rastreador") = 1
            End With
            'COBERTURAS
            lin = verifica_linha_texto(TextBox1, "Coberturas/Serviços agregados:")
            ' Falls back to the shorter Coberturas: heading. Whichever heading is found anchors
            ' the main coverage row.
            If lin = 0 Then
                lin = verifica_linha_texto(TextBox1, "Coberturas:")     'Complemento a função acima
            End If
            If lin <> 0 Then
                ' The main coverage row uses id 1 with a default value of 100. The number read
                ' after "mercado" on the next line replaces it when numeric.
                dsImportaMemoria.coberturas.Rows.Add()  'Primeira linha do cabeçalho de cobertura
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = 100
                car = my_trim(conteudo_linha(TextBox1, lin + 1))
                car = my_trim(conteudo_linha_apostexto(car, "mercado"))
                ' Only the leading run of digits, dots and commas is kept, so any text after the
                ' number is dropped before the numeric test.
                car = conteudo_linha_enquanto_cadeia(car, "0123456789.,")
                If car <> "" Then
                    If IsNumeric(car) Then
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                    End If
                End If
            End If
            ' Each optional coverage is found by one keyword and read from that same line. A row
            ' is added only when the value is non-empty, numeric and not the literal text 0,00.
            lin = verifica_linha_texto(TextBox1, "Materiais")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Materiais"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                ' Only the exact text 0,00 counts as zero here, so a value written as 0 still
                ' creates a row.
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5    'Danos Materiais
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "Corporais")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Corporais"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6    'Danos corporais
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            ' Keywords such as Morais and Morte match anywhere in the text, so the first line
            ' containing the word is the one used.
            lin = verifica_linha_texto(TextBox1, "Morais")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Morais"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10    'Danos morais
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "Morte")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Morte"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7    'Morte
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "Permanente")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Permanente"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8    'IPA
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads the installment count, first and later installment values, due day, payment mode and
    ''' debit account for the NOVA layout. It writes one cab_parcelas row, one parcelas row per
    ''' installment and one premios row. The import stops with a message and False when the count is
    ''' missing, non-numeric or over 12, or when there is no Modo Pagamento line. Installment 1 is
    ''' due today; the others fall on the parsed day in successive months.
    ''' </summary>
    Public Function carregar_financeiro_05177_nova() As Boolean
        Try
            Dim lin, ind As Integer
            Dim car, fim As String
            '---------------------------------------------------------------------------------------
            Dim wn_iof As Single = frmFinanceiroSeguroPL.wn_iofpadrao  'IOF PADRÃO
            Dim wn_valorp1 As Single = 0.0
            Dim wn_valorpd As Single = 0.0
            ' Payment code 3 is the default for both the first and the later installments. Both
            ' switch to 1 when the payment mode mentions Débito.
            Dim wn_formapagp1 As Integer = 3
            Dim wn_formapagpd As Integer = 3
            Dim wc_email As String = ""
            Dim wd_primvenc As Date = Today, wd_demvenc As Date = Today
            Dim wc_dia As String = "", wc_mes As String = "", wc_ano As String = ""
            Dim wn_dia As Integer = -1
            Dim wc_data As String = ""
            Dim wl_cc As Boolean = False, wl_confirma As Boolean = True, wl_debito As Boolean = False
            '---------------------------------------------------------------------------------------
            Dim wn_qtdparcelas As Integer = 1
            car = ""
            ' The label is accepted with either the º sign or a plain o.
            lin = verifica_linha_texto_2(TextBox1, "Nº de parcelas:", "No de parcelas:")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto_2(car, "Nº de parcelas:", "No de parcelas:"))
                car = bloco_da_linha(car, 1)
            End If
            If car = "" Then
                mensagem("Atenção!", "Não pode ser determinada a quantidade de parcelas.")
                Return False
            Else
                If IsNumeric(car) = False Then
                    mensagem("Atenção!", "Não pode ser determinada a quantidade de parcelas.")
                    Return False
                End If
            End If
            ' 12 is the upper limit. A count of zero or a negative count passes this test and
            ' produces no parcel rows.
            If Val(car) > 12 Then
                mensagem("Atenção!", "Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If
            wn_qtdparcelas = Val(car)
            ' Row 0 of cab_parcelas holds movement type 1 and the count that the parcel loop below
            ' reads back.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1
            dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = wn_qtdparcelas
            'PARCELAS
            lin = verifica_linha_texto(TextBox1, "Modo Pagamento")
            If lin = 0 Then
                mensagem("Atenção!", "Não pode ser verificado o valor das parcelas.")
                Return False
            End If
            car = my_trim(conteudo_linha(TextBox1, lin))
            ' Débito may appear on the Modo Pagamento line itself or on the line right after it.
            If verificar_texto_existe_string(car, "Débito") = True Then
                wl_debito = True
                wn_formapagp1 = 1
                wn_formapagpd = 1
            Else
                fim = my_trim(conteudo_linha(TextBox1, lin + 1))
                If verificar_texto_existe_string(fim, "Débito") = True Then
                    wl_debito = True
                    wn_formapagp1 = 1
                    wn_formapagpd = 1
                End If
            End If
            ' The line after the installment header holds three values: the first value before
            ' Demais, the later value as the last block, and the due day after Dia:.
            lin = verifica_linha_texto_2(TextBox1, "Parc. Venc.", "Parc. Venc .")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin + 1))
                fim = conteudo_linha_antestexto(car, "Demais", False)
                fim = Trim(fim)
                ' The first value is the last block of the text before Demais.
                fim = ultimo_bloco(fim)
                If IsNumeric(fim) Then
                    wn_valorp1 = fim
                End If
                ' With a single installment, the later value stays 0.
                If wn_qtdparcelas > 1 Then
                    fim = ultimo_bloco(car)
                    If IsNumeric(fim) Then
                        wn_valorpd = fim
                    End If
                End If
                fim = conteudo_linha_apostexto(car, "Dia:")
                fim = bloco_da_linha(fim, 1)
                fim = Trim(fim)
                If IsNumeric(fim) Then
                    ' A day outside 1 to 31 leaves wn_dia at -1, and the parcel loop then uses
                    ' today's day instead.
                    If Val(fim) >= 1 And Val(fim) <= 31 Then
                        wn_dia = CInt(fim)
                    End If
                End If
            End If
            ' The account fields are reset on every call, so a lookup that fails does not carry
            ' values from an earlier import. The default bank code is 1.
            wc_banco = 1
            wc_agencia = ""
            wc_conta = ""
            wc_pessoa = "F"
            wc_cpfcnpj = ""
            If wl_debito = True Then 'Verifica os dados da conta corrente
                lin = verifica_linha_texto(TextBox1, "Demonstração do Prêmio")
                If lin <> 0 Then
                    ' The bank details are expected two lines below Demonstração do Prêmio, with
                    ' Banco:, Agência: and Conta: on one line.
                    car = my_trim(conteudo_linha(TextBox1, lin + 2))

                    fim = conteudo_linha_entretexto(car, "Banco:", "Agência:")
                    fim = Trim(fim)
                    If IsNumeric(fim) Then
                        ' A bank code above 999 is rejected, and the default stays.
                        If Val(fim) <= 999 Then
                            wc_banco = fim
                        End If
                    End If
                    fim = conteudo_linha_entretexto(car, "Agência:", "Conta:")
                    fim = Trim(fim)
                    wc_agencia = fim
                    ' A trailing hyphen on the branch is removed, so "1234-" becomes "1234".
                    If Len(wc_agencia) > 0 AndAlso Mid(wc_agencia, Len(wc_agencia), 1) = "-" Then
                        wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                    End If
                    ' The account is the last block of the bank line.
                    fim = ultimo_bloco(car)
                    fim = Trim(fim)
                    wc_conta = fim
                    ' The holder's document follows the same lookup as the client loader: the
                    ' CPF/CNPJ line first, then the proponent line, accepting 14 characters for F
                    ' and 18 for J.
                    If stImporta.pessoa = "F" Then
                        wc_pessoa = "F"
                        lin = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If lin <> 0 Then
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "CPF/CNPJ:"))
                            If Len(car) = 14 Then
                                wc_cpfcnpj = car
                            End If
                        Else
                            lin = verifica_linha_texto(TextBox1, "Dados do Proponente")
                            If lin <> 0 Then
                                car = my_trim(conteudo_linha(TextBox1, lin + 1))
                                car = ultimo_bloco(car)
                                car = Trim(car)
                                If Len(car) = 14 Then
                                    wc_cpfcnpj = car
                                End If
                            End If
                        End If
                    Else
                        wc_pessoa = "J"
                        lin = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If lin <> 0 Then
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "CPF/CNPJ:"))
                            If Len(car) = 18 Then
                                wc_cpfcnpj = car
                            End If
                        Else
                            lin = verifica_linha_texto(TextBox1, "Dados do Proponente")
                            If lin <> 0 Then
                                car = my_trim(conteudo_linha(TextBox1, lin + 1))
                                car = ultimo_bloco(car)
                                car = Trim(car)
                                If Len(car) = 18 Then
                                    wc_cpfcnpj = car
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            'Grava os valores de Parcela
            For ind = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                ' The loop bound is read back from cab_parcelas row 0, so the count stored above
                ' decides how many rows are added.
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If ind = 1 Then
                        ' The first installment gets the first value and today's date. Bank fields
                        ' are copied only when its payment code is 1.
                        .Item("valor") = wn_valorp1
                        .Item("id_formapag") = wn_formapagp1
                        .Item("vencimento") = wd_primvenc
                        If wn_formapagp1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = wn_valorpd
                        .Item("id_formapag") = wn_formapagpd
                        ' wd_demvenc starts at today and moves forward one month for each later
                        ' installment. Installment 2 therefore falls in next month, installment 3
                        ' in the month after, and so on.
                        wd_demvenc = wd_demvenc.AddMonths(1)
                        ' The due day is the parsed day or, when none was found, today's day. It
                        ' is assigned to a string without zero padding.
                        wc_dia = IIf(wn_dia = -1, Today.Day, wn_dia)
                        wc_mes = strzeron(Month(wd_demvenc), 2)
                        wc_ano = strzeron(Year(wd_demvenc), 4)
                        wc_data = wc_dia & "/" & wc_mes & "/" & wc_ano
                        ' When the day does not exist in that month, retorna_data_melhor_dia moves
                        ' it back. Example: on 15/01/2020 with Dia 31 and three installments, the
                        ' second is built as 31/02/2020, which is invalid, and becomes 29/02/2020.
                        ' The third is 31/03/2020, which is valid.
                        If IsDate(wc_data) Then
                            .Item("vencimento") = CDate(wc_data)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(wc_dia, wc_mes, wc_ano)
                        End If
                        If wn_formapagpd = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next
            ' AcceptChanges sets the new parcel rows to the Unchanged state, so they no longer
            ' count as Added.
            dsImportaMemoria.parcelas.AcceptChanges()
            'PRÊMIO
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                ' All four amounts start at 0. Each is replaced only by a numeric value that is
                ' not the literal 0,00.
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                lin = verifica_linha_texto(TextBox1, "Prêmio líquido (R$):")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Prêmio líquido (R$):"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "0,00" Then
                            .Item("premioliquido") = car
                        End If
                    End If
                End If
                lin = verifica_linha_texto(TextBox1, "Custo da apólice (R$):")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Custo da apólice (R$):"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "0,00" Then
                            .Item("custoapolice") = car
                        End If
                    End If
                End If
                lin = verifica_linha_texto(TextBox1, "IOF (R$):")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "IOF (R$):"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "0,00" Then
                            .Item("IOF") = car
                        End If
                    End If
                End If
                ' Interest is stored in the adicional column.
                lin = verifica_linha_texto(TextBox1, "Valor juros (R$):")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Valor juros (R$):"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "0,00" Then
                            .Item("adicional") = car
                        End If
                    End If
                End If
                .Item("descontocorretor") = 0
            End With
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 2016 version of the client loader. It uses the same driver matching and marital status rules
    ''' as NOVA. CPF and CNPJ are read from the proponent line after their labels, and the address
    ''' block runs from Dados do Proponente to Dados do Produto. Any exception returns False.
    ''' </summary>
    Public Function carregar_cliente_05177_2016() As Boolean
        Try
            dsImportaMemoria.cliente.Rows.Add()
            Dim lin As Integer
            Dim car, ini, fim, endereco As String
            With dsImportaMemoria.cliente.Rows(0)
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    lin = verifica_linha_texto(TextBox1, "Nome Condutor:")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin))
                        car = my_trim(conteudo_linha_apostexto(car, "Nome Condutor:"))
                        car = UCase(car)
                        ' The same exact comparison as in the NOVA loader, against the name the
                        ' 2016 parser upper-cased.
                        If stImporta.nomecliente = car Then
                            lin = verifica_linha_texto(TextBox1, "Data de nascimento:")
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "Data de nascimento:"))
                            If IsDate(car) Then
                                .Item("nascimento") = CDate(car)
                            End If
                            lin = verifica_linha_texto(TextBox1, "Estado Civil:")
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "Estado Civil:"))
                            Select Case Mid(car, 1, 5)
                                Case "CASAD", "casad", "Casad"
                                    .Item("ecivil") = 2  'Casado(a)
                                Case "SOLTE", "solte", "Solte"
                                    .Item("ecivil") = 1  'Solteiro(a)
                                Case "DISQU", "disqu", "Disqu"
                                    .Item("ecivil") = 4  'Desquitada
                                Case "DIVOR", "divor", "Divor", "SEPAR", "separ", "Separ"
                                    .Item("ecivil") = 3  'Divorciado(a)
                                Case "VIUVO", "viuvo", "Viuvo", "VIÚVO", "viúvo", "Viúvo"
                                    .Item("ecivil") = 5  'Viúvo(a)
                            End Select
                            lin = verifica_linha_texto(TextBox1, "Sexo:")
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "Sexo:"))
                            If verificar_texto_existe_string(car, "eminino") = True Then
                                .Item("sexo") = "F"
                            Else
                                If verificar_texto_existe_string(car, "asculino") = True Then
                                    .Item("sexo") = "M"
                                End If
                            End If
                        End If
                    End If
                    .Item("tipodoc") = 1
                    .Item("numerocnh") = ""
                    .Item("orgaodoc") = ""
                    .Item("numerodoc") = ""
                    ' cpf is emptied first, so it stays empty unless a 14-character value is
                    ' found.
                    .Item("cpf") = ""
                    lin = verifica_linha_texto(TextBox1, "Dados do Proponente")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin + 1))
                        car = my_trim(conteudo_linha_apostexto(car, "Proponente:"))
                        ' The presence test uses CPF without a colon, but the value is cut after
                        ' "CPF:".
                        If verificar_texto_existe_string(car, "CPF") = True Then
                            car = conteudo_linha_apostexto(car, "CPF:")
                            car = my_trim(car)
                            If Len(car) = 14 Then
                                .Item("cpf") = car
                            End If
                        End If
                    End If
                Else
                    lin = verifica_linha_texto(TextBox1, "Dados do Proponente")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin + 1))
                        car = my_trim(conteudo_linha_apostexto(car, "Proponente:"))
                        If verificar_texto_existe_string(car, "CNPJ") = True Then
                            car = conteudo_linha_apostexto(car, "CNPJ:")
                            car = my_trim(car)
                            If Len(car) = 18 Then
                                .Item("cnpj") = car
                            End If
                        End If
                    End If
                End If
            End With
            endereco = ""
            ' lin still holds the result of the Dados do Proponente lookup from either branch
            ' above, so no address row is added when that heading is missing.
            If lin <> 0 Then
                dsImportaMemoria.endereco.Rows.Add()
                car = conteudo_linha_entretexto(TextBox1.Text, "Dados do Proponente", "Dados do Produto")
                car = my_trim(car)
                ini = conteudo_linha_entretexto(car, "Endereço:", "Bairro:")
                ini = my_trim(ini)
                ' The street type is the text before the first space, and the street name lies
                ' between it and the first comma. Example: "Avenida Central, 500, Sala 2" gives
                ' Avenida and Central, then number 500 and complement "Sala 2".
                fim = conteudo_linha_antestexto(ini, " ", False)
                fim = my_trim(fim)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = fim
                fim = conteudo_linha_entretexto(ini, fim, ",")
                fim = my_trim(fim)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = fim
                ini = conteudo_linha_apostexto(ini, fim)
                ini = my_trim(ini)
                ' A comma left at the start after removing the street name is dropped before the
                ' number and complement are split.
                If Mid(ini, 1, 1) = "," Then
                    ini = Mid(ini, 2, Len(ini) - 1)
                End If
                If verificar_texto_existe_string(ini, ",") = True Then
                    fim = conteudo_linha_antestexto(ini, ",", False)
                    fim = my_trim(fim)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(fim, 1, 10)
                    fim = conteudo_linha_apostexto(ini, ",")
                    fim = my_trim(fim)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(fim, 1, 20)
                Else
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(ini, 1, 10)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""
                End If
                ini = conteudo_linha_entretexto(car, "Bairro:", "Telefone:")
                ini = my_trim(ini)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = ini
                ini = conteudo_linha_entretexto(car, "Cidade:", "Estado:")
                ini = my_trim(ini)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = ini
                ini = conteudo_linha_entretexto(car, "Estado:", "CEP:")
                ini = my_trim(ini)
                ' The state is stored as found, with no two-character check.
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = ini
                'CEP
                ini = conteudo_linha_apostexto(car, "CEP:")
                ini = my_trim(ini)
                ' Only the first 9 characters after CEP: are kept, enough for the 00000-000 form.
                ' A shorter value is ignored.
                If Len(ini) >= 9 Then
                    ini = Mid(ini, 1, 9)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = ini
                End If
                'TELEFONE
                ini = conteudo_linha_entretexto(car, "Telefone:", "Cidade:")
                ini = my_trim(ini)
                ' A value longer than 8 characters gets its first two characters wrapped as an
                ' area code. A shorter non-empty value is stored unchanged. Both cases use phone
                ' type 6.
                If Len(ini) > 8 Then
                    ini = "(" & Mid(ini, 1, 2) & ") " & Mid(ini, 3, Len(car) - 2)
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ini
                Else
                    If ini <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = ini
                    End If
                End If
            End If
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 2016 version of the proposal loader. The end of coverage is the first block after "às 24h
    ''' de". The endorsed policy number comes from the last block of the No Apólice Endossada line.
    ''' Zero km may also come from a Valor de novo line. The reduced deductible is read from a
    ''' Franquia: label on the Ano Modelo line. Coverage rows follow the NOVA rules.
    ''' </summary>
    Public Function carregar_proposta_05177_2016() As Boolean
        Try
            dsImportaMemoria.seguro.Rows.Add()  'Primeira linha do cabeçalho de seguro
            Dim lin As Integer
            Dim car, ini As String
            With dsImportaMemoria.seguro.Rows(0)
                .Item("tipoproposta") = 1
                Select Case stImporta.tipoproposta
                    Case "N"
                        .Item("tipoproposta") = 1
                    Case "R"
                        .Item("tipoproposta") = 2
                    Case "E"
                        .Item("tipoproposta") = 3
                End Select
                lin = verifica_linha_texto_2(TextBox1, "Nº Proposta:", "No Proposta:")
                car = my_trim(conteudo_linha(TextBox1, lin + 1))
                .Item("nproposta") = Mid(car, 1, 25)
                lin = verifica_linha_texto(TextBox1, "Vigência das 24h de")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Vigência das 24h de"))
                    ini = bloco_da_linha(car, 1)
                    If IsDate(ini) Then
                        .Item("dtiniciovig") = CDate(ini)
                    End If
                    ' The end date is searched in the text left after the start label, and is
                    ' taken as the first block after "às 24h de".
                    car = my_trim(conteudo_linha_apostexto(car, "às 24h de"))
                    ini = bloco_da_linha(car, 1)
                    If IsDate(ini) Then
                        .Item("dtfinalvig") = CDate(ini)
                    End If
                End If
                .Item("napolice") = ""
                .Item("nendosso") = ""
                If stImporta.tipoproposta = "E" Then
                    'É um endosso
                    car = ""
                    lin = verifica_linha_texto(TextBox1, "No Apólice Endossada")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin))
                    End If
                    ' When the endorsed-policy line is missing, car is empty and no policy number
                    ' is stored.
                    ini = ultimo_bloco(car)
                    If IsNumeric(ini) Then
                        If Val(ini) <> 0 Then
                            .Item("napolice") = ini
                        End If
                    End If
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If
                lin = verifica_linha_texto(TextBox1, "Veículo zero km:")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Veículo zero km:"))
                    If Mid(car, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    Else
                        .Item("zerovf") = False
                    End If
                Else
                    ' Zero km falls back to the Valor de novo (Zero KM) label only when the
                    ' Veículo zero km label is absent.
                    lin = verifica_linha_texto(TextBox1, "Valor de novo (Zero KM):")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin))
                        car = my_trim(conteudo_linha_apostexto(car, "Valor de novo (Zero KM):"))
                        If Mid(car, 1, 1) = "S" Then
                            .Item("zerovf") = True
                        Else
                            .Item("zerovf") = False
                        End If
                    End If
                End If
                .Item("tipofranquia") = 1
                lin = verifica_linha_texto(TextBox1, "Ano Modelo:")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Ano Modelo:"))
                    ini = bloco_da_linha(car, 1)
                    If Len(ini) = 4 Then
                        If IsNumeric(ini) Then
                            .Item("anofab") = ini
                            .Item("anomod") = ini
                        End If
                    End If
                    ini = my_trim(conteudo_linha_apostexto(car, "Placa:"))
                    ini = bloco_da_linha(ini, 1)
                    If ini <> "" Then
                        If Len(ini) = 8 Then
                            .Item("placa") = ini
                        End If
                        If Len(ini) = 7 Then
                            .Item("placa") = Mid(ini, 1, 3) & "-" & Mid(ini, 4, 4)
                        End If
                    End If
                    ini = my_trim(conteudo_linha_apostexto(car, "Chassi:"))
                    ini = bloco_da_linha(ini, 1)
                    If Len(ini) = 17 Then
                        .Item("chassi") = ini
                    End If
                    ini = my_trim(conteudo_linha_apostexto(car, "Franquia:"))
                    ' Only the exact text Reduzida switches the type to 11. Anything else keeps
                    ' type 1.
                    If ini = "Reduzida" Then
                        .Item("tipofranquia") = 11
                    End If
                End If
                .Item("passageiros") = 0
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro
                car = my_trim(stImporta.descricaoseguro)
                If verificar_texto_existe_string(car, "4P") = True Then
                    .Item("portas") = 4
                Else
                    If verificar_texto_existe_string(car, "2P") = True Then
                        .Item("portas") = 2
                    Else
                        If verificar_texto_existe_string(car, "5P") = True Then
                            .Item("portas") = 5
                        Else
                            If verificar_texto_existe_string(car, "3P") = True Then
                                .Item("portas") = 3
                            End If
                        End If
                    End If
                End If
                If verificar_texto_existe_string(car, "FLEX") = True Then
                    .Item("combustivel") = 8
                Else
                    If verificar_texto_existe_string(car, "DIESEL") = True Or verificar_texto_existe_string(car, "DIES.") = True Then
                        .Item("combustivel") = 3
                    Else
                        If verificar_texto_existe_string(car, "GAS.") = True Then
                            .Item("combustivel") = 2
                        Else
                            If verificar_texto_existe_string(car, "ALC") = True Then
                                .Item("combustivel") = 1
                            End If
                        End If
                    End If
                End If
                'FRANQUIA
                If .Item("tipofranquia") <> 0 Then
                    ' tipofranquia is 1 or 11 at this point, so the value is always looked up.
                    ' vlfranquia has no default in this layout and stays unset when nothing
                    ' numeric is found.
                    lin = verifica_linha_texto(TextBox1, "Coberturas/Serviços agregados:")
                    If lin <> 0 Then
                        car = my_trim(conteudo_linha(TextBox1, lin + 1))
                        car = ultimo_bloco(car)
                        If car <> "" Then
                            If IsNumeric(car) Then
                                .Item("vlfranquia") = car
                            End If
                        End If
                    End If
                End If
                .Item("renavam") = ""
                lin = verifica_linha_texto(TextBox1, "Classe bônus:")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "bônus:"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If Val(car) <= 10 Then
                            .Item("bonus") = Val(car)
                        End If
                    End If
                End If
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = 1
            End With
            'COBERTURAS
            lin = verifica_linha_texto(TextBox1, "Coberturas/Serviços agregados:")
            If lin <> 0 Then
                dsImportaMemoria.coberturas.Rows.Add()  'Primeira linha do cabeçalho de cobertura
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = 100
                car = my_trim(conteudo_linha(TextBox1, lin + 1))
                car = my_trim(conteudo_linha_apostexto(car, "mercado"))
                car = conteudo_linha_enquanto_cadeia(car, "0123456789.,")
                If car <> "" Then
                    If IsNumeric(car) Then
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                    End If
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "Materiais")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Materiais"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5    'Danos Materiais
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "Corporais")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Corporais"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6    'Danos corporais
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "Morais")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Morais"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10    'Danos morais
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "Morte")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Morte"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7    'Morte
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            lin = verifica_linha_texto(TextBox1, "Permanente")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto(car, "Permanente"))
                car = conteudo_linha_enquanto_cadeia(car, "01234567890.,")
                If car <> "" And car <> "0,00" And IsNumeric(car) Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8    'IPA
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                End If
            End If
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 2016 version of the financial loader. The first value follows "vista" on the line after
    ''' "Parc. Venc. *". The later day and value come from a "Demais Dia:" line among the next five
    ''' lines. The debit account is parsed from an authorisation sentence. Installments, due dates
    ''' and premium amounts follow the NOVA rules.
    ''' </summary>
    Public Function carregar_financeiro_05177_2016() As Boolean
        Try
            Dim lin, ind As Integer
            Dim car, ini, fim As String
            '---------------------------------------------------------------------------------------
            Dim wn_iof As Single = frmFinanceiroSeguroPL.wn_iofpadrao  'IOF PADRÃO
            Dim wn_valorp1 As Single = 0.0
            Dim wn_valorpd As Single = 0.0
            Dim wn_formapagp1 As Integer = 3
            Dim wn_formapagpd As Integer = 3
            Dim wc_email As String = ""
            Dim wd_primvenc As Date = Today, wd_demvenc As Date = Today
            Dim wc_dia As String = "", wc_mes As String = "", wc_ano As String = ""
            Dim wn_dia As Integer = -1
            Dim wc_data As String = ""
            Dim wl_cc As Boolean = False, wl_confirma As Boolean = True, wl_debito As Boolean = False
            '---------------------------------------------------------------------------------------
            Dim wn_qtdparcelas As Integer = 1
            car = ""
            lin = verifica_linha_texto_2(TextBox1, "Nº de parcelas:", "No de parcelas:")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                car = my_trim(conteudo_linha_apostexto_2(car, "Nº de parcelas:", "No de parcelas:"))
                car = bloco_da_linha(car, 1)
            End If
            If car = "" Then
                mensagem("Atenção!", "Não pode ser determinada a quantidade de parcelas.")
                Return False
            Else
                If IsNumeric(car) = False Then
                    mensagem("Atenção!", "Não pode ser determinada a quantidade de parcelas.")
                    Return False
                End If
            End If
            If Val(car) > 12 Then
                mensagem("Atenção!", "Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If
            wn_qtdparcelas = Val(car)
            dsImportaMemoria.cab_parcelas.Rows.Add()
            dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1
            dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = wn_qtdparcelas
            'PARCELAS
            lin = verifica_linha_texto(TextBox1, "Parc. Venc. *")
            ' The header is matched together with its asterisk. Without it, the import stops with
            ' a message.
            If lin = 0 Then
                mensagem("Atenção!", "Não pode ser verificado o valor das parcelas.")
                Return False
            End If
            ' The first value is the first block after "vista" on the line below the header.
            car = my_trim(conteudo_linha(TextBox1, lin + 1))
            car = my_trim(conteudo_linha_apostexto(car, "vista"))
            car = bloco_da_linha(car, 1)
            If IsNumeric(car) Then
                wn_valorp1 = car
            End If
            If wn_qtdparcelas > 1 Then
                ' Scans at most five lines below the header and stops at the first "Demais Dia:"
                ' line. The first block after "ia:" is the day and the second is the later value.
                ' Days above 31 are ignored.
                For ind = 1 To 5
                    car = my_trim(conteudo_linha(TextBox1, lin + ind))
                    If verificar_texto_existe_string(car, "Demais Dia:") = True Then
                        car = my_trim(conteudo_linha_apostexto(car, "ia:"))
                        ini = bloco_da_linha(car, 1)
                        fim = bloco_da_linha(car, 2)
                        If IsNumeric(ini) Then
                            If Val(ini) <= 31 Then
                                wn_dia = ini
                            End If
                        End If
                        If IsNumeric(fim) Then
                            wn_valorpd = fim
                        End If
                        Exit For
                    End If
                Next
            End If
            ' In this layout Débito is searched for only on the Modo Pagamento: line itself.
            lin = verifica_linha_texto(TextBox1, "Modo Pagamento:")
            If lin <> 0 Then
                car = my_trim(conteudo_linha(TextBox1, lin))
                If verificar_texto_existe_string(car, "Débito") = True Then
                    wl_debito = True
                    wn_formapagp1 = 1
                    wn_formapagpd = 1
                End If
            End If
            wc_banco = 1
            wc_agencia = ""
            wc_conta = ""
            wc_pessoa = "F"
            wc_cpfcnpj = ""
            If wl_debito = True Then
                lin = verifica_linha_texto(TextBox1, "Autorizo o débito na conta")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    ' The authorisation sentence is read left to right. The account is the first
                    ' block after "corrente nº", the branch the first block after Agência, and the
                    ' bank the first block after Banco. Each search starts from the text the
                    ' previous one left.
                    car = my_trim(conteudo_linha_apostexto_2(car, "corrente nº", "corrente no"))
                    wc_conta = bloco_da_linha(car, 1)
                    car = my_trim(conteudo_linha_apostexto(car, "Agência"))
                    wc_agencia = bloco_da_linha(car, 1)
                    If Len(wc_agencia) > 0 AndAlso Mid(wc_agencia, Len(wc_agencia), 1) = "-" Then
                        wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                    End If
                    car = my_trim(conteudo_linha_apostexto(car, "Banco"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If Val(car) <= 999 Then
                            wc_banco = bloco_da_linha(car, 1)
                        End If
                    End If
                    If stImporta.pessoa = "F" Then
                        wc_pessoa = "F"
                        ' Unlike the NOVA loader, there is no fallback to the proponent line when
                        ' the CPF/CNPJ label is missing.
                        lin = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If lin <> 0 Then
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "CPF/CNPJ:"))
                            If Len(car) = 14 Then
                                wc_cpfcnpj = car
                            End If
                        End If
                    Else
                        wc_pessoa = "J"
                        lin = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If lin <> 0 Then
                            car = my_trim(conteudo_linha(TextBox1, lin))
                            car = my_trim(conteudo_linha_apostexto(car, "CPF/CNPJ:"))
                            If Len(car) = 18 Then
                                wc_cpfcnpj = car
                            End If
                        End If
                    End If
                End If
            End If
            'Grava os valores de Parcela
            For ind = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If ind = 1 Then
                        .Item("valor") = wn_valorp1
                        .Item("id_formapag") = wn_formapagp1
                        .Item("vencimento") = wd_primvenc
                        If wn_formapagp1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = wn_valorpd
                        .Item("id_formapag") = wn_formapagpd
                        wd_demvenc = wd_demvenc.AddMonths(1)
                        wc_dia = IIf(wn_dia = -1, Today.Day, wn_dia)
                        wc_mes = strzeron(Month(wd_demvenc), 2)
                        wc_ano = strzeron(Year(wd_demvenc), 4)
                        wc_data = wc_dia & "/" & wc_mes & "/" & wc_ano
                        If IsDate(wc_data) Then
                            .Item("vencimento") = CDate(wc_data)
                        Else
                            .Item("vencimento") = retorna_data_melhor_dia(wc_dia, wc_mes, wc_ano)
                        End If
                        If wn_formapagpd = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next
            dsImportaMemoria.parcelas.AcceptChanges()
            'PRÊMIO
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                lin = verifica_linha_texto(TextBox1, "Prêmio líquido (R$):")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Prêmio líquido (R$):"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "0,00" Then
                            .Item("premioliquido") = car
                        End If
                    End If
                End If
                lin = verifica_linha_texto(TextBox1, "Custo da apólice (R$):")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Custo da apólice (R$):"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "0,00" Then
                            .Item("custoapolice") = car
                        End If
                    End If
                End If
                lin = verifica_linha_texto(TextBox1, "IOF (R$):")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "IOF (R$):"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "0,00" Then
                            .Item("IOF") = car
                        End If
                    End If
                End If
                lin = verifica_linha_texto(TextBox1, "Valor juros (R$):")
                If lin <> 0 Then
                    car = my_trim(conteudo_linha(TextBox1, lin))
                    car = my_trim(conteudo_linha_apostexto(car, "Valor juros (R$):"))
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "0,00" Then
                            .Item("adicional") = car
                        End If
                    End If
                End If
                .Item("descontocorretor") = 0
            End With
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 2019 version of the client loader, matching upper-case labels. It fills the CPF or CNPJ, and
    ''' the marital status when the driver matches the client. It adds one address row built from
    ''' several labelled lines, one phone whose type depends on its first digit, and an e-mail row.
    ''' A CEP read without a state triggers a postcode lookup whose failures are ignored.
    ''' </summary>
    Public Function carregar_cliente_05177_2019() As Boolean
        Try
            dsImportaMemoria.cliente.Rows.Add()
            Dim lin, qt As Integer
            Dim car, tel As String
            With dsImportaMemoria.cliente.Rows(0)
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    lin = verifica_linha_texto(TextBox1, "CPF:")
                    If lin <> 0 Then
                        car = conteudo_linha(TextBox1, lin)
                        car = conteudo_linha_apostexto(car, "CPF:")
                        car = Trim(car)
                        If car <> "" Then
                            If Len(car) = 14 Then
                                .Item("cpf") = car
                            End If
                        End If
                    End If
                    lin = verifica_linha_texto(TextBox1, "Nome do Condutor:")
                    If lin <> 0 Then
                        car = conteudo_linha(TextBox1, lin)
                        car = conteudo_linha_apostexto(car, "Nome do Condutor:")
                        car = Trim(car)
                        car = UCase(car)
                        ' Both names pass through the same conteudo_linha_fora_caracter_string
                        ' call with a space and the same upper-casing, so they are compared in one
                        ' normalised form.
                        car = my_trim(conteudo_linha_fora_caracter_string(car, " "))
                        car = UCase(car)
                        tel = my_trim(conteudo_linha_fora_caracter_string(stImporta.nomecliente, " "))
                        tel = UCase(tel)
                        If car = tel Then
                            lin = verifica_linha_texto(TextBox1, "Estado Civil:")
                            If lin <> 0 Then
                                car = Trim(conteudo_linha(TextBox1, lin))
                                car = conteudo_linha_apostexto(car, "Estado Civil:")
                                car = UCase(car)
                                car = Trim(car)
                                ' Only three statuses are recognised in this layout. Everything
                                ' else, including widowed, sets -1.
                                Select Case Mid(car, 1, 5)
                                    Case "SOLTE"
                                        .Item("ecivil") = 1  'Solteiro(a)
                                    Case "CASAD"
                                        .Item("ecivil") = 2  'Casado(a)
                                    Case "DIVOR"
                                        .Item("ecivil") = 3  'Divorciado(a)
                                    Case Else
                                        .Item("ecivil") = -1
                                End Select
                            End If
                        End If
                    End If
                    .Item("numerocnh") = ""
                Else
                    'JURÍDICA
                    lin = verifica_linha_texto(TextBox1, "CNPJ:")
                    If lin <> 0 Then
                        car = conteudo_linha(TextBox1, lin)
                        car = conteudo_linha_apostexto(car, "CNPJ:")
                        car = Trim(car)
                        If car <> "" Then
                            If Len(car) = 18 Then
                                .Item("cnpj") = car
                            End If
                        End If
                    End If
                End If
            End With
            Dim wc_cep As String = ""
            lin = verifica_linha_texto(TextBox1, "ENDEREÇO:")
            If lin <> 0 Then
                'ENDEREÇO
                dsImportaMemoria.endereco.Rows.Add()
                ' Every address column is set to empty first, so the row is complete even when
                ' later labels are missing.
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = ""
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = ""
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = ""
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = ""
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = ""
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = ""
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = ""
                car = conteudo_linha(TextBox1, lin)
                If stImporta.pessoa = "F" Then
                    ' The address runs from ENDEREÇO: to the CPF: or CNPJ: label on the same line,
                    ' chosen by person type.
                    car = conteudo_linha_entretexto(car, "ENDEREÇO:", "CPF:")
                Else
                    car = conteudo_linha_entretexto(car, "ENDEREÇO:", "CNPJ:")
                End If
                car = Trim(car)

                'TIPO DE LOGRADOURO
                If car = "" Then
                    ' When the line gives nothing, the same label range is searched across the
                    ' whole text.
                    If stImporta.pessoa = "F" Then
                        car = conteudo_linha_entretexto(TextBox1.Text, "ENDEREÇO:", "CPF:")
                    Else
                        car = conteudo_linha_entretexto(TextBox1.Text, "ENDEREÇO:", "CNPJ:")
                    End If
                    car = Trim(car)
                End If
                Dim ti, ti2 As String
                ' The first block is the street type. The text after it up to the first comma is
                ' the street name, or the whole rest when there is no comma. Example: "RUA AZUL,
                ' 45, CASA 2" gives RUA, AZUL, 45 and "CASA 2".
                ti = bloco_da_linha(car, 1)
                ti = Trim(ti)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = ti

                'LOGRADOURO
                'Logradouro dá para achar o próximo bloco de informação separado por vírgula
                car = conteudo_linha_apostexto(car, ti)
                car = Trim(car)
                ti2 = conteudo_linha_antestexto(car, ",", False)
                ti2 = Trim(ti2)
                If ti2 = "" Then
                    ti2 = car
                End If
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = ti2

                'NUMERO E COMPLEMENTO
                car = conteudo_linha_apostexto(car, ",")
                ' Number and complement are split at the next comma as in the other layouts, but
                ' without the 10- and 20-character cuts.
                car = Trim(car)
                If car <> "" Then
                    If verificar_texto_existe_string(car, ",") = True Then
                        ti = conteudo_linha_antestexto(car, ",", False)
                        ti = Trim(ti)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = ti
                        ti = conteudo_linha_apostexto(car, ",")
                        ti = Trim(ti)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ti
                    Else
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = car
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""
                    End If
                End If

                'BAIRRO
                lin = verifica_linha_texto(TextBox1, "BAIRRO:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = conteudo_linha_entretexto(car, "BAIRRO:", "TELEFONE:")
                    car = Trim(car)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = car
                End If

                'CIDADE
                Dim est As String = ""
                lin = verifica_linha_texto(TextBox1, "CIDADE:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    ' The city runs up to the word SEGURADO on the same line and is cut to 40
                    ' characters.
                    car = conteudo_linha_entretexto(car, "CIDADE:", "SEGURADO")
                    car = Trim(car)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(car, 1, 40)
                Else
                    ' A combined CIDADE/ESTADO: line is split at the slash. The state is kept only
                    ' when it has exactly two characters, and its value decides whether the
                    ' postcode lookup runs.
                    lin = verifica_linha_texto(TextBox1, "CIDADE/ESTADO:")
                    If lin <> 0 Then
                        car = conteudo_linha(TextBox1, lin)
                        car = conteudo_linha_entretexto(car, "CIDADE/ESTADO:", "SEGURADO")
                        car = Trim(car)
                        est = conteudo_linha_apostexto(car, "/")
                        est = Trim(est)
                        If Len(est) <> 2 Then
                            est = ""
                        End If
                        If est <> "" Then
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = est
                        End If
                        car = conteudo_linha_antestexto(car, "/", False)
                        car = Trim(car)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(car, 1, 40)
                    End If
                End If

                'CEP
                lin = verifica_linha_texto(TextBox1, "CEP:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = conteudo_linha_apostexto(car, "CEP:")
                    car = Trim(car)
                    If Len(car) = 9 Then
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = car
                        wc_cep = car
                    End If
                End If
                ' The postcode lookup runs only when a 9-character CEP was read and no state came
                ' from the CIDADE/ESTADO line. completa_cep is cleared first, so its row 0 is this
                ' lookup's result.
                If wc_cep <> "" And est = "" Then
                    ' Any failure of the lookup is swallowed and the state stays empty.
                    Try
                        DsComunicacao.completa_cep.Rows.Clear()
                        popular_tabela_cep(wc_cep, 2, DsComunicacao.completa_cep)
                        If DsComunicacao.completa_cep.Rows.Count <> 0 Then
                            With DsComunicacao.completa_cep.Rows(0)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("estado")
                            End With
                        End If
                    Catch ex As Exception
                    End Try

                End If
            End If
            'TELEFONE
            Dim tl, ddd, tpfone As String
            tl = ""
            ddd = ""
            tpfone = ""
            ' qt is the phone type: 1 by default, 3 when the number after the area code starts
            ' with 6, 7, 8 or 9.
            qt = 1
            lin = verifica_linha_texto(TextBox1, "TELEFONE:")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                car = conteudo_linha_apostexto(car, "TELEFONE:")
                car = Trim(car)
                If car <> "" Then
                    ' Ten digits means two for the area code and eight for the number. Example:
                    ' 1133334444 becomes (11) 3333-4444 with type 1.
                    If Len(car) = 10 Then
                        'Trata telefone 10 dígitos
                        ddd = Mid(car, 1, 2)
                        tl = Mid(car, 3, 8)
                        If Mid(tl, 1, 1) = "6" Or Mid(tl, 1, 1) = "7" Or Mid(tl, 1, 1) = "8" Or Mid(tl, 1, 1) = "9" Then
                            qt = 3
                        End If
                        tpfone = "(" & ddd & ") " & Mid(tl, 1, 4) & "-" & Mid(tl, 5, 4)
                    Else
                        ' Eleven digits means the area code plus nine. Example: 11987654321
                        ' becomes (11) 98765-4321 with type 3.
                        If Len(car) = 11 Then
                            'Telefone 11 dígitos
                            ddd = Mid(car, 1, 2)
                            tl = Mid(car, 3, 9)
                            If Mid(tl, 1, 1) = "6" Or Mid(tl, 1, 1) = "7" Or Mid(tl, 1, 1) = "8" Or Mid(tl, 1, 1) = "9" Then
                                qt = 3
                            End If
                            tpfone = "(" & ddd & ") " & Mid(tl, 1, 5) & "-" & Mid(tl, 6, 4)
                        Else
                            ' Any other length is stored exactly as found, with type 1.
                            tl = car
                            tpfone = tl
                        End If
                    End If
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = qt
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tpfone
                End If
            End If

            'E-MAIL INTERNET
            lin = verifica_linha_texto(TextBox1, "E-MAIL:")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                ' The e-mail ends where CEP: starts on the same line. It is kept only when longer
                ' than two characters and containing @.
                car = conteudo_linha_entretexto(car, "E-MAIL:", "CEP:")
                car = Trim(car)
                If car <> "" Then
                    If Len(car) > 2 Then
                        If verificar_texto_existe_string(car, "@") = True Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = car
                        End If
                    End If
                End If
            End If
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 2019 version of the proposal loader, reading upper-case labels. It puts coverage dates,
    ''' proposal and policy numbers, year, zero km, FIPE code, plate, chassis, doors, fuel,
    ''' deductible and bonus class into the seguro row. It then adds one row for the main coverage
    ''' and one for each third-party or personal accident coverage with a non-zero value.
    ''' </summary>
    Public Function carregar_proposta_05177_2019() As Boolean
        Try
            dsImportaMemoria.seguro.Rows.Add()  'Primeira linha do cabeçalho de seguro
            Dim lin As Integer
            Dim car, ini, fim As String
            Dim seg As Integer
            Dim valor As Single
            With dsImportaMemoria.seguro.Rows(0)
                Select Case stImporta.tipoproposta
                    Case "N"
                        .Item("tipoproposta") = 1
                    Case "R"
                        .Item("tipoproposta") = 2
                    Case "E"
                        .Item("tipoproposta") = 3
                    Case Else
                        .Item("tipoproposta") = 1
                End Select
                'VIGÊNCIA
                lin = verifica_linha_texto(TextBox1, "VIGÊNCIA:")
                ' The line is upper-cased so the "DAS 24H DE" and "ÀS 24H DE" markers match
                ' however the document cases them.
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = Trim(car)
                    car = UCase(car)
                    'DAS 24H DE 01/04/2019 ÀS 24H DE 19/09/2019
                    ini = conteudo_linha_apostexto(car, "DAS 24H DE")
                    ini = bloco_da_linha(ini, 1)
                    fim = conteudo_linha_apostexto(car, "ÀS 24H DE")
                    fim = bloco_da_linha(fim, 1)
                    If IsDate(ini) Then
                        .Item("dtiniciovig") = CDate(ini)
                    End If
                    If IsDate(fim) Then
                        .Item("dtfinalvig") = CDate(fim)
                    End If
                End If
                'NÚMERO DA PROPOSTA
                lin = verifica_linha_texto_2(TextBox1, "No. da Proposta:", "Nº. da Proposta:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = Trim(car)
                    ' The proposal number is the last block of its line and is stored only when
                    ' numeric.
                    car = ultimo_bloco(car)
                    If IsNumeric(car) Then
                        .Item("nproposta") = car
                    End If
                End If
                'NÚMERO DA APÓLICE
                lin = verifica_linha_texto_2(TextBox1, "No. da Apólice:", "Nº. da Apólice:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = Trim(car)
                    car = ultimo_bloco(car)
                    ' The policy number is the last block of its line cut to 20 characters, with
                    ' no numeric test.
                    .Item("napolice") = Mid(car, 1, 20)
                End If
                'ANO E MODELO
                lin = verifica_linha_texto(TextBox1, "ANO/MODELO:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = conteudo_linha_apostexto(car, "ANO/MODELO:")
                    car = Trim(car)
                    car = bloco_da_linha(car, 1)
                    If Len(car) = 4 Then
                        If IsNumeric(car) Then
                            'ACHOU UM ANO/MODELO VÁLIDO
                            .Item("anomod") = car
                            .Item("anofab") = car
                        End If
                    End If
                End If
                'VEÍCULO ZERO KM
                lin = verifica_linha_texto(TextBox1, "ZERO KM:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = conteudo_linha_apostexto(car, "ZERO KM:")
                    car = Trim(car)
                    car = UCase(car)
                    ' zerovf is set only for a value starting with S. Otherwise it stays unset,
                    ' while the other layouts store False.
                    If Mid(car, 1, 1) = "S" Then
                        'ACHOU QUE É NOVO
                        .Item("zerovf") = True
                    End If
                End If
                car = stImporta.descricaoseguro

                ' The fuel order differs from the other layouts: FLEX, or both GASO and COOL,
                ' gives 8; COOL alone gives 1; GASOLINA or GAS. gives 2; DIESEL gives 3. The 2019
                ' parser upper-cased the description, so these upper-case tests apply.
                If verificar_texto_existe_string(car, "FLEX") = True Then
                    .Item("combustivel") = 8
                Else
                    If verificar_texto_existe_string(car, "GASO") = True And verificar_texto_existe_string(car, "COOL") = True Then
                        .Item("combustivel") = 8
                    Else
                        If verificar_texto_existe_string(car, "COOL") = True Then
                            .Item("combustivel") = 1
                        Else
                            If verificar_texto_existe_string_2(car, "GASOLINA", "GAS.") = True Then
                                .Item("combustivel") = 2
                            Else
                                If verificar_texto_existe_string(car, "DIESEL") = True Then
                                    .Item("combustivel") = 3
                                End If
                            End If
                        End If
                    End If
                End If
                'CÓDIGO FIPE
                lin = verifica_linha_texto(TextBox1, "COD. FIPE:")
                ' Only the first block after COD. FIPE:, cut to 10 characters, is stored, as a
                ' string.
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = conteudo_linha_apostexto(car, "COD. FIPE:")
                    car = Trim(car)
                    car = bloco_da_linha(car, 1)
                    .Item("codigofipestring") = Mid(car, 1, 10)
                End If
                'PLACA
                lin = verifica_linha_texto(TextBox1, "PLACA:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = conteudo_linha_apostexto(car, "PLACA:")
                    car = Trim(car)
                    car = bloco_da_linha(car, 1)
                    ' A first block beginning with PRODUTO is not accepted as a plate. The length
                    ' rules match the other layouts.
                    If Mid(car, 1, 7) <> "PRODUTO" Then
                        If Len(car) = 8 Then
                            .Item("placa") = car
                        Else
                            If Len(car) = 7 Then
                                .Item("placa") = Mid(car, 1, 3) & "-" & Mid(car, 4, 4)
                            End If
                        End If
                    End If
                End If
                'CHASSI
                lin = verifica_linha_texto(TextBox1, "CHASSI:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = conteudo_linha_apostexto(car, "CHASSI:")
                    car = Trim(car)
                    car = bloco_da_linha(car, 1)
                    If Len(car) = 17 Then
                        .Item("chassi") = car
                    End If
                End If
                car = stImporta.descricaoseguro
                ' Four doors is the default. MOTO in the description sets zero; otherwise the
                ' usual 4P, 2P, 5P, 3P tests may override the default.
                .Item("portas") = 4
                If verificar_texto_existe_string(car, "MOTO") = True Then
                    'Se for moto deixa zero portas
                    .Item("portas") = 0
                Else
                    car = my_trim(stImporta.descricaoseguro)
                    If verificar_texto_existe_string(car, "4P") = True Then
                        .Item("portas") = 4
                    Else
                        If verificar_texto_existe_string(car, "2P") = True Then
                            .Item("portas") = 2
                        Else
                            If verificar_texto_existe_string(car, "5P") = True Then
                                .Item("portas") = 5
                            Else
                                If verificar_texto_existe_string(car, "3P") = True Then
                                    .Item("portas") = 3
                                End If
                            End If
                        End If
                    End If
                End If
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                ' The deductible line is the Franquia Casco line itself or, failing that, the line
                ' after FRANQUIAS (R$). Reduzida on it sets type 11.
                lin = verifica_linha_texto(TextBox1, "Franquia Casco")
                If lin = 0 Then
                    lin = verifica_linha_texto(TextBox1, "FRANQUIAS (R$)")
                    If lin <> 0 Then
                        lin = lin + 1
                    End If
                End If
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    If verificar_texto_existe_string(car, "Reduzida") = True Then
                        .Item("tipofranquia") = 11
                    End If
                    If verificar_texto_existe_string(car, "R$") = True Then
                        car = conteudo_linha_apostexto(car, "R$")
                        car = Trim(car)
                        ' The whole trimmed text after R$ must be numeric here, not just its first
                        ' block.
                        If IsNumeric(car) Then
                            .Item("vlfranquia") = car
                        End If
                    End If
                End If
                lin = verifica_linha_texto(TextBox1, "CLASSE BÔNUS:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = conteudo_linha_apostexto(car, "CLASSE BÔNUS:")
                    car = Trim(car)
                    ' An empty bonus value falls back to BÔNUS DA RENOVAÇÃO, but only when the
                    ' CLASSE BÔNUS label itself exists. No upper limit of 10 is applied in this
                    ' layout.
                    If car <> "" Then
                        If IsNumeric(car) Then
                            .Item("bonus") = Val(car)
                        End If
                    Else
                        lin = verifica_linha_texto(TextBox1, "BÔNUS DA RENOVAÇÃO:")
                        If lin <> 0 Then
                            car = conteudo_linha(TextBox1, lin)
                            car = conteudo_linha_apostexto(car, "BÔNUS DA RENOVAÇÃO:")
                            car = Trim(car)
                            If car <> "" Then
                                If IsNumeric(car) Then
                                    .Item("bonus") = Val(car)
                                End If
                            End If
                        End If
                    End If
                End If

                .Item("blindadovf") = False
                .Item("tipouso") = ""
                .Item("rastreador") = 1
            End With
            'COBERTURAS
            '---------------------------------------------------
            seg = 1
            ' The main coverage defaults to id 1 with value 100. The value is the percentage read
            ' on the Casco line or, without that line, the one read from the package description.
            valor = 100.0
            lin = verifica_linha_texto(TextBox1, "Casco - Básica Compreensiva - Colisão")
            If lin <> 0 Then
                seg = 1
                car = conteudo_linha(TextBox1, lin)
                car = UCase(car)
                ' The percentage is the first block after ROUBO with its % sign removed. Example:
                ' "... ROUBO 100% ..." gives 100.
                car = conteudo_linha_apostexto(car, "ROUBO")
                car = Trim(car)
                car = bloco_da_linha(car, 1)
                car = conteudo_linha_antestexto(car, "%", False)
                car = Trim(car)
                If IsNumeric(car) Then
                    valor = car
                End If
            Else
                lin = verifica_linha_texto(TextBox1, "PACOTE CONTRATADO")
                If lin <> 0 Then
                    ' The package kind is read from the third line after PACOTE CONTRATADO. It
                    ' gets id 1 when it names COLISÃO or COMPREENSIVA, otherwise id 3. The value
                    ' is the last block before the percent sign.
                    car = conteudo_linha(TextBox1, lin + 3)
                    car = UCase(car)
                    If verificar_texto_existe_string_2(car, "COLISÃO", "COMPREENSIVA") = True Then
                        seg = 1
                    Else
                        seg = 3
                    End If
                    car = conteudo_linha_antestexto(car, "%", False)
                    car = Trim(car)
                    If car <> "" Then
                        car = ultimo_bloco(car)
                        If IsNumeric(car) Then
                            valor = car
                        End If
                    End If
                End If

            End If
            ' The main coverage row is skipped only when a zero percentage was read.
            If valor <> 0 Then
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = seg
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
            End If
            '---------------------------------------------------
            lin = verifica_linha_texto_2(TextBox1, "RCFV - Danos Materiais", "RCFV* - Danos Materiais")
            ' Third-party and personal accident labels are accepted with or without an asterisk
            ' after the abbreviation. The value is the first block after R$ and is skipped when it
            ' reads 0,00 or 00,00.
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                If verificar_texto_existe_string(car, "R$") = True Then
                    car = conteudo_linha_apostexto(car, "R$")
                    car = Trim(car)
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "00,00" And car <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                        End If
                    End If
                End If
            End If
            '---------------------------------------------------
            lin = verifica_linha_texto_2(TextBox1, "RCFV - Danos Corporais", "RCFV* - Danos Corporais")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                If verificar_texto_existe_string(car, "R$") = True Then
                    car = conteudo_linha_apostexto(car, "R$")
                    car = Trim(car)
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "00,00" And car <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                        End If
                    End If
                End If
            End If
            '---------------------------------------------------
            lin = verifica_linha_texto_2(TextBox1, "RCFV - Danos Morais", "RCFV* - Danos Morais")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                If verificar_texto_existe_string(car, "R$") = True Then
                    car = conteudo_linha_apostexto(car, "R$")
                    car = Trim(car)
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "00,00" And car <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                        End If
                    End If
                End If
            End If
            '---------------------------------------------------
            lin = verifica_linha_texto_2(TextBox1, "APP - Morte", "APP* - Morte")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                If verificar_texto_existe_string(car, "R$") = True Then
                    car = conteudo_linha_apostexto(car, "R$")
                    car = Trim(car)
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "00,00" And car <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                        End If
                    End If
                End If
            End If
            '---------------------------------------------------
            lin = verifica_linha_texto_2(TextBox1, "APP - Invalidez", "APP* - Invalidez")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                If verificar_texto_existe_string(car, "R$") = True Then
                    car = conteudo_linha_apostexto(car, "R$")
                    car = Trim(car)
                    car = bloco_da_linha(car, 1)
                    If IsNumeric(car) Then
                        If car <> "00,00" And car <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = car
                        End If
                    End If
                End If
            End If
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 2019 version of the financial loader. It reads the payment form, due dates, debit account or
    ''' card number, installment count and value, and the premium line, unless the payment form is a
    ''' credit to account. In that case it shows a message, clears stImporta.confirma and still
    ''' returns True. All installments get the same value.
    ''' </summary>
    Public Function carregar_financeiro_05177_2019() As Boolean
        Try
            '---------------------------------------------------------------------------------------
            Dim lin, qt As Integer
            Dim car, ini, fim As String
            Dim wn_iof As Single = frmFinanceiroSeguroPL.wn_iofpadrao 'IOF PADRÃO pode ser alterado se o IOF tiver alterado
            Dim wn_valorp1 As Single = 0.0
            Dim wn_valorpd As Single = 0.0
            Dim wn_formapagpr As Integer = 3
            '---------------------------------------------------------------------------------------
            Dim wl_debito As Boolean = False
            Dim wd_primvenc As Date = Today
            Dim wd_demvenc As Date = Today
            Dim wn_qtdparcelas As Integer = 1
            '---------------------------------------------------------------------------------------
            Dim wc_mes As String = strzeron(Today.Month, 2)
            Dim wc_ano As String = strzeron(Today.Year, 4)
            Dim wc_mes_ap As String = strzeron(Today.AddMonths(1).Month, 2)
            Dim wc_ano_ap As String = strzeron(Today.AddMonths(1).Year, 4)
            'VIGÊNCIA: DAS 24H DE 01/04/2019 ÀS 24H DE 19/09/2019
            lin = verifica_linha_texto(TextBox1, "VIGÊNCIA:")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                car = Trim(car)
                car = UCase(car)
                ini = conteudo_linha_apostexto(car, "DAS 24H DE")
                ini = bloco_da_linha(ini, 1)
                If IsDate(ini) Then
                    Dim w_data As Date
                    w_data = ini
                    wc_mes = strzeron(w_data.Month, 2)
                    wc_ano = strzeron(w_data.Year, 4)
                    wc_mes_ap = strzeron(w_data.AddMonths(1).Month, 2)
                    wc_ano_ap = strzeron(w_data.AddMonths(1).Year, 4)
                End If
            End If
            'Forma de Pagamento: Débito Automático
            lin = verifica_linha_texto(TextBox1, "Forma de Pagamento:")
            If lin <> 0 Then
                car = conteudo_linha(TextBox1, lin)
                car = UCase(Trim(car))
                ' Payment codes: DÉBITO gives 1, BOLETO 3, CARTÃO 5. CRÉDITO EM CONTA sets
                ' wl_debito, which sends the method to the no-charge branch at the end.
                If verificar_texto_existe_string(car, "DÉBITO") = True Then
                    wn_formapagpr = 1
                Else
                    If verificar_texto_existe_string(car, "BOLETO") = True Then
                        wn_formapagpr = 3
                    Else
                        If verificar_texto_existe_string(car, "CARTÃO") = True Then
                            wn_formapagpr = 5
                        Else
                            If verificar_texto_existe_string(car, "CRÉDITO EM CONTA") = True Then
                                'Não foi identificado o crédito em conta
                                wl_debito = True
                            End If
                        End If
                    End If
                End If
            End If
            If wl_debito = False Then
                'Primeira data
                lin = verifica_linha_texto(TextBox1, "VIGÊNCIA:")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = Trim(car)
                    car = UCase(car)
                    ini = conteudo_linha_apostexto(car, "DAS 24H DE")
                    ini = bloco_da_linha(ini, 1)
                    If IsDate(ini) Then
                        ' Both due dates start at the coverage start date.
                        wd_primvenc = ini
                        wd_demvenc = ini
                    End If
                End If
                'Segunda data
                lin = verifica_linha_texto(TextBox1, "Parc. Vencimento Valor")
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin + 1)
                    ' On the first line under the installment header, block 2 is the first due
                    ' date and block 5 supplies the day for the later installments.
                    ini = bloco_da_linha(car, 2)
                    If IsDate(ini) Then
                        wd_primvenc = ini
                    End If
                    fim = bloco_da_linha(car, 5)
                    If IsDate(fim) Then
                        wd_demvenc = fim
                        ' Only the day of the block 5 date is kept; month and year come from the
                        ' first due date, so AddMonths(ind - 1) below spaces installments one
                        ' month apart. Example: first due 05/04/2019 and block 5 12/05/2019 give
                        ' 12/04/2019, so installment 2 is 12/05/2019 and installment 3 is
                        ' 12/06/2019.
                        fim = strzeron(wd_demvenc.Day, 2) & "/" & strzeron(wd_primvenc.Month, 2) & "/" & strzeron(wd_primvenc.Year, 4)
                        If IsDate(fim) Then
                            wd_demvenc = fim
                        End If
                    End If
                Else
                    lin = verifica_linha_texto(TextBox1, "INFORMAÇÕES DE PAGAMENTO")
                    If lin <> 0 Then
                        car = conteudo_linha(TextBox1, lin + 1)
                        car = Trim(car)
                        car = ultimo_bloco(car)
                        If IsNumeric(car) Then
                            If Val(car) >= 1 And Val(car) <= 31 Then
                                ' Without the header, the best day from the last block after
                                ' INFORMAÇÕES DE PAGAMENTO is placed in the coverage start month,
                                ' moving back when that day is missing. Example: day 31 with a
                                ' start of 01/04/2019 gives 30/04/2019.
                                wd_primvenc = retorna_data_melhor_dia_variacao(car, wc_mes, wc_ano)
                                wd_demvenc = wd_primvenc
                            End If
                        End If
                    End If
                End If
                If wn_formapagpr = 1 Then
                    ' Bank code, branch and account all come from the Banco: line. The branch
                    ' drops a trailing hyphen and is cut to 10 characters; the account is the last
                    ' block, cut to 15.
                    lin = verifica_linha_texto(TextBox1, "Banco:")
                    car = conteudo_linha(TextBox1, lin)
                    car = Trim(car)
                    car = UCase(car)

                    ini = conteudo_linha_apostexto(car, "BANCO:")
                    ini = Trim(ini)
                    ini = bloco_da_linha(ini, 1)
                    If IsNumeric(ini) Then
                        wc_banco = Val(ini)     'BANCO,
                    End If
                    ini = conteudo_linha_apostexto(car, "AGÊNCIA:")
                    ini = Trim(ini)
                    ini = bloco_da_linha(ini, 1)
                    If Len(ini) > 0 AndAlso Mid(ini, Len(ini), 1) = "-" Then
                        ini = Mid(ini, 1, Len(ini) - 1)
                    End If
                    wc_agencia = Mid(ini, 1, 10)        'AGENCIA:
                    ini = ultimo_bloco(car)
                    wc_conta = Mid(ini, 1, 15)          'CONTA CORRENTE
                    ' These values go into the class fields, which this method does not reset, so
                    ' a lookup that fails keeps what an earlier call stored.
                    If stImporta.pessoa = "F" Then
                        wc_pessoa = "F"
                        lin = verifica_linha_texto(TextBox1, "CPF:")
                        If lin <> 0 Then
                            car = conteudo_linha(TextBox1, lin)
                            car = conteudo_linha_apostexto(car, "CPF:")
                            car = Trim(car)
                            If car <> "" Then
                                If Len(car) = 14 Then
                                    wc_cpfcnpj = car
                                End If
                            End If
                        End If
                    Else
                        'Verifica se é CNPJ
                        wc_pessoa = "J"
                        lin = verifica_linha_texto(TextBox1, "CNPJ:")
                        If lin <> 0 Then
                            car = conteudo_linha(TextBox1, lin)
                            car = conteudo_linha_apostexto(car, "CNPJ:")
                            car = Trim(car)
                            If car <> "" Then
                                If Len(car) = 18 Then
                                    wc_cpfcnpj = car
                                End If
                            End If
                        End If
                    End If
                End If

                'Parcelas
                lin = verifica_linha_texto(TextBox1, "de Parcelas:")
                ' With a "de Parcelas:" line, both the count and the value per installment are
                ' read from it. A count over 12 or a non-numeric count adds no cab_parcelas row.
                If lin <> 0 Then
                    car = conteudo_linha(TextBox1, lin)
                    car = Trim(car)
                    car = UCase(car)
                    ini = conteudo_linha_apostexto(car, "DE PARCELAS:")
                    ini = Trim(ini)
                    ini = bloco_da_linha(ini, 1)
                    If IsNumeric(ini) Then
                        If Val(ini) <= 12 Then
                            wn_qtdparcelas = Val(ini)
                            dsImportaMemoria.cab_parcelas.Rows.Add()
                            With dsImportaMemoria.cab_parcelas.Rows(0)
                                .Item("tipomovimento") = 1
                                .Item("qtdparcelas") = wn_qtdparcelas
                            End With
                        End If
                    End If
                    ini = conteudo_linha_apostexto(car, "VALOR DA PARCELA:")
                    ini = Trim(ini)
                    ini = bloco_da_linha(ini, 1)
                    If IsNumeric(ini) Then
                        wn_valorp1 = ini
                    End If
                Else
                    ' For card payments without that line, the installments are counted in the
                    ' five lines below Parc. Vencimento Valor. The highest "N Fatura" label seen
                    ' sets the count, and the "1 à vista" line gives the value. Example: lines for
                    ' 1 à vista, 2 Fatura and 3 Fatura give 3 installments.
                    If wn_formapagpr = 5 Then
                        lin = verifica_linha_texto(TextBox1, "Parc. Vencimento Valor")
                        If lin <> 0 Then
                            Dim tem As Integer = 0
                            Dim val As Single = 0.0
                            For qt = 1 To 5
                                car = conteudo_linha(TextBox1, lin + qt)
                                If verificar_texto_existe_string(car, "1 à vista") = True Then
                                    If tem < 1 Then
                                        tem = 1
                                    End If
                                    ini = conteudo_linha_apostexto(car, "1 à vista")
                                    ini = Trim(ini)
                                    ini = bloco_da_linha(ini, 1)
                                    If IsNumeric(ini) Then
                                        val = ini
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 2 Fatura") = True Then
                                    If tem < 2 Then
                                        tem = 2
                                    End If
                                End If
                                If verificar_texto_existe_string(car, "3 Fatura") = True Then
                                    If tem < 3 Then
                                        tem = 3
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 4 Fatura") = True Then
                                    If tem < 4 Then
                                        tem = 4
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 5 Fatura") = True Then
                                    If tem < 5 Then
                                        tem = 5
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 6 Fatura") = True Then
                                    If tem < 6 Then
                                        tem = 6
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 7 Fatura") = True Then
                                    If tem < 7 Then
                                        tem = 7
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 8 Fatura") = True Then
                                    If tem < 8 Then
                                        tem = 8
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 9 Fatura") = True Then
                                    If tem < 9 Then
                                        tem = 9
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 10 Fatura") = True Then
                                    If tem < 10 Then
                                        tem = 10
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 11 Fatura") = True Then
                                    If tem < 11 Then
                                        tem = 11
                                    End If
                                End If
                                If verificar_texto_existe_string(car, " 12 Fatura") = True Then
                                    If tem < 12 Then
                                        tem = 12
                                    End If
                                End If
                            Next qt
                            dsImportaMemoria.cab_parcelas.Rows.Add()
                            With dsImportaMemoria.cab_parcelas.Rows(0)
                                .Item("tipomovimento") = 1
                                .Item("qtdparcelas") = tem
                            End With
                            wn_valorp1 = val
                        End If
                    End If
                End If
                Dim wc_cartao As String = ""
                ' The card number is the text after Cartão: on the Número Cartão: line.
                If wn_formapagpr = 5 Then
                    lin = verifica_linha_texto(TextBox1, "Número Cartão:")
                    If lin <> 0 Then
                        car = conteudo_linha(TextBox1, lin)
                        car = conteudo_linha_apostexto(car, "Cartão:")
                        car = Trim(car)
                        wc_cartao = car
                    End If
                End If
                ' Every installment gets the same value. The first is due on wd_primvenc, and
                ' installment n on wd_demvenc plus n - 1 months.
                For ind = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                    dsImportaMemoria.parcelas.Rows.Add()
                    With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                        .Item("valor") = wn_valorp1
                        .Item("id_formapag") = wn_formapagpr
                        If ind = 1 Then
                            .Item("vencimento") = wd_primvenc
                        Else
                            .Item("vencimento") = wd_demvenc.AddMonths(ind - 1)
                        End If
                        Select Case wn_formapagpr
                            Case 1
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5
                                If wc_cartao <> "" Then
                                    .Item("ncartao") = wc_cartao
                                    ' The brand code comes from the first digit of the card
                                    ' number: 3 gives 3, 4 gives 1, 5 gives 2. Any other digit
                                    ' leaves it unset.
                                    Select Case Mid(wc_cartao, 1, 1)
                                        Case "3"
                                            .Item("codbandeira") = 3
                                        Case "4"
                                            .Item("codbandeira") = 1
                                        Case "5"
                                            .Item("codbandeira") = 2
                                    End Select
                                End If
                        End Select
                    End With
                Next
                dsImportaMemoria.premios.Rows.Add()
                With dsImportaMemoria.premios.Rows(0)
                    .Item("premioliquido") = 0
                    .Item("custoapolice") = 0
                    .Item("adicional") = 0
                    .Item("descontocorretor") = 0
                    .Item("IOF") = 0
                    'Prêmio Líquido: R$ 2.957,28 Custo da Apólice: R$ 0,00 IOF: R$ 17,09
                    'Assistência Veicular: R$ 140,46
                    lin = verifica_linha_texto(TextBox1, "Prêmio Líquido:")
                    ' Net premium and assistance share one line. The net premium is the first
                    ' block after the first R$, and the last block of the line goes to adicional
                    ' when above zero. Policy cost and IOF are on the next line, each read as the
                    ' first block after R$ following its own label.
                    If lin <> 0 Then
                        car = conteudo_linha(TextBox1, lin)
                        car = Trim(car)
                        ini = conteudo_linha_apostexto(car, "Prêmio Líquido:")
                        ini = Trim(ini)

                        ini = conteudo_linha_apostexto(car, "R$")
                        ini = Trim(ini)
                        ini = bloco_da_linha(ini, 1)
                        If IsNumeric(ini) Then
                            .Item("premioliquido") = ini
                        End If
                        'ADICIONAL - ASSISTÊNCIA VEICULAR
                        ini = ultimo_bloco(car)
                        If ini <> "0,00" Then
                            If IsNumeric(ini) Then
                                If Val(ini) > 0 Then
                                    .Item("adicional") = CSng(ini)
                                End If
                            End If
                        End If
                        car = conteudo_linha(TextBox1, lin + 1)
                        car = Trim(car)
                        ini = conteudo_linha_apostexto(car, "Custo da Apólice:")
                        ini = Trim(ini)
                        ini = conteudo_linha_apostexto(ini, "R$")
                        ini = Trim(ini)
                        ini = bloco_da_linha(ini, 1)
                        If ini <> "0,00" Then
                            If IsNumeric(ini) Then
                                If Val(ini) > 0 Then
                                    .Item("custoapolice") = CSng(ini)
                                End If
                            End If
                        End If
                        ini = conteudo_linha_apostexto(car, "IOF:")
                        ini = Trim(ini)
                        ini = conteudo_linha_apostexto(ini, "R$")
                        ini = Trim(ini)
                        ini = bloco_da_linha(ini, 1)
                        If ini <> "0,00" Then
                            If IsNumeric(ini) Then
                                If Val(ini) > 0 Then
                                    ' DataRow lookup by column name falls back to a
                                    ' case-insensitive match, so "iof" reaches the same IOF column
                                    ' that was set to 0 above.
                                    .Item("iof") = CSng(ini)
                                End If
                            End If
                        End If
                    End If
                End With
                ' Marks the new premium row as Unchanged, as with the parcel rows in the other
                ' loaders.
                dsImportaMemoria.premios.AcceptChanges()
                stImporta.confirma = True
            Else
                'CRÉDITO EM CONTA
                mensagem("Atenção!", "Endosso sem cobrança ou de restituição.")
                ' confirma is cleared here but True is still returned, so only stImporta.confirma
                ' tells a no-charge endorsement apart from a full import.
                stImporta.confirma = False
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fallback for a day that does not exist in the given month: 29 becomes 28, 30 tries 29 and
    ''' then 28, and 31 tries 30, 29 and 28. Example: day 31 in month 04 gives 30/04, and day 30 in
    ''' February 2021 gives 28/02/2021. Any other day, or a month and year that never form a valid
    ''' date, returns today.
    ''' </summary>
    Public Function retorna_data_melhor_dia(ByVal wc_dia As String, ByVal wc_mes As String, ByVal wc_ano As String) As Date
        'Se o dia for 29 verifica se fevereiro
        Dim wd_data As Date = Today
        Dim wc_data As String
        ' Day 29 goes straight to 28 because both callers reach this function only after the 29th
        ' itself failed IsDate.
        If wc_dia = "29" Then
            wc_data = "28/" & wc_mes & "/" & wc_ano
            If IsDate(wc_data) Then
                wd_data = CDate(wc_data)
            End If
        End If
        If wc_dia = "30" Then
            wc_data = "29/" & wc_mes & "/" & wc_ano
            If IsDate(wc_data) Then
                wd_data = CDate(wc_data)
            Else
                wc_data = "28/" & wc_mes & "/" & wc_ano
                If IsDate(wc_data) Then
                    wd_data = CDate(wc_data)
                End If
            End If
        End If
        If wc_dia = "31" Then
            wc_data = "30/" & wc_mes & "/" & wc_ano
            If IsDate(wc_data) Then
                wd_data = CDate(wc_data)
            Else
                wc_data = "29/" & wc_mes & "/" & wc_ano
                If IsDate(wc_data) Then
                    wd_data = CDate(wc_data)
                Else
                    wc_data = "28/" & wc_mes & "/" & wc_ano
                    If IsDate(wc_data) Then
                        wd_data = CDate(wc_data)
                    End If
                End If
            End If
        End If
        Return wd_data
    End Function
    ''' <summary>
    ''' Walks the day back one at a time until the dd/mm/yyyy text parses, so a day past the end of
    ''' the month lands on that month's last day. Example: 31 in June gives 30/06, and 31 in
    ''' February 2019 gives 28/02/2019. The loop has no lower bound, so the month and year must form
    ''' a valid date for some day.
    ''' </summary>
    Public Function retorna_data_melhor_dia_variacao(ByVal wc_dia As String, ByVal wc_mes As String, ByVal wc_ano As String) As Date
        'Recua o dia até encontrar uma data válida no mês
        Dim wd_data As Date = Today
        Dim wc_data As String
        Dim dia As Integer = Val(wc_dia)
        Dim dd As String = ""
        Do
            dd = strzeron(dia, 2)
            wc_data = dd & "/" & wc_mes & "/" & wc_ano
            If IsDate(wc_data) Then
                wd_data = CDate(wc_data)
                Exit Do
            End If
            dia = dia - 1
        Loop
        Return wd_data
    End Function
End Class
