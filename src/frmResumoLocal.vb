' Loads the current proposal's item table from one of two services, binds it to a grid, and lets
' the user print it or save or delete the grid layout. The form loads data on Load, restores the
' saved layout only if that load succeeds, and disposes itself otherwise. Layouts are stored under
' the form's Name.
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports System.Net.Mail
Imports DevExpress.XtraRichEdit.Fields

Public Class frmResumoLocal
    Private tbItens As New DataTable

    Private Sub frmResumoLocal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A failed load closes the form before any layout is applied.
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If
        carregar_layout_grid(GridView1, Name)
    End Sub

    Function carrega_dataset() As Boolean
        'zera a tb antes de carregar
        tbItens.Rows.Clear()

        Try

            exibir_aguardando()
            ' Access type "D" calls the local service object; any other value goes through a web
            ' client built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbItens = webservicelocal.dsResumoLocal(wc_wregcliente, stProposta.chave)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbItens = ws.dsResumoLocal(wc_wregcliente, stProposta.chave)
            End If
            fechar_aguardando()
            ' An empty result counts as failure, so nothing is bound to the grid.
            If tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ResumolocalBindingSource.DataSource = tbItens
            Return True

        Catch ex As Exception
            ' Errors from either service call are reported by message and returned as failure.
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Call botao_imprimir(GridControl1, GridView1, "Relação de Itens - " & stProposta.descricao, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    ''' <summary>
    ''' Removes the layout saved under this form's Name, the key that Load reads at startup.
    ''' </summary>
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub
End Class
