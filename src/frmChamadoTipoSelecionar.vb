''' <summary>
''' Lets the user pick a ticket type from a grid and leaves the choice in stChamado. On load,
''' carrega_dataset fills tbTipo from the "ch_tipo" table, using webservicelocal when wc_tipoacesso
''' is "D" and a SOAP client otherwise. If that load fails, the form disposes itself. Choosing a row
''' by nav link or double-click refuses codes 4 and 6, and otherwise stores the code and description
''' and sets confirma True. Leaving sets confirma False.
''' </summary>
Public Class frmChamadoTipoSelecionar

    ''' <summary>
    ''' Serves as both the grid's bound source and the lookup for the selected row, so grid row
    ''' indexes must match its rows.
    ''' </summary>
    Dim tbTipo As New DataTable

    Private Sub frmChamadoTipoSelecionar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If Not carrega_dataset() Then
            Me.Dispose()
        End If

    End Sub

    Public Function carrega_dataset() As Boolean

        tbTipo.Rows.Clear()

        Try
            exibir_aguardando()

            ' Both branches pass the same arguments, so they differ only in which service answers.
            If wc_tipoacesso = "D" Then
                tbTipo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ch_tipo", "descricao", "")
            Else

                Dim svc As New webSyteLio.ServiceSoapClient
                ' The client built on the line above is replaced by the object from
                ' criar_obj_web(0).
                svc = criar_obj_web(0)

                tbTipo = svc.carrega_cadastro_padrao(wc_wregcliente, "ch_tipo", "descricao", "")
            End If

            fechar_aguardando()

            ' A table with no rows counts as a failure, so Load closes the form.
            If tb_Vazia(tbTipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            ChtipoBindingSource.DataSource = tbTipo

            carrega_dataset = True
        Catch ex As Exception
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' For codes 4 and 6, only a warning is shown, stChamado is left untouched and the form
        ' stays open.
        If tbTipo.Rows(wn_linhadev(GridView1))("codigo") = 4 Then
            mensagem("Atenção!", "Utilize a opção específica para incluir chamado de Cliente.")
        ElseIf tbTipo.Rows(wn_linhadev(GridView1))("codigo") = 6 Then
            mensagem("Atenção!", "Utilize a opção específica para incluir chamado de Fornecedor.")
        Else
            stChamado.confirma = True
            stChamado.cod_tipo = tbTipo.Rows(wn_linhadev(GridView1))("codigo")
            stChamado.descricao_tipo = tbTipo.Rows(wn_linhadev(GridView1))("descricao")
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Repeats navSelecionar_LinkClicked, so any change to the rules must be made in both handlers.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridControl1.DoubleClick
        If Not linha_valida(GridView1) Then Exit Sub

        If tbTipo.Rows(wn_linhadev(GridView1))("codigo") = 4 Then
            mensagem("Atenção!", "Utilize a opção específica para incluir chamado de Cliente.")
        ElseIf tbTipo.Rows(wn_linhadev(GridView1))("codigo") = 6 Then
            mensagem("Atenção!", "Utilize a opção específica para incluir chamado de Fornecedor.")
        Else
            stChamado.confirma = True
            stChamado.cod_tipo = tbTipo.Rows(wn_linhadev(GridView1))("codigo")
            stChamado.descricao_tipo = tbTipo.Rows(wn_linhadev(GridView1))("descricao")
            Me.Dispose()
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Only confirma is reset, and cod_tipo and descricao_tipo keep their earlier values.
        stChamado.confirma = False
        Me.Dispose()
    End Sub
End Class
