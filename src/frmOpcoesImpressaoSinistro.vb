' A dialog where the user chooses which sections a claim printout includes. On load it fetches the
' stored defaults from the "parametros_fichaseguro" table and sets the option controls from the
' first row. The fetch goes through the local service object or a SOAP client, depending on the
' access mode. Confirm copies every choice into the shared stSinistroImpressao structure, saves
' four of them back through the same route and closes. Cancel only clears the confirma flag, so
' that flag records which button ended the dialog.
Imports DevExpress.XtraEditors

Public Class frmOpcoesImpressaoSinistro

    ''' <summary>
    ''' Holds the loaded parameter row. Each service call replaces the whole table, so after saving
    ''' it holds the save result, not the defaults.
    ''' </summary>
    Private tbOpcoes As New DataTable

    Private Sub frmOpcoesImpressaoSinistro_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        lblCliente.Text = stSinistroImpressao.nome

        ' The form disposes itself before Rows(0) is read, which would throw on an empty table.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        With tbOpcoes.Rows(0)
            optCoberturas.EditValue = .Item("s_cobertura")
            optTerceiros.EditValue = .Item("s_terceiro")
            optHistoricoSegurado.EditValue = .Item("s_hsegurado")
            optHistoricoTerceiro.EditValue = .Item("s_hterceiro")
            ' Class bonus has no stored default and always starts at "S".
            optClasseBonus.EditValue = "S"

            ' ->Verifica se existe Terceiro no Sinistro caso Não nessa Variávei 2 
            ' não exibe a tela dos Terceiros

            If stSinistroImpressao.tiporamo = 1 Then
                ' The third-party frame shows only when tiporamo is 1. Its option is still copied
                ' and saved when hidden.
                fraTerceiros.Visible = True
            Else
                fraTerceiros.Visible = False
            End If

        End With

    End Sub

    Public Function carrega_dataset() As Boolean

        tbOpcoes.Rows.Clear()

        Try
            exibir_aguardando()

            ' Access mode "D" uses the local service. Any other value uses the SOAP client built
            ' by criar_obj_web(0), which replaces the New instance.
            If wc_tipoacesso = "D" Then

                tbOpcoes = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "parametros_fichaseguro", "codigo", "")

            Else

                Dim objeto As New webSyteLio.ServiceSoapClient
                objeto = criar_obj_web(0)

                tbOpcoes = objeto.carrega_cadastro_padrao(wc_wregcliente, "parametros_fichaseguro", "codigo", "")

            End If

            fechar_aguardando()

            ' An empty result counts as failure and is reported, so the Load handler closes the
            ' form.
            If tb_Vazia(tbOpcoes) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click

        stSinistroImpressao.confirma = True
        stSinistroImpressao.coberturas = optCoberturas.EditValue
        stSinistroImpressao.terceiros = optTerceiros.EditValue
        stSinistroImpressao.historicosegurado = optHistoricoSegurado.EditValue
        stSinistroImpressao.historicoterceiro = optHistoricoTerceiro.EditValue
        ' classebonus goes into the structure but is not passed to the save call.
        stSinistroImpressao.classebonus = optClasseBonus.EditValue

        ' The Boolean result is ignored, so the dialog closes whether or not saving succeeded.
        grava_opcoes_impressao_sinistro()

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click
        stSinistroImpressao.confirma = False
        Me.Dispose()
    End Sub

    Public Function grava_opcoes_impressao_sinistro() As Boolean
        tbOpcoes.Rows.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbOpcoes = webservicelocal.frmSinistro_GravarOpcoesImpressao(wc_wregcliente, optCoberturas.EditValue, optTerceiros.EditValue, optHistoricoSegurado.EditValue, optHistoricoTerceiro.EditValue)

            Else

                Dim objeto As New webSyteLio.ServiceSoapClient
                objeto = criar_obj_web(0)

                tbOpcoes = objeto.frmSinistro_GravarOpcoesImpressao(wc_wregcliente, optCoberturas.EditValue, optTerceiros.EditValue, optHistoricoSegurado.EditValue, optHistoricoTerceiro.EditValue)

            End If

            fechar_aguardando()

            ' Success means only that the service returned a non-empty table. Unlike loading, an
            ' empty result shows no message.
            If tb_Vazia(tbOpcoes) Then
                Return False
            End If

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


End Class
