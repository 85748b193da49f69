' Loads the settings form from server data. On Load it adapts the postal-code field for region
' code 2 and calls carrega_dataset to fetch five tables. If that call fails, it disposes the form.
' It then derives two license values from the first tbControle row and decodes two logo images
' from byte columns of the first tbParametros row. It also fills nineteen option labels and radio
' values from tbParametrosOpcoes by codigo, all of which depend on carrega_dataset having replaced
' those tables first.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports System.IO
Imports System.Management

Partial Public Class frmConfiguracoes
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmConfiguracoes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call texto_frameEstado(fraEstado)

        ' For region code 2 the input mask is cleared and length capped at 9, so a free-form
        ' postal code can be typed, and the frame caption is relabelled to match.
        If stRegiao.codigo = 2 Then        'pais = 2 Portugal
            txtCEP.Properties.Mask.EditMask = ""
            txtCEP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            txtCEP.Properties.MaxLength = 9
            fraCEP.Text = "Cod.Postal"
        End If

        ' When loading fails, the form is disposed and Load returns here, so none of the row-0
        ' reads below run against missing tables.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        Call carrega_combo_tipo_logradouro(cmbTipoLogradouro)

        'Calcula e Exibe licenças
        Dim numerosert As Integer
        ' Row 0 exists here because carrega_dataset returns False when tbControle is empty.
        numerosert = tbControle.Rows(0).Item("registro")

        ' Worked example: a registro of 4040010 becomes 10, then 30, and that number is shown in
        ' LabelControl2 through implicit conversion to text.
        numerosert = numerosert - 4040000
        numerosert = numerosert * 3

        LabelControl2.Text = numerosert

        Dim numeroRegistro As Integer
        numeroRegistro = tbControle.Rows(0).Item("registro")

        ' The registro is wrapped on both sides, so 4040010 becomes IT4040010IT, and that string
        ' is passed to criptografa with a fixed key; the result fills TextEdit11.
        Dim it As String = "IT" & numeroRegistro & "IT"


        TextEdit11.Text = criptografa(it, "CHAVE_CRIPTOGRAFIA")

        ' A DBNull column or unreadable image bytes throw here, and the Catch leaves the picture
        ' box empty instead of aborting Load.
        Try
            ' recupera logo impresso
            Dim dado_logo_imp() As Byte = tbParametros.Rows(0).Item("logo_imp")
            Dim stream1 As New IO.MemoryStream(dado_logo_imp)
            Dim img1 As New Bitmap(stream1)
            pctLogoImp.Image = img1
        Catch ex As Exception
            pctLogoImp.Image = Nothing
            pctLogoImp.Refresh()
        End Try

        ' The e-mail logo has its own Try, so a bad printed logo does not clear this one and vice
        ' versa.
        Try
            ' recupera logo email
            Dim dado_logo_email() As Byte = tbParametros.Rows(0).Item("logo_email")
            Dim stream2 As New IO.MemoryStream(dado_logo_email)
            Dim img2 As New Bitmap(stream2)
            pctLogoEmail.Image = img2
        Catch ex As Exception
            pctLogoEmail.Image = Nothing
            pctLogoEmail.Refresh()
        End Try

        ' This option comes from the local settings structure, not from any of the loaded tables.
        optFecharSistema.EditValue = stLocal.perguntafechar

        'setar label opc1
        lblDataProducao.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 1)
        ' Each option code N supplies two columns of the same row: descricao becomes the label
        ' text and valor, read as an integer, becomes the radio group value; the same pair repeats
        ' for codes 1 through 19.
        optDataProducao.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 1)

        'setar label opc2
        lblLetraChamado.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 2)
        optLetraChamado.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 2)

        'setar label opc3
        lblDataPadraoBaixa.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 3)
        optDataPadraoBaixa.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 3)

        'setar label opc4
        lblLetraProspect.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 4)
        optLetraProspect.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 4)

        'setar label opc5
        lblBaixaAjuste.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 5)
        optBaixaAjuste.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 5)

        'setar label opc6
        lblDetalhadaFaturaDataPessoas.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 6)
        optDetalhadaFaturaDataPessoas.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 6)

        'setar label opc7
        lblDetalhadaFaturaPrimeiraParcela.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 7)
        optDetalhadaFaturaPrimeiraParcela.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 7)

        'setar label opc8
        lblBaixaImpostoRetido.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 8)
        optBaixaImpostoRetido.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 8)

        'setar label opc9
        lblCodigoCliente.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 9)
        optCodigoCliente.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 9)

        'setar label opc10
        lblAvisoVigencia.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 10)
        optAvisoVigencia.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 10)

        'setar label opc11
        lblExibirFinalVigencia.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 11)
        optExibirFinalVigencia.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 11)

        'setar label opc12
        lblAtualizaCabecChamado.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 12)
        optAtualizaCabecChamado.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 12)

        'setar label opc13
        lblAlteraProdutor.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 13)
        optAlteraProdutor.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 13)

        'setar label opc14
        lblIT.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 14)
        optIT.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 14)

        'setar label opc15
        lblAvisoChamado.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 15)
        optAvisoChamado.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 15)

        'setar label opc16
        lblProdutorVisualizaClientes.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 16)
        optProdutorVisualizaClientes.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 16)

        'setar label opc17
        lblAvisoVigencia10dias.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 17)
        optAvisoVigencia10dias.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 17)

        'setar label opc18
        lblMultiplasJanelas.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 18)
        optMultiplasJanelas.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 18)

        'setar label opc19
        lblVigenciaAdm.Text = find_dataset(tbParametrosOpcoes, "codigo", "descricao", 19)
        optVigenciaAdm.EditValue = find_dataset_int(tbParametrosOpcoes, "codigo", "valor", 19)

    End Sub


