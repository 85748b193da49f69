' Reads the plain text of an insurance proposal held in TextBox1 and turns it into installment and
' premium records in the in-memory dataset dsImportaMemoria. The code first finds the installment
' heading to learn the payment code and the installment count. It then writes one header row to
' cab_parcelas, one row per installment to parcelas (payment form, value, due date, bank or card
' data), and one row to premios (interest, policy cost, net premium, IOF and discount). Values are
' found by searching for heading labels and reading lines at fixed offsets below them through the
' form's line and block helpers, so the offsets follow the layout of the imported text. The
' row-writing code expects these tables to be empty on entry, because it always addresses row 0
' and the last added row.
Imports DevExpress.XtraEditors.Container

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository


Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True after filling the tables and setting stImporta.confirma. Any exception is
    ''' caught and returns False, and rows already added stay in the dataset. The search helpers
    ''' return a line number that the code treats as "not found" when it is 0, hence the many "If
    ''' wi_linha Then" tests.
    ''' </summary>
    Public Function carregar_financeiro_05886_web() As Boolean
        Try

            'controles do texto
            Dim limite As Integer
            ' Indexes the 21-line IOF scan below, and is later reused in payment code 53 to hold
            ' the VIGÊNCIA line number.
            Dim i2 As Integer
            Dim wstr_linha As String

            ' Amount taken from the line after an exact "I.O.F." line near the installment block.
            ' It becomes the first installment value when there is one installment, and for
            ' payment code 97 it is the gross total from which the net premium is derived. It
            ' stays 0 when no such line is found.
            Dim wv_iof As Single

            Dim wn_iofpadrao As Single
            ' Tax rate read from frmFinanceiroSeguroPL as a percentage; every use below divides it
            ' by 100.
            wn_iofpadrao = frmFinanceiroSeguroPL.wn_iofpadrao


            Dim wn_premioliquido As Single = 0
            Dim wn_iof As Single = 0
            Dim wn_custoapolice As Single = 0
            Dim wn_custoapolice_liquido As Single = 0
            Dim wn_liquido As Single = 0

            ' True when the text has a "RESIDENCIAL SIMPLIFICADO" line that does not also contain
            ' "Auto + Residencial Simplificado". The installment, policy-cost and net-premium
            ' headings are then searched again after their first occurrence, and that later line
            ' is used when it exists.
            Dim wb_tema_automovel As Boolean = False

            ' 1 when the "VALOR DAS PARCELAS" heading was found. 2 when the search fell back to
            ' "VALORES EM REAIS PARCELAS", even if that search also failed.
            Dim wn_primeiravez As Integer = 1

            Dim i As Integer

            Dim wi_linha As Integer
            ' Keeps wi_linha as it is after the installment loop, before it is reused for the
            ' Juros search, so the code-97 interest branch can still read the line two below the
            ' installment block.
            Dim wi_linha_original As Integer

            Dim wi_linha1 As Integer
            Dim wstr_sublinha As String
            Dim wd_data As Date


            ' Payment code that selects the branch in the installment loop and how net premium and
            ' IOF are obtained. "11" is kept when no installment heading is found.
            Dim wstr_tipoteto As String

            wi_linha = verifica_linha_texto(TextBox1, "RESIDENCIAL SIMPLIFICADO")
            If wi_linha Then
                wstr_linha = conteudo_linha(TextBox1, wi_linha)
                If Not verificar_texto_existe_string(wstr_linha, "Auto + Residencial Simplificado") Then
                    wb_tema_automovel = True
                End If
            End If

            ' Row 0 is used from here on, so cab_parcelas must be empty before this call;
            ' otherwise an older row would receive the values.
            dsImportaMemoria.cab_parcelas.Rows.Add()

            With dsImportaMemoria.cab_parcelas.Rows(0)

                ' Defaults are movement type 1 and one installment. Payment code 21 later replaces
                ' the movement type, and a parsed count replaces qtdparcelas.
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1

                'parcelas
                wstr_tipoteto = "11"
                ' The primary heading is tried first, then the alternative label.
                wi_linha = verifica_linha_texto(TextBox1, "VALOR DAS PARCELAS")
                If wi_linha = 0 Then
                    wi_linha = verifica_linha_texto(TextBox1, "VALORES EM REAIS PARCELAS")
                    wn_primeiravez = 2
                End If

                If wi_linha Then


                    ' In that layout the first heading belongs to another block. The search
                    ' restarts on the following line, trying the same primary label first only
                    ' when that label was the one found. The original line is kept if no later
                    ' heading exists.
                    If wb_tema_automovel Then

                        If wn_primeiravez = 1 Then
                            wi_linha1 = verifica_linha_texto_apartirdalinha(TextBox1, "VALOR DAS PARCELAS", wi_linha + 1)


                            If wi_linha1 = 0 Then
                                wi_linha1 = verifica_linha_texto_apartirdalinha(TextBox1, "VALORES EM REAIS PARCELAS", wi_linha + 1)
                            End If
                        Else
                            wi_linha1 = verifica_linha_texto_apartirdalinha(TextBox1, "VALORES EM REAIS PARCELAS", wi_linha + 1)
                        End If


                        If wi_linha1 Then
                            wi_linha = wi_linha1
                        End If

                    End If

                    ' The line two below the heading holds the code and the count.
                    wstr_linha = conteudo_linha(TextBox1, wi_linha + 2)
                    wstr_sublinha = bloco_da_linha(wstr_linha, 1)

                    ' A numeric first block is the payment code, and the digits kept from the
                    ' second block give the count. Otherwise the digits of the first block are the
                    ' count and the code becomes 81.
                    If IsNumeric(wstr_sublinha) Then
                        wstr_tipoteto = wstr_sublinha
                        wstr_sublinha = bloco_da_linha(wstr_linha, 2)
                        wstr_sublinha = conteudo_linha_enquanto_cadeia(wstr_sublinha, "0123456789")
                        If IsNumeric(wstr_sublinha) Then
                            .Item("qtdparcelas") = wstr_sublinha
                        End If
                    Else
                        wstr_sublinha = conteudo_linha_enquanto_cadeia(wstr_sublinha, "0123456789")
                        If IsNumeric(wstr_sublinha) Then
                            .Item("qtdparcelas") = wstr_sublinha
                        End If
                        ' The integer 81 is converted to the string "81", so it matches Case "81"
                        ' in the loop.
                        wstr_tipoteto = 81
                    End If

                End If

            End With

            'pega a linha das parcelas
            wi_linha1 = verifica_linha_texto(TextBox1, "Parcela Tipo")

            ' "Parcela Tipo" is searched from the top of the text. Without it, the installment
            ' table is assumed to start two lines below the heading.
            If wi_linha1 = 0 Then
                wi_linha1 = wi_linha + 2
            End If

            ' Moves wi_linha down by at most two lines so that wi_linha + 2 lands on a line whose
            ' last block is numeric. If the line two below fails, the next one is tried; if that
            ' also fails, the pointer advances once more without another check.
            wstr_linha = conteudo_linha(TextBox1, wi_linha + 2)
            wstr_sublinha = ultimo_bloco(wstr_linha)

            If Not IsNumeric(wstr_sublinha) Then
                wi_linha = wi_linha + 1
                wstr_linha = conteudo_linha(TextBox1, wi_linha + 2)
                wstr_sublinha = ultimo_bloco(wstr_linha)
                If Not IsNumeric(wstr_sublinha) Then
                    wi_linha = wi_linha + 1
                End If
            End If


            ' Scans the 21 lines from wi_linha to wi_linha + 20 for a line that is exactly
            ' "I.O.F." after trimming, and takes the last block of the line after it. The loop
            ' stops at the first numeric value, so later matches are ignored.
            For i2 = 0 To 20

                wstr_linha = conteudo_linha(TextBox1, wi_linha + i2)
                wstr_linha = my_trim(wstr_linha)

                If wstr_linha = "I.O.F." Then
                    wstr_linha = conteudo_linha(TextBox1, wi_linha + i2 + 1)
                    wstr_linha = my_trim(wstr_linha)
                    wstr_linha = ultimo_bloco(wstr_linha)
                    If IsNumeric(wstr_linha) Then
                        wv_iof = wstr_linha
                        Exit For
                    End If
                End If

            Next

            ' With a single installment, the value under the I.O.F. label is the whole amount and
            ' goes to the first installment. With several installments, the last block of line
            ' wi_linha + 2 is used for the first installment and every later one alike, so all
            ' installments get the same value.
            If dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1 Then
                If wn_liquido < 0 Then
                    wn_liquido = wn_liquido * -1
                End If
                wn_custoapolice = wv_iof
                wn_iof = 0
            Else
                wstr_linha = conteudo_linha(TextBox1, wi_linha + 2)
                wstr_linha = my_trim(wstr_linha)
                wstr_linha = ultimo_bloco(wstr_linha)

                If IsNumeric(wstr_linha) Then
                    wn_custoapolice = wstr_linha
                    wn_iof = wstr_linha
                End If
            End If


            ' Each pass appends one parcelas row and writes only to the last row, Rows.Count - 1;
            ' a count of 0 adds no rows. Installment 1 gets wn_custoapolice and the rest get
            ' wn_iof.
            For i = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()


                If i = 1 Then
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("valor") = wn_custoapolice
                Else
                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("valor") = wn_iof
                End If


                Select Case wstr_tipoteto

                    ' Payment form 5 with card brand 5 and an empty card number and expiry; no due
                    ' date is set in this branch.
                    Case "97"

                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 5
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbandeira") = 5
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("ncartao") = ""
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("validadecartao") = ""

                    Case "11"

                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 2 'boleto



                        ' wi_linha is 0 only when neither installment heading was found, and the
                        ' due date is then left unset.
                        If wi_linha <> 0 Then

                            Dim wi_coluna As Integer
                            wstr_linha = conteudo_linha(TextBox1, wi_linha1)
                            wstr_linha = my_trim(wstr_linha)
                            ' The table is read only when the wi_linha1 line starts with
                            ' "Parcela". The row for installment i is i lines below it.
                            If Mid(wstr_linha, 1, 7) = "Parcela" Then


                                wstr_linha = conteudo_linha(TextBox1, wi_linha1 + i)
                                wstr_linha = my_trim(wstr_linha)
                                ' A blank second character means a one-digit installment number,
                                ' so the 10-character date starts at column 10 instead of column
                                ' 11 as for two-digit numbers.
                                If Mid(wstr_linha, 2, 1) = " " Then
                                    wi_coluna = 10
                                Else
                                    wi_coluna = 11
                                End If
                                wstr_linha = Mid(wstr_linha, wi_coluna, 10)
                                If IsDate(wstr_linha) Then
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = wstr_linha
                                End If
                            End If

                        End If

                    Case "51" '"Cheque"

                        ' Code 51: per the comments, the first installment is cash and the rest
                        ' are card.
                        If i = 1 Then
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 1 'dinheiro
                        Else
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 3 'cartão
                        End If

                        ' Only installment 1 reads the bank line here; later installments get no
                        ' bank data or due date in this branch.
                        If i = 1 Then
                            ' wi_linha is overwritten with the bank heading line, and
                            ' wi_linha_original below receives this value. The payment code is
                            ' fixed for the whole loop, so the installment heading is not needed
                            ' again inside it.
                            wi_linha = verifica_linha_texto(TextBox1, "Tipo Banco Agência Conta")
                            If wi_linha Then
                                wstr_linha = conteudo_linha(TextBox1, wi_linha + 1)
                                wstr_linha = my_trim(wstr_linha)
                                ' The line after the bank heading is split into blocks: block 2 is
                                ' the bank code (kept only if numeric) and block 3 is the branch.
                                wstr_sublinha = bloco_da_linha(wstr_linha, 2)
                                If IsNumeric(wstr_sublinha) Then
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbanco") = wstr_sublinha
                                End If
                                wstr_sublinha = bloco_da_linha(wstr_linha, 3)
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("agencia") = wstr_sublinha

                                ' After the branch text, the last block is the holder's document
                                ' number. A length of 14, the length of a formatted CPF such as
                                ' 000.000.000-00, marks an individual ("F"); any other length is
                                ' stored as a company ("J").
                                wstr_linha = conteudo_linha_apostexto(wstr_linha, wstr_sublinha)
                                wstr_sublinha = ultimo_bloco(wstr_linha)
                                wstr_sublinha = Trim(wstr_sublinha)
                                If Len(wstr_sublinha) = 14 Then
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("pessoa") = "F"
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("cpfcnpj") = wstr_sublinha
                                Else
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("pessoa") = "J"
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("cpfcnpj") = wstr_sublinha
                                End If

                                ' With the document number removed, the first and last remaining
                                ' blocks form the account. If they differ they are joined as
                                ' first-last, so "12345" and "6" give "12345-6"; with a single
                                ' block both are equal and it is stored once.
                                wstr_linha = tirar_ultimo_bloco(wstr_linha)
                                wstr_linha = Trim(wstr_linha)
                                wstr_sublinha = bloco_da_linha(wstr_linha, 1)
                                wstr_linha = ultimo_bloco(wstr_linha)
                                wstr_sublinha = Trim(wstr_sublinha)
                                wstr_linha = Trim(wstr_linha)
                                If wstr_linha <> wstr_sublinha Then
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("conta") = wstr_sublinha & "-" & wstr_linha
                                Else
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("conta") = wstr_linha
                                End If


                                ' Here i is always 1, so AddMonths(0) makes the due date today.
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = Today.AddMonths(i - 1)


                            End If
                        End If


                    Case "52" '"Boleto"

                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 1
                        ' Every installment reads the bank line and is due i - 1 months from
                        ' today, so installment 3 falls two months after today.
                        wi_linha = verifica_linha_texto(TextBox1, "Tipo Banco Agência Conta")
                        If wi_linha Then
                            wstr_linha = conteudo_linha(TextBox1, wi_linha + 1)
                            wstr_linha = my_trim(wstr_linha)
                            wstr_sublinha = bloco_da_linha(wstr_linha, 2)
                            If IsNumeric(wstr_sublinha) Then
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbanco") = wstr_sublinha
                            End If
                            wstr_sublinha = bloco_da_linha(wstr_linha, 3)
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("agencia") = wstr_sublinha

                            wstr_linha = conteudo_linha_apostexto(wstr_linha, wstr_sublinha)
                            wstr_sublinha = ultimo_bloco(wstr_linha)
                            wstr_sublinha = Trim(wstr_sublinha)
                            If Len(wstr_sublinha) = 14 Then
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("pessoa") = "F"
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("cpfcnpj") = wstr_sublinha
                            Else
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("pessoa") = "J"
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("cpfcnpj") = wstr_sublinha
                            End If

                            wstr_linha = tirar_ultimo_bloco(wstr_linha)
                            wstr_linha = Trim(wstr_linha)
                            wstr_sublinha = bloco_da_linha(wstr_linha, 1)
                            wstr_linha = ultimo_bloco(wstr_linha)
                            wstr_sublinha = Trim(wstr_sublinha)
                            wstr_linha = Trim(wstr_linha)
                            If wstr_linha <> wstr_sublinha Then
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("conta") = wstr_sublinha & "-" & wstr_linha
                            Else
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("conta") = wstr_linha
                            End If


                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = Today.AddMonths(i - 1)


                        End If

                    Case "53" 'Cartão

                        ' Code 53: per the comments, the first installment is card and the rest
                        ' are cash. Only the first takes a date from the policy text.
                        If i = 1 Then
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 3 'cartão
                        Else
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 1 'dinheiro
                        End If


                        If i = 1 Then

                            ' Today is the fallback when the VIGÊNCIA line is missing or the line
                            ' five below it does not give a valid date.
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = Today

                            i2 = verifica_linha_texto(TextBox1, "VIGÊNCIA")
                            If i2 Then
                                i2 = i2 + 5
                                ' Only digits and slashes are kept from line VIGÊNCIA + 5 before
                                ' the IsDate test.
                                wstr_linha = conteudo_linha_caracteres_validos(TextBox1, i2, "0123456789/")
                                If IsDate(wstr_linha) Then
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = CDate(wstr_linha)
                                End If
                            End If
                        Else
                            ' Later installments parse the same bank line as codes 51 and 52 and
                            ' are due i - 1 months from today.
                            wi_linha = verifica_linha_texto(TextBox1, "Tipo Banco Agência Conta")
                            If wi_linha Then
                                wstr_linha = conteudo_linha(TextBox1, wi_linha + 1)
                                wstr_linha = my_trim(wstr_linha)
                                wstr_sublinha = bloco_da_linha(wstr_linha, 2)
                                If IsNumeric(wstr_sublinha) Then
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbanco") = wstr_sublinha
                                End If
                                wstr_sublinha = bloco_da_linha(wstr_linha, 3)
                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("agencia") = wstr_sublinha

                                wstr_linha = conteudo_linha_apostexto(wstr_linha, wstr_sublinha)
                                wstr_sublinha = ultimo_bloco(wstr_linha)
                                wstr_sublinha = Trim(wstr_sublinha)
                                If Len(wstr_sublinha) = 14 Then
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("pessoa") = "F"
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("cpfcnpj") = wstr_sublinha
                                Else
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("pessoa") = "J"
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("cpfcnpj") = wstr_sublinha
                                End If

                                wstr_linha = tirar_ultimo_bloco(wstr_linha)
                                wstr_linha = Trim(wstr_linha)
                                wstr_sublinha = bloco_da_linha(wstr_linha, 1)
                                wstr_linha = ultimo_bloco(wstr_linha)
                                wstr_sublinha = Trim(wstr_sublinha)
                                wstr_linha = Trim(wstr_linha)
                                If wstr_linha <> wstr_sublinha Then
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("conta") = wstr_sublinha & "-" & wstr_linha
                                Else
                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("conta") = wstr_linha
                                End If


                                dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = Today.AddMonths(i - 1)


                            End If
                        End If

                    Case "62" 'Cartão de Crédito

                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 5


                        ' The card number is taken from the text that follows this fixed digit
                        ' sequence on the line where it is found.
                        wi_linha1 = verifica_linha_texto(TextBox1, "485005500")

                        If wi_linha1 Then


                            wstr_linha = conteudo_linha(TextBox1, wi_linha1)
                            wstr_linha = my_trim(wstr_linha)

                            wstr_sublinha = conteudo_linha_apostexto(wstr_linha, "485005500")

                            ' The first digit picks codbandeira and the grouping. "3" keeps 15
                            ' characters grouped 4-6-5, so "341234567890123" becomes
                            ' "3412.345678.90123"; "4", "5" and "6" keep 16 characters grouped
                            ' 4-4-4-4. Any other first character leaves codbandeira unset and
                            ' stores the text ungrouped.
                            Select Case Mid(wstr_sublinha, 1, 1)

                                Case "3"

                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbandeira") = 3
                                    wstr_sublinha = Mid(wstr_sublinha, 1, 15)
                                    wstr_sublinha = Mid(wstr_sublinha, 1, 4) & "." & Mid(wstr_sublinha, 5, 6) & "." & Mid(wstr_sublinha, 11, 5)
                                    GoTo pula_codbandeira

                                Case "4"

                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbandeira") = 1
                                    wstr_sublinha = Mid(wstr_sublinha, 1, 16)
                                    wstr_sublinha = Mid(wstr_sublinha, 1, 4) & "." & Mid(wstr_sublinha, 5, 4) & "." & Mid(wstr_sublinha, 9, 4) & "." & Mid(wstr_sublinha, 13, 4)

                                    GoTo pula_codbandeira

                                Case "5"

                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbandeira") = 2
                                    wstr_sublinha = Mid(wstr_sublinha, 1, 16)
                                    wstr_sublinha = Mid(wstr_sublinha, 1, 4) & "." & Mid(wstr_sublinha, 5, 4) & "." & Mid(wstr_sublinha, 9, 4) & "." & Mid(wstr_sublinha, 13, 4)

                                    GoTo pula_codbandeira

                                Case "6" 'elo


                                    dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("codbandeira") = 3
                                    wstr_sublinha = Mid(wstr_sublinha, 1, 16)
                                    wstr_sublinha = Mid(wstr_sublinha, 1, 4) & "." & Mid(wstr_sublinha, 5, 4) & "." & Mid(wstr_sublinha, 9, 4) & "." & Mid(wstr_sublinha, 13, 4)

                                    GoTo pula_codbandeira

                            End Select

