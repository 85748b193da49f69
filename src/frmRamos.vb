' Lists the ramos registered for the current client and either maintains them or lets the caller
' pick one, depending on the shared stRamo.tipo. The tables come from webservicelocal when
' wc_tipoacesso is "D", and otherwise from a ServiceSoapClient that criar_obj_web builds. A pick
' is returned by writing confirma, codigo and descricao into stRamo and disposing the form.
' Include and change pass the code through stVar to frmRamosManutencao and reload the list only
' when that dialog sets stVar.confirma.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid
Imports SyteLio.webSyteLio

Public Class frmRamos
    ''' <summary>
    ''' Holds the ramos shown in the grid; carrega_dataset replaces it on each load, and delete and
    ''' selection read rows from it through wn_linhadev(GridView1).
    ''' </summary>
    Public tbRamos As New DataTable
    ''' <summary>
    ''' Holds the ramo types; this form only uses it to check that the server returned data.
    ''' </summary>
    Public tbRamosTipo As New DataTable

    Private Sub frmRamos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If loading fails, the form is disposed before the nav links are configured, so the
        ' caller sees stRamo.confirma unchanged.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        ' With tipo 1 the form is for maintenance, and with 2 or 3 it is for selection only; any
        ' other value leaves the links as designed.
        Select Case stRamo.tipo
            Case 1 'incluir, manutenção e selecionar
                navIncluir.Visible = True
                navAlterar.Visible = True
                navExcluir.Visible = True
                navSelecionar.Visible = False
            Case 2, 3 'selecionar
                navIncluir.Visible = False
                navAlterar.Visible = False
                navExcluir.Visible = False
                navSelecionar.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Returns True only when both tables load and tbRamos is bound to RamosBindingSource; any
    ''' exception is reported through erro_comum and gives False.
    ''' </summary>
    Public Function carrega_dataset()
        tbRamos.Rows.Clear()
        tbRamosTipo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                ' Type 3 asks only for ramos compatible with stRamo.ramocompativel; a tipo outside
                ' 1 to 3 leaves tbRamos as the cleared table, which then fails the emptiness
                ' check.
                Select Case stRamo.tipo
                    Case 1, 2 'incluir, manutenção e selecionar
                        tbRamos = webservicelocal.dsCadastros_ramos(wc_wregcliente)
                    Case 3 'selecionar_compativel
                        tbRamos = webservicelocal.dsCadastros_ramos_compativel(wc_wregcliente, stRamo.ramocompativel)
                End Select
                tbRamosTipo = webservicelocal.dsCadastros_ramos_tipo(wc_wregcliente)
            Else
                Dim webservice As ServiceSoapClient = New ServiceSoapClient
                webservice = criar_obj_web(0)
                Select Case stRamo.tipo
                    Case 1, 2 'incluir, manutenção e selecionar
                        tbRamos = webservice.dsCadastros_ramos(wc_wregcliente)
                    Case 3 'selecionar_compativel
                        tbRamos = webservice.dsCadastros_ramos_compativel(wc_wregcliente, stRamo.ramocompativel)
                End Select
                tbRamosTipo = webservice.dsCadastros_ramos_tipo(wc_wregcliente)
            End If
            fechar_aguardando()

            ' Or evaluates both tb_Vazia calls, so both tables are checked even when the first one
            ' is empty.
            If tb_Vazia(tbRamos) Or tb_Vazia(tbRamosTipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                RamosBindingSource.DataSource = tbRamos
                Return True
            End If
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        'seleciona o ramo
        If linha_valida(GridView1) = False Then Exit Sub

        ' In compatible mode, picking the ramo that is itself stRamo.ramocompativel is refused
        ' unless stRamo.configuraimportacao is set. For example, with ramocompativel 5, the row
        ' with codigo 5 is rejected.
        If stRamo.tipo = 3 Then 'tipo compativel
            If stRamo.configuraimportacao = False Then
                If stRamo.ramocompativel = tbRamos.Rows(wn_linhadev(GridView1))("codigo") Then
                    mensagem("Atenção!", "Não pode selecionar o mesmo Ramo.")
                    Exit Sub
                End If
            End If
        End If

        ' The caller reads these fields after the form is disposed; confirma tells it that codigo
        ' and descricao hold a real pick.
        stRamo.confirma = True
        stRamo.codigo = tbRamos.Rows(wn_linhadev(GridView1))("codigo")
        stRamo.descricao = tbRamos.Rows(wn_linhadev(GridView1))("descricao")
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Repeats the double-click selection, so both paths keep the same rules.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        'seleciona o ramo
        If linha_valida(GridView1) = False Then Exit Sub

        If stRamo.tipo = 3 Then 'tipo compativel
            If stRamo.configuraimportacao = False Then
                If stRamo.ramocompativel = tbRamos.Rows(wn_linhadev(GridView1))("codigo") Then
                    mensagem("Atenção!", "Não pode selecionar o mesmo Ramo.")
                    Exit Sub
                End If
            End If
        End If

        stRamo.confirma = True
        stRamo.codigo = tbRamos.Rows(wn_linhadev(GridView1))("codigo")
        stRamo.descricao = tbRamos.Rows(wn_linhadev(GridView1))("descricao")
        Me.Dispose()
    End Sub

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        'incluir Ramo
        stVar.codigo = 0
        stVar.confirma = False
        frmRamosManutencao.ShowDialog()
        If stVar.confirma = True Then
            ' The True or False result of the reload is ignored here.
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        'alterar Ramo
        If linha_valida(GridView1) = False Then Exit Sub

        With tbRamos.Rows(wn_linhadev(GridView1))
            stVar.codigo = .Item("codigo")
        End With

        stVar.confirma = False
        frmRamosManutencao.ShowDialog()
        If stVar.confirma = True Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        'deletar Ramo
        If linha_valida(GridView1) = False Then Exit Sub

        ' The cadastro must keep at least one ramo, so deleting the only row is refused before the
        ' server is asked.
        If tbRamos.Rows.Count = 1 Then
            mensagem("Atenção!", "Este é o último registro do cadastro e não pode ser excluído. Cadastre um outro ramo antes de excluir este.")
            Exit Sub
        End If

        If confirma("Excluir", "Pode excluir ramo " & tbRamos.Rows(wn_linhadev(GridView1))("descricao") & " ?", True) = False Then Exit Sub

        'exclui
        Dim codramo As Integer = tbRamos.Rows(wn_linhadev(GridView1))("codigo")
        ' Becomes False only when the service call throws, which is reported as a connection
        ' failure and not as a server refusal.
        Dim encontrou As Boolean = True
        Dim tbExclui As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbExclui = webservicelocal.frmRamos_Excluir(wc_wregcliente, codramo)
            Catch ex As Exception
                encontrou = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim webservice As ServiceSoapClient = New ServiceSoapClient
                webservice = criar_obj_web(0)
                tbExclui = webservice.frmRamos_Excluir(wc_wregcliente, codramo)
            Catch ex As Exception
                encontrou = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If encontrou = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The server answers with a row whose vf says whether the delete was allowed and whose
            ' mensagem explains a refusal.
            If tbExclui.Rows(0)("vf") = False Then
                Call erro_comum(tbExclui.Rows(0)("mensagem"))
            Else
                ' The row is removed locally and committed, so the grid updates without a call to
                ' carrega_dataset.
                tbRamos.Rows(wn_linhadev(GridView1)).Delete()
                tbRamos.AcceptChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the form without touching stRamo, so a selection caller keeps its previous confirma
    ''' value.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        'fecha janela
        Me.Dispose()
    End Sub
End Class
