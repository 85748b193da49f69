' Lists the records returned by carrega_cadastro_padrao for "ch_tipo" and "descricao" in a grid,
' and lets the user add, alter or delete them. Adding and altering fill stFormulario, set
' wc_operacao to "I" or "A", clear wl_confirma and open frmChamadoTipoManutencao modally. Deleting
' calls frmChamadoTipo_Excluir and removes the row locally only when the service reports success.
' Rows whose codigo is 20 or lower cannot be altered or deleted.
Imports DevExpress.XtraEditors

Public Class frmChamadoTipo

    ''' <summary>
    ''' Replaced by each service load and bound to GridControl1, so local row deletions show in the
    ''' grid.
    ''' </summary>
    Public tbPadrao As DataTable = New DataTable

    Private Sub frmChamadoTipo_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' When loading fails the form disposes itself instead of showing an empty grid.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub

    Public Function carrega_dataset() As Boolean

        Dim wc_erro As String = ""

        tbPadrao.Rows.Clear()
        Try

            exibir_aguardando()
            ' A value of "D" uses webservicelocal; any other value goes through the SOAP client
            ' from criar_obj_web(0). Both calls take the same arguments.
            If wc_tipoacesso = "D" Then
                tbPadrao = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ch_tipo", "descricao", "")
            Else
                Dim wsw As New SyteLio.webSyteLio.ServiceSoapClient
                wsw = criar_obj_web(0)
                tbPadrao = wsw.carrega_cadastro_padrao(wc_wregcliente, "ch_tipo", "descricao", "")
            End If
            fechar_aguardando()

            ' An empty result counts as failure, and the False return makes Load dispose the form.
            If tb_Vazia(tbPadrao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                GridControl1.DataSource = tbPadrao
            End If

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 and an empty description, together with operation "I", prepare the dialog for a
        ' new record.
        stFormulario.codigo = 0
        stFormulario.descricao = ""
        wc_operacao = "I"
        wl_confirma = False
        frmChamadoTipoManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' Codes 20 and below are blocked: codigo 20 shows the warning, while 21 goes on to the
        ' dialog.
        If tbPadrao.Rows(wn_linhadev(GridView1))("codigo") <= 20 Then
            mensagem("Atenção!", "Registro padrão do sistema. Não pode ser alterado.")
            Exit Sub
        End If
        ' The value of wn_linhadev(GridView1) is used as the row index into tbPadrao.
        With tbPadrao.Rows(wn_linhadev(GridView1))
            stFormulario.codigo = .Item("codigo")
            stFormulario.descricao = .Item("descricao")
        End With
        wc_operacao = "A"
        wl_confirma = False
        frmChamadoTipoManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        If tbPadrao.Rows(wn_linhadev(GridView1))("codigo") <= 20 Then
            mensagem("Atenção!", "Registro padrão do sistema. Não pode ser excluido.")
            Exit Sub
        End If


        Dim wc_descricao As String = ""
        With tbPadrao.Rows(wn_linhadev(GridView1))
            wc_descricao = Trim(.Item("descricao"))
        End With

        If Not confirma("Excluir", "Pode excluir o tipo: " & wc_descricao & " ?", True) Then
            Exit Sub
        End If

        Dim wn_codigo As Integer
        wn_codigo = tbPadrao.Rows(wn_linhadev(GridView1))("codigo")
        ' Set to False when either service call throws, which turns any failure into a connection
        ' message.
        Dim wl_conectou As Boolean = True

        Dim tbEx As DataTable = New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbEx = webservicelocal.frmChamadoTipo_Excluir(wc_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim wsw As New SyteLio.webSyteLio.ServiceSoapClient
                wsw = criar_obj_web(0)
                tbEx = wsw.frmChamadoTipo_Excluir(wc_wregcliente, wn_codigo)
            Catch ex As Exception
                wl_conectou = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not wl_conectou Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service's first row carries a vf flag and a mensagem. When vf is False the message
        ' is shown and the row stays.
        If tbEx.Rows(0)("vf") = False Then
            erro_comum(tbEx.Rows(0)("mensagem"))
            Exit Sub
        End If

        tbPadrao.Rows(wn_linhadev(GridView1)).Delete()
        ' AcceptChanges makes the Delete final, so the row leaves the table and grid with no
        ' pending state.
        tbPadrao.AcceptChanges()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
