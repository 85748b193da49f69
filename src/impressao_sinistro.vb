' Builds a printable claim notice for one client and shows it in a report preview.
' imprimir_aviso_sinistro picks a layout from the line-of-business code. Each printer loads a
' DataSet of named tables from a web service, then copies the proposal and claim rows into the
' single header row of a dsSinistro. It adds one row per coverage, third party and history entry,
' binds the result to a report whose detail sections follow the stSinistroImpressao flags, and
' opens the preview. The monta_*, nome_terceiro and contato_terceiro helpers flatten child tables
' into display strings, optionally keeping only rows whose codigo matches.
Imports System.IO
Module impressao_sinistro
    ''' <summary>
    ''' Whenever this returns, it returns True, whatever the chosen printer reported, so a load
    ''' failure is seen only through the error message the printer shows.
    ''' </summary>
    Public Function imprimir_aviso_sinistro(wn_codtiporamo As Integer, wn_codigosinistro As Integer, wc_nomecliente As String) As Boolean


        ' Only code 1 selects the auto layout; every other value, including 0 or negatives, goes
        ' to the other-lines layout.
        If wn_codtiporamo = 1 Then
            imprime_sinistro_auto(wn_codigosinistro, wc_nomecliente)
        Else
            imprime_sinistro_re(wn_codigosinistro, wc_nomecliente)
        End If

        Return True
    End Function
    ''' <summary>
    ''' Has no declared return type, so it returns Object: False after a load failure, True after
    ''' the preview opens. Expects the proposta and sinistro tables to hold at least one row, and
    ''' reads only their first row. The condutor and oficina tables may be empty. The coverage,
    ''' third-party and history tables may hold any number of rows, including none.
    ''' </summary>
    Function imprime_sinistro_auto(wn_codigosinistro As Integer, wc_nomecliente As String)
        Dim tb As DataSet
        tb = New DataSet
        Dim ds As dsSinistro
        ds = New dsSinistro
        tb.Tables.Clear()
        Dim i As Integer
        Dim wc_terceiro As String
        Dim wc_enderecoterceiro As String
        Dim wc_contatoterceiro As String

        Try
            exibir_aguardando()

            ' Access type "D" calls webservicelocal in-process; any other value builds a SOAP
            ' client through criar_obj_web(0). Both receive the same client registry value and
            ' claim code and return the same table layout.
            If wc_tipoacesso = "D" Then
                tb = webservicelocal.dsAvisoSinistroAutoImpressao(VariaveisPublicas.wc_wregcliente, wn_codigosinistro)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.dsAvisoSinistroAutoImpressao(VariaveisPublicas.wc_wregcliente, wn_codigosinistro)
            End If

            fechar_aguardando()

            ' A DataSet with no tables counts as a failed load. The user sees a message and
            ' nothing is printed.
            If tb.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try


        Dim rproposta As DataRow = tb.Tables("proposta").Rows(0)
        ' ds.cabec gets exactly one row, and every later header assignment targets Rows(0). That
        ' relies on the dsSinistro being new and empty.
        ds.cabec.Rows.Add()
        ds.cabec.Rows(0).Item("nomecliente") = wc_nomecliente
        ' The two dates are joined as "<start> a <end>", with each side formatted by format_data.
        ds.cabec.Rows(0).Item("vigencia") = format_data(rproposta!dtiniciovig) & " a " & format_data(rproposta!dtfinalvig)
        ds.cabec.Rows(0).Item("proposta") = rproposta!nproposta
        ds.cabec.Rows(0).Item("apolice") = rproposta!napolice
        ds.cabec.Rows(0).Item("endosso") = rproposta!nendosso
        ds.cabec.Rows(0).Item("item") = rproposta!nitem
        ' The bonus class is printed only when the classebonus flag is exactly "S": a bonus of 5
        ' becomes "CL.5". Any other flag value prints "-".
        If stSinistroImpressao.classebonus = "S" Then
            ds.cabec.Rows(0).Item("bonus") = "CL." & rproposta!bonus
        Else
            ds.cabec.Rows(0).Item("bonus") = "-"
        End If

        ds.cabec.Rows(0).Item("seguradora") = rproposta!seguradora_descricao
        ' Format uses the current culture's separators: 1234.5 becomes "1,234.50" with an
        ' invariant culture and "1.234,50" with a Brazilian one.
        ds.cabec.Rows(0).Item("franquia") = Format(rproposta!vlfranquia, "###,##0.00")
        ' Description, manufacture year and model year are joined with spaces. When the zero flag
        ' is True, " 0 KM" is added after trimming, for example "description 2020 2021 0 KM".
        ds.cabec.Rows(0).Item("veiculo") = Trim(rproposta!descricao) & " " & rproposta!anofab & " " & rproposta!anomod
        If rproposta!zero = True Then
            ds.cabec.Rows(0).Item("veiculo") = Trim(ds.cabec.Rows(0).Item("veiculo")) & " 0 KM"
        End If
        ds.cabec.Rows(0).Item("placa") = rproposta!placa
        ds.cabec.Rows(0).Item("chassi") = rproposta!chassi

        rproposta = Nothing
        Dim rsinistro As DataRow = tb.Tables("sinistro").Rows(0)

        ds.cabec.Rows(0).Item("dataaviso") = format_data(rsinistro!dtaviso)
        ds.cabec.Rows(0).Item("numeroaviso") = rsinistro!naviso
        ds.cabec.Rows(0).Item("numerovistoria") = rsinistro!nvistoria
        ds.cabec.Rows(0).Item("naturezasinistro") = rsinistro!natureza_descricao
        ds.cabec.Rows(0).Item("statusprocesso") = rsinistro!status_descricao
        ds.cabec.Rows(0).Item("datasinistro") = format_data(rsinistro!dtsinistro)
        ' hrsinistro is copied only when present, so a missing hour leaves the column at its
        ' default. The neighbouring fields are copied as they are, DBNull included.
        If Not IsDBNull(rsinistro!hrsinistro) Then
            ds.cabec.Rows(0).Item("horasinistro") = rsinistro!hrsinistro
        End If
        ds.cabec.Rows(0).Item("numerobo") = rsinistro!nbo
        ds.cabec.Rows(0).Item("localbo") = rsinistro!localbo
        ds.cabec.Rows(0).Item("culpado") = rsinistro!culpa_descricao
        ds.cabec.Rows(0).Item("guincho") = rsinistro!guincho_descricao
        ds.cabec.Rows(0).Item("localsinistro") = rsinistro!localsinistro
        ds.cabec.Rows(0).Item("descricaosinistro") = rsinistro!descricao
        ds.cabec.Rows(0).Item("danoscausados") = rsinistro!danos
        ds.cabec.Rows(0).Item("obs") = rsinistro!obs
        rsinistro = Nothing

        ' The driver block is optional; with no condutor row, all driver columns stay unset. Its
        ' phone and address tables are flattened without a code filter, so every row in them is
        ' joined.
        If tb.Tables("condutor").Rows.Count <> 0 Then
            Dim rcondutor As DataRow = tb.Tables("condutor").Rows(0)

            ds.cabec.Rows(0).Item("relacaosegurado") = rcondutor!relacao_descricao
            ds.cabec.Rows(0).Item("nomecondutor") = rcondutor!nome
            ds.cabec.Rows(0).Item("numerocnh") = rcondutor!cnh_numero
            ds.cabec.Rows(0).Item("validadecnh") = formatdatenull(rcondutor!cnh_validade)
            ds.cabec.Rows(0).Item("categoriacnh") = rcondutor!cnh_categoria
            ds.cabec.Rows(0).Item("nascimento") = formatdatenull(rcondutor!nascimento)
            ds.cabec.Rows(0).Item("estadocivil") = rcondutor!ecivil_descricao
            ds.cabec.Rows(0).Item("sexo") = rcondutor!sexo_descricao
            ds.cabec.Rows(0).Item("fonescondutor") = monta_fones(tb.Tables("fones_condutor"))
            ' RG number, issuing body and CPF are copied only when present; the two dates go
            ' through formatdatenull.
            If Not IsDBNull(rcondutor!rg_numero) Then
                ds.cabec.Rows(0).Item("numdoc") = rcondutor!rg_numero
            End If
            ds.cabec.Rows(0).Item("emissaorg") = formatdatenull(rcondutor!rg_data)
            If Not IsDBNull(rcondutor!rg_orgao) Then
                ds.cabec.Rows(0).Item("orgaorg") = rcondutor!rg_orgao
            End If
            If Not IsDBNull(rcondutor!cpf) Then
                ds.cabec.Rows(0).Item("mskcpf") = rcondutor!cpf
            End If
            ds.cabec.Rows(0).Item("endcondutor") = monta_enderecos(tb.Tables("endereco_condutor"))
            rcondutor = Nothing
        End If

        ' The workshop block is optional like the driver block. Its address, phone and internet
        ' tables are joined without a code filter.
        If tb.Tables("oficina").Rows.Count <> 0 Then
            Dim roficina As DataRow = tb.Tables("oficina").Rows(0)
            ds.cabec.Rows(0).Item("nomeoficina") = roficina!nome
            ds.cabec.Rows(0).Item("contatooficina") = roficina!contato
            ds.cabec.Rows(0).Item("enderecooficina") = monta_enderecos(tb.Tables("enderco_oficina"))
            ds.cabec.Rows(0).Item("fonesoficina") = monta_fones(tb.Tables("fones_oficina"))
            ds.cabec.Rows(0).Item("emailoficina") = monta_internet(tb.Tables("internet_oficina"))
            roficina = Nothing
        End If

        wc_terceiro = ""
        ' Coverage amounts use the "###,###,##0.00" mask, so 1500000 becomes "1,500,000.00", with
        ' separators taken from the current culture.
        For i = 0 To tb.Tables("coberturas").Rows.Count - 1
            Dim tp As DataRow = tb.Tables("coberturas").Rows(i)
            ds.sinistro_coberturas.Rows.Add()
            Dim tn As DataRow = ds.sinistro_coberturas.Rows(ds.sinistro_coberturas.Rows.Count - 1)
            tn.Item("nomecobertura") = tb.Tables("coberturas").Rows(i).Item("cobertura_descricao")
            tn.Item("valorsegurado") = Format(tb.Tables("coberturas").Rows(i).Item("vlcoberto"), "###,###,##0.00")
            tn.Item("franquia") = Format(tb.Tables("coberturas").Rows(i).Item("vlfranquia"), "###,###,##0.00")
            tn.Item("prejuizo") = Format(tb.Tables("coberturas").Rows(i).Item("vlindenizado"), "###,###,##0.00")
            tn = Nothing
            tp = Nothing
        Next
        ' Rows are reached as Rows(i) rather than the last row. This works only because
        ' sinistro_terceiros starts empty, so the row added in pass i sits at index i.
        For i = 0 To tb.Tables("terceiros").Rows.Count - 1
            Dim tp As DataRow = tb.Tables("terceiros").Rows(i)
            ds.sinistro_terceiros.Rows.Add()
            ds.sinistro_terceiros.Rows(i).Item("nome") = tp.Item("nome")
            ' The vehicle text is built as "veiculo placa cor". The plate is left out when its
            ' trimmed value is "-", giving "veiculo cor".
            wc_terceiro = Trim(tp.Item("veiculo"))

            If Trim(tp.Item("placa")) <> "-" Then
                wc_terceiro = wc_terceiro & " " & tp.Item("placa")
            End If

            wc_terceiro = wc_terceiro & " " & Trim(tp.Item("cor_descricao"))

            ds.sinistro_terceiros.Rows(i).Item("veiculo") = wc_terceiro
            ds.sinistro_terceiros.Rows(i).Item("fones") = tp.Item("fones")
            ' A missing notice number or insurer becomes an empty string. Description and damages
            ' are set only when present.
            If IsDBNull(tp.Item("naviso")) Then
                ds.sinistro_terceiros.Rows(i).Item("aviso") = ""
            Else
                ds.sinistro_terceiros.Rows(i).Item("aviso") = tp.Item("naviso")
            End If
            If IsDBNull(tp.Item("seguradora_descricao")) Then
                ds.sinistro_terceiros.Rows(i).Item("seguradora") = ""
            Else
                ds.sinistro_terceiros.Rows(i).Item("seguradora") = tp.Item("seguradora_descricao")
            End If
            If Not IsDBNull(tp!descricao) Then
                ds.sinistro_terceiros.Rows(i).Item("descricao") = tp.Item("descricao")
            End If
            If Not IsDBNull(tp!danos) Then
                ds.sinistro_terceiros.Rows(i).Item("danos") = tp.Item("danos")
            End If
            ds.sinistro_terceiros.Rows(i).Item("status") = tp.Item("status_descricao")
            ' The "oficina" column of a third-party row is reused as a contact block. It holds the
            ' names for this codigo, then CRLF, then the address lines, then CRLF, then the
            ' phones, then " - Contato: <contact>". Each part is added only when it is non-empty.
            wc_terceiro = ""
            ' Names and contacts are both read from terceiros_nome and filtered by the row's
            ' codigo. With codigo 0, the monta_* calls below apply no filter and would join the
            ' addresses and phones of every third party.
            wc_terceiro = nome_terceiro(tb.Tables("terceiros_nome"), tp.Item("codigo"))
            If wc_terceiro <> "" Then
                wc_terceiro = Trim(wc_terceiro) & Chr(13) & Chr(10)
            End If
            wc_enderecoterceiro = ""
            wc_enderecoterceiro = Trim(monta_enderecos(tb.Tables("terceiros_endereco"), tp.Item("codigo")))
            If wc_enderecoterceiro <> "" Then
                wc_terceiro = wc_terceiro & wc_enderecoterceiro
                wc_terceiro = Trim(wc_terceiro) & Chr(13) & Chr(10)
            End If
            wc_enderecoterceiro = ""
            wc_enderecoterceiro = Trim(monta_fones(tb.Tables("terceiros_fones"), tp.Item("codigo")))
            If wc_enderecoterceiro <> "" Then
                wc_terceiro = wc_terceiro & wc_enderecoterceiro
            End If
            wc_terceiro = Trim(wc_terceiro)

            wc_contatoterceiro = contato_terceiro(tb.Tables("terceiros_nome"), tp.Item("codigo"))
            wc_contatoterceiro = Trim(wc_contatoterceiro)
            If wc_contatoterceiro <> "" Then
                wc_terceiro = wc_terceiro & " - Contato: " & wc_contatoterceiro
            End If

            ds.sinistro_terceiros.Rows(i).Item("oficina") = wc_terceiro
            tp = Nothing
        Next

        ' The date uses the "d" format, the current culture's short date. The hour is whatever
        ' ToString yields for hrmovimento.
        For i = 0 To tb.Tables("historicosegurado").Rows.Count - 1
            Dim tp As DataRow = tb.Tables("historicosegurado").Rows(i)
            ds.historico_segurado.Rows.Add()
            Dim tn As DataRow = ds.historico_segurado.Rows(ds.historico_segurado.Rows.Count - 1)
            tn.Item("data") = Format(tb.Tables("historicosegurado").Rows(i).Item("dtmovimento"), "d")
            tn.Item("hora") = tb.Tables("historicosegurado").Rows(i).Item("hrmovimento").ToString
            tn.Item("descricao") = tb.Tables("historicosegurado").Rows(i).Item("descricao")
            tn = Nothing
            tp = Nothing
        Next

        For i = 0 To tb.Tables("historicoterceiro").Rows.Count - 1
            Dim tp As DataRow = tb.Tables("historicoterceiro").Rows(i)
            ds.historico_terceiro.Rows.Add()
            Dim tn As DataRow = ds.historico_terceiro.Rows(ds.historico_terceiro.Rows.Count - 1)
            tn.Item("data") = Format(tb.Tables("historicoterceiro").Rows(i).Item("dtmovimento"), "d")
            tn.Item("hora") = tb.Tables("historicoterceiro").Rows(i).Item("hrmovimento").ToString
            tn.Item("descricao") = tb.Tables("historicoterceiro").Rows(i).Item("descricao")
            tn = Nothing
            tp = Nothing
        Next

        ' The logo is read as raw bytes from parametros_corretora.logo_imp. Any failure here is
        ' swallowed, for example a DBNull value, a missing row or bytes that are not an image, and
        ' the report then prints without a logo.
        Dim rptEspelho As New rptAvisoSinistroAuto

        Try
            Dim mybytes() As Byte = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)!logo_imp
            Dim mystream = New MemoryStream(mybytes)
            rptEspelho.pctLogo.Image = Image.FromStream(mystream)
        Catch ex As Exception

        End Try

        ' Each section is hidden only when its flag is exactly "N"; any other value, including an
        ' empty one, shows it.
        If stSinistroImpressao.coberturas = "N" Then
            rptEspelho.detailCoberturas.Visible = False
        Else
            rptEspelho.detailCoberturas.Visible = True
        End If

        If stSinistroImpressao.terceiros = "N" Then
            rptEspelho.detailTerceiros.Visible = False
        Else
            rptEspelho.detailTerceiros.Visible = True
        End If

        If stSinistroImpressao.historicosegurado = "N" Then
            rptEspelho.detailHSegurado.Visible = False
        Else
            rptEspelho.detailHSegurado.Visible = True
        End If

        If stSinistroImpressao.historicoterceiro = "N" Then
            rptEspelho.detailHTerceiro.Visible = False
        Else
            rptEspelho.detailHTerceiro.Visible = True
        End If

        ' The DataSource is set after the section flags and before the labels; the header text
        ' depends only on the values set here.
        rptEspelho.DataSource = ds
        rptEspelho.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - " & "Página:"
        rptEspelho.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")
        rptEspelho.lblTitulo.Text = "Aviso de Sinistro - " & wc_nomecliente

        ' Opens the preview and then reports success; no printing happens in this method itself.
        rptEspelho.ShowPreview()

        Return True
    End Function

    ''' <summary>
    ''' Follows the same flow as imprime_sinistro_auto but calls dsAvisoSinistroOutrosImpressao. It
    ''' fills only the generic header: proposal, insurer, insured-item description in the "veiculo"
    ''' column, and claim fields. It adds coverages and both histories, with no driver, workshop,
    ''' third-party, bonus, deductible or plate data.
    ''' </summary>
    Function imprime_sinistro_re(wn_codigosinistro As Integer, wc_nomecliente As String)
        Dim tb As DataSet
        tb = New DataSet
        Dim ds As dsSinistro
        Dim wc_terceiro As String
        ds = New dsSinistro
        tb.Tables.Clear()
        Dim i As Integer

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tb = webservicelocal.dsAvisoSinistroOutrosImpressao(VariaveisPublicas.wc_wregcliente, wn_codigosinistro)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tb = ws.dsAvisoSinistroOutrosImpressao(VariaveisPublicas.wc_wregcliente, wn_codigosinistro)
            End If

            fechar_aguardando()

            ' As in the auto layout, an empty DataSet means a failed load and returns False.
            If tb.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
        wc_terceiro = ""
        Dim rproposta As DataRow = tb.Tables("proposta").Rows(0)
        ds.cabec.Rows.Add()
        ds.cabec.Rows(0).Item("nomecliente") = wc_nomecliente
        ds.cabec.Rows(0).Item("vigencia") = format_data(rproposta!dtiniciovig) & " a " & format_data(rproposta!dtfinalvig)
        ds.cabec.Rows(0).Item("proposta") = rproposta!nproposta
        ds.cabec.Rows(0).Item("apolice") = rproposta!napolice
        ds.cabec.Rows(0).Item("endosso") = rproposta!nendosso
        ds.cabec.Rows(0).Item("item") = rproposta!nitem
        ds.cabec.Rows(0).Item("seguradora") = rproposta!seguradora_descricao
        ' descricaoseguro takes the place of the vehicle text, so the shared header column holds
        ' whatever was insured.
        ds.cabec.Rows(0).Item("veiculo") = Trim(rproposta!descricaoseguro)
        rproposta = Nothing
        Dim rsinistro As DataRow = tb.Tables("sinistro").Rows(0)

        ds.cabec.Rows(0).Item("dataaviso") = format_data(rsinistro!dtaviso)
        ds.cabec.Rows(0).Item("numeroaviso") = rsinistro!naviso
        ds.cabec.Rows(0).Item("numerovistoria") = rsinistro!nvistoria
        ds.cabec.Rows(0).Item("naturezasinistro") = rsinistro!natureza_descricao
        ds.cabec.Rows(0).Item("statusprocesso") = rsinistro!status_descricao
        ds.cabec.Rows(0).Item("datasinistro") = format_data(rsinistro!dtsinistro)
        If Not IsDBNull(rsinistro!hrsinistro) Then
            ds.cabec.Rows(0).Item("horasinistro") = rsinistro!hrsinistro
        End If
        ds.cabec.Rows(0).Item("numerobo") = rsinistro!nbo
        ds.cabec.Rows(0).Item("localbo") = rsinistro!localbo
        ds.cabec.Rows(0).Item("culpado") = rsinistro!culpa_descricao
        ds.cabec.Rows(0).Item("descricaosinistro") = rsinistro!descricao
        ds.cabec.Rows(0).Item("danoscausados") = rsinistro!danos
        ds.cabec.Rows(0).Item("obs") = rsinistro!obs
        rsinistro = Nothing

        For i = 0 To tb.Tables("coberturas").Rows.Count - 1
            Dim tp As DataRow = tb.Tables("coberturas").Rows(i)
            ds.sinistro_coberturas.Rows.Add()
            Dim tn As DataRow = ds.sinistro_coberturas.Rows(ds.sinistro_coberturas.Rows.Count - 1)
            tn.Item("nomecobertura") = tb.Tables("coberturas").Rows(i).Item("cobertura_descricao")
            tn.Item("valorsegurado") = Format(tb.Tables("coberturas").Rows(i).Item("vlcoberto"), "###,###,##0.00")
            tn.Item("franquia") = Format(tb.Tables("coberturas").Rows(i).Item("vlfranquia"), "###,###,##0.00")
            tn.Item("prejuizo") = Format(tb.Tables("coberturas").Rows(i).Item("vlindenizado"), "###,###,##0.00")
            tn = Nothing
            tp = Nothing
        Next

        For i = 0 To tb.Tables("historicosegurado").Rows.Count - 1
            Dim tp As DataRow = tb.Tables("historicosegurado").Rows(i)
            ds.historico_segurado.Rows.Add()
            Dim tn As DataRow = ds.historico_segurado.Rows(ds.historico_segurado.Rows.Count - 1)
            tn.Item("data") = Format(tb.Tables("historicosegurado").Rows(i).Item("dtmovimento"), "d")
            tn.Item("hora") = tb.Tables("historicosegurado").Rows(i).Item("hrmovimento").ToString
            tn.Item("descricao") = tb.Tables("historicosegurado").Rows(i).Item("descricao")
            tn = Nothing
            tp = Nothing
        Next

        For i = 0 To tb.Tables("historicoterceiro").Rows.Count - 1
            Dim tp As DataRow = tb.Tables("historicoterceiro").Rows(i)
            ds.historico_terceiro.Rows.Add()
            Dim tn As DataRow = ds.historico_terceiro.Rows(ds.historico_terceiro.Rows.Count - 1)
            tn.Item("data") = Format(tb.Tables("historicoterceiro").Rows(i).Item("dtmovimento"), "d")
            tn.Item("hora") = tb.Tables("historicoterceiro").Rows(i).Item("hrmovimento").ToString
            tn.Item("descricao") = tb.Tables("historicoterceiro").Rows(i).Item("descricao")
            tn = Nothing
            tp = Nothing
        Next

        Dim rptEspelho As New rptAvisoSinistroRE

        Try
            Dim mybytes() As Byte = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)!logo_imp
            Dim mystream = New MemoryStream(mybytes)
            rptEspelho.pctLogo.Image = Image.FromStream(mystream)
        Catch ex As Exception

        End Try

        ' Only the coverage and the two history sections are toggled here; this report has no
        ' third-party section to switch.
        If stSinistroImpressao.coberturas = "N" Then
            rptEspelho.detailCoberturas.Visible = False
        Else
            rptEspelho.detailCoberturas.Visible = True
        End If
        If stSinistroImpressao.historicosegurado = "N" Then
            rptEspelho.detailHSegurado.Visible = False
        Else
            rptEspelho.detailHSegurado.Visible = True
        End If

        If stSinistroImpressao.historicoterceiro = "N" Then
            rptEspelho.detailHTerceiro.Visible = False
        Else
            rptEspelho.detailHTerceiro.Visible = True
        End If

        rptEspelho.DataSource = ds
        rptEspelho.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - " & "Página:"
        rptEspelho.lblCorretora.Text = frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).Item("nome")
        rptEspelho.lblTitulo.Text = "Aviso de Sinistro - " & wc_nomecliente

        rptEspelho.ShowPreview()

        Return True
    End Function

    ''' <summary>
    ''' Joins "fone_descricao: fone" entries with " / ". Two rows, Res 1111 and Cel 2222, give "Res:
    ''' 1111 / Cel: 2222". A wn_codigo of 0 keeps every row; any other value keeps only rows whose
    ''' codigo matches. An empty table, or no match, returns "".
    ''' </summary>
    Function monta_fones(tbFones As DataTable, Optional wn_codigo As Integer = 0) As String
        Dim i As Integer
        Dim wc_retorno As String
        wc_retorno = ""
        For i = 0 To tbFones.Rows.Count - 1
            Dim rFone As DataRow = tbFones.Rows(i)
            If wn_codigo = 0 Then
                ' The separator goes in only after something has been gathered, so the result
                ' never starts with " / ".
                If wc_retorno <> "" Then
                    wc_retorno = wc_retorno & " / "
                End If

                wc_retorno = wc_retorno & Trim(rFone!fone_descricao) & ": " & Trim(rFone!fone)
            Else
                If wn_codigo = rFone!codigo Then
                    If wc_retorno <> "" Then
                        wc_retorno = wc_retorno & " / "
                    End If

                    wc_retorno = wc_retorno & Trim(rFone!fone_descricao) & ": " & Trim(rFone!fone)
                End If
            End If
            rFone = Nothing
        Next

        Return wc_retorno
    End Function

    ''' <summary>
    ''' Builds each address as endereco, bairro, cidade, estado and cep, each trimmed and separated
    ''' by single spaces, and puts one address per line with CRLF between them. Code 0 means no
    ''' filter, as in monta_fones.
    ''' </summary>
    Function monta_enderecos(tbEnderecos As DataTable, Optional wn_codigo As Integer = 0) As String
        Dim i As Integer
        Dim wc_retorno As String
        wc_retorno = ""
        For i = 0 To tbEnderecos.Rows.Count - 1
            Dim rEndereco As DataRow = tbEnderecos.Rows(i)
            If wn_codigo = 0 Then
                If wc_retorno <> "" Then
                    wc_retorno = wc_retorno & Chr(13) & Chr(10)
                End If

                wc_retorno = wc_retorno & Trim(rEndereco!endereco) & " " & Trim(rEndereco!bairro) & " " & Trim(rEndereco!cidade) & " " & Trim(rEndereco!estado) & " " & Trim(rEndereco!cep)
            Else
                If wn_codigo = rEndereco!codigo Then
                    If wc_retorno <> "" Then
                        wc_retorno = wc_retorno & Chr(13) & Chr(10)
                    End If

                    wc_retorno = wc_retorno & Trim(rEndereco!endereco) & " " & Trim(rEndereco!bairro) & " " & Trim(rEndereco!cidade) & " " & Trim(rEndereco!estado) & " " & Trim(rEndereco!cep)
                End If

            End If
            rEndereco = Nothing
        Next

        Return wc_retorno
    End Function

    ''' <summary>
    ''' Joins the trimmed internet column with " / ", for example "a@x / b@y". Filtering works as in
    ''' monta_fones.
    ''' </summary>
    Function monta_internet(tbInternet As DataTable, Optional wn_codigo As Integer = 0) As String
        Dim i As Integer
        Dim wc_retorno As String
        wc_retorno = ""
        For i = 0 To tbInternet.Rows.Count - 1
            Dim rInternet As DataRow = tbInternet.Rows(i)
            If wn_codigo = 0 Then
                If wc_retorno <> "" Then
                    wc_retorno = wc_retorno & " / "
                End If

                wc_retorno = wc_retorno & Trim(rInternet!internet)
            Else
                If wn_codigo = rInternet!codigo Then
                    If wc_retorno <> "" Then
                        wc_retorno = wc_retorno & " / "
                    End If

                    wc_retorno = wc_retorno & Trim(rInternet!internet)
                End If

            End If
            rInternet = Nothing
        Next

        Return wc_retorno
    End Function


    ''' <summary>
    ''' Always filters by codigo, with no 0 shortcut. Several matching rows are joined with " / ",
    ''' and no match returns "".
    ''' </summary>
    Function nome_terceiro(tbTerceiros As DataTable, wn_codigo As Integer) As String
        Dim i As Integer
        Dim wc_retorno As String
        wc_retorno = ""
        For i = 0 To tbTerceiros.Rows.Count - 1
            Dim rInternet As DataRow = tbTerceiros.Rows(i)
            If wn_codigo = rInternet!codigo Then
                If wc_retorno <> "" Then
                    wc_retorno = wc_retorno & " / "
                End If

                wc_retorno = wc_retorno & Trim(rInternet!nome)
            End If

            rInternet = Nothing
        Next

        Return wc_retorno
    End Function

    ''' <summary>
    ''' Works like nome_terceiro but reads the contato column. The caller passes the same
    ''' terceiros_nome table to both, so a third party's names and contacts come from the same rows.
    ''' </summary>
    Function contato_terceiro(tbTerceiros As DataTable, wn_codigo As Integer) As String
        Dim i As Integer
        Dim wc_retorno As String
        wc_retorno = ""
        For i = 0 To tbTerceiros.Rows.Count - 1
            Dim rInternet As DataRow = tbTerceiros.Rows(i)
            If wn_codigo = rInternet!codigo Then
                If wc_retorno <> "" Then
                    wc_retorno = wc_retorno & " / "
                End If

                wc_retorno = wc_retorno & Trim(rInternet!contato)
            End If

            rInternet = Nothing
        Next

        Return wc_retorno
    End Function
End Module
