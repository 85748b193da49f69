' Edit dialog for one bank record. On load it shows the code and description from stFormulario and
' locks the code field when that code is nonzero. On confirm it validates the fields and sends
' them with wc_operacao to the service method frmBancos_IncluirAlterar, using webservicelocal when
' wc_tipoacesso is "D" and a client from criar_obj_web(0) otherwise. A successful reply is copied
' into frmBancos.tbPadrao: a new row for "I", otherwise the row chosen through wn_linhadev on
' frmBancos.GridView1.
Imports DevExpress.XtraEditors

Public Class frmBancosManutencao
    Private Sub frmBancosManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtDescricao.Text = stFormulario.descricao
        ' A zero code marks a new record, so the field starts empty instead of showing 0.
        txtCodigo.Text = IIf(stFormulario.codigo = 0, "", stFormulario.codigo)

        If stFormulario.codigo = 0 Then
            txtCodigo.Enabled = True
        Else
            txtCodigo.Enabled = False
        End If
    End Sub

    Private Sub txtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigo.KeyPress
        ' so_numeros_dev decides whether the keystroke is swallowed.
        e.Handled = so_numeros_dev(e, txtCodigo)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wtipoacesso As String
        Dim wn_codigo As Integer

        txtCodigo.Text = Trim(txtCodigo.Text)
        If txtCodigo.Text = "" Then
            mensagem("Atenção!", "Informe o código do banco.")
            txtCodigo.Focus()
            Exit Sub
        End If

        ' Entries such as "0" or "000" are rejected because a zero code stands for a new record.
        If IsNumeric(txtCodigo.Text) = False OrElse Val(txtCodigo.Text) = 0 Then
            mensagem("Atenção!", "Código do banco inválido.")
            txtCodigo.Focus()
            Exit Sub
        End If

        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If

        ' Stays True unless the service call throws; any exception is reported below as a
        ' connection failure.
        Dim wvf As Boolean = True
        Dim wdt_retorno As New DataTable

        wn_codigo = CInt(txtCodigo.Text)

        wtipoacesso = wc_tipoacesso

        If wtipoacesso = "D" Then '   DESENVOLVIMENTO

            Try
                exibir_aguardando()
                wdt_retorno = webservicelocal.frmBancos_IncluirAlterar(wc_wregcliente, wn_codigo,
                                                                        txtDescricao.Text, wc_operacao)
            Catch Except As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        Else   ' PRODUCAO

            Try
                exibir_aguardando()
                Dim frmBancos_IncluirAlterar As New webSyteLio.ServiceSoapClient
                frmBancos_IncluirAlterar = criar_obj_web(0)
                wdt_retorno = frmBancos_IncluirAlterar.frmBancos_IncluirAlterar(wc_wregcliente, wn_codigo, txtDescricao.Text, wc_operacao)
            Catch Except As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wvf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The reply's first row carries the vf flag and a mensagem text; on false the server's
        ' message is shown and the dialog stays open.
        If wdt_retorno.Rows(0).Item("vf") = False Then
            erro_comum(wdt_retorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        If wc_operacao = "I" Then
            ' Only inserts set wl_confirma.
            wl_confirma = True
            frmBancos.tbPadrao.Rows.Add()
            With frmBancos.tbPadrao.Rows(frmBancos.tbPadrao.Rows.Count - 1)
                .Item("codigo") = txtCodigo.Text
                .Item("descricao") = txtDescricao.Text
            End With
            frmBancos.tbPadrao.AcceptChanges()
        Else
            With frmBancos.tbPadrao.Rows(wn_linhadev(frmBancos.GridView1))
                .Item("codigo") = txtCodigo.Text
                .Item("descricao") = txtDescricao.Text
                .AcceptChanges()
            End With
        End If
        ' Reached only after success, so every failure above leaves the dialog open for
        ' correction.
        Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub
End Class
