''' <summary>
''' Loads the claim-nature list and the branch-type list from the server into two DataTables bound
''' to a grid, and lets the user add, edit or delete claim natures. The load runs first, and the
''' form disposes itself if it fails. Add and edit pass a code through the shared stVar to a
''' maintenance dialog. Delete reads the focused grid row, checks it against its branch type, asks
''' for confirmation and calls the server's delete. The row is removed locally only when the server
''' reports success.
''' </summary>
Public Class frmSinistroNatureza
    Public tbNatureza As New DataTable
    Public tbRamosTipo As New DataTable
    Private Sub frmSinistroNatureza_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            GridView1.CollapseAllGroups()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when both tables arrive non-empty and are bound. Any exception, or an
    ''' empty table, shows an error and returns False, which makes the Load handler dispose the
    ''' form.
    ''' </summary>
    Public Function carrega_dataset()
        tbNatureza.Rows.Clear()
        tbRamosTipo.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' Both branches request the same two tables with the same arguments. Only the object
            ' that serves the call depends on wc_tipoacesso.
            If wc_tipoacesso = "D" Then
                tbNatureza = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "sinistro_natureza", "descricao", "")
                tbRamosTipo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "ramos_tipo", "descricao", "")
            Else
                Dim srv As New webSyteLio.ServiceSoapClient
                srv = criar_obj_web(0)
                tbNatureza = srv.carrega_cadastro_padrao(wc_wregcliente, "sinistro_natureza", "descricao", "")
                tbRamosTipo = srv.carrega_cadastro_padrao(wc_wregcliente, "ramos_tipo", "descricao", "")
            End If

            Call fechar_aguardando()
            '-----------------------------------------------------
            If tb_Vazia(tbNatureza) Or tb_Vazia(tbRamosTipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            SinistronaturezaBindingSource.DataSource = tbNatureza
            RamostipoBindingSource.DataSource = tbRamosTipo
            '------------------------------------------------------
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 is what this form sends to the dialog for a new record. Edit sends the selected
        ' row's codigo instead. confirma is reset before either dialog opens.
        stVar.codigo = 0
        stVar.confirma = False
        frmSinistroNaturezaManutencao.ShowDialog()

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' The row comes from the index that wn_linhadev returns for the grid. The same index is
        ' used again in the delete handler.
        With tbNatureza.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With
        stVar.confirma = False
        frmSinistroNaturezaManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim wcDescricao As String = ""
        Dim wnCodigo, wnCodigoTipo As Integer
        With tbNatureza.Rows(wn_linhadev(GridView1))
            wnCodigo = .Item("codigo")
            wnCodigoTipo = .Item("codigo_tipo")
        End With

        wcDescricao = "TIPO DE RAMO: " + find_dataset(tbRamosTipo, "codigo", "descricao", tbNatureza.Rows(wn_linhadev(GridView1)).Item("codigo_tipo"))
        ' When this check returns True for the row's codigo_tipo, deletion stops before the user
        ' is even asked to confirm. The branch-type label built above is passed into it.
        If ultimo_registro_pai_filho(tbNatureza, "codigo_tipo", wnCodigoTipo, wcDescricao) Then
            Exit Sub
        End If

        wcDescricao = "Excluir"
        If confirma(wcDescricao, "Pode excluir " & tbNatureza.Rows(wn_linhadev(GridView1)).Item("descricao") & " ?", True) = False Then
            Exit Sub
        End If

        ' vOk is False only when the call throws, which is reported as a connection problem. A
        ' refusal from the server is reported instead from the mensagem column of the first result
        ' row.
        Dim vOk As Boolean = True
        Dim result As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                result = webservicelocal.web_excluir_registro(wc_wregcliente, "sinistro_natureza", "codigo", wnCodigo)
            Catch ex As Exception
                vOk = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim srv As New webSyteLio.ServiceSoapClient
                srv = criar_obj_web(0)
                result = srv.web_excluir_registro(wc_wregcliente, "sinistro_natureza", "codigo", wnCodigo)
            Catch ex As Exception
                vOk = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vOk = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a table whose first row carries a vf flag and a mensagem text.
        If result.Rows(0).Item("vf") = False Then
            erro_comum(result.Rows(0).Item("mensagem"))
        Else
            ' Calling Delete and then AcceptChanges drops the row from the bound table at once,
            ' instead of leaving it marked as Deleted.
            tbNatureza.Rows(wn_linhadev(GridView1)).Delete()
            tbNatureza.AcceptChanges()

            Try
                ' Any exception from clearing the grid focus is ignored.
                GridView1.FocusedRowHandle = -1
            Catch ex As Exception

            End Try
            GridView1.CollapseAllGroups()
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form, the same way a failed load does.
        Me.Dispose()
    End Sub
End Class
