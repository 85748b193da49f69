' Shows the "cp_ccusto" cost-center records, ordered by "descricao", in a grid and lets the user
' add, edit, delete or toggle the default record. Records come from the local service when the
' access type is "D", or from a SOAP client otherwise. Add and edit open a maintenance dialog and
' talk to it through shared globals for the operation code and the confirmation flag. Toggling the
' default is checked on the client first, then sent to the server, and then written to the local
' row without a reload.
Imports DevExpress.XtraNavBar

Public Class frmCP_Ccusto
    Public tbCusto As New DataTable
    Private Sub frmCP_Ccusto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form is disposed before it is shown.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub
    Function carrega_dataset() As Boolean
        tbCusto.Rows.Clear()
        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbCusto = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            Else
                Dim wsfp As New SyteLio.webSyteLio.ServiceSoapClient
                wsfp = criar_obj_web(0)
                tbCusto = wsfp.carrega_cadastro_padrao(wc_wregcliente, "cp_ccusto", "descricao", "")
            End If
            fechar_aguardando()

            ' An empty result counts as a load failure.
            If tb_Vazia(tbCusto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' The table reference is replaced on each load, so the binding source has to be
            ' pointed at the new object.
            CpccustoBindingSource.DataSource = tbCusto

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' The flag is reset so that the list reloads only if the dialog sets it to True.
        wl_confirma = False
        frmCP_CcustoManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        frmCP_CcustoManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        excluir_registro(tbCusto, wn_linhadev(GridView1), "cp_ccusto", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navPadrao_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navPadrao.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        Dim wl_scusto As Boolean = False

        wl_scusto = tbCusto.Rows(wn_linhadev(GridView1))("padrao")

        ' The existing-default check runs only when turning the default on. Clearing the default
        ' is always allowed. For example, if row A is the default and the user picks row B, the
        ' check finds A and stops.
        If wl_scusto = False Then
            If verificar_ja_tem_padrao() Then
                Exit Sub
            End If
        End If
        ' The new flag value goes to the server and is stored locally afterwards.
        Dim wl_remover As Boolean = Not wl_scusto

        Dim wn_codigo As Integer = tbCusto.Rows(wn_linhadev(GridView1))("codigo")
        ' Connection exceptions are swallowed here, so the user sees only a generic message.
        Dim log As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = webservicelocal.frmCP_LocalTitulo_CCusto_Padrao(wc_wregcliente, wn_codigo, wl_remover, "cp_ccusto")
            Catch ex As Exception
                log = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsfp As New SyteLio.webSyteLio.ServiceSoapClient
                wsfp = criar_obj_web(0)
                tb = wsfp.frmCP_LocalTitulo_CCusto_Padrao(wc_wregcliente, wn_codigo, wl_remover, "cp_ccusto")
            Catch ex As Exception
                log = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not log Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server answers with a row whose "vf" field is the success flag and whose "mensagem"
        ' field is the error text.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If
        tbCusto.Rows(wn_linhadev(GridView1))("padrao") = wl_remover
        ' AcceptChanges keeps the edited row from being marked as modified.
        tbCusto.Rows(wn_linhadev(GridView1)).AcceptChanges()
    End Sub
    Function verificar_ja_tem_padrao() As Boolean
        ' The first row already marked as default warns the user and returns True.
        For n = 0 To tbCusto.Rows.Count - 1
            Dim linha As DataRow = tbCusto.Rows(n)
            If linha("padrao") = True Then
                mensagem("Atenção", "Já existe um padrão definido. Remova o padrão antes de selecionar outro.")
                Return True
            End If
        Next
        Return False
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
