' Lists document types fetched from the server, grouped by origin, and lets the user add, edit or
' delete them. On load it fetches the type and origin tables, through webservicelocal or a SOAP
' client depending on wc_tipoacesso, and binds both; if loading fails the form disposes itself.
' Add and edit set stVar and open the maintenance dialog. Delete asks the server first and removes
' the grid row only after the server reports success.
Imports DevExpress.XtraEditors
Public Class frmDigitalTipoDocumento
    ''' <summary>
    ''' The edit and delete handlers index this table with the row number wn_linhadev returns for
    ''' GridView1.
    ''' </summary>
    Public tbTipo As New DataTable
    Public tbOrigem As New DataTable
    Private Sub frmDigitalTipoDocumento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Dispose()
            Exit Sub
        End If

        GridView1.CollapseAllGroups()
    End Sub
    ''' <summary>
    ''' Returns True only when both tables arrive non-empty and are bound. An empty table or any
    ''' exception shows an error and returns False, which makes Load dispose the form.
    ''' </summary>
    Public Function carrega_dataset()
        tbTipo.Rows.Clear()
        tbOrigem.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" uses the webservicelocal object; any other value builds a SOAP client through
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbTipo = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "digital_doc", "descricao", "")
                tbOrigem = webservicelocal.carrega_cadastro_padrao(wc_wregcliente, "digital_origem", "descricao", "")

            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbTipo = ws.carrega_cadastro_padrao(wc_wregcliente, "digital_doc", "descricao", "")
                tbOrigem = ws.carrega_cadastro_padrao(wc_wregcliente, "digital_origem", "descricao", "")
            End If
            fechar_aguardando()
            If tb_Vazia(tbTipo) Or tb_Vazia(tbOrigem) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            DigitaldocBindingSource.DataSource = tbTipo
            DigitalorigemBindingSource.DataSource = tbOrigem

            Return True

        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        ' Codigo 0 is passed for a new record, while the edit handler passes the selected row's
        ' chave instead.
        stVar.codigo = 0
        stVar.confirma = False
        frmDigitalTipoDocumentoManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        With tbTipo.Rows(wn_linhadev(GridView1))
            stVar.codigo = CInt(.Item("chave"))
        End With
        stVar.confirma = False
        frmDigitalTipoDocumentoManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub

        Dim wchave As Integer = CInt(tbTipo.Rows(wn_linhadev(GridView1)).Item("chave"))
        Dim wcodorigem As Integer = CInt(tbTipo.Rows(wn_linhadev(GridView1)).Item("chaveorigem"))
        Dim wdesco As String = "ORIGEM: " & find_dataset(tbOrigem, "chave", "descricao", CInt(tbTipo.Rows(wn_linhadev(GridView1)).Item("chaveorigem")))
        ' Deletion stops when ultimo_registro_pai_filho returns True for this origin. wdesco names
        ' the origin as "ORIGEM: " plus its description from tbOrigem.
        If ultimo_registro_pai_filho(tbTipo, "chaveorigem", wcodorigem, wdesco) Then
            Exit Sub
        End If

        If Not confirma("Excluir", "Pode excluir " & tbTipo.Rows(wn_linhadev(GridView1)).Item("descricao") & " ?", True) Then Exit Sub
        ' wvf turns False only when the service call throws, which is reported as a connection
        ' failure. This is separate from a refusal returned in the vf column.
        Dim wvf As Boolean = True
        Dim wretorno As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wretorno = webservicelocal.web_excluir_registro(wc_wregcliente, "digital_doc", "chave", wchave)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        Else

            Try
                exibir_aguardando()
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                wretorno = ws.web_excluir_registro(wc_wregcliente, "digital_doc", "chave", wchave)
            Catch ex As Exception
                wvf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wvf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first result row carries vf and mensagem; a False vf shows the server's message and
        ' leaves the row in place.
        If wretorno.Rows(0).Item("vf") = False Then
            erro_comum(wretorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        tbTipo.Rows(wn_linhadev(GridView1)).Delete()
        ' AcceptChanges drops the deleted row from the table at once, rather than leaving it
        ' marked as deleted.
        tbTipo.AcceptChanges()
        Try
            ' Any exception from clearing the focused row is ignored.
            GridView1.FocusedRowHandle = -1
        Catch ex As Exception

        End Try
        GridView1.CollapseAllGroups()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

End Class
