''' <summary>
''' Lets the user enter or edit one internet address row held in the shared stInternetLinha. On load
''' it fetches the address types from a local or remote service. In insert mode it starts the fields
''' blank; otherwise it fills them from that row. Confirm writes the fields back and sets
''' stInternet.confirma, while cancel closes without either.
''' </summary>
Public Class frmInternet
    Dim tbAInternet As New DataTable
    Private Sub frmInternet_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' When the types cannot be loaded the form disposes itself before any control is filled.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub
        fraTipo.Visible = stInternet.mostrartipo
        If stInternet.operacao = "I" Then
            ' This is reached only after carrega_dataset returned True, which requires a non-empty
            ' table, so row 0 exists.
            cmbTipoInternet.EditValue = tbAInternet.Rows(0)("codigo")
            txtInternet.Text = ""
            txtObs.Text = ""
        Else
            cmbTipoInternet.EditValue = stInternetLinha("codtipointernet")
            txtInternet.Text = stInternetLinha("internet")
            txtObs.Text = stInternetLinha("obs")
        End If
    End Sub
    Public Function carrega_dataset()
        tbAInternet.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" uses the local service object; any other value creates the SOAP
            ' client.
            If wc_tipoacesso = "D" Then
                tbAInternet = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "a_internet", "descricao", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbAInternet = ws.carrega_cadastro_padrao(wc_wregcliente, "a_internet", "descricao", "")
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, so the caller aborts the load.
            If tb_Vazia(tbAInternet) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            AinternetBindingSource.DataSource = tbAInternet
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If txtInternet.Text = "" Then
            mensagem("Atenção!", "Informe o Endereço Eletrônico.")
            txtInternet.Focus() : Exit Sub
        End If
        '---Retorno
        stInternetLinha.BeginEdit()
        stInternetLinha("codtipointernet") = cmbTipoInternet.EditValue
        stInternetLinha("internet") = txtInternet.EditValue
        stInternetLinha("obs") = txtObs.Text
        stInternetLinha.EndEdit()
        ' Only this path sets confirma; cancel disposes without touching the flag or the row.
        stInternet.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
