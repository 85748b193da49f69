Imports DevExpress.XtraGrid.Views.Grid

Public Class frmAgendaFone

    ''' <summary>
    ''' Phone-book rows shared by the loader, the grid binding and the delete handler; each load
    ''' replaces this table instead of filling it in place.
    ''' </summary>
    Public tbFones As New DataTable


    ''' <summary>
    ''' Restores the saved grid layout for this form before loading data. If loading fails, the form
    ''' is disposed and the handler returns.
    ''' </summary>
    Private Sub frmAgendaFone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GridView1.ShowFindPanel()
        Call carregar_layout_grid(GridView1, Me.Name)


        If Not carrega_dataset() Then
            Me.Dispose()
            Return
        End If


    End Sub

    ''' <summary>
    ''' Fetches the "agenda_fone" records sorted by "nome" and binds them to the grid. It returns
    ''' False on an empty result or any exception, so the Load handler can abort.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbFones.Rows.Clear()

        Try
            exibir_aguardando()

            ' When the access type is "D", the data comes through the local web service. Any other
            ' value builds a remote client with criar_obj_web(0) and makes the same call.
            If wc_tipoacesso = "D" Then
                tbFones = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "agenda_fone", "nome", "")
            Else
                Dim cwebserviceremoto As New webSyteLio.ServiceSoapClient()
                cwebserviceremoto = criar_obj_web(0)

                tbFones = cwebserviceremoto.carrega_cadastro_padrao(wc_wregcliente, "agenda_fone", "nome", "")
            End If

            ' The waiting indicator is closed both here and in the Catch block, so it does not
            ' stay open after an error.
            fechar_aguardando()

            ' An empty table counts as a failure, so the form closes instead of showing an empty
            ' grid.
            If tb_Vazia(tbFones) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.AgendafoneBindingSource.DataSource = tbFones


        Catch ex As Exception
            fechar_aguardando()


            erro_comum(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Saves the grid layout under the form's name, the same key carregar_layout_grid reads on
    ''' load.
    ''' </summary>
    Private Sub cmdSalvarLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarLayout.Click
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirLayout.Click
        Call excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub navIncluir_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' wc_operacao tells the maintenance dialog its mode: "I" here, "A" for alter.
        wc_operacao = "I"
        frmAgendaFoneManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Alter requires a valid selected row, while insert does no such check.
        If Not linha_valida(GridView1) Then
            Return
        End If

        wc_operacao = "A"
        frmAgendaFoneManutencao.ShowDialog()

    End Sub

    Private Sub navExcluir_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        ' Passes the table, the current grid row from wn_linhadev, the table name and the "codigo"
        ' and "nome" columns to excluir_registro.
        excluir_registro(tbFones, wn_linhadev(GridView1), "agenda_fone", "codigo", "nome", GridView1, True)
    End Sub


    Private Sub navImprimir_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        botao_imprimir(Me.GridControl1, Me.GridView1, "Agenda Telefônica", True)


    End Sub

    Private Sub navContratir_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navContratir.LinkClicked
        ' The caption doubles as the toggle state. "Contrair Linha" means rows are auto-sized, so
        ' clicking fixes their height and flips the caption, and the next click reverses it.
        If navContratir.Caption = "Contrair Linha" Then

            GridView1.OptionsView.RowAutoHeight = False
            GridView1.OptionsCustomization.AllowRowSizing = False
            navContratir.Caption = "Expandir Linha"
        Else
            GridView1.OptionsView.RowAutoHeight = True
            GridView1.OptionsCustomization.AllowRowSizing = True
            navContratir.Caption = "Contrair Linha"
        End If

        Return


    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
