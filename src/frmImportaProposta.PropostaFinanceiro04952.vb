' Reads a pasted proposal text held in TextBox1 and fills the in-memory import dataset
' VariaveisPublicas.dsImportaMemoria from it. carregar_proposta_04952 finds labelled lines with
' verifica_linha_texto, then reads values from that line or from lines at fixed offsets around it.
' It writes one seguro row and at most one coberturas row. carregar_financeiro_04952 reads the
' premium block the same way and writes one cab_parcelas row, one parcelas row per installment and
' one premios row. Both set stImporta.confirma and return True when they finish, or return False
' on any exception, leaving any rows already added; the remaining functions are standalone checks
' on plate text and day-of-month fallbacks for building dates.
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_proposta_04952() As Boolean

        Try
            Dim wi_linha As Integer
            Dim wi_coluna As Integer

            Dim wc_conteudo As String
            Dim wc_sub_conteudo As String


            Dim wc_linha As String
            Dim wc_nome As String
            Dim wc_texto As String
            Dim wc_codigo_veiculo As String

            Dim wl_erro As Boolean = False
            ' A new row is appended, but every value below is written to row 0, which is that new
            ' row only when the seguro table starts empty.
            VariaveisPublicas.dsImportaMemoria.seguro.Rows.Add()
            Dim wr_row_proposta As DataRow = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)

            ' A zero result from verifica_linha_texto is treated as label not found throughout, so
            ' each field below is simply left unset when its label is absent.
            wi_linha = verifica_linha_texto(TextBox1, "Vigência")
            If wi_linha <> 0 Then
                wc_conteudo = conteudo_linha(TextBox1, wi_linha)
                ' The first date is the first block after 'das 24h de' on the Vigência line and
                ' the second is the last block of the same line; each is stored only if IsDate
                ' accepts it.
                wc_sub_conteudo = conteudo_linha_apostexto(wc_conteudo, "das 24h de")
                wc_sub_conteudo = Trim$(wc_sub_conteudo)
                wc_sub_conteudo = bloco_da_linha(wc_sub_conteudo, 1)
                If IsDate(wc_sub_conteudo) Then wr_row_proposta.Item("dtiniciovig") = CDate(wc_sub_conteudo)

                wc_sub_conteudo = ultimo_bloco(wc_conteudo)
                If IsDate(wc_sub_conteudo) Then wr_row_proposta.Item("dtfinalvig") = CDate(wc_sub_conteudo)

            End If

            ' Defaults to 1 and becomes 2 when 'Seguradora Ant' appears anywhere in the text; only
            ' when that label is absent can 'Endosso de Substituição' make it 3.
            wr_row_proposta.Item("tipoproposta") = 1
            wi_linha = verifica_linha_texto(TextBox1, "Seguradora Ant")
            If wi_linha <> 0 Then
                wr_row_proposta.Item("tipoproposta") = 2
            Else
                wi_linha = verifica_linha_texto(TextBox1, "Endosso de Substituição")
                If wi_linha <> 0 Then wr_row_proposta.Item("tipoproposta") = 3
            End If


            wi_linha = verifica_linha_texto(TextBox1, "Classe Bônus")
            If wi_linha <> 0 Then
                ' The bonus value sits on the line after its label and is stored only when it is
                ' numeric and at most 10, so a stray larger number is ignored.
                wc_conteudo = conteudo_linha(TextBox1, wi_linha + 1)
                wc_conteudo = Trim$(wc_conteudo)
                If IsNumeric(wc_conteudo) Then
                    If Val(wc_conteudo) <= 10 Then
                        wr_row_proposta.Item("bonus") = Val(wc_conteudo)
                    End If
                End If
            End If

            wi_linha = 0
            wi_linha = verifica_linha_texto(TextBox1, "Proposta:")
            wc_conteudo = ""
            If wi_linha <> 0 Then
                wc_conteudo = conteudo_linha(TextBox1, wi_linha)
                ' The first 'Proposta:' match may be the line that also carries 'Vigência'; in
                ' that case the search resumes from the next line, and if no later match exists
                ' wi_linha becomes 0 and nproposta stays unset.
                If verificar_texto_existe_string(wc_conteudo, "Vigência") Then
                    wi_linha = verifica_linha_texto_apartirdalinha(TextBox1, "Proposta:", wi_linha + 1)
                    wc_conteudo = conteudo_linha(TextBox1, wi_linha)
                End If

            End If

            If wi_linha <> 0 Then
                wc_conteudo = Trim$(conteudo_linha_apostexto(wc_conteudo, "Proposta:"))
                If my_trim(wc_conteudo) <> "" Then
                    ' Capped at 25 characters, keeping the leftmost ones.
                    If Len(wc_conteudo) > 25 Then wc_conteudo = Mid$(wc_conteudo, 1, 25)
                    wr_row_proposta.Item("nproposta") = wc_conteudo
                End If
            End If

            wr_row_proposta.Item("napolice") = ""
            wr_row_proposta.Item("nendosso") = ""
            wr_row_proposta.Item("tipoendosso") = ""

            wr_row_proposta.Item("descr") = UCase$(VariaveisPublicas.stImporta.descricaoseguro)


            ' Vehicle fields are read at fixed offsets from the Chassi label: +1 must be exactly
            ' 17 characters, +3 exactly 7, -3 supplies codigofipe and -1 the year pair.
            wi_linha = verifica_linha_texto(TextBox1, "Chassi")
            If wi_linha <> 0 Then
                wc_conteudo = conteudo_linha(TextBox1, wi_linha + 1)
                wc_conteudo = Trim$(wc_conteudo)
                If Len(wc_conteudo) = 17 Then wr_row_proposta.Item("chassi") = wc_conteudo

                wc_conteudo = conteudo_linha(TextBox1, wi_linha + 3)
                wc_conteudo = Trim$(wc_conteudo)
                If Len(wc_conteudo) = 7 Then
                    ' Inserts a hyphen after the third character, so 'ABC1234' is stored as
                    ' 'ABC-1234'.
                    wr_row_proposta.Item("placa") = Mid$(wc_conteudo, 1, 3) + "-" + Mid$(wc_conteudo, 4, 5)
                End If

                wc_conteudo = conteudo_linha(TextBox1, wi_linha - 3)
                wc_conteudo = Trim$(wc_conteudo)
                wc_conteudo = conteudo_linha_enquanto_cadeia(wc_conteudo, "0123456789")
                If IsNumeric(wc_conteudo) Then wr_row_proposta.Item("codigofipe") = Val(wc_conteudo)

                wc_conteudo = conteudo_linha(TextBox1, wi_linha - 1)
                wc_conteudo = Trim$(wc_conteudo)
                ' The line before Chassi is split at '/', and each half is kept only if it is a
                ' four-digit number, so '2020/2021' gives anofab 2020 and anomod 2021.
                wc_sub_conteudo = conteudo_linha_antestexto(wc_conteudo, "/", True)
                wc_sub_conteudo = Trim$(wc_sub_conteudo)
                If IsNumeric(wc_sub_conteudo) Then
                    If Len(wc_sub_conteudo) = 4 Then wr_row_proposta.Item("anofab") = wc_sub_conteudo
                End If
                wc_sub_conteudo = conteudo_linha_apostexto(wc_conteudo, "/")
                wc_sub_conteudo = Trim$(wc_sub_conteudo)
                If IsNumeric(wc_sub_conteudo) Then
                    If Len(wc_sub_conteudo) = 4 Then wr_row_proposta.Item("anomod") = wc_sub_conteudo
                End If
            End If


            ' The fuel code is decided from the description in stImporta, not from TextBox1;
            ' without 'FLEX' the column is left unset.
            If verificar_texto_existe_string(VariaveisPublicas.stImporta.descricaoseguro, "FLEX") Then
                wr_row_proposta.Item("combustivel") = 8
            End If

            wr_row_proposta.Item("zerovf") = False
            wi_linha = verifica_linha_texto(TextBox1, "Zero KM")
            If wi_linha <> 0 Then
                wc_conteudo = conteudo_linha(TextBox1, wi_linha + 1)
                wc_conteudo = UCase$(Trim$(wc_conteudo))
                ' Any answer starting with S, in either case since it is upper-cased first, counts
                ' as true; anything else keeps the False default.
                If Mid$(wc_conteudo, 1, 1) = "S" Then wr_row_proposta.Item("zerovf") = True
            End If

            ' These columns are not read from the text and always receive these fixed values.
            wr_row_proposta.Item("kitgas") = 1
            wr_row_proposta.Item("blindadovf") = False
            wr_row_proposta.Item("tipofranquia") = 1
            wr_row_proposta.Item("vlfranquia") = 0
            wr_row_proposta.Item("tipouso") = "PARTICULAR"
            wr_row_proposta.Item("rastreador") = 1

            wr_row_proposta = Nothing

            'Montar as coberturas
            wi_linha = verifica_linha_texto(TextBox1, "COBERTURAS CONTRATADAS")
            If wi_linha <> 0 Then
                wc_texto = ""
                ' Ten lines from the header onward are joined with spaces so the section can be
                ' cut between 'COBERTURAS CONTRATADAS' and 'DADOS DO PERFIL' even when it spans
                ' lines; anything past the tenth line is not seen.
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 0)
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 1)
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 2)
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 3)
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 4)
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 5)
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 6)
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 7)
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 8)
                wc_texto = wc_texto + " " + conteudo_linha(TextBox1, wi_linha + 9)
                wc_texto = conteudo_linha_entretexto(wc_texto, "COBERTURAS CONTRATADAS", "DADOS DO PERFIL")
                ' id_importacao is 1 when 'Colisão/Danos' is listed and 3 otherwise.
                If verificar_texto_existe_string(wc_texto, "Colisão/Danos") Then
                    wi_coluna = 1
                Else
                    wi_coluna = 3
                End If

                ' The value is the last block before 'V.M.R', reduced with
                ' conteudo_linha_enquanto_cadeia against digits, dot and comma; a coberturas row
                ' is added only when something remains, and the value is stored as text.
                wc_sub_conteudo = conteudo_linha_antestexto(wc_texto, "V.M.R", True)
                wc_sub_conteudo = Trim$(wc_sub_conteudo)
                wc_sub_conteudo = ultimo_bloco(wc_sub_conteudo)
                wc_sub_conteudo = conteudo_linha_enquanto_cadeia(wc_sub_conteudo, "01234567890.,")
                If wc_sub_conteudo <> "" Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = wi_coluna
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wc_sub_conteudo
                End If

            End If

            ' confirma is set only after every step above has run without an exception.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Any exception yields False, and rows already added to the dataset stay there.
            Return False
        End Try
    End Function


    Public Function carregar_financeiro_04952() As Boolean
        Try
            Dim wi_linha As Integer
            Dim wi_coluna As Integer
            Dim wc_linha As String
            Dim wc_conteudo As String
            Dim wc_sub_conteudo As String
            Dim wc_celula As String

            Dim wn_iof As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wi_formapagto As Integer
            Dim wc_formapag As String
            Dim wc_codbandeira As String
            Dim wc_cartao As String
            Dim wc_validade As String
            Dim wn_diavenc As String

            ' Falls back to today when the VIGÊNCIA line is missing or the last block of the line
            ' after it is not a date.
            Dim wd_iniciovigencia As Date = Today


            wi_linha = verifica_linha_texto(TextBox1, "VIGÊNCIA")
            If wi_linha <> 0 Then
                wc_conteudo = conteudo_linha(TextBox1, wi_linha + 1)
                wc_sub_conteudo = ultimo_bloco(wc_conteudo)
                If IsDate(wc_sub_conteudo) Then wd_iniciovigencia = wc_sub_conteudo
            End If


            ' The first and the later installments both use form 3 here, so each parcelas row
            ' takes the Case 3 branch, which writes no extra columns.
            Dim wi_formapga As Integer = 3
            Dim wi_formapgp As Integer = 3
            Dim wi_qtd_parcelas As Integer = 1
            Dim wn_vlparcela As Single = 0

            wi_linha = verifica_linha_texto(TextBox1, "DEMONSTRATIVO DO PRÊMIO")
            ' Every premium value below is read at a fixed offset from this header, so without it
            ' the function returns False before adding any row.
            If wi_linha = 0 Then Return False

            ' The count is at +13 when that line holds the number itself, or at +14 when +13 is
            ' the 'No Parcelas' or 'Nº Parcelas' label or any line containing PARCELAS; it is used
            ' only if numeric and at most 12, otherwise one installment is assumed.
            wc_conteudo = conteudo_linha(TextBox1, wi_linha + 13)
            wc_conteudo = Trim$(wc_conteudo)
            If wc_conteudo <> "" Then
                If wc_conteudo = "No Parcelas" Or wc_conteudo = "Nº Parcelas" Then
                    wc_conteudo = conteudo_linha(TextBox1, wi_linha + 14)
                    wc_conteudo = Trim$(wc_conteudo)
                Else
                    wc_conteudo = UCase$(wc_conteudo)
                    If verificar_texto_existe_string(wc_conteudo, "PARCELAS") Then
                        wc_conteudo = conteudo_linha(TextBox1, wi_linha + 14)
                        wc_conteudo = Trim$(wc_conteudo)
                    End If
                End If

                If IsNumeric(wc_conteudo) Then
                    If Val(wc_conteudo) <= 12 Then wi_qtd_parcelas = CInt(wc_conteudo)
                End If
            End If

            ' The installment value follows the same pattern: +15, or +16 when +15 is the 'Valor
            ' da Parcela' label; non-numeric text leaves 0.
            wc_conteudo = conteudo_linha(TextBox1, wi_linha + 15)
            wc_conteudo = Trim$(wc_conteudo)
            If wc_conteudo = "Valor da Parcela" Then
                wc_conteudo = conteudo_linha(TextBox1, wi_linha + 16)
                wc_conteudo = Trim$(wc_conteudo)
            End If
            If IsNumeric(wc_conteudo) Then wn_vlparcela = CSng(wc_conteudo)


            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
            Dim wr_row As DataRow = VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0)
            wr_row.Item("tipomovimento") = 1
            wr_row.Item("qtdparcelas") = wi_qtd_parcelas
            wr_row = Nothing

            Dim wn_premiototal As Single = Math.Round(wi_qtd_parcelas * wn_vlparcela, 2)

            ' The loop bound is read back from the cab_parcelas row 0, which equals
            ' wi_qtd_parcelas when that table started empty.
            For i As Integer = 1 To VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Add()
                Dim wr_parcela As DataRow = VariaveisPublicas.dsImportaMemoria.parcelas.Rows(VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Count - 1)

                Dim wi_formapag As Integer = IIf(i = 1, wi_formapga, wi_formapgp)
                ' Due dates step by whole months from the start date, so three installments
                ' starting on day 10 of a month fall on day 10 of that month and the next two;
                ' AddMonths clamps to month end, so a start on the 31st gives the 30th in 30-day
                ' months.
                Dim wd_vencimento As Date = IIf(i = 1, wd_iniciovigencia, wd_iniciovigencia.AddMonths(i - 1))

                ' Every installment receives the same value, with no rounding difference spread
                ' over them.
                wr_parcela.Item("valor") = wn_vlparcela
                wr_parcela.Item("vencimento") = wd_vencimento
                wr_parcela.Item("id_formapag") = wi_formapag
                Select Case wi_formapag
                    Case 1
                        'Conta Corrente
                        wr_parcela.Item("codbanco") = wc_banco
                        wr_parcela.Item("agencia") = wc_agencia
                        wr_parcela.Item("conta") = wc_conta
                        wr_parcela.Item("pessoa") = wc_pessoa
                        wr_parcela.Item("cpfcnpj") = wc_cpfcnpj
                    Case 3
                        'Boleto Bancário
                    Case 5
                        'Cartão
                        wr_parcela.Item("codbandeira") = 1
                        wr_parcela.Item("ncartao") = ""
                        wr_parcela.Item("validadecartao") = ""
                End Select
                wr_parcela = Nothing
            Next

            Dim wi_remessa As Integer = 1

            VariaveisPublicas.dsImportaMemoria.premios.Rows.Add()
            Dim wr_pr As DataRow = VariaveisPublicas.dsImportaMemoria.premios.Rows(0)
            wr_pr.Item("adicional") = 0

            ' Within the premium block, +2 holds premioliquido, +4 adicional and +6 iof; each
            ' keeps 0 when its line is non-numeric or exactly '0,00'.
            wc_conteudo = conteudo_linha(TextBox1, wi_linha + 4)
            wc_conteudo = Trim$(wc_conteudo)
            If IsNumeric(wc_conteudo) Then
                If wc_conteudo <> "0,00" Then wr_pr.Item("adicional") = CSng(wc_conteudo)
            End If

            wr_pr.Item("custoapolice") = 0

            wr_pr.Item("premioliquido") = 0
            wc_conteudo = conteudo_linha(TextBox1, wi_linha + 2)
            wc_conteudo = Trim$(wc_conteudo)
            If IsNumeric(wc_conteudo) Then
                ' Unlike adicional, which goes through CSng, premioliquido and iof are stored as
                ' trimmed text.
                If wc_conteudo <> "0,00" Then wr_pr.Item("premioliquido") = Trim$(wc_conteudo)
            End If

            wr_pr.Item("iof") = 0
            wc_conteudo = conteudo_linha(TextBox1, wi_linha + 6)
            wc_conteudo = Trim$(wc_conteudo)
            If IsNumeric(wc_conteudo) Then
                If wc_conteudo <> "0,00" Then wr_pr.Item("iof") = Trim$(wc_conteudo)
            End If

            wr_pr.Item("descontocorretor") = 0
            wr_pr = Nothing

            ' AcceptChanges marks the premios rows as Unchanged; the other tables filled here keep
            ' their Added state.
            VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()
            VariaveisPublicas.stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it without running any import.
        Dispose()
    End Sub


    ''' <summary>
    ''' True when characters 4 to 7 are numeric, or when character 4 and characters 6 to 7 are,
    ''' which allows a letter in position 5: 'ABC1234' passes the first test and 'ABC1D23' the
    ''' second.
    ''' </summary>
    Public Function verifica_placa_no_padrao(wc_placa As String) As Boolean
        verifica_placa_no_padrao = False
        If IsNumeric(Mid$(wc_placa, 4, 4)) Then
            verifica_placa_no_padrao = True
        Else
            If IsNumeric(Mid$(wc_placa, 4, 1)) And IsNumeric(Mid$(wc_placa, 6, 2)) Then
                verifica_placa_no_padrao = True
            End If
        End If
    End Function

    ''' <summary>
    ''' Same check on a suffix alone: all-numeric text passes, or a digit at position 1 with digits
    ''' at 3 to 4, so '1234' and '1D23' both pass.
    ''' </summary>
    Public Function verifica_sulfixo_placa_no_padrao(wc_placa As String) As Boolean
        verifica_sulfixo_placa_no_padrao = False
        If IsNumeric(wc_placa) Then
            verifica_sulfixo_placa_no_padrao = True
        Else
            If IsNumeric(Mid$(wc_placa, 1, 1)) And IsNumeric(Mid$(wc_placa, 3, 2)) Then
                verifica_sulfixo_placa_no_padrao = True
            End If
        End If
    End Function


    ''' <summary>
    ''' Steps back from days 29, 30 or 31 until IsDate accepts day/month/year, always trying the
    ''' lower day first even when the given day exists; day '31', month '02' in a non-leap year
    ''' rejects 30 and 29 and returns the 28th. Any other day, or no valid candidate, returns today.
    ''' </summary>
    Public Function retorna_data_melhor_dia(wc_dia As String, wc_mes As String, wc_ano As String) As Date
        retorna_data_melhor_dia = Today
        Dim wd_data As String

        If wc_dia = "29" Then
            wd_data = "28/" + wc_mes + "/" + wc_ano
            If IsDate(wd_data) Then retorna_data_melhor_dia = wd_data
        End If

        If wc_dia = "30" Then
            wd_data = "29/" + wc_mes + "/" + wc_ano
            If IsDate(wd_data) Then
                retorna_data_melhor_dia = wd_data
            Else
                wd_data = "28/" + wc_mes + "/" + wc_ano
                If IsDate(wd_data) Then retorna_data_melhor_dia = wd_data
            End If
        End If

        If wc_dia = "31" Then

            wd_data = "30/" + wc_mes + "/" + wc_ano
            If IsDate(wd_data) Then
                retorna_data_melhor_dia = wd_data
            Else
                wd_data = "29/" + wc_mes + "/" + wc_ano
                If IsDate(wd_data) Then
                    retorna_data_melhor_dia = wd_data
                Else
                    wd_data = "28/" + wc_mes + "/" + wc_ano
                    If IsDate(wd_data) Then retorna_data_melhor_dia = wd_data
                End If
            End If

        End If

    End Function


    ''' <summary>
    ''' Counts down from the given day until IsDate accepts day/month/year, with the day formatted
    ''' by Rotinas.strzeron; day '31' with month '04' rejects 31 and returns the 30th, while a day
    ''' of 0 or non-numeric text skips the loop and returns today.
    ''' </summary>
    Public Function retorna_data_melhor_dia_variacao(wc_dia As String, wc_mes As String, wc_ano As String) As Date
        retorna_data_melhor_dia_variacao = Today
        Dim wi_melhordia As Integer
        Dim wc_melhordia As String
        Dim wd_data As String

        wi_melhordia = Val(wc_dia)
        wc_melhordia = ""

        Do While wi_melhordia > 0
            wc_melhordia = Rotinas.strzeron(wi_melhordia, 2)

            wd_data = wc_melhordia + "/" + wc_mes + "/" + wc_ano
            If IsDate(wd_data) Then
                retorna_data_melhor_dia_variacao = wd_data
                Exit Do
            End If
            wi_melhordia = wi_melhordia - 1
        Loop

    End Function

End Class