' Every branch of the Select jumps here. The card expiry is always stored empty.
pula_codbandeira:

                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("ncartao") = wstr_sublinha
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("validadecartao") = ""

                        End If
                    Case "81"

                        ' Code 81 gets payment form 2 for the first installment and 3 for the
                        ' rest, with no date or bank data.
                        If i = 1 Then
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 2 'boleto
                        Else
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 3 'carta
                        End If
                    Case "25"

                        If i = 1 Then
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 2 'boleto
                        Else
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 3 'carta
                        End If

                        ' The due date comes from the trailing digits and slashes of line wi_linha
                        ' + 6, and each later installment is one month further on.
                        wstr_linha = conteudo_linha(TextBox1, wi_linha + 6)
                        wstr_linha = my_trim(wstr_linha)
                        wstr_linha = conteudo_linha_enquanto_cadeia_inverso(wstr_linha, "0123456789/")

                        wstr_linha = conteudo_linha_enquanto_cadeia_inverso(wstr_linha, "0123456789/")
                        If IsDate(wstr_linha) Then
                            wd_data = wstr_linha
                            dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("vencimento") = wd_data.AddMonths(i - 1)
                        End If

                    Case "21" '"Débito em conta"

                        ' Debit in account for every installment.
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 6

                        ' The movement type becomes 3 when this installment's value is 0 and 2
                        ' otherwise. It is rewritten on every pass, so the last installment
                        ' decides.
                        If dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("valor") = 0 Then
                            dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 3
                        Else
                            dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2
                        End If



                    Case Else
                        ' Codes not listed above get payment form 3 and no other data.
                        dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1).Item("id_formapag") = 3
                End Select

            Next

            Dim limite_literal As Integer = 1

            ' premios row 0 is created here; as with cab_parcelas, the table is expected to be
            ' empty.
            dsImportaMemoria.premios.Rows.Add()
            dsImportaMemoria.premios.Rows(0).Item("adicional") = 0

            wi_linha_original = wi_linha

            ' Interest is read twice, and the second reading wins when it is valid. First comes
            ' the line after "Juros" with its last block removed, taking the new last block (the
            ' second-to-last). Then comes the text after "Juros" on the heading line itself.
            ' "0,00" and non-numeric text leave the previous value.
            wi_linha = verifica_linha_texto(TextBox1, "Juros")
            If wi_linha Then


                wstr_linha = conteudo_linha(TextBox1, wi_linha + 1)
                wstr_linha = my_trim(wstr_linha)
                wstr_linha = tirar_ultimo_bloco(wstr_linha)
                wstr_linha = ultimo_bloco(wstr_linha)
                If wstr_linha <> "0,00" Then

                    If IsNumeric(wstr_linha) Then
                        dsImportaMemoria.premios.Rows(0).Item("adicional") = my_trim(wstr_linha)
                    End If

                End If

                wstr_sublinha = conteudo_linha(TextBox1, wi_linha)
                wstr_linha = my_trim(conteudo_linha_apostexto(wstr_sublinha, "Juros"))
                If wstr_linha <> "0,00" Then

                    If IsNumeric(wstr_linha) Then
                        dsImportaMemoria.premios.Rows(0).Item("adicional") = my_trim(wstr_linha)
                    End If

                End If


            Else

                ' With no Juros heading, only code 97 looks for interest: the second-to-last block
                ' of the line two below the installment block.
                If wstr_tipoteto = "97" Then

                    wstr_linha = conteudo_linha(TextBox1, wi_linha_original + 2)
                    wstr_linha = my_trim(wstr_linha)
                    wstr_linha = tirar_ultimo_bloco(wstr_linha)
                    wstr_linha = ultimo_bloco(wstr_linha)
                    If wstr_linha <> "0,00" Then

                        If IsNumeric(wstr_linha) Then
                            dsImportaMemoria.premios.Rows(0).Item("adicional") = my_trim(wstr_linha)
                        End If

                    End If


                End If
            End If

            ' Offset from each amount heading to its value line, shared by the policy-cost,
            ' net-premium and IOF reads. It must be set by the Custo de Apólice block before the
            ' other two, and it stays 8 when that heading is missing.
            limite = 8

            dsImportaMemoria.premios.Rows(0).Item("custoapolice") = 0

            wi_linha = verifica_linha_texto(TextBox1, "Custo de Apólice")
            If wi_linha Then

                If wb_tema_automovel Then
                    wi_linha1 = verifica_linha_texto_apartirdalinha(TextBox1, "Custo de Apólice", wi_linha + 1)
                    If wi_linha1 Then
                        wi_linha = wi_linha1
                    End If
                End If
                ' Layout probe: line +11 starting with "R$" gives offset 9. Otherwise, line +10
                ' starting with "R$" gives 8, line +10 that is numeric gives 9, and anything else
                ' gives 7.
                wstr_sublinha = my_trim(conteudo_linha(TextBox1, wi_linha + 11))

                If Mid(wstr_sublinha, 1, 2) = "R$" Then
                    limite = 9
                Else

                    wstr_sublinha = my_trim(conteudo_linha(TextBox1, wi_linha + 10))

                    If Mid(wstr_sublinha, 1, 2) = "R$" Then
                        limite = 8
                    Else

                        If IsNumeric(wstr_sublinha) Then
                            limite = 9
                        Else
                            limite = 7
                        End If

                    End If
                End If

                ' The value line has its "R$" prefix removed. "0,00" or non-numeric text keeps the
                ' preset 0.
                wstr_linha = my_trim(conteudo_linha(TextBox1, wi_linha + limite))

                wstr_linha = tirar_cifrao(wstr_linha)

                If wstr_linha <> "0,00" Then
                    If IsNumeric(wstr_linha) Then
                        dsImportaMemoria.premios.Rows(0).Item("custoapolice") = my_trim(wstr_linha)
                    End If
                End If

            End If


            dsImportaMemoria.premios.Rows(0).Item("premioliquido") = 0

            wi_linha = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
            If wi_linha Then

                If wb_tema_automovel Then

                    wi_linha1 = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido Total", wi_linha + 1)

                    If wi_linha1 Then
                        wi_linha = wi_linha1
                    End If

                End If

                ' Uses the same offset as the policy cost. For code 97 this value is replaced
                ' below by a derived one.
                wstr_linha = my_trim(conteudo_linha(TextBox1, wi_linha + limite))

                wstr_linha = tirar_cifrao(wstr_linha)


                If wstr_linha <> "0,00" Then
                    If IsNumeric(wstr_linha) Then
                        dsImportaMemoria.premios.Rows(0).Item("premioliquido") = my_trim(wstr_linha)
                    End If
                End If

            End If

            ' For code 97 the net premium is backed out of the gross amount wv_iof: policy cost
            ' and interest are removed together with their tax, and the rest is divided by 1 +
            ' rate/100. With rate 10, wv_iof 1100, cost 50 and no interest: 1100 - (50 + 5) =
            ' 1045, and 1045 / 1.1 = 950.
            If wstr_tipoteto = "97" Then
                wn_custoapolice_liquido = wv_iof
                wn_custoapolice_liquido = wn_custoapolice_liquido - (dsImportaMemoria.premios.Rows(0).Item("custoapolice") + (dsImportaMemoria.premios.Rows(0).Item("custoapolice") * wn_iofpadrao) / 100)
                If dsImportaMemoria.premios.Rows(0).Item("adicional") <> 0 Then
                    wn_custoapolice_liquido = wn_custoapolice_liquido - (dsImportaMemoria.premios.Rows(0).Item("adicional") + (dsImportaMemoria.premios.Rows(0).Item("adicional") * wn_iofpadrao) / 100)
                End If

                wn_custoapolice_liquido = wn_custoapolice_liquido / (1 + (wn_iofpadrao / 100))

                dsImportaMemoria.premios.Rows(0).Item("premioliquido") = Math.Round(wn_custoapolice_liquido, 2)


            End If

            dsImportaMemoria.premios.Rows(0).Item("iof") = 0


            If wstr_tipoteto = "97" Then

                ' For code 97, IOF is the rate percent of net premium plus cost plus interest.
                ' Continuing the example, (950 + 50 + 0) * 10 / 100 = 100, and 950 + 50 + 100 adds
                ' back to 1100.
                dsImportaMemoria.premios.Rows(0).Item("iof") = ((dsImportaMemoria.premios.Rows(0).Item("premioliquido") + dsImportaMemoria.premios.Rows(0).Item("custoapolice") + dsImportaMemoria.premios.Rows(0).Item("adicional")) * wn_iofpadrao) / 100

            Else

                ' Other codes read IOF at the shared offset below the line found for "I.O.F.". No
                ' second-occurrence lookup is done here, unlike the policy-cost and net-premium
                ' blocks.
                wi_linha = verifica_linha_texto(TextBox1, "I.O.F.")
                If wi_linha Then
                    wstr_linha = my_trim(conteudo_linha(TextBox1, wi_linha + limite))
                    wstr_linha = tirar_cifrao(wstr_linha)
                    If wstr_linha <> "0,00" Then
                        If IsNumeric(wstr_linha) Then
                            dsImportaMemoria.premios.Rows(0).Item("iof") = my_trim(wstr_linha)
                        End If
                    End If
                End If

            End If

            dsImportaMemoria.premios.Rows(0).Item("descontocorretor") = 0
            wi_linha = verifica_linha_texto(TextBox1, "Desconto Emissão Especial")
            If wi_linha Then
                wstr_sublinha = conteudo_linha(TextBox1, wi_linha)
                ' The discount is on the heading line itself, after the label. Only digits, dots
                ' and commas are kept before the numeric test.
                wstr_linha = conteudo_linha_apostexto(wstr_sublinha, "Desconto Emissão Especial")
                wstr_linha = my_trim(wstr_linha)
                wstr_sublinha = conteudo_string_caracteres_validos(wstr_linha, "0123456789.,")
                If IsNumeric(wstr_sublinha) Then
                    dsImportaMemoria.premios.Rows(0).Item("descontocorretor") = my_trim(wstr_sublinha)
                End If
            End If

            ' Only premios is accepted, which marks its row unchanged; cab_parcelas and parcelas
            ' keep their added state.
            dsImportaMemoria.premios.AcceptChanges()
            ' Reached only when no exception occurred above.
            stImporta.confirma = True

            carregar_financeiro_05886_web = True

        Catch ex As Exception
            carregar_financeiro_05886_web = False
        End Try
    End Function
    ''' <summary>
    ''' Trims the amount and removes a leading "R$" with the spaces after it, so "R$ 1.234,56" gives
    ''' "1.234,56". Text without the prefix is only trimmed, and empty input returns empty. Callers
    ''' then compare the result with "0,00" and test it with IsNumeric.
    ''' </summary>
    Function tirar_cifrao(wc_valor As String) As String

        Dim ws_valor As String = ""

        wc_valor = Trim(wc_valor)

        If Mid(wc_valor, 1, 2) = "R$" Then
            ' Mid from position 3 with length Len - 2 keeps everything after the two prefix
            ' characters. For a bare "R$" the length is 0 and the result is empty.
            wc_valor = Mid(wc_valor, 3, Len(wc_valor) - 2)
            wc_valor = Trim(wc_valor)
        End If

        ws_valor = Trim(wc_valor)

        Return wc_valor

    End Function

End Class
