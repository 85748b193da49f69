' Saves the general settings form: pending edits are committed, the company and email parameter
' rows are validated, chosen logo files are read into byte columns, and nineteen option values are
' packed into a code/value table. All of this goes to frmParametros_Salvar, either through
' webservicelocal or through a client built by criar_obj_web. On success the result is copied into
' frmInicial's dataset and the shared settings structures, and the form is disposed. The logo
' buttons talk to consiste_campos only through the logo text boxes: a file path means load that
' file, "X" means clear the column, and an empty box leaves the column untouched. A separate
' button checks the email fields before opening frmTestarSMTP.
Imports System.IO

Partial Public Class frmConfiguracoes
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' EndEdit runs first so that values still pending in bound controls reach tbParametros and
    ''' tbParametrosEmail before consiste_campos reads them.
    ''' </summary>
    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ParametrosBindingSource.EndEdit()
        ParametrosemailBindingSource.EndEdit()

        ' consiste_campos does more than validate: it also writes the logo bytes into
        ' tbParametros, so it must run before that table is sent.
        If consiste_campos() = False Then Exit Sub

        If Not Rotinas.confirma("Salvar", "Pode salvar Configurações Gerais ?", False) Then Exit Sub

        ' Each row pairs a fixed option code with the matching radio group's value; the code is
        ' always the row index plus one, so row 8 carries codigo 9 from optCodigoCliente.
        Dim tbOpcoes As New DataTable("parametros_opcoes")
        tbOpcoes.Columns.Add("codigo", GetType(Integer))
        tbOpcoes.Columns.Add("valor", GetType(Integer))

        tbOpcoes.Rows.Add()
        tbOpcoes.Rows(0).Item("codigo") = 1
        tbOpcoes.Rows(0).Item("valor") = optDataProducao.EditValue
        tbOpcoes.Rows.Add() '2
        tbOpcoes.Rows(1).Item("codigo") = 2
        tbOpcoes.Rows(1).Item("valor") = optLetraChamado.EditValue
        tbOpcoes.Rows.Add() '3
        tbOpcoes.Rows(2).Item("codigo") = 3
        tbOpcoes.Rows(2).Item("valor") = optDataPadraoBaixa.EditValue
        tbOpcoes.Rows.Add() '4
        tbOpcoes.Rows(3).Item("codigo") = 4
        tbOpcoes.Rows(3).Item("valor") = optLetraProspect.EditValue
        tbOpcoes.Rows.Add() '5
        tbOpcoes.Rows(4).Item("codigo") = 5
        tbOpcoes.Rows(4).Item("valor") = optBaixaAjuste.EditValue
        tbOpcoes.Rows.Add() '6
        tbOpcoes.Rows(5).Item("codigo") = 6
        tbOpcoes.Rows(5).Item("valor") = optDetalhadaFaturaDataPessoas.EditValue
        tbOpcoes.Rows.Add() '7
        tbOpcoes.Rows(6).Item("codigo") = 7
        tbOpcoes.Rows(6).Item("valor") = optDetalhadaFaturaPrimeiraParcela.EditValue
        tbOpcoes.Rows.Add() '8
        tbOpcoes.Rows(7).Item("codigo") = 8
        tbOpcoes.Rows(7).Item("valor") = optBaixaImpostoRetido.EditValue
        tbOpcoes.Rows.Add() '9
        tbOpcoes.Rows(8).Item("codigo") = 9
        tbOpcoes.Rows(8).Item("valor") = optCodigoCliente.EditValue
        tbOpcoes.Rows.Add() '10
        tbOpcoes.Rows(9).Item("codigo") = 10
        tbOpcoes.Rows(9).Item("valor") = optAvisoVigencia.EditValue
        tbOpcoes.Rows.Add() '11
        tbOpcoes.Rows(10).Item("codigo") = 11
        tbOpcoes.Rows(10).Item("valor") = optExibirFinalVigencia.EditValue
        tbOpcoes.Rows.Add() '12
        tbOpcoes.Rows(11).Item("codigo") = 12
        tbOpcoes.Rows(11).Item("valor") = optAtualizaCabecChamado.EditValue
        tbOpcoes.Rows.Add() '13
        tbOpcoes.Rows(12).Item("codigo") = 13
        tbOpcoes.Rows(12).Item("valor") = optAlteraProdutor.EditValue
        tbOpcoes.Rows.Add() '14
        tbOpcoes.Rows(13).Item("codigo") = 14
        tbOpcoes.Rows(13).Item("valor") = optIT.EditValue
        tbOpcoes.Rows.Add() '15
        tbOpcoes.Rows(14).Item("codigo") = 15
        tbOpcoes.Rows(14).Item("valor") = optAvisoChamado.EditValue
        tbOpcoes.Rows.Add() '16
        tbOpcoes.Rows(15).Item("codigo") = 16
        tbOpcoes.Rows(15).Item("valor") = optProdutorVisualizaClientes.EditValue
        tbOpcoes.Rows.Add() '17
        tbOpcoes.Rows(16).Item("codigo") = 17
        tbOpcoes.Rows(16).Item("valor") = optAvisoVigencia10dias.EditValue
        tbOpcoes.Rows.Add() '18
        tbOpcoes.Rows(17).Item("codigo") = 18
        tbOpcoes.Rows(17).Item("valor") = optMultiplasJanelas.EditValue
        tbOpcoes.Rows.Add() '19
        tbOpcoes.Rows(18).Item("codigo") = 19
        tbOpcoes.Rows(18).Item("valor") = optVigenciaAdm.EditValue
        ' vf records whether the call returned; an exception in either branch sets it to False and
        ' the exception itself is discarded.
        Dim vf As Boolean = True
        Dim tb_retorno As New DataTable

        ' Access type "D" calls webservicelocal directly; any other value uses the client returned
        ' by criar_obj_web(0). Both pass the same four arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = webservicelocal.frmParametros_Salvar(wc_wregcliente, tbParametros, tbParametrosEmail, tbOpcoes)
            Catch ex As Exception
                vf = False
            Finally
                ' Finally closes the waiting indicator whether or not the call failed.
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws_seg As New webSyteLio.ServiceSoapClient
                ws_seg = criar_obj_web(0)
                tb_retorno = ws_seg.frmParametros_Salvar(wc_wregcliente, tbParametros, tbParametrosEmail, tbOpcoes)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception ends up here as the same connection message, and the form stays open.
        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The returned table is read from its first row, which must hold a Boolean vf and, on
        ' refusal, a mensagem text shown to the user.
        If tb_retorno.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(CType(tb_retorno.Rows(0).Item("mensagem"), String))
            Exit Sub
        End If
        ' Only nome, razao, cidade and logo_imp are mirrored into frmInicial. AcceptChanges keeps
        ' these copied values from showing as pending edits in that dataset.
        With My.Forms.frmInicial
            .dsInicial.Tables("parametros_corretora").Rows(0).Item("nome") = tbParametros.Rows(0).Item("nome")
            .dsInicial.Tables("parametros_corretora").Rows(0).Item("razao") = tbParametros.Rows(0).Item("razao")
            .dsInicial.Tables("parametros_corretora").Rows(0).Item("cidade") = tbParametros.Rows(0).Item("cidade")
            .dsInicial.Tables("parametros_corretora").Rows(0).Item("logo_imp") = tbParametros.Rows(0).Item("logo_imp")
            .dsInicial.Tables("parametros_corretora").AcceptChanges()
        End With
        ' optFecharSistema is not part of tbOpcoes. It is kept in stLocal, and gravar_config runs
        ' only when the value actually changed.
        If optFecharSistema.EditValue <> stLocal.perguntafechar Then
            stLocal.perguntafechar = optFecharSistema.EditValue
            gravar_config()
        End If

        stChamado.tipoletra = optLetraChamado.EditValue
        stFinanceiro.datapadraobaixacomissao = optDataPadraoBaixa.EditValue
        stProspect.tipoletra = optLetraProspect.EditValue
        ' Most options map the value 1 to False and any other value to True; for example,
        ' optBaixaAjuste = 1 gives usarajuste False and 2 gives True.
        stBaixaComissao.usarajuste = IIf(optBaixaAjuste.EditValue = 1, False, True)
        stBaixaComissao.impostoretido = IIf(optBaixaImpostoRetido.EditValue = 1, False, True)
        stProducaoDetalhada.padrao_datapessoas = IIf(optDetalhadaFaturaDataPessoas.EditValue = 1, False, True)
        stProducaoDetalhada.padrao_primeiraparcela = IIf(optDetalhadaFaturaPrimeiraParcela.EditValue = 1, False, True)
        stCliente.sugerircodigoefetivo = IIf(optCodigoCliente.EditValue = 1, False, True)
        stProposta.avisovigencia = IIf(optAvisoVigencia.EditValue = 1, False, True)
        stProposta.exibirfinalvigencia = IIf(optExibirFinalVigencia.EditValue = 1, False, True)
        stChamado.atualizarcabec = IIf(optAtualizaCabecChamado.EditValue = 1, False, True)
        stCliente.alteraprodutor = IIf(optAlteraProdutor.EditValue = 1, False, True)
        stChamado.avisochamadoinicial = IIf(optAvisoChamado.EditValue = 1, False, True)
        stCliente.produtorvisualizalista = IIf(optProdutorVisualizaClientes.EditValue = 1, False, True)
        stProposta.avisovigencia10dias = IIf(optAvisoVigencia10dias.EditValue = 1, False, True)
        ' These last two compare against 0 instead, so here 0 is False and any other value is
        ' True.
        stFormulario.janelassimultaneas = IIf(optMultiplasJanelas.EditValue = 0, False, True)
        stProposta.vigenciaadm = IIf(optVigenciaAdm.EditValue = 0, False, True)
        ' The form is disposed only after a successful save; every earlier Exit Sub leaves it open
        ' with its edits.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order. The first failure shows its message and returns False, which
    ''' can leave logo columns already updated by checks that ran before it.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        With tbParametros.Rows(0)
            If Trim(CType(.Item("razao"), String)) = "" Then
                Rotinas.mensagem("Atenção!", "Informe a Razão Social da corretora.")
                Return False
            End If

            If Trim(CType(.Item("nome"), String)) = "" Then
                Rotinas.mensagem("Atenção!", "Informe o Nome para Exibição da Corretora.")
                Return False
            End If
        End With
        ' If any of smtp, usuario or senha is filled, or the copy box is ticked, all three become
        ' required. When all three are blank and the box is clear, email settings are skipped.
        With tbParametrosEmail.Rows(0)
            If (Trim(CType(.Item("smtp"), String)) <> "" Or
                Trim(CType(.Item("usuario"), String)) <> "" Or
                Trim(CType(.Item("senha"), String)) <> "") Or
                .Item("chkcopia") = True Then
                If Trim(CType(.Item("smtp"), String)) = "" Then
                    Rotinas.mensagem("Atenção!", "Informe o SMTP da conta de email.")
                    Return False
                End If
                If Trim(CType(.Item("usuario"), String)) = "" Then
                    Rotinas.mensagem("Atenção!", "Informe o Usuário da conta de email.")
                    Return False
                End If
                If Trim(CType(.Item("senha"), String)) = "" Then
                    Rotinas.mensagem("Atenção!", "Informe a Senha da conta de email.")
                    Return False
                End If
            End If
            ' A ticked copy box also needs a contacopia account, on top of the three fields above.
            If .Item("chkcopia") = True Then
                If Trim(CType(.Item("contacopia"), String)) = "" Then
                    Rotinas.mensagem("Atenção!", "Informe a Conta para envio de cópia de email.")
                    Return False
                End If
            End If
        End With
        ' "X" is the marker set by the clear buttons and is not a path. A real path must still
        ' exist at save time, and its file is read into logo_imp.
        If Trim(txtLogoImp.Text) <> "" And Trim(txtLogoImp.Text) <> "X" Then
            Dim estegravacao As New FileInfo(Trim(txtLogoImp.Text))
            If Not estegravacao.Exists Then
                mensagem("Atenção!", "O arquivo selecionado para logotipo de impressão não foi encontrado. Selecione outro arquivo.")
                Return False
            Else
                tbParametros.Rows(0).Item("logo_imp") = retorna_byte(txtLogoImp.Text)
            End If
        Else
            ' Clearing stores DBNull; an empty box leaves the current logo_imp value in place.
            If Trim(txtLogoImp.Text) = "X" Then
                tbParametros.Rows(0).Item("logo_imp") = DBNull.Value
            End If
        End If

        ' Same rule as the print logo, applied to txtLogoEmail and the logo_email column.
        If Trim(txtLogoEmail.Text) <> "" And Trim(txtLogoEmail.Text) <> "X" Then
            Dim esteemail As New FileInfo(Trim(txtLogoEmail.Text))
            If Not esteemail.Exists Then
                mensagem("Atenção!", "O arquivo selecionado para logotipo de email não foi encontrado. Selecione outro arquivo.")
                Return False
            Else
                tbParametros.Rows(0).Item("logo_email") = retorna_byte(txtLogoEmail.Text)
            End If
        Else
            If Trim(txtLogoEmail.Text) = "X" Then
                tbParametros.Rows(0).Item("logo_email") = DBNull.Value
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Copies the legal name (razao) into the display name (nome), after committing the grid edit
    ''' so the latest razao is used.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ParametrosBindingSource.EndEdit()
        tbParametros.Rows(0).Item("nome") = tbParametros.Rows(0).Item("razao")
    End Sub

    ''' <summary>
    ''' Reads the whole file into one byte array sized from FileInfo.Length. Convert.ToInt32 would
    ''' overflow above Int32.MaxValue bytes, but the pickers limit files to 50000 or 20000 bytes.
    ''' </summary>
    Public Function retorna_byte(ByVal wc_nomearquivo As Object) As Object
        Dim fs As New IO.FileStream(CType(wc_nomearquivo, String), IO.FileMode.Open, IO.FileAccess.Read)
        Dim ef As New IO.FileInfo(CType(wc_nomearquivo, String))
        Dim iTamanhoTotal As Long = ef.Length
        Dim iTamanho As Long
        iTamanho = Convert.ToInt32(iTamanhoTotal)
        Dim imagem As Byte() = New Byte(iTamanho - 1) {}
        fs.Read(imagem, 0, iTamanho)
        'Fechar o arquivo
        fs.Close()

        Return imagem
    End Function

    ''' <summary>
    ''' Picks the print logo. An empty FileName after the dialog means it was cancelled. Files over
    ''' 50000 bytes are rejected; otherwise the image is previewed and the path is left in
    ''' txtLogoImp for consiste_campos to read.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.OpenFileDialog1.InitialDirectory = "c:\"
        Me.OpenFileDialog1.Filter = "Imagens|(*.BMP;*.JPG;*.GIF;*.bmp;*.jpg;*.gif)"
        Me.OpenFileDialog1.FilterIndex = 2
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.ShowDialog()
        If Me.OpenFileDialog1.FileName.ToString = "" Then Exit Sub
        Dim estearquivo As New FileInfo(OpenFileDialog1.FileName)
        If estearquivo.Length > 50000 Then
            mensagem("Atenção!", "Tamanho máximo permitido para o arquivo é de 50 Kb.")
            Exit Sub
        End If
        Me.pctLogoImp.Load(OpenFileDialog1.FileName)
        txtLogoImp.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Clears the preview and sets the "X" marker so that the next save writes DBNull to logo_imp.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.pctLogoImp.Image = Nothing
        txtLogoImp.Text = "X"
    End Sub

    ''' <summary>
    ''' Same as the print logo picker, but with a 20000-byte limit and using pctLogoEmail and
    ''' txtLogoEmail.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.OpenFileDialog1.InitialDirectory = "c:\"
        Me.OpenFileDialog1.Filter = "Imagens|(*.BMP;*.JPG;*.GIF;*.bmp;*.jpg;*.gif)"
        Me.OpenFileDialog1.FilterIndex = 2
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.ShowDialog()
        If Me.OpenFileDialog1.FileName.ToString = "" Then Exit Sub
        Dim estearquivo As New FileInfo(OpenFileDialog1.FileName)
        If estearquivo.Length > 20000 Then
            mensagem("Atenção!", "Tamanho máximo permitido para o arquivo é de 20 Kb.")
            Exit Sub
        End If
        Me.pctLogoEmail.Load(OpenFileDialog1.FileName)
        txtLogoEmail.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Sets the "X" marker so that the next save writes DBNull to logo_email.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Me.pctLogoEmail.Image = Nothing
        txtLogoEmail.Text = "X"
    End Sub

    ''' <summary>
    ''' Checks the email row before testing it: smtp, usuario and senha are always required here,
    ''' and porta must be nonzero, which the save path does not check.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ParametrosemailBindingSource.EndEdit()

        With tbParametrosEmail.Rows(0)
            If Trim(CType(.Item("smtp"), String)) = "" Then
                Rotinas.mensagem("Atenção!", "Informe o Servidor de SMTP da corretora.")
                Exit Sub
            End If
            If Trim(CType(.Item("usuario"), String)) = "" Then
                Rotinas.mensagem("Atenção!", "Informe o Usuário da Conta de Email da corretora.")
                Exit Sub
            End If
            If Trim(CType(.Item("senha"), String)) = "" Then
                Rotinas.mensagem("Atenção!", "Informe a Senha da Conta de Email da corretora.")
                Exit Sub
            End If
            If .Item("porta") = 0 Then
                Rotinas.mensagem("Atenção!", "Informe a Porta para envio de email. A porta padrão é 25.")
                Exit Sub
            End If
        End With

        ' frmTestarSMTP is shown modally, so the settings form waits until the test dialog closes.
        With frmTestarSMTP
            .ShowDialog()
        End With
    End Sub
End Class
