' A dialog that adds or edits one entry of the grid in frmGrade. On load it binds the two lookups
' to the ramos and seguradoras tables of the shared frmGrade.dsComissao. When
' stConfiguraComissao.codigo is 0 it preselects the first rows; otherwise it loads the selected
' grid row and locks both lookups. On confirm it sends the values to either a local service or a
' SOAP client, chosen by wc_tipoacesso, then copies the result into the shared grade table and
' disposes itself.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Public Class frmGradeIncluir

    Private Sub frmGradeIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.RamosBindingSource.DataSource = frmGrade.dsComissao.Tables("ramos")
        Me.SeguradorasBindingSource.DataSource = frmGrade.dsComissao.Tables("seguradoras")

        ' A codigo of 0 means a new entry; Rows(0) requires both lookup tables to hold at least
        ' one row.
        If stConfiguraComissao.codigo = 0 Then
            Me.LookUpEdit1.Enabled = True
            Me.LookUpEdit2.Enabled = True
            Me.LookUpEdit1.EditValue = frmGrade.dsComissao.Tables("ramos").Rows(0).Item("codigo")
            Me.LookUpEdit2.EditValue = frmGrade.dsComissao.Tables("seguradoras").Rows(0).Item("codigo")
            Me.txtDescricao.Text = ""

        Else
            Me.LookUpEdit1.Enabled = False
            Me.LookUpEdit2.Enabled = False

            ' The grid row index from wn_linhadev is used directly as a DataTable row index, so
            ' grid order must match table order.
            With frmGrade.dsComissao.Tables("grade").Rows(wn_linhadev(frmGrade.GridView1))

                Me.LookUpEdit1.EditValue = .Item("cod_ramo")
                Me.LookUpEdit2.EditValue = .Item("cod_seguradora")
                Me.txtDescricao.Text = .Item("descricao")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Me.txtDescricao.Text = Trim(Me.txtDescricao.Text)

        If Me.txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição.")
            Me.txtDescricao.Focus()
            Exit Sub
        End If

        ' Either Catch clears wl_vf, so any exception from either call ends in the connection
        ' message below.
        Dim wl_vf As Boolean = True
        Dim tabela As New DataTable

        Dim wn_cod_ramo As Integer = Me.LookUpEdit1.EditValue
        Dim wn_cod_seguradora As Integer = Me.LookUpEdit2.EditValue

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tabela = webservicelocal.frmGrade_IncluirAlterar(wc_wregcliente, stConfiguraComissao.codigo, wn_cod_ramo, wn_cod_seguradora, Me.txtDescricao.Text)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim web As New webSyteLio.ServiceSoapClient
                web = criar_obj_web(0)
                tabela = web.frmGrade_IncluirAlterar(wc_wregcliente, stConfiguraComissao.codigo, wn_cod_ramo, wn_cod_seguradora, Me.txtDescricao.Text)
            Catch ex As Exception
                wl_vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service replies with a one-row table whose vf flag and mensagem report a server-side
        ' rejection.
        If tabela.Rows(0).Item("vf") = False Then
            erro_comum(tabela.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        If stConfiguraComissao.codigo = 0 Then
            ' wl_confirma is set only for inserts, not edits.
            wl_confirma = True

            ' The new row takes the codigo returned by the server, and AcceptChanges leaves no
            ' pending change in the dataset.
            frmGrade.dsComissao.Tables("grade").Rows.Add()
            With frmGrade.dsComissao.Tables("grade").Rows(frmGrade.dsComissao.Tables("grade").Rows.Count - 1)
                .Item("codigo") = tabela.Rows(0).Item("codigo")
                .Item("cod_ramo") = Me.LookUpEdit1.EditValue
                .Item("cod_seguradora") = Me.LookUpEdit2.EditValue
                .Item("descricao") = Me.txtDescricao.Text
                .AcceptChanges()
            End With
        Else
            ' Only descricao is updated, since the lookups were disabled for edits.
            With frmGrade.dsComissao.Tables("grade").Rows(wn_linhadev(frmGrade.GridView1))
                .Item("descricao") = Me.txtDescricao.Text
                .AcceptChanges()
            End With
        End If
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
