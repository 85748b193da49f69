' Extends the import form with parsers that read proposal text pasted into TextBox1 and fill the
' shared stImporta record. Each parser sets the line of business, insurer code and insurer name,
' then the client name, the person type ("F" or "J") and a vehicle description. Labels are found
' with verifica_linha_texto, whose result is treated as a line number with 0 meaning not found.
' Lines are then read at fixed offsets from that label and tokens are trimmed off their ends. Some
' parsers read stImporta.tipoproposta or versao to choose labels, so those must be set before the
' call. Exceptions go to erro_comum, and True is still returned with whatever fields were already
' set.
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Drive.v3
Imports Google.Apis

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the client from the line after one of four label spellings, tried in order until one
    ''' is found, and the vehicle from the line after the FIPE header. When tipoproposta is "E", the
    ''' current-vehicle section or the second FIPE label is preferred.
    ''' </summary>
    Public Function importar_auto_liberty()
        Try
            Dim p1, p2, i, j As Integer
            Dim nome_perg As String = ""
            Dim conteudo_perg As String = ""
            Dim aux As String = ""
            Dim cnpj As String = ""
            Dim nome As String = ""
            Dim placa As String = ""
            Dim resp As String = ""
            Dim existe_cnpj As Boolean
            Dim itens As String = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05185"
            stImporta.seguradora = "LIBERTY"

            j = verifica_linha_texto(TextBox1, "Nome do(a) Proponente/Segurado(a) CNPJ/CPF")
            If j = 0 Then j = verifica_linha_texto(TextBox1, "Nome do(a) Proponente/Segurado(a) CPF/CNPJ")
            If j = 0 Then j = verifica_linha_texto(TextBox1, "Nome do Segurado(a) CPF/CNPJ")
            If j = 0 Then j = verifica_linha_texto(TextBox1, "Nome do(a) Segurado(a) CPF/CNPJ")
            If j <> 0 Then
                ' The last block of the line is taken as the client's document number. If it is
                ' shorter than 10 characters, it is not the number, so one block is dropped and
                ' the block before it is used instead.
                aux = my_trim(conteudo_linha(TextBox1, j + 1))
                nome = ultimo_bloco(aux)
                If Len(nome) < 10 Then
                    aux = my_trim(tirar_ultimo_bloco(aux))
                    nome = ultimo_bloco(aux)
                End If
                If Len(nome) > 0 AndAlso Mid(nome, Len(nome), 1) = "*" Then
                    nome = Mid(nome, 1, Len(nome) - 1)
                End If
                ' After the number is removed, what remains is the name. For example, "JOAO SILVA
                ' 123.456.789-09" leaves "JOAO SILVA", and the 14-character number gives "F".
                aux = my_trim(tirar_ultimo_bloco(aux))
                ' A formatted CPF has 14 characters and a bare one has 11, so the 12 case is
                ' checked as the code stands. Any other length, such as the 18 of a formatted
                ' CNPJ, gives "J".
                If Len(nome) = 14 Or (Len(nome) = 12) Then
                    stImporta.pessoa = "F"
                Else
                    stImporta.pessoa = "J"
                End If
                stImporta.nomecliente = UCase(aux)
            End If

            j = 0
            If stImporta.tipoproposta = "E" Then
                j = verifica_linha_texto(TextBox1, "DADOS DO VEÍCULO ATUAL")
                If j = 0 Then
                    j = verifica_linha_texto_segunda(TextBox1, "Código FIPE Marca/Tipo")
                    ' Both label searches step back one line so that the j + 2 read below lands on
                    ' the line right after the label, whichever label matched.
                    If j <> 0 Then j = j - 1
                End If
            End If
            If j = 0 Then
                j = verifica_linha_texto(TextBox1, "Código FIPE Marca/Tipo")
                If j <> 0 Then j = j - 1
            End If
            If j <> 0 Then
                aux = my_trim(conteudo_linha(TextBox1, j + 2))
                aux = conteudo_linha_alfa(aux)
                nome = ultimo_bloco(aux)
                ' Trailing tokens are peeled off in a fixed order: a zero-km mark, a lone "-",
                ' then one unconditional block, then a lone "*". Reordering these steps would
                ' strip the wrong token.
                If nome = "0Km" Or nome = "0KM" Or nome = "0Km*" Or nome = "0KM*" Then aux = my_trim(tirar_ultimo_bloco(aux))
                nome = ultimo_bloco(aux)
                If nome = "-" Then aux = my_trim(tirar_ultimo_bloco(aux))
                aux = my_trim(tirar_ultimo_bloco(aux))
                nome = ultimo_bloco(aux)
                If nome = "*" Then aux = my_trim(tirar_ultimo_bloco(aux))
                nome = ultimo_bloco(aux)
                ' A trailing " /" means a separated pair of blocks (such as a year pair) still
                ' ends the text, so two blocks are dropped. A bare trailing "/" drops only one.
                If Len(aux) > 1 AndAlso Mid(aux, Len(aux) - 1, 2) = " /" Then
                    aux = my_trim(tirar_ultimo_bloco(aux))
                    aux = my_trim(tirar_ultimo_bloco(aux))
                Else
                    If Len(aux) > 0 AndAlso Mid(aux, Len(aux), 1) = "/" Then
                        aux = my_trim(tirar_ultimo_bloco(aux))
                    End If
                End If
                ' When the first word ends in "/", the slash is removed and the word is rejoined
                ' to the rest with a space, so "VW/GOL 1.0" becomes "VW GOL 1.0".
                nome = bloco_da_linha(aux, 1)
                If Len(nome) > 0 AndAlso Mid(nome, Len(nome), 1) = "/" Then
                    nome = Mid(nome, 1, Len(nome) - 1)
                    aux = my_trim(conteudo_linha_apostexto(aux, nome & "/"))
                    aux = nome & " " & aux
                End If
                If Len(aux) > 0 AndAlso Mid(aux, Len(aux), 1) = "*" Then
                    aux = Mid(aux, 1, Len(aux) - 1)
                End If
                stImporta.descricaoseguro = UCase(aux)
            End If

        Catch bug As System.Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Handles the web layout, where the client appears two lines below the "PROPONENTE" label. The
    ''' description comes from the line after the internal-use date/time header, minus its last two
    ''' blocks.
    ''' </summary>
    Public Function importar_auto_itau_web()
        Try
            Dim p1, j As Integer
            Dim aux As String = ""
            Dim nome As String = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05321"
            stImporta.versao = "WEB"
            stImporta.seguradora = "ITAÚ"

            j = verifica_linha_texto(TextBox1, "PROPONENTE")
            ' The person-type word may sit on the name line (j + 2), in which case only the text
            ' before it is the name. It may instead sit on the next line (j + 3), in which case
            ' the whole j + 2 line is the name. If it is in neither place, the type defaults to
            ' "F". Without the label (j is 0) no line is taken as the name.
            If j = 0 Then
                stImporta.pessoa = "F"
                stImporta.nomecliente = ""
            ElseIf verificar_texto_existe(TextBox1, "Física", j + 2) Then
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(j + 2), "Física", True))
            Else
                If verificar_texto_existe(TextBox1, "Jurídica", j + 2) Then
                    stImporta.pessoa = "J"
                    stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(j + 2), "Jurídica", True))
                Else
                    If verificar_texto_existe(TextBox1, "Física", j + 3) Then
                        stImporta.pessoa = "F"
                        stImporta.nomecliente = UCase(conteudo_linha(TextBox1, j + 2))
                    Else
                        If verificar_texto_existe(TextBox1, "Jurídica", j + 3) Then
                            stImporta.pessoa = "J"
                            stImporta.nomecliente = UCase(conteudo_linha(TextBox1, j + 2))
                        Else
                            stImporta.pessoa = "F"
                            stImporta.nomecliente = UCase(conteudo_linha(TextBox1, j + 2))
                        End If
                    End If
                End If
            End If

            j = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora")
            If j <> 0 Then
                ' The two blocks removed from the end of the line are not part of the vehicle
                ' description. Without these removals they would be stored with it.
                aux = conteudo_linha_alfa(TextBox1.Lines(j + 1))
                aux = tirar_ultimo_bloco(aux)
                aux = tirar_ultimo_bloco(aux)
                stImporta.descricaoseguro = UCase(aux)
            End If

        Catch bug As System.Exception
            erro_comum(Err.Description)
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Reads the client from either a person section ("Nome :" with "Tipo Pessoa :") or a company
    ''' section ("Razão Social :"). The vehicle description is whatever lies between the vehicle
    ''' label and the code label.
    ''' </summary>
    Public Function importar_auto_itau()
        Try
            Dim p1, p2, p3, i, j As Integer
            Dim nome_perg As String = ""
            Dim conteudo_perg As String = ""
            Dim aux As String = ""
            Dim cnpj As String = ""
            Dim nome As String = ""
            Dim placa As String = ""
            Dim resp As String = ""
            Dim existe_cnpj As Boolean
            Dim itens As String = ""
            Dim sem_acento As Boolean = True

            ' sem_acento stays True for the accented label spellings. It becomes False only when
            ' versao is "SEMACENTO", which switches every label below to its unaccented form.
            If stImporta.versao = "SEMACENTO" Then sem_acento = False

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05321"
            stImporta.seguradora = "ITAÚ"

            j = verifica_linha_texto(TextBox1, "Dados do Cliente")
            If j <> 0 Then
                ' The "Nome :" search starts at the client section so that an earlier "Nome :"
                ' elsewhere in the text is not taken.
                j = verifica_linha_texto_apartirdalinha(TextBox1, "Nome :", j)
            Else
                j = verifica_linha_texto(TextBox1, "Nome :")
            End If
            ' When both the company heading and the accented company-name label exist, the person
            ' lookup is discarded and the company branch below is used instead. Both searches
            ' always run because And does not short-circuit.
            If verifica_linha_texto(TextBox1, "Dados da Empresa") <> 0 And verifica_linha_texto(TextBox1, "Razão Social :") <> 0 Then
                j = 0
            End If
            If j <> 0 Then
                aux = my_trim(conteudo_linha(TextBox1, j))
                nome = ultimo_bloco(aux)
                ' Only the last block of the name line decides the type: "Física" or "Fisica"
                ' gives "F", and anything else, including a missing word, gives "J".
                If nome = "Física" Or nome = "Fisica" Then
                    stImporta.pessoa = "F"
                Else
                    stImporta.pessoa = "J"
                End If
                nome = my_trim(conteudo_linha_entretexto(aux, "Nome :", "Tipo Pessoa :"))
                stImporta.nomecliente = UCase(nome)
            Else
                j = verifica_linha_texto(TextBox1, IIf(sem_acento, "Razão Social :", "Razao Social :"))
                If j <> 0 Then
                    stImporta.pessoa = "J"
                    aux = my_trim(conteudo_linha(TextBox1, j))
                    nome = my_trim(conteudo_linha_entretexto(aux, "Social :", "Tipo Pessoa :"))
                    stImporta.nomecliente = UCase(nome)
                End If
            End If

            Dim v As String = ""

            If sem_acento Then
                v = "Veículo - Itaú :"
            Else
                v = "Veiculo - Itau :"
            End If
            ' The plain-hyphen spelling of the vehicle label is tried first. The second try uses
            ' ChrW(&HAD) in place of the hyphen.
            j = verifica_linha_texto(TextBox1, v)
            If j = 0 Then
                If sem_acento Then
                    v = "Veículo " & ChrW(&HAD) & " Itaú :"
                Else
                    v = "Veiculo " & ChrW(&HAD) & " Itau :"
                End If
                j = verifica_linha_texto(TextBox1, v)
            End If

            If j <> 0 Then
                aux = my_trim(conteudo_linha(TextBox1, j))
                ' Following lines are appended one at a time, up to three, until the code label
                ' appears. The text between the two labels can then be cut even when the
                ' description wraps across lines.
                If Not verificar_texto_existe_string(aux, IIf(sem_acento, "Código", "Codigo")) Then
                    nome = my_trim(conteudo_linha(TextBox1, j + 1))
                    aux = my_trim(aux) & " " & nome
                End If
                If Not verificar_texto_existe_string(aux, IIf(sem_acento, "Código", "Codigo")) Then
                    nome = my_trim(conteudo_linha(TextBox1, j + 2))
                    aux = my_trim(aux) & " " & nome
                End If
                If Not verificar_texto_existe_string(aux, IIf(sem_acento, "Código", "Codigo")) Then
                    nome = my_trim(conteudo_linha(TextBox1, j + 3))
                    aux = my_trim(aux) & " " & nome
                End If
                aux = my_trim(conteudo_linha_entretexto(aux, v, IIf(sem_acento, "Código", "Codigo")))
                stImporta.descricaoseguro = UCase(aux)
            End If

        Catch bug As System.Exception
            erro_comum(Err.Description)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Takes the name from "Nome Social:" in preference to "Nome:". It decides the person type from
    ''' the first block after "CPF/CNPJ:" and joins up to three lines to reach the text between
    ''' "Veículo:" and "Produto:".
    ''' </summary>
    Public Function importar_auto_allianz_2023()
        Try
            Dim p1, p2, p3, i, j As Integer
            Dim nome_perg As String = ""
            Dim conteudo_perg As String = ""
            Dim aux As String = ""
            Dim cnpj As String = ""
            Dim nome As String = ""
            Dim placa As String = ""
            Dim resp As String = ""
            Dim existe_cnpj As Boolean
            Dim itens As String = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05177"
            stImporta.seguradora = "ALLIANZ"

            j = verifica_linha_texto(TextBox1, "Nome Social:")

            If j <> 0 Then
                aux = my_trim(conteudo_linha(TextBox1, j))
                aux = my_trim(conteudo_linha_apostexto(aux, "Nome Social:"))
                stImporta.nomecliente = UCase(aux)
            Else
                j = verifica_linha_texto(TextBox1, "Nome:")
                If j <> 0 Then
                    aux = my_trim(conteudo_linha(TextBox1, j))
                    aux = my_trim(conteudo_linha_apostexto(aux, "Nome:"))
                    stImporta.nomecliente = UCase(aux)
                End If
            End If

            j = verifica_linha_texto(TextBox1, "CPF/CNPJ:")

            If j <> 0 Then
                aux = my_trim(conteudo_linha(TextBox1, j))
                aux = my_trim(conteudo_linha_apostexto(aux, "CPF/CNPJ:"))
                aux = bloco_da_linha(aux, 1)
                ' A formatted CPF such as "123.456.789-09" is 14 characters and gives "F". Every
                ' other length gives "J".
                If Len(aux) = 14 Then
                    stImporta.pessoa = "F"
                Else
                    stImporta.pessoa = "J"
                End If
            End If

            j = verifica_linha_texto(TextBox1, "Veículo:")

            If j <> 0 Then
                aux = my_trim(conteudo_linha(TextBox1, j))
                ' nome keeps only the first line unless "Produto:" appears in the joined text. If
                ' the label is absent after three lines, the cut is made on the single first line.
                nome = aux
                If verificar_texto_existe_string(aux, "Produto:") Then
                    nome = aux
                Else
                    aux = aux & " " & my_trim(conteudo_linha(TextBox1, j + 1))
                    If verificar_texto_existe_string(aux, "Produto:") Then
                        nome = aux
                    Else
                        aux = aux & " " & my_trim(conteudo_linha(TextBox1, j + 2))
                        If verificar_texto_existe_string(aux, "Produto:") Then
                            nome = aux
                        End If
                    End If
                End If
                nome = conteudo_linha_entretexto(nome, "Veículo:", "Produto:")
                nome = Trim(UCase(nome))
                ' The description is stored with a limit of 100 characters.
                stImporta.descricaoseguro = Mid(nome, 1, 100)
            End If

        Catch bug As System.Exception
            erro_comum(Err.Description)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Handles the 2019 layout, where each value follows its label on the same line. It also
    ''' derives tipoproposta: "N" by default, "R" for a renewal, and "E" when the coverage period is
    ''' not exactly one year.
    ''' </summary>
    Public Function importar_auto_allianz_2019()
        Try
            Dim p1, p2, i, j As Integer
            Dim nome_perg As String = ""
            Dim conteudo_perg As String = ""
            Dim aux As String = ""
            Dim aux1 As String = ""
            Dim aux2 As String = ""
            Dim aux3 As String = ""
            Dim cnpj As String = ""
            Dim nome As String = ""
            Dim placa As String = ""
            Dim resp As String = ""
            Dim existe_cnpj As Boolean
            Dim itens As String = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05177"
            stImporta.seguradora = "ALLIANZ"
            stImporta.versao = "2019"
            stImporta.tipoproposta = "N"

            j = verifica_linha_texto(TextBox1, "TIPO DE SEGURO:")

            If j <> 0 Then
                aux = conteudo_linha(TextBox1, j)
                aux = UCase(aux)
                If verificar_texto_existe_string(aux, "RENOVAÇÃO") Then
                    stImporta.tipoproposta = "R"
                End If
            End If

            j = verifica_linha_texto(TextBox1, "VIGÊNCIA:")

            If j <> 0 Then
                aux = conteudo_linha(TextBox1, j)
                aux = UCase(aux)
                aux1 = conteudo_linha_apostexto(aux, "DAS 24H DE")
                aux1 = bloco_da_linha(aux1, 1)
                aux2 = conteudo_linha_apostexto(aux, "ÀS 24H DE")
                aux2 = bloco_da_linha(aux2, 1)
                Dim d1 As Date = Today
                Dim d2 As Date = Today
                ' A date that does not parse stays as Today. For example, 01/03/2023 to 01/03/2024
                ' keeps the current type, 01/03/2023 to 15/07/2023 gives "E", and two unparsable
                ' dates also give "E", because Today plus one year differs from Today. IsDate and
                ' the conversion follow the current culture's date format.
                If IsDate(aux1) Then d1 = aux1
                If IsDate(aux2) Then d2 = aux2
                If d1.AddYears(1) <> d2 Then
                    stImporta.tipoproposta = "E"
                End If
            End If

            j = verifica_linha_texto(TextBox1, "PROPONENTE:")

            If j <> 0 Then
                aux = conteudo_linha(TextBox1, j)
                aux = UCase(aux)
                aux = conteudo_linha_apostexto(aux, "PROPONENTE:")
                aux = Trim(aux)
                stImporta.nomecliente = aux
                stImporta.pessoa = "F"
                aux = conteudo_linha(TextBox1, j + 1)
                ' The type is "J" only when the next line has "CNPJ:" and no "CPF:". Every other
                ' case, including neither label, keeps "F".
                If Not verificar_texto_existe_string(aux, "CPF:") Then
                    If verificar_texto_existe_string(aux, "CNPJ:") Then
                        stImporta.pessoa = "J"
                    End If
                End If
            End If

            j = verifica_linha_texto(TextBox1, "VEÍCULO:")

            If j <> 0 Then
                aux = conteudo_linha(TextBox1, j)
                aux = UCase(aux)
                aux = conteudo_linha_apostexto(aux, "VEÍCULO:")
                aux = Trim(aux)
                stImporta.descricaoseguro = aux
            End If

        Catch bug As System.Exception
            erro_comum(Err.Description)
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Branches on tipoproposta. "NR" reads the client from the line after "Proponente" and builds
    ''' the description from a value near "Data Saída" plus the coverage line. Any other value reads
    ''' the name from the line before the label and the description from the line after "Vigência do
    ''' Endosso".
    ''' </summary>
    Public Function importar_auto_tokio_velho()
        Try
            Dim p1, p2, p3, i, j As Integer
            Dim nome_perg As String = ""
            Dim conteudo_perg As String = ""
            Dim aux As String = ""
            Dim aux1 As String = ""
            Dim itens As String = ""
            Dim c As Boolean = True
            Dim cred As String = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "06190"
            stImporta.seguradora = "TOKIO MARINE"

            j = verifica_linha_texto(TextBox1, "Proponente")

            If j <> 0 Then
                If stImporta.tipoproposta = "NR" Then
                    aux = my_trim(conteudo_linha(TextBox1, j + 1))
                    If propostas_tokio_carga() Then
                        cred = aux
                        ' A document longer than 14 characters, the length of a formatted CPF, is
                        ' treated as a CNPJ.
                        If Len(cred) > 14 Then
                            stImporta.pessoa = "J"
                        Else
                            stImporta.pessoa = "F"
                        End If
                        aux = conteudo_linha(TextBox1, 3)
                        stImporta.nomecliente = UCase(aux)
                    Else
                        cred = my_trim(ultimo_bloco(aux))
                        If Len(cred) > 14 Then
                            stImporta.pessoa = "J"
                        Else
                            stImporta.pessoa = "F"
                        End If
                        aux = tirar_ultimo_bloco(aux)
                        stImporta.nomecliente = UCase(aux)
                    End If
                Else
                    aux = conteudo_linha(TextBox1, j - 1)
                    stImporta.nomecliente = UCase(aux)
                    aux = conteudo_linha(TextBox1, j + 3)
                    ' The document label sits three lines below "Proponente", and a label starting
                    ' with "CNP" marks a company.
                    If Mid(my_trim(aux), 1, 3) = "CNP" Then
                        stImporta.pessoa = "J"
                    Else
                        stImporta.pessoa = "F"
                    End If
                End If
            End If

            aux = ""
            aux1 = ""

            If stImporta.tipoproposta = "NR" Then
                j = verifica_linha_texto(TextBox1, "Data Saída")

                If j <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, j + 1))
                    ' A date right after the label is skipped. Lines that are only "-" or "Data"
                    ' are also skipped, up to j + 5; if no other line is found, the value is left
                    ' empty.
                    If IsDate(aux1) Then
                        aux1 = my_trim(conteudo_linha(TextBox1, j + 2))
                    End If
                    If aux1 = "-" Or aux1 = "Data" Then
                        aux1 = my_trim(conteudo_linha(TextBox1, j + 2))
                        If aux1 = "-" Or aux1 = "Data" Then
                            aux1 = my_trim(conteudo_linha(TextBox1, j + 3))
                            If aux1 = "-" Or aux1 = "Data" Then
                                aux1 = my_trim(conteudo_linha(TextBox1, j + 4))
                                If aux1 = "-" Or aux1 = "Data" Then
                                    aux1 = my_trim(conteudo_linha(TextBox1, j + 5))
                                    If aux1 = "-" Or aux1 = "Data" Then
                                        aux1 = ""
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                j = verifica_linha_texto(TextBox1, "Cobertura")

                If j <> 0 Then
                    aux = my_trim(conteudo_linha(TextBox1, j + 2))
                End If

                ' A value starting with "APP" is left out, so only the coverage line is used.
                ' Otherwise the value is placed in front of the coverage line, separated by a
                ' space.
                If Mid(aux1, 1, 3) = "APP" Then
                    aux = my_trim(aux)
                Else
                    aux = my_trim(my_trim(aux1) & " " & my_trim(aux))
                End If

            Else
                j = verifica_linha_texto(TextBox1, "Vigência do Endosso")
                aux = my_trim(conteudo_linha(TextBox1, j + 1))
            End If

            ' In the "NR" branch, j comes from the "Cobertura" search, so the description is
            ' stored only when that label exists. In the other branch it is stored only when the
            ' endorsement label exists. In both cases the stored text is upper-cased and limited
            ' to 100 characters.
            If j <> 0 Then
                stImporta.descricaoseguro = Mid(my_trim(UCase(aux)), 1, 100)
            End If

        Catch bug As System.Exception
            erro_comum(Err.Description)
        End Try

        Return True
    End Function

End Class
