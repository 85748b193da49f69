' Reads the proposal text in TextBox1 and fills the in-memory import dataset with a payment header
' row, one installment row per parcel and one premium row. Each value is found by locating a
' labelled line with verifica_linha_texto and reading that line or a nearby one, by block position
' or by a character filter. A value is stored only when IsNumeric or IsDate accepts it, so
' unreadable fields keep their defaults. The payment code read from the header picks which Select
' Case branch fills every installment.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports System.Drawing.Imaging
Imports Google.Apis.Util.Store

Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Services
Imports DevExpress.XtraEditors.Mask.Design
Partial Public Class frmImportaProposta
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True and sets stImporta.confirma only when every step finishes. Rows added before an
    ''' exception stay in the dataset even though False is returned.
    ''' </summary>
    Public Function carregar_financeiro_05355() As Boolean
        Try

            Dim k As Integer
            Dim wlinha As Integer
            Dim metodo_pagamento As String = ""
            Dim vvalor As String
            Dim vblocos As String
            Dim v_id_formapag As String
            Dim vdia As String
            Dim wn As Integer
            Dim wt As String
            Dim wiofpadrao As Single = frmFinanceiroSeguroPL.wn_iofpadrao
            Dim wsoma_iof As Single = 0
            Dim wsoma_custoapolice As Single = 0
            Dim vdecimal As String = ""
            Dim vmes As String = ""
            Dim vano As String = ""

            Dim Wrenovacao As String = ""
            ' Defaults to the current day, so boleto due dates count from today when no quote date
            ' is found.
            Dim wdatabase As Date = Today

            'DATA DA COTAÇÃO
            k = verifica_linha_texto(TextBox1, "DO DIA")
            If k <> 0 Then
                ' The date is read two lines below the label, keeping only digits and slashes, and
                ' replaces the default only if IsDate accepts it.
                vblocos = conteudo_linha_caracteres_validos(TextBox1, k + 2, "0123456789/")
                If IsDate(vblocos) Then
                    wdatabase = vblocos
                End If
            End If

            ' A document without the payment-code line falls into the "21" debit branch.
            v_id_formapag = "21"

            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' Rows(0) is the row just added only when cab_parcelas starts empty. The same holds
            ' for premios below.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1

                k = verifica_linha_texto(TextBox1, "Código Forma de Pagamento")
                If k <> 0 Then
                    ' On the line after the label, block 1 is the payment code and block 2 the
                    ' installment count. For example, "52 4 ..." gives code "52" and four parcels,
                    ' while non-numeric blocks keep the defaults 1 and "21".
                    vblocos = my_trim(conteudo_linha(TextBox1, k + 1))
                    vdecimal = bloco_da_linha(vblocos, 2)
                    If IsNumeric(vdecimal) Then
                        .Item("qtdparcelas") = vdecimal
                    End If

                    vdecimal = bloco_da_linha(vblocos, 1)
                    If IsNumeric(vdecimal) Then
                        v_id_formapag = vdecimal
                    End If

                End If


            End With

            ' Boleto rows are read at wlinha + j. That starts below the "Parcela Tipo" line, or
            ' nine lines below the payment-code label when that text is absent.
            If v_id_formapag = "52" Then
                wlinha = verifica_linha_texto(TextBox1, "Parcela Tipo")
                If wlinha = 0 Then
                    wlinha = k + 9
                End If
            End If


            ' k still holds the payment-code line inside this loop and is reused only after it. A
            ' count of zero adds no installment rows.
            For j As Integer = 1 To dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)

                    Select Case v_id_formapag

                        Case "97"  'CARTAO DE CREDITO
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5

                            ' The Integer k converts to True only when nonzero, so nothing is read
                            ' when the payment-code label was not found.
                            If k Then

                                'INFORMAÇÕES DO CARTÃO
                                wlinha = verifica_linha_texto(TextBox1, "Porto Print Windows - Auto( Versão")
                                If wlinha Then
                                    ' The card number comes from fixed columns 30 to 45 of the
                                    ' line after the header. It is read only when that trimmed
                                    ' line has at least 50 characters and starts with "4", and it
                                    ' is written as four dotted groups of four digits.
                                    vblocos = my_trim(conteudo_linha(TextBox1, wlinha + 1))
                                    If Len(vblocos) >= 50 Then
                                        vblocos = Mid(vblocos, 30, 16)
                                        If Mid(vblocos, 1, 1) = "4" Then
                                            .Item("ncartao") = Mid(vblocos, 1, 4) & "." & Mid(vblocos, 5, 4) & "." & Mid(vblocos, 9, 4) & "." & Mid(vblocos, 13, 4)
                                        End If
                                    End If
                                End If


                                vblocos = my_trim(conteudo_linha(TextBox1, k + 1))
                                ' The first installment takes the numeric run after "Visa". Every
                                ' later installment runs the reverse scan twice over the same
                                ' line, so all of them get one identical value.
                                If j = 1 Then
                                    vblocos = my_trim(conteudo_linha_apostexto(vblocos, "Visa"))
                                    vblocos = conteudo_linha_enquanto_cadeia(vblocos, "0123456789,.")
                                Else
                                    vblocos = conteudo_linha_enquanto_cadeia_inverso(vblocos, "0123456789,.")
                                    vblocos = conteudo_linha_enquanto_cadeia_inverso(vblocos, "0123456789,.")
                                End If

                                If IsNumeric(vblocos) Then
                                    .Item("valor") = vblocos
                                End If
                            End If

                        Case "52"  'BOLETO BANCÁRIO
                            .Item("id_formapag") = 1

                            If k Then

                                ' Each boleto installment has its own line. Block 3 is the due day
                                ' or "-", and block 4 is the amount.
                                vblocos = conteudo_linha(TextBox1, wlinha + j)
                                vblocos = my_trim(vblocos)
                                'DATA VENCIMENTO 
                                vdecimal = my_trim(bloco_da_linha(vblocos, 3))
                                ' "-" keeps the current base date. Otherwise the base date moves
                                ' forward one month before the day is applied, and this shift
                                ' accumulates across installments.
                                If vdecimal = "-" Then
                                    .Item("vencimento") = wdatabase
                                Else
                                    wdatabase = wdatabase.AddMonths(1)
                                    vdia = vdecimal
                                    vmes = Rotinas.strzeron(Month(wdatabase), 2)
                                    vano = Rotinas.strzeron(Year(wdatabase), 4)
                                    Wrenovacao = vdia & "/" & vmes & "/" & vano
                                    If IsDate(Wrenovacao) Then
                                        .Item("vencimento") = CDate(Wrenovacao)
                                    Else
                                        ' A day that does not exist in that month fails IsDate,
                                        ' for example 31 in a 30-day month.
                                        ' retorna_data_melhor_dia then chooses the date.
                                        .Item("vencimento") = retorna_data_melhor_dia(vdia, vmes, vano)
                                    End If
                                End If
                                'VENCIMENTO
                                vdecimal = my_trim(bloco_da_linha(vblocos, 4))
                                If IsNumeric(vdecimal) Then
                                    .Item("valor") = vdecimal
                                End If


                                ' The account data comes from the shared wc_ fields that the
                                ' helper fills. They are copied only when the helper returns True.
                                If extrair_dados_conta_05886(vblocos) Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If


                            End If


                        Case "21", "25"  'DEBITO EM CONTA

                            .Item("id_formapag") = 3

                            ' Every debit installment reads the same line, from the text after
                            ' "parcela:". The first installment takes block 2 and later ones take
                            ' block 3.
                            vblocos = conteudo_linha(TextBox1, k + 1)
                            vblocos = my_trim(conteudo_linha_apostexto(vblocos, "parcela:"))
                            If j = 1 Then
                                vvalor = bloco_da_linha(vblocos, 2)
                            Else
                                vvalor = bloco_da_linha(vblocos, 3)
                            End If
                            If IsNumeric(vvalor) Then
                                .Item("valor") = vvalor
                            End If
                            vvalor = conteudo_linha_enquanto_cadeia(vblocos, "0123456789/")


                            ' The leading digits and slashes give the first due date, and
                            ' installment j falls j - 1 months after it. For example, installment
                            ' 3 is due two months after the first.
                            If IsDate(vvalor) Then
                                wdatabase = vvalor
                                .Item("vencimento") = wdatabase.AddMonths(j - 1)

                            End If


                        Case Else
                            ' Any other code only sets the payment form. No value or due date is
                            ' filled.
                            .Item("id_formapag") = 3  'DEBITO EM CONTA
                    End Select

                End With
            Next

            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                'JUROS NAS PARCELAS
                .Item("adicional") = 0
                k = verifica_linha_texto(TextBox1, "Parcelas (R$) Juros")
                If k <> 0 Then
                    ' The interest amount is taken with the same double reverse scan used for
                    ' later card installments.
                    vblocos = my_trim(conteudo_linha(TextBox1, k + 1))
                    vblocos = conteudo_linha_enquanto_cadeia_inverso(vblocos, "0123456789,.")
                    vblocos = conteudo_linha_enquanto_cadeia_inverso(vblocos, "0123456789,.")

                    If IsNumeric(vblocos) Then
                        .Item("adicional") = my_trim(vblocos)
                    End If
                End If

                .Item("premioliquido") = 0
                k = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If k <> 0 Then
                    ' The net premium sits on the label's own line, after the label text.
                    vblocos = my_trim(conteudo_linha(TextBox1, k))
                    vblocos = my_trim(conteudo_linha_apostexto(vblocos, "Prêmio Líquido Total"))
                    If IsNumeric(vblocos) Then
                        .Item("premioliquido") = vblocos
                    End If
                End If

                .Item("iof") = 0
                .Item("custoapolice") = 0
                k = verifica_linha_texto(TextBox1, "I.O.F.")
                If k <> 0 Then
                    vblocos = my_trim(conteudo_linha(TextBox1, k))
                    vblocos = my_trim(conteudo_linha_apostexto(vblocos, "I.O.F."))
                    If IsNumeric(vblocos) Then
                        .Item("iof") = vblocos
                    End If
                    ' The policy cost is the whole line just above the IOF label. It is kept only
                    ' when that entire trimmed line is numeric.
                    vblocos = my_trim(conteudo_linha(TextBox1, k - 1))
                    If IsNumeric(vblocos) Then
                        .Item("custoapolice") = vblocos
                    End If
                End If

                .Item("descontocorretor") = 0
                k = verifica_linha_texto(TextBox1, "01-Desconto Emissão Especial")
                If k <> 0 Then
                    vblocos = conteudo_linha(TextBox1, k)
                    vdecimal = conteudo_linha_apostexto(vblocos, "01-Desconto Emissão Especial")
                    vdecimal = my_trim(vdecimal)
                    ' Only digits, dots and commas from the text after the label are kept before
                    ' the numeric check.
                    vblocos = conteudo_string_caracteres_validos(vdecimal, "0123456789.,")
                    If IsNumeric(vblocos) Then
                        .Item("descontocorretor") = my_trim(vblocos)
                    End If
                End If
            End With

            ' Only premios is accepted here. The header and installment rows keep their added
            ' state.
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True
            Return True

        Catch ex As Exception

            ' The exception is discarded, and stImporta.confirma is left unchanged.
            Return False

        End Try

    End Function

End Class
