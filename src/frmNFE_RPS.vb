' Lists RPS records loaded from a server into one DataSet and runs the actions on the selected
' one: include, alter, delete, print the RPS, attach digital files and print the listing. On load,
' carrega_dataset fills dsRPS through either a local web service object or a SOAP client,
' depending on the access type, and binds three of its tables to the form's binding sources. The
' include and alter handlers pass their choice to frmNFE_RPSManutencao through the shared stNFE
' structure, setting operacao to "I" or "A" before opening it. Printing copies the selected RPS,
' its prestador and its tomador into a single row of a dsNFE impressao table that feeds the rptRPS
' report.
Imports DevExpress.XtraReports.UI

Public Class frmNFE_RPS

    ''' <summary>
    ''' The handlers read five tables from this DataSet by name: nfe_rps, nfe_prestadores,
    ''' nfe_tomadores, nfe_codigoservico and nfe_parametros. The service call replaces the whole
    ''' DataSet, so the binding sources are set again after each load.
    ''' </summary>
    Public dsRPS As New DataSet

    Private Sub frmNFE_RPS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' When loading fails, the form disposes itself before the grid layout is applied.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        ' The grid layout is stored under the form's name, the same key the save and delete layout
        ' buttons use.
        carregar_layout_grid(GridView1, Me.Name)
        GridView1.CollapseGroupLevel(2)
    End Sub

    Function carrega_dataset()
        dsRPS.Tables.Clear()

        Try
            exibir_aguardando()

            ' "D" uses webservicelocal; any other access type gets a client from criar_obj_web(0),
            ' which replaces the instance created on the previous line.
            If wc_tipoacesso = "D" Then
                dsRPS = webservicelocal.frmRPS_CarregaTabelas(wc_wregcliente)
            Else
                Dim suporte As New webSyteLio.ServiceSoapClient
                suporte = criar_obj_web(0)
                dsRPS = suporte.frmRPS_CarregaTabelas(wc_wregcliente)
            End If

            ' The waiting indicator is closed on both paths: here on success and in the Catch when
            ' the call throws.
            fechar_aguardando()

            ' An empty DataSet counts as failure. The form then shows the error and closes through
            ' the Load handler.
            If dsRPS.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            NferpsBindingSource.DataSource = dsRPS.Tables("nfe_rps")
            NfeprestadoresBindingSource.DataSource = dsRPS.Tables("nfe_prestadores")
            NfetomadoresBindingSource.DataSource = dsRPS.Tables("nfe_tomadores")

            Return True

        Catch ex As Exception

            fechar_aguardando()

            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' The checks run in the order prestador, tomador, serviço, so the user hears only about
        ' the first empty register.
        If dsRPS.Tables("nfe_prestadores").Rows.Count = 0 Then
            mensagem("Atenção!", "Para fazer um RPS, você deve cadastrar um PRESTADOR.")
            Exit Sub
        End If

        If dsRPS.Tables("nfe_tomadores").Rows.Count = 0 Then
            mensagem("Atenção!", "Para fazer um RPS, você deve cadastrar um TOMADOR.")
            Exit Sub
        End If

        If dsRPS.Tables("nfe_codigoservico").Rows.Count = 0 Then
            mensagem("Atenção!", "Para fazer um RPS, você deve cadastrar um SERVIÇO.")
            Exit Sub
        End If

        ' Zero means no prestador was chosen and is tested below. With exactly one prestador, that
        ' row is taken directly without opening a dialog.
        stNFE.cod_prestador = 0

        If dsRPS.Tables("nfe_prestadores").Rows.Count = 1 Then
            stNFE.cod_prestador = dsRPS.Tables("nfe_prestadores").Rows(0)("chave")
            stNFE.nome_prestador = dsRPS.Tables("nfe_prestadores").Rows(0)("razao")
            stNFE.ultimo_recibo = dsRPS.Tables("nfe_prestadores").Rows(0)("ultimo_recibo")
            stNFE.serie = dsRPS.Tables("nfe_prestadores").Rows(0)("serie")
        Else
            stNFE.confirma = False
            ' With two or more prestadores, the selection dialog works through the shared stNFE,
            ' including its confirma flag.
            frmNFE_PrestadorSelecionar.ShowDialog()
            If stNFE.confirma Then
                stNFE.cod_prestador = stNFE.cod_prestador
            End If
        End If

        If stNFE.cod_prestador = 0 Then Exit Sub

        stNFE.operacao = "I"

        frmNFE_RPSManutencao.ShowDialog()

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        Dim dr As DataRow

        ' The index from wn_linhadev for GridView1 is used directly as a row index into nfe_rps.
        dr = dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))
        stNFE.cod_prestador = dr("cod_prestador")
        ' The name is found in nfe_prestadores by matching chave to the RPS's cod_prestador.
        stNFE.nome_prestador = find_dataset(dsRPS.Tables("nfe_prestadores"), "chave", "razao", dr("cod_prestador"))
        dr = Nothing

        stNFE.operacao = "A"

        frmNFE_RPSManutencao.ShowDialog()

    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' The row is deleted by its chave. The nrps column and the grid are also passed to
        ' excluir_registro.
        excluir_registro(dsRPS.Tables("nfe_rps"), wn_linhadev(GridView1), "nfe_rps", "chave", "nrps", GridView1, True)
    End Sub

    Private Sub navImpRPS_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImpRPS.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        Dim ds As New dsNFE
        ' The report dataset holds exactly one impressao row, and all the fields below are written
        ' into it.
        ds.impressao.Rows.Add()
        Dim dr As DataRow

        dr = ds.impressao.Rows(0)

        dr("topo") = dsRPS.Tables("nfe_parametros").Rows(0)("topo")
        dr("rodape") = dsRPS.Tables("nfe_parametros").Rows(0)("rodape")
        dr("nrps") = dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("nrps")
        dr("serie") = dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("serie")
        ' The text is the fixed service phrase, then the month name from mes_extenso in upper
        ' case, then "/" and anoref.
        dr("discriminacao") = "SERVIÇOS DE CORRETAGEM DE SEGUROS REFERENTE AO MÊS " & UCase(mes_extenso(dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("mesref"))) & "/" & dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("anoref")
        dr("servico") = find_dataset(dsRPS.Tables("nfe_codigoservico"), "codigo", "descricao", dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("cod_servico"))

        ' Region code 2 puts the currency literal after the number; any other code puts "R$ "
        ' before it. The format uses the current culture's separators, so 1234.5 in pt-BR becomes
        ' "1.234,50", and 0.5 becomes ",50" with no leading zero.
        If stRegiao.codigo = 2 Then
            dr("valor") = Format(dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("valor"), "###,###,###.00") & " " & stRegiao.literal_moeda
        Else
            dr("valor") = "R$ " & Format(dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("valor"), "###,###,###.00")
        End If

        Dim data As Date = dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("dtemissao")

        ' verifica_linha_dataset returns -1 when no row matches, and the print is then cancelled.
        Dim linha As Integer = verifica_linha_dataset(dsRPS.Tables("nfe_prestadores"), "chave", dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("cod_prestador"))
        If linha < 0 Then
            erro_comum("Prestador do RPS não encontrado.")
            Exit Sub
        End If

        ' A cod_pessoa of 1 takes the cpf column; any other value takes cnpj.
        If dsRPS.Tables("nfe_prestadores").Rows(linha)("cod_pessoa") = 1 Then
            dr("pcnpj") = dsRPS.Tables("nfe_prestadores").Rows(linha)("cpf")
        Else
            dr("pcnpj") = dsRPS.Tables("nfe_prestadores").Rows(linha)("cnpj")
        End If

        dr("prazao") = dsRPS.Tables("nfe_prestadores").Rows(linha)("razao")
        ' Only tipologradouro and logradouro are trimmed. An empty complemento leaves a trailing
        ' space.
        dr("pendereco") = Trim(dsRPS.Tables("nfe_prestadores").Rows(linha)("tipologradouro")) & " " & Trim(dsRPS.Tables("nfe_prestadores").Rows(linha)("logradouro")) & " " & dsRPS.Tables("nfe_prestadores").Rows(linha)("numero") & " " & dsRPS.Tables("nfe_prestadores").Rows(linha)("complemento")
        dr("pmunicipio") = dsRPS.Tables("nfe_prestadores").Rows(linha)("cidade")
        dr("puf") = dsRPS.Tables("nfe_prestadores").Rows(linha)("estado")
        dr("pcep") = dsRPS.Tables("nfe_prestadores").Rows(linha)("cep")
        ' The day is not zero-padded: an emission on the 5th prints as "5 DE" followed by the
        ' month name and year.
        dr("local") = Trim(dsRPS.Tables("nfe_prestadores").Rows(linha)("cidade_emissao")) & ", " & data.Day & " DE " & UCase(mes_extenso(data.Month)) & " DE " & data.Year

        ' The linha variable is reused for the tomador lookup, so everything below indexes
        ' nfe_tomadores, not nfe_prestadores.
        linha = verifica_linha_dataset(dsRPS.Tables("nfe_tomadores"), "chave", dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("cod_tomador"))
        If linha < 0 Then
            erro_comum("Tomador do RPS não encontrado.")
            Exit Sub
        End If

        If dsRPS.Tables("nfe_tomadores").Rows(linha)("cod_pessoa") = 1 Then
            dr("tcnpj") = dsRPS.Tables("nfe_tomadores").Rows(linha)("cpf")
        Else
            dr("tcnpj") = dsRPS.Tables("nfe_tomadores").Rows(linha)("cnpj")
        End If

        dr("trazao") = dsRPS.Tables("nfe_tomadores").Rows(linha)("razao")
        dr("tendereco") = Trim(dsRPS.Tables("nfe_tomadores").Rows(linha)("tipologradouro")) & " " & Trim(dsRPS.Tables("nfe_tomadores").Rows(linha)("logradouro")) & " " & dsRPS.Tables("nfe_tomadores").Rows(linha)("numero") & " " & dsRPS.Tables("nfe_tomadores").Rows(linha)("complemento")
        dr("tmunicipio") = dsRPS.Tables("nfe_tomadores").Rows(linha)("cidade")
        dr("tuf") = dsRPS.Tables("nfe_tomadores").Rows(linha)("estado")
        dr("tcep") = dsRPS.Tables("nfe_tomadores").Rows(linha)("cep")

        dr = Nothing

        Dim rpt As New rptRPS
        rpt.DataSource = ds
        rpt.ShowPreview()

    End Sub

    ''' <summary>
    ''' Scans the rows in order and returns the index of the first row whose column equals wn_valor.
    ''' It returns -1 when nothing matches or the table is empty, and callers test for that before
    ''' indexing.
    ''' </summary>
    Function verifica_linha_dataset(ByVal tbTabela As DataTable, ByVal wc_campoprocura As String, ByVal wn_valor As Integer) As Integer
        Dim ln As Integer
        Dim wcMatriz As Integer = -1
        For ln = 0 To tbTabela.Rows.Count - 1
            Dim dr_mat As DataRow = tbTabela.Rows(ln)
            If dr_mat(wc_campoprocura) = wn_valor Then
                wcMatriz = ln
                Exit For
            End If
            dr_mat = Nothing
        Next
        Return wcMatriz
    End Function

    Private Sub navDigital_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigital.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        If Not configura_pastas_digitais() Then Exit Sub
        ' The RPS number and its chave identify the record whose digital files frmDigital opens,
        ' with editing allowed. Both are passed through stDigital.
        stDigital.label1 = "RPS nº " & dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("nrps")
        stDigital.label2 = ""
        stDigital.origem = 10
        stDigital.codorigem = dsRPS.Tables("nfe_rps").Rows(wn_linhadev(GridView1))("chave")
        stDigital.somentevisualizar = False
        frmDigital.ShowDialog()
    End Sub

    Private Sub navImpListagem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImpListagem.LinkClicked
        ' Prints the grid as currently shown, under the title "Relação de RPS".
        botao_imprimir(GridControl1, GridView1, "Relação de RPS", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
