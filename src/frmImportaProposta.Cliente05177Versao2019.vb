' Reads the proposal text pasted into TextBox1 and copies its labelled fields into the shared
' in-memory import dataset, VariaveisPublicas.dsImportaMemoria. Control runs top to bottom in one
' function: the person type in VariaveisPublicas.stImporta decides whether a CPF with marital
' status or a CNPJ goes on the client row, then an address row, a phone row and an e-mail row are
' added when their labels are found. Each field is found by locating the line that holds its label
' and cutting the text after that label or between it and the next label on the same line. On
' success it sets stImporta.confirma; any exception returns False and leaves whatever rows were
' already added.
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when every step ran without an exception and False otherwise. Fields whose
    ''' label is missing or whose value fails a length check are simply left unset; that does not
    ''' count as an error.
    ''' </summary>
    Public Function carregar_cliente_05177_2019() As Boolean
        Dim ievento As Integer
        Dim st_nome As String
        Dim st_nome_digitado As String
        Dim st_codigo_validacao As String
        Dim stCampo As String
        Dim st_operadora As String
        Dim lErro As Boolean

        Dim st_ddd As String
        Dim st_fone As String
        Dim st_cep As String
        Dim st_estado As String
        Dim itp_fone As Integer
        Dim st_numero As String

        Try

            ' A new row is added but row 0 is the one written, so the cliente table must be empty
            ' before the call or the fields land on an older row.
            VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.cliente.Rows(0)

                .Item("pessoa") = VariaveisPublicas.stImporta.pessoa
                .Item("nome") = VariaveisPublicas.stImporta.nomecliente

                ' Person type "F" reads CPF, driver name and marital status; any other value reads
                ' only a CNPJ.
                If VariaveisPublicas.stImporta.pessoa = "F" Then
                    '
                    'cpf
                    ievento = verifica_linha_texto(TextBox1, "CPF:")
                    ' A zero from verifica_linha_texto is treated as "label not found", and the
                    ' field is skipped rather than raising an error.
                    If ievento <> 0 Then
                        st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                        st_codigo_validacao = conteudo_linha_apostexto(st_codigo_validacao, "CPF:")
                        st_codigo_validacao = Trim(st_codigo_validacao)
                        '
                        If st_codigo_validacao <> "" Then
                            '
                            If Len(st_codigo_validacao) = 14 Then
                                ' Only a value of exactly 14 characters is kept, the length of a
                                ' punctuated CPF such as 123.456.789-01; bare digits (11
                                ' characters) are dropped.
                                .Item("cpf") = st_codigo_validacao
                            End If  '
                        End If
                    End If  ' cpf antiga
                    '
                    'nome segurado
                    ievento = verifica_linha_texto(TextBox1, "Nome do Condutor:")
                    ' The driver name in the text is only used to decide whether the marital
                    ' status belongs to the client, not to overwrite the name already stored.
                    If ievento <> 0 Then
                        st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                        st_codigo_validacao = conteudo_linha_apostexto(st_codigo_validacao, "Nome do Condutor:")
                        st_codigo_validacao = Trim(st_codigo_validacao)
                        st_codigo_validacao = UCase(st_codigo_validacao)
                        st_codigo_validacao = my_trim(conteudo_linha_fora_caracter_string(st_codigo_validacao, " "))
                        st_codigo_validacao = UCase(st_codigo_validacao)

                        ' The name typed by the user goes through the same helper, my_trim and
                        ' UCase steps as the name from the text, so differences in case or spacing
                        ' do not stop the match.
                        st_nome_digitado = my_trim(conteudo_linha_fora_caracter_string(VariaveisPublicas.stImporta.nomecliente, " "))
                        st_nome_digitado = UCase(st_nome_digitado)

                        ' Marital status is read only when the two names match, so a proposal
                        ' whose driver is someone else leaves ecivil unset.
                        If st_codigo_validacao = st_nome_digitado Then
                            ievento = verifica_linha_texto(TextBox1, "Estado Civil:")
                            If ievento <> 0 Then
                                st_codigo_validacao = Trim(conteudo_linha(TextBox1, ievento))
                                st_codigo_validacao = conteudo_linha_apostexto(st_codigo_validacao, "Estado Civil:")
                                st_codigo_validacao = UCase(st_codigo_validacao)
                                st_codigo_validacao = Trim(st_codigo_validacao)

                                ' Only the first five letters are compared, so "SOLTEIRO" and
                                ' "SOLTEIRA" both give 1; any other status, such as a widowed one,
                                ' gives -1.
                                Select Case Mid(st_codigo_validacao, 1, 5)
                                    Case "SOLTE"
                                        .Item("ecivil") = 1
                                    Case "CASAD"
                                        .Item("ecivil") = 2
                                    Case "DIVOR"
                                        .Item("ecivil") = 3
                                    Case Else
                                        .Item("ecivil") = -1
                                End Select
                                '
                            End If

                        End If
                    End If
                    '
                    .Item("numerocnh") = ""
                Else
                    'cnpj
                    ievento = verifica_linha_texto(TextBox1, "CNPJ:")
                    If ievento <> 0 Then
                        st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                        st_codigo_validacao = conteudo_linha_apostexto(st_codigo_validacao, "CNPJ:")
                        st_codigo_validacao = Trim(st_codigo_validacao)
                        '
                        If st_codigo_validacao <> "" Then
                            '
                            If Len(st_codigo_validacao) = 18 Then
                                ' Only a value of exactly 18 characters is kept, the length of a
                                ' punctuated CNPJ such as 12.345.678/0001-90.
                                .Item("cnpj") = st_codigo_validacao
                            End If  '
                        End If
                    End If
                    '
                End If  ' pessoa
                '
            End With
            '
            'endereco
            st_cep = ""
            ievento = verifica_linha_texto(TextBox1, "ENDEREÇO:")
            If ievento <> 0 Then
                '
                VariaveisPublicas.dsImportaMemoria.endereco.Rows.Add()
                ' All eight address columns start as empty strings, so any part the parsing below
                ' does not find is saved as "" rather than left unset.
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = ""
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = ""
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("numero") = ""
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = ""
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cep") = ""
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = ""
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = ""
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("estado") = ""
                '
                st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                '
                If VariaveisPublicas.stImporta.pessoa = "F" Then
                    ' The street text is taken from between "ENDEREÇO:" and the CPF or CNPJ label,
                    ' because on this layout the document number follows the address on the same
                    ' line.
                    st_codigo_validacao = conteudo_linha_entretexto(st_codigo_validacao, "ENDEREÇO:", "CPF:")
                Else
                    st_codigo_validacao = conteudo_linha_entretexto(st_codigo_validacao, "ENDEREÇO:", "CNPJ:")
                End If
                st_codigo_validacao = Trim(st_codigo_validacao)
                '
                If st_codigo_validacao = "" Then
                    If VariaveisPublicas.stImporta.pessoa = "F" Then
                        ' When the same-line cut yields nothing, the cut is retried over the whole
                        ' text, which covers an address that continues onto following lines before
                        ' the CPF or CNPJ label.
                        st_codigo_validacao = conteudo_linha_entretexto(TextBox1.Text, "ENDEREÇO:", "CPF:")
                    Else
                        st_codigo_validacao = conteudo_linha_entretexto(TextBox1.Text, "ENDEREÇO:", "CNPJ:")
                    End If
                    st_codigo_validacao = Trim(st_codigo_validacao)
                End If
                '
                st_nome = bloco_da_linha(st_codigo_validacao, 1)
                st_nome = Trim(st_nome)
                ' The first block of the address is stored as the street type and then cut off, so
                ' the rest starts at the street name.
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = st_nome
                st_codigo_validacao = conteudo_linha_apostexto(st_codigo_validacao, st_nome)
                st_codigo_validacao = Trim(st_codigo_validacao)
                '
                st_nome = conteudo_linha_antestexto(st_codigo_validacao, ",", False)
                st_nome = Trim(st_nome)
                ' With no comma, the whole remainder becomes the street name and nothing is left
                ' for number or complement.
                If st_nome = "" Then
                    st_nome = st_codigo_validacao
                End If
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = st_nome
                st_codigo_validacao = conteudo_linha_apostexto(st_codigo_validacao, ",")
                st_codigo_validacao = Trim(st_codigo_validacao)
                If st_codigo_validacao <> "" Then
                    ' For a remainder such as "DAS FLORES, 120", the street is "DAS FLORES" and
                    ' the text after the comma is "120"; having no further comma, "120" becomes
                    ' the number and the complement stays "".
                    If verificar_texto_existe_string(st_codigo_validacao, ",") Then
                        st_nome = conteudo_linha_antestexto(st_codigo_validacao, ",", False)
                        st_nome = Trim(st_nome)
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("numero") = st_nome
                        st_nome = conteudo_linha_apostexto(st_codigo_validacao, ",")
                        st_nome = Trim(st_nome)
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = st_nome
                    Else
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("numero") = st_codigo_validacao
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = ""
                    End If
                End If
                '
                'bairro
                ievento = verifica_linha_texto(TextBox1, "BAIRRO:")
                If ievento <> 0 Then
                    st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                    ' The district is the text between "BAIRRO:" and "TELEFONE:" on the same line,
                    ' because the phone label follows it there.
                    st_codigo_validacao = conteudo_linha_entretexto(st_codigo_validacao, "BAIRRO:", "TELEFONE:")
                    st_codigo_validacao = Trim(st_codigo_validacao)
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = st_codigo_validacao
                End If  'bairro antiga
                '
                'cidade estado
                st_estado = ""
                ievento = verifica_linha_texto(TextBox1, "CIDADE:")
                If ievento <> 0 Then
                    st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                    st_codigo_validacao = conteudo_linha_entretexto(st_codigo_validacao, "CIDADE:", "SEGURADO")
                    st_codigo_validacao = Trim(st_codigo_validacao)
                    ' The city is cut at "SEGURADO" and capped at 40 characters; this form of the
                    ' label gives no state, so the CEP lookup below may fill it.
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(st_codigo_validacao, 1, 40)
                Else
                    ievento = verifica_linha_texto(TextBox1, "CIDADE/ESTADO:")
                    If ievento <> 0 Then
                        st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                        st_codigo_validacao = conteudo_linha_entretexto(st_codigo_validacao, "CIDADE/ESTADO:", "SEGURADO")
                        st_codigo_validacao = Trim(st_codigo_validacao)
                        ' For "SAO PAULO/SP" the part after the slash is "SP" and is kept as the
                        ' state because it has exactly two characters, and the part before the
                        ' slash, "SAO PAULO", becomes the city.
                        st_estado = conteudo_linha_apostexto(st_codigo_validacao, "/")
                        st_estado = Trim(st_estado)
                        If Len(st_estado) <> 2 Then
                            st_estado = ""
                        End If
                        If st_estado <> "" Then
                            VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("estado") = st_estado
                        End If
                        st_codigo_validacao = conteudo_linha_antestexto(st_codigo_validacao, "/", False)
                        st_codigo_validacao = Trim(st_codigo_validacao)
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(st_codigo_validacao, 1, 40)
                    End If
                End If  ' cidade
                '
                'cep
                '
                ievento = verifica_linha_texto(TextBox1, "CEP:")
                If ievento <> 0 Then
                    st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                    st_codigo_validacao = conteudo_linha_apostexto(st_codigo_validacao, "CEP:")
                    st_codigo_validacao = Trim(st_codigo_validacao)
                    '
                    If Len(st_codigo_validacao) = 9 Then
                        ' Only a nine-character CEP, the punctuated form such as 12345-678, is
                        ' stored; st_cep stays "" otherwise, which also disables the lookup below.
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cep") = st_codigo_validacao
                        st_cep = st_codigo_validacao
                    End If  ' cep
                    '
                End If  ' cep antiga
                '
                If st_cep <> "" And st_estado = "" Then
                    ' The state is looked up from the CEP only when the city line gave none; the
                    ' first result row supplies it, and any failure in the lookup is swallowed so
                    ' the import carries on without a state.
                    Try
                        Me.DsComunicacao.completa_cep.Rows.Clear()
                        popular_tabela_cep(st_cep, 2, Me.DsComunicacao.completa_cep)
                        If Me.DsComunicacao.completa_cep.Rows.Count <> 0 Then
                            With Me.DsComunicacao.completa_cep.Rows(0)
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")
                            End With
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If  ' endereco
            '
            'fones
            st_ddd = ""
            st_fone = ""
            st_numero = ""
            ' Phone type starts at 1 and becomes 3 only when the number after the area code begins
            ' with 6, 7, 8 or 9.
            itp_fone = 1
            ievento = verifica_linha_texto(TextBox1, "TELEFONE:")
            If ievento <> 0 Then

                st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                st_codigo_validacao = conteudo_linha_apostexto(st_codigo_validacao, "TELEFONE:")
                st_codigo_validacao = Trim(st_codigo_validacao)

                '
                If st_codigo_validacao <> "" Then
                    ' A 10-digit value such as 1134567890 splits into area code "11" and
                    ' "34567890"; it starts with 3, so the type stays 1 and the number is saved as
                    ' "(11) 3456-7890".
                    If Len(st_codigo_validacao) = 10 Then
                        st_ddd = Mid(st_codigo_validacao, 1, 2)
                        st_fone = Mid(st_codigo_validacao, 3, 8)
                        If Mid(st_fone, 1, 1) = "6" Or Mid(st_fone, 1, 1) = "7" Or Mid(st_fone, 1, 1) = "8" Or Mid(st_fone, 1, 1) = "9" Then
                            itp_fone = 3
                        End If
                        st_numero = "(" & st_ddd & ") " & Mid(st_fone, 1, 4) & "-" & Mid(st_fone, 5, 4)
                    Else
                        ' An 11-digit value such as 11987654321 gives area code "11" and
                        ' "987654321"; it starts with 9, so the type is 3 and the number is saved
                        ' as "(11) 98765-4321".
                        If Len(st_codigo_validacao) = 11 Then
                            st_ddd = Mid(st_codigo_validacao, 1, 2)
                            st_fone = Mid(st_codigo_validacao, 3, 9)
                            If Mid(st_fone, 1, 1) = "6" Or Mid(st_fone, 1, 1) = "7" Or Mid(st_fone, 1, 1) = "8" Or Mid(st_fone, 1, 1) = "9" Then
                                itp_fone = 3
                            End If
                            st_numero = "(" & st_ddd & ") " & Mid(st_fone, 1, 5) & "-" & Mid(st_fone, 6, 4)
                        Else
                            ' Any other length is stored exactly as read, with type 1.
                            st_fone = st_codigo_validacao
                            st_numero = st_fone
                        End If
                    End If
                    '
                End If  ' sem conteudo
                '
                VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                ' The phone row is added whenever the label exists, even if its value was empty,
                ' in which case it holds type 1 and an empty number.
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = itp_fone
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = st_numero
                '
            End If  ' telefone antiga
            '
            ievento = verifica_linha_texto(TextBox1, "E-MAIL:")
            If ievento <> 0 Then
                st_codigo_validacao = conteudo_linha(TextBox1, ievento)
                ' The address is the text between "E-MAIL:" and "CEP:" on the same line, and an
                ' internet row is added only when it is longer than two characters and contains
                ' "@".
                st_codigo_validacao = conteudo_linha_entretexto(st_codigo_validacao, "E-MAIL:", "CEP:")
                st_codigo_validacao = Trim(st_codigo_validacao)
                '
                If st_codigo_validacao <> "" Then
                    If Len(st_codigo_validacao) > 2 Then
                        If verificar_texto_existe_string(st_codigo_validacao, "@") Then
                            VariaveisPublicas.dsImportaMemoria.internet.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.internet.Rows(VariaveisPublicas.dsImportaMemoria.internet.Rows.Count - 1)("email") = st_codigo_validacao
                        End If
                    End If
                End If  ' sem conteudo
                '
            End If ' email
            '
            VariaveisPublicas.stImporta.confirma = True
            '
            carregar_cliente_05177_2019 = True
            '
        Catch EX As Exception
            ' Any exception in the steps above lands here, so confirma is not set and rows already
            ' added to the import dataset stay in place.
            carregar_cliente_05177_2019 = False
        End Try
        '
    End Function
End Class
