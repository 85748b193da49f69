' Builds a printed mail-merge letter report and opens its preview. gerar_cartas_impressas walks
' the mailing table and adds one Cartas row per selected entry to a dataset bound to the rptCarta
' report. Each row gets a client block built by monta_campos_selecionados_cliente and signer and
' contact fields taken from the parameters table or the producers table. After the loop, settings
' that apply to every letter are copied onto the report controls from the shared stMail settings
' and the first parameters row, with the body text passed through alterar_texto_link_carta. stMail
' must be filled and tbParametros must have a row before the call.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports DevExpress.XtraPrinting

Module MalaDireta
#Region "MÓDULO DE IMPRESSÃO"
    ''' <summary>
    ''' Returns True on every path that completes; only the logo load is guarded, so a failed
    ''' conversion or lookup raises out of the function. wc_campoprodutor names the tbMala column
    ''' that holds the producer code, and wd_data is the date printed on each letter.
    ''' </summary>
    Public Function gerar_cartas_impressas(tbMala As DataTable,
                                           tbParametros As DataTable,
                                           tbProdutores As DataTable,
                                           tbCampos As DataTable,
                                           tbSeguradoras As DataTable,
                                           tbRamos As DataTable,
                                           tbFormapag As DataTable,
                                           wc_campoprodutor As String,
                                           wd_data As Date) As Boolean
        ''Exibir cartas na forma impressa a partir da tabela principal de mala direta
        Dim wn_incidicemala As Integer
        Dim tbExportar As New rptCarta

        Dim dsImpressao As New dsImp
        ' The dataset is bound before any rows are added; because it is the same object, rows
        ' appended in the loop are what the preview shows.
        tbExportar.DataSource = dsImpressao
        dsImpressao.Cartas.Rows.Clear()

        For wn_incidicemala = 0 To tbMala.Rows.Count - 1
            ' Only rows whose "ok" column is True become letters; all other rows are skipped.
            If tbMala.Rows(wn_incidicemala)("ok") = True Then
                ' Add() with no values appends a row with default values, and the row at index
                ' Count - 1 is that new row, which the following lines fill.
                dsImpressao.Cartas.Rows.Add()
                Dim drLinha As DataRow = dsImpressao.Cartas.Rows(dsImpressao.Cartas.Rows.Count - 1)

                ''loop no dataset de campos a serem exibidos
                drLinha("cliente") = monta_campos_selecionados_cliente(tbMala,
                                                                       tbCampos,
                                                                       wn_incidicemala,
                                                                       tbSeguradoras,
                                                                       tbRamos,
                                                                       tbFormapag)

                ' The date line is the parameters city, a comma and a space, then format_data of
                ' wd_data, and it is the same for every letter in the run.
                drLinha("datacarta") = tbParametros.Rows(0)("cidade") & ", " & format_data(wd_data)
                ' With tiporemetente 1 the agency signs every letter. Phone and email get their
                ' "Fones: " or "Email: " label only when the trimmed value is not empty, so no
                ' bare label is printed.
                If stMail.tiporemetente = 1 Then ''produtor da corretora no final
                    drLinha("Produtor") = ""
                    drLinha("FoneProdutor") = IIf(Trim(tbParametros.Rows(0)("fones")) <> "", "Fones: " & Trim(tbParametros.Rows(0)("fones")), "")
                    drLinha("EMAILPRODUTOR") = IIf(Trim(tbParametros.Rows(0)("email")) <> "", "Email: " & Trim(tbParametros.Rows(0)("email")), "")
                    drLinha("nomeassina") = tbParametros.Rows(0)("nome")
                Else ''produtor do cliente assina ou ASSINATURA INTERNA
                    ' When the producer lookup by codprod returns True for the "corretora" column,
                    ' the agency data are used exactly as in the tiporemetente 1 branch. CInt
                    ' fails if the producer column is DBNull.
                    If find_dataset_boolean(tbProdutores,
                                            "codprod",
                                            "corretora",
                                            CInt(tbMala.Rows(wn_incidicemala)(wc_campoprodutor))) = True Then
                        drLinha("Produtor") = ""
                        drLinha("FoneProdutor") = IIf(Trim(tbParametros.Rows(0)("fones")) <> "", "Fones: " & Trim(tbParametros.Rows(0)("fones")), "")
                        drLinha("EMAILPRODUTOR") = IIf(Trim(tbParametros.Rows(0)("email")) <> "", "Email: " & Trim(tbParametros.Rows(0)("email")), "")
                        drLinha("nomeassina") = tbParametros.Rows(0)("nome")
                    Else
                        ' In this branch the producer's nomeemail fills both Produtor and
                        ' nomeassina. produtorassina is then reused to hold the phones and the
                        ' email from two more lookups on the same code.
                        Dim produtorassina As String = find_dataset(tbProdutores,
                                                                    "codprod",
                                                                    "nomeemail",
                                                                    CInt(tbMala.Rows(wn_incidicemala)(wc_campoprodutor)))
                        drLinha("Produtor") = produtorassina
                        drLinha("nomeassina") = produtorassina
                        produtorassina = find_dataset(tbProdutores,
                                                      "codprod",
                                                      "fones",
                                                      CInt(tbMala.Rows(wn_incidicemala)(wc_campoprodutor)))
                        ' Unlike the agency branch, this value is not trimmed, so a phone made
                        ' only of spaces still gets the "Fones: " label.
                        drLinha("FoneProdutor") = IIf(produtorassina <> "", "Fones: " & produtorassina, "")
                        produtorassina = find_dataset(tbProdutores,
                                                      "codprod",
                                                      "email",
                                                      CInt(tbMala.Rows(wn_incidicemala)(wc_campoprodutor)))
                        drLinha("EMAILPRODUTOR") = IIf(produtorassina <> "", "Email: " & produtorassina, "")
                    End If
                End If

            End If
        Next

        ' These settings are set once on the report and so are shared by every letter: title, body
        ' text and visibility of the signature line.
        With tbExportar
            .lblTitulo.Text = stMail.textotitulo
            .celCarta.Text = alterar_texto_link_carta(stMail.texto)
            .linAssinatura.Visible = stMail.exibirassinatura
            ' Any failure while reading the logo bytes or decoding the image is ignored, and the
            ' report is produced without the logo being set here. The MemoryStream stays open,
            ' which Image.FromStream needs for the life of the image.
            Try
                Dim imagem As Byte() = tbParametros.Rows(0)("logo_imp")
                Dim ms As New MemoryStream(imagem)
                .pctLogo.Image = Image.FromStream(ms)
            Catch ex As Exception

            End Try
            .celCorretora.Visible = True
            .lblCorretora.Text = tbParametros.Rows(0)("nome")
            ' Trim only removes outer spaces. For example, "Rua", "A", "10" and an empty
            ' complemento give "Rua A 10", but an empty middle part leaves a double space inside
            ' the address.
            .lblEndereco.Text = Trim(tbParametros.Rows(0)("tipologradouro") & " " & tbParametros.Rows(0)("logradouro") & " " & tbParametros.Rows(0)("numero") & " " & tbParametros.Rows(0)("complemento"))
            .lblCidade.Text = tbParametros.Rows(0)("Cidade") & " - " & tbParametros.Rows(0)("estado") & " - " & tbParametros.Rows(0)("cep")
            If tbParametros.Rows(0)("website") <> "" Then
                .lblSite.Text = "Site: " & tbParametros.Rows(0)("website")
            Else
                .lblSite.Text = ""
            End If
        End With

        ''cabeçalho com dados da corretora
        If stMail.exibircabecalho = False Then
            tbExportar.tabCorretora.Visible = False
            tbExportar.TopMargin.HeightF = 200
            tbExportar.Detail.HeightF = 2260
        Else
            tbExportar.tabCorretora.Visible = True
            tbExportar.TopMargin.HeightF = 80
            tbExportar.Detail.HeightF = 2380
        End If

        ''de acordo com o alinhamento de texto escolhido, forçar
        Select Case stMail.alinhamento
            Case "E"
                tbExportar.celCarta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
            Case "C"
                tbExportar.celCarta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
            Case "D"
                tbExportar.celCarta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
            Case "J"
                tbExportar.celCarta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        End Select

        tbExportar.ShowPreview()
        Return True
    End Function

    ''' <summary>
    ''' Builds the client block by walking tbCampos in row order and appending one vbCrLf-terminated
    ''' line for each known codigo. Codes that match no case add nothing, and an empty tbCampos
    ''' gives "". Each code reads its own tbMala columns, so tbMala must contain the columns used by
    ''' every code that was selected.
    ''' </summary>
    Public Function monta_campos_selecionados_cliente(tbMala As DataTable,
                                                      tbCampos As DataTable,
                                                      wn_incidicemala As Integer,
                                                      tbSeguradoras As DataTable,
                                                      tbRamos As DataTable,
                                                      tbFormapag As DataTable) As String
        ''Retorna a string de campos selecionados para serem exibidos no cliente
        Dim destexto As String = ""
        Dim wn_indicecampos As Integer
        Dim wd_data As Date
        For wn_indicecampos = 0 To tbCampos.Rows.Count - 1
            With tbCampos.Rows(wn_indicecampos)
                Select Case .Item("codigo")
                    Case 201 ''CLIENTE: '
                        ' The name is printed alone, with no label, as the first line of the
                        ' block.
                        destexto = destexto & tbMala.Rows(wn_incidicemala)("nome") & vbCrLf
                    Case 202 ''VENCIMENTO CNH: '
                        ' This case has no IsDate check, unlike 203, so a null or invalid
                        ' cnh_validade raises an exception.
                        destexto = destexto & "VENCIMENTO CNH: " & format_data(CDate(tbMala.Rows(wn_incidicemala)("cnh_validade"))) & vbCrLf
                    Case 203 ''ANIVERSÁRIO: '
                        ''Trata-se apenas de dia/mes
                        If IsDate(tbMala.Rows(wn_incidicemala)("nascimento")) Then
                            wd_data = CDate(tbMala.Rows(wn_incidicemala)("nascimento"))
                            ' The year is dropped. For a birth date of 7 March, day 7 and month 3
                            ' are each passed to strzeron with width 2 and joined with "/".
                            destexto = destexto & "ANIVERSÁRIO: " & strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & vbCrLf
                        End If
                    Case 301 ''SEGURADORA: '
                        destexto = destexto & tbMala.Rows(wn_incidicemala)("nome") & vbCrLf
                    Case 302 ''SEGURO: '
                        destexto = destexto & "SEGURO: " & tbMala.Rows(wn_incidicemala)("descricaoseguro") & vbCrLf
                    Case 303 ''SEGURADORA: '
                        ' The insurer code is turned into its description with find_dataset on
                        ' tbSeguradoras, keyed by "codigo".
                        destexto = destexto & "SEGURADORA: " & find_dataset(tbSeguradoras, "codigo", "descricao", CInt(tbMala.Rows(wn_incidicemala)("cod_seguradora"))) & vbCrLf
                    Case 304 ''RAMO: '
                        destexto = destexto & "RAMO: " & find_dataset(tbRamos, "codigo", "descricao", CInt(tbMala.Rows(wn_incidicemala)("cod_ramo"))) & vbCrLf
                    Case 305 ''FINAL DE VIGÊNCIA: '
                        destexto = destexto & "FINAL DE VIGÊNCIA: " & format_data(CDate(tbMala.Rows(wn_incidicemala)("dtfinalvig"))) & vbCrLf
                    Case 306 ''DATA DE EMISSÃO: '
                        destexto = destexto & "DATA DE EMISSÃO: " & format_data(CDate(tbMala.Rows(wn_incidicemala)("dtemissao"))) & vbCrLf
                    Case 307 ''NÚMERO DA APÓLICE: '
                        ' Case 307 skips the line when napolice is null or blank, while case 404
                        ' below appends it with no check.
                        If IsDBNull(tbMala.Rows(wn_incidicemala)("napolice")) = False Then
                            If Trim(tbMala.Rows(wn_incidicemala)("napolice")) <> "" Then
                                destexto = destexto & "NÚMERO DA APÓLICE: " & tbMala.Rows(wn_incidicemala)("napolice") & vbCrLf
                            End If
                        End If
                    Case 401 ''SEGURADA: '
                        destexto = destexto & tbMala.Rows(wn_incidicemala)("nome") & vbCrLf
                    Case 402 ''SEGURO: '
                        destexto = destexto & "SEGURO: " & tbMala.Rows(wn_incidicemala)("descricaoseguro") & vbCrLf
                    Case 403 ''SEGURADORA: '
                        destexto = destexto & "SEGURADORA: " & find_dataset(tbSeguradoras, "codigo", "descricao", CInt(tbMala.Rows(wn_incidicemala)("cod_seguradora"))) & vbCrLf
                    Case 404 ''NÚMERO DA APÓLICE: '
                        destexto = destexto & "NÚMERO DA APÓLICE: " & tbMala.Rows(wn_incidicemala)("napolice") & vbCrLf
                    Case 405 ''PLACA: '
                        ' The plate line is left out when the value is null, blank or a single
                        ' "-".
                        If IsDBNull(tbMala.Rows(wn_incidicemala)("placa")) = False Then
                            If Trim(tbMala.Rows(wn_incidicemala)("placa")) <> "" Then
                                If Trim(tbMala.Rows(wn_incidicemala)("placa")) <> "-" Then
                                    destexto = destexto & "PLACA: " & tbMala.Rows(wn_incidicemala)("placa") & vbCrLf
                                End If
                            End If
                        End If
                    Case 406 ''FINAL DE VIGÊNCIA: '
                        destexto = destexto & "FINAL DE VIGÊNCIA: " & format_data(CDate(tbMala.Rows(wn_incidicemala)("dtfinalvig"))) & vbCrLf
                    Case 407 ''DATA DE EMISSÃO: '
                        destexto = destexto & "DATA DE EMISSÃO: " & format_data(CDate(tbMala.Rows(wn_incidicemala)("dtemissao"))) & vbCrLf

                    Case 501 ''SEGURADA: '
                        destexto = destexto & tbMala.Rows(wn_incidicemala)("nome") & vbCrLf
                    Case 502 ''SEGURO: '
                        destexto = destexto & "SEGURO: " & tbMala.Rows(wn_incidicemala)("descricaoseguro") & vbCrLf
                    Case 503 ''SEGURADORA: '
                        destexto = destexto & "SEGURADORA: " & find_dataset(tbSeguradoras, "codigo", "descricao", CInt(tbMala.Rows(wn_incidicemala)("cod_seguradora"))) & vbCrLf
                    Case 504 ''RAMO: '
                        destexto = destexto & "RAMO: " & find_dataset(tbRamos, "codigo", "descricao", CInt(tbMala.Rows(wn_incidicemala)("cod_ramo"))) & vbCrLf
                    Case 505 ''NÚMERO DA PARCELA: '
                        destexto = destexto & "NÚMERO DA PARCELA: " & tbMala.Rows(wn_incidicemala)("nparcela") & vbCrLf
                    Case 506 ''FORMA DE PAGAMENTO: '
                        destexto = destexto & "FORMA DE PAGAMENTO: " & find_dataset(tbFormapag, "codigo", "descricao", CInt(tbMala.Rows(wn_incidicemala)("cod_formapagto"))) & vbCrLf
                    Case 507 ''VALOR DA PARCELA: '
                        ' "n2" formats with two decimals and the current culture's separators. For
                        ' example, 1234.5 gives "1.234,50" under pt-BR and "1,234.50" under en-US.
                        destexto = destexto & "VALOR DA PARCELA: " & Format(tbMala.Rows(wn_incidicemala)("valor"), "n2") & vbCrLf
                    Case 508 ''VENCIMENTO DA PARCELA: '
                        destexto = destexto & "VENCIMENTO DA PARCELA: " & format_data(CDate(tbMala.Rows(wn_incidicemala)("dtvencimento"))) & vbCrLf
                End Select
            End With
        Next

        Return destexto
    End Function
    ''' <summary>
    ''' Copies the text one character at a time. Each section enclosed by a pair of ¶ marks is
    ''' replaced by what conteudo_linha_antestexto returns for the text inside it, split at ":", and
    ''' the marks are removed. For example, "Olá ¶Nome:x¶!" becomes "Olá " plus the result for
    ''' "Nome:x" plus "!". Empty input returns "".
    ''' </summary>
    Public Function alterar_texto_link_carta(wc_texto As String) As String
        Dim wn_texto As Integer
        Dim temp As String = ""
        Dim temp1 As String = ""
        Dim posreferencia As Integer
        Dim inicio As Integer
        Dim wn_fim As Integer
        Dim wn_titulo As String = ""
        Dim wn_linha As String = ""
        Dim localtag As Boolean = False

        posreferencia = Len(wc_texto)
        inicio = 0
        wn_fim = 0
        For wn_texto = 1 To posreferencia
            If Mid(wc_texto, wn_texto, 1) = "¶" Then
                ' The first ¶ opens a section and the next one closes it. A ¶ that is never closed
                ' causes everything after it to be dropped, because inicio stays non-zero.
                If inicio = 0 Then
                    inicio = wn_texto
                Else
                    If wn_fim = 0 Then
                        wn_fim = wn_texto
                    End If
                End If
                If inicio <> 0 And wn_fim <> 0 Then
                    wn_linha = Mid(wc_texto, inicio + 1, wn_fim - inicio - 1)
                    wn_titulo = conteudo_linha_antestexto(wn_linha, ":", False)
                    temp1 = conteudo_linha_apostexto(wn_linha, ":")
                    wn_linha = wn_titulo
                    temp = temp & wn_linha
                    ' Resetting both markers lets the next ¶ open a new section.
                    inicio = 0 : wn_fim = 0
                End If
            Else
                ' Characters inside an open section are not copied here; they are reached only by
                ' the Mid call when the section closes.
                If inicio = 0 And wn_fim = 0 Then ''não é ¶, armazenar só partes do texto fora das linhas-tags
                    temp = temp & Mid(wc_texto, wn_texto, 1)
                End If
            End If
        Next
        Return temp
    End Function
#End Region


End Module
