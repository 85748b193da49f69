' A dialog lets the user pick a location from frmTitulo_Pagar's tbLocal table and moves the titles
' selected in that form's grid to it. Load binds the location grid and shows the focused title's
' current location. The Selecionar link and a double-click both run trocar_local_titulo_marcados,
' which sends the selected title codes to a web service and, on success, writes the new location
' into the local title rows and closes the dialog.
Imports DevExpress.XtraNavBar
Public Class frmCP_LocalTituloSelecionar
    Private Sub frmCP_LocalTituloSelecionar_Load(sender As Object, e As EventArgs) Handles Me.Load


        CplocaltituloBindingSource.DataSource = frmTitulo_Pagar.tbLocal
        ' Shows only the focused title's location, which may differ from the locations of other
        ' selected titles.
        lblLocalAtual.Text = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))("localtitulo_descricao")

    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' The dialog closes only when the change succeeded; on failure it stays open so the user
        ' can retry or pick again.
        If trocar_local_titulo_marcados() Then Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick

        If trocar_local_titulo_marcados() Then Me.Dispose()

    End Sub

    Public Function trocar_local_titulo_marcados() As Boolean
        If Not linha_valida(GridView1) Then Return False

        Dim wcod_titulo As Integer = frmTitulo_Pagar.tbTitulo.Rows(wn_linhadev(frmTitulo_Pagar.GridView1))("codigo")
        Dim wcod_local As Integer = frmTitulo_Pagar.tbLocal.Rows(wn_linhadev(GridView1))("codigo")
        Dim wdesc_local As String = frmTitulo_Pagar.tbLocal.Rows(wn_linhadev(GridView1))("descricao")

        ' Single-column table of title codes sent to the service.
        Dim wcodtabelaarray As New DataTable("envio")
        wcodtabelaarray.Columns.Add("codigo", GetType(Integer))
        Dim n As Integer
        Dim ptitulos As Integer = 0
        Dim wlinhas As New List(Of DataRow)
        For n = 0 To frmTitulo_Pagar.GridView1.RowCount - 1

            If frmTitulo_Pagar.GridView1.IsRowSelected(n) Then



                ' GetDataSourceRowIndex maps the grid's visible position, after sorting or
                ' filtering, back to the matching tbTitulo row.
                Dim ldr As DataRow = frmTitulo_Pagar.tbTitulo.Rows(frmTitulo_Pagar.GridView1.GetDataSourceRowIndex(n))

                wcodtabelaarray.Rows.Add()
                wcodtabelaarray.Rows(wcodtabelaarray.Rows.Count - 1).Item("codigo") = ldr("codigo")
                ptitulos = ptitulos + 1
                ' Rows are kept so they are updated locally only after the server confirms.
                wlinhas.Add(ldr)

                ldr = Nothing

            End If
        Next
        ' Only a change to more than one title asks for confirmation.
        If ptitulos > 1 Then

            If Not confirma("Alterar Local", "Confirma alteração de local para " & ptitulos & " títulos ?", True) Then Return False

        End If


        ' Any exception from either service path ends in the same connection message.
        Dim paltcondflu As Boolean = True
        Dim wtabela As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wtabela = webservicelocal.frmCP_TituloAlterarLocalMarcados(wc_wregcliente, wcod_local, wcodtabelaarray)
            Catch ex As Exception
                paltcondflu = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wwebSyteLio As New webSyteLio.ServiceSoapClient
                wwebSyteLio = criar_obj_web(0)
                wtabela = wwebSyteLio.frmCP_TituloAlterarLocalMarcados(wc_wregcliente, wcod_local, wcodtabelaarray)
            Catch ex As Exception
                paltcondflu = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not paltcondflu Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The first row's vf flag reports success; mensagem holds the server's error text.
            If wtabela.Rows(0)("vf") = False Then

                erro_comum(wtabela.Rows(0)("mensagem"))
                Return False
            End If

            For Each ldr As DataRow In wlinhas
                ldr("cod_local") = wcod_local
                ldr("localtitulo_descricao") = wdesc_local
            Next
            ' Marks the edited rows as unchanged.
            frmTitulo_Pagar.tbTitulo.AcceptChanges()
            Return True
        End If
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
