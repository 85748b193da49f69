' Builds and previews a printed client record: the user first picks which insurance summary to
' include, then the client's full data is fetched from either a local service or a SOAP web
' client. The fetched rows are copied field by field into a dsRenovacoes dataset, with lookup
' codes turned into descriptions and multi-part values joined into display lines. Contact,
' account, card, relation, extra-field and insurance tables fill the report's sub-tables, and the
' public flags wl_contas and wl_cartoes decide whether accounts and cards are included. Finally an
' rptFichaCliente report is given the logo, relabelled for region and person type, bound to the
' dataset and previewed.
Imports DevExpress.XtraReports.UI

Module impressao_ficha
    ''' <summary>
    ''' Public flags that no code here assigns; they are only read below to decide whether bank
    ''' accounts and cards are copied into the report.
    ''' </summary>
    Public wl_contas, wl_cartoes As Boolean
    ''' <summary>
    ''' Returns False when the user cancels, when loading fails or throws, or when the server
    ''' returns empty tables; returns True once the preview has been opened.
    ''' </summary>
    Public Function imprimir_ficha_cliente(ByVal wn_codcli As Integer) As Boolean
        Dim ln_tipo_seguro As Integer

        ' retorno is reset before the dialog so that closing it without choosing a button still
        ' reads as 0 and cancels the print.
        VariaveisPublicas.stConfirma.retorno = 0
        VariaveisPublicas.stConfirma.titulo = "Impressão Seguros"
        VariaveisPublicas.stConfirma.corpo = "Deseja imprimir Resumo de Seguros na Ficha do Cliente ?"
        VariaveisPublicas.stConfirma.botao1 = "Apenas Seguros Ativos"
        VariaveisPublicas.stConfirma.botao2 = "Todos os Seguros"
        VariaveisPublicas.stConfirma.botao3 = "Não Imprimir Seguros"
        frmImpressaoFichaOpcoes.ShowDialog()
        If VariaveisPublicas.stConfirma.retorno = 0 Then Return False
        ' Maps the button to the insurance mode sent to the server: button 1 gives 1 (active
        ' only), button 2 gives 2 (all), and button 3 gives 0, which later skips the insurance
        ' section entirely.
        Select Case VariaveisPublicas.stConfirma.retorno
            Case 1
                ln_tipo_seguro = 1
            Case 2
                ln_tipo_seguro = 2
            Case 3
                ln_tipo_seguro = 0
        End Select

        Dim ds As New DataSet
        Dim dt_cliente, dt_relacao, dt_extra As New DataTable
        Dim ds_renovacoes As New dsRenovacoes

        ds.Tables.Clear()
        Try
            Call exibir_aguardando()
            ' Both branches call the same three service methods with the same arguments; only the
            ' transport differs, chosen by wc_tipoacesso being "D".
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ds = webservicelocal.dsCliente_fichacompleta(VariaveisPublicas.wc_wregcliente, wn_codcli, ln_tipo_seguro)
                dt_cliente = webservicelocal.dsCliente_relacaoimpficha(VariaveisPublicas.wc_wregcliente, wn_codcli)
                dt_extra = webservicelocal.dsCliente_camposimpficha(VariaveisPublicas.wc_wregcliente, wn_codcli)
            Else
                Dim client_web As New webSyteLio.ServiceSoapClient
                client_web = criar_obj_web(0)
                ds = client_web.dsCliente_fichacompleta(VariaveisPublicas.wc_wregcliente, wn_codcli, ln_tipo_seguro)
                dt_cliente = client_web.dsCliente_relacaoimpficha(VariaveisPublicas.wc_wregcliente, wn_codcli)
                dt_extra = client_web.dsCliente_camposimpficha(VariaveisPublicas.wc_wregcliente, wn_codcli)
            End If

            Call fechar_aguardando()

            ' A dataset with no tables means the full record did not load, so the function stops
            ' here instead of failing on the table lookups below.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Either the relations table or the extra-fields table coming back empty by tb_Vazia's
            ' test aborts the whole print with the same message.
            If tb_Vazia(dt_cliente) Or tb_Vazia(dt_extra) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

        ' Only the first row of "clientes" is used, since the record is for the single client code
        ' wn_codcli.
        Dim dr As DataRow = ds.Tables("clientes").Rows(0)

        ' The target clients table holds exactly one row, so every field below is written to index
        ' 0.
        ds_renovacoes.clientes.Rows.Add()
        ' With a client code, the name is prefixed by the trimmed code, e.g. codigocliente " 42 "
        ' gives "42 - " followed by the name; a blank code leaves the bare name.
        If Trim(dr("codigocliente")) = "" Then
            ds_renovacoes.clientes.Rows(0)("nome") = dr("nome")
        Else
            ds_renovacoes.clientes.Rows(0)("nome") = Trim(dr("codigocliente")) & " - " & dr("nome")
        End If
        ' Codes are passed through find_dataset along with the matching lookup table and its key
        ' and text columns; CInt runs outside the Try, so a null code raises an unhandled
        ' exception.
        ds_renovacoes.clientes.Rows(0)("pessoa") = find_dataset(ds.Tables("a_pessoa"), "codigo", "descricao", CInt(dr("codpessoa")))

        ' codpessoa 1 fills the individual's fields; any other value takes the company path, which
        ' reuses the same report columns for different data.
        If dr("codpessoa") = 1 Then
            ds_renovacoes.clientes.Rows(0)("cpf") = dr("cpf")
            ' Dates and CNH fields are written only when present, leaving the report cell empty
            ' instead of formatting a null.
            If IsDate(dr("nascimento")) Then
                ds_renovacoes.clientes.Rows(0)("nascimento") = format_data(dr("nascimento"))
            End If
            If Trim(dr("rg_numero")) <> "" Then
                ds_renovacoes.clientes.Rows(0)("documento") = Trim(find_dataset(ds.Tables("a_tipodoc"), "codigo", "descricao", CInt(dr("codtipodoc")))) & " " & dr("rg_numero")
            End If
            ds_renovacoes.clientes.Rows(0)("orgao") = dr("rg_orgao")
            If IsDate(dr("rg_data")) Then
                ds_renovacoes.clientes.Rows(0)("emissao") = format_data(dr("rg_data"))
            End If
            ds_renovacoes.clientes.Rows(0)("ecivil") = find_dataset(ds.Tables("a_ecivil"), "codigo", "descricao", CInt(dr("codecivil")))
            ds_renovacoes.clientes.Rows(0)("sexo") = find_dataset(ds.Tables("a_Sexo"), "codigo", "descricao", CInt(dr("codsexo")))
            If Not IsDBNull(dr("cnh_numero")) Then
                ds_renovacoes.clientes.Rows(0)("numerocnh") = Trim(dr("cnh_numero"))
            End If
            If Not IsDBNull(dr("cnh_validade")) Then
                ds_renovacoes.clientes.Rows(0)("validadecnh") = format_data(dr("cnh_validade"))
            End If
            If Not IsDBNull(dr("cnh_categoria")) Then
                ds_renovacoes.clientes.Rows(0)("categoriacnh") = Trim(dr("cnh_categoria"))
            End If
            If Not IsDBNull(dr("cnh_primeira")) Then
                ds_renovacoes.clientes.Rows(0)("primeiracnh") = format_data(dr("cnh_primeira"))
            End If
            ds_renovacoes.clientes.Rows(0)("profissao") = find_dataset(ds.Tables("a_profissao"), "codigo", "descricao", CInt(dr("codprofissao")))
            ds_renovacoes.clientes.Rows(0)("responsavel") = find_dataset(ds.Tables("clientes_intermedio"), "codigo", "descricao", CInt(dr("cod_intermedio")))
        Else
            ' For companies, "cpf" carries the CNPJ, "nascimento" carries the activity and "sexo"
            ' carries the intermédio; the labels above these cells are renamed to match further
            ' down.
            ds_renovacoes.clientes.Rows(0)("cpf") = dr("CNPJ")
            ds_renovacoes.clientes.Rows(0)("responsavel") = dr("contato")
            ds_renovacoes.clientes.Rows(0)("nascimento") = find_dataset(ds.Tables("a_atividade"), "codigo", "descricao", CInt(dr("codatividade")))
            ds_renovacoes.clientes.Rows(0)("sexo") = find_dataset(ds.Tables("clientes_intermedio"), "codigo", "descricao", CInt(dr("cod_intermedio")))
        End If

        ds_renovacoes.clientes.Rows(0)("status") = find_dataset(ds.Tables("a_statuscliente"), "codigo", "descricao", CInt(dr("codstatus")))
        ds_renovacoes.clientes.Rows(0)("produtor") = find_dataset(ds.Tables("produtores"), "codprod", "nome", CInt(dr("codprodutor")))
        ds_renovacoes.clientes.Rows(0)("datacadastro") = format_data(dr("datacadastro"))
        ds_renovacoes.clientes.Rows(0)("obs") = dr("obs")

        Dim ls_linha, ls_linha1 As String
        Dim i As Integer

        ' Each loop adds a blank row and then fills it through the last index, Rows.Count - 1,
        ' which is the row just added.
        For i = 0 To ds.Tables("clientes_enderecos").Rows.Count - 1
            Dim dr_ends As DataRow = ds.Tables("clientes_enderecos").Rows(i)

            ' Address parts are joined with " - ", e.g. street, district, city, state and postcode
            ' become one line in that order.
            ls_linha = dr_ends("endereco") & " - " & dr_ends("bairro") & " - " & dr_ends("cidade") & " - " & dr_ends("estado") & " - " & dr_ends("cep")

            ds_renovacoes.endereco.Rows.Add()
            ds_renovacoes.endereco.Rows(ds_renovacoes.endereco.Rows.Count - 1)("linha1") = ls_linha
            ds_renovacoes.endereco.Rows(ds_renovacoes.endereco.Rows.Count - 1)("tipo") = find_dataset(ds.Tables("a_endereco"), "codigo", "descricao", CInt(dr_ends("codtipoendereco")))
            dr_ends = Nothing
        Next
        For i = 0 To ds.Tables("clientes_fones").Rows.Count - 1
            Dim dr_fones As DataRow = ds.Tables("clientes_fones").Rows(i)

            ds_renovacoes.fone.Rows.Add()
            ds_renovacoes.fone.Rows(ds_renovacoes.fone.Rows.Count - 1)("tipo") = find_dataset(ds.Tables("a_fone"), "codigo", "descricao", CInt(dr_fones("codtipofone")))
            ds_renovacoes.fone.Rows(ds_renovacoes.fone.Rows.Count - 1)("numero") = dr_fones("fone")
            ds_renovacoes.fone.Rows(ds_renovacoes.fone.Rows.Count - 1)("obs") = dr_fones("obs")
            dr_fones = Nothing
        Next
        For i = 0 To ds.Tables("clientes_internet").Rows.Count - 1
            Dim dr_email As DataRow = ds.Tables("clientes_internet").Rows(i)

            ds_renovacoes.email.Rows.Add()
            ds_renovacoes.email.Rows(ds_renovacoes.email.Rows.Count - 1)("tipo") = find_dataset(ds.Tables("a_internet"), "codigo", "descricao", CInt(dr_email("codtipointernet")))
            ds_renovacoes.email.Rows(ds_renovacoes.email.Rows.Count - 1)("email") = dr_email("internet")
            ds_renovacoes.email.Rows(ds_renovacoes.email.Rows.Count - 1)("obs") = dr_email("obs")
            dr_email = Nothing
        Next
        ' Each related person becomes one row with three multi-line cells built with vbCrLf:
        ' identity, birth/sex, and contacts.
        For i = 0 To dt_cliente.Rows.Count - 1
            Dim dr_relacao As DataRow = dt_cliente.Rows(i)

            ds_renovacoes.relacao.Rows.Add()
            ds_renovacoes.relacao.Rows(ds_renovacoes.relacao.Rows.Count - 1)("grau") = Trim(dr_relacao("grau"))

            ls_linha1 = Trim(dr_relacao("nome"))
            ' codpessoa 1 shows the CPF, any other value shows the CNPJ on the second line.
            If dr_relacao("codpessoa") = 1 Then
                ls_linha1 = ls_linha1 & vbCrLf & "CPF: " & dr_relacao("cpf")
            Else
                ls_linha1 = ls_linha1 & vbCrLf & "CNPJ: " & dr_relacao("cnpj")
            End If
            If Trim(dr_relacao("rg_numero")) <> "" Then
                ls_linha1 = ls_linha1 & vbCrLf & Trim(find_dataset(ds.Tables("a_tipodoc"), "codigo", "descricao", CInt(dr_relacao("codtipodoc")))) & " " & dr_relacao("rg_numero")
            End If

            ' The issuing body is appended whether or not a document number was added, separated
            ' by a single space.
            ls_linha1 = ls_linha1 & " " & dr_relacao("rg_orgao")
            If IsDate(dr_relacao("rg_data")) Then
                ls_linha1 = ls_linha1 & " " & format_data(dr_relacao("rg_data"))
            End If
            ds_renovacoes.relacao.Rows(ds_renovacoes.relacao.Rows.Count - 1)("nome") = ls_linha1

            ls_linha1 = ""
            ' The birth date comes first when present; the sex description is added on its own
            ' line, or stands alone when there is no date.
            If Not IsDBNull(dr_relacao("nascimento")) Then
                ls_linha1 = format_data(dr_relacao("nascimento"))
            End If
            If ls_linha1 = "" Then
                ls_linha1 = find_dataset(ds.Tables("a_Sexo"), "codigo", "descricao", CInt(dr_relacao("codsexo")))
            Else
                ls_linha1 = ls_linha1 & vbCrLf & find_dataset(ds.Tables("a_Sexo"), "codigo", "descricao", CInt(dr_relacao("codsexo")))
            End If
            ds_renovacoes.relacao.Rows(ds_renovacoes.relacao.Rows.Count - 1)("nascimento") = ls_linha1

            ls_linha1 = ""
            ' Address, phones and email are joined only when non-blank, so no empty lines appear,
            ' e.g. an address and an email with no phones give address, line break, email.
            If Trim(dr_relacao("linha_endereco")) <> "" Then
                ls_linha1 = Trim(dr_relacao("linha_endereco"))
            End If
            If Trim(dr_relacao("linha_fones")) <> "" Then
                If ls_linha1 = "" Then
                    ls_linha1 = Trim(dr_relacao("linha_fones"))
                Else
                    ls_linha1 = ls_linha1 & vbCrLf & Trim(dr_relacao("linha_fones"))
                End If
            End If
            If Trim(dr_relacao("email")) <> "" Then
                If ls_linha1 = "" Then
                    ls_linha1 = Trim(dr_relacao("email"))
                Else
                    ls_linha1 = ls_linha1 & vbCrLf & Trim(dr_relacao("email"))
                End If
            End If
            ds_renovacoes.relacao.Rows(ds_renovacoes.relacao.Rows.Count - 1)("linha1") = ls_linha1
            dr_relacao = Nothing
        Next
        ' codtipo 1 takes the text value from "descricao"; every other type is treated as a date
        ' and formatted from the "data" column.
        For i = 0 To dt_extra.Rows.Count - 1
            Dim dr_extra As DataRow = dt_extra.Rows(i)

            ds_renovacoes.extra.Rows.Add()
            ds_renovacoes.extra.Rows(ds_renovacoes.extra.Rows.Count - 1)("literal") = dr_extra("literal")
            If dr_extra("codtipo") = 1 Then
                ds_renovacoes.extra.Rows(ds_renovacoes.extra.Rows.Count - 1)("descricao") = dr_extra("descricao")
            Else
                ds_renovacoes.extra.Rows(ds_renovacoes.extra.Rows.Count - 1)("descricao") = format_data(dr_extra("data"))
            End If
            dr_extra = Nothing
        Next

        ' Accounts are included only when wl_contas is set; here the bank and person codes go to
        ' find_dataset without CInt.
        If wl_contas Then
            For i = 0 To ds.Tables("clientes_contas").Rows.Count - 1
                Dim dr_contas As DataRow = ds.Tables("clientes_contas").Rows(i)

                ds_renovacoes.contas.Rows.Add()
                ds_renovacoes.contas.Rows(ds_renovacoes.contas.Rows.Count - 1)("banco") = find_dataset(ds.Tables("a_banco"), "codigo", "descricao", dr_contas("codbanco"))
                ds_renovacoes.contas.Rows(ds_renovacoes.contas.Rows.Count - 1)("agencia") = dr_contas("agencia")
                ds_renovacoes.contas.Rows(ds_renovacoes.contas.Rows.Count - 1)("conta") = dr_contas("conta")
                ds_renovacoes.contas.Rows(ds_renovacoes.contas.Rows.Count - 1)("pessoa") = find_dataset(ds.Tables("a_pessoa"), "codigo", "descricao", dr_contas("codpessoa"))
                ds_renovacoes.contas.Rows(ds_renovacoes.contas.Rows.Count - 1)("cpf") = dr_contas("cpfcnpj")
                ds_renovacoes.contas.Rows(ds_renovacoes.contas.Rows.Count - 1)("obs") = dr_contas("obs")
                dr_contas = Nothing
            Next
        End If

        If wl_cartoes Then
            For i = 0 To ds.Tables("clientes_cartoes").Rows.Count - 1
                Dim dr_cartoes As DataRow = ds.Tables("clientes_cartoes").Rows(i)

                ds_renovacoes.cartoes.Rows.Add()
                ds_renovacoes.cartoes.Rows(ds_renovacoes.cartoes.Rows.Count - 1)("bandeira") = find_dataset(ds.Tables("a_bandeiracartao"), "codigo", "descricao", dr_cartoes("codbandeira"))
                ds_renovacoes.cartoes.Rows(ds_renovacoes.cartoes.Rows.Count - 1)("ncartao") = dr_cartoes("ncartao")
                ds_renovacoes.cartoes.Rows(ds_renovacoes.cartoes.Rows.Count - 1)("validade") = dr_cartoes("validade")
                ds_renovacoes.cartoes.Rows(ds_renovacoes.cartoes.Rows.Count - 1)("nomeimpresso") = dr_cartoes("nomeimpresso")
                ds_renovacoes.cartoes.Rows(ds_renovacoes.cartoes.Rows.Count - 1)("obs") = dr_cartoes("obs")
                dr_cartoes = Nothing
            Next
        End If
        ' dr is released here, so the person-type check further down reads codpessoa from the
        ' dataset again.
        dr = Nothing

        ' Mode 0 means the user chose not to print insurance; for modes 1 and 2 the server has
        ' already filtered the rows through ln_tipo_seguro.
        If ln_tipo_seguro <> 0 Then
            For i = 0 To ds.Tables("resumo_seguros").Rows.Count - 1
                ds_renovacoes.resumo_seguros.Rows.Add()
                ' Writing by index i works because resumo_seguros starts empty here, so row i of
                ' the target matches row i of the source.
                With ds_renovacoes.resumo_seguros.Rows(i)
                    .Item("descricaoseguro") = ds.Tables("resumo_seguros").Rows(i).Item("descricaoseguro")
                    ' Format with "d" gives the short date pattern of the current culture for the
                    ' policy start and end dates.
                    .Item("dtiniciovig") = Format(ds.Tables("resumo_seguros").Rows(i).Item("dtiniciovig"), "d")
                    .Item("dtfinalvig") = Format(ds.Tables("resumo_seguros").Rows(i).Item("dtfinalvig"), "d")
                    .Item("nproposta") = ds.Tables("resumo_seguros").Rows(i).Item("nproposta")
                    .Item("napolice") = ds.Tables("resumo_seguros").Rows(i).Item("napolice")
                    .Item("numeropasta") = ds.Tables("resumo_seguros").Rows(i).Item("numeropasta")
                    .Item("ramo_descricao") = ds.Tables("resumo_seguros").Rows(i).Item("ramo_descricao")
                    .Item("seguadora_descricao") = ds.Tables("resumo_seguros").Rows(i).Item("seguadora_descricao")
                    .Item("nome_produtor") = ds.Tables("resumo_seguros").Rows(i).Item("nome_produtor")
                    .Item("tipoproposta_descricao") = ds.Tables("resumo_seguros").Rows(i).Item("tipoproposta_descricao")
                    .Item("status_descricao") = ds.Tables("resumo_seguros").Rows(i).Item("status_descricao")
                End With
            Next
        End If

        Dim report As New rptFichaCliente
        Dim bytes() As Byte
        Dim mstream As System.IO.MemoryStream
        Try
            ' The logo comes from the logo_imp bytes of the first parametros_corretora row; any
            ' failure, such as a missing row or invalid image data, is caught and ignored so the
            ' report prints without a logo.
            bytes = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp")
            mstream = New System.IO.MemoryStream(bytes)
            report.pctLogo.Image = Image.FromStream(mstream)
        Catch ex As Exception
        End Try


        ' Region code 2 only changes label texts, so the CPF and CNH columns above are shown as
        ' NIF and C.C. fields.
        If stRegiao.codigo = 2 Then
            report.lblCPF.Text = "NIF"
            report.lblCNH.Text = "Número C.C."
            report.lblValidadeCNH.Text = "Validade C.C."
            report.lblCategoriaCNH.Text = "Categoria C.C."
        End If

        ' For individuals only the responsible label changes; for companies the labels are renamed
        ' to match the reused columns, two fields are resized, and the person-only controls are
        ' disposed so they do not print.
        If ds.Tables("clientes").Rows(0)("codpessoa") = 1 Then
            report.lblContato.Text = "Intermédio"
        Else
            report.XrLabel14.Text = "Atividade"
            ' The new sizes widen the remaining fields to take the space freed by the disposed
            ' controls.
            report.lblFisica1.Size = New Point(1200, 32)
            report.XrLabel22.Text = "Intermédio"
            report.lblFisica5.Size = New Point(613, 32)
            report.XrLine2.Dispose()
            report.lblFisica2.Dispose()
            report.lblFisica3.Dispose()
            report.lblFisica4.Dispose()
            report.lblFisica6.Dispose()
            report.XrLabel16.Dispose()
            report.XrLabel18.Dispose()
            report.XrLabel20.Dispose()
            report.XrLabel24.Dispose()
            report.XrLine13.Dispose()
            report.lblCNH.Dispose()
            report.lblValidadeCNH.Dispose()
            report.XrLabel21.Dispose()
            report.lblCategoriaCNH.Dispose()
            report.XrLabel15.Dispose()
            report.XrLabel19.Dispose()
            report.XrLabel44.Dispose()
            report.XrLabel23.Dispose()
            report.XrLabel45.Dispose()
            report.XrLabel46.Dispose()
        End If
        ' The report reads every table filled above through this single data source before the
        ' preview opens.
        report.DataSource = ds_renovacoes
        report.ShowPreview()
        Return True
    End Function

End Module
