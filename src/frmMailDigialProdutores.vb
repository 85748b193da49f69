' Lets the user choose a producer whose mail settings become the sender in frmMailDigital. On load
' it fetches producers where corretora<>1 and cod_status=1, ordered by nome, and binds them to the
' grid. If the fetch fails or returns no rows, the form disposes itself. Selecting a row checks
' its mail fields, copies them into frmMailDigital and sets wl_confirmatrocaremetente to True.
' Leaving sets it to False. tbEmails is the table the grid shows and the one the selection reads
' from.
Imports DevExpress.XtraNavBar

Public Class frmMailDigialProdutores

    Dim tbEmails As New DataTable

    Private Sub frmMailDigialProdutores_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If loading fails, an error has already been shown, so the form closes before the
        ' empty-table check.
        If carrega_dataset() = False Then Me.Dispose() : Exit Sub

        If tbEmails.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem Produtores cadastrados para envio de e-mail.")
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only once rows are bound to the grid; any exception or empty result shows an
    ''' error and returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean

        tbEmails.Rows.Clear()

        Try

            exibir_aguardando()

            ' Both branches send the same query; wc_tipoacesso only decides whether
            ' webservicelocal or a client from criar_obj_web(0) runs it.
            If wc_tipoacesso = "D" Then
                tbEmails = webservicelocal.carrega_cadastro_query(wc_wregcliente, "*", "produtores where corretora<>1 and cod_status=1 order by nome")
            Else

                Dim ws_cad As New webSyteLio.ServiceSoapClient
                ws_cad = criar_obj_web(0)

                tbEmails = ws_cad.carrega_cadastro_query(wc_wregcliente, "*", "produtores where corretora<>1 and cod_status=1 order by nome")

            End If

            fechar_aguardando()

            If tb_Vazia(tbEmails) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If

            ' The grid is bound to the same table that navSelecionar indexes with wn_linhadev, so
            ' grid rows map to tbEmails rows.
            ProdutoresBindingSource.DataSource = tbEmails



            Return True

        Catch ex As Exception
            ' The wait indicator is also closed here, so a failed service call does not leave it
            ' showing.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try
    End Function
    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked

        If linha_valida(GridView5) = False Then Exit Sub

        Dim linha As DataRow = tbEmails.Rows(wn_linhadev(GridView5))

        If Trim(linha.Item("nomeemail").ToString) = "" Then
            mensagem("Atenção!", "Este Produtor não tem um Nome para exibição em e-mails.")
            Exit Sub
        End If

        If Trim(linha.Item("email").ToString) = "" Then
            mensagem("Atenção!", "Este Produtor não tem E-mail cadastrado.")
            Exit Sub
        End If

        If Trim(linha.Item("smtp").ToString) = "" Then
            mensagem("Atenção!", "Este Produtor não tem SMTP cadastrado.")
            Exit Sub
        End If

        If Trim(linha.Item("senha").ToString) = "" Then
            mensagem("Atenção!", "Este Produtor não tem Senha para envio de e-mail cadastrada.")
            Exit Sub
        End If

        ' OrElse compares with 0 only when porta is not DBNull.
        If IsDBNull(linha.Item("porta")) OrElse linha.Item("porta") = 0 Then
            mensagem("Atenção!", "Este Produtor não tem Porta para envio de e-mail configurada.")
            Exit Sub
        End If

        ' A null or blank usuarioalternativo falls back to email as the login. For example, "  "
        ' trims to "", so email is used.
        If IsDBNull(linha.Item("usuarioalternativo")) Then
            frmMailDigital.wc_usuarioemail = linha.Item("email")
        Else
            If Trim(linha.Item("usuarioalternativo")) = "" Then
                frmMailDigital.wc_usuarioemail = linha.Item("email")
            Else
                frmMailDigital.wc_usuarioemail = linha.Item("usuarioalternativo")
            End If

        End If


        frmMailDigital.wc_senhaemail = Trim(linha.Item("senha"))
        frmMailDigital.wc_smtpemail = Trim(linha.Item("smtp"))
        frmMailDigital.wn_portaemail = linha.Item("porta")
        frmMailDigital.wl_chksslemail = linha.Item("chkssl")
        frmMailDigital.wn_produtoremail = linha.Item("codprod")
        frmMailDigital.wc_nomecorretoremail = Trim(linha.Item("nomeemail"))
        ' ToString lets a null fones become an empty phone.
        frmMailDigital.wc_telefonecorretoremail = Trim(linha.Item("fones").ToString)
        frmMailDigital.wc_emailcorretoremail = Trim(linha.Item("email"))
        frmMailDigital.wc_logoprodutor = linha.Item("logo_email")

        ' The visible sender is always the email, even when an alternative login is used.
        frmMailDigital.txtDE.Text = Trim(linha.Item("email"))

        linha = Nothing

        frmMailDigital.wl_confirmatrocaremetente = True
        Me.Dispose()

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Leaving without a choice marks the sender as unchanged.
        frmMailDigital.wl_confirmatrocaremetente = False
        Me.Dispose()
    End Sub

End Class