#Region "carregar"
    ''' <summary>
    ''' Reloads the five tables from the server and binds four of them to their binding sources,
    ''' returning True on success and False after showing an error. Rows are cleared first, and each
    ''' table reference is then replaced by the service result.
    ''' </summary>
    Public Function carrega_dataset()
        tbParametros.Rows.Clear()
        tbParametrosEmail.Rows.Clear()
        tbAEstado.Rows.Clear()
        tbControle.Rows.Clear()
        tbParametrosOpcoes.Rows.Clear()

        Try
            Call exibir_aguardando()
            ' Access type D uses the shared webservicelocal client, and any other type builds a
            ' client through criar_obj_web(0). Both branches request the same tables with the same
            ' key columns and an empty last argument.
            If wc_tipoacesso = "D" Then
                tbParametros = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "parametros", "chave", "")
                tbParametrosEmail = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "parametros_email", "chave", "")
                tbControle = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "controle", "codigo", "")
                tbAEstado = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_estado", "sigla", "")
                tbParametrosOpcoes = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "parametros_opcoes", "codigo", "")
            Else
                Dim webserv As New webSyteLio.ServiceSoapClient
                webserv = criar_obj_web(0)
                tbParametros = webserv.carrega_cadastro_padrao(wc_wregcliente, "parametros", "chave", "")
                tbParametrosEmail = webserv.carrega_cadastro_padrao(wc_wregcliente, "parametros_email", "chave", "")
                tbControle = webserv.carrega_cadastro_padrao(wc_wregcliente, "controle", "codigo", "")
                tbAEstado = webserv.carrega_cadastro_padrao(wc_wregcliente, "a_estado", "sigla", "")
                tbParametrosOpcoes = webserv.carrega_cadastro_padrao(wc_wregcliente, "parametros_opcoes", "codigo", "")
            End If

            ' The wait indicator is closed before the checks. An exception from a service call
            ' jumps straight to the Catch and skips this line.
            Call fechar_aguardando()

            ' Or, unlike OrElse, evaluates all four tb_Vazia calls. tbParametrosOpcoes is not
            ' among them, so an empty options table still lets this return True.
            If tb_Vazia(tbParametros) Or tb_Vazia(tbParametrosEmail) _
            Or tb_Vazia(tbControle) Or tb_Vazia(tbAEstado) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else

                ' Binding happens only after all four checks pass, so bound editors are never
                ' attached to a partly loaded set.
                ParametrosBindingSource.DataSource = tbParametros
                ParametrosemailBindingSource.DataSource = tbParametrosEmail
                ControleBindingSource.DataSource = tbControle
                AestadoBindingSource.DataSource = tbAEstado

                Return True
            End If

        Catch ex As Exception
            ' Service or network errors become a message and a False result, which makes Load
            ' dispose the form.
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

#End Region

    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        ' The form is disposed only on confirmation; declining keeps it open with its edits.
        ' Nothing in this handler writes the tables back.
        If confirma("Sair", "Pode sair sem salvar ?", True) Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

End Class
