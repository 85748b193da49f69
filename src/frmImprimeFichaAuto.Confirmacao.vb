' Sets up and runs the printing of an insurance record sheet, either for the current proposal or
' for every row shown in the proposals grid. On load, the form fills default section choices and
' shows only the option frames that fit stProposta.tipoproposta. It then overwrites those defaults
' with a saved parameters row when carrega_dataset succeeds, and finally hides the commission
' options for users without vercomissao. Confirming calls confirma_ficha_individual, or, once a
' printer is chosen, calls confirma_ficha_lote once per grid row. Both paths clear the shared ds,
' dsItem and dsRel datasets, load the common data, load and build the parts for the proposal type,
' and only then call imprimir_ficha.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' A stFichaSeguro.tipo of 1 gives the single-record layout: a resizable window with the save
    ''' and item frames. Any other value gives the "Impressão em Lote" layout: a fixed, shorter
    ''' window without those frames.
    ''' </summary>
    Private Sub frmImprimeFichaAuto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 05/08/2021

        If stFichaSeguro.tipo = 1 Then
            fraTipo.Text = "Seguro"
            fraSalvar.Visible = True
            lblSeguro.Text = stProposta.descricao
            fraOpcoesItens.Visible = True
            ' optSalvarPadrao defaults to True only in single-record mode. In batch mode it is
            ' False and its frame is hidden.
            optSalvarPadrao.EditValue = True
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Me.MaximizeBox = True
            Me.MinimizeBox = True
            Me.Size = New Point(1000, 700)
        Else
            fraTipo.Text = "Impressão em Lote"
            fraSalvar.Visible = False
            optSalvarPadrao.EditValue = False
            ' In batch mode no items are listed, so the label only shows stFichaSeguro.quantidade
            ' joined to the text.
            lblSeguro.Text = "Quantidade de Fichas: " & stFichaSeguro.quantidade
            fraOpcoesItens.Visible = False
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Size = New Point(1000, 255)
        End If

        ' These hard-coded defaults stay in force when no saved parameters row is found. Most
        ' options start at "S", several at "N", and optEnderecos at "P".
        txtTitulo.Text = "FICHA DO SEGURO"
        optRodape.EditValue = "N"
        optAssinatura.EditValue = "S"
        optParcelas.EditValue = "S"
        optPremios.EditValue = "N"
        optComissao.EditValue = "N"
        optParcelasComissao.EditValue = "N"
        optObsCapa.EditValue = "N"
        optObsItem.EditValue = "N"
        optPerfil.EditValue = "N"
        optCoberturas.EditValue = "S"
        optClausulas.EditValue = "S"
        optCondutores.EditValue = "S"
        optAcessorios.EditValue = "S"
        optExtraCapa.EditValue = "S"
        optExtraItem.EditValue = "S"
        optAcompanhante.EditValue = "S"
        optDependentes.EditValue = "S"
        optAlteracoes.EditValue = "S"
        optBeneficiarios.EditValue = "S"
        optLocador.EditValue = "S"
        optLocatario.EditValue = "S"
        optImobiliaria.EditValue = "S"
        optEnderecos.EditValue = "P"
        optFones.EditValue = "S"
        optEmails.EditValue = "S"
        optDetalhes.EditValue = "S"

        ' Only frame visibility depends on the type; option values of hidden frames are not reset
        ' here. A tipoproposta outside 1–8 matches no case and leaves the frames as designed.
        Select Case stProposta.tipoproposta
            Case 1 ' Auto
                fraPerfil.Visible = True
                fraCoberturas.Visible = True
                fraAcompanhante.Visible = False
                fraPessoas.Visible = False
                fraAluguel.Visible = False
            Case 2 ' Re-Local
                fraPerfil.Visible = False
                fraCoberturas.Visible = True
                fraAcompanhante.Visible = False
                fraPessoas.Visible = False
                fraAluguel.Visible = False
            Case 3 ' Re-Descrição
                fraPerfil.Visible = False
                fraCoberturas.Visible = True
                fraAcompanhante.Visible = False
                fraPessoas.Visible = False
                fraAluguel.Visible = False
            Case 4 ' Pessoas (Vida, Acidentes, Saúde)
                fraPerfil.Visible = False
                fraCoberturas.Visible = True
                fraAcompanhante.Visible = False
                fraPessoas.Visible = True
                fraAluguel.Visible = False
            Case 5 ' Fiança Locativa
                fraPerfil.Visible = False
                fraCoberturas.Visible = True
                fraAcompanhante.Visible = False
                fraPessoas.Visible = False
                fraAluguel.Visible = True
            Case 6 ' Viagem
                fraPerfil.Visible = False
                fraCoberturas.Visible = True
                fraAcompanhante.Visible = True
                fraPessoas.Visible = False
                fraAluguel.Visible = False
            Case 7 ' Consórcio
                fraPerfil.Visible = False
                fraCoberturas.Visible = False
                fraAcompanhante.Visible = False
                fraPessoas.Visible = False
                fraAluguel.Visible = False
            Case 8 ' Previdência

                fraPerfil.Visible = False
                fraCoberturas.Visible = True
                fraAcompanhante.Visible = False
                fraPessoas.Visible = False
                fraAluguel.Visible = False
        End Select
        ' Saved values replace the defaults only when the load succeeds and parameters_fichaseguro
        ' has at least one row, and only its first row is read. The same call also binds the
        ' seg_itens grid.
        If carrega_dataset(stProposta.chave) Then
            If dsInicialFicha.Tables("parametros_fichaseguro").Rows.Count <> 0 Then
                Dim row As DataRow
                row = dsInicialFicha.Tables("parametros_fichaseguro").Rows(0)
                txtTitulo.Text = row("tituloficha")
                optRodape.EditValue = row("rodape")
                optAssinatura.EditValue = row("assinatura")
                optParcelas.EditValue = row("parcelas")
                optPremios.EditValue = row("premios")
                optComissao.EditValue = row("comissao")
                optParcelasComissao.EditValue = row("parcelascomissao")
                optObsCapa.EditValue = row("obscapa")
                optObsItem.EditValue = row("obsitem")
                optPerfil.EditValue = row("perfil")
                optCoberturas.EditValue = row("coberturas")
                optClausulas.EditValue = row("clausulas")
                optCondutores.EditValue = row("condutores")
                optAcessorios.EditValue = row("acessorios")
                optExtraCapa.EditValue = row("extracapa")
                optExtraItem.EditValue = row("extraitem")
                optAcompanhante.EditValue = row("acompanhante")
                optDependentes.EditValue = row("dependentes")
                optAlteracoes.EditValue = row("alteracoes")
                optBeneficiarios.EditValue = row("beneficiarios")
                optLocador.EditValue = row("locador")
                optLocatario.EditValue = row("locatario")
                optImobiliaria.EditValue = row("imobiliaria")
                optEnderecos.EditValue = row("enderecos")
                optEmails.EditValue = row("emails")
                optFones.EditValue = row("fones")
                optDetalhes.EditValue = row("detalhes")
            End If
        End If

        ' This runs after the saved values are applied, so a saved "S" for commission is forced
        ' back to "N" for users without vercomissao. Moving it above the load would let saved
        ' values re-enable the hidden options.
        If stUsuario.vercomissao = True Then
            fraComissao.Visible = True
            fraParcelasComissao.Visible = True
        Else
            optComissao.EditValue = "N"
            fraComissao.Visible = False
            optParcelasComissao.EditValue = "N"
            fraParcelasComissao.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Loads the saved choices and the seg_itens rows for wn_chaveproposta. It returns False when
    ''' the service returns no tables or when any exception is raised. wc_tipoacesso "D" calls
    ''' webservicelocal; any other value goes through the web client from criar_obj_web(0).
    ''' </summary>
    Function carrega_dataset(wn_chaveproposta As Integer) As Boolean
        ' The old tables are cleared before the call. If the call throws, the emptied dataset
        ' stays in place and the function returns False.
        dsInicialFicha.Tables.Clear()
        Try
            ' The wait indicator closes in Finally, so it closes whether the call succeeds, comes
            ' back empty or throws.
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsInicialFicha = webservicelocal.ds_FichaSeguroItensEscolha(wc_wregcliente, wn_chaveproposta)
            Else
                Dim webEnvio As New webSyteLio.ServiceSoapClient
                ' The freshly created client is replaced by the one criar_obj_web(0) returns.
                webEnvio = criar_obj_web(0)
                dsInicialFicha = webEnvio.ds_FichaSeguroItensEscolha(wc_wregcliente, wn_chaveproposta)
            End If
            If dsInicialFicha.Tables.Count = 0 Then
                carrega_dataset = False
            Else

                ' If the returned dataset has tables but none named seg_itens, the lookup yields
                ' Nothing and that is bound.
                SegitensBindingSource.DataSource = dsInicialFicha.Tables("seg_itens")

                carrega_dataset = True

            End If
        Catch ex As Exception
            ' Any exception, from the service or from binding, is swallowed and reported only as
            ' False.
            carrega_dataset = False
        Finally
            fechar_aguardando()
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' 05/08/2021
        If stFichaSeguro.tipo = 1 Then
            confirma_ficha_individual()
        Else
            ' The printer name is blanked first, so an empty name after the dialog means no
            ' printer was picked. The name, not the dialog result, decides whether to go on.
            PrintDialog1.PrinterSettings.PrinterName = ""
            PrintDialog1.ShowDialog()
            If PrintDialog1.PrinterSettings.PrinterName = "" Then
                Exit Sub
            End If
            ' The chosen printer is stored once, before the loop. The single-record path never
            ' sets it.
            wc_impressoralote = PrintDialog1.PrinterSettings.PrinterName

            Dim i As Integer, wn_chaveproposta As Integer

            ' Row handles 0 to RowCount-1 follow the grid's current sort and filter.
            ' GetDataSourceRowIndex maps each handle back to tbPropostas; for example, if handle 0
            ' shows data row 5, Rows(5) supplies the key. A False result from confirma_ficha_lote
            ' is ignored, and the loop moves on.
            For i = 0 To frmPropostasGeral.GridView1.RowCount - 1

                wn_chaveproposta = frmPropostasGeral.tbPropostas.Rows(frmPropostasGeral.GridView1.GetDataSourceRowIndex(i))("chaveproposta")
                confirma_ficha_lote(wn_chaveproposta)

            Next
        End If
    End Sub

    Function confirma_ficha_individual() As Boolean
        Dim i As Integer
        ' ds and dsItem lose their tables entirely. dsRel keeps its tables but loses their rows,
        ' so each sheet starts from empty report tables.
        ds.Tables.Clear()
        dsItem.Tables.Clear()

        For i = 0 To dsRel.Tables.Count - 1
            dsRel.Tables(i).Rows.Clear()
        Next

        ' Reset so a previous sheet's claim count does not carry over.
        wc_qtdsinistros = ""

        ' ***********************************************
        ' Carrega as tabelas que serão utilizadas no Relatório
        ' ***********************************************
        If carrega_dataset_comum(stProposta.chave) = False Then
            confirma_ficha_individual = False
            Exit Function
        End If


        ' This reads the first row of qtdsinistros, loaded by carrega_dataset_comum, which must
        ' hold a row. "n0" uses the current culture: a qtd of 1234 gives a new line and "Qtd.
        ' Sinistros: 1.234" under pt-BR. Zero leaves the text empty.
        If ds.Tables("qtdsinistros").Rows(0)("qtd") <> 0 Then
            wc_qtdsinistros = ControlChars.NewLine & "Qtd. Sinistros: " & Format(ds.Tables("qtdsinistros").Rows(0)("qtd"), "n0")
        End If

        ' 1 = AUTOS
        ' 2 = RELOCAL
        ' 3 = REDESCRIÇÃO
        ' 4 = PESSOAS
        ' 5 = FIANÇA LOCATÍCIA
        ' 6 = VIAGEM
        ' 7 = CONSÓRCIO
        ' 8 = PREVIDENCIA

        wc_numeropasta = ""

        Dim lb_ret As Boolean
        ' Starting at False means a tipoproposta outside 1–8 matches no loader, and the function
        ' stops before any building.
        lb_ret = False

        Select Case stProposta.tipoproposta
            Case 1 ' Auto
                lb_ret = carrega_auto(stProposta.chave)
            Case 2 ' Re-Local
                lb_ret = carrega_relocal(stProposta.chave)
            Case 3 ' Re-Descrição
                lb_ret = carrega_redescricao(stProposta.chave)
            Case 4 ' Pessoas (Vida, Acidentes, Saúde)
                lb_ret = carrega_pessoas(stProposta.chave)
            Case 5 ' Fiança Locativa
                lb_ret = carrega_fianca(stProposta.chave)
            Case 6 ' Viagem
                lb_ret = carrega_viagem(stProposta.chave)
            Case 7 ' Consórcio
                lb_ret = carrega_consorcio(stProposta.chave)
            Case 8 ' Previdencia
                lb_ret = carrega_previdencia(stProposta.chave)
        End Select

        If lb_ret = False Then
            confirma_ficha_individual = False
            Exit Function
        End If

        ' The common part is built before the type-specific part, and both run only after every
        ' loader has succeeded.
        monta_parte_comum()

        Select Case stProposta.tipoproposta
            Case 1 ' Auto
                monta_parte_auto()
            Case 2 ' Re-Local
                monta_parte_relocal()
            Case 3 ' Re-Descrição
                monta_parte_redescricao()
            Case 4 ' Pessoas (Vida, Acidentes, Saúde)
                monta_parte_pessoas()
            Case 5 ' Fiança Locativa
                monta_parte_fianca()
            Case 6 ' Viagem
                monta_parte_viagem()
            Case 7 ' Consórcio
                monta_parte_consorcio()
            Case 8 ' Previdencia
                monta_parte_previdencia()
        End Select

        ' Printing happens only after the sheet is fully built, so a failed load prints nothing.
        imprimir_ficha()

        confirma_ficha_individual = True
    End Function

    ''' <summary>
    ''' Unlike the single-record path, this takes the key as a parameter, also reloads that
    ''' proposal's saved data, and gets the type from the loaded ramos table.
    ''' </summary>
    Function confirma_ficha_lote(wn_chaveproposta As Integer) As Boolean
        ' 03/08/2021
        Dim i As Integer

        ds.Tables.Clear()
        dsItem.Tables.Clear()

        For i = 0 To dsRel.Tables.Count - 1
            dsRel.Tables(i).Rows.Clear()
        Next

        wc_qtdsinistros = ""

        ' OrElse skips carrega_dataset when the common load fails. Here carrega_dataset only
        ' refreshes dsInicialFicha and the seg_itens binding; the option controls keep the values
        ' set at load.
        If carrega_dataset_comum(wn_chaveproposta) = False OrElse carrega_dataset(wn_chaveproposta) = False Then
            confirma_ficha_lote = False
            Exit Function
        End If

        If ds.Tables("qtdsinistros").Rows(0)("qtd") <> 0 Then
            wc_qtdsinistros = ControlChars.NewLine & "Qtd. Sinistros: " & Format(ds.Tables("qtdsinistros").Rows(0)("qtd"), "n0")
        End If

        ' 1 = AUTOS
        ' 2 = RELOCAL
        ' 3 = REDESCRIÇÃO
        ' 4 = PESSOAS
        ' 5 = FIANÇA LOCATÍCIA
        ' 6 = VIAGEM
        ' 7 = CONSÓRCIO
        ' 8 = PREVIDENCIA

        stProposta.tipoproposta = ds.Tables("ramos").Rows(0)("codigo_tipo")

        ' The tipoproposta assignment just above takes codigo_tipo from the first ramos row. It is
        ' a shared value, so it stays changed for later proposals and after the batch ends.
        wc_numeropasta = ""

        Dim lb_ret As Boolean
        lb_ret = False

        Select Case stProposta.tipoproposta
            Case 1 ' Auto
                lb_ret = carrega_auto(wn_chaveproposta)
            Case 2 ' Re-Local
                lb_ret = carrega_relocal(wn_chaveproposta)
            Case 3 ' Re-Descrição
                lb_ret = carrega_redescricao(wn_chaveproposta)
            Case 4 ' Pessoas (Vida, Acidentes, Saúde)
                lb_ret = carrega_pessoas(wn_chaveproposta)
            Case 5 ' Fiança Locativa
                lb_ret = carrega_fianca(wn_chaveproposta)
            Case 6 ' Viagem
                lb_ret = carrega_viagem(wn_chaveproposta)
            Case 7 ' Consórcio
                lb_ret = carrega_consorcio(wn_chaveproposta)
            Case 8 ' Previdencia
                lb_ret = carrega_previdencia(wn_chaveproposta)
        End Select

        If lb_ret = False Then
            confirma_ficha_lote = False
            Exit Function
        End If

        ' Built in the same order as the single-record path: common part first, then the part for
        ' the type.
        monta_parte_comum()

        Select Case stProposta.tipoproposta
            Case 1 ' Auto
                monta_parte_auto()
            Case 2 ' Re-Local
                monta_parte_relocal()
            Case 3 ' Re-Descrição
                monta_parte_redescricao()
            Case 4 ' Pessoas (Vida, Acidentes, Saúde)
                monta_parte_pessoas()
            Case 5 ' Fiança Locativa
                monta_parte_fianca()
            Case 6 ' Viagem
                monta_parte_viagem()
            Case 7 ' Consórcio
                monta_parte_consorcio()
            Case 8 ' Previdencia
                monta_parte_previdencia()
        End Select

        ' Called once per proposal, so a batch of N keys that load without failure prints N
        ' sheets.
        imprimir_ficha()

        ' True is returned only after imprimir_ficha is called. Any earlier load failure has
        ' already returned False.
        confirma_ficha_lote = True
    End Function

End Class
