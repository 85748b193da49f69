''' <summary>
''' Helpers that pull values out of line-based text, taken either from a TextBox's Lines array or
''' from a plain string. Many of them first pass input through my_trim, which strips spaces, peels
''' Chr(1) from both ends and removes every control character, so their results carry no CR, LF or
''' tab. The line searches return a zero-based line index and fall back to 0 when nothing matches.
''' The marker extractors conteudo_linha_apostexto and conteudo_linha_antestexto return "" when the
''' marker is missing, because Mid then gets a non-positive start or length and the Catch takes
''' over. conteudo_linha_entretexto and bloco_da_linha are built by chaining those two extractors,
''' and no function keeps state between calls.
''' </summary>
Module RotinasImportacao

    ''' <summary>
    ''' Removes CR and LF from the space-trimmed text. With wl_espaco set, each CR becomes one space
    ''' and LF is dropped, so "a" &amp; vbCrLf &amp; "b" gives "a b", or "ab" without the flag.
    ''' </summary>
    Public Function tira_enter(ByVal wc_texto As String, Optional wl_espaco As Boolean = False) As String
        Dim wn_conta As Integer
        Dim wc_texto2 As String
        Dim wc_texto3 As String
        tira_enter = ""
        wc_texto2 = ""
        wc_texto = Trim(wc_texto)
        wn_conta = Len(wc_texto)
        For x = 1 To wn_conta
            wc_texto3 = Mid(wc_texto, x, 1)
            ' Codes 13 and 10 are CR and LF; every other character is copied as is, tabs included.
            If Asc(wc_texto3) <> 13 And Asc(wc_texto3) <> 10 Then
                wc_texto2 = wc_texto2 + wc_texto3
            Else
                If wl_espaco Then
                    ' Only CR produces the space, so a CRLF pair yields exactly one space and a
                    ' lone LF yields none.
                    If Asc(wc_texto3) = 13 Then
                        wc_texto2 = wc_texto2 + " "
                    End If
                End If
            End If
        Next
        tira_enter = wc_texto2
    End Function


    ''' <summary>
    ''' Normalises a string for the extractors. It trims spaces, peels Chr(1) off both ends, then
    ''' drops every control character left anywhere, so " " &amp; Chr(1) &amp; " abc" &amp; vbTab
    ''' &amp; "d " gives "abcd".
    ''' </summary>
    Public Function my_trim(ByVal wc_var As String) As String

        If IsDBNull(wc_var) Then
            Return ""
        End If

        ' In Visual Basic a String compares equal to Nothing when it is Nothing or empty, so both
        ' cases return "".
        If wc_var = Nothing Then
            my_trim = ""
            Exit Function
        End If
        wc_var = Trim(wc_var)

        Dim wn_len As Integer
        Do
            wc_var = Trim(wc_var)
            wn_len = Len(wc_var)
            ' Each pass re-trims before testing, so runs such as Chr(1), space, Chr(1) are all
            ' removed from the front.
            If Mid(wc_var, 1, 1) = Convert.ToChar(1) Then
                wc_var = Mid(wc_var, 2, wn_len - 1)
            Else
                Exit Do
            End If
        Loop
        Do
            wc_var = Trim(wc_var)
            wn_len = Len(wc_var)
            ' The length check ends the loop once the string is empty, since Mid cannot read
            ' position 0.
            If wn_len > 0 AndAlso Mid(wc_var, wn_len, 1) = Convert.ToChar(1) Then
                wc_var = Mid(wc_var, 1, wn_len - 1)
            Else
                Exit Do
            End If
        Loop

        Dim wc_saida As String
        wn_len = Len(wc_var)
        Dim wn_conta As Integer
        wc_saida = ""
        For wn_conta = 1 To wn_len
            ' Char.IsControl covers CR, LF, tab and the other control codes, so line breaks inside
            ' the text are removed rather than turned into spaces.
            If Char.IsControl(Mid(wc_var, wn_conta, 1)) Then

            Else
                wc_saida = wc_saida & Mid(wc_var, wn_conta, 1)
            End If
        Next
        my_trim = wc_saida
    End Function
    ''' <summary>
    ''' Tests whether zero-based line wn_linha of the TextBox contains wc_texto, ignoring case. An
    ''' index outside Lines raises an exception, which is caught and reported as False.
    ''' </summary>
    Public Function verificar_texto_existe(ByVal txtBox As TextBox, ByVal wc_texto As String, ByVal wn_linha As Integer) As Boolean
        Dim wc_linha As String
        Try
            wc_linha = txtBox.Lines(wn_linha)
            ' InStr returns the 1-based position or 0, and the If treats any nonzero position as
            ' True.
            If InStr(wc_linha, wc_texto, CompareMethod.Text) Then
                verificar_texto_existe = True
            Else
                verificar_texto_existe = False
            End If
        Catch ex As Exception
            verificar_texto_existe = False
        End Try
    End Function
    ''' <summary>
    ''' Same case-insensitive containment test, applied to a plain string instead of a TextBox line;
    ''' any exception gives False.
    ''' </summary>
    Public Function verificar_texto_existe_string(ByVal txtBox As String, ByVal wc_texto As String) As Boolean
        Dim wc_linha As String
        Try
            wc_linha = txtBox
            If InStr(wc_linha, wc_texto, CompareMethod.Text) Then
                verificar_texto_existe_string = True
            Else
                verificar_texto_existe_string = False
            End If
        Catch ex As Exception
            verificar_texto_existe_string = False
        End Try
    End Function

    Public Function verificar_texto_existe_string_2(ByVal txtBox As String, ByVal wc_texto As String, wc_texto2 As String) As Boolean
        Dim wc_linha As String
        Try
            wc_linha = txtBox
            ' Or combines the two integer positions bitwise, and the result is nonzero exactly
            ' when either text was found.
            If InStr(wc_linha, wc_texto, CompareMethod.Text) Or InStr(wc_linha, wc_texto2, CompareMethod.Text) Then
                verificar_texto_existe_string_2 = True
            Else
                verificar_texto_existe_string_2 = False
            End If
        Catch ex As Exception
            verificar_texto_existe_string_2 = False
        End Try
    End Function

    Public Function verifica_linha_texto(ByVal txtBox As TextBox, ByVal wc_texto As String) As Integer
        Dim wc_linha As String
        verifica_linha_texto = 0
        Try
            For x = 0 To txtBox.Lines.Length - 1
                wc_linha = txtBox.Lines(x)
                If InStr(wc_linha, wc_texto, CompareMethod.Text) Then
                    verifica_linha_texto = x
                    Exit For
                End If
            Next

        Catch ex As Exception
        End Try
    End Function
    Public Function verifica_linha_texto_2(ByVal txtBox As TextBox, ByVal wc_texto As String, ByVal wc_texto2 As String) As Integer
        Dim wc_linha As String
        verifica_linha_texto_2 = 0
        Try

            For x = 0 To txtBox.Lines.Length - 1
                wc_linha = txtBox.Lines(x)
                If InStr(wc_linha, wc_texto, CompareMethod.Text) Then
                    verifica_linha_texto_2 = x
                    Exit For
                End If
            Next
            If verifica_linha_texto_2 = 0 Then
                For x = 0 To txtBox.Lines.Length - 1
                    wc_linha = txtBox.Lines(x)
                    If InStr(wc_linha, wc_texto2, CompareMethod.Text) Then
                        verifica_linha_texto_2 = x
                        Exit For
                    End If
                Next
            End If


        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same search, but lines before the zero-based wn_inicio are skipped. With no match at or
    ''' after that line, the result is 0.
    ''' </summary>
    Public Function verifica_linha_texto_apartirdalinha(ByVal txtBox As TextBox, ByVal wc_texto As String, ByVal wn_inicio As Integer) As Integer
        Dim wc_linha As String
        verifica_linha_texto_apartirdalinha = 0
        Try
            For x = 0 To txtBox.Lines.Length - 1
                If x >= wn_inicio Then
                    wc_linha = txtBox.Lines(x)
                    If InStr(wc_linha, wc_texto, CompareMethod.Text) Then
                        verifica_linha_texto_apartirdalinha = x
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
    End Function
    Public Function verifica_linha_texto_ucase(ByVal txtBox As TextBox, ByVal wc_texto As String) As Integer
        Dim wc_linha As String
        verifica_linha_texto_ucase = 0
        Try
            For x = 0 To txtBox.Lines.Length - 1
                wc_linha = txtBox.Lines(x)
                If InStr(UCase(wc_linha), UCase(wc_texto), CompareMethod.Text) Then
                    verifica_linha_texto_ucase = x
                    Exit For
                End If
            Next

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Returns the raw zero-based line without trimming, or "" when the index is out of range.
    ''' </summary>
    Public Function conteudo_linha(ByVal txtBox As TextBox, ByVal wn_linha As Integer) As String
        Dim wc_linha As String
        Try
            wc_linha = txtBox.Lines(wn_linha)
            conteudo_linha = wc_linha
        Catch ex As Exception
            conteudo_linha = ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the trimmed text after the first occurrence of wc_texto. Both inputs go through
    ''' my_trim first, so a marker given as " : " is searched as ":".
    ''' </summary>
    Public Function conteudo_linha_apostexto(ByVal txtBox As String, ByVal wc_texto As String) As String
        Try
            txtBox = my_trim(txtBox)
            wc_texto = my_trim(wc_texto)
            Dim str As String = txtBox
            Dim str2 As String = wc_texto

            Dim str_search As String = str.ToString()
            Dim str_search_word As String = str2.ToString()

            Dim wn_len As Integer
            wn_len = Len(wc_texto)
            Dim wn_conta As Integer

            Dim wn_inicio As Integer
            wn_inicio = 0
            ' Scans 1-based positions, comparing a slice as long as the marker; wn_inicio becomes
            ' the first position after it. For "Nome: Ana" with "Nome:", the match at 1 gives
            ' wn_inicio 6, and Mid(str, 6, 4) returns " Ana", which is trimmed to "Ana".
            For wn_conta = 1 To str_search.Length
                If Mid(str_search, wn_conta, wn_len) = str_search_word Then
                    wn_inicio = wn_conta + wn_len
                    Exit For
                End If
            Next
            ' When the marker is absent, wn_inicio stays 0 and Mid with start 0 throws, so the
            ' Catch returns "". An empty marker matches at position 1 and returns the whole
            ' trimmed string. A marker at the very end gives length 0 and therefore "".
            conteudo_linha_apostexto = my_trim(Mid(str_search, wn_inicio, Len(str_search) - wn_inicio + 1))
        Catch ex As Exception
            conteudo_linha_apostexto = ""
        End Try
    End Function

    ''' <summary>
    ''' After-marker extractor that accepts either of two markers.
    ''' </summary>
    Public Function conteudo_linha_apostexto_2(ByVal txtBox As String, ByVal wc_texto As String, ByVal wc_texto2 As String) As String
        Try
            txtBox = my_trim(txtBox)
            wc_texto = my_trim(wc_texto)
            wc_texto2 = my_trim(wc_texto2)
            Dim str As String = txtBox


            Dim str_search As String = str.ToString()


            Dim wn_len As Integer
            wn_len = Len(wc_texto)
            Dim wn_conta As Integer

            Dim wn_inicio As Integer
            wn_inicio = 0
            For wn_conta = 1 To str_search.Length
                ' Both slices use the length of wc_texto, so wc_texto2 can match only when, after
                ' trimming, it has that same length. The earliest position where either marker
                ' matches wins.
                If Mid(str_search, wn_conta, wn_len) = wc_texto Or Mid(str_search, wn_conta, wn_len) = wc_texto2 Then
                    wn_inicio = wn_conta + wn_len
                    Exit For
                End If
            Next
            conteudo_linha_apostexto_2 = my_trim(Mid(str_search, wn_inicio, Len(str_search) - wn_inicio + 1))
        Catch ex As Exception
            conteudo_linha_apostexto_2 = ""
        End Try
    End Function
    ''' <summary>
    ''' Returns the trimmed text before the first occurrence of wc_texto. The marker is not trimmed,
    ''' so " " can be used to cut at the first space. The input is trimmed only when wl_my_trim is
    ''' True.
    ''' </summary>
    Public Function conteudo_linha_antestexto(ByVal txtBox As String, ByVal wc_texto As String, ByVal wl_my_trim As Boolean) As String
        Try

            conteudo_linha_antestexto = ""

            Dim str As String = txtBox
            If wl_my_trim Then
                str = my_trim(str)
            End If


            Dim str_search As String = str.ToString()


            Dim wn_len As Integer
            wn_len = Len(wc_texto)
            Dim wn_conta As Integer

            Dim wn_inicio As Integer
            wn_inicio = 0
            For wn_conta = 1 To str_search.Length
                If Mid(str_search, wn_conta, wn_len) = wc_texto Then
                    wn_inicio = wn_conta
                    Exit For
                End If
            Next
            ' wn_inicio is the marker's position, so Mid keeps wn_inicio - 1 characters: "12,50
            ' R$" with " " gives 6 and returns "12,50". A missing marker makes the length -1, Mid
            ' throws and the result is "". A marker at position 1 yields "".
            conteudo_linha_antestexto = my_trim(Mid(str_search, 1, wn_inicio - 1))
        Catch ex As Exception
            conteudo_linha_antestexto = ""
        End Try
    End Function

    ''' <summary>
    ''' Before-marker extractor that accepts either of two markers.
    ''' </summary>
    Public Function conteudo_linha_antestexto_2(ByVal txtBox As String, ByVal wc_texto As String, ByVal wc_texto2 As String, ByVal wl_my_trim As Boolean) As String
        Try

            conteudo_linha_antestexto_2 = ""

            Dim str As String = txtBox
            If wl_my_trim Then
                str = my_trim(str)
            End If


            Dim str_search As String = str.ToString()


            Dim wn_len As Integer
            wn_len = Len(wc_texto)
            Dim wn_conta As Integer

            Dim wn_inicio As Integer
            wn_inicio = 0
            For wn_conta = 1 To str_search.Length
                ' As in conteudo_linha_apostexto_2, wc_texto2 is sliced with the length of
                ' wc_texto, so it matches only when both have the same length.
                If Mid(str_search, wn_conta, wn_len) = wc_texto Or Mid(str_search, wn_conta, wn_len) = wc_texto2 Then
                    wn_inicio = wn_conta
                    Exit For
                End If
            Next
            conteudo_linha_antestexto_2 = my_trim(Mid(str_search, 1, wn_inicio - 1))
        Catch ex As Exception
            conteudo_linha_antestexto_2 = ""
        End Try
    End Function


    ''' <summary>
    ''' Extracts the text between two markers by chaining the after-marker and before-marker
    ''' extractors. For "Valor: 10 reais" with "Valor:" and "reais", the first step gives "10 reais"
    ''' and the second gives "10". If either marker is missing, the result is "".
    ''' </summary>
    Public Function conteudo_linha_entretexto(ByVal wc_linha As String, ByVal wc_textoantes As String, ByVal wc_textodepois As String) As String
        Try
            Dim wc_str As String
            wc_linha = my_trim(wc_linha)
            wc_str = conteudo_linha_apostexto(wc_linha, wc_textoantes)
            wc_str = conteudo_linha_antestexto(wc_str, wc_textodepois, True)
            wc_str = my_trim(wc_str)
            conteudo_linha_entretexto = wc_str


        Catch ex As Exception
            conteudo_linha_entretexto = ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the trimmed text from the first letter onward, as judged by eh_alfa, so "123 ABC4"
    ''' gives "ABC4". With no letter at all, wn_inicio stays 0, Mid throws and the result is "".
    ''' </summary>
    Public Function conteudo_linha_alfa(ByVal txtBox As String) As String
        Try

            Dim str As String = txtBox

            str = my_trim(str)
            Dim str_search As String = str.ToString()
            Dim wc_letra As String
            Dim wn_inicio As Integer
            wn_inicio = 0
            For wn_conta = 1 To str_search.Length
                wc_letra = Mid(str_search, wn_conta, 1)
                If eh_alfa(wc_letra) Then
                    wn_inicio = wn_conta
                    Exit For
                End If
            Next
            conteudo_linha_alfa = my_trim(Mid(str_search, wn_inicio, Len(str_search) - wn_inicio + 1))
        Catch ex As Exception
            conteudo_linha_alfa = ""
        End Try
    End Function

    ''' <summary>
    ''' Tests one character against the letters A to Z. CompareMethod.Text lets lowercase letters
    ''' match too, and an empty argument counts as found because InStr reports an empty search
    ''' string at position 1.
    ''' </summary>
    Public Function eh_alfa(ByVal wc_char As String) As Boolean
        If InStr("ABCDEFGHIJKLMNOPQRSTUVXZWY", wc_char, CompareMethod.Text) = 0 Then
            eh_alfa = False
        Else
            eh_alfa = True
        End If
    End Function

    ''' <summary>
    ''' Returns the trimmed text from the first digit onward and keeps whatever follows it, so "Nº
    ''' 12 A" gives "12 A". Text with no digit gives "".
    ''' </summary>
    Public Function conteudo_linha_numero(ByVal txtBox As String) As String
        Try
            Dim str As String = txtBox

            str = my_trim(str)
            Dim str_search As String = str.ToString()
            Dim wc_letra As String
            Dim wn_inicio As Integer
            wn_inicio = 0
            For wn_conta = 1 To str_search.Length
                wc_letra = Mid(str_search, wn_conta, 1)
                If eh_numero(wc_letra) Then
                    wn_inicio = wn_conta
                    Exit For
                End If
            Next
            conteudo_linha_numero = my_trim(Mid(str_search, wn_inicio, Len(str_search) - wn_inicio + 1))
        Catch ex As Exception
            conteudo_linha_numero = ""
        End Try
    End Function

    ''' <summary>
    ''' True when the one-character argument is a digit from 0 to 9.
    ''' </summary>
    Public Function eh_numero(ByVal wc_char As String) As Boolean
        If InStr("1234567890", wc_char, CompareMethod.Text) = 0 Then
            eh_numero = False
        Else
            eh_numero = True
        End If
    End Function

    ''' <summary>
    ''' Keeps only the characters of the trimmed line that occur in wc_cadeia, compared without
    ''' regard to case. With wc_cadeia "0123456789," the line "R$ 1.234,56" becomes "1234,56". A bad
    ''' line index gives "".
    ''' </summary>
    Public Function conteudo_linha_caracteres_validos(ByVal txtBox As TextBox, ByVal wn_linha As Integer, ByVal wc_cadeia As String) As String
        Try
            Dim wc_string As String
            Dim wc_linha As String
            wc_linha = txtBox.Lines(wn_linha)
            wc_string = ""
            wc_linha = my_trim(wc_linha)
            For x = 1 To Len(wc_linha)
                If InStr(wc_cadeia, Mid(wc_linha, x, 1), CompareMethod.Text) Then
                    wc_string = wc_string + Mid(wc_linha, x, 1)
                End If
            Next
            conteudo_linha_caracteres_validos = wc_string
        Catch ex As Exception
            conteudo_linha_caracteres_validos = ""
        End Try
    End Function

    ''' <summary>
    ''' String counterpart of conteudo_linha_caracteres_validos, applying the same filter to the
    ''' trimmed argument.
    ''' </summary>
    Public Function conteudo_string_caracteres_validos(ByVal txtBox As String, ByVal wc_cadeia As String) As String
        Try
            Dim wc_string As String
            Dim wc_linha As String
            wc_linha = txtBox
            wc_string = ""
            wc_linha = my_trim(wc_linha)
            For x = 1 To Len(wc_linha)
                If InStr(wc_cadeia, Mid(wc_linha, x, 1), CompareMethod.Text) Then
                    wc_string = wc_string + Mid(wc_linha, x, 1)
                End If
            Next
            conteudo_string_caracteres_validos = wc_string
        Catch ex As Exception
            conteudo_string_caracteres_validos = ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the leading run of characters found in wc_cadeia and stops at the first one not in
    ''' it, so "123abc" with the digits gives "123".
    ''' </summary>
    Public Function conteudo_linha_enquanto_cadeia(ByVal txtBox As String, ByVal wc_cadeia As String) As String
        Try
            Dim wc_string As String
            Dim wc_linha As String
            wc_linha = txtBox
            wc_string = ""
            wc_linha = my_trim(wc_linha)
            For x = 1 To Len(wc_linha)
                If InStr(wc_cadeia, Mid(wc_linha, x, 1), CompareMethod.Text) Then
                    wc_string = wc_string + Mid(wc_linha, x, 1)
                Else
                    Exit For
                End If

            Next
            conteudo_linha_enquanto_cadeia = wc_string
        Catch ex As Exception
            conteudo_linha_enquanto_cadeia = ""
        End Try
    End Function

    ''' <summary>
    ''' Collects the trailing run of allowed characters but appends them while walking backwards, so
    ''' they come out reversed: "abc123" with the digits gives "321".
    ''' </summary>
    Public Function conteudo_linha_enquanto_cadeia_inverso(ByVal txtBox As String, ByVal wc_cadeia As String) As String
        Try
            Dim wc_string As String
            Dim wc_linha As String
            wc_linha = txtBox
            wc_string = ""
            wc_linha = my_trim(wc_linha)
            For x = Len(wc_linha) To 1 Step -1
                If InStr(wc_cadeia, Mid(wc_linha, x, 1), CompareMethod.Text) Then
                    wc_string = wc_string + Mid(wc_linha, x, 1)
                Else
                    Exit For
                End If

            Next
            conteudo_linha_enquanto_cadeia_inverso = wc_string
        Catch ex As Exception
            conteudo_linha_enquanto_cadeia_inverso = ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the wn_bloco-th space-separated word, counting from 1, of the trimmed text. Each
    ''' step takes the text before the first space, then drops through that word with
    ''' conteudo_linha_apostexto, and only the last word taken is returned. Values below 1 give "",
    ''' and values above 20 behave as 20.
    ''' </summary>
    Public Function bloco_da_linha(ByVal wc_texto As String, ByVal wn_bloco As Integer) As String
        Dim wc_bloco As String, wc_retorno As String
        wc_bloco = ""
        wc_retorno = ""
        wc_texto = my_trim(wc_texto)
        Try

            If wn_bloco >= 1 Then
                ' The appended space lets the final word, which has no space after it, still be
                ' cut out by the space marker.
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                ' For "AB CD EF" with wn_bloco 2, step one takes "AB" and leaves "CD EF", and step
                ' two takes "CD", which is returned. Repeated spaces collapse because the
                ' remainder is trimmed. Once the words run out, each later step yields "", so
                ' block 4 of that text is "".
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 2 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 3 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 4 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 5 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 6 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 7 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 8 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 9 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 10 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 11 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 12 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 13 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 14 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 15 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 16 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 17 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 18 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 19 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            If wn_bloco >= 20 Then
                wc_retorno = conteudo_linha_antestexto(wc_texto & " ", " ", False)
                wc_texto = my_trim(conteudo_linha_apostexto(wc_texto, wc_retorno))

            End If
            wc_bloco = my_trim(wc_retorno)
        Catch
        End Try

        bloco_da_linha = wc_bloco

    End Function
    ''' <summary>
    ''' Returns the trimmed text up to, but not including, its last space, so "RUA DAS FLORES" gives
    ''' "RUA DAS". Text without a space gives "". Spaces just before the last one are kept, so "A
    ''' B" gives "A ".
    ''' </summary>
    Public Function tirar_ultimo_bloco(ByVal wc_texto As String) As String
        Try


            Dim str As String = wc_texto
            Dim wc_retorno As String = ""

            str = my_trim(str)
            Dim str_search As String = str.ToString()
            Dim wc_letra As String
            For wn_conta = Len(str_search) To 1 Step -1

                wc_letra = Mid(str_search, wn_conta, 1)
                If wc_letra = " " Then
                    wc_retorno = Mid(str_search, 1, wn_conta - 1)
                    Exit For
                End If
            Next
            tirar_ultimo_bloco = wc_retorno
        Catch ex As Exception
            tirar_ultimo_bloco = ""
        End Try

    End Function

    ''' <summary>
    ''' Returns the text after the last space, so "RUA DAS FLORES" gives "FLORES". A single word
    ''' with no space gives "", not the word. No return type is declared, so the result is typed
    ''' Object.
    ''' </summary>
    Public Function ultimo_bloco(ByVal wc_texto As String)
        Try


            Dim str As String = wc_texto
            Dim wc_retorno As String = ""

            str = my_trim(str)
            Dim str_search As String = str.ToString()
            Dim wc_letra As String
            For wn_conta = Len(str_search) To 1 Step -1

                wc_letra = Mid(str_search, wn_conta, 1)
                If wc_letra = " " Then
                    wc_retorno = Mid(str_search, wn_conta + 1, Len(str_search) - wn_conta)
                    Exit For
                End If
            Next
            ultimo_bloco = wc_retorno
        Catch ex As Exception
            ultimo_bloco = ""
        End Try

    End Function

    ''' <summary>
    ''' Returns the zero-based index of the second line that contains wc_texto, ignoring case;
    ''' wn_contador records that the first match was already seen. Fewer than two matches give 0.
    ''' </summary>
    Public Function verifica_linha_texto_segunda(ByVal txtBox As TextBox, ByVal wc_texto As String) As Integer
        Dim wc_linha As String
        verifica_linha_texto_segunda = 0
        Try
            Dim wn_contador As Integer
            wn_contador = 1
            For x = 0 To txtBox.Lines.Length - 1
                wc_linha = txtBox.Lines(x)
                If InStr(UCase(wc_linha), UCase(wc_texto), CompareMethod.Text) Then
                    If wn_contador = 1 Then
                        wn_contador = 2
                    Else
                        verifica_linha_texto_segunda = x
                        Exit For
                    End If

                End If
            Next

        Catch ex As Exception
        End Try
    End Function


    ''' <summary>
    ''' Upper-cases the text, then maps accented capitals to plain ones, so "Ação" gives "ACAO".
    ''' Characters not listed, such as "Ñ", pass through unchanged.
    ''' </summary>
    Public Function acentos(ByVal wc_stringinicial As String) As String

        Dim wc_letra As String, wn_conta As Integer
        Dim wc_stringfinal As String

        wc_stringfinal = ""
        wc_stringinicial = UCase(wc_stringinicial)
        For wn_conta = 1 To Len(wc_stringinicial)
            wc_letra = Mid(wc_stringinicial, wn_conta, 1)
            Select Case wc_letra
                Case "Á"
                    wc_letra = "A"
                Case "À"
                    wc_letra = "A"
                Case "É"
                    wc_letra = "E"
                Case "Ê"
                    wc_letra = "E"
                Case "Í"
                    wc_letra = "I"
                Case "Ó"
                    wc_letra = "O"
                Case "Ô"
                    wc_letra = "O"
                Case "Ú"
                    wc_letra = "U"
                Case "Ç"
                    wc_letra = "C"
                Case "Ã"
                    wc_letra = "A"
                Case "Õ"
                    wc_letra = "O"
                Case "Â"
                    wc_letra = "A"
                Case "È"
                    wc_letra = "E"
                Case "Î", "Ì"
                    wc_letra = "I"
                Case "Ò"
                    wc_letra = "O"
                Case "Û", "Ù", "Ü"
                    wc_letra = "U"
                Case "á"
                    wc_letra = "a"
                Case "à"
                    wc_letra = "a"
                Case "é"
                    wc_letra = "e"
                Case "í"
                    wc_letra = "i"
                Case "ó"
                    wc_letra = "o"
                Case "ú"
                    wc_letra = "u"
                Case "ç"
                    wc_letra = "c"
                Case "ã"
                    wc_letra = "a"
                Case "õ"
                    wc_letra = "o"
            End Select

            wc_stringfinal = wc_stringfinal + wc_letra

        Next
        acentos = wc_stringfinal
    End Function

    ''' <summary>
    ''' Encodes the string as UTF-8 and decodes it back. The True argument only affects the preamble
    ''' returned by GetPreamble, which GetBytes does not add. Well-formed text comes back equal, and
    ''' an unpaired surrogate becomes the replacement character U+FFFD.
    ''' </summary>
    Public Function converte_UTF8(str As String) As String
        ' ------------converte UTF-8  -----------------------
        Dim utf8 = New System.Text.UTF8Encoding(True)
        Dim bytes As Byte() = utf8.GetBytes(str)
        Dim output As String = utf8.GetString(bytes)
        Return output
    End Function

    ''' <summary>
    ''' Keeps only whitelisted characters: digits, unaccented letters, the listed punctuation, the
    ''' listed accented vowels, Ç and LF. Anything else, CR and tab included, is dropped. The digit
    ''' case has no statements, so digits reach the append unchanged.
    ''' </summary>
    Public Function caracteres_validos_obs(ByVal wc_stringinicial As String) As String

        Dim wc_letra As String, wn_conta As Integer
        Dim wc_stringfinal As String

        wc_stringfinal = ""

        For wn_conta = 1 To Len(wc_stringinicial)
            wc_letra = Mid(wc_stringinicial, wn_conta, 1)
            Select Case wc_letra
                Case "1", "2", "3", "4", "5", "6", "7", "8", "9", "0"

                Case "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z"
                    wc_letra = wc_letra
                Case "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"
                    wc_letra = wc_letra
                Case " ", "º", "_", "-", "?", "!", "@", "#", "$", "%", "&", "*", "(", ")", "=", "+", "{", "[", "}", "]", "Ç", "ç", "^", "~", "/", "\", "|", ".", ",", ":", ";"
                    wc_letra = wc_letra
                Case "Á", "É", "Í", "Ó", "Ú", "Ã", "Õ", "Â", "Ê", "Î", "Ô", "Û", "À", "È", "Ì", "Ò", "Ù", "Ü"
                    wc_letra = wc_letra
                Case "á", "é", "í", "ó", "ú", "ã", "õ", "â", "ê", "î", "ô", "û", "à", "è", "ì", "ò", "ù", "ü"
                    wc_letra = wc_letra
                Case vbLf
                    wc_letra = wc_letra
                Case Else
                    wc_letra = ""
            End Select

            wc_stringfinal = wc_stringfinal + wc_letra

        Next
        ' my_trim removes control characters, so the LF kept by the loop is removed here too, and
        ' "a" & vbLf & "b" ends as "ab".
        wc_stringfinal = my_trim(wc_stringfinal)
        caracteres_validos_obs = wc_stringfinal
    End Function

    ''' <summary>
    ''' Removes every occurrence of wc_caracter from the trimmed line at index wn_linha, so
    ''' "123.456.789" with "." gives "123456789". Each position is compared as one character, so a
    ''' longer wc_caracter never matches and removes nothing. A bad index gives "".
    ''' </summary>
    Public Function conteudo_linha_fora_caracter(ByVal txtBox As TextBox, ByVal wn_linha As Integer, ByVal wc_caracter As String) As String
        Try
            Dim wc_string As String
            Dim wc_linha As String
            wc_linha = txtBox.Lines(wn_linha)
            wc_string = ""
            wc_linha = my_trim(wc_linha)
            For x = 1 To Len(wc_linha)
                If Mid(wc_linha, x, 1) <> wc_caracter Then
                    wc_string = wc_string + Mid(wc_linha, x, 1)
                End If
            Next
            conteudo_linha_fora_caracter = wc_string
        Catch ex As Exception
            conteudo_linha_fora_caracter = ""
        End Try
    End Function
    ''' <summary>
    ''' String counterpart of conteudo_linha_fora_caracter, removing the character from the trimmed
    ''' argument.
    ''' </summary>
    Public Function conteudo_linha_fora_caracter_string(ByVal txt As String, ByVal wc_caracter As String) As String
        Try
            Dim wc_string As String
            Dim wc_linha As String
            wc_string = ""
            wc_linha = my_trim(txt)
            For x = 1 To Len(wc_linha)
                If Mid(wc_linha, x, 1) <> wc_caracter Then
                    wc_string = wc_string + Mid(wc_linha, x, 1)
                End If
            Next
            conteudo_linha_fora_caracter_string = wc_string
        Catch ex As Exception
            conteudo_linha_fora_caracter_string = ""
        End Try
    End Function

End Module
