' Windows form code that loads the producer, bank and PIX lookup tables, then fetches one
' producer's statement between two dates into a grid. Each fetch goes to the local service object
' when wc_tipoacesso is "D", and otherwise to a SOAP client from criar_obj_web(0). The Load event
' must load the lookup tables before it picks a producer, because it reads the first producer row.
' The new-entry and financial dialogs exchange data with this form through the shared structures
' stPagarNota, stProposta, stCliente and stVisible.
Imports DevExpress.XtraBars.Docking2010

Imports DevExpress.XtraBars
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Extensions
Imports System.ComponentModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors

Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Services
Imports Google.Apis.Util.Store
Imports SyteLio.BDTableAdapters
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.Pdf
Imports System.IO.Stream


Partial Public Class frmContaCorrenteProdutor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' If loading fails, the form disposes itself and exits, so the code below never reads row 0 of
    ''' an empty producer table.
    ''' </summary>
    Private Sub frmContaCorrenteProdutor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        tbExtrato.Rows.Clear()

        ' The default range is the last seven days up to today; for example, if today is the 10th,
        ' the range is the 3rd to the 10th.
        dtVence1.DateTime = Today.AddDays(-7)
        dtVence2.DateTime = Today

        ' Users whose type code is 3 are fixed to their own producer; all other users start on the
        ' first row of the producer table, which is loaded ordered by name.
        If stUsuario.cod_tipo = 3 Then
            lookProdutor.ReadOnly = True
            lookProdutor.EditValue = stUsuario.cod_produtor
        Else
            lookProdutor.ReadOnly = False
            lookProdutor.EditValue = tbProdutores.Rows(0).Item("codprod")
        End If
        liberar_bloquear_botoes_ribbon(RibbonControl1)
    End Sub
    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick
        aciona_data_completa(dtVence1, dtVence2)
    End Sub
    ''' <summary>
    ''' Returns False with an error message when the producer or bank table comes back empty; an
    ''' empty tbTipoPix table is not checked.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbProdutores.Rows.Clear()
        Try
            exibir_aguardando()


            If wc_tipoacesso = "D" Then
                tbProdutores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbBanco = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_banco", "codigo", "")
                tbTipoPix = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores_tipopix", "codigo", "")

            Else
                Dim wss As New webSyteLio.ServiceSoapClient
                ' The new client is replaced at once by the object that criar_obj_web returns.
                wss = criar_obj_web(0)
                tbProdutores = wss.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
                tbBanco = wss.carrega_cadastro_padrao(wc_wregcliente, "a_banco", "codigo", "")
                tbTipoPix = wss.carrega_cadastro_padrao(wc_wregcliente, "produtores_tipopix", "codigo", "")

            End If

            fechar_aguardando()

            ' processar dataset
            If tb_Vazia(tbProdutores) Or tb_Vazia(tbBanco) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ProdutoresBindingSource.DataSource = tbProdutores
            Return True
        Catch ex As Exception
            ' The wait indicator may still be open if the exception happened before the normal
            ' close, so it is closed here too.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_extrato()
    End Sub
    ''' <summary>
    ''' Returns True only when statement rows arrive; an empty result shows the same message as a
    ''' server failure.
    ''' </summary>
    Function filtrar_extrato() As Boolean
        tbExtrato.Rows.Clear()

        ' Both picker dates pass through data12 before they are sent to the service.
        Dim wdt1 As Date = data12(dtVence1.DateTime)
        Dim wdt2 As Date = data12(dtVence2.DateTime)
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbExtrato = webservicelocal.dsExtratoProdutor(wc_wregcliente, wdt1, wdt2, lookProdutor.EditValue)

            Else
                Dim wss As New webSyteLio.ServiceSoapClient
                wss = criar_obj_web(0)
                tbExtrato = wss.dsExtratoProdutor(wc_wregcliente, wdt1, wdt2, lookProdutor.EditValue)

            End If

            fechar_aguardando()
            ' processar dataset
            If tb_Vazia(tbExtrato) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            ExtratoprodutorBindingSource.DataSource = tbExtrato
            GridView1.Focus()

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub cmdNovo_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo.ItemClick
        ' The flag is reset before the dialog opens, so only a confirmation made in this dialog
        ' reloads the statement.
        stPagarNota.confirma = False
        frmExtratoProdutorLancar.ShowDialog()
        If stPagarNota.confirma Then
            filtrar_extrato()
        End If
    End Sub

    Private Sub cmdVerFinanceiro_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerFinanceiro.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim tr As DataRow
        ' The visible grid row is mapped to a tbExtrato index with wn_linhadev, so this only works
        ' while the grid is bound to tbExtrato.
        tr = tbExtrato.Rows(wn_linhadev(GridView1))

        ' An entry with no cod_origem has no financial record to open.
        If IsDBNull(tr.Item("cod_origem")) Then
            mensagem("Atenção!", "Este lançamento não possui financeiro.")
            Exit Sub
        End If

        ' Origin, branch, product, insurer and client codes are copied into shared structures
        ' before the financial dialog is shown.
        stProposta.chave = tr.Item("cod_origem")
        stProposta.cod_ramo = tr.Item("cod_ramo")
        stProposta.descricao = tr.Item("descricaoseguro")
        stProposta.cod_produto = tr.Item("cod_produto")
        stProposta.cod_seguradora = tr.Item("cod_seguradora")

        stCliente.codcli = tr.Item("codcli")
        tr = Nothing

        ' All five financial-action flags are set to False, and codpessoa is set to 1 with empty
        ' CPF and CNPJ, before frmFinanceiroSeguro opens as a modal dialog.
        stVisible.Incluir_FinanceiroSeguro = False
        stVisible.Alterar_FinanceiroSeguro = False
        stVisible.Excluir_FinanceiroSeguro = False
        stVisible.SemMovimento_FinanceiroSeguro = False
        stVisible.Recibo_FinanceiroSeguro = False
        stVisible.codpessoa = 1
        stVisible.cpf = ""
        stVisible.cnpj = ""
        frmFinanceiroSeguro.ShowDialog()
    End Sub
End Class
