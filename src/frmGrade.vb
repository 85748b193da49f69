''' <summary>
''' Lists commission grades alongside lines of business and insurers, loading all three tables in
''' one server request and binding them to the grid. Depending on wc_tipoacesso, each server call
''' goes either through webservicelocal or through a SOAP client from criar_obj_web. The form's
''' actions share dsComissao and find the selected row of its "grade" table through wn_linhadev. The
''' include, alter and installment actions set fields of stConfiguraComissao before calling
''' ShowDialog. The grid layout is saved, restored and removed under the form's Name.
''' </summary>
Public Class frmGrade
    Public dsComissao As New DataSet()

    Private Sub frmGrade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form is disposed instead of shown, so the grid is never set up on
        ' an empty dataset.
        If Not carrega_dataset() Then
            Dispose()
        Else
            GridView1.CollapseAllGroups()
            ' Restores the saved grid layout under the same Name key that the save and delete
            ' layout buttons use.
            carregar_layout_grid(GridView1, Name)
        End If
    End Sub

    Public Function carrega_dataset()
        Dim dsAux1 As New dsApoio.TabelasSelectDataTable()

        ' Each request names a table, all columns and ordering by descricao, and passes the unused
        ' filter arguments as empty or zero.
        inserir_pedido_select(dsAux1, "ramos", "ramos", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsAux1, "seguradoras", "seguradoras", "*", "", 0, "", 0, "descricao")
        inserir_pedido_select(dsAux1, "grade", "grade", "*", "", 0, "", 0, "descricao")

        dsComissao.Tables.Clear()

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsComissao = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsAux1)
            Else
                Dim WebServiceCli As New webSyteLio.ServiceSoapClient()
                WebServiceCli = criar_obj_web(0)
                dsComissao = WebServiceCli.carrega_lista_tabelas(wc_wregcliente, dsAux1)
            End If
            fechar_aguardando()

            ' A reply with no tables counts as a failure, so the caller disposes the form.
            If dsComissao.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            RamosBindingSource.DataSource = dsComissao.Tables("ramos")
            SeguradorasBindingSource.DataSource = dsComissao.Tables("seguradoras")
            GradeBindingSource.DataSource = dsComissao.Tables("grade")

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
        End Try

        Return False
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Code 0 marks a new grade, whereas Alterar passes the selected row's codigo.
        stConfiguraComissao.confirma = False
        stConfiguraComissao.codigo = 0

        frmGradeIncluir.ShowDialog()

    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then
            Return
        End If

        stConfiguraComissao.confirma = False
        stConfiguraComissao.codigo = dsComissao.Tables("grade").Rows(wn_linhadev(GridView1))("codigo")

        frmGradeIncluir.ShowDialog()
    End Sub

    Private Sub navExcuir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcuir.LinkClicked
        If Not linha_valida(GridView1) Then
            Return
        End If

        If confirma("Excluir", "Pode excluir grade " & dsComissao.Tables("grade").Rows(wn_linhadev(GridView1))("descricao") & " ?", True) = False Then
            Return
        End If

        Dim wcodigo As Integer = dsComissao.Tables("grade").Rows(wn_linhadev(GridView1))("codigo")
        ' vok separates a connection failure from a refusal by the server, which comes back
        ' through the vf and mensagem columns of the returned table.
        Dim vok As Boolean = True

        Dim dtsem As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtsem = webservicelocal.frmGrade_Excluir(wc_wregcliente, wcodigo)

            Catch ex As Exception
                vok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim WebServiceCli As New webSyteLio.ServiceSoapClient()
                WebServiceCli = criar_obj_web(0)
                dtsem = WebServiceCli.frmGrade_Excluir(wc_wregcliente, wcodigo)

            Catch ex As Exception
                vok = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            If (dtsem.Rows(0)("vf") = False) Then
                erro_comum(CStr(dtsem.Rows(0)("mensagem")))
            Else
                ' The row is removed only after the server confirms the deletion, and
                ' AcceptChanges drops it from the table instead of leaving it as a pending
                ' deletion.
                dsComissao.Tables("grade").Rows(wn_linhadev(GridView1)).Delete()
                dsComissao.Tables("grade").AcceptChanges()
            End If
        End If

    End Sub

    Private Sub navParcelas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navParcelas.LinkClicked
        If Not linha_valida(GridView1) Then
            Return
        End If

        ' Only codigo is set here, so confirma keeps whatever value it had before.
        stConfiguraComissao.codigo = dsComissao.Tables("grade").Rows(wn_linhadev(GridView1))("codigo")

        frmGradeComissao.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub

End Class
