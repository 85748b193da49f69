' Lets the user pick a mail text from a grid and hands the choice back through the shared stMail
' structure. On load, rows for stMail.cod_localseleciona are fetched from a web service and bound
' to the grid. If fetching fails or returns nothing, the form disposes itself. Choosing a row by
' link or double-click copies its type, code and title into stMail and sets confirma True. Exiting
' sets confirma False, so callers should read the copied fields only when confirma is True.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar

Public Class frmMailSelecionarTexto

    Private tbMailTexto As New DataTable
    Private Sub frmMailSelecionarTexto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            ' A False result means an error was already shown, so the form closes without showing
            ' an empty grid.
            Me.Dispose()
        End If
    End Sub
    Public Function carrega_dataset() As Boolean
        tbMailTexto.Rows.Clear()
        Try
            Call exibir_aguardando()
            ' Access type "D" calls the local service object, and any other value calls a client
            ' built by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbMailTexto = webservicelocal.dsCarregaTextoSeleciona(wc_wregcliente, stMail.cod_localseleciona, False)
            Else
                Dim ws As New webSyteLio.ServiceSoapClient
                ws = criar_obj_web(0)
                tbMailTexto = ws.dsCarregaTextoSeleciona(wc_wregcliente, stMail.cod_localseleciona, False)
            End If

            Call fechar_aguardando()
            ' An empty table counts as a failure, so Load disposes the form.
            If tb_Vazia(tbMailTexto) = True Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            MailtextoselecionaBindingSource.DataSource = tbMailTexto

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here as well, so it does not stay open when the call
            ' throws.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' The grid's current row is turned into a table index by wn_linhadev before the fields are
        ' read.
        With tbMailTexto.Rows(wn_linhadev(GridView1))
            stMail.cod_tipo = .Item("cod_tipo")
            stMail.cod_texto = .Item("codigo")
            stMail.textotitulo = .Item("titulo")
        End With
        ' Callers check this flag after the form closes.
        stMail.confirma = True
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        With tbMailTexto.Rows(wn_linhadev(GridView1))
            stMail.cod_tipo = .Item("cod_tipo")
            stMail.cod_texto = .Item("codigo")
            stMail.textotitulo = .Item("titulo")
        End With
        stMail.confirma = True
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Clearing the flag makes the caller ignore any stMail fields left from an earlier
        ' selection.
        stMail.confirma = False
        Me.Dispose()
    End Sub
End Class
