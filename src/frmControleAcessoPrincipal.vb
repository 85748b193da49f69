' Dialog for editing which main routines one user may access. On load it takes the user's code
' from the row selected in the frmControleAcesso grid, fetches that user's access table from the
' local service or from a SOAP client depending on wc_tipoacesso, binds it, and keeps a copy as a
' baseline. Save and exit compare the live "permitir" column against that baseline row by row.
' Save sends only the codes of permitted rows, and the form disposes itself once saving succeeds
' or nothing changed.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Security.Cryptography

Public Class frmControleAcessoPrincipal
    Public tbAcessoPrincipal As DataTable = New DataTable
    Dim tbCompara As DataTable = New DataTable
    Dim wn_codigousuario As Integer
    ''' <summary>
    ''' Class style bit OR-ed into CreateParams so the window shows no close button, which leaves
    ''' the nav links, with their unsaved-change checks, as the way out.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As  _
            System.Windows.Forms.CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmControleAcessoPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Needs a selected row in the frmControleAcesso grid; this codigo identifies whose access
        ' is edited and is reused for both loading and saving.
        wn_codigousuario = frmControleAcesso.tbusuario.Rows(wn_linhadev(frmControleAcesso.GridView1))("codigo")

        If carrega_datasets() = False Then
            Me.Dispose()
        Else
            ' The baseline copy is taken only after a successful load; a failed load disposes the
            ' form instead.
            tbCompara = tbAcessoPrincipal.Copy
        End If
    End Sub

    Function carrega_datasets() As Boolean
        Try
            exibir_aguardando()
            ' "D" uses the local service object; any other value builds a SOAP client via
            ' criar_obj_web(0), and both calls take the same arguments.
            If wc_tipoacesso = "D" Then
                tbAcessoPrincipal = webservicelocal.dsLogin_usuario_acesso_configurar_principal(wc_wregcliente, wn_codigousuario)
            Else
                Dim webservice = New webSyteLio.ServiceSoapClient
                webservice = criar_obj_web(0)
                tbAcessoPrincipal = webservice.dsLogin_usuario_acesso_configurar_principal(wc_wregcliente, wn_codigousuario)
            End If
            fechar_aguardando()

            ' An empty result counts as a failure, so the caller disposes the form.
            If tb_Vazia(tbAcessoPrincipal) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            AcessoprincipalBindingSource.DataSource = tbAcessoPrincipal

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navConfigurar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfigurar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' Detailed options can be opened only for a routine whose row is currently permitted.
        If tbAcessoPrincipal.Rows(wn_linhadev(GridView1))("permitir") = False Then
            mensagem("Atenção!", "Para detalhar a configuração de uma rotina, a mesma de estar marcada com PERMITIR.")
            Exit Sub
        End If
        frmControleAcessoOpcao.ShowDialog()
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' EndEdit pushes any pending grid edit into the table first, otherwise the last checkbox
        ' toggle could be missed by the comparison.
        AcessoprincipalBindingSource.EndEdit()
        If verifica_houve_alteracao() Then
            If confirma("Salvar", "Deseja salvar as configurações ?", True) = False Then Exit Sub

            Dim k As Integer, wlvalido As Boolean = True
            Dim tb As DataTable = New DataTable

            Dim tbA = New DataTable("acesso")
            tbA.Columns.Add("codigo", GetType(Integer))

            ' Collects codigo of every permitted row; for rows marked True, False, True, two codes
            ' are sent, so a denied routine is conveyed only by its absence.
            For k = 0 To tbAcessoPrincipal.Rows.Count - 1
                If tbAcessoPrincipal.Rows(k)("permitir") = True Then
                    tbA.Rows.Add()
                    With tbA.Rows(tbA.Rows.Count - 1)
                        .Item("codigo") = tbAcessoPrincipal.Rows(k)("codigo")

                    End With
                End If
            Next
            tbA.AcceptChanges()

            If wc_tipoacesso = "D" Then
                Try
                    exibir_aguardando()
                    tb = webservicelocal.frmControleAcessoPrincipal_salvar(wc_wregcliente, wn_codigousuario, tbA)
                Catch ex As Exception
                    wlvalido = False
                Finally
                    fechar_aguardando()

                End Try
            Else
                Try
                    exibir_aguardando()
                    Dim webservice = New webSyteLio.ServiceSoapClient
                    webservice = criar_obj_web(0)
                    tb = webservice.frmControleAcessoPrincipal_salvar(wc_wregcliente, wn_codigousuario, tbA)
                Catch ex As Exception
                    wlvalido = False
                Finally
                    fechar_aguardando()
                End Try
            End If

            ' Any exception during the call lands here, and the form stays open with the edits
            ' intact.
            If wlvalido = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
                Exit Sub
            End If

            ' The reply's first row carries a vf flag and a mensagem; when vf is false the
            ' server's message is shown and the form stays open.
            If tb.Rows(0)("vf") = False Then
                erro_comum(tb.Rows(0)("mensagem"))
                Exit Sub
            End If

        End If
        ' Reached when nothing changed or the save succeeded; declining the confirmation exits
        ' before this.
        Me.Dispose()
    End Sub

    Private Sub navTodos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navTodos.LinkClicked
        Dim k As Integer
        For k = 0 To tbAcessoPrincipal.Rows.Count - 1
            tbAcessoPrincipal.Rows(k)("permitir") = True
        Next
        ' Change detection compares against tbCompara rather than row state, so these bulk changes
        ' still count as unsaved.
        tbAcessoPrincipal.AcceptChanges()
    End Sub

    Private Sub navNenhum_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNenhum.LinkClicked
        Dim k As Integer
        For k = 0 To tbAcessoPrincipal.Rows.Count - 1
            tbAcessoPrincipal.Rows(k)("permitir") = False
        Next
        tbAcessoPrincipal.AcceptChanges()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        If verifica_houve_alteracao() Then
            If confirma("Sair", "Deseja sair das configurações sem salvar ?", True) Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If
    End Sub
    Function verifica_houve_alteracao() As Boolean
        Dim wlhouve As Boolean = False
        Dim k As Integer
        For k = 0 To tbAcessoPrincipal.Rows.Count - 1
            ' Rows are matched by position, which assumes both tables keep the same count and
            ' order; the first difference ends the scan.
            If tbAcessoPrincipal.Rows(k)("permitir") <> tbCompara.Rows(k)("permitir") Then
                wlhouve = True
                Exit For
            End If
        Next
        Return wlhouve

    End Function

End Class
