''' <summary>
''' Lists the claims for the proposal selected in frmPropostasGeral's grid and lets the user open
''' one in frmSinistroProcesso. Load reads the proposal's chaveorigem and name first, because
''' carrega_dataset queries by wn_chaveorigemproposta. The table comes from webservicelocal or a
''' SOAP client, and is bound through SinistrosBindingSource. Opening a claim passes its keys
''' through the shared stSinistro structure.
''' </summary>
Public Class frmSinistrosProposta
    Public tbSinistros As New DataTable
    Dim wn_chaveorigemproposta As Integer


    Private Sub frmSinistrosProposta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With frmPropostasGeral.tbPropostas.Rows(wn_linhadev(frmPropostasGeral.GridView1))
            wn_chaveorigemproposta = .Item("chaveorigem")
            LabelControl1.Text = .Item("nome")
        End With
        ' A failed or empty load disposes the form, and the grid layout is never applied.
        If NOT carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        carregar_layout_grid(GridView1, Me.Name)
    End Sub
    Public Function carrega_dataset() As Boolean
        tbSinistros.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" calls webservicelocal directly; any other value uses the client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbSinistros = webservicelocal.dsSinistro_SinistrosProposta(wc_wregcliente, wn_chaveorigemproposta)
            Else
                Dim servico As New webSyteLio.ServiceSoapClient

                servico = criar_obj_web(0)
                tbSinistros = servico.dsSinistro_SinistrosProposta(wc_wregcliente, wn_chaveorigemproposta)
            End If
            fechar_aguardando()
            ' An empty result counts as failure and leaves the binding source unchanged.
            If tb_Vazia(tbSinistros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                SinistrosBindingSource.DataSource = tbSinistros
            End If
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If NOT linha_valida(GridView1) Then Exit Sub
        ' Fills stSinistro before ShowDialog, so the modal form reads the selected claim.
        With tbSinistros.Rows(wn_linhadev(GridView1))
            stSinistro.codigo = .Item("codigo")
            stSinistro.codigoitem = .Item("chaveitem")
            stSinistro.chaveproposta = .Item("chaveproposta")
            stSinistro.nomeform = Me.Name
            stSinistro.nomecliente = LabelControl1.Text
            frmSinistroProcesso.ShowDialog()
        End With
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
