' Builds a client record in the in-memory import dataset from the plain text held in TextBox1. The
' text goes into one cliente row, one endereco row completed by a postal-code lookup, up to four
' fones rows and one internet row. Each field is found by locating a label line with
' verifica_linha_texto and then reading the value line below it, beside it or above it, split into
' blocks with bloco_da_linha and ultimo_bloco. Person type "F" takes the individual branch (CPF,
' birth date, sex, marital status and identity document), and any other type reads only the CNPJ.
' stImporta.pessoa and nomecliente must already be set before the call.
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraScheduler.Commands
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraScheduler
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraPdfViewer.Bars
Imports DevExpress.XtraRichEdit
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Filtering.Templates
Imports System.Runtime.CompilerServices
Imports System.Security.Permissions
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.XtraCharts


Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after every section has been tried and sets stImporta.confirma. Returns False
    ''' if an exception escapes, and any rows already added stay in the dataset.
    ''' </summary>
    Public Function carregar_cliente_05720() As Boolean
        Try

            Dim Linha As String
            Dim pos As Integer
            Dim tpfone As Integer

            ' preenche tabela de clientes
            Dim asdRetorno As Boolean = False
            VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()

            ' A row is added and then row 0 is written, so the fields go into the new row only
            ' when the cliente table starts out empty.
            With VariaveisPublicas.dsImportaMemoria.cliente.Rows(0)

                .Item("pessoa") = VariaveisPublicas.stImporta.pessoa
                .Item("nome") = VariaveisPublicas.stImporta.nomecliente

                If VariaveisPublicas.stImporta.pessoa = "F" Then

                    ' The position is used as a Boolean, so any nonzero value counts as found and
                    ' 0 means the label is absent.
                    pos = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo Pessoa")
                    If pos Then

                        ' The values sit on the line after the label: block 2 is the CPF, block 3
                        ' is the birth date and the last block may be the sex.
                        Linha = Trim(RotinasImportacao.conteudo_linha(TextBox1, pos + 1))
                        Dim valor As String = RotinasImportacao.bloco_da_linha(Linha, 2)
                        ' A length of 14 matches a formatted CPF such as 123.456.789-01, which is
                        ' 11 digits plus 3 separators. Any other length leaves cpf unset.
                        If Len(valor) = 14 Then .Item("cpf") = valor
                        valor = RotinasImportacao.bloco_da_linha(Linha, 3)
                        If IsDate(valor) Then .Item("nascimento") = CDate(valor)

                        valor = RotinasImportacao.ultimo_bloco(Linha)
                        valor = UCase(valor)
                        ' Only a last block starting with "FEM" or "MAS" counts as a sex word. For
                        ' example, "MASCULINO" becomes "Masculino" and "FEMININO" becomes
                        ' "Feminino".
                        If Mid(valor, 1, 3) = "FEM" Or Mid(valor, 1, 3) = "MAS" Then
                            valor = UCase(Trim(RotinasImportacao.ultimo_bloco(Linha)))
                            If Mid(valor, 1, 1) = "M" Then
                                .Item("sexo") = "Masculino"
                            Else
                                .Item("sexo") = "Feminino"
                            End If
                            ' The marital status is taken from the rest of the line after the CPF
                            ' block and matched on its first five letters. Codes 1, 2, 3 and 5 are
                            ' produced and -1 means unrecognised. The accented "VIÚVO" is the only
                            ' spelling this Select accepts.
                            valor = RotinasImportacao.conteudo_linha_apostexto(Linha, RotinasImportacao.bloco_da_linha(Linha, 2))
                            valor = UCase(valor)
                            Select Case Mid(valor, 1, 5)
                                Case "SOLTE"
                                    .Item("ecivil") = 1
                                Case "CASAD"
                                    .Item("ecivil") = 2
                                Case "SEPAR"
                                    .Item("ecivil") = 3
                                Case "VIÚVO"
                                    .Item("ecivil") = 5
                                Case Else
                                    .Item("ecivil") = -1
                            End Select
                        Else
                            ' If no sex word is found, the whole uppercased line is scanned for
                            ' each status word in turn. Later matches overwrite earlier ones, so
                            ' "VIÚVO" or "VIUVO" wins over "SEPAR", which wins over "CASAD", which
                            ' wins over "SOLTE".
                            .Item("ecivil") = -1
                            asdRetorno = True

                            Linha = UCase(Linha)
                            If RotinasImportacao.verificar_texto_existe_string(Linha, "SOLTE") Then .Item("ecivil") = 1
                            If RotinasImportacao.verificar_texto_existe_string(Linha, "CASAD") Then .Item("ecivil") = 2
                            If RotinasImportacao.verificar_texto_existe_string(Linha, "SEPAR") Then .Item("ecivil") = 3
                            If RotinasImportacao.verificar_texto_existe_string_2(Linha, "VIÚVO", "VIUVO") Then .Item("ecivil") = 5

                        End If
                    End If
                    .Item("tipodoc") = 1
                    ' In this layout the label and the value share one line, so conteudo_linha
                    ' reads line pos itself and not pos + 1.
                    pos = RotinasImportacao.verifica_linha_texto(TextBox1, "RG / Carteira de identidade:")
                    If pos Then
                        Linha = RotinasImportacao.conteudo_linha(TextBox1, pos)

                        ' Example: "identidade: 1234567 SSP SP 01/02/2000" gives numerodoc
                        ' "1234567" and emissaodoc "01/02/2000". The remaining "SSP SP" becomes
                        ' orgaodoc.
                        Linha = RotinasImportacao.conteudo_linha_apostexto(Linha, "identidade:")
                        Linha = UCase(Trim(Linha))

                        Dim valor As String = RotinasImportacao.bloco_da_linha(Linha, 1)
                        .Item("numerodoc") = valor

                        Linha = RotinasImportacao.conteudo_linha_apostexto(Linha, valor)
                        Linha = Trim(Linha)
                        valor = RotinasImportacao.ultimo_bloco(Linha)
                        ' The date is stored as text here, unlike nascimento, which goes through
                        ' CDate.
                        If IsDate(valor) Then .Item("emissaodoc") = valor

                        Linha = RotinasImportacao.tirar_ultimo_bloco(Linha)
                        Linha = Trim(Linha)
                        ' Whatever remains between the number and the trailing block becomes the
                        ' issuing body. It can contain spaces and is already uppercased.
                        .Item("orgaodoc") = Linha
                    Else
                        ' This is the fallback layout: the next line holds the number, the issuing
                        ' body and the issue date as blocks 1 to 3.
                        pos = RotinasImportacao.verifica_linha_texto(TextBox1, "Documento Orgão Emissor")
                        If pos Then
                            Linha = RotinasImportacao.conteudo_linha(TextBox1, pos + 1)

                            Dim valor As String = RotinasImportacao.bloco_da_linha(Linha, 1)
                            .Item("numerodoc") = valor

                            valor = RotinasImportacao.bloco_da_linha(Linha, 2)
                            .Item("orgaodoc") = valor

                            valor = RotinasImportacao.bloco_da_linha(Linha, 3)
                            If IsDate(valor) Then .Item("emissaodoc") = valor

                            ' The sex is taken from here only when the Tipo Pessoa line lacked a
                            ' sex word. Any last block not starting with "MAS" is stored as
                            ' "Feminino".
                            If asdRetorno Then
                                valor = RotinasImportacao.ultimo_bloco(Linha)
                                valor = UCase(valor)
                                If Mid(valor, 1, 3) = "MAS" Then
                                    .Item("sexo") = "Masculino"
                                Else
                                    .Item("sexo") = "Feminino"
                                End If
                            End If

                        End If
                    End If
                    .Item("numerocnh") = ""
                Else
                    pos = RotinasImportacao.verifica_linha_texto(TextBox1, "Tipo Pessoa")
                    If pos Then
                        Linha = Trim(RotinasImportacao.conteudo_linha(TextBox1, pos + 1))
                        Dim valor As String = RotinasImportacao.bloco_da_linha(Linha, 2)
                        ' A length of 18 matches a formatted CNPJ such as 12.345.678/0001-90. Any
                        ' other length leaves cnpj unset.
                        If Len(valor) = 18 Then .Item("cnpj") = valor
                    End If
                End If

            End With

            ' The billing postal code is read from the line before this label, not the line after
            ' it.
            pos = RotinasImportacao.verifica_linha_texto(TextBox1, "Endereço Cobrança")
            If pos Then
                Dim cepVerificar As String
                Linha = Trim(RotinasImportacao.conteudo_linha(TextBox1, pos - 1))

                cepVerificar = RotinasImportacao.ultimo_bloco(Linha)
                ' Nine characters matches a formatted CEP such as 12345-678. If the last block is
                ' not that length, the block before it is tried once.
                If Len(cepVerificar) <> 9 Then
                    Linha = RotinasImportacao.tirar_ultimo_bloco(Linha)
                    cepVerificar = RotinasImportacao.ultimo_bloco(Linha)
                End If

                Linha = cepVerificar

                ' The lookup and the endereco row happen only when a 9-character candidate was
                ' found.
                If Len(Linha) = 9 Then

                    Dim pcep_origem As String = Linha


                    Dim endereco As String = ""
                    Dim bairro As String = ""

                    Try
                        ' The lookup table is cleared first so that Rows(0) below holds only this
                        ' lookup's result.
                        DsComunicacao.completa_cep.Rows.Clear()

                        RotinasWeb.popular_tabela_cep(pcep_origem, 2, DsComunicacao.completa_cep)
                        ' Count is used as a Boolean, so any returned row lets the address be
                        ' built and zero rows skips it.
                        If DsComunicacao.completa_cep.Rows.Count Then
                            With DsComunicacao.completa_cep.Rows(0)

                                ' Inserir endereco
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows.Add()
                                ' Every field is written to the last endereco row, which is the
                                ' one just added.
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cep") = pcep_origem
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                                ' The city name is cut to 40 characters.
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(.Item("cidade"), 1, 40)
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("numero") = ""
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = ""
                                Dim valor As String
                                ' The last word of the looked-up street name serves as an anchor
                                ' in the line after the label. The text following that anchor
                                ' holds the house number and the complement.
                                valor = Trim(UCase(.Item("logradouro")))

                                valor = RotinasImportacao.ultimo_bloco(valor)


                                Linha = Trim(RotinasImportacao.conteudo_linha(TextBox1, pos + 1))
                                Linha = UCase(Linha)
                                Linha = RotinasImportacao.conteudo_linha_apostexto(Linha, valor)
                                Linha = Trim(Linha)
                                ' Example: logradouro "Rua das Flores" and the line "RUA DAS
                                ' FLORES 120 APTO 3" give the anchor "FLORES", numero "120" and
                                ' complemento "APTO 3". Both lines are uppercased so that the
                                ' anchor matches.
                                valor = RotinasImportacao.bloco_da_linha(Linha, 1)

                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("numero") = Mid(valor, 1, 10)
                                Linha = Trim(RotinasImportacao.conteudo_linha_apostexto(Linha, valor))
                                ' The number is cut to 10 characters and the complement to 20. If
                                ' nothing follows the number, complemento keeps the empty default.
                                If Linha <> "" Then VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = Mid(Linha, 1, 20)

                            End With
                        End If
                    Catch Exp As Exception
                    End Try
                End If
            End If

            ' p1 to p4 collect the formatted entries for the four phone pairs.
            Dim p1 As String = ""
            Dim p2 As String = ""
            Dim p3 As String = ""
            Dim p4 As String = ""
            Dim p5 As String = ""
            Dim p6 As String = ""

            ' Each phone type starts at 1 for person type "F" and 2 otherwise. It becomes 3 when
            ' its number has 9 digits.
            Dim ptp1 As Integer = IIf(VariaveisPublicas.stImporta.pessoa = "F", 1, 2)
            Dim ptp2 As Integer = IIf(VariaveisPublicas.stImporta.pessoa = "F", 1, 2)
            Dim ptp3 As Integer = IIf(VariaveisPublicas.stImporta.pessoa = "F", 1, 2)
            Dim ptp4 As Integer = IIf(VariaveisPublicas.stImporta.pessoa = "F", 1, 2)


            Dim Numero As String
            Dim nome As String
            ' Telefones
            pos = RotinasImportacao.verifica_linha_texto(TextBox1, "Telefone residencial")
            If pos = 0 Then pos = RotinasImportacao.verifica_linha_texto(TextBox1, "Telefone celular")
            If pos = 0 Then pos = RotinasImportacao.verifica_linha_texto(TextBox1, "Telefone de cobrança")
            If pos Then
                ' The value line holds up to four pairs: blocks 1/2, 3/4, 5/6 and 7/8. In each
                ' pair the first block is kept as text and the second is reduced to its digits.
                Linha = RotinasImportacao.conteudo_linha(TextBox1, pos + 1)
                Linha = Trim(Linha)
                nome = Trim(RotinasImportacao.bloco_da_linha(Linha, 1))
                Numero = Trim(RotinasImportacao.bloco_da_linha(Linha, 2))

                Numero = RotinasImportacao.conteudo_string_caracteres_validos(Numero, "1234567890")

                If nome <> "" And Numero <> "" Then

                    ' Nine digits are split 5-4, so "987654321" becomes "98765-4321". Any other
                    ' count is split 4-4, so "33334444" becomes "3333-4444".
                    If Len(Numero) = 9 Then
                        ptp1 = 3
                        Numero = Mid(Numero, 1, 5) & "-" & Mid(Numero, 6, 4)
                    Else
                        Numero = Mid(Numero, 1, 4) & "-" & Mid(Numero, 5, 4)
                    End If

                    ' A pair is kept only if both of its blocks are non-empty after cleaning.
                    p1 = nome & " " & Numero
                End If

                nome = Trim(RotinasImportacao.bloco_da_linha(Linha, 3))
                Numero = Trim(RotinasImportacao.bloco_da_linha(Linha, 4))

                Numero = RotinasImportacao.conteudo_string_caracteres_validos(Numero, "1234567890")

                If nome <> "" And Numero <> "" Then
                    If Len(Numero) = 9 Then
                        ptp2 = 3
                        Numero = Mid(Numero, 1, 5) & "-" & Mid(Numero, 6, 4)
                    Else
                        Numero = Mid(Numero, 1, 4) & "-" & Mid(Numero, 5, 4)
                    End If

                    p2 = nome & " " & Numero
                End If

                nome = Trim(RotinasImportacao.bloco_da_linha(Linha, 5))
                Numero = Trim(RotinasImportacao.bloco_da_linha(Linha, 6))
                Numero = RotinasImportacao.conteudo_string_caracteres_validos(Numero, "1234567890")

                If nome <> "" And Numero <> "" Then
                    If Len(Numero) = 9 Then
                        ptp3 = 3
                        Numero = Mid(Numero, 1, 5) & "-" & Mid(Numero, 6, 4)
                    Else
                        Numero = Mid(Numero, 1, 4) & "-" & Mid(Numero, 5, 4)
                    End If

                    p3 = nome & " " & Numero
                End If

                nome = Trim(RotinasImportacao.bloco_da_linha(Linha, 7))
                Numero = Trim(RotinasImportacao.bloco_da_linha(Linha, 8))
                Numero = RotinasImportacao.conteudo_string_caracteres_validos(Numero, "1234567890")

                If nome <> "" And Numero <> "" Then
                    If Len(Numero) = 9 Then
                        ptp4 = 3
                        Numero = Mid(Numero, 1, 5) & "-" & Mid(Numero, 6, 4)
                    Else
                        Numero = Mid(Numero, 1, 4) & "-" & Mid(Numero, 5, 4)
                    End If
                    p4 = nome & " " & Numero
                End If
            End If

            ' The rows are added in pair order. Each later entry is skipped when its text equals
            ' an earlier one, so repeated phones appear once.
            If p1 <> "" Then
                VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = ptp1
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = p1
            End If

            If p2 <> "" And p2 <> p1 Then
                VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = ptp2
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = p2
            End If

            If p3 <> "" And p3 <> p1 And p3 <> p2 Then
                VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = ptp3
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = p3
            End If

            If p4 <> "" And p4 <> p1 And p4 <> p2 And p4 <> p3 Then
                VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("tipo") = ptp4
                VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1)("numero") = p4
            End If

            ' Emails
            pos = RotinasImportacao.verifica_linha_texto(TextBox1, "mail Politicamente")
            If pos Then
                Linha = RotinasImportacao.conteudo_linha(TextBox1, pos + 1)
                Linha = Trim(Linha)
                If Linha <> "Não" Then
                    ' The line must contain "@". Only its first block is stored, as a single
                    ' internet row.
                    If RotinasImportacao.verificar_texto_existe_string(Linha, "@") Then
                        Linha = RotinasImportacao.bloco_da_linha(Linha, 1)
                        VariaveisPublicas.dsImportaMemoria.internet.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.internet.Rows(VariaveisPublicas.dsImportaMemoria.internet.Rows.Count - 1)("email") = Linha
                    End If
                End If
            End If

            ' This flag is set only when every step above ends without an unhandled exception.
            VariaveisPublicas.stImporta.confirma = True

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


End Class
