''' <summary>
''' Shows the insurer list in a grid bound to tbSeguradoras, which is loaded from webservicelocal
''' when wc_tipoacesso is "D" and from a SOAP client otherwise. The add, change, view and
''' double-click actions pass the selected codigo and two flags through stVar to
''' frmSeguradorasManutencao. Only the add and change paths reload the list, and only when
''' stVar.confirma comes back true. Deletion calls the matching service and removes the row locally
''' only when the service reports success. The digital-folder link fills stDigital before opening
''' frmDigital.
''' </summary>
Public Class frmSeguradoras
    ''' <summary>
    ''' Each load replaces this instance with the table returned by the service and rebinds the grid
    ''' to it.
    ''' </summary>
    Public tbSeguradoras As DataTable = New DataTable

    Private Sub frmSeguradoras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form disposes itself before the navbar buttons are set up.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        liberar_bloquear_botoes(NavBarControl1)
    End Sub

    ''' <summary>
    ''' Returns True only when the service returned a non-empty table and it is bound. An empty
    ''' result or any exception shows an error and returns False.
    ''' </summary>
    Public Function carrega_dataset()
        ' Clearing the bound table empties the grid while the new data is fetched.
        tbSeguradoras.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbSeguradoras = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbSeguradoras = ws.carrega_cadastro_padrao(wc_wregcliente, "seguradoras", "descricao", "")
            End If
            fechar_aguardando()

            If tb_Vazia(tbSeguradoras) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            SeguradorasBindingSource.DataSource = tbSeguradoras

            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Add sends codigo 0 with botao_salvar True. Change sends the row's codigo with True, and
        ' view and double-click send it with False.
        stVar.codigo = 0
        stVar.confirma = False
        stVar.botao_salvar = True

        frmSeguradorasManutencao.ShowDialog()

        If stVar.confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        ' The table row is found through wn_linhadev on the grid, so the grid must stay bound to
        ' tbSeguradoras for the indexes to match.
        With tbSeguradoras.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With

        stVar.confirma = False
        stVar.botao_salvar = True

        frmSeguradorasManutencao.ShowDialog()

        If stVar.confirma Then carrega_dataset()
    End Sub

    ''' <summary>
    ''' Behaves like Consultar: it opens the form without saving and never reloads the list.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If Not linha_valida(GridView1) Then Exit Sub

        With tbSeguradoras.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With

        stVar.confirma = False
        stVar.botao_salvar = False

        frmSeguradorasManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        If Not confirma("Excluir", _
                        "Pode excluir " & tbSeguradoras.Rows(wn_linhadev(GridView1))("descricao") & " ?", True) Then Exit Sub

        ' The code is read before the service call, and the same selected row is deleted
        ' afterwards.
        Dim wn As Integer = tbSeguradoras.Rows(wn_linhadev(GridView1))("codigo")
        ' Becomes False only when the service call throws. A failure the server reports is handled
        ' separately through vf.
        Dim wookay As Boolean = True
        Dim tb As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    tb = webservicelocal.frmSeguradoras_Excluir(wc_wregcliente, wn)
                Catch ex As Exception
                    wookay = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim ws As New webSyteLio.ServiceSoapClient
                    ws = criar_obj_web(0)
                    tb = ws.frmSeguradoras_Excluir(wc_wregcliente, wn)
                Catch ex As Exception
                    wookay = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wookay Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service puts its result in the first row: a vf flag and, on failure, the mensagem
        ' text to show.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' Delete followed by AcceptChanges removes the row at once, so the grid updates without a
        ' reload.
        tbSeguradoras.Rows(wn_linhadev(GridView1)).Delete()
        tbSeguradoras.AcceptChanges()
    End Sub

    Private Sub navConsultar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConsultar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        With tbSeguradoras.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With

        stVar.confirma = False
        stVar.botao_salvar = False

        frmSeguradorasManutencao.ShowDialog()
    End Sub
    Private Sub navDigital_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDigital.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub
        ' Nothing opens unless the digital folders are configured.
        If Not configura_pastas_digitais() Then Exit Sub

        stDigital.label1 = tbSeguradoras.Rows(wn_linhadev(GridView1)).Item("descricao")
        stDigital.label2 = ""
        ' origem and codorigem tie the stored images to this insurer's codigo.
        stDigital.origem = tpOrigemFoto.OR_SEGURADORA
        stDigital.codorigem = tbSeguradoras.Rows(wn_linhadev(GridView1)).Item("codigo")
        stDigital.somentevisualizar = False
        frmDigital.ShowDialog()

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
