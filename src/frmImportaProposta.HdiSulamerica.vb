' Fills the shared stImporta record from proposal text held in TextBox1, with one routine per
' layout: one for HDI auto proposals and four for Sul América auto proposals. Each routine first
' sets fixed values for line, insurer code and insurer name, plus a version tag for the Sul
' América routines. It then finds label lines by position in TextBox1 and reads the client name,
' the person type (F or J) and a vehicle description from the labelled line or the lines after it.
' The HDI routine sets tipoproposta itself, but the Sul América routines read
' stImporta.tipoproposta, so it must be set before they are called. Exceptions go to erro_comum,
' and every routine returns True either way.
Imports Google
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.Stream
Imports System.Globalization.NumberFormatInfo
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.Data
Imports DevExpress.XtraScheduler

Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Handles two HDI layouts: one where a "Nome Social Segurado :" line exists, and one where the
    ''' insured label appears only as "Segurado :", "Segurado:" or a bare "Segurado". lnb records
    ''' which of these labels matched, so the later cut uses the same label text.
    ''' </summary>
    Public Function importar_auto_hdi()
        Try
            Dim posicao As Integer
            Dim ln1, ln2, ln3, ln4, ln5 As String
            Dim lnb As String = "Segurado :"

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "06572"
            stImporta.seguradora = "HDI"

            ' A returned position of 0 is treated as not found throughout this file, so every read
            ' of a neighbouring line is guarded by a check against 0.
            posicao = verifica_linha_texto(TextBox1, "Nome Social Segurado :")
            If posicao <> 0 Then
                ln1 = my_trim(conteudo_linha(TextBox1, posicao))
                ' The social-name line usually has no value after its label, and then the regular
                ' "Segurado :" line further down supplies the name instead.
                ln1 = conteudo_linha_apostexto(ln1, "Segurado :")
                If ln1 <> "" Then
                    stImporta.nomecliente = UCase(ln1)
                Else
                    ' The search starts one line after the social-name line, so the "Segurado :"
                    ' text inside that same line is not matched again.
                    posicao = verifica_linha_texto_apartirdalinha(TextBox1, "Segurado :", posicao + 1)
                    If posicao <> 0 Then
                        ln1 = my_trim(conteudo_linha(TextBox1, posicao))
                        ln1 = conteudo_linha_apostexto(ln1, "Segurado :")
                        ' The CPF or CNPJ label can share a line with the name, so both labels are
                        ' stripped and only the name text remains.
                        ln1 = ln1.Replace("CPF :", "")
                        ln1 = ln1.Replace("CNPJ :", "")
                        If ln1 <> "" Then
                            stImporta.nomecliente = UCase(ln1)
                        End If
                    End If
                End If

                ' Defaults to a natural person. It switches to J only when no "CPF :" appears
                ' anywhere in the text and a "CNPJ :" does, so a document containing both labels
                ' stays F.
                stImporta.pessoa = "F"

                posicao = verifica_linha_texto(TextBox1, "CPF :")
                If posicao = 0 Then
                    posicao = verifica_linha_texto(TextBox1, "CNPJ :")
                    If posicao <> 0 Then
                        stImporta.pessoa = "J"
                    End If

                End If

                ' Starts as NR and becomes E if "Endosso da Apólice" is found with any of the
                ' arguments 2 to 5. A hit for any one of them is enough, and the order of the
                ' checks does not matter.
                stImporta.tipoproposta = "NR"
                If verificar_texto_existe(TextBox1, "Endosso da Apólice", 2) Then
                    stImporta.tipoproposta = "E"
                End If
                If verificar_texto_existe(TextBox1, "Endosso da Apólice", 3) Then
                    stImporta.tipoproposta = "E"
                End If
                If verificar_texto_existe(TextBox1, "Endosso da Apólice", 4) Then
                    stImporta.tipoproposta = "E"
                End If
                If verificar_texto_existe(TextBox1, "Endosso da Apólice", 5) Then
                    stImporta.tipoproposta = "E"
                End If

            Else
                ' Tries the spaced label, then the unspaced one, then the bare word. The bare word
                ' matches many more lines, which is why it is the last fallback.
                posicao = verifica_linha_texto(TextBox1, "Segurado :")
                If posicao = 0 Then
                    posicao = verifica_linha_texto(TextBox1, "Segurado:")
                    If posicao = 0 Then
                        posicao = verifica_linha_texto(TextBox1, "Segurado")
                        If posicao <> 0 Then
                            lnb = "Segurado"
                        End If
                    Else
                        lnb = "Segurado:"
                    End If
                End If
                If posicao <> 0 Then

                    ' In the bare-label layout, the value sits on the following lines rather than
                    ' after the label on the same line.
                    If lnb = "Segurado" Then
                        ln1 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                        ' Drops a leading colon left over when the label and its colon were split
                        ' across lines, e.g. ":JOAO SILVA" becomes "JOAO SILVA".
                        If Mid(ln1, 1, 1) = ":" Then
                            ln1 = Mid(ln1, 2, Len(ln1) - 1)
                        End If
                        ' A long name can wrap onto a second line. If that line is exactly the CPF
                        ' or CNPJ label, it is not part of the name: it sets the person type and
                        ' is blanked before the two lines are joined.
                        ln2 = my_trim(conteudo_linha(TextBox1, posicao + 2))
                        If ln2 = "CPF" Then
                            stImporta.pessoa = "F"
                            ln2 = ""
                        End If
                        If ln2 = "CNPJ" Then
                            stImporta.pessoa = "J"
                            ln2 = ""
                        End If

                        stImporta.nomecliente = my_trim(UCase(my_trim(ln1) + " " + my_trim(ln2)))

                        ' When the name took two lines, the document label falls on the third
                        ' line, so the person type is checked there too.
                        ln3 = my_trim(conteudo_linha(TextBox1, posicao + 3))
                        If ln3 = "CPF" Then
                            stImporta.pessoa = "F"
                        End If
                        If ln3 = "CNPJ" Then
                            stImporta.pessoa = "J"
                        End If

                        ln4 = my_trim(conteudo_linha(TextBox1, posicao + 4))
                        ln5 = my_trim(conteudo_linha(TextBox1, posicao + 5))

                        stImporta.tipoproposta = "NR"
                        If verificar_texto_existe(TextBox1, "Endosso da Apólice", 2) Then
                            stImporta.tipoproposta = "E"
                        End If
                        If verificar_texto_existe(TextBox1, "Endosso da Apólice", 3) Then
                            stImporta.tipoproposta = "E"
                        End If
                        If verificar_texto_existe(TextBox1, "Endosso da Apólice", 4) Then
                            stImporta.tipoproposta = "E"
                        End If
                        If verificar_texto_existe(TextBox1, "Endosso da Apólice", 5) Then
                            stImporta.tipoproposta = "E"
                        End If
                    Else
                        ' In the labelled layouts, the name and the document label share one line.
                        ' The line above holds a heading whose first uppercase letter becomes
                        ' tipoproposta.
                        ln1 = my_trim(conteudo_linha(TextBox1, posicao))
                        ln2 = UCase(my_trim(conteudo_linha(TextBox1, posicao - 1)))
                        stImporta.tipoproposta = Mid(ln2, 1, 1)
                        ' The name is cut between the matched label and "CPF :" when that text is
                        ' on the line. Otherwise the cut ends at "CNPJ :" and the client is
                        ' treated as a legal entity.
                        If verificar_texto_existe_string(ln1, "CPF :") Then
                            stImporta.nomecliente = UCase(my_trim(conteudo_linha_entretexto(ln1, lnb, "CPF :")))
                            stImporta.pessoa = "F"
                        Else
                            stImporta.nomecliente = UCase(my_trim(conteudo_linha_entretexto(ln1, lnb, "CNPJ :")))
                            stImporta.pessoa = "J"
                        End If

                    End If

                End If
            End If


            ' This runs for both HDI layouts. It keeps the text after "Modelo :" and then the text
            ' after the first "-" in it, so the description holds only the part after the dash.
            posicao = verifica_linha_texto(TextBox1, "Modelo :")
            If posicao <> 0 Then
                ln1 = my_trim(conteudo_linha(TextBox1, posicao))
                ln1 = my_trim(conteudo_linha_apostexto(ln1, "Modelo :"))
                ln1 = my_trim(conteudo_linha_apostexto(ln1, "-"))
                stImporta.descricaoseguro = UCase(ln1)
            End If

        Catch ex As Exception
            ' Fields assigned before the failure keep their values, and the function still returns
            ' True below.
            erro_comum(Err.Description)
        End Try


        Return True

    End Function
    ''' <summary>
    ''' Sets versao to "2017" and reads the record only for NR or E proposals. For any other
    ''' tipoproposta, only the fixed fields are set.
    ''' </summary>
    Public Function importar_auto_sulamerica_2017()
        Try
            Dim posicao As Integer
            Dim ln1 As String = ""
            Dim ln2 As String = ""
            Dim ln3 As String = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05118"
            stImporta.seguradora = "SUL AMÉRICA"
            stImporta.versao = "2017"
            If stImporta.tipoproposta = "NR" Or stImporta.tipoproposta = "E" Then

                ' The person type comes from a "Tipo pessoa:" line: F when it contains "Física",
                ' and J for anything else on that line.
                posicao = verifica_linha_texto(TextBox1, "Tipo pessoa:")
                If posicao <> 0 Then
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao))
                    If verificar_texto_existe_string(ln1, "Física") Then
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                End If

                posicao = verifica_linha_texto(TextBox1, "PROPONENTE")
                If posicao <> 0 Then
                    ' The "Nome:" search starts at the PROPONENTE heading, so a "Nome:" appearing
                    ' earlier in the document is ignored.
                    posicao = verifica_linha_texto_apartirdalinha(TextBox1, "Nome:", posicao)
                    If posicao <> 0 Then
                        ln1 = my_trim(conteudo_linha(TextBox1, posicao))

                        ' The next line is appended before cutting, so a name that wraps, or a
                        ' CPF/CNPJ label pushed to the next line, is still found by the cut below.
                        ln2 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                        ln1 = ln1 + " " + ln2

                        ' The end marker depends on the person type found above. If neither label
                        ' is present, the whole joined text, including the "Nome:" label, becomes
                        ' the name.
                        If verificar_texto_existe_string(ln1, "CPF:") Or verificar_texto_existe_string(ln1, "CNPJ:") Then
                            If stImporta.pessoa = "F" Then
                                ln1 = my_trim(conteudo_linha_entretexto(ln1, "Nome:", "CPF:"))
                            Else
                                ln1 = my_trim(conteudo_linha_entretexto(ln1, "Nome:", "CNPJ:"))
                            End If
                            stImporta.nomecliente = my_trim(UCase(ln1))
                        Else
                            stImporta.nomecliente = my_trim(UCase(ln1))
                        End If

                    End If
                End If

                ' The brand comes from the "Marca:" line and the model from the line right after
                ' it, after its "Modelo:" label. The two are joined with a space.
                posicao = verifica_linha_texto(TextBox1, "Marca:")
                If posicao <> 0 Then
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao))
                    ln1 = my_trim(conteudo_linha_apostexto(ln1, "Marca:"))

                    ln2 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                    ln2 = my_trim(conteudo_linha_apostexto(ln2, "Modelo:"))

                    stImporta.descricaoseguro = my_trim(UCase(ln1 + " " + ln2))
                End If

            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try


        Return True
    End Function

    ''' <summary>
    ''' Reads the older Sul América layout. NR proposals are read from fixed offsets below lowercase
    ''' headings, and all other proposal types use a layout with "label line, value line" pairs.
    ''' </summary>
    Public Function importar_auto_sulamerica()
        Try
            Dim posicao As Integer
            Dim ln1 As String = ""
            Dim ln2 As String = ""
            Dim ln3 As String = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05118"
            stImporta.seguradora = "SUL AMÉRICA"
            stImporta.versao = "VELHA"

            If stImporta.tipoproposta = "NR" Then

                posicao = verifica_linha_texto(TextBox1, "logradouro de correspondência")
                If posicao <> 0 Then

                    ' The name is two lines below the heading and is followed by the person-type
                    ' word. The text before "Física" or "Jurídica" is kept, and that word also
                    ' sets pessoa.
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao + 2))

                    If verificar_texto_existe_string(ln1, "Física") Then
                        stImporta.pessoa = "F"
                        ln1 = my_trim(conteudo_linha_antestexto(ln1, "Física", False))
                        stImporta.nomecliente = UCase(ln1)
                    Else
                        stImporta.pessoa = "J"
                        ln1 = my_trim(conteudo_linha_antestexto(ln1, "Jurídica", False))
                        stImporta.nomecliente = UCase(ln1)
                    End If

                End If

                posicao = verifica_linha_texto(TextBox1, "tipo de carroceria capacidade")
                If posicao <> 0 Then
                    ' The vehicle line is two lines below the heading. Searching for "mportado"
                    ' without its first letter matches both "Importado" and "importado".
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao + 2))
                    If verificar_texto_existe_string(ln1, "nacional") Then
                        ln1 = my_trim(conteudo_linha_apostexto(ln1, "nacional"))
                    Else
                        ln1 = my_trim(conteudo_linha_apostexto(ln1, "mportado"))
                    End If

                    ln2 = my_trim(conteudo_linha(TextBox1, posicao + 3))
                    ' Chooses the first pattern from "1 -" to "9 -" found in the line, checked in
                    ' ascending order, and the text before it is kept as the model. If none
                    ' matches, ln3 keeps its initial value and is passed on unchanged.
                    Select Case True
                        Case verificar_texto_existe_string(ln2, "1 -")
                            ln3 = "1 -"
                        Case verificar_texto_existe_string(ln2, "2 -")
                            ln3 = "2 -"
                        Case verificar_texto_existe_string(ln2, "3 -")
                            ln3 = "3 -"
                        Case verificar_texto_existe_string(ln2, "4 -")
                            ln3 = "4 -"
                        Case verificar_texto_existe_string(ln2, "5 -")
                            ln3 = "5 -"
                        Case verificar_texto_existe_string(ln2, "6 -")
                            ln3 = "6 -"
                        Case verificar_texto_existe_string(ln2, "7 -")
                            ln3 = "7 -"
                        Case verificar_texto_existe_string(ln2, "8 -")
                            ln3 = "8 -"
                        Case verificar_texto_existe_string(ln2, "9 -")
                            ln3 = "9 -"
                    End Select
                    ln2 = my_trim(conteudo_linha_antestexto(ln2, ln3, False))


                    stImporta.descricaoseguro = UCase(ln1 + " " + ln2)
                End If

            Else


                ' The value line under "Pessoa" gives the person type by its first character. An
                ' empty value line leaves pessoa as it was.
                posicao = verifica_linha_texto(TextBox1, "Pessoa")
                If posicao <> 0 Then
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                    If ln1 <> "" Then
                        stImporta.pessoa = Mid(ln1, 1, 1)
                    End If
                End If

                posicao = verifica_linha_texto(TextBox1, "Nome do Segurado")
                If posicao <> 0 Then
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                    stImporta.nomecliente = UCase(ln1)
                End If


                ' If either label is missing, its part stays as initialised. The description is
                ' then built from whatever was found, joined with a space.
                posicao = verifica_linha_texto(TextBox1, "Sigla do Fabricante")
                If posicao <> 0 Then
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                End If

                posicao = verifica_linha_texto(TextBox1, "Marca / Tipo")
                If posicao <> 0 Then
                    ln2 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                End If

                stImporta.descricaoseguro = UCase(ln1 + " " + ln2)

            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try


        Return True
    End Function

    ''' <summary>
    ''' Sets versao to "NOVA" and reads only NR or E proposals. The person type must be read before
    ''' the name, because the name cut uses it to choose its end marker.
    ''' </summary>
    Public Function importar_auto_sulamerica_novo()
        Try
            Dim posicao As Integer
            Dim ln1 As String = ""
            Dim ln2 As String = ""
            Dim ln3 As String = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05118"
            stImporta.seguradora = "SUL AMÉRICA"
            stImporta.versao = "NOVA"

            If stImporta.tipoproposta = "NR" Or stImporta.tipoproposta = "E" Then

                posicao = verifica_linha_texto(TextBox1, "Tipo pessoa:")
                If posicao <> 0 Then
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao))
                    If verificar_texto_existe_string(ln1, "Física") Then
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                End If

                posicao = verifica_linha_texto(TextBox1, "PROPONENTE")
                If posicao <> 0 Then
                    posicao = verifica_linha_texto_apartirdalinha(TextBox1, "Nome:", posicao)
                    If posicao <> 0 Then
                        ln1 = my_trim(conteudo_linha(TextBox1, posicao))
                        If verificar_texto_existe_string(ln1, "CPF:") Or verificar_texto_existe_string(ln1, "CNPJ:") Then
                            If stImporta.pessoa = "F" Then
                                ln1 = my_trim(conteudo_linha_entretexto(ln1, "Nome:", "CPF:"))
                            Else
                                ln1 = my_trim(conteudo_linha_entretexto(ln1, "Nome:", "CNPJ:"))
                            End If
                            stImporta.nomecliente = my_trim(UCase(ln1))
                        Else
                            ' Here the name line holds only "Nome:" and the name. The next line is
                            ' appended as a continuation unless it starts with the document label
                            ' that matches the person type.
                            ln1 = my_trim(conteudo_linha_apostexto(ln1, "Nome:"))
                            ln2 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                            If stImporta.pessoa = "F" Then
                                If Mid(ln2, 1, 3) = "CPF" Then
                                    ln2 = ""
                                End If
                            Else
                                If Mid(ln2, 1, 4) = "CNPJ" Then
                                    ln2 = ""
                                End If
                            End If
                            stImporta.nomecliente = my_trim(UCase(ln1 + " " + ln2))
                        End If

                    End If
                End If

                posicao = verifica_linha_texto(TextBox1, "Marca:")
                If posicao <> 0 Then
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao))
                    ' The brand is the text between "Marca:" and "Combustível:" on the same line.
                    ln1 = my_trim(conteudo_linha_entretexto(ln1, "Marca:", "Combustível:"))

                    ' The model is searched from the brand line onward, on the first line
                    ' containing "Uso:", and is cut between "Modelo:" and "Uso:". Without that
                    ' line, the model part is blank.
                    posicao = verifica_linha_texto_apartirdalinha(TextBox1, "Uso:", posicao)
                    If posicao <> 0 Then
                        ln2 = my_trim(conteudo_linha(TextBox1, posicao))
                        ln2 = my_trim(conteudo_linha_entretexto(ln2, "Modelo:", "Uso:"))
                    Else
                        ln2 = ""
                    End If

                    stImporta.descricaoseguro = my_trim(UCase(ln1 + " " + ln2))

                End If
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try


        Return True
    End Function


    ''' <summary>
    ''' Sets versao to "2018" and reads only NR or E proposals. Labels are matched in two spellings,
    ''' the second with spaces inside the words, so a split word in the text still matches.
    ''' </summary>
    Public Function importar_auto_sulamerica_2018()
        Try
            Dim posicao As Integer
            Dim ln1 As String = ""
            Dim ln2 As String = ""
            Dim ln3 As String = ""
            Dim ln4 As String = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05118"
            stImporta.seguradora = "SUL AMÉRICA"
            stImporta.versao = "2018"

            If stImporta.tipoproposta = "NR" Or stImporta.tipoproposta = "E" Then


                posicao = verifica_linha_texto_2(TextBox1, "Matricula Funcional", "Matri cula Funci onal")
                If posicao <> 0 Then
                    ' Keeps only digits and ". - /" from the line above the matched label. A
                    ' punctuated CPF such as 123.456.789-09 has 14 characters and a punctuated
                    ' CNPJ has 18, and any other length leaves pessoa unchanged.
                    ln1 = conteudo_linha_caracteres_validos(TextBox1, posicao - 1, "0123456789.-/")
                    If Len(ln1) = 14 Then
                        stImporta.pessoa = "F"
                    Else
                        If Len(ln1) = 18 Then
                            stImporta.pessoa = "J"
                        End If
                    End If
                    ' Moves the search start ten lines back, so a "Segurado" heading placed up to
                    ' ten lines above the matched label is still found.
                    posicao = posicao - 10

                    posicao = verifica_linha_texto_apartirdalinha(TextBox1, "Segurado", posicao)
                    If posicao <> 0 Then
                        ln1 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                        ln2 = my_trim(conteudo_linha(TextBox1, posicao + 2))
                        ' The second value line is part of the name unless it starts with a CPF or
                        ' CNPJ label. For example, "MARIA" plus "DA SILVA" becomes "MARIA DA
                        ' SILVA".
                        If Mid(ln2, 1, 3) <> "CPF" And Mid(ln2, 1, 4) <> "CNPJ" Then
                            ln1 = ln1 + " " + ln2
                        End If
                        stImporta.nomecliente = my_trim(UCase(ln1))
                    End If
                End If

                ' Cleared so text left over from the name step cannot end up in the vehicle
                ' description when the brand or model label is missing.
                ln1 = ""
                ln2 = ""

                posicao = verifica_linha_texto(TextBox1, "Marca")
                If posicao <> 0 Then
                    ln1 = my_trim(conteudo_linha(TextBox1, posicao + 1))
                End If

                posicao = verifica_linha_texto_2(TextBox1, "Modelo", "Mode lo")
                If posicao <> 0 Then
                    ln2 = my_trim(conteudo_linha(TextBox1, posicao + 1))

                    ln3 = my_trim(conteudo_linha(TextBox1, posicao + 2))
                    ' The model can wrap onto a second line. That line is appended unless it
                    ' starts with "Ano/", which marks the next field rather than more model text.
                    If Mid(ln3, 1, 4) <> "Ano/" Then
                        ln2 = ln2 + " " + ln3
                    End If

                End If
                stImporta.descricaoseguro = my_trim(UCase(ln1 + " " + ln2))

            End If


        Catch ex As Exception
            erro_comum(Err.Description)
        End Try


        Return True
    End Function


End Class
