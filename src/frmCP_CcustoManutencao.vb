' Edits the description of a cost centre: a blank one for an insert, or the row selected in
' frmCP_Ccusto's grid. On confirm, the trimmed text is sent to frmCP_Ccusto_UI on the local or
' remote service. On success, the cached row is updated and wl_confirma is set.
Imports System.Windows.Forms

Public Class frmCP_CcustoManutencao

    Private Sub frmCP_CcustoManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any operation other than "I" loads the grid row that wn_linhadev points to.
        If wc_operacao = "I" Then
            txtDescricao.Text = ""
        Else
            Dim dr As DataRow
            dr = frmCP_Ccusto.tbCusto.Rows(wn_linhadev(frmCP_Ccusto.GridView1))
            txtDescricao.Text = dr("descricao")
            dr = Nothing
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming first means whitespace-only input is rejected, and the trimmed text is what
        ' gets saved.
        txtDescricao.Text = Trim(txtDescricao.Text)

        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do centro de custo.")
            txtDescricao.Focus()

            Exit Sub
        End If

        Dim wcod As Integer
        If wc_operacao = "I" Then
            ' An insert passes code 0; an edit passes the selected row's codigo.
            wcod = 0
        Else
            wcod = frmCP_Ccusto.tbCusto.Rows(wn_linhadev(frmCP_Ccusto.GridView1))("codigo")
        End If

        Dim llgrava As Boolean = True
        Dim dv As DataTable = New DataTable

        ' Any exception only clears llgrava, which is reported below as a connection failure.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                dv = webservicelocal.frmCP_Ccusto_UI(wc_wregcliente, wcod, txtDescricao.Text)

            Catch ex As Exception
                llgrava = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()

                Dim wsSyteLio As webSyteLio.ServiceSoapClient = New webSyteLio.ServiceSoapClient()


                wsSyteLio = criar_obj_web(0)

                dv = wsSyteLio.frmCP_Ccusto_UI(wc_wregcliente, wcod, txtDescricao.Text)

            Catch ex As System.Exception
                llgrava = False

            Finally
                fechar_aguardando()
            End Try
        End If

        If llgrava = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' Row 0 of the reply holds the success flag vf and the error mensagem.
            If dv.Rows(0).Item("vf") = False Then
                erro_comum(dv.Rows(0).Item("mensagem"))
                Exit Sub
            End If

        End If

        'Atualiza tabela na memória
        Dim dr As DataRow
        ' AcceptChanges keeps the edited row from counting as pending; inserts leave tbCusto
        ' untouched here.
        If wc_operacao = "A" Then
            dr = frmCP_Ccusto.tbCusto.Rows(wn_linhadev(frmCP_Ccusto.GridView1))
            dr("descricao") = txtDescricao.Text
            dr.AcceptChanges()
            dr = Nothing
        End If


        ' Cancel closes without setting this flag.
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
