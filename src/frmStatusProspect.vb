''' <summary>
''' Loads the prospect status table from a web service into a grid and lets the user add, edit or
''' delete entries. The local service is used when wc_tipoacesso is "D", and a SOAP client
''' otherwise. Add and edit fill the shared stFormulario record, set wc_operacao to "I" or "A",
''' clear wl_confirma and open the maintenance dialog modally. Status code 1 is blocked from editing
''' and deletion. The form disposes itself when loading fails or when the user exits.
''' </summary>
Public Class frmStatusProspect

    Public tbPadrao As New DataTable

    Private Sub frmStatusProspect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load disposes the form inside Load, so it never appears to the user.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Dim erro As String = ""

        tbPadrao.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPadrao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "prospect_status", "descricao", "")
            Else
                Dim webSeg As New webSyteLio.ServiceSoapClient
                webSeg = criar_obj_web(0)
                ' The table returned here replaces tbPadrao, so the earlier Rows.Clear only
                ' matters if the call throws.
                tbPadrao = webSeg.carrega_cadastro_padrao(wc_wregcliente, "prospect_status", "descricao", "")
            End If
            fechar_aguardando()

            ' An empty result is treated as a load failure, shown to the user, and makes Load
            ' close the form.
            If tb_Vazia(tbPadrao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            GridControl1.DataSource = tbPadrao


            Return True


        Catch ex As Exception
            erro_comum(ex.Message)
            Return False

        End Try
    End Function


    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        stFormulario.codigo = 0
        stFormulario.descricao = ""
        wc_operacao = "I"

        wl_confirma = False

        frmStatysProspectManutencao.ShowDialog()


    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked


        If Not (linha_valida(GridView1)) Then Exit Sub

        ' wn_linhadev maps the grid's focused row to its index in tbPadrao, so the values are read
        ' from the bound table.
        With tbPadrao.Rows(wn_linhadev(GridView1))

            If .Item("codigo") = 1 Then
                mensagem("Atenção!", "Este STATUS não pode ser alterado.")
                Exit Sub
            Else
                stFormulario.codigo = .Item("codigo")
                stFormulario.descricao = .Item("descricao")
            End If

        End With


        wc_operacao = "A"

        wl_confirma = False

        frmStatysProspectManutencao.ShowDialog()


    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If Not (linha_valida(GridView1)) Then Exit Sub

        With tbPadrao.Rows(wn_linhadev(GridView1))

            If .Item("codigo") = 1 Then
                mensagem("Atenção!", "Este STATUS não pode ser excluído.")
                Exit Sub
            End If
        End With

        excluir_registro(tbPadrao, wn_linhadev(GridView1), "prospect_status", "codigo", "descricao", GridView1, False)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
