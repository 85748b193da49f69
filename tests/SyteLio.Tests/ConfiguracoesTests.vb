Imports System.Data.SqlClient

''' <summary>
''' The general settings (600100) and the SMTP test from them. The settings screen reads the licence row that
''' only activation writes, so these tests begin where a licensed start leaves the program.
''' </summary>
Public Class ConfiguracoesTests

    ''' <summary>An invented registration number: (4040120 - 4040000) x 3 = 360 licences.</summary>
    Public Const Registro As String = "4040120"

    ''' <summary>
    ''' Writes the licence row of a licensed start into the tests' database with the licence form's own routine
    ''' (an invented registration number, no computer); SemLicenca removes it again, so that a start still stops
    ''' at the licence form.
    ''' </summary>
    Friend Shared Sub ComLicenca()
        Assert.True(webservicelocal.frmControleLicenca_GravaLocal(wc_wregcliente, 120, Registro, "LICENCA DOS TESTES", stUsuario.maquina, stUsuario.serie, False).Rows(0)("vf"))
    End Sub

    Friend Shared Sub SemLicenca()
        Using c As New SqlConnection(wc_cnDireta)
            c.Open()
            Dim cmd As New SqlCommand("delete from controle where registro=@pregistro", c)
            cmd.Parameters.AddWithValue("pregistro", Registro)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The settings as they stand: the brokerage, its e-mail account and the options (parametros, parametros_email,
    ''' parametros_opcoes), the main window's copy of the brokerage and what the save sets for the session. The action
    ''' returned puts them back, so that the tests after find them as they were.
    ''' </summary>
    Friend Shared Function Guardar() As Action
        Dim tabelas As New List(Of DataTable)
        For Each nome In {"parametros", "parametros_email", "parametros_opcoes"}
            tabelas.Add(New DataTable(nome))
            Call New SqlDataAdapter("select * from " & nome, wc_cnDireta).Fill(tabelas.Last())
        Next
        Dim corretora As Object() = Nothing
        Ui.Run(Sub() corretora = Formularios.frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).ItemArray)
        Dim chamado = stChamado, financeiro = stFinanceiro, prospect = stProspect, baixa = stBaixaComissao
        Dim producao = stProducaoDetalhada, cliente = stCliente, proposta = stProposta, formulario = stFormulario
        Return Sub()
                   Using c As New SqlConnection(wc_cnDireta)
                       c.Open()
                       ' Each row by its key, the first column.
                       For Each t In tabelas
                           Dim colunas = t.Columns.Cast(Of DataColumn)().Select(Function(x) x.ColumnName).ToList()
                           For Each linha As DataRow In t.Rows
                               Dim cmd As New SqlCommand("update " & t.TableName & " set " & String.Join(",", colunas.Skip(1).Select(Function(x) x & "=@" & x)) & " where " & colunas(0) & "=@" & colunas(0), c)
                               colunas.ForEach(Sub(x) cmd.Parameters.AddWithValue(x, linha(x)))
                               cmd.ExecuteNonQuery()
                           Next
                       Next
                   End Using
                   Ui.Run(Sub()
                              Formularios.frmInicial.dsInicial.Tables("parametros_corretora").Rows(0).ItemArray = corretora
                              Formularios.frmInicial.dsInicial.Tables("parametros_corretora").AcceptChanges()
                          End Sub)
                   stChamado = chamado : stFinanceiro = financeiro : stProspect = prospect : stBaixaComissao = baixa
                   stProducaoDetalhada = producao : stCliente = cliente : stProposta = proposta : stFormulario = formulario
               End Sub
    End Function

    ''' <summary>Types a value into a bound editor and leaves it, which writes the value into the editor's row.</summary>
    Private Shared Sub Digitar(ByVal editor As Object, ByVal valor As Object)
        editor.EditValue = valor
        For Each ligacao As Binding In DirectCast(editor, Control).DataBindings
            ligacao.WriteValue()
        Next
    End Sub

    <Fact>
    Public Sub Settings_save_the_brokerage_logos_and_smtp_account_and_refuse_an_empty_name()
        AtrasDaLicenca()
        Dim logoImpressao = ComunicacaoTests.Imagem("logo-impressao.png", 120, 40)
        Dim logoEmail = ComunicacaoTests.Imagem("logo-email-config.png", 90, 30)
        Dim nome As String = "CORRETORA " & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Dim falhas As New List(Of String)
        Dim antes As Integer = Mensagens.Count
        Dim licenca As String = ""
        Dim lidos As New List(Of Object)
        Dim voltar = Guardar()
        ComLicenca()
        Try
            ' The screen shows the registration and its licences; an empty display name is refused; then the
            ' brokerage data, both logos (as their pickers leave them) and the SMTP account are saved.
            Dentro("frmConfiguracoes") = {Sub(f As frmConfiguracoes)
                                              licenca = f.LabelControl1.Text & " " & f.LabelControl2.Text
                                              Digitar(f.TextEdit5, "")
                                              f.cmdSalvar.PerformClick()
                                          End Sub,
                                          Sub(f As frmConfiguracoes)
                                              Digitar(f.TextEdit4, nome & " LTDA")
                                              Digitar(f.TextEdit5, nome)
                                              Digitar(f.txtCidade, "CAMPINAS")
                                              Digitar(f.TextEdit1, "contato@corretora.exemplo.com.br")
                                              f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                                              f.txtLogoImp.Text = logoImpressao
                                              f.txtLogoEmail.Text = logoEmail
                                              Digitar(f.TextEdit6, "smtp.corretora.exemplo.com.br")
                                              Digitar(f.SpinEdit1, 2525D)
                                              Digitar(f.TextEdit7, "envio@corretora.exemplo.com.br")
                                              Digitar(f.TextEdit9, "Envio#2026")
                                              f.cmdSalvar.PerformClick()
                                          End Sub}
            Dim vistos = Dialogo(falhas, Sub() Comando("600100"))
            ' Reopened, the screen reads back what was saved.
            Dentro("frmConfiguracoes") = {Sub(f As frmConfiguracoes)
                                              lidos.AddRange({f.TextEdit4.Text, f.TextEdit5.Text, f.txtCidade.Text, f.TextEdit6.Text, CInt(f.SpinEdit1.EditValue),
                                                              f.TextEdit7.Text, f.TextEdit9.Text, f.pctLogoImp.Image.Width, f.pctLogoEmail.Image.Width})
                                          End Sub}
            vistos.AddRange(Dialogo(falhas, Sub() Comando("600100")))
            Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
            Assert.Equal({"frmConfiguracoes", "frmMensagem", "frmConfiguracoes"}, vistos)
            Assert.Equal(Registro & " 360", licenca)
            Assert.Equal({"frmMensagem: Informe o Nome para Exibição da Corretora."}, Mensagens.Skip(antes))
            Assert.Equal(New Object() {nome & " LTDA", nome, "CAMPINAS", "smtp.corretora.exemplo.com.br", 2525, "envio@corretora.exemplo.com.br", "Envio#2026", 120, 90}, lidos)
            ' Both logos are stored as their files hold them, byte for byte.
            Assert.Equal(File.ReadAllBytes(logoImpressao), DirectCast(Consultar("select logo_imp from parametros"), Byte()))
            Assert.Equal(File.ReadAllBytes(logoEmail), DirectCast(Consultar("select logo_email from parametros"), Byte()))
        Finally
            SemLicenca()
            voltar()
        End Try
    End Sub

    <Fact>
    Public Sub Smtp_test_from_the_settings_arrives_at_the_server_typed_in_them()
        AtrasDaLicenca()
        Dim destino As String = "teste-" & Guid.NewGuid().ToString("N").Substring(0, 8) & "@exemplo.com.br"
        Dim falhas As New List(Of String)
        Dim antes As Integer = Mensagens.Count
        ComLicenca()
        Try
            Using servidor As New ComunicacaoTests.ServidorSmtp(apontar:=False)
                ' The account typed in the settings, then Testar SMTP: sender and recipient, confirmed.
                Dentro("frmConfiguracoes") = {Sub(f As frmConfiguracoes)
                                                  f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                                                  Digitar(f.TextEdit6, "127.0.0.1")
                                                  Digitar(f.SpinEdit1, CDec(servidor.Porta))
                                                  Digitar(f.TextEdit7, "envio@corretora.exemplo.com.br")
                                                  Digitar(f.TextEdit9, "Envio#2026")
                                                  f.SimpleButton2.PerformClick()
                                              End Sub}
                Dentro("frmTestarSMTP") = {Sub(f As frmTestarSMTP)
                                               f.txtDe.Text = "contato@corretora.exemplo.com.br"
                                               f.txtPara.Text = destino
                                               f.cmdConfirma.PerformClick()
                                           End Sub}
                Dim vistos = Dialogo(falhas, Sub() Comando("600100"))
                Assert.True(falhas.Count = 0, String.Join(vbLf, falhas))
                Assert.Equal({"frmConfiguracoes", "frmTestarSMTP", "frmMensagem"}, vistos)
                Assert.StartsWith("frmMensagem: Email enviado com sucesso!", Mensagens.Skip(antes).Single())
                Dim mensagem = servidor.Recebidas().Single()
                Assert.Equal(destino, mensagem.To.Mailboxes.Single().Address)
                Assert.Equal("contato@corretora.exemplo.com.br", mensagem.From.Mailboxes.Single().Address)
                Assert.Equal("Teste de Envio SyteLio", mensagem.Subject)
                Assert.Contains("SMTP UTILIZADO: 127.0.0.1", mensagem.HtmlBody)
                Assert.Contains("Usuário da Conta: envio@corretora.exemplo.com.br", mensagem.HtmlBody)
            End Using
        Finally
            SemLicenca()
        End Try
    End Sub

End Class
