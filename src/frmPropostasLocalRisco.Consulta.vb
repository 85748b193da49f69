' Partial form class that loads risk-location proposals from a web service into a grid, and lets
' the user filter, print, open a proposal's digital folder and save or delete the grid layout.
' carrega_propostas turns each checked filter radio into a 0/1 flag, or a status code, sends the
' flags with eight dates to the service, fills a combined CPF/CNPJ column and binds the table. The
' CheckedChanged handlers enable each date editor or the status combo only while its radio is
' checked. tbPropostas is shared state: it is filled by loading and read by the digital-folder
' handler through the focused grid row.
Imports DevExpress.XtraNavBar
Imports SyteLio.Rotinas
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Docking2010
Imports SyteLio.webSyteLio
Imports DevExpress.XtraEditors

Partial Public Class frmPropostasLocalRisco
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once the table is filled and bound, or False after showing an error when the
    ''' result is empty or the service call throws.
    ''' </summary>
    Function carrega_propostas() As Boolean
        Dim nlinha As Integer = 0

        Dim iVigIni As Integer = 0
        Dim iVigFin As Integer = 0
        Dim iEmissaoIni As Integer = 0
        Dim iEmissaoFin As Integer = 0
        Dim iInicioIni As Integer = 0
        Dim iInicioFin As Integer = 0
        Dim iCadastroIni As Integer = 0
        Dim iCadastroFin As Integer = 0
        Dim iStatus As Integer = 0
        Dim iUltimoNumero As Integer = 0

        Dim dtVigenciaI As Date
        Dim dtVigenciaF As Date
        Dim dtEmissaoI As Date
        Dim dtEmissaoF As Date
        Dim dtCadastroI As Date
        Dim dtCadastroF As Date
        Dim dtInicioI As Date
        Dim dtInicioF As Date

        Dim blFiltro As Boolean = False

        ' Each flag stays 0 unless its radio is checked. For example, checking only rEmissao1
        ' sends iEmissaoIni = 1 with every other flag at 0.
        If rVigencia1.Checked Then
            iVigIni = 1
            blFiltro = True
        End If
        If rVigencia2.Checked Then
            iVigFin = 1
            blFiltro = True
        End If
        If rEmissao1.Checked Then
            iEmissaoIni = 1
            blFiltro = True
        End If
        If rEmissao2.Checked Then
            iEmissaoFin = 1
            blFiltro = True
        End If
        If rInicio1.Checked Then
            iInicioIni = 1
            blFiltro = True
        End If
        If rInicio2.Checked Then
            iInicioFin = 1
            blFiltro = True
        End If
        If rCadastro1.Checked Then
            iCadastroIni = 1
            blFiltro = True
        End If
        If rCadastro2.Checked Then
            iCadastroFin = 1
            blFiltro = True
        End If
        ' The combo value is converted here, before the Try, so a value CInt cannot convert raises
        ' an exception outside the error handling below.
        If rStatus.Checked Then
            iStatus = CInt(cStatus.EditValue)
            blFiltro = True
        End If
        If rUltimaProposta.Checked Then
            iUltimoNumero = 1
            blFiltro = True
        End If

        ' Rows are cleared before the call, so the previously loaded rows are gone even if the
        ' service call then fails.
        tbPropostas.Rows.Clear()

        ' All eight dates pass through data12 and are sent to the service whether or not their
        ' flags are set.
        dtVigenciaI = data12(dtInicioVig.DateTime)
        dtVigenciaF = data12(dtFinalVig.DateTime)
        dtEmissaoI = data12(dtInicioEmissao.DateTime)
        dtEmissaoF = data12(dtFinalEmissao.DateTime)
        dtInicioI = data12(dtInicio1.DateTime)
        dtInicioF = data12(dtInicio2.DateTime)
        dtCadastroI = data12(dtCadastro1.DateTime)
        dtCadastroF = data12(dtCadastro2.DateTime)

        Try
            exibir_aguardando()
            ' Access type "D" uses the existing webservicelocal client. Any other type uses the
            ' client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbPropostas = webservicelocal.dsPropostasLocalRisco(wc_wregcliente, iVigIni, iVigFin, dtVigenciaI, dtVigenciaF, iEmissaoIni, iEmissaoFin,
                                                dtEmissaoI, dtEmissaoF, iInicioIni, iInicioFin, dtInicioI, dtInicioF, iCadastroIni, iCadastroFin, dtCadastroI, dtCadastroF, iStatus, iUltimoNumero)
            Else
                ' The freshly constructed client is replaced at once by the instance criar_obj_web
                ' returns.
                Dim WSSegFlex = New SyteLio.webSyteLio.ServiceSoapClient
                WSSegFlex = criar_obj_web(0)
                tbPropostas = WSSegFlex.dsPropostasLocalRisco(wc_wregcliente, iVigIni, iVigFin, dtVigenciaI, dtVigenciaF, iEmissaoIni, iEmissaoFin,
                                                dtEmissaoI, dtEmissaoF, iInicioIni, iInicioFin, dtInicioI, dtInicioF, iCadastroIni, iCadastroFin, dtCadastroI, dtCadastroF, iStatus, iUltimoNumero)
            End If

            fechar_aguardando()

            ' When tb_Vazia reports the returned table empty, the error message is shown and the
            ' grid is not rebound.
            If tb_Vazia(tbPropostas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_propostas = False
                Exit Function
            End If

            For x = 0 To tbPropostas.Rows.Count - 1
                Dim dr = tbPropostas.Rows(x)
                ' A codpessoa of 1 copies cpf into cpfcnpj, and any other value copies cnpj. For
                ' example, a row with codpessoa 2 shows its cnpj.
                If dr.Item("codpessoa") = 1 Then
                    dr.Item("cpfcnpj") = dr.Item("cpf")
                Else
                    dr.Item("cpfcnpj") = dr.Item("cnpj")
                End If
                dr = Nothing
            Next

            ' Marks the cpfcnpj edits as accepted, so the bound table starts with no pending
            ' changes.
            tbPropostas.AcceptChanges()
            PropostasGeralBindingSource.DataSource = tbPropostas
            carrega_propostas = True
            Exit Function
        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_propostas = False
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Each filter radio's handler mirrors its Checked state onto the Enabled state of its date
    ''' editor, or of the status combo for rStatus.
    ''' </summary>
    Private Sub rVigencia1_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia1.CheckedChanged
        dtInicioVig.Enabled = rVigencia1.Checked
    End Sub

    Private Sub rVigencia2_CheckedChanged(sender As Object, e As EventArgs) Handles rVigencia2.CheckedChanged
        dtFinalVig.Enabled = rVigencia2.Checked
    End Sub

    Private Sub rEmissao1_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao1.CheckedChanged
        dtInicioEmissao.Enabled = rEmissao1.Checked
    End Sub

    Private Sub rEmissao2_CheckedChanged(sender As Object, e As EventArgs) Handles rEmissao2.CheckedChanged
        dtFinalEmissao.Enabled = rEmissao2.Checked
    End Sub

    Private Sub rInicio1_CheckedChanged(sender As Object, e As EventArgs) Handles rInicio1.CheckedChanged
        dtInicio1.Enabled = rInicio1.Checked
    End Sub

    Private Sub rInicio2_CheckedChanged(sender As Object, e As EventArgs) Handles rInicio2.CheckedChanged
        dtInicio2.Enabled = rInicio2.Checked
    End Sub

    Private Sub rCadastro1_CheckedChanged(sender As Object, e As EventArgs) Handles rCadastro1.CheckedChanged
        dtCadastro1.Enabled = rCadastro1.Checked
    End Sub

    Private Sub rCadastro2_CheckedChanged(sender As Object, e As EventArgs) Handles rCadastro2.CheckedChanged
        dtCadastro2.Enabled = rCadastro2.Checked
    End Sub

    Private Sub rStatus_CheckedChanged(sender As Object, e As EventArgs) Handles rStatus.CheckedChanged
        cStatus.Enabled = rStatus.Checked
    End Sub

    ''' <summary>
    ''' Opens the digital folder of the focused proposal. The row is read from tbPropostas at the
    ''' index wn_linhadev gives for GridView1, after linha_valida confirms a row is usable.
    ''' </summary>
    Private Sub navDigital_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDigital.LinkClicked
        Dim label1 As String = ""
        Dim label2 As String = ""

        If linha_valida(GridView1) = False Then Exit Sub

        Dim dr As DataRow = tbPropostas.Rows(wn_linhadev(GridView1))

        ' stProposta is updated before the producer access check, so it keeps these values even
        ' when the check stops the handler.
        stProposta.chave = dr.Item("chaveproposta")
        stProposta.chavepasta = 0

        label1 = dr.Item("nome")
        label2 = dr.Item("descricaoseguro")

        ' The handler stops silently here when acesso_produtor_proposta returns False for the
        ' user's producer code and the row's producer code.
        If acesso_produtor_proposta(stUsuario.cod_produtor, dr.Item("cod_produtor")) = False Then
            Exit Sub
        End If

        dr = Nothing

        If configura_pastas_digitais() = False Then Exit Sub

        ' stDigital carries the row's labels, origin 31 and the proposal key into frmDigital.
        ' somentevisualizar = False opens it for editing rather than viewing only.
        stDigital.label1 = label1
        stDigital.label2 = label2

        stDigital.origem = 31

        stDigital.codorigem = stProposta.chave

        stDigital.somentevisualizar = False

        frmDigital.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Relatório de Locais de Risco", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's Name, the same key excluir_layout_grid uses to
        ' delete it.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub

    Private Sub navQuebraLinha_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navQuebraLinha.LinkClicked
        quebrar_linhas()
    End Sub

    ''' <summary>
    ''' Each group's custom button passes its own start/end date pair to aciona_data_completa:
    ''' validity here, then issue, start and registration below.
    ''' </summary>
    Private Sub fraPeriodo_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        Call aciona_data_completa(dtInicioVig, dtFinalVig)
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        Call aciona_data_completa(dtInicioEmissao, dtFinalEmissao)
    End Sub

    Private Sub GroupControl10_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl10.CustomButtonClick
        Call aciona_data_completa(dtInicio1, dtInicio2)
    End Sub

    Private Sub GroupControl11_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl11.CustomButtonClick
        Call aciona_data_completa(dtCadastro1, dtCadastro2)
    End Sub

End Class
