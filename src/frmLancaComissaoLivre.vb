' Loads the producer list when the form opens and posts a free commission entry for the chosen
' producer, with a due date, value, description and a check flag. Both loading and saving call a
' local service object when wc_tipoacesso is "D", and a SOAP client from criar_obj_web(0)
' otherwise. The form disposes itself if loading fails, after a successful save, or on cancel.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Pdf
Imports System.ServiceModel
Imports DevExpress.XtraEditors.Repository

Public Class frmLancaComissaoLivre

    ''' <summary>
    ''' Replaced by the service result on load, then bound to ProdutoresBindingSource so the lookup
    ''' lists the producers.
    ''' </summary>
    Dim tbProdutores As New DataTable

    Private Sub frmLancaComissaoLivre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The defaults below read Rows(0), so they are only reached once a non-empty table has
        ' been loaded.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        LookUpEdit1.EditValue = tbProdutores.Rows(0)("codprod")
        DateEdit3.DateTime = Today()
        CalcEdit2.Value = 0
        TextEdit2.Text = ""
        CheckEdit1.Checked = False
    End Sub

    ''' <summary>
    ''' Returns True only when a non-empty table was loaded and bound; otherwise it reports the
    ''' error through erro_comum and returns False.
    ''' </summary>
    Function carrega_dataset()

        tbProdutores.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbProdutores = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
            Else
                Dim wsManutImovel As New webSyteLio.ServiceSoapClient

                ' The newly constructed client is discarded in favour of the one criar_obj_web
                ' builds.
                wsManutImovel = criar_obj_web(0)

                tbProdutores = wsManutImovel.carrega_cadastro_padrao(wc_wregcliente, "produtores", "nome", "")
            End If

            fechar_aguardando()

            If tb_Vazia(tbProdutores) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            ProdutoresBindingSource.DataSource = tbProdutores

            carrega_dataset = True
        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim ws_dtvencto As Date, ws_ok As Boolean
        Dim dt_Retorno As New DataTable

        ' Writing the trimmed text back means a description of only spaces is rejected as empty.
        TextEdit2.Text = Trim(TextEdit2.Text)
        If CalcEdit2.Value = 0 Then
            mensagem("Atenção!", "Valor não pode ser ZERO.")
            Exit Sub
        End If

        If TextEdit2.Text = "" Then
            mensagem("Atenção!", "Descrição deve ser informada.")
            Exit Sub
        End If

        If Not confirma("Lançamento Livre", "Confirma lançamento livre?", True) Then Exit Sub

        ws_dtvencto = data12(DateEdit3.DateTime)

        ' Any exception from either save branch clears this flag, which separates a failed call
        ' from a rejection by the server.
        ws_ok = True

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt_Retorno = webservicelocal.frmLancaComissaoLivre_Salvar(wc_wregcliente, LookUpEdit1.EditValue, ws_dtvencto, CalcEdit2.Value, TextEdit2.Text, CheckEdit1.Checked, stUsuario.codigo)
            Catch ex As Exception
                ws_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsManutImovel As New webSyteLio.ServiceSoapClient
                wsManutImovel = criar_obj_web(0)
                dt_Retorno = wsManutImovel.frmLancaComissaoLivre_Salvar(wc_wregcliente, LookUpEdit1.EditValue, ws_dtvencto, CalcEdit2.Value, TextEdit2.Text, CheckEdit1.Checked, stUsuario.codigo)
            Catch ex As Exception
                ws_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not ws_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries a "vf" success flag and a "mensagem" text; on False the
        ' form stays open so the user can correct the entry.
        If dt_Retorno.Rows(0)("vf") = False Then
            erro_comum(dt_Retorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        Me.Dispose()


    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
